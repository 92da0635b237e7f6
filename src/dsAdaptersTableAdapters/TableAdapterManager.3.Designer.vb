Option Strict Off
Option Explicit On

Namespace dsAdaptersTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As dsAdapters) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._productsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._productsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._addressesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._addressesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._adminLogAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._adminLogAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._affiliateLogAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._affiliateLogAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._affiliatePaymentsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._affiliatePaymentsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._basketOptionValuesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._basketOptionValuesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._basketValuesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._basketValuesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._couponsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._couponsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._customerGroupsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._customerGroupsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._destinationAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._destinationAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._invoiceRowsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._invoiceRowsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._newsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._newsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._optionGroupsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._optionGroupsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._optionsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._optionsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ordersAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ordersAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pagesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pagesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._productOptionGroupLinkAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._productOptionGroupLinkAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._productOptionLinkAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._productOptionLinkAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._promotionPartsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._promotionPartsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._promotionsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._promotionsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._promotionStringsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._promotionStringsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._quantityDiscountsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._quantityDiscountsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._relatedProductsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._relatedProductsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._reviewsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._reviewsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._savedBasketsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._savedBasketsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._statisticsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._statisticsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._suppliersAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._suppliersAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._versionOptionLinkAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._versionOptionLinkAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._wishListsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._wishListsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._languageElementsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._languageElementsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._languageStringsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._languageStringsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sessionsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sessionsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sessionValuesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sessionValuesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ordersPromotionsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ordersPromotionsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._knowledgeBaseAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._knowledgeBaseAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._supportTicketTypesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._supportTicketTypesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._supportTicketsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._supportTicketsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._supportTicketMessagesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._supportTicketMessagesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._configAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._configAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._loginsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loginsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._usersAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._usersAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._languagesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._languagesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._creditCardsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._creditCardsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._currenciesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._currenciesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._categoriesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._categoriesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._attributesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._attributesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._attributeValuesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._attributeValuesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._categoryHierarchyAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._categoryHierarchyAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._productCategoryLinkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._productCategoryLinkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._customerGroupPricesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._customerGroupPricesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._versionsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._versionsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taxRatesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxRatesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._shippingMethodsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._shippingMethodsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._shippingZonesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._shippingZonesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._shippingRatesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._shippingRatesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._savedExportsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._savedExportsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._searchStatisticsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._searchStatisticsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._mediaTypesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mediaTypesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._mediaLinksAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mediaLinksAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transac"& _ 
                        "tions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._productsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._productsAdapter, Me._productsAdapter.Connection)
                    Me._productsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._productsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._productsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._productsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._productsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._addressesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._addressesAdapter, Me._addressesAdapter.Connection)
                    Me._addressesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._addressesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._addressesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._addressesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._addressesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._adminLogAdapter) Is Nothing) Then
                    revertConnections.Add(Me._adminLogAdapter, Me._adminLogAdapter.Connection)
                    Me._adminLogAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._adminLogAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._adminLogAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._adminLogAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._adminLogAdapter.Adapter)
                    End If
                End If
                If (Not (Me._affiliateLogAdapter) Is Nothing) Then
                    revertConnections.Add(Me._affiliateLogAdapter, Me._affiliateLogAdapter.Connection)
                    Me._affiliateLogAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._affiliateLogAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._affiliateLogAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._affiliateLogAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._affiliateLogAdapter.Adapter)
                    End If
                End If
                If (Not (Me._affiliatePaymentsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._affiliatePaymentsAdapter, Me._affiliatePaymentsAdapter.Connection)
                    Me._affiliatePaymentsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._affiliatePaymentsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._affiliatePaymentsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._affiliatePaymentsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._affiliatePaymentsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._basketOptionValuesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._basketOptionValuesAdapter, Me._basketOptionValuesAdapter.Connection)
                    Me._basketOptionValuesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._basketOptionValuesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._basketOptionValuesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._basketOptionValuesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._basketOptionValuesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._basketValuesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._basketValuesAdapter, Me._basketValuesAdapter.Connection)
                    Me._basketValuesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._basketValuesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._basketValuesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._basketValuesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._basketValuesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._couponsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._couponsAdapter, Me._couponsAdapter.Connection)
                    Me._couponsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._couponsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._couponsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._couponsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._couponsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customerGroupsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customerGroupsAdapter, Me._customerGroupsAdapter.Connection)
                    Me._customerGroupsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customerGroupsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customerGroupsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customerGroupsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customerGroupsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._destinationAdapter) Is Nothing) Then
                    revertConnections.Add(Me._destinationAdapter, Me._destinationAdapter.Connection)
                    Me._destinationAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._destinationAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._destinationAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._destinationAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._destinationAdapter.Adapter)
                    End If
                End If
                If (Not (Me._invoiceRowsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._invoiceRowsAdapter, Me._invoiceRowsAdapter.Connection)
                    Me._invoiceRowsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceRowsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._invoiceRowsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._invoiceRowsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._invoiceRowsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._newsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._newsAdapter, Me._newsAdapter.Connection)
                    Me._newsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._newsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._newsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._newsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._newsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._optionGroupsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._optionGroupsAdapter, Me._optionGroupsAdapter.Connection)
                    Me._optionGroupsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._optionGroupsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._optionGroupsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._optionGroupsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._optionGroupsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._optionsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._optionsAdapter, Me._optionsAdapter.Connection)
                    Me._optionsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._optionsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._optionsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._optionsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._optionsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ordersAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ordersAdapter, Me._ordersAdapter.Connection)
                    Me._ordersAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ordersAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ordersAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ordersAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ordersAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pagesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pagesAdapter, Me._pagesAdapter.Connection)
                    Me._pagesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pagesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pagesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pagesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pagesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._productOptionGroupLinkAdapter) Is Nothing) Then
                    revertConnections.Add(Me._productOptionGroupLinkAdapter, Me._productOptionGroupLinkAdapter.Connection)
                    Me._productOptionGroupLinkAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._productOptionGroupLinkAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._productOptionGroupLinkAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._productOptionGroupLinkAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._productOptionGroupLinkAdapter.Adapter)
                    End If
                End If
                If (Not (Me._productOptionLinkAdapter) Is Nothing) Then
                    revertConnections.Add(Me._productOptionLinkAdapter, Me._productOptionLinkAdapter.Connection)
                    Me._productOptionLinkAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._productOptionLinkAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._productOptionLinkAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._productOptionLinkAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._productOptionLinkAdapter.Adapter)
                    End If
                End If
                If (Not (Me._promotionPartsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._promotionPartsAdapter, Me._promotionPartsAdapter.Connection)
                    Me._promotionPartsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._promotionPartsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._promotionPartsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._promotionPartsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._promotionPartsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._promotionsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._promotionsAdapter, Me._promotionsAdapter.Connection)
                    Me._promotionsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._promotionsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._promotionsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._promotionsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._promotionsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._promotionStringsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._promotionStringsAdapter, Me._promotionStringsAdapter.Connection)
                    Me._promotionStringsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._promotionStringsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._promotionStringsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._promotionStringsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._promotionStringsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._quantityDiscountsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._quantityDiscountsAdapter, Me._quantityDiscountsAdapter.Connection)
                    Me._quantityDiscountsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._quantityDiscountsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._quantityDiscountsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._quantityDiscountsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._quantityDiscountsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._relatedProductsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._relatedProductsAdapter, Me._relatedProductsAdapter.Connection)
                    Me._relatedProductsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._relatedProductsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._relatedProductsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._relatedProductsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._relatedProductsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reviewsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reviewsAdapter, Me._reviewsAdapter.Connection)
                    Me._reviewsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._reviewsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._reviewsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reviewsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reviewsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._savedBasketsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._savedBasketsAdapter, Me._savedBasketsAdapter.Connection)
                    Me._savedBasketsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._savedBasketsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._savedBasketsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._savedBasketsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._savedBasketsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._statisticsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._statisticsAdapter, Me._statisticsAdapter.Connection)
                    Me._statisticsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._statisticsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._statisticsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._statisticsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._statisticsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._suppliersAdapter) Is Nothing) Then
                    revertConnections.Add(Me._suppliersAdapter, Me._suppliersAdapter.Connection)
                    Me._suppliersAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._suppliersAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._suppliersAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._suppliersAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._suppliersAdapter.Adapter)
                    End If
                End If
                If (Not (Me._versionOptionLinkAdapter) Is Nothing) Then
                    revertConnections.Add(Me._versionOptionLinkAdapter, Me._versionOptionLinkAdapter.Connection)
                    Me._versionOptionLinkAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._versionOptionLinkAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._versionOptionLinkAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._versionOptionLinkAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._versionOptionLinkAdapter.Adapter)
                    End If
                End If
                If (Not (Me._wishListsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._wishListsAdapter, Me._wishListsAdapter.Connection)
                    Me._wishListsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._wishListsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._wishListsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._wishListsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._wishListsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._languageElementsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._languageElementsAdapter, Me._languageElementsAdapter.Connection)
                    Me._languageElementsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._languageElementsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._languageElementsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._languageElementsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._languageElementsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._languageStringsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._languageStringsAdapter, Me._languageStringsAdapter.Connection)
                    Me._languageStringsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._languageStringsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._languageStringsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._languageStringsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._languageStringsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sessionsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sessionsAdapter, Me._sessionsAdapter.Connection)
                    Me._sessionsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sessionsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sessionsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sessionsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sessionsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sessionValuesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sessionValuesAdapter, Me._sessionValuesAdapter.Connection)
                    Me._sessionValuesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sessionValuesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sessionValuesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sessionValuesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sessionValuesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ordersPromotionsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ordersPromotionsAdapter, Me._ordersPromotionsAdapter.Connection)
                    Me._ordersPromotionsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ordersPromotionsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ordersPromotionsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ordersPromotionsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ordersPromotionsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._knowledgeBaseAdapter) Is Nothing) Then
                    revertConnections.Add(Me._knowledgeBaseAdapter, Me._knowledgeBaseAdapter.Connection)
                    Me._knowledgeBaseAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._knowledgeBaseAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._knowledgeBaseAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._knowledgeBaseAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._knowledgeBaseAdapter.Adapter)
                    End If
                End If
                If (Not (Me._supportTicketTypesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._supportTicketTypesAdapter, Me._supportTicketTypesAdapter.Connection)
                    Me._supportTicketTypesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._supportTicketTypesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._supportTicketTypesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._supportTicketTypesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._supportTicketTypesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._supportTicketsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._supportTicketsAdapter, Me._supportTicketsAdapter.Connection)
                    Me._supportTicketsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._supportTicketsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._supportTicketsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._supportTicketsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._supportTicketsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._supportTicketMessagesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._supportTicketMessagesAdapter, Me._supportTicketMessagesAdapter.Connection)
                    Me._supportTicketMessagesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._supportTicketMessagesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._supportTicketMessagesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._supportTicketMessagesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._supportTicketMessagesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._configAdapter) Is Nothing) Then
                    revertConnections.Add(Me._configAdapter, Me._configAdapter.Connection)
                    Me._configAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._configAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._configAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._configAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._configAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loginsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loginsAdapter, Me._loginsAdapter.Connection)
                    Me._loginsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._loginsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._loginsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loginsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loginsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._usersAdapter) Is Nothing) Then
                    revertConnections.Add(Me._usersAdapter, Me._usersAdapter.Connection)
                    Me._usersAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._usersAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._usersAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._usersAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._usersAdapter.Adapter)
                    End If
                End If
                If (Not (Me._languagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._languagesTableAdapter, Me._languagesTableAdapter.Connection)
                    Me._languagesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._languagesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._languagesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._languagesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._languagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._creditCardsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._creditCardsTableAdapter, Me._creditCardsTableAdapter.Connection)
                    Me._creditCardsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._creditCardsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._creditCardsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._creditCardsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._creditCardsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._currenciesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._currenciesTableAdapter, Me._currenciesTableAdapter.Connection)
                    Me._currenciesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._currenciesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._currenciesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._currenciesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._currenciesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._categoriesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._categoriesAdapter, Me._categoriesAdapter.Connection)
                    Me._categoriesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._categoriesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._categoriesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._categoriesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._categoriesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._attributesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._attributesAdapter, Me._attributesAdapter.Connection)
                    Me._attributesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._attributesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._attributesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._attributesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._attributesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._attributeValuesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._attributeValuesAdapter, Me._attributeValuesAdapter.Connection)
                    Me._attributeValuesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._attributeValuesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._attributeValuesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._attributeValuesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._attributeValuesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._categoryHierarchyAdapter) Is Nothing) Then
                    revertConnections.Add(Me._categoryHierarchyAdapter, Me._categoryHierarchyAdapter.Connection)
                    Me._categoryHierarchyAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._categoryHierarchyAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._categoryHierarchyAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._categoryHierarchyAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._categoryHierarchyAdapter.Adapter)
                    End If
                End If
                If (Not (Me._productCategoryLinkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._productCategoryLinkTableAdapter, Me._productCategoryLinkTableAdapter.Connection)
                    Me._productCategoryLinkTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._productCategoryLinkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._productCategoryLinkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._productCategoryLinkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._productCategoryLinkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customerGroupPricesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customerGroupPricesTableAdapter, Me._customerGroupPricesTableAdapter.Connection)
                    Me._customerGroupPricesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customerGroupPricesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customerGroupPricesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customerGroupPricesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customerGroupPricesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._versionsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._versionsAdapter, Me._versionsAdapter.Connection)
                    Me._versionsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._versionsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._versionsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._versionsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._versionsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxRatesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxRatesAdapter, Me._taxRatesAdapter.Connection)
                    Me._taxRatesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxRatesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxRatesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxRatesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxRatesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shippingMethodsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shippingMethodsAdapter, Me._shippingMethodsAdapter.Connection)
                    Me._shippingMethodsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._shippingMethodsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._shippingMethodsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shippingMethodsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shippingMethodsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shippingZonesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shippingZonesAdapter, Me._shippingZonesAdapter.Connection)
                    Me._shippingZonesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._shippingZonesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._shippingZonesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shippingZonesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shippingZonesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shippingRatesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shippingRatesAdapter, Me._shippingRatesAdapter.Connection)
                    Me._shippingRatesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._shippingRatesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._shippingRatesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shippingRatesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shippingRatesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._savedExportsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._savedExportsAdapter, Me._savedExportsAdapter.Connection)
                    Me._savedExportsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._savedExportsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._savedExportsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._savedExportsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._savedExportsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._searchStatisticsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._searchStatisticsAdapter, Me._searchStatisticsAdapter.Connection)
                    Me._searchStatisticsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._searchStatisticsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._searchStatisticsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._searchStatisticsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._searchStatisticsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mediaTypesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mediaTypesAdapter, Me._mediaTypesAdapter.Connection)
                    Me._mediaTypesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mediaTypesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mediaTypesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mediaTypesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mediaTypesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mediaLinksAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mediaLinksAdapter, Me._mediaLinksAdapter.Connection)
                    Me._mediaLinksAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mediaLinksAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mediaLinksAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mediaLinksAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mediaLinksAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._productsAdapter) Is Nothing) Then
                    Me._productsAdapter.Connection = CType(revertConnections(Me._productsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._productsAdapter.Transaction = Nothing
                End If
                If (Not (Me._addressesAdapter) Is Nothing) Then
                    Me._addressesAdapter.Connection = CType(revertConnections(Me._addressesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._addressesAdapter.Transaction = Nothing
                End If
                If (Not (Me._adminLogAdapter) Is Nothing) Then
                    Me._adminLogAdapter.Connection = CType(revertConnections(Me._adminLogAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._adminLogAdapter.Transaction = Nothing
                End If
                If (Not (Me._affiliateLogAdapter) Is Nothing) Then
                    Me._affiliateLogAdapter.Connection = CType(revertConnections(Me._affiliateLogAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._affiliateLogAdapter.Transaction = Nothing
                End If
                If (Not (Me._affiliatePaymentsAdapter) Is Nothing) Then
                    Me._affiliatePaymentsAdapter.Connection = CType(revertConnections(Me._affiliatePaymentsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._affiliatePaymentsAdapter.Transaction = Nothing
                End If
                If (Not (Me._basketOptionValuesAdapter) Is Nothing) Then
                    Me._basketOptionValuesAdapter.Connection = CType(revertConnections(Me._basketOptionValuesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._basketOptionValuesAdapter.Transaction = Nothing
                End If
                If (Not (Me._basketValuesAdapter) Is Nothing) Then
                    Me._basketValuesAdapter.Connection = CType(revertConnections(Me._basketValuesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._basketValuesAdapter.Transaction = Nothing
                End If
                If (Not (Me._couponsAdapter) Is Nothing) Then
                    Me._couponsAdapter.Connection = CType(revertConnections(Me._couponsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._couponsAdapter.Transaction = Nothing
                End If
                If (Not (Me._customerGroupsAdapter) Is Nothing) Then
                    Me._customerGroupsAdapter.Connection = CType(revertConnections(Me._customerGroupsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customerGroupsAdapter.Transaction = Nothing
                End If
                If (Not (Me._destinationAdapter) Is Nothing) Then
                    Me._destinationAdapter.Connection = CType(revertConnections(Me._destinationAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._destinationAdapter.Transaction = Nothing
                End If
                If (Not (Me._invoiceRowsAdapter) Is Nothing) Then
                    Me._invoiceRowsAdapter.Connection = CType(revertConnections(Me._invoiceRowsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceRowsAdapter.Transaction = Nothing
                End If
                If (Not (Me._newsAdapter) Is Nothing) Then
                    Me._newsAdapter.Connection = CType(revertConnections(Me._newsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._newsAdapter.Transaction = Nothing
                End If
                If (Not (Me._optionGroupsAdapter) Is Nothing) Then
                    Me._optionGroupsAdapter.Connection = CType(revertConnections(Me._optionGroupsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._optionGroupsAdapter.Transaction = Nothing
                End If
                If (Not (Me._optionsAdapter) Is Nothing) Then
                    Me._optionsAdapter.Connection = CType(revertConnections(Me._optionsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._optionsAdapter.Transaction = Nothing
                End If
                If (Not (Me._ordersAdapter) Is Nothing) Then
                    Me._ordersAdapter.Connection = CType(revertConnections(Me._ordersAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ordersAdapter.Transaction = Nothing
                End If
                If (Not (Me._pagesAdapter) Is Nothing) Then
                    Me._pagesAdapter.Connection = CType(revertConnections(Me._pagesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pagesAdapter.Transaction = Nothing
                End If
                If (Not (Me._productOptionGroupLinkAdapter) Is Nothing) Then
                    Me._productOptionGroupLinkAdapter.Connection = CType(revertConnections(Me._productOptionGroupLinkAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._productOptionGroupLinkAdapter.Transaction = Nothing
                End If
                If (Not (Me._productOptionLinkAdapter) Is Nothing) Then
                    Me._productOptionLinkAdapter.Connection = CType(revertConnections(Me._productOptionLinkAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._productOptionLinkAdapter.Transaction = Nothing
                End If
                If (Not (Me._promotionPartsAdapter) Is Nothing) Then
                    Me._promotionPartsAdapter.Connection = CType(revertConnections(Me._promotionPartsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._promotionPartsAdapter.Transaction = Nothing
                End If
                If (Not (Me._promotionsAdapter) Is Nothing) Then
                    Me._promotionsAdapter.Connection = CType(revertConnections(Me._promotionsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._promotionsAdapter.Transaction = Nothing
                End If
                If (Not (Me._promotionStringsAdapter) Is Nothing) Then
                    Me._promotionStringsAdapter.Connection = CType(revertConnections(Me._promotionStringsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._promotionStringsAdapter.Transaction = Nothing
                End If
                If (Not (Me._quantityDiscountsAdapter) Is Nothing) Then
                    Me._quantityDiscountsAdapter.Connection = CType(revertConnections(Me._quantityDiscountsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._quantityDiscountsAdapter.Transaction = Nothing
                End If
                If (Not (Me._relatedProductsAdapter) Is Nothing) Then
                    Me._relatedProductsAdapter.Connection = CType(revertConnections(Me._relatedProductsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._relatedProductsAdapter.Transaction = Nothing
                End If
                If (Not (Me._reviewsAdapter) Is Nothing) Then
                    Me._reviewsAdapter.Connection = CType(revertConnections(Me._reviewsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._reviewsAdapter.Transaction = Nothing
                End If
                If (Not (Me._savedBasketsAdapter) Is Nothing) Then
                    Me._savedBasketsAdapter.Connection = CType(revertConnections(Me._savedBasketsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._savedBasketsAdapter.Transaction = Nothing
                End If
                If (Not (Me._statisticsAdapter) Is Nothing) Then
                    Me._statisticsAdapter.Connection = CType(revertConnections(Me._statisticsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._statisticsAdapter.Transaction = Nothing
                End If
                If (Not (Me._suppliersAdapter) Is Nothing) Then
                    Me._suppliersAdapter.Connection = CType(revertConnections(Me._suppliersAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._suppliersAdapter.Transaction = Nothing
                End If
                If (Not (Me._versionOptionLinkAdapter) Is Nothing) Then
                    Me._versionOptionLinkAdapter.Connection = CType(revertConnections(Me._versionOptionLinkAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._versionOptionLinkAdapter.Transaction = Nothing
                End If
                If (Not (Me._wishListsAdapter) Is Nothing) Then
                    Me._wishListsAdapter.Connection = CType(revertConnections(Me._wishListsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._wishListsAdapter.Transaction = Nothing
                End If
                If (Not (Me._languageElementsAdapter) Is Nothing) Then
                    Me._languageElementsAdapter.Connection = CType(revertConnections(Me._languageElementsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._languageElementsAdapter.Transaction = Nothing
                End If
                If (Not (Me._languageStringsAdapter) Is Nothing) Then
                    Me._languageStringsAdapter.Connection = CType(revertConnections(Me._languageStringsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._languageStringsAdapter.Transaction = Nothing
                End If
                If (Not (Me._sessionsAdapter) Is Nothing) Then
                    Me._sessionsAdapter.Connection = CType(revertConnections(Me._sessionsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sessionsAdapter.Transaction = Nothing
                End If
                If (Not (Me._sessionValuesAdapter) Is Nothing) Then
                    Me._sessionValuesAdapter.Connection = CType(revertConnections(Me._sessionValuesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sessionValuesAdapter.Transaction = Nothing
                End If
                If (Not (Me._ordersPromotionsAdapter) Is Nothing) Then
                    Me._ordersPromotionsAdapter.Connection = CType(revertConnections(Me._ordersPromotionsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ordersPromotionsAdapter.Transaction = Nothing
                End If
                If (Not (Me._knowledgeBaseAdapter) Is Nothing) Then
                    Me._knowledgeBaseAdapter.Connection = CType(revertConnections(Me._knowledgeBaseAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._knowledgeBaseAdapter.Transaction = Nothing
                End If
                If (Not (Me._supportTicketTypesAdapter) Is Nothing) Then
                    Me._supportTicketTypesAdapter.Connection = CType(revertConnections(Me._supportTicketTypesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._supportTicketTypesAdapter.Transaction = Nothing
                End If
                If (Not (Me._supportTicketsAdapter) Is Nothing) Then
                    Me._supportTicketsAdapter.Connection = CType(revertConnections(Me._supportTicketsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._supportTicketsAdapter.Transaction = Nothing
                End If
                If (Not (Me._supportTicketMessagesAdapter) Is Nothing) Then
                    Me._supportTicketMessagesAdapter.Connection = CType(revertConnections(Me._supportTicketMessagesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._supportTicketMessagesAdapter.Transaction = Nothing
                End If
                If (Not (Me._configAdapter) Is Nothing) Then
                    Me._configAdapter.Connection = CType(revertConnections(Me._configAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._configAdapter.Transaction = Nothing
                End If
                If (Not (Me._loginsAdapter) Is Nothing) Then
                    Me._loginsAdapter.Connection = CType(revertConnections(Me._loginsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._loginsAdapter.Transaction = Nothing
                End If
                If (Not (Me._usersAdapter) Is Nothing) Then
                    Me._usersAdapter.Connection = CType(revertConnections(Me._usersAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._usersAdapter.Transaction = Nothing
                End If
                If (Not (Me._languagesTableAdapter) Is Nothing) Then
                    Me._languagesTableAdapter.Connection = CType(revertConnections(Me._languagesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._languagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._creditCardsTableAdapter) Is Nothing) Then
                    Me._creditCardsTableAdapter.Connection = CType(revertConnections(Me._creditCardsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._creditCardsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._currenciesTableAdapter) Is Nothing) Then
                    Me._currenciesTableAdapter.Connection = CType(revertConnections(Me._currenciesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._currenciesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._categoriesAdapter) Is Nothing) Then
                    Me._categoriesAdapter.Connection = CType(revertConnections(Me._categoriesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._categoriesAdapter.Transaction = Nothing
                End If
                If (Not (Me._attributesAdapter) Is Nothing) Then
                    Me._attributesAdapter.Connection = CType(revertConnections(Me._attributesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._attributesAdapter.Transaction = Nothing
                End If
                If (Not (Me._attributeValuesAdapter) Is Nothing) Then
                    Me._attributeValuesAdapter.Connection = CType(revertConnections(Me._attributeValuesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._attributeValuesAdapter.Transaction = Nothing
                End If
                If (Not (Me._categoryHierarchyAdapter) Is Nothing) Then
                    Me._categoryHierarchyAdapter.Connection = CType(revertConnections(Me._categoryHierarchyAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._categoryHierarchyAdapter.Transaction = Nothing
                End If
                If (Not (Me._productCategoryLinkTableAdapter) Is Nothing) Then
                    Me._productCategoryLinkTableAdapter.Connection = CType(revertConnections(Me._productCategoryLinkTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._productCategoryLinkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._customerGroupPricesTableAdapter) Is Nothing) Then
                    Me._customerGroupPricesTableAdapter.Connection = CType(revertConnections(Me._customerGroupPricesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customerGroupPricesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._versionsAdapter) Is Nothing) Then
                    Me._versionsAdapter.Connection = CType(revertConnections(Me._versionsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._versionsAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxRatesAdapter) Is Nothing) Then
                    Me._taxRatesAdapter.Connection = CType(revertConnections(Me._taxRatesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxRatesAdapter.Transaction = Nothing
                End If
                If (Not (Me._shippingMethodsAdapter) Is Nothing) Then
                    Me._shippingMethodsAdapter.Connection = CType(revertConnections(Me._shippingMethodsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._shippingMethodsAdapter.Transaction = Nothing
                End If
                If (Not (Me._shippingZonesAdapter) Is Nothing) Then
                    Me._shippingZonesAdapter.Connection = CType(revertConnections(Me._shippingZonesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._shippingZonesAdapter.Transaction = Nothing
                End If
                If (Not (Me._shippingRatesAdapter) Is Nothing) Then
                    Me._shippingRatesAdapter.Connection = CType(revertConnections(Me._shippingRatesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._shippingRatesAdapter.Transaction = Nothing
                End If
                If (Not (Me._savedExportsAdapter) Is Nothing) Then
                    Me._savedExportsAdapter.Connection = CType(revertConnections(Me._savedExportsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._savedExportsAdapter.Transaction = Nothing
                End If
                If (Not (Me._searchStatisticsAdapter) Is Nothing) Then
                    Me._searchStatisticsAdapter.Connection = CType(revertConnections(Me._searchStatisticsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._searchStatisticsAdapter.Transaction = Nothing
                End If
                If (Not (Me._mediaTypesAdapter) Is Nothing) Then
                    Me._mediaTypesAdapter.Connection = CType(revertConnections(Me._mediaTypesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mediaTypesAdapter.Transaction = Nothing
                End If
                If (Not (Me._mediaLinksAdapter) Is Nothing) Then
                    Me._mediaLinksAdapter.Connection = CType(revertConnections(Me._mediaLinksAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mediaLinksAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
