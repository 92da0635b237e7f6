Option Strict Off
Option Explicit On

Partial Public Class dsAdapters25
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblNorleviaProducts = CType(MyBase.Tables("tblNorleviaProducts"),tblNorleviaProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaProducts) Is Nothing) Then
                Me.tabletblNorleviaProducts.InitVars
            End If
        End If
        Me.tabletblNorleviaAddresses = CType(MyBase.Tables("tblNorleviaAddresses"),tblNorleviaAddressesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaAddresses) Is Nothing) Then
                Me.tabletblNorleviaAddresses.InitVars
            End If
        End If
        Me.tabletblNorleviaAdminLog = CType(MyBase.Tables("tblNorleviaAdminLog"),tblNorleviaAdminLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaAdminLog) Is Nothing) Then
                Me.tabletblNorleviaAdminLog.InitVars
            End If
        End If
        Me.tabletblNorleviaAffiliateLog = CType(MyBase.Tables("tblNorleviaAffiliateLog"),tblNorleviaAffiliateLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaAffiliateLog) Is Nothing) Then
                Me.tabletblNorleviaAffiliateLog.InitVars
            End If
        End If
        Me.tabletblNorleviaAffiliatePayments = CType(MyBase.Tables("tblNorleviaAffiliatePayments"),tblNorleviaAffiliatePaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaAffiliatePayments) Is Nothing) Then
                Me.tabletblNorleviaAffiliatePayments.InitVars
            End If
        End If
        Me.tabletblNorleviaBasketOptionValues = CType(MyBase.Tables("tblNorleviaBasketOptionValues"),tblNorleviaBasketOptionValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaBasketOptionValues) Is Nothing) Then
                Me.tabletblNorleviaBasketOptionValues.InitVars
            End If
        End If
        Me.tabletblNorleviaBasketValues = CType(MyBase.Tables("tblNorleviaBasketValues"),tblNorleviaBasketValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaBasketValues) Is Nothing) Then
                Me.tabletblNorleviaBasketValues.InitVars
            End If
        End If
        Me.tabletblNorleviaCoupons = CType(MyBase.Tables("tblNorleviaCoupons"),tblNorleviaCouponsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaCoupons) Is Nothing) Then
                Me.tabletblNorleviaCoupons.InitVars
            End If
        End If
        Me.tabletblNorleviaCustomerGroups = CType(MyBase.Tables("tblNorleviaCustomerGroups"),tblNorleviaCustomerGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaCustomerGroups) Is Nothing) Then
                Me.tabletblNorleviaCustomerGroups.InitVars
            End If
        End If
        Me.tabletblNorleviaDestination = CType(MyBase.Tables("tblNorleviaDestination"),tblNorleviaDestinationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaDestination) Is Nothing) Then
                Me.tabletblNorleviaDestination.InitVars
            End If
        End If
        Me.tabletblNorleviaInvoiceRows = CType(MyBase.Tables("tblNorleviaInvoiceRows"),tblNorleviaInvoiceRowsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaInvoiceRows) Is Nothing) Then
                Me.tabletblNorleviaInvoiceRows.InitVars
            End If
        End If
        Me.tabletblNorleviaNews = CType(MyBase.Tables("tblNorleviaNews"),tblNorleviaNewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaNews) Is Nothing) Then
                Me.tabletblNorleviaNews.InitVars
            End If
        End If
        Me.tabletblNorleviaOptionGroups = CType(MyBase.Tables("tblNorleviaOptionGroups"),tblNorleviaOptionGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaOptionGroups) Is Nothing) Then
                Me.tabletblNorleviaOptionGroups.InitVars
            End If
        End If
        Me.tabletblNorleviaOptions = CType(MyBase.Tables("tblNorleviaOptions"),tblNorleviaOptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaOptions) Is Nothing) Then
                Me.tabletblNorleviaOptions.InitVars
            End If
        End If
        Me.tabletblNorleviaOrders = CType(MyBase.Tables("tblNorleviaOrders"),tblNorleviaOrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaOrders) Is Nothing) Then
                Me.tabletblNorleviaOrders.InitVars
            End If
        End If
        Me.tabletblNorleviaPages = CType(MyBase.Tables("tblNorleviaPages"),tblNorleviaPagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaPages) Is Nothing) Then
                Me.tabletblNorleviaPages.InitVars
            End If
        End If
        Me.tabletblNorleviaProductOptionGroupLink = CType(MyBase.Tables("tblNorleviaProductOptionGroupLink"),tblNorleviaProductOptionGroupLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaProductOptionGroupLink) Is Nothing) Then
                Me.tabletblNorleviaProductOptionGroupLink.InitVars
            End If
        End If
        Me.tabletblNorleviaProductOptionLink = CType(MyBase.Tables("tblNorleviaProductOptionLink"),tblNorleviaProductOptionLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaProductOptionLink) Is Nothing) Then
                Me.tabletblNorleviaProductOptionLink.InitVars
            End If
        End If
        Me.tabletblNorleviaPromotionParts = CType(MyBase.Tables("tblNorleviaPromotionParts"),tblNorleviaPromotionPartsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaPromotionParts) Is Nothing) Then
                Me.tabletblNorleviaPromotionParts.InitVars
            End If
        End If
        Me.tabletblNorleviaPromotions = CType(MyBase.Tables("tblNorleviaPromotions"),tblNorleviaPromotionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaPromotions) Is Nothing) Then
                Me.tabletblNorleviaPromotions.InitVars
            End If
        End If
        Me.tabletblNorleviaPromotionStrings = CType(MyBase.Tables("tblNorleviaPromotionStrings"),tblNorleviaPromotionStringsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaPromotionStrings) Is Nothing) Then
                Me.tabletblNorleviaPromotionStrings.InitVars
            End If
        End If
        Me.tabletblNorleviaQuantityDiscounts = CType(MyBase.Tables("tblNorleviaQuantityDiscounts"),tblNorleviaQuantityDiscountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaQuantityDiscounts) Is Nothing) Then
                Me.tabletblNorleviaQuantityDiscounts.InitVars
            End If
        End If
        Me.tabletblNorleviaRelatedProducts = CType(MyBase.Tables("tblNorleviaRelatedProducts"),tblNorleviaRelatedProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaRelatedProducts) Is Nothing) Then
                Me.tabletblNorleviaRelatedProducts.InitVars
            End If
        End If
        Me.tabletblNorleviaReviews = CType(MyBase.Tables("tblNorleviaReviews"),tblNorleviaReviewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaReviews) Is Nothing) Then
                Me.tabletblNorleviaReviews.InitVars
            End If
        End If
        Me.tabletblNorleviaSavedBaskets = CType(MyBase.Tables("tblNorleviaSavedBaskets"),tblNorleviaSavedBasketsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSavedBaskets) Is Nothing) Then
                Me.tabletblNorleviaSavedBaskets.InitVars
            End If
        End If
        Me.tabletblNorleviaStatistics = CType(MyBase.Tables("tblNorleviaStatistics"),tblNorleviaStatisticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaStatistics) Is Nothing) Then
                Me.tabletblNorleviaStatistics.InitVars
            End If
        End If
        Me.tabletblNorleviaSuppliers = CType(MyBase.Tables("tblNorleviaSuppliers"),tblNorleviaSuppliersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSuppliers) Is Nothing) Then
                Me.tabletblNorleviaSuppliers.InitVars
            End If
        End If
        Me.tabletblNorleviaVersionOptionLink = CType(MyBase.Tables("tblNorleviaVersionOptionLink"),tblNorleviaVersionOptionLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaVersionOptionLink) Is Nothing) Then
                Me.tabletblNorleviaVersionOptionLink.InitVars
            End If
        End If
        Me.tabletblNorleviaWishLists = CType(MyBase.Tables("tblNorleviaWishLists"),tblNorleviaWishListsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaWishLists) Is Nothing) Then
                Me.tabletblNorleviaWishLists.InitVars
            End If
        End If
        Me.tabletblNorleviaLanguageElements = CType(MyBase.Tables("tblNorleviaLanguageElements"),tblNorleviaLanguageElementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaLanguageElements) Is Nothing) Then
                Me.tabletblNorleviaLanguageElements.InitVars
            End If
        End If
        Me.tabletblNorleviaLanguageStrings = CType(MyBase.Tables("tblNorleviaLanguageStrings"),tblNorleviaLanguageStringsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaLanguageStrings) Is Nothing) Then
                Me.tabletblNorleviaLanguageStrings.InitVars
            End If
        End If
        Me.tabletblNorleviaSessions = CType(MyBase.Tables("tblNorleviaSessions"),tblNorleviaSessionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSessions) Is Nothing) Then
                Me.tabletblNorleviaSessions.InitVars
            End If
        End If
        Me.tabletblNorleviaSessionValues = CType(MyBase.Tables("tblNorleviaSessionValues"),tblNorleviaSessionValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSessionValues) Is Nothing) Then
                Me.tabletblNorleviaSessionValues.InitVars
            End If
        End If
        Me.tabletblNorleviaOrdersPromotions = CType(MyBase.Tables("tblNorleviaOrdersPromotions"),tblNorleviaOrdersPromotionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaOrdersPromotions) Is Nothing) Then
                Me.tabletblNorleviaOrdersPromotions.InitVars
            End If
        End If
        Me.tabletblNorleviaKnowledgeBase = CType(MyBase.Tables("tblNorleviaKnowledgeBase"),tblNorleviaKnowledgeBaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaKnowledgeBase) Is Nothing) Then
                Me.tabletblNorleviaKnowledgeBase.InitVars
            End If
        End If
        Me.tabletblNorleviaSupportTicketTypes = CType(MyBase.Tables("tblNorleviaSupportTicketTypes"),tblNorleviaSupportTicketTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSupportTicketTypes) Is Nothing) Then
                Me.tabletblNorleviaSupportTicketTypes.InitVars
            End If
        End If
        Me.tabletblNorleviaSupportTickets = CType(MyBase.Tables("tblNorleviaSupportTickets"),tblNorleviaSupportTicketsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSupportTickets) Is Nothing) Then
                Me.tabletblNorleviaSupportTickets.InitVars
            End If
        End If
        Me.tabletblNorleviaSupportTicketMessages = CType(MyBase.Tables("tblNorleviaSupportTicketMessages"),tblNorleviaSupportTicketMessagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSupportTicketMessages) Is Nothing) Then
                Me.tabletblNorleviaSupportTicketMessages.InitVars
            End If
        End If
        Me.tabletblNorleviaConfig = CType(MyBase.Tables("tblNorleviaConfig"),tblNorleviaConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaConfig) Is Nothing) Then
                Me.tabletblNorleviaConfig.InitVars
            End If
        End If
        Me.tabletblNorleviaLogins = CType(MyBase.Tables("tblNorleviaLogins"),tblNorleviaLoginsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaLogins) Is Nothing) Then
                Me.tabletblNorleviaLogins.InitVars
            End If
        End If
        Me.tabletblNorleviaUsers = CType(MyBase.Tables("tblNorleviaUsers"),tblNorleviaUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaUsers) Is Nothing) Then
                Me.tabletblNorleviaUsers.InitVars
            End If
        End If
        Me.tabletblNorleviaCreditCards = CType(MyBase.Tables("tblNorleviaCreditCards"),tblNorleviaCreditCardsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaCreditCards) Is Nothing) Then
                Me.tabletblNorleviaCreditCards.InitVars
            End If
        End If
        Me.tabletblNorleviaCurrencies = CType(MyBase.Tables("tblNorleviaCurrencies"),tblNorleviaCurrenciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaCurrencies) Is Nothing) Then
                Me.tabletblNorleviaCurrencies.InitVars
            End If
        End If
        Me.tabletblNorleviaCategories = CType(MyBase.Tables("tblNorleviaCategories"),tblNorleviaCategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaCategories) Is Nothing) Then
                Me.tabletblNorleviaCategories.InitVars
            End If
        End If
        Me.tabletblNorleviaAttributes = CType(MyBase.Tables("tblNorleviaAttributes"),tblNorleviaAttributesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaAttributes) Is Nothing) Then
                Me.tabletblNorleviaAttributes.InitVars
            End If
        End If
        Me.tabletblNorleviaAttributeValues = CType(MyBase.Tables("tblNorleviaAttributeValues"),tblNorleviaAttributeValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaAttributeValues) Is Nothing) Then
                Me.tabletblNorleviaAttributeValues.InitVars
            End If
        End If
        Me.tabletblNorleviaCategoryHierarchy = CType(MyBase.Tables("tblNorleviaCategoryHierarchy"),tblNorleviaCategoryHierarchyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaCategoryHierarchy) Is Nothing) Then
                Me.tabletblNorleviaCategoryHierarchy.InitVars
            End If
        End If
        Me.tabletblNorleviaProductCategoryLink = CType(MyBase.Tables("tblNorleviaProductCategoryLink"),tblNorleviaProductCategoryLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaProductCategoryLink) Is Nothing) Then
                Me.tabletblNorleviaProductCategoryLink.InitVars
            End If
        End If
        Me.tabletblNorleviaCustomerGroupPrices = CType(MyBase.Tables("tblNorleviaCustomerGroupPrices"),tblNorleviaCustomerGroupPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaCustomerGroupPrices) Is Nothing) Then
                Me.tabletblNorleviaCustomerGroupPrices.InitVars
            End If
        End If
        Me.tabletblNorleviaVersions = CType(MyBase.Tables("tblNorleviaVersions"),tblNorleviaVersionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaVersions) Is Nothing) Then
                Me.tabletblNorleviaVersions.InitVars
            End If
        End If
        Me.tabletblNorleviaTaxRates = CType(MyBase.Tables("tblNorleviaTaxRates"),tblNorleviaTaxRatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaTaxRates) Is Nothing) Then
                Me.tabletblNorleviaTaxRates.InitVars
            End If
        End If
        Me.tabletblNorleviaShippingMethods = CType(MyBase.Tables("tblNorleviaShippingMethods"),tblNorleviaShippingMethodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaShippingMethods) Is Nothing) Then
                Me.tabletblNorleviaShippingMethods.InitVars
            End If
        End If
        Me.tabletblNorleviaShippingZones = CType(MyBase.Tables("tblNorleviaShippingZones"),tblNorleviaShippingZonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaShippingZones) Is Nothing) Then
                Me.tabletblNorleviaShippingZones.InitVars
            End If
        End If
        Me.tabletblNorleviaShippingRates = CType(MyBase.Tables("tblNorleviaShippingRates"),tblNorleviaShippingRatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaShippingRates) Is Nothing) Then
                Me.tabletblNorleviaShippingRates.InitVars
            End If
        End If
        Me.tabletblNorleviaSavedExports = CType(MyBase.Tables("tblNorleviaSavedExports"),tblNorleviaSavedExportsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSavedExports) Is Nothing) Then
                Me.tabletblNorleviaSavedExports.InitVars
            End If
        End If
        Me.tabletblNorleviaLanguages = CType(MyBase.Tables("tblNorleviaLanguages"),tblNorleviaLanguagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaLanguages) Is Nothing) Then
                Me.tabletblNorleviaLanguages.InitVars
            End If
        End If
        Me.tabletblNorleviaSearchStatistics = CType(MyBase.Tables("tblNorleviaSearchStatistics"),tblNorleviaSearchStatisticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaSearchStatistics) Is Nothing) Then
                Me.tabletblNorleviaSearchStatistics.InitVars
            End If
        End If
        Me.tabletblNorleviaMediaTypes = CType(MyBase.Tables("tblNorleviaMediaTypes"),tblNorleviaMediaTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaMediaTypes) Is Nothing) Then
                Me.tabletblNorleviaMediaTypes.InitVars
            End If
        End If
        Me.tabletblNorleviaMediaLinks = CType(MyBase.Tables("tblNorleviaMediaLinks"),tblNorleviaMediaLinksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaMediaLinks) Is Nothing) Then
                Me.tabletblNorleviaMediaLinks.InitVars
            End If
        End If
        Me.tabletblNorleviaClonedOrders = CType(MyBase.Tables("tblNorleviaClonedOrders"),tblNorleviaClonedOrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaClonedOrders) Is Nothing) Then
                Me.tabletblNorleviaClonedOrders.InitVars
            End If
        End If
        Me.tabletblNorleviaPayments = CType(MyBase.Tables("tblNorleviaPayments"),tblNorleviaPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaPayments) Is Nothing) Then
                Me.tabletblNorleviaPayments.InitVars
            End If
        End If
        Me.tabletblNorleviaDeletedItems = CType(MyBase.Tables("tblNorleviaDeletedItems"),tblNorleviaDeletedItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaDeletedItems) Is Nothing) Then
                Me.tabletblNorleviaDeletedItems.InitVars
            End If
        End If
        Me.tabletblNorleviaOrderPaymentLink = CType(MyBase.Tables("tblNorleviaOrderPaymentLink"),tblNorleviaOrderPaymentLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaOrderPaymentLink) Is Nothing) Then
                Me.tabletblNorleviaOrderPaymentLink.InitVars
            End If
        End If
        Me.tabletblNorleviaObjectConfig = CType(MyBase.Tables("tblNorleviaObjectConfig"),tblNorleviaObjectConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaObjectConfig) Is Nothing) Then
                Me.tabletblNorleviaObjectConfig.InitVars
            End If
        End If
        Me.tabletblNorleviaObjectConfigValue = CType(MyBase.Tables("tblNorleviaObjectConfigValue"),tblNorleviaObjectConfigValueDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNorleviaObjectConfigValue) Is Nothing) Then
                Me.tabletblNorleviaObjectConfigValue.InitVars
            End If
        End If
        Me.relationFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories = Me.Relations("FK_tblNorleviaCategoryHierarchy_tblNorleviaCategories")
        Me.relationFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1 = Me.Relations("FK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1")
        Me.relationFK_tblNorleviaProductCategoryLink_tblNorleviaCategories = Me.Relations("FK_tblNorleviaProductCategoryLink_tblNorleviaCategories")
        Me.relationFK_tblNorleviaCustomerGroupPrices_tblNorleviaVersions = Me.Relations("FK_tblNorleviaCustomerGroupPrices_tblNorleviaVersions")
        Me.relationFK_tblNorleviaVersions_tblNorleviaTaxRates = Me.Relations("FK_tblNorleviaVersions_tblNorleviaTaxRates")
        Me.relationFK_tblNorleviaDestination_tblNorleviaShippingZones = Me.Relations("FK_tblNorleviaDestination_tblNorleviaShippingZones")
        Me.relationFK_tblNorleviaShippingRates_tblNorleviaShippingMethods = Me.Relations("FK_tblNorleviaShippingRates_tblNorleviaShippingMethods")
        Me.relationFK_tblNorleviaShippingRates_tblNorleviaShippingZones = Me.Relations("FK_tblNorleviaShippingRates_tblNorleviaShippingZones")
    End Sub
    
End Class
