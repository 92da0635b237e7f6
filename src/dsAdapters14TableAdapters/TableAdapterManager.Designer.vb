Namespace dsAdapters14TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _tblNorleviaProductsTableAdapter As tblNorleviaProductsTableAdapter
        
        Private _tblNorleviaAddressesTableAdapter As tblNorleviaAddressesTableAdapter
        
        Private _tblNorleviaAdminLogTableAdapter As tblNorleviaAdminLogTableAdapter
        
        Private _tblNorleviaAffiliateLogTableAdapter As tblNorleviaAffiliateLogTableAdapter
        
        Private _tblNorleviaAffiliatePaymentsTableAdapter As tblNorleviaAffiliatePaymentsTableAdapter
        
        Private _tblNorleviaBasketOptionValuesTableAdapter As tblNorleviaBasketOptionValuesTableAdapter
        
        Private _tblNorleviaBasketValuesTableAdapter As tblNorleviaBasketValuesTableAdapter
        
        Private _tblNorleviaCouponsTableAdapter As tblNorleviaCouponsTableAdapter
        
        Private _tblNorleviaCustomerGroupsTableAdapter As tblNorleviaCustomerGroupsTableAdapter
        
        Private _tblNorleviaDestinationTableAdapter As tblNorleviaDestinationTableAdapter
        
        Private _tblNorleviaInvoiceRowsTableAdapter As tblNorleviaInvoiceRowsTableAdapter
        
        Private _tblNorleviaNewsTableAdapter As tblNorleviaNewsTableAdapter
        
        Private _tblNorleviaOptionGroupsTableAdapter As tblNorleviaOptionGroupsTableAdapter
        
        Private _tblNorleviaOptionsTableAdapter As tblNorleviaOptionsTableAdapter
        
        Private _tblNorleviaOrdersTableAdapter As tblNorleviaOrdersTableAdapter
        
        Private _tblNorleviaPagesTableAdapter As tblNorleviaPagesTableAdapter
        
        Private _tblNorleviaProductOptionGroupLinkTableAdapter As tblNorleviaProductOptionGroupLinkTableAdapter
        
        Private _tblNorleviaProductOptionLinkTableAdapter As tblNorleviaProductOptionLinkTableAdapter
        
        Private _tblNorleviaPromotionPartsTableAdapter As tblNorleviaPromotionPartsTableAdapter
        
        Private _tblNorleviaPromotionsTableAdapter As tblNorleviaPromotionsTableAdapter
        
        Private _tblNorleviaPromotionStringsTableAdapter As tblNorleviaPromotionStringsTableAdapter
        
        Private _tblNorleviaQuantityDiscountsTableAdapter As tblNorleviaQuantityDiscountsTableAdapter
        
        Private _tblNorleviaRelatedProductsTableAdapter As tblNorleviaRelatedProductsTableAdapter
        
        Private _tblNorleviaReviewsTableAdapter As tblNorleviaReviewsTableAdapter
        
        Private _tblNorleviaSavedBasketsTableAdapter As tblNorleviaSavedBasketsTableAdapter
        
        Private _tblNorleviaStatisticsTableAdapter As tblNorleviaStatisticsTableAdapter
        
        Private _tblNorleviaSuppliersTableAdapter As tblNorleviaSuppliersTableAdapter
        
        Private _tblNorleviaVersionOptionLinkTableAdapter As tblNorleviaVersionOptionLinkTableAdapter
        
        Private _tblNorleviaWishListsTableAdapter As tblNorleviaWishListsTableAdapter
        
        Private _tblNorleviaLanguageElementsTableAdapter As tblNorleviaLanguageElementsTableAdapter
        
        Private _tblNorleviaLanguageStringsTableAdapter As tblNorleviaLanguageStringsTableAdapter
        
        Private _tblNorleviaSessionsTableAdapter As tblNorleviaSessionsTableAdapter
        
        Private _tblNorleviaSessionValuesTableAdapter As tblNorleviaSessionValuesTableAdapter
        
        Private _tblNorleviaOrdersPromotionsTableAdapter As tblNorleviaOrdersPromotionsTableAdapter
        
        Private _tblNorleviaKnowledgeBaseTableAdapter As tblNorleviaKnowledgeBaseTableAdapter
        
        Private _tblNorleviaSupportTicketTypesTableAdapter As tblNorleviaSupportTicketTypesTableAdapter
        
        Private _tblNorleviaSupportTicketsTableAdapter As tblNorleviaSupportTicketsTableAdapter
        
        Private _tblNorleviaSupportTicketMessagesTableAdapter As tblNorleviaSupportTicketMessagesTableAdapter
        
        Private _tblNorleviaConfigTableAdapter As tblNorleviaConfigTableAdapter
        
        Private _tblNorleviaLoginsTableAdapter As tblNorleviaLoginsTableAdapter
        
        Private _tblNorleviaUsersTableAdapter As tblNorleviaUsersTableAdapter
        
        Private _tblNorleviaCreditCardsTableAdapter As tblNorleviaCreditCardsTableAdapter
        
        Private _tblNorleviaCurrenciesTableAdapter As tblNorleviaCurrenciesTableAdapter
        
        Private _tblNorleviaCategoriesTableAdapter As tblNorleviaCategoriesTableAdapter
        
        Private _tblNorleviaAttributesTableAdapter As tblNorleviaAttributesTableAdapter
        
        Private _tblNorleviaAttributeValuesTableAdapter As tblNorleviaAttributeValuesTableAdapter
        
        Private _tblNorleviaCategoryHierarchyTableAdapter As tblNorleviaCategoryHierarchyTableAdapter
        
        Private _tblNorleviaProductCategoryLinkTableAdapter As tblNorleviaProductCategoryLinkTableAdapter
        
        Private _tblNorleviaCustomerGroupPricesTableAdapter As tblNorleviaCustomerGroupPricesTableAdapter
        
        Private _tblNorleviaVersionsTableAdapter As tblNorleviaVersionsTableAdapter
        
        Private _tblNorleviaTaxRatesTableAdapter As tblNorleviaTaxRatesTableAdapter
        
        Private _tblNorleviaShippingMethodsTableAdapter As tblNorleviaShippingMethodsTableAdapter
        
        Private _tblNorleviaShippingZonesTableAdapter As tblNorleviaShippingZonesTableAdapter
        
        Private _tblNorleviaShippingRatesTableAdapter As tblNorleviaShippingRatesTableAdapter
        
        Private _tblNorleviaSavedExportsTableAdapter As tblNorleviaSavedExportsTableAdapter
        
        Private _tblNorleviaLanguagesTableAdapter As tblNorleviaLanguagesTableAdapter
        
        Private _tblNorleviaSearchStatisticsTableAdapter As tblNorleviaSearchStatisticsTableAdapter
        
        Private _tblNorleviaMediaTypesTableAdapter As tblNorleviaMediaTypesTableAdapter
        
        Private _tblNorleviaMediaLinksTableAdapter As tblNorleviaMediaLinksTableAdapter
        
        Private _tblNorleviaObjectConfigTableAdapter As tblNorleviaObjectConfigTableAdapter
        
        Private _tblNorleviaObjectConfigValueTableAdapter As tblNorleviaObjectConfigValueTableAdapter
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._tblNorleviaProductsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaProductsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaProductsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaAddressesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAddressesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaAdminLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAdminLogTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaAffiliateLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAffiliateLogTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaAffiliatePaymentsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAffiliatePaymentsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaBasketOptionValuesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaBasketOptionValuesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaBasketValuesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaBasketValuesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaCouponsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCouponsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaCustomerGroupsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCustomerGroupsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaDestinationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaDestinationTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaInvoiceRowsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaInvoiceRowsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaNewsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaNewsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaNewsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaOptionGroupsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaOptionGroupsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaOptionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaOptionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaOrdersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaOrdersTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaPagesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaPagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaPagesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaProductOptionGroupLinkTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaProductOptionLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaProductOptionLinkTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaPromotionPartsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaPromotionPartsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaPromotionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaPromotionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaPromotionStringsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaPromotionStringsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaQuantityDiscountsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaQuantityDiscountsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaRelatedProductsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaRelatedProductsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaReviewsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaReviewsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSavedBasketsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSavedBasketsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaStatisticsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaStatisticsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSuppliersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSuppliersTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaVersionOptionLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaVersionOptionLinkTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaWishListsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaWishListsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaLanguageElementsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaLanguageElementsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaLanguageStringsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaLanguageStringsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSessionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSessionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSessionValuesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSessionValuesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaOrdersPromotionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaOrdersPromotionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaKnowledgeBaseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaKnowledgeBaseTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSupportTicketTypesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSupportTicketTypesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSupportTicketsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSupportTicketsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSupportTicketMessagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSupportTicketMessagesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaConfigTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaConfigTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaConfigTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaLoginsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaLoginsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaUsersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaUsersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaUsersTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaCreditCardsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCreditCardsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaCurrenciesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCurrenciesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaCategoriesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCategoriesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaAttributesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAttributesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaAttributeValuesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAttributeValuesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaCategoryHierarchyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCategoryHierarchyTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaProductCategoryLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaProductCategoryLinkTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaCustomerGroupPricesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCustomerGroupPricesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaVersionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaVersionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaTaxRatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaTaxRatesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaShippingMethodsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaShippingMethodsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaShippingZonesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaShippingZonesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaShippingRatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaShippingRatesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSavedExportsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSavedExportsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaLanguagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaLanguagesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaSearchStatisticsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSearchStatisticsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaMediaTypesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaMediaTypesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaMediaLinksTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaMediaLinksTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaObjectConfigTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaObjectConfigTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblNorleviaObjectConfigValueTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaObjectConfigValueTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._tblNorleviaProductsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaNewsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaPagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaConfigTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaUsersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
    End Class
    
End Namespace
