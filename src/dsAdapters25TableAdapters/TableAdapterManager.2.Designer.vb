Namespace dsAdapters25TableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As dsAdapters25) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._tblNorleviaProductsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaProductsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaAddressesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaAdminLogTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaAffiliateLogTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaAffiliatePaymentsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaBasketOptionValuesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaBasketValuesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaCouponsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaCustomerGroupsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaDestinationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaInvoiceRowsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaNewsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaNewsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaOptionGroupsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaOptionsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaOrdersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaPagesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaPagesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaProductOptionGroupLinkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaProductOptionLinkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaPromotionPartsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaPromotionsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaPromotionStringsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaQuantityDiscountsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaRelatedProductsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaReviewsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSavedBasketsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaStatisticsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSuppliersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaVersionOptionLinkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaWishListsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaLanguageElementsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaLanguageStringsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSessionsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSessionValuesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaOrdersPromotionsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaKnowledgeBaseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSupportTicketTypesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSupportTicketsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSupportTicketMessagesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaConfigTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaConfigTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaLoginsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaUsersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaUsersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaCreditCardsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaCurrenciesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaCategoriesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaAttributesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaAttributeValuesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaCategoryHierarchyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaProductCategoryLinkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaCustomerGroupPricesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaVersionsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaTaxRatesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaShippingMethodsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaShippingZonesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaShippingRatesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSavedExportsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaLanguagesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaSearchStatisticsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaMediaTypesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaMediaLinksTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaObjectConfigTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblNorleviaObjectConfigValueTableAdapter.Connection) = false)) Then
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
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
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
                If (Not (Me._tblNorleviaProductsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaProductsTableAdapter, Me._tblNorleviaProductsTableAdapter.Connection)
                    Me._tblNorleviaProductsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaProductsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaProductsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaProductsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaProductsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaAddressesTableAdapter, Me._tblNorleviaAddressesTableAdapter.Connection)
                    Me._tblNorleviaAddressesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAddressesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaAddressesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaAddressesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaAddressesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaAdminLogTableAdapter, Me._tblNorleviaAdminLogTableAdapter.Connection)
                    Me._tblNorleviaAdminLogTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAdminLogTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaAdminLogTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaAdminLogTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaAdminLogTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaAffiliateLogTableAdapter, Me._tblNorleviaAffiliateLogTableAdapter.Connection)
                    Me._tblNorleviaAffiliateLogTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAffiliateLogTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaAffiliateLogTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaAffiliateLogTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaAffiliateLogTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaAffiliatePaymentsTableAdapter, Me._tblNorleviaAffiliatePaymentsTableAdapter.Connection)
                    Me._tblNorleviaAffiliatePaymentsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAffiliatePaymentsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaAffiliatePaymentsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaAffiliatePaymentsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaAffiliatePaymentsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaBasketOptionValuesTableAdapter, Me._tblNorleviaBasketOptionValuesTableAdapter.Connection)
                    Me._tblNorleviaBasketOptionValuesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaBasketOptionValuesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaBasketOptionValuesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaBasketOptionValuesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaBasketOptionValuesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaBasketValuesTableAdapter, Me._tblNorleviaBasketValuesTableAdapter.Connection)
                    Me._tblNorleviaBasketValuesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaBasketValuesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaBasketValuesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaBasketValuesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaBasketValuesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaCouponsTableAdapter, Me._tblNorleviaCouponsTableAdapter.Connection)
                    Me._tblNorleviaCouponsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCouponsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaCouponsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaCouponsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaCouponsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaCustomerGroupsTableAdapter, Me._tblNorleviaCustomerGroupsTableAdapter.Connection)
                    Me._tblNorleviaCustomerGroupsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCustomerGroupsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaCustomerGroupsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaCustomerGroupsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaCustomerGroupsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaDestinationTableAdapter, Me._tblNorleviaDestinationTableAdapter.Connection)
                    Me._tblNorleviaDestinationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaDestinationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaDestinationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaDestinationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaDestinationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaInvoiceRowsTableAdapter, Me._tblNorleviaInvoiceRowsTableAdapter.Connection)
                    Me._tblNorleviaInvoiceRowsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaInvoiceRowsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaInvoiceRowsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaInvoiceRowsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaInvoiceRowsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaNewsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaNewsTableAdapter, Me._tblNorleviaNewsTableAdapter.Connection)
                    Me._tblNorleviaNewsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaNewsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaNewsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaNewsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaNewsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaOptionGroupsTableAdapter, Me._tblNorleviaOptionGroupsTableAdapter.Connection)
                    Me._tblNorleviaOptionGroupsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaOptionGroupsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaOptionGroupsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaOptionGroupsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaOptionGroupsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaOptionsTableAdapter, Me._tblNorleviaOptionsTableAdapter.Connection)
                    Me._tblNorleviaOptionsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaOptionsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaOptionsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaOptionsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaOptionsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaOrdersTableAdapter, Me._tblNorleviaOrdersTableAdapter.Connection)
                    Me._tblNorleviaOrdersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaOrdersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaOrdersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaOrdersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaOrdersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaPagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaPagesTableAdapter, Me._tblNorleviaPagesTableAdapter.Connection)
                    Me._tblNorleviaPagesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaPagesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaPagesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaPagesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaPagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaProductOptionGroupLinkTableAdapter, Me._tblNorleviaProductOptionGroupLinkTableAdapter.Connection)
                    Me._tblNorleviaProductOptionGroupLinkTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaProductOptionGroupLinkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaProductOptionGroupLinkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaProductOptionGroupLinkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaProductOptionGroupLinkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaProductOptionLinkTableAdapter, Me._tblNorleviaProductOptionLinkTableAdapter.Connection)
                    Me._tblNorleviaProductOptionLinkTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaProductOptionLinkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaProductOptionLinkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaProductOptionLinkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaProductOptionLinkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaPromotionPartsTableAdapter, Me._tblNorleviaPromotionPartsTableAdapter.Connection)
                    Me._tblNorleviaPromotionPartsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaPromotionPartsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaPromotionPartsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaPromotionPartsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaPromotionPartsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaPromotionsTableAdapter, Me._tblNorleviaPromotionsTableAdapter.Connection)
                    Me._tblNorleviaPromotionsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaPromotionsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaPromotionsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaPromotionsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaPromotionsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaPromotionStringsTableAdapter, Me._tblNorleviaPromotionStringsTableAdapter.Connection)
                    Me._tblNorleviaPromotionStringsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaPromotionStringsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaPromotionStringsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaPromotionStringsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaPromotionStringsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaQuantityDiscountsTableAdapter, Me._tblNorleviaQuantityDiscountsTableAdapter.Connection)
                    Me._tblNorleviaQuantityDiscountsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaQuantityDiscountsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaQuantityDiscountsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaQuantityDiscountsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaQuantityDiscountsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaRelatedProductsTableAdapter, Me._tblNorleviaRelatedProductsTableAdapter.Connection)
                    Me._tblNorleviaRelatedProductsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaRelatedProductsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaRelatedProductsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaRelatedProductsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaRelatedProductsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaReviewsTableAdapter, Me._tblNorleviaReviewsTableAdapter.Connection)
                    Me._tblNorleviaReviewsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaReviewsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaReviewsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaReviewsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaReviewsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSavedBasketsTableAdapter, Me._tblNorleviaSavedBasketsTableAdapter.Connection)
                    Me._tblNorleviaSavedBasketsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSavedBasketsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSavedBasketsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSavedBasketsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSavedBasketsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaStatisticsTableAdapter, Me._tblNorleviaStatisticsTableAdapter.Connection)
                    Me._tblNorleviaStatisticsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaStatisticsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaStatisticsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaStatisticsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaStatisticsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSuppliersTableAdapter, Me._tblNorleviaSuppliersTableAdapter.Connection)
                    Me._tblNorleviaSuppliersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSuppliersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSuppliersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSuppliersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSuppliersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaVersionOptionLinkTableAdapter, Me._tblNorleviaVersionOptionLinkTableAdapter.Connection)
                    Me._tblNorleviaVersionOptionLinkTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaVersionOptionLinkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaVersionOptionLinkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaVersionOptionLinkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaVersionOptionLinkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaWishListsTableAdapter, Me._tblNorleviaWishListsTableAdapter.Connection)
                    Me._tblNorleviaWishListsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaWishListsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaWishListsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaWishListsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaWishListsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaLanguageElementsTableAdapter, Me._tblNorleviaLanguageElementsTableAdapter.Connection)
                    Me._tblNorleviaLanguageElementsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaLanguageElementsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaLanguageElementsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaLanguageElementsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaLanguageElementsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaLanguageStringsTableAdapter, Me._tblNorleviaLanguageStringsTableAdapter.Connection)
                    Me._tblNorleviaLanguageStringsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaLanguageStringsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaLanguageStringsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaLanguageStringsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaLanguageStringsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSessionsTableAdapter, Me._tblNorleviaSessionsTableAdapter.Connection)
                    Me._tblNorleviaSessionsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSessionsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSessionsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSessionsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSessionsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSessionValuesTableAdapter, Me._tblNorleviaSessionValuesTableAdapter.Connection)
                    Me._tblNorleviaSessionValuesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSessionValuesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSessionValuesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSessionValuesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSessionValuesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaOrdersPromotionsTableAdapter, Me._tblNorleviaOrdersPromotionsTableAdapter.Connection)
                    Me._tblNorleviaOrdersPromotionsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaOrdersPromotionsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaOrdersPromotionsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaOrdersPromotionsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaOrdersPromotionsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaKnowledgeBaseTableAdapter, Me._tblNorleviaKnowledgeBaseTableAdapter.Connection)
                    Me._tblNorleviaKnowledgeBaseTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaKnowledgeBaseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaKnowledgeBaseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaKnowledgeBaseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaKnowledgeBaseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSupportTicketTypesTableAdapter, Me._tblNorleviaSupportTicketTypesTableAdapter.Connection)
                    Me._tblNorleviaSupportTicketTypesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSupportTicketTypesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSupportTicketTypesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSupportTicketTypesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSupportTicketTypesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSupportTicketsTableAdapter, Me._tblNorleviaSupportTicketsTableAdapter.Connection)
                    Me._tblNorleviaSupportTicketsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSupportTicketsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSupportTicketsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSupportTicketsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSupportTicketsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSupportTicketMessagesTableAdapter, Me._tblNorleviaSupportTicketMessagesTableAdapter.Connection)
                    Me._tblNorleviaSupportTicketMessagesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSupportTicketMessagesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSupportTicketMessagesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSupportTicketMessagesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSupportTicketMessagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaConfigTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaConfigTableAdapter, Me._tblNorleviaConfigTableAdapter.Connection)
                    Me._tblNorleviaConfigTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaConfigTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaConfigTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaConfigTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaConfigTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaLoginsTableAdapter, Me._tblNorleviaLoginsTableAdapter.Connection)
                    Me._tblNorleviaLoginsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaLoginsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaLoginsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaLoginsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaLoginsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaUsersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaUsersTableAdapter, Me._tblNorleviaUsersTableAdapter.Connection)
                    Me._tblNorleviaUsersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaUsersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaUsersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaUsersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaUsersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaCreditCardsTableAdapter, Me._tblNorleviaCreditCardsTableAdapter.Connection)
                    Me._tblNorleviaCreditCardsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCreditCardsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaCreditCardsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaCreditCardsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaCreditCardsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaCurrenciesTableAdapter, Me._tblNorleviaCurrenciesTableAdapter.Connection)
                    Me._tblNorleviaCurrenciesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCurrenciesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaCurrenciesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaCurrenciesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaCurrenciesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaCategoriesTableAdapter, Me._tblNorleviaCategoriesTableAdapter.Connection)
                    Me._tblNorleviaCategoriesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCategoriesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaCategoriesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaCategoriesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaCategoriesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaAttributesTableAdapter, Me._tblNorleviaAttributesTableAdapter.Connection)
                    Me._tblNorleviaAttributesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAttributesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaAttributesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaAttributesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaAttributesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaAttributeValuesTableAdapter, Me._tblNorleviaAttributeValuesTableAdapter.Connection)
                    Me._tblNorleviaAttributeValuesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAttributeValuesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaAttributeValuesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaAttributeValuesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaAttributeValuesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaCategoryHierarchyTableAdapter, Me._tblNorleviaCategoryHierarchyTableAdapter.Connection)
                    Me._tblNorleviaCategoryHierarchyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCategoryHierarchyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaCategoryHierarchyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaCategoryHierarchyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaCategoryHierarchyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaProductCategoryLinkTableAdapter, Me._tblNorleviaProductCategoryLinkTableAdapter.Connection)
                    Me._tblNorleviaProductCategoryLinkTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaProductCategoryLinkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaProductCategoryLinkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaProductCategoryLinkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaProductCategoryLinkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaCustomerGroupPricesTableAdapter, Me._tblNorleviaCustomerGroupPricesTableAdapter.Connection)
                    Me._tblNorleviaCustomerGroupPricesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCustomerGroupPricesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaCustomerGroupPricesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaCustomerGroupPricesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaCustomerGroupPricesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaVersionsTableAdapter, Me._tblNorleviaVersionsTableAdapter.Connection)
                    Me._tblNorleviaVersionsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaVersionsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaVersionsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaVersionsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaVersionsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaTaxRatesTableAdapter, Me._tblNorleviaTaxRatesTableAdapter.Connection)
                    Me._tblNorleviaTaxRatesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaTaxRatesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaTaxRatesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaTaxRatesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaTaxRatesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaShippingMethodsTableAdapter, Me._tblNorleviaShippingMethodsTableAdapter.Connection)
                    Me._tblNorleviaShippingMethodsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaShippingMethodsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaShippingMethodsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaShippingMethodsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaShippingMethodsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaShippingZonesTableAdapter, Me._tblNorleviaShippingZonesTableAdapter.Connection)
                    Me._tblNorleviaShippingZonesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaShippingZonesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaShippingZonesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaShippingZonesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaShippingZonesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaShippingRatesTableAdapter, Me._tblNorleviaShippingRatesTableAdapter.Connection)
                    Me._tblNorleviaShippingRatesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaShippingRatesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaShippingRatesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaShippingRatesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaShippingRatesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSavedExportsTableAdapter, Me._tblNorleviaSavedExportsTableAdapter.Connection)
                    Me._tblNorleviaSavedExportsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSavedExportsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSavedExportsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSavedExportsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSavedExportsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaLanguagesTableAdapter, Me._tblNorleviaLanguagesTableAdapter.Connection)
                    Me._tblNorleviaLanguagesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaLanguagesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaLanguagesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaLanguagesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaLanguagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaSearchStatisticsTableAdapter, Me._tblNorleviaSearchStatisticsTableAdapter.Connection)
                    Me._tblNorleviaSearchStatisticsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSearchStatisticsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaSearchStatisticsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaSearchStatisticsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaSearchStatisticsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaMediaTypesTableAdapter, Me._tblNorleviaMediaTypesTableAdapter.Connection)
                    Me._tblNorleviaMediaTypesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaMediaTypesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaMediaTypesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaMediaTypesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaMediaTypesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaMediaLinksTableAdapter, Me._tblNorleviaMediaLinksTableAdapter.Connection)
                    Me._tblNorleviaMediaLinksTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaMediaLinksTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaMediaLinksTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaMediaLinksTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaMediaLinksTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaObjectConfigTableAdapter, Me._tblNorleviaObjectConfigTableAdapter.Connection)
                    Me._tblNorleviaObjectConfigTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaObjectConfigTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaObjectConfigTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaObjectConfigTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaObjectConfigTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblNorleviaObjectConfigValueTableAdapter, Me._tblNorleviaObjectConfigValueTableAdapter.Connection)
                    Me._tblNorleviaObjectConfigValueTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaObjectConfigValueTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblNorleviaObjectConfigValueTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblNorleviaObjectConfigValueTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblNorleviaObjectConfigValueTableAdapter.Adapter)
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
                If (Not (Me._tblNorleviaProductsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaProductsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaProductsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaProductsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaAddressesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaAddressesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAddressesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing) Then
                    Me._tblNorleviaAdminLogTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaAdminLogTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAdminLogTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing) Then
                    Me._tblNorleviaAffiliateLogTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaAffiliateLogTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAffiliateLogTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaAffiliatePaymentsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaAffiliatePaymentsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAffiliatePaymentsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaBasketOptionValuesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaBasketOptionValuesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaBasketOptionValuesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaBasketValuesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaBasketValuesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaBasketValuesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaCouponsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaCouponsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCouponsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaCustomerGroupsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaCustomerGroupsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCustomerGroupsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing) Then
                    Me._tblNorleviaDestinationTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaDestinationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaDestinationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaInvoiceRowsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaInvoiceRowsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaInvoiceRowsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaNewsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaNewsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaNewsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaNewsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaOptionGroupsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaOptionGroupsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaOptionGroupsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaOptionsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaOptionsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaOptionsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing) Then
                    Me._tblNorleviaOrdersTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaOrdersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaOrdersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaPagesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaPagesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaPagesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaPagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing) Then
                    Me._tblNorleviaProductOptionGroupLinkTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaProductOptionGroupLinkTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaProductOptionGroupLinkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing) Then
                    Me._tblNorleviaProductOptionLinkTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaProductOptionLinkTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaProductOptionLinkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaPromotionPartsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaPromotionPartsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaPromotionPartsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaPromotionsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaPromotionsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaPromotionsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaPromotionStringsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaPromotionStringsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaPromotionStringsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaQuantityDiscountsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaQuantityDiscountsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaQuantityDiscountsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaRelatedProductsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaRelatedProductsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaRelatedProductsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaReviewsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaReviewsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaReviewsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSavedBasketsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSavedBasketsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSavedBasketsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaStatisticsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaStatisticsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaStatisticsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSuppliersTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSuppliersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSuppliersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing) Then
                    Me._tblNorleviaVersionOptionLinkTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaVersionOptionLinkTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaVersionOptionLinkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaWishListsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaWishListsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaWishListsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaLanguageElementsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaLanguageElementsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaLanguageElementsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaLanguageStringsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaLanguageStringsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaLanguageStringsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSessionsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSessionsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSessionsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSessionValuesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSessionValuesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSessionValuesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaOrdersPromotionsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaOrdersPromotionsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaOrdersPromotionsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing) Then
                    Me._tblNorleviaKnowledgeBaseTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaKnowledgeBaseTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaKnowledgeBaseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSupportTicketTypesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSupportTicketTypesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSupportTicketTypesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSupportTicketsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSupportTicketsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSupportTicketsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSupportTicketMessagesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSupportTicketMessagesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSupportTicketMessagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaConfigTableAdapter) Is Nothing) Then
                    Me._tblNorleviaConfigTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaConfigTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaConfigTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaLoginsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaLoginsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaLoginsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaUsersTableAdapter) Is Nothing) Then
                    Me._tblNorleviaUsersTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaUsersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaUsersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaCreditCardsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaCreditCardsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCreditCardsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaCurrenciesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaCurrenciesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCurrenciesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaCategoriesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaCategoriesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCategoriesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaAttributesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaAttributesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAttributesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaAttributeValuesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaAttributeValuesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaAttributeValuesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing) Then
                    Me._tblNorleviaCategoryHierarchyTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaCategoryHierarchyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCategoryHierarchyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing) Then
                    Me._tblNorleviaProductCategoryLinkTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaProductCategoryLinkTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaProductCategoryLinkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaCustomerGroupPricesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaCustomerGroupPricesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaCustomerGroupPricesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaVersionsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaVersionsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaVersionsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaTaxRatesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaTaxRatesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaTaxRatesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaShippingMethodsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaShippingMethodsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaShippingMethodsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaShippingZonesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaShippingZonesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaShippingZonesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaShippingRatesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaShippingRatesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaShippingRatesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSavedExportsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSavedExportsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSavedExportsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaLanguagesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaLanguagesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaLanguagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing) Then
                    Me._tblNorleviaSearchStatisticsTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaSearchStatisticsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaSearchStatisticsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing) Then
                    Me._tblNorleviaMediaTypesTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaMediaTypesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaMediaTypesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing) Then
                    Me._tblNorleviaMediaLinksTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaMediaLinksTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaMediaLinksTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing) Then
                    Me._tblNorleviaObjectConfigTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaObjectConfigTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaObjectConfigTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing) Then
                    Me._tblNorleviaObjectConfigValueTableAdapter.Connection = CType(revertConnections(Me._tblNorleviaObjectConfigValueTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblNorleviaObjectConfigValueTableAdapter.Transaction = Nothing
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
