Namespace dsAdapters14TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As dsAdapters14, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaTaxRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaTaxRatesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaVersionsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingMethods.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaShippingMethodsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingZones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaShippingZonesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategories.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaCategoriesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaAttributesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaProductsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaProductsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCurrencies.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaCurrenciesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCreditCards.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaCreditCardsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLogins.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaLoginsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaConfigTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaConfigTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketMessages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSupportTicketMessagesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTickets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSupportTicketsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSupportTicketTypesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaKnowledgeBase.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaKnowledgeBaseTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaUsersTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaUsers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaUsersTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributeValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaAttributeValuesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroupPrices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaCustomerGroupPricesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductCategoryLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaProductCategoryLinkTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrdersPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaOrdersPromotionsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaShippingRatesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedExports.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSavedExportsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaLanguagesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSearchStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSearchStatisticsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaMediaTypesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaLinks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaMediaLinksTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategoryHierarchy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaCategoryHierarchyTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaObjectConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaObjectConfigTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSessionValuesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaLanguageStringsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAddresses.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaAddressesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAdminLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaAdminLogTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliateLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaAffiliateLogTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliatePayments.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaAffiliatePaymentsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketOptionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaBasketOptionValuesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaBasketValuesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCoupons.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaCouponsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaCustomerGroupsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaDestination.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaDestinationTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaInvoiceRows.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaInvoiceRowsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaNewsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaNews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaNewsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptionGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaOptionGroupsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaOptionsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrders.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaOrdersTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaPagesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaPagesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionGroupLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaProductOptionGroupLinkTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaProductOptionLinkTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionParts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaPromotionPartsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaPromotionsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaPromotionStringsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaQuantityDiscounts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaQuantityDiscountsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaRelatedProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaRelatedProductsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaReviews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaReviewsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedBaskets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSavedBasketsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaStatisticsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSuppliers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSuppliersTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersionOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaVersionOptionLinkTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaWishLists.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaWishListsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageElements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaLanguageElementsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaSessionsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaObjectConfigValue.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tblNorleviaObjectConfigValueTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            Return result
        End Function
    End Class
End Namespace
