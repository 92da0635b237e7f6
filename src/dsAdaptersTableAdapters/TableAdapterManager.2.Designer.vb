Namespace dsAdaptersTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As dsAdapters, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._taxRatesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaTaxRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._taxRatesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._shippingZonesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingZones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._shippingZonesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._versionsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._versionsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._shippingMethodsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingMethods.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._shippingMethodsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._attributesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._attributesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._categoriesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategories.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._categoriesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._configAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._configAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._loginsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLogins.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._loginsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._supportTicketsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTickets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._supportTicketsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._supportTicketTypesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._supportTicketTypesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._knowledgeBaseAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaKnowledgeBase.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._knowledgeBaseAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ordersPromotionsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrdersPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ordersPromotionsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._usersAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaUsers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._usersAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._languagesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._languagesTableAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._creditCardsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCreditCards.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._creditCardsTableAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._currenciesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCurrencies.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._currenciesTableAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._supportTicketMessagesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketMessages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._supportTicketMessagesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._productsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._productsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._attributeValuesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributeValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._attributeValuesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._categoryHierarchyAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategoryHierarchy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._categoryHierarchyAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._productCategoryLinkTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductCategoryLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._productCategoryLinkTableAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._customerGroupPricesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroupPrices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._customerGroupPricesTableAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._shippingRatesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._shippingRatesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._savedExportsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedExports.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._savedExportsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._searchStatisticsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSearchStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._searchStatisticsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mediaTypesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mediaTypesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mediaLinksAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaLinks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mediaLinksAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sessionValuesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sessionValuesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sessionsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sessionsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._languageElementsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageElements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._languageElementsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._addressesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAddresses.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._addressesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._adminLogAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAdminLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._adminLogAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._affiliateLogAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliateLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._affiliateLogAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._affiliatePaymentsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliatePayments.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._affiliatePaymentsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._basketOptionValuesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketOptionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._basketOptionValuesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._basketValuesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._basketValuesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._couponsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCoupons.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._couponsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._customerGroupsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._customerGroupsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._destinationAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaDestination.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._destinationAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._invoiceRowsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaInvoiceRows.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._invoiceRowsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._newsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaNews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._newsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._optionGroupsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptionGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._optionGroupsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._optionsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._optionsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._languageStringsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._languageStringsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ordersAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrders.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ordersAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._productOptionGroupLinkAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionGroupLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._productOptionGroupLinkAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._productOptionLinkAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._productOptionLinkAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._promotionPartsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionParts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._promotionPartsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._promotionsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._promotionsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._promotionStringsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._promotionStringsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._quantityDiscountsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaQuantityDiscounts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._quantityDiscountsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._relatedProductsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaRelatedProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._relatedProductsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._reviewsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaReviews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._reviewsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._savedBasketsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedBaskets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._savedBasketsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._statisticsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._statisticsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._suppliersAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSuppliers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._suppliersAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._versionOptionLinkAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersionOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._versionOptionLinkAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._wishListsAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaWishLists.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._wishListsAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pagesAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pagesAdapter.Update(updatedRows))
                    allAddedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
    End Class
    
End Namespace
