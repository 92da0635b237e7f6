Partial Public Class dsAdapters20
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaInvoiceRows() As tblNorleviaInvoiceRowsDataTable
        Get
            Return Me.tabletblNorleviaInvoiceRows
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaNews() As tblNorleviaNewsDataTable
        Get
            Return Me.tabletblNorleviaNews
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaOptionGroups() As tblNorleviaOptionGroupsDataTable
        Get
            Return Me.tabletblNorleviaOptionGroups
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaOptions() As tblNorleviaOptionsDataTable
        Get
            Return Me.tabletblNorleviaOptions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaOrders() As tblNorleviaOrdersDataTable
        Get
            Return Me.tabletblNorleviaOrders
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaPages() As tblNorleviaPagesDataTable
        Get
            Return Me.tabletblNorleviaPages
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaProductOptionGroupLink() As tblNorleviaProductOptionGroupLinkDataTable
        Get
            Return Me.tabletblNorleviaProductOptionGroupLink
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaProductOptionLink() As tblNorleviaProductOptionLinkDataTable
        Get
            Return Me.tabletblNorleviaProductOptionLink
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaPromotionParts() As tblNorleviaPromotionPartsDataTable
        Get
            Return Me.tabletblNorleviaPromotionParts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaPromotions() As tblNorleviaPromotionsDataTable
        Get
            Return Me.tabletblNorleviaPromotions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaPromotionStrings() As tblNorleviaPromotionStringsDataTable
        Get
            Return Me.tabletblNorleviaPromotionStrings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaQuantityDiscounts() As tblNorleviaQuantityDiscountsDataTable
        Get
            Return Me.tabletblNorleviaQuantityDiscounts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaRelatedProducts() As tblNorleviaRelatedProductsDataTable
        Get
            Return Me.tabletblNorleviaRelatedProducts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaReviews() As tblNorleviaReviewsDataTable
        Get
            Return Me.tabletblNorleviaReviews
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSavedBaskets() As tblNorleviaSavedBasketsDataTable
        Get
            Return Me.tabletblNorleviaSavedBaskets
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaStatistics() As tblNorleviaStatisticsDataTable
        Get
            Return Me.tabletblNorleviaStatistics
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSuppliers() As tblNorleviaSuppliersDataTable
        Get
            Return Me.tabletblNorleviaSuppliers
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaVersionOptionLink() As tblNorleviaVersionOptionLinkDataTable
        Get
            Return Me.tabletblNorleviaVersionOptionLink
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaWishLists() As tblNorleviaWishListsDataTable
        Get
            Return Me.tabletblNorleviaWishLists
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaLanguageElements() As tblNorleviaLanguageElementsDataTable
        Get
            Return Me.tabletblNorleviaLanguageElements
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaLanguageStrings() As tblNorleviaLanguageStringsDataTable
        Get
            Return Me.tabletblNorleviaLanguageStrings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSessions() As tblNorleviaSessionsDataTable
        Get
            Return Me.tabletblNorleviaSessions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSessionValues() As tblNorleviaSessionValuesDataTable
        Get
            Return Me.tabletblNorleviaSessionValues
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaOrdersPromotions() As tblNorleviaOrdersPromotionsDataTable
        Get
            Return Me.tabletblNorleviaOrdersPromotions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaKnowledgeBase() As tblNorleviaKnowledgeBaseDataTable
        Get
            Return Me.tabletblNorleviaKnowledgeBase
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSupportTicketTypes() As tblNorleviaSupportTicketTypesDataTable
        Get
            Return Me.tabletblNorleviaSupportTicketTypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSupportTickets() As tblNorleviaSupportTicketsDataTable
        Get
            Return Me.tabletblNorleviaSupportTickets
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSupportTicketMessages() As tblNorleviaSupportTicketMessagesDataTable
        Get
            Return Me.tabletblNorleviaSupportTicketMessages
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaConfig() As tblNorleviaConfigDataTable
        Get
            Return Me.tabletblNorleviaConfig
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaLogins() As tblNorleviaLoginsDataTable
        Get
            Return Me.tabletblNorleviaLogins
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaUsers() As tblNorleviaUsersDataTable
        Get
            Return Me.tabletblNorleviaUsers
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaCreditCards() As tblNorleviaCreditCardsDataTable
        Get
            Return Me.tabletblNorleviaCreditCards
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaCurrencies() As tblNorleviaCurrenciesDataTable
        Get
            Return Me.tabletblNorleviaCurrencies
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaCategories() As tblNorleviaCategoriesDataTable
        Get
            Return Me.tabletblNorleviaCategories
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaAttributes() As tblNorleviaAttributesDataTable
        Get
            Return Me.tabletblNorleviaAttributes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaAttributeValues() As tblNorleviaAttributeValuesDataTable
        Get
            Return Me.tabletblNorleviaAttributeValues
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaCategoryHierarchy() As tblNorleviaCategoryHierarchyDataTable
        Get
            Return Me.tabletblNorleviaCategoryHierarchy
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaProductCategoryLink() As tblNorleviaProductCategoryLinkDataTable
        Get
            Return Me.tabletblNorleviaProductCategoryLink
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaCustomerGroupPrices() As tblNorleviaCustomerGroupPricesDataTable
        Get
            Return Me.tabletblNorleviaCustomerGroupPrices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaVersions() As tblNorleviaVersionsDataTable
        Get
            Return Me.tabletblNorleviaVersions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaTaxRates() As tblNorleviaTaxRatesDataTable
        Get
            Return Me.tabletblNorleviaTaxRates
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaShippingMethods() As tblNorleviaShippingMethodsDataTable
        Get
            Return Me.tabletblNorleviaShippingMethods
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaShippingZones() As tblNorleviaShippingZonesDataTable
        Get
            Return Me.tabletblNorleviaShippingZones
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaShippingRates() As tblNorleviaShippingRatesDataTable
        Get
            Return Me.tabletblNorleviaShippingRates
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSavedExports() As tblNorleviaSavedExportsDataTable
        Get
            Return Me.tabletblNorleviaSavedExports
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaLanguages() As tblNorleviaLanguagesDataTable
        Get
            Return Me.tabletblNorleviaLanguages
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaSearchStatistics() As tblNorleviaSearchStatisticsDataTable
        Get
            Return Me.tabletblNorleviaSearchStatistics
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaMediaTypes() As tblNorleviaMediaTypesDataTable
        Get
            Return Me.tabletblNorleviaMediaTypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaMediaLinks() As tblNorleviaMediaLinksDataTable
        Get
            Return Me.tabletblNorleviaMediaLinks
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaClonedOrders() As tblNorleviaClonedOrdersDataTable
        Get
            Return Me.tabletblNorleviaClonedOrders
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaPayments() As tblNorleviaPaymentsDataTable
        Get
            Return Me.tabletblNorleviaPayments
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaDeletedItems() As tblNorleviaDeletedItemsDataTable
        Get
            Return Me.tabletblNorleviaDeletedItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaOrderPaymentLink() As tblNorleviaOrderPaymentLinkDataTable
        Get
            Return Me.tabletblNorleviaOrderPaymentLink
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaObjectConfig() As tblNorleviaObjectConfigDataTable
        Get
            Return Me.tabletblNorleviaObjectConfig
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNorleviaObjectConfigValue() As tblNorleviaObjectConfigValueDataTable
        Get
            Return Me.tabletblNorleviaObjectConfigValue
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAdapters20"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAdapters20.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblNorleviaProducts = New tblNorleviaProductsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaProducts)
        Me.tabletblNorleviaAddresses = New tblNorleviaAddressesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaAddresses)
        Me.tabletblNorleviaAdminLog = New tblNorleviaAdminLogDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaAdminLog)
        Me.tabletblNorleviaAffiliateLog = New tblNorleviaAffiliateLogDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaAffiliateLog)
        Me.tabletblNorleviaAffiliatePayments = New tblNorleviaAffiliatePaymentsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaAffiliatePayments)
        Me.tabletblNorleviaBasketOptionValues = New tblNorleviaBasketOptionValuesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaBasketOptionValues)
        Me.tabletblNorleviaBasketValues = New tblNorleviaBasketValuesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaBasketValues)
        Me.tabletblNorleviaCoupons = New tblNorleviaCouponsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaCoupons)
        Me.tabletblNorleviaCustomerGroups = New tblNorleviaCustomerGroupsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaCustomerGroups)
        Me.tabletblNorleviaDestination = New tblNorleviaDestinationDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaDestination)
        Me.tabletblNorleviaInvoiceRows = New tblNorleviaInvoiceRowsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaInvoiceRows)
        Me.tabletblNorleviaNews = New tblNorleviaNewsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaNews)
        Me.tabletblNorleviaOptionGroups = New tblNorleviaOptionGroupsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaOptionGroups)
        Me.tabletblNorleviaOptions = New tblNorleviaOptionsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaOptions)
        Me.tabletblNorleviaOrders = New tblNorleviaOrdersDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaOrders)
        Me.tabletblNorleviaPages = New tblNorleviaPagesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaPages)
        Me.tabletblNorleviaProductOptionGroupLink = New tblNorleviaProductOptionGroupLinkDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaProductOptionGroupLink)
        Me.tabletblNorleviaProductOptionLink = New tblNorleviaProductOptionLinkDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaProductOptionLink)
        Me.tabletblNorleviaPromotionParts = New tblNorleviaPromotionPartsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaPromotionParts)
        Me.tabletblNorleviaPromotions = New tblNorleviaPromotionsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaPromotions)
        Me.tabletblNorleviaPromotionStrings = New tblNorleviaPromotionStringsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaPromotionStrings)
        Me.tabletblNorleviaQuantityDiscounts = New tblNorleviaQuantityDiscountsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaQuantityDiscounts)
        Me.tabletblNorleviaRelatedProducts = New tblNorleviaRelatedProductsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaRelatedProducts)
        Me.tabletblNorleviaReviews = New tblNorleviaReviewsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaReviews)
        Me.tabletblNorleviaSavedBaskets = New tblNorleviaSavedBasketsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSavedBaskets)
        Me.tabletblNorleviaStatistics = New tblNorleviaStatisticsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaStatistics)
        Me.tabletblNorleviaSuppliers = New tblNorleviaSuppliersDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSuppliers)
        Me.tabletblNorleviaVersionOptionLink = New tblNorleviaVersionOptionLinkDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaVersionOptionLink)
        Me.tabletblNorleviaWishLists = New tblNorleviaWishListsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaWishLists)
        Me.tabletblNorleviaLanguageElements = New tblNorleviaLanguageElementsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaLanguageElements)
        Me.tabletblNorleviaLanguageStrings = New tblNorleviaLanguageStringsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaLanguageStrings)
        Me.tabletblNorleviaSessions = New tblNorleviaSessionsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSessions)
        Me.tabletblNorleviaSessionValues = New tblNorleviaSessionValuesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSessionValues)
        Me.tabletblNorleviaOrdersPromotions = New tblNorleviaOrdersPromotionsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaOrdersPromotions)
        Me.tabletblNorleviaKnowledgeBase = New tblNorleviaKnowledgeBaseDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaKnowledgeBase)
        Me.tabletblNorleviaSupportTicketTypes = New tblNorleviaSupportTicketTypesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSupportTicketTypes)
        Me.tabletblNorleviaSupportTickets = New tblNorleviaSupportTicketsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSupportTickets)
        Me.tabletblNorleviaSupportTicketMessages = New tblNorleviaSupportTicketMessagesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSupportTicketMessages)
        Me.tabletblNorleviaConfig = New tblNorleviaConfigDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaConfig)
        Me.tabletblNorleviaLogins = New tblNorleviaLoginsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaLogins)
        Me.tabletblNorleviaUsers = New tblNorleviaUsersDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaUsers)
        Me.tabletblNorleviaCreditCards = New tblNorleviaCreditCardsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaCreditCards)
        Me.tabletblNorleviaCurrencies = New tblNorleviaCurrenciesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaCurrencies)
        Me.tabletblNorleviaCategories = New tblNorleviaCategoriesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaCategories)
        Me.tabletblNorleviaAttributes = New tblNorleviaAttributesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaAttributes)
        Me.tabletblNorleviaAttributeValues = New tblNorleviaAttributeValuesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaAttributeValues)
        Me.tabletblNorleviaCategoryHierarchy = New tblNorleviaCategoryHierarchyDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaCategoryHierarchy)
        Me.tabletblNorleviaProductCategoryLink = New tblNorleviaProductCategoryLinkDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaProductCategoryLink)
        Me.tabletblNorleviaCustomerGroupPrices = New tblNorleviaCustomerGroupPricesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaCustomerGroupPrices)
        Me.tabletblNorleviaVersions = New tblNorleviaVersionsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaVersions)
        Me.tabletblNorleviaTaxRates = New tblNorleviaTaxRatesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaTaxRates)
        Me.tabletblNorleviaShippingMethods = New tblNorleviaShippingMethodsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaShippingMethods)
        Me.tabletblNorleviaShippingZones = New tblNorleviaShippingZonesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaShippingZones)
        Me.tabletblNorleviaShippingRates = New tblNorleviaShippingRatesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaShippingRates)
        Me.tabletblNorleviaSavedExports = New tblNorleviaSavedExportsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSavedExports)
        Me.tabletblNorleviaLanguages = New tblNorleviaLanguagesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaLanguages)
        Me.tabletblNorleviaSearchStatistics = New tblNorleviaSearchStatisticsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaSearchStatistics)
        Me.tabletblNorleviaMediaTypes = New tblNorleviaMediaTypesDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaMediaTypes)
        Me.tabletblNorleviaMediaLinks = New tblNorleviaMediaLinksDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaMediaLinks)
        Me.tabletblNorleviaClonedOrders = New tblNorleviaClonedOrdersDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaClonedOrders)
        Me.tabletblNorleviaPayments = New tblNorleviaPaymentsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaPayments)
        Me.tabletblNorleviaDeletedItems = New tblNorleviaDeletedItemsDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaDeletedItems)
        Me.tabletblNorleviaOrderPaymentLink = New tblNorleviaOrderPaymentLinkDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaOrderPaymentLink)
        Me.tabletblNorleviaObjectConfig = New tblNorleviaObjectConfigDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaObjectConfig)
        Me.tabletblNorleviaObjectConfigValue = New tblNorleviaObjectConfigValueDataTable()
        MyBase.Tables.Add(Me.tabletblNorleviaObjectConfigValue)
        Me.relationFK_tblNorleviaAttributeValues_tblNorleviaAttributes = New Global.System.Data.DataRelation("FK_tblNorleviaAttributeValues_tblNorleviaAttributes", New Global.System.Data.DataColumn() {Me.tabletblNorleviaAttributes.ATTRIB_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaAttributeValues.ATTRIBV_AttributeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaAttributeValues_tblNorleviaAttributes)
        Me.relationFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories = New Global.System.Data.DataRelation("FK_tblNorleviaCategoryHierarchy_tblNorleviaCategories", New Global.System.Data.DataColumn() {Me.tabletblNorleviaCategories.CAT_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaCategoryHierarchy.CH_ParentIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories)
        Me.relationFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1 = New Global.System.Data.DataRelation("FK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1", New Global.System.Data.DataColumn() {Me.tabletblNorleviaCategories.CAT_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaCategoryHierarchy.CH_ChildIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1)
        Me.relationFK_tblNorleviaProductCategoryLink_tblNorleviaCategories = New Global.System.Data.DataRelation("FK_tblNorleviaProductCategoryLink_tblNorleviaCategories", New Global.System.Data.DataColumn() {Me.tabletblNorleviaCategories.CAT_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaProductCategoryLink.PCAT_CategoryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaProductCategoryLink_tblNorleviaCategories)
        Me.relationFK_tblNorleviaCustomerGroupPrices_tblNorleviaVersions = New Global.System.Data.DataRelation("FK_tblNorleviaCustomerGroupPrices_tblNorleviaVersions", New Global.System.Data.DataColumn() {Me.tabletblNorleviaVersions.V_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaCustomerGroupPrices.CGP_VersionIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaCustomerGroupPrices_tblNorleviaVersions)
        Me.relationFK_tblNorleviaVersions_tblNorleviaTaxRates = New Global.System.Data.DataRelation("FK_tblNorleviaVersions_tblNorleviaTaxRates", New Global.System.Data.DataColumn() {Me.tabletblNorleviaTaxRates.T_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaVersions.V_TaxColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaVersions_tblNorleviaTaxRates)
        Me.relationFK_tblNorleviaDestination_tblNorleviaShippingZones = New Global.System.Data.DataRelation("FK_tblNorleviaDestination_tblNorleviaShippingZones", New Global.System.Data.DataColumn() {Me.tabletblNorleviaShippingZones.SZ_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaDestination.D_ShippingZoneIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaDestination_tblNorleviaShippingZones)
        Me.relationFK_tblNorleviaShippingRates_tblNorleviaShippingMethods = New Global.System.Data.DataRelation("FK_tblNorleviaShippingRates_tblNorleviaShippingMethods", New Global.System.Data.DataColumn() {Me.tabletblNorleviaShippingMethods.SM_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaShippingRates.S_ShippingMethodIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaShippingRates_tblNorleviaShippingMethods)
        Me.relationFK_tblNorleviaShippingRates_tblNorleviaShippingZones = New Global.System.Data.DataRelation("FK_tblNorleviaShippingRates_tblNorleviaShippingZones", New Global.System.Data.DataColumn() {Me.tabletblNorleviaShippingZones.SZ_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblNorleviaShippingRates.S_ShippingZoneIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblNorleviaShippingRates_tblNorleviaShippingZones)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaProductsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaAddressesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaAddressesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaAdminLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaAdminLogRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaAffiliateLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaAffiliateLogRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaAffiliatePaymentsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaAffiliatePaymentsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaBasketOptionValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaBasketOptionValuesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaBasketValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaBasketValuesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaCouponsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaCouponsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaCustomerGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaCustomerGroupsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaDestinationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaDestinationRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaInvoiceRowsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaInvoiceRowsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaNewsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaNewsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaOptionGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaOptionGroupsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaOptionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaOptionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaOrdersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaOrdersRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaPagesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaPagesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaProductOptionGroupLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaProductOptionGroupLinkRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaProductOptionLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaProductOptionLinkRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaPromotionPartsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaPromotionPartsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaPromotionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaPromotionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaPromotionStringsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaPromotionStringsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaQuantityDiscountsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaQuantityDiscountsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaRelatedProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaRelatedProductsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaReviewsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaReviewsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSavedBasketsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSavedBasketsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaStatisticsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaStatisticsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSuppliersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSuppliersRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaVersionOptionLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaVersionOptionLinkRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaWishListsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaWishListsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaLanguageElementsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaLanguageElementsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaLanguageStringsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaLanguageStringsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSessionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSessionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSessionValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSessionValuesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaOrdersPromotionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaOrdersPromotionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaKnowledgeBaseRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaKnowledgeBaseRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSupportTicketTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSupportTicketTypesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSupportTicketsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSupportTicketsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSupportTicketMessagesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSupportTicketMessagesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaConfigRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaLoginsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaLoginsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaUsersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaUsersRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaCreditCardsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaCreditCardsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaCurrenciesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaCurrenciesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaCategoriesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaCategoriesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaAttributesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaAttributesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaAttributeValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaAttributeValuesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaCategoryHierarchyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaCategoryHierarchyRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaProductCategoryLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaProductCategoryLinkRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaCustomerGroupPricesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaCustomerGroupPricesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaVersionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaVersionsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaTaxRatesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaTaxRatesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaShippingMethodsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaShippingMethodsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaShippingZonesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaShippingZonesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaShippingRatesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaShippingRatesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSavedExportsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSavedExportsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaLanguagesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaLanguagesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaSearchStatisticsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaSearchStatisticsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaMediaTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaMediaTypesRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaMediaLinksRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaMediaLinksRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaClonedOrdersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaClonedOrdersRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaPaymentsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaPaymentsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaDeletedItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaDeletedItemsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaOrderPaymentLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaOrderPaymentLinkRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaObjectConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaObjectConfigRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblNorleviaObjectConfigValueRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNorleviaObjectConfigValueRowChangeEvent)

    Partial Public Class tblNorleviaProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductsRow)

        Private columnP_ID As Global.System.Data.DataColumn

        Private columnP_Live As Global.System.Data.DataColumn

        Private columnP_Featured As Global.System.Data.DataColumn

        Private columnP_OrderVersionsBy As Global.System.Data.DataColumn

        Private columnP_VersionsSortDirection As Global.System.Data.DataColumn

        Private columnP_VersionDisplayType As Global.System.Data.DataColumn

        Private columnP_Reviews As Global.System.Data.DataColumn

        Private columnP_SupplierID As Global.System.Data.DataColumn

        Private columnP_Type As Global.System.Data.DataColumn

        Private columnP_CustomerGroupID As Global.System.Data.DataColumn

        Private columnP_AverageRating As Global.System.Data.DataColumn

        Private columnP_DateCreated As Global.System.Data.DataColumn

        Private columnP_LastModified As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaProducts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Live
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_FeaturedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Featured
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_OrderVersionsByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OrderVersionsBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_VersionsSortDirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_VersionsSortDirection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_VersionDisplayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_VersionDisplayType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_ReviewsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Reviews
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_SupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_SupplierID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_CustomerGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_CustomerGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_AverageRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_AverageRating
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_DateCreated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_LastModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_LastModified
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnP_ID = MyBase.Columns("P_ID")
            Me.columnP_Live = MyBase.Columns("P_Live")
            Me.columnP_Featured = MyBase.Columns("P_Featured")
            Me.columnP_OrderVersionsBy = MyBase.Columns("P_OrderVersionsBy")
            Me.columnP_VersionsSortDirection = MyBase.Columns("P_VersionsSortDirection")
            Me.columnP_VersionDisplayType = MyBase.Columns("P_VersionDisplayType")
            Me.columnP_Reviews = MyBase.Columns("P_Reviews")
            Me.columnP_SupplierID = MyBase.Columns("P_SupplierID")
            Me.columnP_Type = MyBase.Columns("P_Type")
            Me.columnP_CustomerGroupID = MyBase.Columns("P_CustomerGroupID")
            Me.columnP_AverageRating = MyBase.Columns("P_AverageRating")
            Me.columnP_DateCreated = MyBase.Columns("P_DateCreated")
            Me.columnP_LastModified = MyBase.Columns("P_LastModified")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnP_ID = New Global.System.Data.DataColumn("P_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ID)
            Me.columnP_Live = New Global.System.Data.DataColumn("P_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Live)
            Me.columnP_Featured = New Global.System.Data.DataColumn("P_Featured", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Featured)
            Me.columnP_OrderVersionsBy = New Global.System.Data.DataColumn("P_OrderVersionsBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OrderVersionsBy)
            Me.columnP_VersionsSortDirection = New Global.System.Data.DataColumn("P_VersionsSortDirection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_VersionsSortDirection)
            Me.columnP_VersionDisplayType = New Global.System.Data.DataColumn("P_VersionDisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_VersionDisplayType)
            Me.columnP_Reviews = New Global.System.Data.DataColumn("P_Reviews", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Reviews)
            Me.columnP_SupplierID = New Global.System.Data.DataColumn("P_SupplierID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_SupplierID)
            Me.columnP_Type = New Global.System.Data.DataColumn("P_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Type)
            Me.columnP_CustomerGroupID = New Global.System.Data.DataColumn("P_CustomerGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_CustomerGroupID)
            Me.columnP_AverageRating = New Global.System.Data.DataColumn("P_AverageRating", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_AverageRating)
            Me.columnP_DateCreated = New Global.System.Data.DataColumn("P_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_DateCreated)
            Me.columnP_LastModified = New Global.System.Data.DataColumn("P_LastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_LastModified)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnP_ID}, true))
            Me.columnP_ID.AutoIncrement = true
            Me.columnP_ID.AutoIncrementSeed = -1
            Me.columnP_ID.AutoIncrementStep = -1
            Me.columnP_ID.AllowDBNull = false
            Me.columnP_ID.ReadOnly = true
            Me.columnP_ID.Unique = true
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaAffiliateLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAffiliateLogRow)

        Private columnAFLG_ID As Global.System.Data.DataColumn

        Private columnAFLG_AffiliateID As Global.System.Data.DataColumn

        Private columnAFLG_DateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaAffiliateLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAFLG_ID = MyBase.Columns("AFLG_ID")
            Me.columnAFLG_AffiliateID = MyBase.Columns("AFLG_AffiliateID")
            Me.columnAFLG_DateTime = MyBase.Columns("AFLG_DateTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAFLG_ID = New Global.System.Data.DataColumn("AFLG_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAFLG_ID)
            Me.columnAFLG_AffiliateID = New Global.System.Data.DataColumn("AFLG_AffiliateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAFLG_AffiliateID)
            Me.columnAFLG_DateTime = New Global.System.Data.DataColumn("AFLG_DateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAFLG_DateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAFLG_ID}, true))
            Me.columnAFLG_ID.AutoIncrement = true
            Me.columnAFLG_ID.AutoIncrementSeed = -1
            Me.columnAFLG_ID.AutoIncrementStep = -1
            Me.columnAFLG_ID.AllowDBNull = false
            Me.columnAFLG_ID.ReadOnly = true
            Me.columnAFLG_ID.Unique = true
        End Sub
    End Class

    Partial Public Class tblNorleviaAffiliatePaymentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAffiliatePaymentsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaAffiliatePayments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class tblNorleviaCouponsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCouponsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCouponsRow(builder)
        End Function
    End Class

    Partial Public Class tblNorleviaCustomerGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCustomerGroupsRow)

        Private columnCG_ID As Global.System.Data.DataColumn

        Private columnCG_Discount As Global.System.Data.DataColumn

        Private columnCG_Live As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCustomerGroups"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCG_ID = MyBase.Columns("CG_ID")
            Me.columnCG_Discount = MyBase.Columns("CG_Discount")
            Me.columnCG_Live = MyBase.Columns("CG_Live")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCG_ID = New Global.System.Data.DataColumn("CG_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCG_ID)
            Me.columnCG_Discount = New Global.System.Data.DataColumn("CG_Discount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCG_Discount)
            Me.columnCG_Live = New Global.System.Data.DataColumn("CG_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCG_Live)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCG_ID}, true))
            Me.columnCG_ID.AutoIncrement = true
            Me.columnCG_ID.AutoIncrementSeed = -1
            Me.columnCG_ID.AutoIncrementStep = -1
            Me.columnCG_ID.AllowDBNull = false
            Me.columnCG_ID.ReadOnly = true
            Me.columnCG_ID.Unique = true
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaNewsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaNewsRow)

        Private columnN_ID As Global.System.Data.DataColumn

        Private columnN_DateCreated As Global.System.Data.DataColumn

        Private columnN_LastUpdated As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaNews"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_DateCreated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_LastUpdated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnN_ID = MyBase.Columns("N_ID")
            Me.columnN_DateCreated = MyBase.Columns("N_DateCreated")
            Me.columnN_LastUpdated = MyBase.Columns("N_LastUpdated")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnN_ID = New Global.System.Data.DataColumn("N_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_ID)
            Me.columnN_DateCreated = New Global.System.Data.DataColumn("N_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_DateCreated)
            Me.columnN_LastUpdated = New Global.System.Data.DataColumn("N_LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_LastUpdated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnN_ID}, true))
            Me.columnN_ID.AutoIncrement = true
            Me.columnN_ID.AutoIncrementSeed = -1
            Me.columnN_ID.AutoIncrementStep = -1
            Me.columnN_ID.AllowDBNull = false
            Me.columnN_ID.ReadOnly = true
            Me.columnN_ID.Unique = true
        End Sub
    End Class

    Partial Public Class tblNorleviaOptionGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaOptionGroupsRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOptionGroupsRowChanging As tblNorleviaOptionGroupsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaOptionGroups"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPTG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTG_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPTG_BackendNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTG_BackendName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPTG_OptionDisplayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTG_OptionDisplayType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPTG_DefOrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTG_DefOrderByValue
            End Get
        End Property
    End Class

    Partial Public Class tblNorleviaOptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaOptionsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOPT_ID = MyBase.Columns("OPT_ID")
            Me.columnOPT_OptionGroupID = MyBase.Columns("OPT_OptionGroupID")
            Me.columnOPT_CheckBoxValue = MyBase.Columns("OPT_CheckBoxValue")
            Me.columnOPT_DefPriceChange = MyBase.Columns("OPT_DefPriceChange")
            Me.columnOPT_DefWeightChange = MyBase.Columns("OPT_DefWeightChange")
            Me.columnOPT_DefOrderByValue = MyBase.Columns("OPT_DefOrderByValue")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOPT_ID = New Global.System.Data.DataColumn("OPT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_ID)
            Me.columnOPT_OptionGroupID = New Global.System.Data.DataColumn("OPT_OptionGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_OptionGroupID)
            Me.columnOPT_CheckBoxValue = New Global.System.Data.DataColumn("OPT_CheckBoxValue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_CheckBoxValue)
            Me.columnOPT_DefPriceChange = New Global.System.Data.DataColumn("OPT_DefPriceChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_DefPriceChange)
            Me.columnOPT_DefWeightChange = New Global.System.Data.DataColumn("OPT_DefWeightChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_DefWeightChange)
            Me.columnOPT_DefOrderByValue = New Global.System.Data.DataColumn("OPT_DefOrderByValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_DefOrderByValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOPT_ID}, true))
            Me.columnOPT_ID.AutoIncrement = true
            Me.columnOPT_ID.AutoIncrementSeed = -1
            Me.columnOPT_ID.AutoIncrementStep = -1
            Me.columnOPT_ID.AllowDBNull = false
            Me.columnOPT_ID.ReadOnly = true
            Me.columnOPT_ID.Unique = true
        End Sub
    End Class

    Partial Public Class tblNorleviaOrdersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaOrdersRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaOrders"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_CustomerID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_DetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Details
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_ShippingPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_ShippingPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_ShippingTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_ShippingTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_DiscountPercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_DiscountPercentage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_AffiliatePercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_AffiliatePercentage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_TotalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_TotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Date
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_PurchaseOrderNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_PurchaseOrderNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_SecurityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_SecurityID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_SentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Sent
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_InvoicedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Invoiced
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_ShippedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Shipped
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Paid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Status
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_LastModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_LastModified
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_WishListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_WishListID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_CouponCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_CouponCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_CouponDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_CouponDiscountTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_PricesIncTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_PricesIncTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_TaxDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_TaxDue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_PaymentGateWayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_PaymentGateWay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_ReferenceCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_ReferenceCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_LanguageID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_CurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_CurrencyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_TotalPriceGatewayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_TotalPriceGateway
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_CurrencyIDGatewayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_CurrencyIDGateway
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_AffiliatePaymentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_AffiliatePaymentID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_AffiliateTotalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_AffiliateTotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_SendOrderUpdateEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_SendOrderUpdateEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_OrderHandlingChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_OrderHandlingCharge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_OrderHandlingChargeTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_OrderHandlingChargeTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_CurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_CurrencyRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_ShippingMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_ShippingMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_BillingAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_BillingAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_ShippingAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_ShippingAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_PromotionDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_PromotionDiscountTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_PromotionDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_PromotionDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Comments
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_SentToQBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_SentToQB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Notes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_Data
            End Get
        End Property
    End Class

    Partial Public Class tblNorleviaProductOptionGroupLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductOptionGroupLinkRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnP_OPTG_ProductID = MyBase.Columns("P_OPTG_ProductID")
            Me.columnP_OPTG_OptionGroupID = MyBase.Columns("P_OPTG_OptionGroupID")
            Me.columnP_OPTG_OrderByValue = MyBase.Columns("P_OPTG_OrderByValue")
            Me.columnP_OPTG_MustSelected = MyBase.Columns("P_OPTG_MustSelected")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnP_OPTG_ProductID = New Global.System.Data.DataColumn("P_OPTG_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPTG_ProductID)
            Me.columnP_OPTG_OptionGroupID = New Global.System.Data.DataColumn("P_OPTG_OptionGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPTG_OptionGroupID)
            Me.columnP_OPTG_OrderByValue = New Global.System.Data.DataColumn("P_OPTG_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPTG_OrderByValue)
            Me.columnP_OPTG_MustSelected = New Global.System.Data.DataColumn("P_OPTG_MustSelected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPTG_MustSelected)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnP_OPTG_ProductID, Me.columnP_OPTG_OptionGroupID}, true))
            Me.columnP_OPTG_ProductID.AllowDBNull = false
            Me.columnP_OPTG_OptionGroupID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblNorleviaProductOptionLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductOptionLinkRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaProductOptionLink"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaRelatedProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaRelatedProductsRow)

        Private columnRP_ParentID As Global.System.Data.DataColumn

        Private columnRP_ChildID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaRelatedProducts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRP_ParentID = MyBase.Columns("RP_ParentID")
            Me.columnRP_ChildID = MyBase.Columns("RP_ChildID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRP_ParentID = New Global.System.Data.DataColumn("RP_ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRP_ParentID)
            Me.columnRP_ChildID = New Global.System.Data.DataColumn("RP_ChildID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRP_ChildID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRP_ParentID, Me.columnRP_ChildID}, true))
            Me.columnRP_ParentID.AllowDBNull = false
            Me.columnRP_ChildID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblNorleviaReviewsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaReviewsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaReviews"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaKnowledgeBaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaKnowledgeBaseRow)

        Private columnKB_ID As Global.System.Data.DataColumn

        Private columnKB_DateCreated As Global.System.Data.DataColumn

        Private columnKB_LastUpdated As Global.System.Data.DataColumn

        Private columnKB_Live As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaKnowledgeBase"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKB_ID = MyBase.Columns("KB_ID")
            Me.columnKB_DateCreated = MyBase.Columns("KB_DateCreated")
            Me.columnKB_LastUpdated = MyBase.Columns("KB_LastUpdated")
            Me.columnKB_Live = MyBase.Columns("KB_Live")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKB_ID = New Global.System.Data.DataColumn("KB_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_ID)
            Me.columnKB_DateCreated = New Global.System.Data.DataColumn("KB_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_DateCreated)
            Me.columnKB_LastUpdated = New Global.System.Data.DataColumn("KB_LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_LastUpdated)
            Me.columnKB_Live = New Global.System.Data.DataColumn("KB_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_Live)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKB_ID}, true))
            Me.columnKB_ID.AutoIncrement = true
            Me.columnKB_ID.AutoIncrementSeed = -1
            Me.columnKB_ID.AutoIncrementStep = -1
            Me.columnKB_ID.AllowDBNull = false
            Me.columnKB_ID.ReadOnly = true
            Me.columnKB_ID.Unique = true
        End Sub
    End Class

    Partial Public Class tblNorleviaSupportTicketTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSupportTicketTypesRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaSupportTicketTypesRowChanging As tblNorleviaSupportTicketTypesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaSupportTicketTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class tblNorleviaLoginsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLoginsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLOGIN_ID = New Global.System.Data.DataColumn("LOGIN_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_ID)
            Me.columnLOGIN_Username = New Global.System.Data.DataColumn("LOGIN_Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Username)
            Me.columnLOGIN_Password = New Global.System.Data.DataColumn("LOGIN_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Password)
            Me.columnLOGIN_Live = New Global.System.Data.DataColumn("LOGIN_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Live)
            Me.columnLOGIN_Orders = New Global.System.Data.DataColumn("LOGIN_Orders", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Orders)
            Me.columnLOGIN_Products = New Global.System.Data.DataColumn("LOGIN_Products", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Products)
            Me.columnLOGIN_Config = New Global.System.Data.DataColumn("LOGIN_Config", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Config)
            Me.columnLOGIN_Protected = New Global.System.Data.DataColumn("LOGIN_Protected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Protected)
            Me.columnLOGIN_LanguageID = New Global.System.Data.DataColumn("LOGIN_LanguageID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_LanguageID)
            Me.columnLOGIN_EmailAddress = New Global.System.Data.DataColumn("LOGIN_EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_EmailAddress)
            Me.columnLOGIN_Tickets = New Global.System.Data.DataColumn("LOGIN_Tickets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Tickets)
            Me.columnLOGIN_SaltValue = New Global.System.Data.DataColumn("LOGIN_SaltValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_SaltValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLOGIN_ID}, true))
            Me.columnLOGIN_ID.AutoIncrement = true
            Me.columnLOGIN_ID.AutoIncrementSeed = -1
            Me.columnLOGIN_ID.AutoIncrementStep = -1
            Me.columnLOGIN_ID.AllowDBNull = false
            Me.columnLOGIN_ID.ReadOnly = true
            Me.columnLOGIN_ID.Unique = true
            Me.columnLOGIN_Username.MaxLength = 50
            Me.columnLOGIN_Password.MaxLength = 50
            Me.columnLOGIN_EmailAddress.MaxLength = 50
            Me.columnLOGIN_SaltValue.MaxLength = 64
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaLoginsRow(builder)
        End Function
    End Class

    Partial Public Class tblNorleviaUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaUsersRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaUsersRowChanged As tblNorleviaUsersRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaUsersRowChanging As tblNorleviaUsersRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaUsers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_EmailAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Telephone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Password
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_TempPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_TempPassword
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_TempPasswordExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_TempPasswordExpiry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_CustomerDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_CustomerDiscount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_DefBillingAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_DefBillingAddressID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_DefShippingAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_DefShippingAddressID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_AccountHolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_AccountHolderName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_CardholderEUVATNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_CardholderEUVATNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_Number
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_StartDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_ExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_Expiry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_IssueNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_IssueNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_SecurityNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_SecurityNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_AffiliateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_AffiliateID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Approved
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_CustomerGroupiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_CustomerGroupiD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_IsAffiliateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_IsAffiliate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_AffiliateCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_AffiliateCommission
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_LanguageID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ML_SignupDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ML_SignupDateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ML_SignupIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ML_SignupIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ML_ConfirmationDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ML_ConfirmationDateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ML_ConfirmationIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ML_ConfirmationIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ML_RandomKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ML_RandomKey
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ML_FormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ML_Format
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ML_SendMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ML_SendMail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_QBListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_QBListID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_SupportEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_SupportEndDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Notes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_CustomerBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_CustomerBalance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_SaltValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_SaltValue
            End Get
        End Property
    End Class

    Partial Public Class tblNorleviaAttributeValuesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAttributeValuesRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaAttributeValuesRow(builder)
        End Function
    End Class

    Partial Public Class tblNorleviaCategoryHierarchyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCategoryHierarchyRow)

        Private columnCH_ParentID As Global.System.Data.DataColumn

        Private columnCH_ChildID As Global.System.Data.DataColumn

        Private columnCH_OrderNo As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCategoryHierarchy"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH_ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH_ParentID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH_ChildIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH_ChildID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CH_OrderNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH_OrderNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCH_ParentID = MyBase.Columns("CH_ParentID")
            Me.columnCH_ChildID = MyBase.Columns("CH_ChildID")
            Me.columnCH_OrderNo = MyBase.Columns("CH_OrderNo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCH_ParentID = New Global.System.Data.DataColumn("CH_ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH_ParentID)
            Me.columnCH_ChildID = New Global.System.Data.DataColumn("CH_ChildID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH_ChildID)
            Me.columnCH_OrderNo = New Global.System.Data.DataColumn("CH_OrderNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH_OrderNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCH_ParentID, Me.columnCH_ChildID}, true))
            Me.columnCH_ParentID.AllowDBNull = false
            Me.columnCH_ChildID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblNorleviaCustomerGroupPricesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCustomerGroupPricesRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CGP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGP_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CGP_CustomerGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGP_CustomerGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CGP_VersionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGP_VersionID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CGP_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGP_Price
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCGP_ID = MyBase.Columns("CGP_ID")
            Me.columnCGP_CustomerGroupID = MyBase.Columns("CGP_CustomerGroupID")
            Me.columnCGP_VersionID = MyBase.Columns("CGP_VersionID")
            Me.columnCGP_Price = MyBase.Columns("CGP_Price")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGP_ID = New Global.System.Data.DataColumn("CGP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGP_ID)
            Me.columnCGP_CustomerGroupID = New Global.System.Data.DataColumn("CGP_CustomerGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGP_CustomerGroupID)
            Me.columnCGP_VersionID = New Global.System.Data.DataColumn("CGP_VersionID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGP_VersionID)
            Me.columnCGP_Price = New Global.System.Data.DataColumn("CGP_Price", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGP_Price)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGP_ID}, true))
            Me.columnCGP_ID.AutoIncrement = true
            Me.columnCGP_ID.AutoIncrementSeed = -1
            Me.columnCGP_ID.AutoIncrementStep = -1
            Me.columnCGP_ID.AllowDBNull = false
            Me.columnCGP_ID.ReadOnly = true
            Me.columnCGP_ID.Unique = true
        End Sub
    End Class

    Partial Public Class tblNorleviaVersionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaVersionsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaVersions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_CodeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CodeNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_ProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Price
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Tax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Weight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_DeliveryTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_DeliveryTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Quantity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_QuantityWarnLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_QuantityWarnLevel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Live
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_DownLoadInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_DownLoadInfo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_DownloadTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_DownloadType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_OrderByValue
            End Get
        End Property
    End Class

    Partial Public Class tblNorleviaTaxRatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaTaxRatesRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property T_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnT_ID = MyBase.Columns("T_ID")
            Me.columnT_Taxrate = MyBase.Columns("T_Taxrate")
            Me.columnT_QBRefCode = MyBase.Columns("T_QBRefCode")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnT_ID = New Global.System.Data.DataColumn("T_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_ID)
            Me.columnT_Taxrate = New Global.System.Data.DataColumn("T_Taxrate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_Taxrate)
            Me.columnT_QBRefCode = New Global.System.Data.DataColumn("T_QBRefCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_QBRefCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnT_ID}, true))
            Me.columnT_ID.AllowDBNull = false
            Me.columnT_ID.Unique = true
        End Sub
    End Class

    Partial Public Class tblNorleviaShippingMethodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaShippingMethodsRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaShippingMethodsRowChanged As tblNorleviaShippingMethodsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaShippingMethodsRowChanging As tblNorleviaShippingMethodsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaShippingMethods"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSM_ID
            End Get
        End Property
    End Class

    Partial Public Class tblNorleviaShippingZonesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaShippingZonesRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSZ_ID = New Global.System.Data.DataColumn("SZ_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSZ_ID)
            Me.columnSZ_Live = New Global.System.Data.DataColumn("SZ_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSZ_Live)
            Me.columnSZ_OrderByValue = New Global.System.Data.DataColumn("SZ_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSZ_OrderByValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSZ_ID}, true))
            Me.columnSZ_ID.AllowDBNull = false
            Me.columnSZ_ID.Unique = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaShippingZonesRow(builder)
        End Function
    End Class

    Partial Public Class tblNorleviaShippingRatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaShippingRatesRow)

        Private columnS_ID As Global.System.Data.DataColumn

        Private columnS_ShippingMethodID As Global.System.Data.DataColumn

        Private columnS_ShippingZoneID As Global.System.Data.DataColumn

        Private columnS_Boundary As Global.System.Data.DataColumn

        Private columnS_ShippingRate As Global.System.Data.DataColumn

        Private columnS_ShippingGateways As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaShippingRatesRowDeleting As tblNorleviaShippingRatesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaShippingRates"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S_ShippingMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_ShippingMethodID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S_ShippingZoneIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_ShippingZoneID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnS_ID = MyBase.Columns("S_ID")
            Me.columnS_ShippingMethodID = MyBase.Columns("S_ShippingMethodID")
            Me.columnS_ShippingZoneID = MyBase.Columns("S_ShippingZoneID")
            Me.columnS_Boundary = MyBase.Columns("S_Boundary")
            Me.columnS_ShippingRate = MyBase.Columns("S_ShippingRate")
            Me.columnS_ShippingGateways = MyBase.Columns("S_ShippingGateways")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnS_ID = New Global.System.Data.DataColumn("S_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_ID)
            Me.columnS_ShippingMethodID = New Global.System.Data.DataColumn("S_ShippingMethodID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_ShippingMethodID)
            Me.columnS_ShippingZoneID = New Global.System.Data.DataColumn("S_ShippingZoneID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_ShippingZoneID)
            Me.columnS_Boundary = New Global.System.Data.DataColumn("S_Boundary", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_Boundary)
            Me.columnS_ShippingRate = New Global.System.Data.DataColumn("S_ShippingRate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_ShippingRate)
            Me.columnS_ShippingGateways = New Global.System.Data.DataColumn("S_ShippingGateways", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_ShippingGateways)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnS_ID}, true))
            Me.columnS_ID.AllowDBNull = false
            Me.columnS_ID.ReadOnly = true
            Me.columnS_ID.Unique = true
            Me.columnS_ShippingMethodID.AllowDBNull = false
            Me.columnS_ShippingZoneID.AllowDBNull = false
            Me.columnS_Boundary.AllowDBNull = false
            Me.columnS_ShippingRate.AllowDBNull = false
            Me.columnS_ShippingGateways.MaxLength = 255
        End Sub
    End Class

    Partial Public Class tblNorleviaClonedOrdersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaClonedOrdersRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCO_OrderID = MyBase.Columns("CO_OrderID")
            Me.columnCO_ParentOrderID = MyBase.Columns("CO_ParentOrderID")
            Me.columnCO_CloneDate = MyBase.Columns("CO_CloneDate")
            Me.columnCO_LoginID = MyBase.Columns("CO_LoginID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCO_OrderID = New Global.System.Data.DataColumn("CO_OrderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_OrderID)
            Me.columnCO_ParentOrderID = New Global.System.Data.DataColumn("CO_ParentOrderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_ParentOrderID)
            Me.columnCO_CloneDate = New Global.System.Data.DataColumn("CO_CloneDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_CloneDate)
            Me.columnCO_LoginID = New Global.System.Data.DataColumn("CO_LoginID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_LoginID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCO_OrderID}, true))
            Me.columnCO_OrderID.AllowDBNull = false
            Me.columnCO_OrderID.Unique = true
        End Sub
    End Class

    Partial Public Class tblNorleviaPaymentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaPaymentsRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPaymentsRowChanging As tblNorleviaPaymentsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaPayments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaAdminLogRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaAdminLog As tblNorleviaAdminLogDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaAdminLog = CType(Me.Table,tblNorleviaAdminLogDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaAffiliateLogRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaAffiliateLog As tblNorleviaAffiliateLogDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaAffiliateLog = CType(Me.Table,tblNorleviaAffiliateLogDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaAffiliatePaymentsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaAffiliatePayments As tblNorleviaAffiliatePaymentsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaAffiliatePayments = CType(Me.Table,tblNorleviaAffiliatePaymentsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaBasketOptionValuesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaBasketOptionValues As tblNorleviaBasketOptionValuesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaBasketOptionValues = CType(Me.Table,tblNorleviaBasketOptionValuesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaBasketValuesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaBasketValues As tblNorleviaBasketValuesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaBasketValues = CType(Me.Table,tblNorleviaBasketValuesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaCouponsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaCoupons As tblNorleviaCouponsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCoupons = CType(Me.Table,tblNorleviaCouponsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaCustomerGroupsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaCustomerGroups As tblNorleviaCustomerGroupsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCustomerGroups = CType(Me.Table,tblNorleviaCustomerGroupsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaDestinationRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaDestination As tblNorleviaDestinationDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaDestination = CType(Me.Table,tblNorleviaDestinationDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaInvoiceRowsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaInvoiceRows As tblNorleviaInvoiceRowsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaInvoiceRows = CType(Me.Table,tblNorleviaInvoiceRowsDataTable)
        End Sub
    End Class

    Partial Public Class tblNorleviaNewsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaNews = CType(Me.Table,tblNorleviaNewsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaPagesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaPages As tblNorleviaPagesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaPages = CType(Me.Table,tblNorleviaPagesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaProductOptionGroupLinkRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaProductOptionGroupLink As tblNorleviaProductOptionGroupLinkDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaProductOptionGroupLink = CType(Me.Table,tblNorleviaProductOptionGroupLinkDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaProductOptionLinkRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaProductOptionLink As tblNorleviaProductOptionLinkDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaProductOptionLink = CType(Me.Table,tblNorleviaProductOptionLinkDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaPromotionPartsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaPromotionParts As tblNorleviaPromotionPartsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaPromotionParts = CType(Me.Table,tblNorleviaPromotionPartsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaPromotionsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaPromotions As tblNorleviaPromotionsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaPromotions = CType(Me.Table,tblNorleviaPromotionsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaPromotionStringsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaPromotionStrings As tblNorleviaPromotionStringsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaPromotionStrings = CType(Me.Table,tblNorleviaPromotionStringsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaQuantityDiscountsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaQuantityDiscounts As tblNorleviaQuantityDiscountsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaQuantityDiscounts = CType(Me.Table,tblNorleviaQuantityDiscountsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaRelatedProductsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaRelatedProducts As tblNorleviaRelatedProductsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaRelatedProducts = CType(Me.Table,tblNorleviaRelatedProductsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaReviewsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaReviews As tblNorleviaReviewsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaReviews = CType(Me.Table,tblNorleviaReviewsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSavedBasketsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSavedBaskets As tblNorleviaSavedBasketsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSavedBaskets = CType(Me.Table,tblNorleviaSavedBasketsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaStatisticsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaStatistics As tblNorleviaStatisticsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaStatistics = CType(Me.Table,tblNorleviaStatisticsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSuppliersRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSuppliers As tblNorleviaSuppliersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSuppliers = CType(Me.Table,tblNorleviaSuppliersDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaVersionOptionLinkRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaVersionOptionLink As tblNorleviaVersionOptionLinkDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaVersionOptionLink = CType(Me.Table,tblNorleviaVersionOptionLinkDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaWishListsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaWishLists As tblNorleviaWishListsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaWishLists = CType(Me.Table,tblNorleviaWishListsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaLanguageElementsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaLanguageElements As tblNorleviaLanguageElementsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaLanguageElements = CType(Me.Table,tblNorleviaLanguageElementsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaLanguageStringsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaLanguageStrings As tblNorleviaLanguageStringsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaLanguageStrings = CType(Me.Table,tblNorleviaLanguageStringsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSessionsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSessions As tblNorleviaSessionsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSessions = CType(Me.Table,tblNorleviaSessionsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSessionValuesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSessionValues As tblNorleviaSessionValuesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSessionValues = CType(Me.Table,tblNorleviaSessionValuesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaOrdersPromotionsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaOrdersPromotions As tblNorleviaOrdersPromotionsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaOrdersPromotions = CType(Me.Table,tblNorleviaOrdersPromotionsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaKnowledgeBaseRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaKnowledgeBase As tblNorleviaKnowledgeBaseDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaKnowledgeBase = CType(Me.Table,tblNorleviaKnowledgeBaseDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSupportTicketTypesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSupportTicketTypes As tblNorleviaSupportTicketTypesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSupportTicketTypes = CType(Me.Table,tblNorleviaSupportTicketTypesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSupportTicketsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSupportTickets As tblNorleviaSupportTicketsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSupportTickets = CType(Me.Table,tblNorleviaSupportTicketsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSupportTicketMessagesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSupportTicketMessages As tblNorleviaSupportTicketMessagesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSupportTicketMessages = CType(Me.Table,tblNorleviaSupportTicketMessagesDataTable)
        End Sub
    End Class

    Partial Public Class tblNorleviaConfigRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaConfig = CType(Me.Table,tblNorleviaConfigDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaCreditCardsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaCreditCards As tblNorleviaCreditCardsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCreditCards = CType(Me.Table,tblNorleviaCreditCardsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaCurrenciesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaCurrencies As tblNorleviaCurrenciesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCurrencies = CType(Me.Table,tblNorleviaCurrenciesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaCategoriesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaCategories As tblNorleviaCategoriesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCategories = CType(Me.Table,tblNorleviaCategoriesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaAttributesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaAttributes As tblNorleviaAttributesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaAttributes = CType(Me.Table,tblNorleviaAttributesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaAttributeValuesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaAttributeValues As tblNorleviaAttributeValuesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaAttributeValues = CType(Me.Table,tblNorleviaAttributeValuesDataTable)
        End Sub
    End Class

    Partial Public Class tblNorleviaCategoryHierarchyRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCategoryHierarchy = CType(Me.Table,tblNorleviaCategoryHierarchyDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaTaxRatesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaTaxRates As tblNorleviaTaxRatesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaTaxRates = CType(Me.Table,tblNorleviaTaxRatesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaShippingMethodsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaShippingMethods As tblNorleviaShippingMethodsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaShippingMethods = CType(Me.Table,tblNorleviaShippingMethodsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaShippingZonesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaShippingZones As tblNorleviaShippingZonesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaShippingZones = CType(Me.Table,tblNorleviaShippingZonesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaShippingRatesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaShippingRates As tblNorleviaShippingRatesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaShippingRates = CType(Me.Table,tblNorleviaShippingRatesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSavedExportsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSavedExports As tblNorleviaSavedExportsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSavedExports = CType(Me.Table,tblNorleviaSavedExportsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaLanguagesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaLanguages As tblNorleviaLanguagesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaLanguages = CType(Me.Table,tblNorleviaLanguagesDataTable)
        End Sub
    End Class

    Partial Public Class tblNorleviaSearchStatisticsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSearchStatistics = CType(Me.Table,tblNorleviaSearchStatisticsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaClonedOrdersRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaClonedOrders As tblNorleviaClonedOrdersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaClonedOrders = CType(Me.Table,tblNorleviaClonedOrdersDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaPaymentsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaPayments As tblNorleviaPaymentsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaPayments = CType(Me.Table,tblNorleviaPaymentsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaDeletedItemsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaDeletedItems As tblNorleviaDeletedItemsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaDeletedItems = CType(Me.Table,tblNorleviaDeletedItemsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaOrderPaymentLinkRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaOrderPaymentLink As tblNorleviaOrderPaymentLinkDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaOrderPaymentLink = CType(Me.Table,tblNorleviaOrderPaymentLinkDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaObjectConfigRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaObjectConfig As tblNorleviaObjectConfigDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaObjectConfig = CType(Me.Table,tblNorleviaObjectConfigDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaObjectConfigValueRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaObjectConfigValue As tblNorleviaObjectConfigValueDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaObjectConfigValue = CType(Me.Table,tblNorleviaObjectConfigValueDataTable)
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaProductsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaProductsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaProductsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaAddressesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaAddressesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaAddressesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaAdminLogRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaAdminLogRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaAdminLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaAffiliateLogRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaAffiliateLogRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaAffiliateLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaAffiliatePaymentsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaAffiliatePaymentsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaAffiliatePaymentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaBasketOptionValuesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaBasketOptionValuesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaBasketOptionValuesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaBasketValuesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaBasketValuesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaBasketValuesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaCouponsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaCouponsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaCouponsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaCustomerGroupsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaCustomerGroupsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaCustomerGroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaDestinationRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaDestinationRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaDestinationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaInvoiceRowsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaInvoiceRowsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaInvoiceRowsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaNewsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaNewsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaNewsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaOptionGroupsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaOptionGroupsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaOptionGroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaOptionsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaOptionsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaOptionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaOrdersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaOrdersRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaOrdersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaPagesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaPagesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaPagesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaProductOptionGroupLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaProductOptionGroupLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaProductOptionGroupLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaProductOptionLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaProductOptionLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaProductOptionLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaPromotionPartsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaPromotionPartsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaPromotionPartsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaPromotionsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaPromotionsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaPromotionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaPromotionStringsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaPromotionStringsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaPromotionStringsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaQuantityDiscountsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaQuantityDiscountsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaQuantityDiscountsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaRelatedProductsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaRelatedProductsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaRelatedProductsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaReviewsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaReviewsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaReviewsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSavedBasketsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSavedBasketsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSavedBasketsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaStatisticsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaStatisticsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaStatisticsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSuppliersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSuppliersRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSuppliersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaVersionOptionLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaVersionOptionLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaVersionOptionLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaWishListsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaWishListsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaWishListsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaLanguageElementsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaLanguageElementsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaLanguageElementsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaLanguageStringsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaLanguageStringsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaLanguageStringsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSessionsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSessionsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSessionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSessionValuesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSessionValuesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSessionValuesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaOrdersPromotionsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaOrdersPromotionsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaOrdersPromotionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaKnowledgeBaseRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaKnowledgeBaseRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaKnowledgeBaseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSupportTicketTypesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSupportTicketTypesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSupportTicketTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSupportTicketsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSupportTicketsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSupportTicketsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSupportTicketMessagesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSupportTicketMessagesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSupportTicketMessagesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaConfigRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaConfigRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaConfigRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaLoginsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaLoginsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaLoginsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaUsersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaUsersRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaUsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaCreditCardsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaCreditCardsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaCreditCardsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaCurrenciesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaCurrenciesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaCurrenciesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaCategoriesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaCategoriesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaCategoriesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaAttributesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaAttributesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaAttributesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaAttributeValuesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaAttributeValuesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaAttributeValuesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaCategoryHierarchyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaCategoryHierarchyRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaCategoryHierarchyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaProductCategoryLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaProductCategoryLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaProductCategoryLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaCustomerGroupPricesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaCustomerGroupPricesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaCustomerGroupPricesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaVersionsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaVersionsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaVersionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaTaxRatesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaTaxRatesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaTaxRatesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaShippingMethodsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaShippingMethodsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaShippingMethodsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaShippingZonesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaShippingZonesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaShippingZonesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaShippingRatesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaShippingRatesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaShippingRatesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSavedExportsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSavedExportsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSavedExportsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaLanguagesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaLanguagesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaLanguagesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSearchStatisticsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaSearchStatisticsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaSearchStatisticsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaMediaTypesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaMediaTypesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaMediaTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaMediaLinksRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaMediaLinksRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaMediaLinksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaClonedOrdersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaClonedOrdersRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaClonedOrdersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaPaymentsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaPaymentsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaPaymentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaDeletedItemsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaDeletedItemsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaDeletedItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaOrderPaymentLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaOrderPaymentLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaOrderPaymentLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaObjectConfigRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaObjectConfigRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaObjectConfigRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaObjectConfigValueRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblNorleviaObjectConfigValueRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblNorleviaObjectConfigValueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
End Class
