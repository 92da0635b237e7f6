Option Strict Off
Option Explicit On

Namespace dsAdapters29004TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As dsAdapters29004, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            '---- Prepare for table tblNorleviaTaxRates ----
            If (Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaTaxRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaTaxRatesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaVersions ----
            If (Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaVersionsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaShippingMethods ----
            If (Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingMethods.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaShippingMethodsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaShippingZones ----
            If (Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingZones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaShippingZonesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaCategories ----
            If (Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategories.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaCategoriesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaProducts ----
            If (Not (Me._tblNorleviaProductsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaProductsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaCurrencies ----
            If (Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaCurrencies.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaCurrenciesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaAttributes ----
            If (Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaAttributesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaCreditCards ----
            If (Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaCreditCards.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaCreditCardsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaLogins ----
            If (Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaLogins.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaLoginsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaConfig ----
            If (Not (Me._tblNorleviaConfigTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaConfigTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSupportTicketMessages ----
            If (Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketMessages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSupportTicketMessagesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSupportTickets ----
            If (Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTickets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSupportTicketsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSupportTicketTypes ----
            If (Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSupportTicketTypesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaKnowledgeBase ----
            If (Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaKnowledgeBase.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaKnowledgeBaseTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaUsers ----
            If (Not (Me._tblNorleviaUsersTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaUsers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaUsersTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaAttributeValues ----
            If (Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributeValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaAttributeValuesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaCustomerGroupPrices ----
            If (Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroupPrices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaCustomerGroupPricesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaProductCategoryLink ----
            If (Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductCategoryLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaProductCategoryLinkTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaOrdersPromotions ----
            If (Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrdersPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaOrdersPromotionsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaShippingRates ----
            If (Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaShippingRatesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSavedExports ----
            If (Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedExports.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSavedExportsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaLanguages ----
            If (Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaLanguagesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSearchStatistics ----
            If (Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSearchStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSearchStatisticsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaMediaTypes ----
            If (Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaMediaTypesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaMediaLinks ----
            If (Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaLinks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaMediaLinksTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaCategoryHierarchy ----
            If (Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategoryHierarchy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaCategoryHierarchyTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaObjectConfig ----
            If (Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaObjectConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaObjectConfigTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSessionValues ----
            If (Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSessionValuesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaLanguageStrings ----
            If (Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaLanguageStringsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaAddresses ----
            If (Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaAddresses.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaAddressesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaAdminLog ----
            If (Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaAdminLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaAdminLogTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaAffiliateLog ----
            If (Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliateLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaAffiliateLogTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaAffiliatePayments ----
            If (Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliatePayments.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaAffiliatePaymentsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaBasketOptionValues ----
            If (Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketOptionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaBasketOptionValuesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaBasketValues ----
            If (Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaBasketValuesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaCoupons ----
            If (Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaCoupons.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaCouponsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaCustomerGroups ----
            If (Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaCustomerGroupsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaDestination ----
            If (Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaDestination.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaDestinationTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaInvoiceRows ----
            If (Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaInvoiceRows.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaInvoiceRowsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaNews ----
            If (Not (Me._tblNorleviaNewsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaNews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaNewsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaOptionGroups ----
            If (Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptionGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaOptionGroupsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaOptions ----
            If (Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaOptionsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaOrders ----
            If (Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrders.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaOrdersTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaPages ----
            If (Not (Me._tblNorleviaPagesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaPages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaPagesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaProductOptionGroupLink ----
            If (Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionGroupLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaProductOptionGroupLinkTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaProductOptionLink ----
            If (Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaProductOptionLinkTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaPromotionParts ----
            If (Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionParts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaPromotionPartsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaPromotions ----
            If (Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaPromotionsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaPromotionStrings ----
            If (Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaPromotionStringsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaQuantityDiscounts ----
            If (Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaQuantityDiscounts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaQuantityDiscountsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaRelatedProducts ----
            If (Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaRelatedProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaRelatedProductsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaReviews ----
            If (Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaReviews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaReviewsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSavedBaskets ----
            If (Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedBaskets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSavedBasketsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaStatistics ----
            If (Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaStatisticsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSuppliers ----
            If (Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSuppliers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSuppliersTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaVersionOptionLink ----
            If (Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersionOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaVersionOptionLinkTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaWishLists ----
            If (Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaWishLists.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaWishListsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaLanguageElements ----
            If (Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageElements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaLanguageElementsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaSessions ----
            If (Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaSessionsTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            '---- Prepare for table tblNorleviaObjectConfigValue ----
            If (Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.tblNorleviaObjectConfigValue.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tblNorleviaObjectConfigValueTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
    End Class
    
End Namespace
