Partial Public Class dsAdapters29004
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
        Me.DataSetName = "dsAdapters29004"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAdapters29004.xsd"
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
        Public ReadOnly Property AFLG_DateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAFLG_DateTime
            End Get
        End Property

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AFP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAFP_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AFP_DateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAFP_DateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AFP_AffiliateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAFP_AffiliateID
            End Get
        End Property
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
        Public ReadOnly Property N_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_ID
            End Get
        End Property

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
            Me.columnOPT_DefPriceChange = New Global.System.Data.DataColumn("OPT_DefPriceChange", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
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

        Private columnO_ID As Global.System.Data.DataColumn

        Private columnO_CustomerID As Global.System.Data.DataColumn

        Private columnO_Details As Global.System.Data.DataColumn

        Private columnO_ShippingPrice As Global.System.Data.DataColumn

        Private columnO_ShippingTax As Global.System.Data.DataColumn

        Private columnO_DiscountPercentage As Global.System.Data.DataColumn

        Private columnO_AffiliatePercentage As Global.System.Data.DataColumn

        Private columnO_TotalPrice As Global.System.Data.DataColumn

        Private columnO_Date As Global.System.Data.DataColumn

        Private columnO_PurchaseOrderNo As Global.System.Data.DataColumn

        Private columnO_SecurityID As Global.System.Data.DataColumn

        Private columnO_Sent As Global.System.Data.DataColumn

        Private columnO_Invoiced As Global.System.Data.DataColumn

        Private columnO_Shipped As Global.System.Data.DataColumn

        Private columnO_Paid As Global.System.Data.DataColumn

        Private columnO_Status As Global.System.Data.DataColumn

        Private columnO_LastModified As Global.System.Data.DataColumn

        Private columnO_WishListID As Global.System.Data.DataColumn

        Private columnO_CouponCode As Global.System.Data.DataColumn

        Private columnO_CouponDiscountTotal As Global.System.Data.DataColumn

        Private columnO_PricesIncTax As Global.System.Data.DataColumn

        Private columnO_TaxDue As Global.System.Data.DataColumn

        Private columnO_PaymentGateWay As Global.System.Data.DataColumn

        Private columnO_ReferenceCode As Global.System.Data.DataColumn

        Private columnO_LanguageID As Global.System.Data.DataColumn

        Private columnO_CurrencyID As Global.System.Data.DataColumn

        Private columnO_TotalPriceGateway As Global.System.Data.DataColumn

        Private columnO_CurrencyIDGateway As Global.System.Data.DataColumn

        Private columnO_AffiliatePaymentID As Global.System.Data.DataColumn

        Private columnO_AffiliateTotalPrice As Global.System.Data.DataColumn

        Private columnO_SendOrderUpdateEmail As Global.System.Data.DataColumn

        Private columnO_OrderHandlingCharge As Global.System.Data.DataColumn

        Private columnO_OrderHandlingChargeTax As Global.System.Data.DataColumn

        Private columnO_CurrencyRate As Global.System.Data.DataColumn

        Private columnO_ShippingMethod As Global.System.Data.DataColumn

        Private columnO_BillingAddress As Global.System.Data.DataColumn

        Private columnO_ShippingAddress As Global.System.Data.DataColumn

        Private columnO_PromotionDiscountTotal As Global.System.Data.DataColumn

        Private columnO_PromotionDescription As Global.System.Data.DataColumn

        Private columnO_Comments As Global.System.Data.DataColumn

        Private columnO_SentToQB As Global.System.Data.DataColumn

        Private columnO_Notes As Global.System.Data.DataColumn

        Private columnO_Data As Global.System.Data.DataColumn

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
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaProductOptionGroupLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductOptionGroupLinkRow)

        Private columnP_OPTG_ProductID As Global.System.Data.DataColumn

        Private columnP_OPTG_OptionGroupID As Global.System.Data.DataColumn

        Private columnP_OPTG_OrderByValue As Global.System.Data.DataColumn

        Private columnP_OPTG_MustSelected As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaProductOptionGroupLink"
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
            Me.columnP_OPTG_OrderByValue = New Global.System.Data.DataColumn("P_OPTG_OrderByValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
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

    Partial Public Class tblNorleviaSuppliersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSuppliersRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSUP_ID = New Global.System.Data.DataColumn("SUP_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_ID)
            Me.columnSUP_Name = New Global.System.Data.DataColumn("SUP_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_Name)
            Me.columnSUP_Live = New Global.System.Data.DataColumn("SUP_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_Live)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSUP_ID}, true))
            Me.columnSUP_ID.AutoIncrement = true
            Me.columnSUP_ID.AutoIncrementSeed = -1
            Me.columnSUP_ID.AutoIncrementStep = -1
            Me.columnSUP_ID.AllowDBNull = false
            Me.columnSUP_ID.ReadOnly = true
            Me.columnSUP_ID.Unique = true
            Me.columnSUP_Name.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaSuppliersRow(builder)
        End Function
    End Class

    Partial Public Class tblNorleviaVersionOptionLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaVersionOptionLinkRow)

        Private columnV_OPT_VersionID As Global.System.Data.DataColumn

        Private columnV_OPT_OptionID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaVersionOptionLink"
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
            Me.columnV_OPT_VersionID = MyBase.Columns("V_OPT_VersionID")
            Me.columnV_OPT_OptionID = MyBase.Columns("V_OPT_OptionID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnV_OPT_VersionID = New Global.System.Data.DataColumn("V_OPT_VersionID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_OPT_VersionID)
            Me.columnV_OPT_OptionID = New Global.System.Data.DataColumn("V_OPT_OptionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_OPT_OptionID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnV_OPT_VersionID, Me.columnV_OPT_OptionID}, true))
            Me.columnV_OPT_VersionID.AllowDBNull = false
            Me.columnV_OPT_OptionID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblNorleviaLanguageElementsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLanguageElementsRow)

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
            Me.columnLE_LanguageID = MyBase.Columns("LE_LanguageID")
            Me.columnLE_TypeID = MyBase.Columns("LE_TypeID")
            Me.columnLE_FieldID = MyBase.Columns("LE_FieldID")
            Me.columnLE_ParentID = MyBase.Columns("LE_ParentID")
            Me.columnLE_Value = MyBase.Columns("LE_Value")
            Me.columnLE_ID = MyBase.Columns("LE_ID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLE_LanguageID = New Global.System.Data.DataColumn("LE_LanguageID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLE_LanguageID)
            Me.columnLE_TypeID = New Global.System.Data.DataColumn("LE_TypeID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLE_TypeID)
            Me.columnLE_FieldID = New Global.System.Data.DataColumn("LE_FieldID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLE_FieldID)
            Me.columnLE_ParentID = New Global.System.Data.DataColumn("LE_ParentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLE_ParentID)
            Me.columnLE_Value = New Global.System.Data.DataColumn("LE_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLE_Value)
            Me.columnLE_ID = New Global.System.Data.DataColumn("LE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLE_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLE_LanguageID, Me.columnLE_TypeID, Me.columnLE_FieldID, Me.columnLE_ParentID}, true))
            Me.columnLE_LanguageID.AllowDBNull = false
            Me.columnLE_TypeID.AllowDBNull = false
            Me.columnLE_FieldID.AllowDBNull = false
            Me.columnLE_ParentID.AllowDBNull = false
            Me.columnLE_Value.MaxLength = 2147483647
            Me.columnLE_ID.AutoIncrement = true
            Me.columnLE_ID.AutoIncrementSeed = -1
            Me.columnLE_ID.AutoIncrementStep = -1
            Me.columnLE_ID.AllowDBNull = false
            Me.columnLE_ID.ReadOnly = true
        End Sub
    End Class

    Partial Public Class tblNorleviaLanguageStringsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLanguageStringsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaLanguageStrings"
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
    Partial Public Class tblNorleviaSupportTicketTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSupportTicketTypesRow)

        Private columnSTT_ID As Global.System.Data.DataColumn

        Private columnSTT_Name As Global.System.Data.DataColumn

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTT_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STT_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTT_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSTT_ID = MyBase.Columns("STT_ID")
            Me.columnSTT_Name = MyBase.Columns("STT_Name")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSTT_ID = New Global.System.Data.DataColumn("STT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTT_ID)
            Me.columnSTT_Name = New Global.System.Data.DataColumn("STT_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTT_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSTT_ID}, true))
            Me.columnSTT_ID.AutoIncrement = true
            Me.columnSTT_ID.AutoIncrementSeed = -1
            Me.columnSTT_ID.AutoIncrementStep = -1
            Me.columnSTT_ID.AllowDBNull = false
            Me.columnSTT_ID.ReadOnly = true
            Me.columnSTT_ID.Unique = true
            Me.columnSTT_Name.MaxLength = 50
        End Sub
    End Class

    Partial Public Class tblNorleviaSupportTicketsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSupportTicketsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaSupportTickets"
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
        Public ReadOnly Property TIC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIC_DateOpenedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_DateOpened
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIC_DateClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_DateClosed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIC_SubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_Subject
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIC_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_UserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIC_LoginIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_LoginID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIC_SupportTicketTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_SupportTicketTypeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIC_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_Status
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIC_TimeSpentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIC_TimeSpent
            End Get
        End Property
    End Class

    Partial Public Class tblNorleviaCategoryHierarchyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCategoryHierarchyRow)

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCategoryHierarchyRow(builder)
        End Function
    End Class

    Partial Public Class tblNorleviaProductCategoryLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductCategoryLinkRow)

        Private columnPCAT_ProductID As Global.System.Data.DataColumn

        Private columnPCAT_CategoryID As Global.System.Data.DataColumn

        Private columnPCAT_OrderNo As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaProductCategoryLinkRowDeleting As tblNorleviaProductCategoryLinkRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaProductCategoryLink"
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
        Public ReadOnly Property PCAT_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCAT_ProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCAT_CategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCAT_CategoryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCAT_OrderNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCAT_OrderNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPCAT_ProductID = MyBase.Columns("PCAT_ProductID")
            Me.columnPCAT_CategoryID = MyBase.Columns("PCAT_CategoryID")
            Me.columnPCAT_OrderNo = MyBase.Columns("PCAT_OrderNo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPCAT_ProductID = New Global.System.Data.DataColumn("PCAT_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCAT_ProductID)
            Me.columnPCAT_CategoryID = New Global.System.Data.DataColumn("PCAT_CategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCAT_CategoryID)
            Me.columnPCAT_OrderNo = New Global.System.Data.DataColumn("PCAT_OrderNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCAT_OrderNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPCAT_ProductID, Me.columnPCAT_CategoryID}, true))
            Me.columnPCAT_ProductID.AllowDBNull = false
            Me.columnPCAT_CategoryID.AllowDBNull = false
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaTaxRatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaTaxRatesRow)

        Private columnT_ID As Global.System.Data.DataColumn

        Private columnT_Taxrate As Global.System.Data.DataColumn

        Private columnT_QBRefCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaTaxRates"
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
            Me.columnT_Taxrate = New Global.System.Data.DataColumn("T_Taxrate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_Taxrate)
            Me.columnT_QBRefCode = New Global.System.Data.DataColumn("T_QBRefCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_QBRefCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnT_ID}, true))
            Me.columnT_ID.AllowDBNull = false
            Me.columnT_ID.Unique = true
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaShippingMethodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaShippingMethodsRow)

        Private columnSM_ID As Global.System.Data.DataColumn

        Private columnSM_Live As Global.System.Data.DataColumn

        Private columnSM_OrderByValue As Global.System.Data.DataColumn

        Private columnSM_Tax As Global.System.Data.DataColumn

        Private columnSM_Tax2 As Global.System.Data.DataColumn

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSM_ID = MyBase.Columns("SM_ID")
            Me.columnSM_Live = MyBase.Columns("SM_Live")
            Me.columnSM_OrderByValue = MyBase.Columns("SM_OrderByValue")
            Me.columnSM_Tax = MyBase.Columns("SM_Tax")
            Me.columnSM_Tax2 = MyBase.Columns("SM_Tax2")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSM_ID = New Global.System.Data.DataColumn("SM_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM_ID)
            Me.columnSM_Live = New Global.System.Data.DataColumn("SM_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM_Live)
            Me.columnSM_OrderByValue = New Global.System.Data.DataColumn("SM_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM_OrderByValue)
            Me.columnSM_Tax = New Global.System.Data.DataColumn("SM_Tax", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM_Tax)
            Me.columnSM_Tax2 = New Global.System.Data.DataColumn("SM_Tax2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM_Tax2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSM_ID}, true))
            Me.columnSM_ID.AllowDBNull = false
            Me.columnSM_ID.ReadOnly = true
            Me.columnSM_ID.Unique = true
            Me.columnSM_Live.AllowDBNull = false
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaShippingZonesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaShippingZonesRow)

        Private columnSZ_ID As Global.System.Data.DataColumn

        Private columnSZ_Live As Global.System.Data.DataColumn

        Private columnSZ_OrderByValue As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaShippingZones"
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
        Public ReadOnly Property SZ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSZ_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSZ_ID = MyBase.Columns("SZ_ID")
            Me.columnSZ_Live = MyBase.Columns("SZ_Live")
            Me.columnSZ_OrderByValue = MyBase.Columns("SZ_OrderByValue")
        End Sub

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
    End Class

    Partial Public Class tblNorleviaShippingRatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaShippingRatesRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaShippingRatesRowChanged As tblNorleviaShippingRatesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaShippingRatesRowChanging As tblNorleviaShippingRatesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaShippingRatesRowDeleted As tblNorleviaShippingRatesRowChangeEventHandler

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
        Public ReadOnly Property S_BoundaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_Boundary
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S_ShippingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_ShippingRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S_ShippingGatewaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_ShippingGateways
            End Get
        End Property
    End Class

    Partial Public Class tblNorleviaOrderPaymentLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaOrderPaymentLinkRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOP_PaymentID = MyBase.Columns("OP_PaymentID")
            Me.columnOP_OrderID = MyBase.Columns("OP_OrderID")
            Me.columnOP_OrderCanceled = MyBase.Columns("OP_OrderCanceled")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOP_PaymentID = New Global.System.Data.DataColumn("OP_PaymentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_PaymentID)
            Me.columnOP_OrderID = New Global.System.Data.DataColumn("OP_OrderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_OrderID)
            Me.columnOP_OrderCanceled = New Global.System.Data.DataColumn("OP_OrderCanceled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_OrderCanceled)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOP_PaymentID, Me.columnOP_OrderID}, true))
            Me.columnOP_PaymentID.AllowDBNull = false
            Me.columnOP_OrderID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblNorleviaObjectConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaObjectConfigRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaObjectConfigRowChanged As tblNorleviaObjectConfigRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaObjectConfigRowChanging As tblNorleviaObjectConfigRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaObjectConfigRowDeleted As tblNorleviaObjectConfigRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaObjectConfigRowDeleting As tblNorleviaObjectConfigRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaObjectConfig"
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
            Me.columnOC_ID = MyBase.Columns("OC_ID")
            Me.columnOC_Name = MyBase.Columns("OC_Name")
            Me.columnOC_ObjectType = MyBase.Columns("OC_ObjectType")
            Me.columnOC_DataType = MyBase.Columns("OC_DataType")
            Me.columnOC_DefaultValue = MyBase.Columns("OC_DefaultValue")
            Me.columnOC_Description = MyBase.Columns("OC_Description")
            Me.columnOC_MultilineValue = MyBase.Columns("OC_MultilineValue")
            Me.columnOC_VersionAdded = MyBase.Columns("OC_VersionAdded")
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

    Partial Public Class tblNorleviaAffiliateLogRow
        Inherits Global.System.Data.DataRow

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

    Partial Public Class tblNorleviaInvoiceRowsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaInvoiceRows = CType(Me.Table,tblNorleviaInvoiceRowsDataTable)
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

    Partial Public Class tblNorleviaKnowledgeBaseRow
        Inherits Global.System.Data.DataRow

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
    Partial Public Class tblNorleviaLoginsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaLogins As tblNorleviaLoginsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaLogins = CType(Me.Table,tblNorleviaLoginsDataTable)
        End Sub
    End Class

    Partial Public Class tblNorleviaUsersRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaUsers = CType(Me.Table,tblNorleviaUsersDataTable)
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

    Partial Public Class tblNorleviaAttributeValuesRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaAttributeValues = CType(Me.Table,tblNorleviaAttributeValuesDataTable)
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

    Partial Public Class tblNorleviaShippingRatesRow
        Inherits Global.System.Data.DataRow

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
    Partial Public Class tblNorleviaSearchStatisticsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaSearchStatistics As tblNorleviaSearchStatisticsDataTable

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
    Partial Public Class tblNorleviaMediaTypesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaMediaTypes As tblNorleviaMediaTypesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaMediaTypes = CType(Me.Table,tblNorleviaMediaTypesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaMediaLinksRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaMediaLinks As tblNorleviaMediaLinksDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaMediaLinks = CType(Me.Table,tblNorleviaMediaLinksDataTable)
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
