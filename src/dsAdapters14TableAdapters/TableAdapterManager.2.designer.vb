Namespace dsAdapters14TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As dsAdapters14, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Me._tblNorleviaTaxRatesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaTaxRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaTaxRatesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaVersionsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaVersionsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaShippingMethodsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingMethods.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaShippingMethodsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaShippingZonesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingZones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaShippingZonesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaCategoriesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategories.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaCategoriesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaAttributesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaAttributesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaProductsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaProductsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaCurrenciesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCurrencies.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaCurrenciesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaCreditCardsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCreditCards.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaCreditCardsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaLoginsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLogins.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaLoginsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaConfigTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaConfigTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSupportTicketMessagesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketMessages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSupportTicketMessagesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSupportTicketsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTickets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSupportTicketsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSupportTicketTypesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSupportTicketTypesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaKnowledgeBaseTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaKnowledgeBase.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaKnowledgeBaseTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaUsersTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaUsers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaUsersTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaAttributeValuesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributeValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaAttributeValuesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaCustomerGroupPricesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroupPrices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaCustomerGroupPricesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaProductCategoryLinkTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductCategoryLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaProductCategoryLinkTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaOrdersPromotionsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrdersPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaOrdersPromotionsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaShippingRatesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaShippingRatesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSavedExportsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedExports.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSavedExportsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaLanguagesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaLanguagesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSearchStatisticsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSearchStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSearchStatisticsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaMediaTypesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaMediaTypesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaMediaLinksTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaLinks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaMediaLinksTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaCategoryHierarchyTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategoryHierarchy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaCategoryHierarchyTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaObjectConfigTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaObjectConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaObjectConfigTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSessionValuesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSessionValuesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaLanguageStringsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaLanguageStringsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaAddressesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAddresses.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaAddressesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaAdminLogTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAdminLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaAdminLogTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaAffiliateLogTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliateLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaAffiliateLogTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaAffiliatePaymentsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliatePayments.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaAffiliatePaymentsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaBasketOptionValuesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketOptionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaBasketOptionValuesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaBasketValuesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaBasketValuesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaCouponsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCoupons.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaCouponsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaCustomerGroupsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaCustomerGroupsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaDestinationTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaDestination.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaDestinationTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaInvoiceRowsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaInvoiceRows.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaInvoiceRowsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaNewsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaNews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaNewsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaOptionGroupsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptionGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaOptionGroupsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaOptionsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaOptionsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaOrdersTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrders.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaOrdersTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaPagesTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaPagesTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaProductOptionGroupLinkTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionGroupLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaProductOptionGroupLinkTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaProductOptionLinkTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaProductOptionLinkTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaPromotionPartsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionParts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaPromotionPartsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaPromotionsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaPromotionsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaPromotionStringsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaPromotionStringsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaQuantityDiscountsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaQuantityDiscounts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaQuantityDiscountsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaRelatedProductsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaRelatedProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaRelatedProductsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaReviewsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaReviews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaReviewsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSavedBasketsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedBaskets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSavedBasketsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaStatisticsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaStatisticsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSuppliersTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSuppliers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSuppliersTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaVersionOptionLinkTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersionOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaVersionOptionLinkTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaWishListsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaWishLists.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaWishListsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaLanguageElementsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageElements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaLanguageElementsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaSessionsTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaSessionsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Me._tblNorleviaObjectConfigValueTableAdapter IsNot Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaObjectConfigValue.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((updatedRows Is Nothing)  _
                            = false) Then
                    If (0 <  _
                        updatedRows.Length) Then
                        result = (result + Me._tblNorleviaObjectConfigValueTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            Return result
        End Function
        
    End Class
    
End Namespace
