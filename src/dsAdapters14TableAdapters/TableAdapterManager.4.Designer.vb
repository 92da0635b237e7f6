Namespace dsAdapters14TableAdapters
	Partial Public Class TableAdapterManager
		Inherits Global.System.ComponentModel.Component
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Function UpdateDeletedRows(ByVal dataSet As dsAdapters14, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
			Dim result As Integer = 0
			If (Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaObjectConfigValue.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaObjectConfigValueTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSessionsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageElements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaLanguageElementsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaWishLists.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaWishListsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersionOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaVersionOptionLinkTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSuppliers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSuppliersTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaStatisticsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedBaskets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSavedBasketsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaReviews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaReviewsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaRelatedProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaRelatedProductsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaQuantityDiscounts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaQuantityDiscountsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaPromotionStringsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaPromotionsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPromotionParts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaPromotionPartsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaProductOptionLinkTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductOptionGroupLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaProductOptionGroupLinkTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaPagesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaPages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaPagesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrders.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaOrdersTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaOptionsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOptionGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaOptionGroupsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaNewsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaNews.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaNewsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaInvoiceRows.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaInvoiceRowsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaDestination.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaDestinationTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaCustomerGroupsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCoupons.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaCouponsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaBasketValuesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaBasketOptionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaBasketOptionValuesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliatePayments.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaAffiliatePaymentsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAffiliateLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaAffiliateLogTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAdminLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaAdminLogTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAddresses.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaAddressesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguageStrings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaLanguageStringsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSessionValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSessionValuesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaObjectConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaObjectConfigTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategoryHierarchy.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaCategoryHierarchyTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaLinks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaMediaLinksTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaMediaTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaMediaTypesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSearchStatistics.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSearchStatisticsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLanguages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaLanguagesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSavedExports.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSavedExportsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaShippingRatesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaOrdersPromotions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaOrdersPromotionsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProductCategoryLink.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaProductCategoryLinkTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCustomerGroupPrices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaCustomerGroupPricesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributeValues.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaAttributeValuesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaUsersTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaUsers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaUsersTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaKnowledgeBase.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaKnowledgeBaseTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketTypes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSupportTicketTypesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTickets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSupportTicketsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaSupportTicketMessages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaSupportTicketMessagesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaConfigTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaConfig.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaConfigTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaLogins.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaLoginsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCreditCards.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaCreditCardsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCurrencies.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaCurrenciesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaProductsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaProducts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaProductsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaAttributes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaAttributesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaCategories.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaCategoriesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingZones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaShippingZonesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaShippingMethods.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaShippingMethodsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaVersions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaVersionsTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			If (Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing) Then
				Dim datasetDeletedRows() As Global.System.Data.DataRow = dataSet.tblNorleviaTaxRates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
				If ((Not (datasetDeletedRows) Is Nothing)  _
							AndAlso (0 < datasetDeletedRows.Length)) Then
					result = (result + Me._tblNorleviaTaxRatesTableAdapter.Update(datasetDeletedRows))
					allChangedRows.AddRange(datasetDeletedRows)
				End If
			End If
			Return result
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
			If ((updatedRows Is Nothing)  _
						OrElse (updatedRows.Length < 1)) Then
				Return updatedRows
			End If
			If ((allAddedRows Is Nothing)  _
						OrElse (allAddedRows.Count < 1)) Then
				Return updatedRows
			End If
			Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
			Dim i As Integer = 0
			Do While (i < updatedRows.Length)
				Dim row As Global.System.Data.DataRow = updatedRows(i)
				If (allAddedRows.Contains(row) = False) Then
					realUpdatedRows.Add(row)
				End If
				i = (i + 1)
			Loop
			Return realUpdatedRows.ToArray
		End Function
	End Class
End Namespace
