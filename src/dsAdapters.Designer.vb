'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsAdapters
    Inherits Global.System.Data.DataSet

    Private tabletblNorleviaProducts As tblNorleviaProductsDataTable

    Private tabletblNorleviaAddresses As tblNorleviaAddressesDataTable

    Private tabletblNorleviaAdminLog As tblNorleviaAdminLogDataTable

    Private tabletblNorleviaAffiliateLog As tblNorleviaAffiliateLogDataTable

    Private tabletblNorleviaAffiliatePayments As tblNorleviaAffiliatePaymentsDataTable

    Private tabletblNorleviaBasketValues As tblNorleviaBasketValuesDataTable

    Private tabletblNorleviaCoupons As tblNorleviaCouponsDataTable

    Private tabletblNorleviaCustomerGroups As tblNorleviaCustomerGroupsDataTable

    Private tabletblNorleviaDestination As tblNorleviaDestinationDataTable

    Private tabletblNorleviaInvoiceRows As tblNorleviaInvoiceRowsDataTable

    Private tabletblNorleviaNews As tblNorleviaNewsDataTable

    Private tabletblNorleviaOptionGroups As tblNorleviaOptionGroupsDataTable

    Private tabletblNorleviaOptions As tblNorleviaOptionsDataTable

    Private tabletblNorleviaOrders As tblNorleviaOrdersDataTable

    Private tabletblNorleviaPages As tblNorleviaPagesDataTable

    Private tabletblNorleviaProductOptionGroupLink As tblNorleviaProductOptionGroupLinkDataTable

    Private tabletblNorleviaProductOptionLink As tblNorleviaProductOptionLinkDataTable

    Private tabletblNorleviaPromotions As tblNorleviaPromotionsDataTable

    Private tabletblNorleviaPromotionStrings As tblNorleviaPromotionStringsDataTable

    Private tabletblNorleviaQuantityDiscounts As tblNorleviaQuantityDiscountsDataTable

    Private tabletblNorleviaRelatedProducts As tblNorleviaRelatedProductsDataTable

    Private tabletblNorleviaReviews As tblNorleviaReviewsDataTable

    Private tabletblNorleviaSavedBaskets As tblNorleviaSavedBasketsDataTable

    Private tabletblNorleviaStatistics As tblNorleviaStatisticsDataTable

    Private tabletblNorleviaSuppliers As tblNorleviaSuppliersDataTable

    Private tabletblNorleviaVersionOptionLink As tblNorleviaVersionOptionLinkDataTable

    Private tabletblNorleviaWishLists As tblNorleviaWishListsDataTable

    Private tabletblNorleviaLanguageElements As tblNorleviaLanguageElementsDataTable

    Private tabletblNorleviaLanguageStrings As tblNorleviaLanguageStringsDataTable

    Private tabletblNorleviaSessions As tblNorleviaSessionsDataTable

    Private tabletblNorleviaConfig As tblNorleviaConfigDataTable

    Private tabletblNorleviaLogins As tblNorleviaLoginsDataTable

    Private tabletblNorleviaUsers As tblNorleviaUsersDataTable

    Private tabletblNorleviaCreditCards As tblNorleviaCreditCardsDataTable

    Private tabletblNorleviaCurrencies As tblNorleviaCurrenciesDataTable

    Private tabletblNorleviaCategories As tblNorleviaCategoriesDataTable

    Private tabletblNorleviaAttributes As tblNorleviaAttributesDataTable

    Private tabletblNorleviaCategoryHierarchy As tblNorleviaCategoryHierarchyDataTable

    Private tabletblNorleviaProductCategoryLink As tblNorleviaProductCategoryLinkDataTable

    Private tabletblNorleviaCustomerGroupPrices As tblNorleviaCustomerGroupPricesDataTable

    Private tabletblNorleviaVersions As tblNorleviaVersionsDataTable

    Private tabletblNorleviaTaxRates As tblNorleviaTaxRatesDataTable

    Private tabletblNorleviaShippingMethods As tblNorleviaShippingMethodsDataTable

    Private tabletblNorleviaShippingZones As tblNorleviaShippingZonesDataTable

    Private tabletblNorleviaShippingRates As tblNorleviaShippingRatesDataTable

    Private tabletblNorleviaSavedExports As tblNorleviaSavedExportsDataTable

    Private tabletblNorleviaLanguages As tblNorleviaLanguagesDataTable

    Private tabletblNorleviaSearchStatistics As tblNorleviaSearchStatisticsDataTable

    Private tabletblNorleviaMediaTypes As tblNorleviaMediaTypesDataTable

    Private tabletblNorleviaMediaLinks As tblNorleviaMediaLinksDataTable

    Private tabletblNorleviaClonedOrders As tblNorleviaClonedOrdersDataTable

    Private tabletblNorleviaPayments As tblNorleviaPaymentsDataTable

    Private tabletblNorleviaDeletedItems As tblNorleviaDeletedItemsDataTable

    Private tabletblNorleviaOrderPaymentLink As tblNorleviaOrderPaymentLinkDataTable

    Private tabletblNorleviaObjectConfig As tblNorleviaObjectConfigDataTable

    Private tabletblNorleviaObjectConfigValue As tblNorleviaObjectConfigValueDataTable

    Private relationFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories As Global.System.Data.DataRelation

    Private relationFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1 As Global.System.Data.DataRelation

    Private relationFK_tblNorleviaProductCategoryLink_tblNorleviaCategories As Global.System.Data.DataRelation

    Private relationFK_tblNorleviaCustomerGroupPrices_tblNorleviaVersions As Global.System.Data.DataRelation

    Private relationFK_tblNorleviaVersions_tblNorleviaTaxRates As Global.System.Data.DataRelation

    Private relationFK_tblNorleviaDestination_tblNorleviaShippingZones As Global.System.Data.DataRelation

    Private relationFK_tblNorleviaShippingRates_tblNorleviaShippingMethods As Global.System.Data.DataRelation

    Private relationFK_tblNorleviaShippingRates_tblNorleviaShippingZones As Global.System.Data.DataRelation

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAdapters"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAdapters.xsd"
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaProductsDataTable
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaProductsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaProductsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaProducts As tblNorleviaProductsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaProducts = CType(Me.Table,tblNorleviaProductsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaAddressesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAddressesRow)

        Private columnADR_ID As Global.System.Data.DataColumn

        Private columnADR_UserID As Global.System.Data.DataColumn

        Private columnADR_Label As Global.System.Data.DataColumn

        Private columnADR_Name As Global.System.Data.DataColumn

        Private columnADR_Company As Global.System.Data.DataColumn

        Private columnADR_StreetAddress As Global.System.Data.DataColumn

        Private columnADR_TownCity As Global.System.Data.DataColumn

        Private columnADR_County As Global.System.Data.DataColumn

        Private columnADR_PostCode As Global.System.Data.DataColumn

        Private columnADR_Country As Global.System.Data.DataColumn

        Private columnADR_Telephone As Global.System.Data.DataColumn

        Private columnADR_Type As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaAddresses"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnADR_ID = New Global.System.Data.DataColumn("ADR_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_ID)
            Me.columnADR_UserID = New Global.System.Data.DataColumn("ADR_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_UserID)
            Me.columnADR_Label = New Global.System.Data.DataColumn("ADR_Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Label)
            Me.columnADR_Name = New Global.System.Data.DataColumn("ADR_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Name)
            Me.columnADR_Company = New Global.System.Data.DataColumn("ADR_Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Company)
            Me.columnADR_StreetAddress = New Global.System.Data.DataColumn("ADR_StreetAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_StreetAddress)
            Me.columnADR_TownCity = New Global.System.Data.DataColumn("ADR_TownCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TownCity)
            Me.columnADR_County = New Global.System.Data.DataColumn("ADR_County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_County)
            Me.columnADR_PostCode = New Global.System.Data.DataColumn("ADR_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_PostCode)
            Me.columnADR_Country = New Global.System.Data.DataColumn("ADR_Country", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Country)
            Me.columnADR_Telephone = New Global.System.Data.DataColumn("ADR_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Telephone)
            Me.columnADR_Type = New Global.System.Data.DataColumn("ADR_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Type)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnADR_ID}, true))
            Me.columnADR_ID.AutoIncrement = true
            Me.columnADR_ID.AutoIncrementSeed = -1
            Me.columnADR_ID.AutoIncrementStep = -1
            Me.columnADR_ID.AllowDBNull = false
            Me.columnADR_ID.ReadOnly = true
            Me.columnADR_ID.Unique = true
            Me.columnADR_Label.MaxLength = 50
            Me.columnADR_Name.MaxLength = 50
            Me.columnADR_Company.MaxLength = 100
            Me.columnADR_StreetAddress.MaxLength = 255
            Me.columnADR_TownCity.MaxLength = 50
            Me.columnADR_County.MaxLength = 50
            Me.columnADR_PostCode.MaxLength = 20
            Me.columnADR_Telephone.MaxLength = 50
            Me.columnADR_Type.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaAddressesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaAddressesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaAddresses As tblNorleviaAddressesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaAddresses = CType(Me.Table,tblNorleviaAddressesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaAdminLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAdminLogRow)

        Private columnAL_ID As Global.System.Data.DataColumn

        Private columnAL_DateStamp As Global.System.Data.DataColumn

        Private columnAL_LoginName As Global.System.Data.DataColumn

        Private columnAL_Type As Global.System.Data.DataColumn

        Private columnAL_Description As Global.System.Data.DataColumn

        Private columnAL_Query As Global.System.Data.DataColumn

        Private columnAL_RelatedID As Global.System.Data.DataColumn

        Private columnAL_IP As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaAdminLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAL_ID = New Global.System.Data.DataColumn("AL_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_ID)
            Me.columnAL_DateStamp = New Global.System.Data.DataColumn("AL_DateStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_DateStamp)
            Me.columnAL_LoginName = New Global.System.Data.DataColumn("AL_LoginName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_LoginName)
            Me.columnAL_Type = New Global.System.Data.DataColumn("AL_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_Type)
            Me.columnAL_Description = New Global.System.Data.DataColumn("AL_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_Description)
            Me.columnAL_Query = New Global.System.Data.DataColumn("AL_Query", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_Query)
            Me.columnAL_RelatedID = New Global.System.Data.DataColumn("AL_RelatedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_RelatedID)
            Me.columnAL_IP = New Global.System.Data.DataColumn("AL_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_IP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAL_ID}, true))
            Me.columnAL_ID.AutoIncrement = true
            Me.columnAL_ID.AutoIncrementSeed = -1
            Me.columnAL_ID.AutoIncrementStep = -1
            Me.columnAL_ID.AllowDBNull = false
            Me.columnAL_ID.ReadOnly = true
            Me.columnAL_ID.Unique = true
            Me.columnAL_LoginName.MaxLength = 100
            Me.columnAL_Type.MaxLength = 50
            Me.columnAL_Description.MaxLength = 255
            Me.columnAL_Query.MaxLength = 2147483647
            Me.columnAL_RelatedID.MaxLength = 255
            Me.columnAL_IP.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaAdminLogRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaAdminLogRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaAffiliateLogDataTable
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaAffiliateLogRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaAffiliateLogRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaAffiliatePaymentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAffiliatePaymentsRow)

        Private columnAFP_ID As Global.System.Data.DataColumn

        Private columnAFP_DateTime As Global.System.Data.DataColumn

        Private columnAFP_AffiliateID As Global.System.Data.DataColumn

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
        Private Sub InitClass()
            Me.columnAFP_ID = New Global.System.Data.DataColumn("AFP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAFP_ID)
            Me.columnAFP_DateTime = New Global.System.Data.DataColumn("AFP_DateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAFP_DateTime)
            Me.columnAFP_AffiliateID = New Global.System.Data.DataColumn("AFP_AffiliateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAFP_AffiliateID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAFP_ID}, true))
            Me.columnAFP_ID.AutoIncrement = true
            Me.columnAFP_ID.AutoIncrementSeed = -1
            Me.columnAFP_ID.AutoIncrementStep = -1
            Me.columnAFP_ID.AllowDBNull = false
            Me.columnAFP_ID.ReadOnly = true
            Me.columnAFP_ID.Unique = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaAffiliatePaymentsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaAffiliatePaymentsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaBasketValuesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaBasketValuesRow)

        Private columnBV_ID As Global.System.Data.DataColumn

        Private columnBV_ParentType As Global.System.Data.DataColumn

        Private columnBV_ParentID As Global.System.Data.DataColumn

        Private columnBV_VersionID As Global.System.Data.DataColumn

        Private columnBV_Quantity As Global.System.Data.DataColumn

        Private columnBV_CustomText As Global.System.Data.DataColumn

        Private columnBV_DateTimeAdded As Global.System.Data.DataColumn

        Private columnBV_LastUpdated As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaBasketValues"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBV_ID = New Global.System.Data.DataColumn("BV_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV_ID)
            Me.columnBV_ParentType = New Global.System.Data.DataColumn("BV_ParentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV_ParentType)
            Me.columnBV_ParentID = New Global.System.Data.DataColumn("BV_ParentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV_ParentID)
            Me.columnBV_VersionID = New Global.System.Data.DataColumn("BV_VersionID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV_VersionID)
            Me.columnBV_Quantity = New Global.System.Data.DataColumn("BV_Quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV_Quantity)
            Me.columnBV_CustomText = New Global.System.Data.DataColumn("BV_CustomText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV_CustomText)
            Me.columnBV_DateTimeAdded = New Global.System.Data.DataColumn("BV_DateTimeAdded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV_DateTimeAdded)
            Me.columnBV_LastUpdated = New Global.System.Data.DataColumn("BV_LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV_LastUpdated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBV_ID}, true))
            Me.columnBV_ID.AutoIncrement = true
            Me.columnBV_ID.AutoIncrementSeed = -1
            Me.columnBV_ID.AutoIncrementStep = -1
            Me.columnBV_ID.AllowDBNull = false
            Me.columnBV_ID.ReadOnly = true
            Me.columnBV_ID.Unique = true
            Me.columnBV_ParentType.MaxLength = 1
            Me.columnBV_ParentID.AllowDBNull = false
            Me.columnBV_VersionID.AllowDBNull = false
            Me.columnBV_CustomText.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaBasketValuesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaBasketValuesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaCouponsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCouponsRow)

        Private columnCP_ID As Global.System.Data.DataColumn

        Private columnCP_CouponCode As Global.System.Data.DataColumn

        Private columnCP_Reusable As Global.System.Data.DataColumn

        Private columnCP_Used As Global.System.Data.DataColumn

        Private columnCP_CreatedTime As Global.System.Data.DataColumn

        Private columnCP_StartDate As Global.System.Data.DataColumn

        Private columnCP_EndDate As Global.System.Data.DataColumn

        Private columnCP_DiscountValue As Global.System.Data.DataColumn

        Private columnCP_DiscountType As Global.System.Data.DataColumn

        Private columnCP_Enabled As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCoupons"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCP_ID = New Global.System.Data.DataColumn("CP_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_ID)
            Me.columnCP_CouponCode = New Global.System.Data.DataColumn("CP_CouponCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_CouponCode)
            Me.columnCP_Reusable = New Global.System.Data.DataColumn("CP_Reusable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Reusable)
            Me.columnCP_Used = New Global.System.Data.DataColumn("CP_Used", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Used)
            Me.columnCP_CreatedTime = New Global.System.Data.DataColumn("CP_CreatedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_CreatedTime)
            Me.columnCP_StartDate = New Global.System.Data.DataColumn("CP_StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_StartDate)
            Me.columnCP_EndDate = New Global.System.Data.DataColumn("CP_EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_EndDate)
            Me.columnCP_DiscountValue = New Global.System.Data.DataColumn("CP_DiscountValue", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_DiscountValue)
            Me.columnCP_DiscountType = New Global.System.Data.DataColumn("CP_DiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_DiscountType)
            Me.columnCP_Enabled = New Global.System.Data.DataColumn("CP_Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Enabled)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCP_ID}, true))
            Me.columnCP_ID.AutoIncrement = true
            Me.columnCP_ID.AutoIncrementSeed = -1
            Me.columnCP_ID.AutoIncrementStep = -1
            Me.columnCP_ID.AllowDBNull = false
            Me.columnCP_ID.ReadOnly = true
            Me.columnCP_ID.Unique = true
            Me.columnCP_CouponCode.MaxLength = 25
            Me.columnCP_DiscountType.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCouponsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCouponsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaCustomerGroupsDataTable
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCustomerGroupsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCustomerGroupsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaDestinationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaDestinationRow)

        Private columnD_ID As Global.System.Data.DataColumn

        Private columnD_ShippingZoneID As Global.System.Data.DataColumn

        Private columnD_Tax As Global.System.Data.DataColumn

        Private columnD_ISOCode As Global.System.Data.DataColumn

        Private columnD_ISOCode3Letter As Global.System.Data.DataColumn

        Private columnD_ISOCodeNumeric As Global.System.Data.DataColumn

        Private columnD_Region As Global.System.Data.DataColumn

        Private columnD_Live As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaDestination"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_ShippingZoneIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ShippingZoneID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnD_ID = New Global.System.Data.DataColumn("D_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ID)
            Me.columnD_ShippingZoneID = New Global.System.Data.DataColumn("D_ShippingZoneID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ShippingZoneID)
            Me.columnD_Tax = New Global.System.Data.DataColumn("D_Tax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Tax)
            Me.columnD_ISOCode = New Global.System.Data.DataColumn("D_ISOCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ISOCode)
            Me.columnD_ISOCode3Letter = New Global.System.Data.DataColumn("D_ISOCode3Letter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ISOCode3Letter)
            Me.columnD_ISOCodeNumeric = New Global.System.Data.DataColumn("D_ISOCodeNumeric", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ISOCodeNumeric)
            Me.columnD_Region = New Global.System.Data.DataColumn("D_Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Region)
            Me.columnD_Live = New Global.System.Data.DataColumn("D_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Live)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnD_ID}, true))
            Me.columnD_ID.AutoIncrement = true
            Me.columnD_ID.AutoIncrementSeed = -1
            Me.columnD_ID.AutoIncrementStep = -1
            Me.columnD_ID.AllowDBNull = false
            Me.columnD_ID.ReadOnly = true
            Me.columnD_ID.Unique = true
            Me.columnD_ISOCode.MaxLength = 2
            Me.columnD_ISOCode3Letter.MaxLength = 3
            Me.columnD_Region.MaxLength = 30
            Me.columnD_Live.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaDestinationRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaDestinationRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaInvoiceRowsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaInvoiceRowsRow)

        Private columnIR_ID As Global.System.Data.DataColumn

        Private columnIR_OrderNumberID As Global.System.Data.DataColumn

        Private columnIR_VersionCode As Global.System.Data.DataColumn

        Private columnIR_VersionName As Global.System.Data.DataColumn

        Private columnIR_Quantity As Global.System.Data.DataColumn

        Private columnIR_PricePerItem As Global.System.Data.DataColumn

        Private columnIR_TaxPerItem As Global.System.Data.DataColumn

        Private columnIR_OptionsText As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaInvoiceRows"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIR_ID = New Global.System.Data.DataColumn("IR_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR_ID)
            Me.columnIR_OrderNumberID = New Global.System.Data.DataColumn("IR_OrderNumberID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR_OrderNumberID)
            Me.columnIR_VersionCode = New Global.System.Data.DataColumn("IR_VersionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR_VersionCode)
            Me.columnIR_VersionName = New Global.System.Data.DataColumn("IR_VersionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR_VersionName)
            Me.columnIR_Quantity = New Global.System.Data.DataColumn("IR_Quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR_Quantity)
            Me.columnIR_PricePerItem = New Global.System.Data.DataColumn("IR_PricePerItem", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR_PricePerItem)
            Me.columnIR_TaxPerItem = New Global.System.Data.DataColumn("IR_TaxPerItem", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR_TaxPerItem)
            Me.columnIR_OptionsText = New Global.System.Data.DataColumn("IR_OptionsText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR_OptionsText)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIR_ID}, true))
            Me.columnIR_ID.AutoIncrement = true
            Me.columnIR_ID.AutoIncrementSeed = -1
            Me.columnIR_ID.AutoIncrementStep = -1
            Me.columnIR_ID.AllowDBNull = false
            Me.columnIR_ID.ReadOnly = true
            Me.columnIR_ID.Unique = true
            Me.columnIR_VersionCode.MaxLength = 255
            Me.columnIR_VersionName.MaxLength = 255
            Me.columnIR_OptionsText.MaxLength = 4000
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaInvoiceRowsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaInvoiceRowsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaInvoiceRows As tblNorleviaInvoiceRowsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaInvoiceRows = CType(Me.Table,tblNorleviaInvoiceRowsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaNewsDataTable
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaNewsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaNewsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaNews As tblNorleviaNewsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaNews = CType(Me.Table,tblNorleviaNewsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaOptionGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaOptionGroupsRow)

        Private columnOPTG_ID As Global.System.Data.DataColumn

        Private columnOPTG_BackendName As Global.System.Data.DataColumn

        Private columnOPTG_OptionDisplayType As Global.System.Data.DataColumn

        Private columnOPTG_DefOrderByValue As Global.System.Data.DataColumn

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
        Private Sub InitClass()
            Me.columnOPTG_ID = New Global.System.Data.DataColumn("OPTG_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_ID)
            Me.columnOPTG_BackendName = New Global.System.Data.DataColumn("OPTG_BackendName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_BackendName)
            Me.columnOPTG_OptionDisplayType = New Global.System.Data.DataColumn("OPTG_OptionDisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_OptionDisplayType)
            Me.columnOPTG_DefOrderByValue = New Global.System.Data.DataColumn("OPTG_DefOrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_DefOrderByValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOPTG_ID}, true))
            Me.columnOPTG_ID.AutoIncrement = true
            Me.columnOPTG_ID.AutoIncrementSeed = -1
            Me.columnOPTG_ID.AutoIncrementStep = -1
            Me.columnOPTG_ID.AllowDBNull = false
            Me.columnOPTG_ID.ReadOnly = true
            Me.columnOPTG_ID.Unique = true
            Me.columnOPTG_BackendName.MaxLength = 50
            Me.columnOPTG_OptionDisplayType.AllowDBNull = false
            Me.columnOPTG_OptionDisplayType.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaOptionGroupsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaOptionGroupsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaOptionGroups As tblNorleviaOptionGroupsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaOptionGroups = CType(Me.Table,tblNorleviaOptionGroupsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaOptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaOptionsRow)

        Private columnOPT_ID As Global.System.Data.DataColumn

        Private columnOPT_OptionGroupID As Global.System.Data.DataColumn

        Private columnOPT_CheckBoxValue As Global.System.Data.DataColumn

        Private columnOPT_DefPriceChange As Global.System.Data.DataColumn

        Private columnOPT_DefWeightChange As Global.System.Data.DataColumn

        Private columnOPT_DefOrderByValue As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaOptions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaOptionsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaOptionsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaOptions As tblNorleviaOptionsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaOptions = CType(Me.Table,tblNorleviaOptionsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaOrdersDataTable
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
        Private Sub InitClass()
            Me.columnO_ID = New Global.System.Data.DataColumn("O_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_ID)
            Me.columnO_CustomerID = New Global.System.Data.DataColumn("O_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_CustomerID)
            Me.columnO_Details = New Global.System.Data.DataColumn("O_Details", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Details)
            Me.columnO_ShippingPrice = New Global.System.Data.DataColumn("O_ShippingPrice", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_ShippingPrice)
            Me.columnO_ShippingTax = New Global.System.Data.DataColumn("O_ShippingTax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_ShippingTax)
            Me.columnO_DiscountPercentage = New Global.System.Data.DataColumn("O_DiscountPercentage", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_DiscountPercentage)
            Me.columnO_AffiliatePercentage = New Global.System.Data.DataColumn("O_AffiliatePercentage", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_AffiliatePercentage)
            Me.columnO_TotalPrice = New Global.System.Data.DataColumn("O_TotalPrice", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_TotalPrice)
            Me.columnO_Date = New Global.System.Data.DataColumn("O_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Date)
            Me.columnO_PurchaseOrderNo = New Global.System.Data.DataColumn("O_PurchaseOrderNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_PurchaseOrderNo)
            Me.columnO_SecurityID = New Global.System.Data.DataColumn("O_SecurityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_SecurityID)
            Me.columnO_Sent = New Global.System.Data.DataColumn("O_Sent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Sent)
            Me.columnO_Invoiced = New Global.System.Data.DataColumn("O_Invoiced", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Invoiced)
            Me.columnO_Shipped = New Global.System.Data.DataColumn("O_Shipped", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Shipped)
            Me.columnO_Paid = New Global.System.Data.DataColumn("O_Paid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Paid)
            Me.columnO_Status = New Global.System.Data.DataColumn("O_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Status)
            Me.columnO_LastModified = New Global.System.Data.DataColumn("O_LastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_LastModified)
            Me.columnO_WishListID = New Global.System.Data.DataColumn("O_WishListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_WishListID)
            Me.columnO_CouponCode = New Global.System.Data.DataColumn("O_CouponCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_CouponCode)
            Me.columnO_CouponDiscountTotal = New Global.System.Data.DataColumn("O_CouponDiscountTotal", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_CouponDiscountTotal)
            Me.columnO_PricesIncTax = New Global.System.Data.DataColumn("O_PricesIncTax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_PricesIncTax)
            Me.columnO_TaxDue = New Global.System.Data.DataColumn("O_TaxDue", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_TaxDue)
            Me.columnO_PaymentGateWay = New Global.System.Data.DataColumn("O_PaymentGateWay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_PaymentGateWay)
            Me.columnO_ReferenceCode = New Global.System.Data.DataColumn("O_ReferenceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_ReferenceCode)
            Me.columnO_LanguageID = New Global.System.Data.DataColumn("O_LanguageID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_LanguageID)
            Me.columnO_CurrencyID = New Global.System.Data.DataColumn("O_CurrencyID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_CurrencyID)
            Me.columnO_TotalPriceGateway = New Global.System.Data.DataColumn("O_TotalPriceGateway", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_TotalPriceGateway)
            Me.columnO_CurrencyIDGateway = New Global.System.Data.DataColumn("O_CurrencyIDGateway", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_CurrencyIDGateway)
            Me.columnO_AffiliatePaymentID = New Global.System.Data.DataColumn("O_AffiliatePaymentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_AffiliatePaymentID)
            Me.columnO_AffiliateTotalPrice = New Global.System.Data.DataColumn("O_AffiliateTotalPrice", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_AffiliateTotalPrice)
            Me.columnO_SendOrderUpdateEmail = New Global.System.Data.DataColumn("O_SendOrderUpdateEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_SendOrderUpdateEmail)
            Me.columnO_OrderHandlingCharge = New Global.System.Data.DataColumn("O_OrderHandlingCharge", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_OrderHandlingCharge)
            Me.columnO_OrderHandlingChargeTax = New Global.System.Data.DataColumn("O_OrderHandlingChargeTax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_OrderHandlingChargeTax)
            Me.columnO_CurrencyRate = New Global.System.Data.DataColumn("O_CurrencyRate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_CurrencyRate)
            Me.columnO_ShippingMethod = New Global.System.Data.DataColumn("O_ShippingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_ShippingMethod)
            Me.columnO_BillingAddress = New Global.System.Data.DataColumn("O_BillingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_BillingAddress)
            Me.columnO_ShippingAddress = New Global.System.Data.DataColumn("O_ShippingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_ShippingAddress)
            Me.columnO_PromotionDiscountTotal = New Global.System.Data.DataColumn("O_PromotionDiscountTotal", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_PromotionDiscountTotal)
            Me.columnO_PromotionDescription = New Global.System.Data.DataColumn("O_PromotionDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_PromotionDescription)
            Me.columnO_SentToQB = New Global.System.Data.DataColumn("O_SentToQB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_SentToQB)
            Me.columnO_Notes = New Global.System.Data.DataColumn("O_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Notes)
            Me.columnO_Data = New Global.System.Data.DataColumn("O_Data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Data)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnO_ID}, true))
            Me.columnO_ID.AutoIncrement = true
            Me.columnO_ID.AutoIncrementSeed = -1
            Me.columnO_ID.AutoIncrementStep = -1
            Me.columnO_ID.AllowDBNull = false
            Me.columnO_ID.ReadOnly = true
            Me.columnO_ID.Unique = true
            Me.columnO_Details.MaxLength = 100000
            Me.columnO_PurchaseOrderNo.MaxLength = 50
            Me.columnO_Status.MaxLength = 100000
            Me.columnO_CouponCode.MaxLength = 25
            Me.columnO_PaymentGateWay.MaxLength = 20
            Me.columnO_ReferenceCode.MaxLength = 100
            Me.columnO_BillingAddress.MaxLength = 255
            Me.columnO_ShippingAddress.MaxLength = 255
            Me.columnO_PromotionDescription.MaxLength = 255
            Me.columnO_Notes.MaxLength = 2147483647
            Me.columnO_Data.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaOrdersRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaOrdersRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaOrders As tblNorleviaOrdersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaOrders = CType(Me.Table,tblNorleviaOrdersDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaPagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaPagesRow)

        Private columnPAGE_ID As Global.System.Data.DataColumn

        Private columnPAGE_Name As Global.System.Data.DataColumn

        Private columnPAGE_ParentID As Global.System.Data.DataColumn

        Private columnPAGE_DateCreated As Global.System.Data.DataColumn

        Private columnPAGE_LastUpdated As Global.System.Data.DataColumn

        Private columnPAGE_Live As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaPages"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPAGE_ID = New Global.System.Data.DataColumn("PAGE_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_ID)
            Me.columnPAGE_Name = New Global.System.Data.DataColumn("PAGE_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_Name)
            Me.columnPAGE_ParentID = New Global.System.Data.DataColumn("PAGE_ParentID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_ParentID)
            Me.columnPAGE_DateCreated = New Global.System.Data.DataColumn("PAGE_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_DateCreated)
            Me.columnPAGE_LastUpdated = New Global.System.Data.DataColumn("PAGE_LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_LastUpdated)
            Me.columnPAGE_Live = New Global.System.Data.DataColumn("PAGE_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_Live)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPAGE_ID}, true))
            Me.columnPAGE_ID.AutoIncrement = true
            Me.columnPAGE_ID.AutoIncrementSeed = -1
            Me.columnPAGE_ID.AutoIncrementStep = -1
            Me.columnPAGE_ID.AllowDBNull = false
            Me.columnPAGE_ID.ReadOnly = true
            Me.columnPAGE_ID.Unique = true
            Me.columnPAGE_Name.AllowDBNull = false
            Me.columnPAGE_Name.MaxLength = 50
            Me.columnPAGE_ParentID.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaPagesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaPagesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaProductOptionGroupLinkDataTable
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaProductOptionGroupLinkRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaProductOptionGroupLinkRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaProductOptionLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductOptionLinkRow)

        Private columnP_OPT_OptionID As Global.System.Data.DataColumn

        Private columnP_OPT_ProductID As Global.System.Data.DataColumn

        Private columnP_OPT_OrderByValue As Global.System.Data.DataColumn

        Private columnP_OPT_PriceChange As Global.System.Data.DataColumn

        Private columnP_OPT_WeightChange As Global.System.Data.DataColumn

        Private columnP_OPT_Selected As Global.System.Data.DataColumn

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
        Private Sub InitClass()
            Me.columnP_OPT_OptionID = New Global.System.Data.DataColumn("P_OPT_OptionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_OptionID)
            Me.columnP_OPT_ProductID = New Global.System.Data.DataColumn("P_OPT_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_ProductID)
            Me.columnP_OPT_OrderByValue = New Global.System.Data.DataColumn("P_OPT_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_OrderByValue)
            Me.columnP_OPT_PriceChange = New Global.System.Data.DataColumn("P_OPT_PriceChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_PriceChange)
            Me.columnP_OPT_WeightChange = New Global.System.Data.DataColumn("P_OPT_WeightChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_WeightChange)
            Me.columnP_OPT_Selected = New Global.System.Data.DataColumn("P_OPT_Selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_Selected)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnP_OPT_OptionID, Me.columnP_OPT_ProductID}, true))
            Me.columnP_OPT_OptionID.AllowDBNull = false
            Me.columnP_OPT_ProductID.AllowDBNull = false
            Me.columnP_OPT_Selected.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaProductOptionLinkRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaProductOptionLinkRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaPromotionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaPromotionsRow)

        Private columnPROM_ID As Global.System.Data.DataColumn

        Private columnPROM_StartDate As Global.System.Data.DataColumn

        Private columnPROM_EndDate As Global.System.Data.DataColumn

        Private columnPROM_Live As Global.System.Data.DataColumn

        Private columnPROM_OrderByValue As Global.System.Data.DataColumn

        Private columnPROM_MaxQuantity As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaPromotions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPROM_ID = New Global.System.Data.DataColumn("PROM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_ID)
            Me.columnPROM_StartDate = New Global.System.Data.DataColumn("PROM_StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_StartDate)
            Me.columnPROM_EndDate = New Global.System.Data.DataColumn("PROM_EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_EndDate)
            Me.columnPROM_Live = New Global.System.Data.DataColumn("PROM_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_Live)
            Me.columnPROM_OrderByValue = New Global.System.Data.DataColumn("PROM_OrderByValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_OrderByValue)
            Me.columnPROM_MaxQuantity = New Global.System.Data.DataColumn("PROM_MaxQuantity", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_MaxQuantity)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPROM_ID}, true))
            Me.columnPROM_ID.AutoIncrement = true
            Me.columnPROM_ID.AutoIncrementSeed = -1
            Me.columnPROM_ID.AutoIncrementStep = -1
            Me.columnPROM_ID.AllowDBNull = false
            Me.columnPROM_ID.ReadOnly = true
            Me.columnPROM_ID.Unique = true
            Me.columnPROM_StartDate.AllowDBNull = false
            Me.columnPROM_EndDate.AllowDBNull = false
            Me.columnPROM_Live.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaPromotionsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaPromotionsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaPromotionStringsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaPromotionStringsRow)

        Private columnPS_ID As Global.System.Data.DataColumn

        Private columnPS_LanguageStringName As Global.System.Data.DataColumn

        Private columnPS_PartNo As Global.System.Data.DataColumn

        Private columnPS_Type As Global.System.Data.DataColumn

        Private columnPS_Item As Global.System.Data.DataColumn

        Private columnPS_Order As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaPromotionStrings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPS_ID = New Global.System.Data.DataColumn("PS_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_ID)
            Me.columnPS_LanguageStringName = New Global.System.Data.DataColumn("PS_LanguageStringName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_LanguageStringName)
            Me.columnPS_PartNo = New Global.System.Data.DataColumn("PS_PartNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_PartNo)
            Me.columnPS_Type = New Global.System.Data.DataColumn("PS_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Type)
            Me.columnPS_Item = New Global.System.Data.DataColumn("PS_Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Item)
            Me.columnPS_Order = New Global.System.Data.DataColumn("PS_Order", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Order)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPS_ID}, true))
            Me.columnPS_ID.AllowDBNull = false
            Me.columnPS_ID.Unique = true
            Me.columnPS_LanguageStringName.MaxLength = 255
            Me.columnPS_PartNo.MaxLength = 1
            Me.columnPS_Type.MaxLength = 1
            Me.columnPS_Item.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaPromotionStringsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaPromotionStringsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaQuantityDiscountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaQuantityDiscountsRow)

        Private columnQD_VersionID As Global.System.Data.DataColumn

        Private columnQD_Quantity As Global.System.Data.DataColumn

        Private columnQD_Price As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaQuantityDiscounts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnQD_VersionID = New Global.System.Data.DataColumn("QD_VersionID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQD_VersionID)
            Me.columnQD_Quantity = New Global.System.Data.DataColumn("QD_Quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQD_Quantity)
            Me.columnQD_Price = New Global.System.Data.DataColumn("QD_Price", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQD_Price)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnQD_VersionID, Me.columnQD_Quantity}, true))
            Me.columnQD_VersionID.AllowDBNull = false
            Me.columnQD_Quantity.AllowDBNull = false
            Me.columnQD_Price.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaQuantityDiscountsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaQuantityDiscountsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaRelatedProductsDataTable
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
        Private Sub InitClass()
            Me.columnRP_ParentID = New Global.System.Data.DataColumn("RP_ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRP_ParentID)
            Me.columnRP_ChildID = New Global.System.Data.DataColumn("RP_ChildID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRP_ChildID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRP_ParentID, Me.columnRP_ChildID}, true))
            Me.columnRP_ParentID.AllowDBNull = false
            Me.columnRP_ChildID.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaRelatedProductsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaRelatedProductsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaReviewsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaReviewsRow)

        Private columnREV_ID As Global.System.Data.DataColumn

        Private columnREV_ProductID As Global.System.Data.DataColumn

        Private columnREV_LanguageID As Global.System.Data.DataColumn

        Private columnREV_CustomerID As Global.System.Data.DataColumn

        Private columnREV_Title As Global.System.Data.DataColumn

        Private columnREV_Text As Global.System.Data.DataColumn

        Private columnREV_Rating As Global.System.Data.DataColumn

        Private columnREV_Name As Global.System.Data.DataColumn

        Private columnREV_Email As Global.System.Data.DataColumn

        Private columnREV_Location As Global.System.Data.DataColumn

        Private columnREV_DateCreated As Global.System.Data.DataColumn

        Private columnREV_DateLastUpdated As Global.System.Data.DataColumn

        Private columnREV_Live As Global.System.Data.DataColumn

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
        Private Sub InitClass()
            Me.columnREV_ID = New Global.System.Data.DataColumn("REV_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_ID)
            Me.columnREV_ProductID = New Global.System.Data.DataColumn("REV_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_ProductID)
            Me.columnREV_LanguageID = New Global.System.Data.DataColumn("REV_LanguageID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_LanguageID)
            Me.columnREV_CustomerID = New Global.System.Data.DataColumn("REV_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_CustomerID)
            Me.columnREV_Title = New Global.System.Data.DataColumn("REV_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_Title)
            Me.columnREV_Text = New Global.System.Data.DataColumn("REV_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_Text)
            Me.columnREV_Rating = New Global.System.Data.DataColumn("REV_Rating", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_Rating)
            Me.columnREV_Name = New Global.System.Data.DataColumn("REV_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_Name)
            Me.columnREV_Email = New Global.System.Data.DataColumn("REV_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_Email)
            Me.columnREV_Location = New Global.System.Data.DataColumn("REV_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_Location)
            Me.columnREV_DateCreated = New Global.System.Data.DataColumn("REV_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_DateCreated)
            Me.columnREV_DateLastUpdated = New Global.System.Data.DataColumn("REV_DateLastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_DateLastUpdated)
            Me.columnREV_Live = New Global.System.Data.DataColumn("REV_Live", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV_Live)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnREV_ID}, true))
            Me.columnREV_ID.AutoIncrement = True
            Me.columnREV_ID.AutoIncrementSeed = -1
            Me.columnREV_ID.AutoIncrementStep = -1
            Me.columnREV_ID.AllowDBNull = False
            Me.columnREV_ID.ReadOnly = True
            Me.columnREV_ID.Unique = True
            Me.columnREV_Title.MaxLength = 60
            Me.columnREV_Text.MaxLength = 4000
            Me.columnREV_Name.MaxLength = 30
            Me.columnREV_Email.MaxLength = 75
            Me.columnREV_Location.MaxLength = 30
            Me.columnREV_Live.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaReviewsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaReviewsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaSavedBasketsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSavedBasketsRow)

        Private columnSBSKT_ID As Global.System.Data.DataColumn

        Private columnSBSKT_UserID As Global.System.Data.DataColumn

        Private columnSBSKT_Name As Global.System.Data.DataColumn

        Private columnSBSKT_DateTimeAdded As Global.System.Data.DataColumn

        Private columnSBSKT_LastUpdated As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaSavedBaskets"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSBSKT_ID = New Global.System.Data.DataColumn("SBSKT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSBSKT_ID)
            Me.columnSBSKT_UserID = New Global.System.Data.DataColumn("SBSKT_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSBSKT_UserID)
            Me.columnSBSKT_Name = New Global.System.Data.DataColumn("SBSKT_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSBSKT_Name)
            Me.columnSBSKT_DateTimeAdded = New Global.System.Data.DataColumn("SBSKT_DateTimeAdded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSBSKT_DateTimeAdded)
            Me.columnSBSKT_LastUpdated = New Global.System.Data.DataColumn("SBSKT_LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSBSKT_LastUpdated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSBSKT_ID}, true))
            Me.columnSBSKT_ID.AutoIncrement = true
            Me.columnSBSKT_ID.AutoIncrementSeed = -1
            Me.columnSBSKT_ID.AutoIncrementStep = -1
            Me.columnSBSKT_ID.AllowDBNull = false
            Me.columnSBSKT_ID.ReadOnly = true
            Me.columnSBSKT_ID.Unique = true
            Me.columnSBSKT_UserID.AllowDBNull = false
            Me.columnSBSKT_Name.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaSavedBasketsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaSavedBasketsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaStatisticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaStatisticsRow)

        Private columnST_ID As Global.System.Data.DataColumn

        Private columnST_Type As Global.System.Data.DataColumn

        Private columnST_ItemParentID As Global.System.Data.DataColumn

        Private columnST_ItemID As Global.System.Data.DataColumn

        Private columnST_Date As Global.System.Data.DataColumn

        Private columnST_IP As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaStatistics"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnST_ID = New Global.System.Data.DataColumn("ST_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_ID)
            Me.columnST_Type = New Global.System.Data.DataColumn("ST_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_Type)
            Me.columnST_ItemParentID = New Global.System.Data.DataColumn("ST_ItemParentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_ItemParentID)
            Me.columnST_ItemID = New Global.System.Data.DataColumn("ST_ItemID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_ItemID)
            Me.columnST_Date = New Global.System.Data.DataColumn("ST_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_Date)
            Me.columnST_IP = New Global.System.Data.DataColumn("ST_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_IP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnST_ID}, true))
            Me.columnST_ID.AutoIncrement = true
            Me.columnST_ID.AutoIncrementSeed = -1
            Me.columnST_ID.AutoIncrementStep = -1
            Me.columnST_ID.AllowDBNull = false
            Me.columnST_ID.ReadOnly = true
            Me.columnST_ID.Unique = true
            Me.columnST_Type.MaxLength = 1
            Me.columnST_IP.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaStatisticsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaStatisticsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaSuppliersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSuppliersRow)

        Private columnSUP_ID As Global.System.Data.DataColumn

        Private columnSUP_Name As Global.System.Data.DataColumn

        Private columnSUP_Live As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaSuppliers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaSuppliersRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaVersionOptionLinkDataTable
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
        Private Sub InitClass()
            Me.columnV_OPT_VersionID = New Global.System.Data.DataColumn("V_OPT_VersionID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_OPT_VersionID)
            Me.columnV_OPT_OptionID = New Global.System.Data.DataColumn("V_OPT_OptionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_OPT_OptionID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnV_OPT_VersionID, Me.columnV_OPT_OptionID}, true))
            Me.columnV_OPT_VersionID.AllowDBNull = false
            Me.columnV_OPT_OptionID.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaVersionOptionLinkRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaVersionOptionLinkRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaWishListsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaWishListsRow)

        Private columnWL_ID As Global.System.Data.DataColumn

        Private columnWL_UserID As Global.System.Data.DataColumn

        Private columnWL_Name As Global.System.Data.DataColumn

        Private columnWL_PublicPassword As Global.System.Data.DataColumn

        Private columnWL_Message As Global.System.Data.DataColumn

        Private columnWL_DateTimeAdded As Global.System.Data.DataColumn

        Private columnWL_LastUpdated As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaWishLists"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWL_ID = New Global.System.Data.DataColumn("WL_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWL_ID)
            Me.columnWL_UserID = New Global.System.Data.DataColumn("WL_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWL_UserID)
            Me.columnWL_Name = New Global.System.Data.DataColumn("WL_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWL_Name)
            Me.columnWL_PublicPassword = New Global.System.Data.DataColumn("WL_PublicPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWL_PublicPassword)
            Me.columnWL_Message = New Global.System.Data.DataColumn("WL_Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWL_Message)
            Me.columnWL_DateTimeAdded = New Global.System.Data.DataColumn("WL_DateTimeAdded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWL_DateTimeAdded)
            Me.columnWL_LastUpdated = New Global.System.Data.DataColumn("WL_LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWL_LastUpdated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWL_ID}, true))
            Me.columnWL_ID.AutoIncrement = true
            Me.columnWL_ID.AutoIncrementSeed = -1
            Me.columnWL_ID.AutoIncrementStep = -1
            Me.columnWL_ID.AllowDBNull = false
            Me.columnWL_ID.ReadOnly = true
            Me.columnWL_ID.Unique = true
            Me.columnWL_Name.MaxLength = 255
            Me.columnWL_PublicPassword.MaxLength = 10
            Me.columnWL_Message.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaWishListsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaWishListsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaLanguageElementsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLanguageElementsRow)

        Private columnLE_LanguageID As Global.System.Data.DataColumn

        Private columnLE_TypeID As Global.System.Data.DataColumn

        Private columnLE_FieldID As Global.System.Data.DataColumn

        Private columnLE_ParentID As Global.System.Data.DataColumn

        Private columnLE_Value As Global.System.Data.DataColumn

        Private columnLE_ID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaLanguageElements"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaLanguageElementsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaLanguageElementsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaLanguageStringsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLanguageStringsRow)

        Private columnLS_FrontBack As Global.System.Data.DataColumn

        Private columnLS_Name As Global.System.Data.DataColumn

        Private columnLS_Value As Global.System.Data.DataColumn

        Private columnLS_Description As Global.System.Data.DataColumn

        Private columnLS_VersionAdded As Global.System.Data.DataColumn

        Private columnLS_DefaultValue As Global.System.Data.DataColumn

        Private columnLS_VirtualPath As Global.System.Data.DataColumn

        Private columnLS_ClassName As Global.System.Data.DataColumn

        Private columnLS_LangID As Global.System.Data.DataColumn

        Private columnLS_ID As Global.System.Data.DataColumn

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
        Private Sub InitClass()
            Me.columnLS_FrontBack = New Global.System.Data.DataColumn("LS_FrontBack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_FrontBack)
            Me.columnLS_Name = New Global.System.Data.DataColumn("LS_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_Name)
            Me.columnLS_Value = New Global.System.Data.DataColumn("LS_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_Value)
            Me.columnLS_Description = New Global.System.Data.DataColumn("LS_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_Description)
            Me.columnLS_VersionAdded = New Global.System.Data.DataColumn("LS_VersionAdded", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_VersionAdded)
            Me.columnLS_DefaultValue = New Global.System.Data.DataColumn("LS_DefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_DefaultValue)
            Me.columnLS_VirtualPath = New Global.System.Data.DataColumn("LS_VirtualPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_VirtualPath)
            Me.columnLS_ClassName = New Global.System.Data.DataColumn("LS_ClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_ClassName)
            Me.columnLS_LangID = New Global.System.Data.DataColumn("LS_LangID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_LangID)
            Me.columnLS_ID = New Global.System.Data.DataColumn("LS_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLS_FrontBack, Me.columnLS_Name, Me.columnLS_LangID}, true))
            Me.columnLS_FrontBack.AllowDBNull = false
            Me.columnLS_FrontBack.MaxLength = 1
            Me.columnLS_Name.AllowDBNull = false
            Me.columnLS_Name.MaxLength = 255
            Me.columnLS_Value.MaxLength = 16000
            Me.columnLS_Description.MaxLength = 255
            Me.columnLS_DefaultValue.MaxLength = 4000
            Me.columnLS_VirtualPath.MaxLength = 50
            Me.columnLS_ClassName.MaxLength = 50
            Me.columnLS_LangID.AllowDBNull = false
            Me.columnLS_ID.AutoIncrement = true
            Me.columnLS_ID.AutoIncrementSeed = -1
            Me.columnLS_ID.AutoIncrementStep = -1
            Me.columnLS_ID.AllowDBNull = false
            Me.columnLS_ID.ReadOnly = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaLanguageStringsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaLanguageStringsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaSessionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSessionsRow)

        Private columnSESS_ID As Global.System.Data.DataColumn

        Private columnSESS_Code As Global.System.Data.DataColumn

        Private columnSESS_IP As Global.System.Data.DataColumn

        Private columnSESS_DateCreated As Global.System.Data.DataColumn

        Private columnSESS_DateLastUpdated As Global.System.Data.DataColumn

        Private columnSESS_Expiry As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaSessions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSESS_ID = New Global.System.Data.DataColumn("SESS_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSESS_ID)
            Me.columnSESS_Code = New Global.System.Data.DataColumn("SESS_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSESS_Code)
            Me.columnSESS_IP = New Global.System.Data.DataColumn("SESS_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSESS_IP)
            Me.columnSESS_DateCreated = New Global.System.Data.DataColumn("SESS_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSESS_DateCreated)
            Me.columnSESS_DateLastUpdated = New Global.System.Data.DataColumn("SESS_DateLastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSESS_DateLastUpdated)
            Me.columnSESS_Expiry = New Global.System.Data.DataColumn("SESS_Expiry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSESS_Expiry)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSESS_ID}, true))
            Me.columnSESS_ID.AutoIncrement = true
            Me.columnSESS_ID.AutoIncrementSeed = -1
            Me.columnSESS_ID.AutoIncrementStep = -1
            Me.columnSESS_ID.AllowDBNull = false
            Me.columnSESS_ID.ReadOnly = true
            Me.columnSESS_ID.Unique = true
            Me.columnSESS_Code.AllowDBNull = false
            Me.columnSESS_Code.MaxLength = 20
            Me.columnSESS_IP.AllowDBNull = false
            Me.columnSESS_IP.MaxLength = 16
            Me.columnSESS_DateCreated.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaSessionsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaSessionsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaConfigRow)

        Private columnCFG_Name As Global.System.Data.DataColumn

        Private columnFendeViaName_DEPRECATED As Global.System.Data.DataColumn

        Private columnCFG_Value As Global.System.Data.DataColumn

        Private columnCFG_DataType As Global.System.Data.DataColumn

        Private columnCFG_DisplayType As Global.System.Data.DataColumn

        Private columnCFG_DisplayInfo As Global.System.Data.DataColumn

        Private columnCFG_Description As Global.System.Data.DataColumn

        Private columnCFG_VersionAdded As Global.System.Data.DataColumn

        Private columnCFG_DefaultValue As Global.System.Data.DataColumn

        Private columnCFG_Important As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaConfig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFG_Name = New Global.System.Data.DataColumn("CFG_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_Name)
            Me.columnFendeViaName_DEPRECATED = New Global.System.Data.DataColumn("FendeViaName_DEPRECATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFendeViaName_DEPRECATED)
            Me.columnCFG_Value = New Global.System.Data.DataColumn("CFG_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_Value)
            Me.columnCFG_DataType = New Global.System.Data.DataColumn("CFG_DataType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_DataType)
            Me.columnCFG_DisplayType = New Global.System.Data.DataColumn("CFG_DisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_DisplayType)
            Me.columnCFG_DisplayInfo = New Global.System.Data.DataColumn("CFG_DisplayInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_DisplayInfo)
            Me.columnCFG_Description = New Global.System.Data.DataColumn("CFG_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_Description)
            Me.columnCFG_VersionAdded = New Global.System.Data.DataColumn("CFG_VersionAdded", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_VersionAdded)
            Me.columnCFG_DefaultValue = New Global.System.Data.DataColumn("CFG_DefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_DefaultValue)
            Me.columnCFG_Important = New Global.System.Data.DataColumn("CFG_Important", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_Important)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCFG_Name}, true))
            Me.columnCFG_Name.AllowDBNull = false
            Me.columnCFG_Name.Unique = true
            Me.columnCFG_Name.MaxLength = 100
            Me.columnFendeViaName_DEPRECATED.MaxLength = 50
            Me.columnCFG_Value.MaxLength = 255
            Me.columnCFG_DataType.AllowDBNull = false
            Me.columnCFG_DataType.MaxLength = 1
            Me.columnCFG_DisplayType.MaxLength = 1
            Me.columnCFG_DisplayInfo.MaxLength = 255
            Me.columnCFG_Description.MaxLength = 255
            Me.columnCFG_DefaultValue.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaConfigRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaConfigRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaConfig As tblNorleviaConfigDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaConfig = CType(Me.Table,tblNorleviaConfigDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaLoginsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLoginsRow)

        Private columnLOGIN_ID As Global.System.Data.DataColumn

        Private columnLOGIN_Username As Global.System.Data.DataColumn

        Private columnLOGIN_Password As Global.System.Data.DataColumn

        Private columnLOGIN_Live As Global.System.Data.DataColumn

        Private columnLOGIN_Orders As Global.System.Data.DataColumn

        Private columnLOGIN_Products As Global.System.Data.DataColumn

        Private columnLOGIN_Config As Global.System.Data.DataColumn

        Private columnLOGIN_Protected As Global.System.Data.DataColumn

        Private columnLOGIN_LanguageID As Global.System.Data.DataColumn

        Private columnLOGIN_EmailAddress As Global.System.Data.DataColumn

        Private columnLOGIN_Tickets As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaLogins"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaLoginsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaLoginsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaLogins As tblNorleviaLoginsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaLogins = CType(Me.Table,tblNorleviaLoginsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaUsersRow)

        Private columnU_ID As Global.System.Data.DataColumn

        Private columnU_EmailAddress As Global.System.Data.DataColumn

        Private columnU_Telephone As Global.System.Data.DataColumn

        Private columnU_Password As Global.System.Data.DataColumn

        Private columnU_TempPassword As Global.System.Data.DataColumn

        Private columnU_TempPasswordExpiry As Global.System.Data.DataColumn

        Private columnU_CustomerDiscount As Global.System.Data.DataColumn

        Private columnU_DefBillingAddressID As Global.System.Data.DataColumn

        Private columnU_DefShippingAddressID As Global.System.Data.DataColumn

        Private columnU_AccountHolderName As Global.System.Data.DataColumn

        Private columnU_CardholderEUVATNum As Global.System.Data.DataColumn

        Private columnU_Card_Number As Global.System.Data.DataColumn

        Private columnU_Card_Type As Global.System.Data.DataColumn

        Private columnU_Card_StartDate As Global.System.Data.DataColumn

        Private columnU_Card_Expiry As Global.System.Data.DataColumn

        Private columnU_Card_IssueNumber As Global.System.Data.DataColumn

        Private columnU_Card_SecurityNumber As Global.System.Data.DataColumn

        Private columnU_AffiliateID As Global.System.Data.DataColumn

        Private columnU_Approved As Global.System.Data.DataColumn

        Private columnU_CustomerGroupiD As Global.System.Data.DataColumn

        Private columnU_IsAffiliate As Global.System.Data.DataColumn

        Private columnU_AffiliateCommission As Global.System.Data.DataColumn

        Private columnU_LanguageID As Global.System.Data.DataColumn

        Private columnU_ML_SignupDateTime As Global.System.Data.DataColumn

        Private columnU_ML_SignupIP As Global.System.Data.DataColumn

        Private columnU_ML_ConfirmationDateTime As Global.System.Data.DataColumn

        Private columnU_ML_ConfirmationIP As Global.System.Data.DataColumn

        Private columnU_ML_RandomKey As Global.System.Data.DataColumn

        Private columnU_ML_Format As Global.System.Data.DataColumn

        Private columnU_ML_SendMail As Global.System.Data.DataColumn

        Private columnU_QBListID As Global.System.Data.DataColumn

        Private columnU_SupportEndDate As Global.System.Data.DataColumn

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
        Private Sub InitClass()
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnU_EmailAddress = New Global.System.Data.DataColumn("U_EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_EmailAddress)
            Me.columnU_Telephone = New Global.System.Data.DataColumn("U_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Telephone)
            Me.columnU_Password = New Global.System.Data.DataColumn("U_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Password)
            Me.columnU_TempPassword = New Global.System.Data.DataColumn("U_TempPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_TempPassword)
            Me.columnU_TempPasswordExpiry = New Global.System.Data.DataColumn("U_TempPasswordExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_TempPasswordExpiry)
            Me.columnU_CustomerDiscount = New Global.System.Data.DataColumn("U_CustomerDiscount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_CustomerDiscount)
            Me.columnU_DefBillingAddressID = New Global.System.Data.DataColumn("U_DefBillingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_DefBillingAddressID)
            Me.columnU_DefShippingAddressID = New Global.System.Data.DataColumn("U_DefShippingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_DefShippingAddressID)
            Me.columnU_AccountHolderName = New Global.System.Data.DataColumn("U_AccountHolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_AccountHolderName)
            Me.columnU_CardholderEUVATNum = New Global.System.Data.DataColumn("U_CardholderEUVATNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_CardholderEUVATNum)
            Me.columnU_Card_Number = New Global.System.Data.DataColumn("U_Card_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_Number)
            Me.columnU_Card_Type = New Global.System.Data.DataColumn("U_Card_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_Type)
            Me.columnU_Card_StartDate = New Global.System.Data.DataColumn("U_Card_StartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_StartDate)
            Me.columnU_Card_Expiry = New Global.System.Data.DataColumn("U_Card_Expiry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_Expiry)
            Me.columnU_Card_IssueNumber = New Global.System.Data.DataColumn("U_Card_IssueNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_IssueNumber)
            Me.columnU_Card_SecurityNumber = New Global.System.Data.DataColumn("U_Card_SecurityNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_SecurityNumber)
            Me.columnU_AffiliateID = New Global.System.Data.DataColumn("U_AffiliateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_AffiliateID)
            Me.columnU_Approved = New Global.System.Data.DataColumn("U_Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Approved)
            Me.columnU_CustomerGroupiD = New Global.System.Data.DataColumn("U_CustomerGroupiD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_CustomerGroupiD)
            Me.columnU_IsAffiliate = New Global.System.Data.DataColumn("U_IsAffiliate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_IsAffiliate)
            Me.columnU_AffiliateCommission = New Global.System.Data.DataColumn("U_AffiliateCommission", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_AffiliateCommission)
            Me.columnU_LanguageID = New Global.System.Data.DataColumn("U_LanguageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_LanguageID)
            Me.columnU_ML_SignupDateTime = New Global.System.Data.DataColumn("U_ML_SignupDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_SignupDateTime)
            Me.columnU_ML_SignupIP = New Global.System.Data.DataColumn("U_ML_SignupIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_SignupIP)
            Me.columnU_ML_ConfirmationDateTime = New Global.System.Data.DataColumn("U_ML_ConfirmationDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_ConfirmationDateTime)
            Me.columnU_ML_ConfirmationIP = New Global.System.Data.DataColumn("U_ML_ConfirmationIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_ConfirmationIP)
            Me.columnU_ML_RandomKey = New Global.System.Data.DataColumn("U_ML_RandomKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_RandomKey)
            Me.columnU_ML_Format = New Global.System.Data.DataColumn("U_ML_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_Format)
            Me.columnU_ML_SendMail = New Global.System.Data.DataColumn("U_ML_SendMail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_SendMail)
            Me.columnU_QBListID = New Global.System.Data.DataColumn("U_QBListID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_QBListID)
            Me.columnU_SupportEndDate = New Global.System.Data.DataColumn("U_SupportEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_SupportEndDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnU_ID}, true))
            Me.columnU_ID.AutoIncrement = true
            Me.columnU_ID.AutoIncrementSeed = -1
            Me.columnU_ID.AutoIncrementStep = -1
            Me.columnU_ID.AllowDBNull = false
            Me.columnU_ID.ReadOnly = true
            Me.columnU_ID.Unique = true
            Me.columnU_EmailAddress.MaxLength = 100
            Me.columnU_Telephone.MaxLength = 50
            Me.columnU_Password.MaxLength = 64
            Me.columnU_TempPassword.MaxLength = 64
            Me.columnU_AccountHolderName.MaxLength = 50
            Me.columnU_CardholderEUVATNum.MaxLength = 15
            Me.columnU_Card_Number.MaxLength = 20
            Me.columnU_Card_Type.MaxLength = 30
            Me.columnU_Card_StartDate.MaxLength = 10
            Me.columnU_Card_Expiry.MaxLength = 10
            Me.columnU_Card_IssueNumber.MaxLength = 10
            Me.columnU_Card_SecurityNumber.MaxLength = 5
            Me.columnU_ML_SignupIP.MaxLength = 20
            Me.columnU_ML_ConfirmationIP.MaxLength = 20
            Me.columnU_ML_RandomKey.MaxLength = 20
            Me.columnU_ML_Format.MaxLength = 1
            Me.columnU_QBListID.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaUsersRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaUsersRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaUsers As tblNorleviaUsersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaUsers = CType(Me.Table,tblNorleviaUsersDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaCreditCardsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCreditCardsRow)

        Private columnCR_ID As Global.System.Data.DataColumn

        Private columnCR_Name As Global.System.Data.DataColumn

        Private columnCR_Accepted As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCreditCards"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCR_ID = New Global.System.Data.DataColumn("CR_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCR_ID)
            Me.columnCR_Name = New Global.System.Data.DataColumn("CR_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCR_Name)
            Me.columnCR_Accepted = New Global.System.Data.DataColumn("CR_Accepted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCR_Accepted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCR_ID}, true))
            Me.columnCR_ID.AllowDBNull = false
            Me.columnCR_ID.ReadOnly = true
            Me.columnCR_ID.Unique = true
            Me.columnCR_Name.MaxLength = 20
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCreditCardsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCreditCardsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaCurrenciesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCurrenciesRow)

        Private columnCUR_ID As Global.System.Data.DataColumn

        Private columnCUR_Symbol As Global.System.Data.DataColumn

        Private columnCUR_ISOCode As Global.System.Data.DataColumn

        Private columnCUR_ISOCodeNumeric As Global.System.Data.DataColumn

        Private columnCUR_ExchangeRate As Global.System.Data.DataColumn

        Private columnCUR_HasDecimals As Global.System.Data.DataColumn

        Private columnCUR_Live As Global.System.Data.DataColumn

        Private columnCUR_Format As Global.System.Data.DataColumn

        Private columnCUR_IsoFormat As Global.System.Data.DataColumn

        Private columnCUR_DecimalPoint As Global.System.Data.DataColumn

        Private columnCUR_RoundNumbers As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCurrencies"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCUR_ID = New Global.System.Data.DataColumn("CUR_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_ID)
            Me.columnCUR_Symbol = New Global.System.Data.DataColumn("CUR_Symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_Symbol)
            Me.columnCUR_ISOCode = New Global.System.Data.DataColumn("CUR_ISOCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_ISOCode)
            Me.columnCUR_ISOCodeNumeric = New Global.System.Data.DataColumn("CUR_ISOCodeNumeric", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_ISOCodeNumeric)
            Me.columnCUR_ExchangeRate = New Global.System.Data.DataColumn("CUR_ExchangeRate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_ExchangeRate)
            Me.columnCUR_HasDecimals = New Global.System.Data.DataColumn("CUR_HasDecimals", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_HasDecimals)
            Me.columnCUR_Live = New Global.System.Data.DataColumn("CUR_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_Live)
            Me.columnCUR_Format = New Global.System.Data.DataColumn("CUR_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_Format)
            Me.columnCUR_IsoFormat = New Global.System.Data.DataColumn("CUR_IsoFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_IsoFormat)
            Me.columnCUR_DecimalPoint = New Global.System.Data.DataColumn("CUR_DecimalPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_DecimalPoint)
            Me.columnCUR_RoundNumbers = New Global.System.Data.DataColumn("CUR_RoundNumbers", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_RoundNumbers)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCUR_ID}, true))
            Me.columnCUR_ID.AllowDBNull = false
            Me.columnCUR_ID.ReadOnly = true
            Me.columnCUR_ID.Unique = true
            Me.columnCUR_Symbol.AllowDBNull = false
            Me.columnCUR_Symbol.MaxLength = 5
            Me.columnCUR_ISOCode.AllowDBNull = false
            Me.columnCUR_ISOCode.MaxLength = 3
            Me.columnCUR_HasDecimals.AllowDBNull = false
            Me.columnCUR_Live.AllowDBNull = false
            Me.columnCUR_Format.AllowDBNull = false
            Me.columnCUR_Format.MaxLength = 20
            Me.columnCUR_IsoFormat.AllowDBNull = false
            Me.columnCUR_IsoFormat.MaxLength = 20
            Me.columnCUR_DecimalPoint.MaxLength = 1
            Me.columnCUR_RoundNumbers.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCurrenciesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCurrenciesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaCategoriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCategoriesRow)

        Private columnCAT_ID As Global.System.Data.DataColumn

        Private columnCAT_Live As Global.System.Data.DataColumn

        Private columnCAT_ProductDisplayType As Global.System.Data.DataColumn

        Private columnCAT_SubCatDisplayType As Global.System.Data.DataColumn

        Private columnCAT_OrderProductsBy As Global.System.Data.DataColumn

        Private columnCAT_ProductsSortDirection As Global.System.Data.DataColumn

        Private columnCAT_CustomerGroupID As Global.System.Data.DataColumn

        Private columnCAT_OrderCategoriesBy As Global.System.Data.DataColumn

        Private columnCAT_CategoriesSortDirection As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCategories"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCAT_ID = New Global.System.Data.DataColumn("CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_ID)
            Me.columnCAT_Live = New Global.System.Data.DataColumn("CAT_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_Live)
            Me.columnCAT_ProductDisplayType = New Global.System.Data.DataColumn("CAT_ProductDisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_ProductDisplayType)
            Me.columnCAT_SubCatDisplayType = New Global.System.Data.DataColumn("CAT_SubCatDisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_SubCatDisplayType)
            Me.columnCAT_OrderProductsBy = New Global.System.Data.DataColumn("CAT_OrderProductsBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_OrderProductsBy)
            Me.columnCAT_ProductsSortDirection = New Global.System.Data.DataColumn("CAT_ProductsSortDirection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_ProductsSortDirection)
            Me.columnCAT_CustomerGroupID = New Global.System.Data.DataColumn("CAT_CustomerGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_CustomerGroupID)
            Me.columnCAT_OrderCategoriesBy = New Global.System.Data.DataColumn("CAT_OrderCategoriesBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_OrderCategoriesBy)
            Me.columnCAT_CategoriesSortDirection = New Global.System.Data.DataColumn("CAT_CategoriesSortDirection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_CategoriesSortDirection)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCAT_ID}, true))
            Me.columnCAT_ID.AutoIncrement = true
            Me.columnCAT_ID.AutoIncrementSeed = -1
            Me.columnCAT_ID.AutoIncrementStep = -1
            Me.columnCAT_ID.AllowDBNull = false
            Me.columnCAT_ID.ReadOnly = true
            Me.columnCAT_ID.Unique = true
            Me.columnCAT_Live.AllowDBNull = false
            Me.columnCAT_ProductDisplayType.MaxLength = 1
            Me.columnCAT_SubCatDisplayType.MaxLength = 1
            Me.columnCAT_OrderProductsBy.MaxLength = 50
            Me.columnCAT_ProductsSortDirection.MaxLength = 1
            Me.columnCAT_OrderCategoriesBy.MaxLength = 50
            Me.columnCAT_CategoriesSortDirection.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCategoriesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCategoriesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaAttributesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAttributesRow)

        Private columnATTRIB_ID As Global.System.Data.DataColumn

        Private columnATTRIB_Type As Global.System.Data.DataColumn

        Private columnATTRIB_Live As Global.System.Data.DataColumn

        Private columnATTRIB_FastEntry As Global.System.Data.DataColumn

        Private columnATTRIB_ShowFrontend As Global.System.Data.DataColumn

        Private columnATTRIB_ShowSearch As Global.System.Data.DataColumn

        Private columnATTRIB_OrderByValue As Global.System.Data.DataColumn

        Private columnATTRIB_Compare As Global.System.Data.DataColumn

        Private columnATTRIB_Special As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaAttributes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnATTRIB_ID = New Global.System.Data.DataColumn("ATTRIB_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ID)
            Me.columnATTRIB_Type = New Global.System.Data.DataColumn("ATTRIB_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Type)
            Me.columnATTRIB_Live = New Global.System.Data.DataColumn("ATTRIB_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Live)
            Me.columnATTRIB_FastEntry = New Global.System.Data.DataColumn("ATTRIB_FastEntry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_FastEntry)
            Me.columnATTRIB_ShowFrontend = New Global.System.Data.DataColumn("ATTRIB_ShowFrontend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ShowFrontend)
            Me.columnATTRIB_ShowSearch = New Global.System.Data.DataColumn("ATTRIB_ShowSearch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ShowSearch)
            Me.columnATTRIB_OrderByValue = New Global.System.Data.DataColumn("ATTRIB_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_OrderByValue)
            Me.columnATTRIB_Compare = New Global.System.Data.DataColumn("ATTRIB_Compare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Compare)
            Me.columnATTRIB_Special = New Global.System.Data.DataColumn("ATTRIB_Special", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Special)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnATTRIB_ID}, true))
            Me.columnATTRIB_ID.AllowDBNull = false
            Me.columnATTRIB_ID.ReadOnly = true
            Me.columnATTRIB_ID.Unique = true
            Me.columnATTRIB_Type.MaxLength = 1
            Me.columnATTRIB_Live.AllowDBNull = false
            Me.columnATTRIB_FastEntry.AllowDBNull = false
            Me.columnATTRIB_ShowFrontend.AllowDBNull = false
            Me.columnATTRIB_ShowSearch.AllowDBNull = false
            Me.columnATTRIB_Compare.MaxLength = 1
            Me.columnATTRIB_Special.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaAttributesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaAttributesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaCategoryHierarchyDataTable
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

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCategoryHierarchyRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaCategoryHierarchy As tblNorleviaCategoryHierarchyDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCategoryHierarchy = CType(Me.Table,tblNorleviaCategoryHierarchyDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaProductCategoryLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductCategoryLinkRow)

        Private columnPCAT_ProductID As Global.System.Data.DataColumn

        Private columnPCAT_CategoryID As Global.System.Data.DataColumn

        Private columnPCAT_OrderNo As Global.System.Data.DataColumn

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
        Public ReadOnly Property PCAT_CategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCAT_CategoryID
            End Get
        End Property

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaProductCategoryLinkRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaProductCategoryLinkRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaProductCategoryLink As tblNorleviaProductCategoryLinkDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaProductCategoryLink = CType(Me.Table,tblNorleviaProductCategoryLinkDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaCustomerGroupPricesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCustomerGroupPricesRow)

        Private columnCGP_ID As Global.System.Data.DataColumn

        Private columnCGP_CustomerGroupID As Global.System.Data.DataColumn

        Private columnCGP_VersionID As Global.System.Data.DataColumn

        Private columnCGP_Price As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCustomerGroupPrices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CGP_VersionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGP_VersionID
            End Get
        End Property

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCustomerGroupPricesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCustomerGroupPricesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaCustomerGroupPrices As tblNorleviaCustomerGroupPricesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCustomerGroupPrices = CType(Me.Table,tblNorleviaCustomerGroupPricesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaVersionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaVersionsRow)

        Private columnV_ID As Global.System.Data.DataColumn

        Private columnV_CodeNumber As Global.System.Data.DataColumn

        Private columnV_ProductID As Global.System.Data.DataColumn

        Private columnV_Price As Global.System.Data.DataColumn

        Private columnV_Tax As Global.System.Data.DataColumn

        Private columnV_Weight As Global.System.Data.DataColumn

        Private columnV_DeliveryTime As Global.System.Data.DataColumn

        Private columnV_Quantity As Global.System.Data.DataColumn

        Private columnV_QuantityWarnLevel As Global.System.Data.DataColumn

        Private columnV_Live As Global.System.Data.DataColumn

        Private columnV_DownLoadInfo As Global.System.Data.DataColumn

        Private columnV_DownloadType As Global.System.Data.DataColumn

        Private columnV_OrderByValue As Global.System.Data.DataColumn

        Private columnV_RRP As Global.System.Data.DataColumn

        Private columnV_Type As Global.System.Data.DataColumn

        Private columnV_CustomerGroupID As Global.System.Data.DataColumn

        Private columnV_CustomizationType As Global.System.Data.DataColumn

        Private columnV_CustomizationDesc As Global.System.Data.DataColumn

        Private columnV_CustomizationCost As Global.System.Data.DataColumn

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
        Public ReadOnly Property V_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_ID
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
        Private Sub InitClass()
            Me.columnV_ID = New Global.System.Data.DataColumn("V_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_ID)
            Me.columnV_CodeNumber = New Global.System.Data.DataColumn("V_CodeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CodeNumber)
            Me.columnV_ProductID = New Global.System.Data.DataColumn("V_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_ProductID)
            Me.columnV_Price = New Global.System.Data.DataColumn("V_Price", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Price)
            Me.columnV_Tax = New Global.System.Data.DataColumn("V_Tax", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Tax)
            Me.columnV_Weight = New Global.System.Data.DataColumn("V_Weight", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Weight)
            Me.columnV_DeliveryTime = New Global.System.Data.DataColumn("V_DeliveryTime", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_DeliveryTime)
            Me.columnV_Quantity = New Global.System.Data.DataColumn("V_Quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Quantity)
            Me.columnV_QuantityWarnLevel = New Global.System.Data.DataColumn("V_QuantityWarnLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_QuantityWarnLevel)
            Me.columnV_Live = New Global.System.Data.DataColumn("V_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Live)
            Me.columnV_DownLoadInfo = New Global.System.Data.DataColumn("V_DownLoadInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_DownLoadInfo)
            Me.columnV_DownloadType = New Global.System.Data.DataColumn("V_DownloadType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_DownloadType)
            Me.columnV_OrderByValue = New Global.System.Data.DataColumn("V_OrderByValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_OrderByValue)
            Me.columnV_RRP = New Global.System.Data.DataColumn("V_RRP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_RRP)
            Me.columnV_Type = New Global.System.Data.DataColumn("V_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Type)
            Me.columnV_CustomerGroupID = New Global.System.Data.DataColumn("V_CustomerGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomerGroupID)
            Me.columnV_CustomizationType = New Global.System.Data.DataColumn("V_CustomizationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomizationType)
            Me.columnV_CustomizationDesc = New Global.System.Data.DataColumn("V_CustomizationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomizationDesc)
            Me.columnV_CustomizationCost = New Global.System.Data.DataColumn("V_CustomizationCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomizationCost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnV_ID}, true))
            Me.columnV_ID.AutoIncrement = true
            Me.columnV_ID.AutoIncrementSeed = -1
            Me.columnV_ID.AutoIncrementStep = -1
            Me.columnV_ID.AllowDBNull = false
            Me.columnV_ID.ReadOnly = true
            Me.columnV_ID.Unique = true
            Me.columnV_CodeNumber.MaxLength = 75
            Me.columnV_Weight.AllowDBNull = false
            Me.columnV_DeliveryTime.AllowDBNull = false
            Me.columnV_Quantity.AllowDBNull = false
            Me.columnV_QuantityWarnLevel.AllowDBNull = false
            Me.columnV_Live.AllowDBNull = false
            Me.columnV_DownLoadInfo.MaxLength = 255
            Me.columnV_DownloadType.MaxLength = 50
            Me.columnV_OrderByValue.AllowDBNull = false
            Me.columnV_RRP.AllowDBNull = false
            Me.columnV_Type.MaxLength = 1
            Me.columnV_CustomizationType.AllowDBNull = false
            Me.columnV_CustomizationType.MaxLength = 1
            Me.columnV_CustomizationDesc.MaxLength = 255
            Me.columnV_CustomizationCost.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaVersionsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaVersionsRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaVersions As tblNorleviaVersionsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaVersions = CType(Me.Table,tblNorleviaVersionsDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaTaxRatesDataTable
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
        Public ReadOnly Property T_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_ID
            End Get
        End Property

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaTaxRatesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaTaxRatesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaShippingMethodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaShippingMethodsRow)

        Private columnSM_ID As Global.System.Data.DataColumn

        Private columnSM_Live As Global.System.Data.DataColumn

        Private columnSM_OrderByValue As Global.System.Data.DataColumn

        Private columnSM_Tax As Global.System.Data.DataColumn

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
        Public ReadOnly Property SM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSM_ID
            End Get
        End Property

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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSM_ID}, true))
            Me.columnSM_ID.AllowDBNull = false
            Me.columnSM_ID.ReadOnly = true
            Me.columnSM_ID.Unique = true
            Me.columnSM_Live.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaShippingMethodsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaShippingMethodsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaShippingZonesDataTable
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
        Public ReadOnly Property SZ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSZ_ID
            End Get
        End Property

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

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaShippingZonesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaShippingRatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaShippingRatesRow)

        Private columnS_ID As Global.System.Data.DataColumn

        Private columnS_ShippingMethodID As Global.System.Data.DataColumn

        Private columnS_ShippingZoneID As Global.System.Data.DataColumn

        Private columnS_Boundary As Global.System.Data.DataColumn

        Private columnS_ShippingRate As Global.System.Data.DataColumn

        Private columnS_ShippingGateways As Global.System.Data.DataColumn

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaShippingRatesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaShippingRatesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaSavedExportsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSavedExportsRow)

        Private columnEXPORT_ID As Global.System.Data.DataColumn

        Private columnEXPORT_Name As Global.System.Data.DataColumn

        Private columnEXPORT_DateCreated As Global.System.Data.DataColumn

        Private columnEXPORT_LastModified As Global.System.Data.DataColumn

        Private columnEXPORT_Details As Global.System.Data.DataColumn

        Private columnEXPORT_FieldDelimiter As Global.System.Data.DataColumn

        Private columnEXPORT_StringDelimiter As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaSavedExports"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEXPORT_ID = New Global.System.Data.DataColumn("EXPORT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_ID)
            Me.columnEXPORT_Name = New Global.System.Data.DataColumn("EXPORT_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_Name)
            Me.columnEXPORT_DateCreated = New Global.System.Data.DataColumn("EXPORT_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_DateCreated)
            Me.columnEXPORT_LastModified = New Global.System.Data.DataColumn("EXPORT_LastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_LastModified)
            Me.columnEXPORT_Details = New Global.System.Data.DataColumn("EXPORT_Details", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_Details)
            Me.columnEXPORT_FieldDelimiter = New Global.System.Data.DataColumn("EXPORT_FieldDelimiter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_FieldDelimiter)
            Me.columnEXPORT_StringDelimiter = New Global.System.Data.DataColumn("EXPORT_StringDelimiter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_StringDelimiter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEXPORT_ID}, true))
            Me.columnEXPORT_ID.AutoIncrement = true
            Me.columnEXPORT_ID.AutoIncrementSeed = -1
            Me.columnEXPORT_ID.AutoIncrementStep = -1
            Me.columnEXPORT_ID.AllowDBNull = false
            Me.columnEXPORT_ID.ReadOnly = true
            Me.columnEXPORT_ID.Unique = true
            Me.columnEXPORT_Name.MaxLength = 50
            Me.columnEXPORT_Details.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaSavedExportsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaSavedExportsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaLanguagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLanguagesRow)

        Private columnLANG_ID As Global.System.Data.DataColumn

        Private columnLANG_BackName As Global.System.Data.DataColumn

        Private columnLANG_FrontName As Global.System.Data.DataColumn

        Private columnLANG_SkinLocation As Global.System.Data.DataColumn

        Private columnLANG_LiveFront As Global.System.Data.DataColumn

        Private columnLANG_LiveBack As Global.System.Data.DataColumn

        Private columnLANG_EmailFrom As Global.System.Data.DataColumn

        Private columnLANG_EmailTo As Global.System.Data.DataColumn

        Private columnLANG_EmailToContact As Global.System.Data.DataColumn

        Private columnLANG_DateFormat As Global.System.Data.DataColumn

        Private columnLANG_DateAndTimeFormat As Global.System.Data.DataColumn

        Private columnLANG_Culture As Global.System.Data.DataColumn

        Private columnLANG_UICulture As Global.System.Data.DataColumn

        Private columnLANG_Master As Global.System.Data.DataColumn

        Private columnLANG_Theme As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaLanguages"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLANG_ID = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_ID)
            Me.columnLANG_BackName = New Global.System.Data.DataColumn("LANG_BackName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_BackName)
            Me.columnLANG_FrontName = New Global.System.Data.DataColumn("LANG_FrontName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_FrontName)
            Me.columnLANG_SkinLocation = New Global.System.Data.DataColumn("LANG_SkinLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_SkinLocation)
            Me.columnLANG_LiveFront = New Global.System.Data.DataColumn("LANG_LiveFront", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_LiveFront)
            Me.columnLANG_LiveBack = New Global.System.Data.DataColumn("LANG_LiveBack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_LiveBack)
            Me.columnLANG_EmailFrom = New Global.System.Data.DataColumn("LANG_EmailFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_EmailFrom)
            Me.columnLANG_EmailTo = New Global.System.Data.DataColumn("LANG_EmailTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_EmailTo)
            Me.columnLANG_EmailToContact = New Global.System.Data.DataColumn("LANG_EmailToContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_EmailToContact)
            Me.columnLANG_DateFormat = New Global.System.Data.DataColumn("LANG_DateFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_DateFormat)
            Me.columnLANG_DateAndTimeFormat = New Global.System.Data.DataColumn("LANG_DateAndTimeFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_DateAndTimeFormat)
            Me.columnLANG_Culture = New Global.System.Data.DataColumn("LANG_Culture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_Culture)
            Me.columnLANG_UICulture = New Global.System.Data.DataColumn("LANG_UICulture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_UICulture)
            Me.columnLANG_Master = New Global.System.Data.DataColumn("LANG_Master", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_Master)
            Me.columnLANG_Theme = New Global.System.Data.DataColumn("LANG_Theme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_Theme)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLANG_ID}, true))
            Me.columnLANG_ID.AllowDBNull = false
            Me.columnLANG_ID.ReadOnly = true
            Me.columnLANG_ID.Unique = true
            Me.columnLANG_BackName.MaxLength = 50
            Me.columnLANG_FrontName.MaxLength = 50
            Me.columnLANG_SkinLocation.MaxLength = 50
            Me.columnLANG_LiveFront.AllowDBNull = false
            Me.columnLANG_LiveBack.AllowDBNull = false
            Me.columnLANG_EmailFrom.MaxLength = 255
            Me.columnLANG_EmailTo.MaxLength = 255
            Me.columnLANG_EmailToContact.MaxLength = 255
            Me.columnLANG_DateFormat.MaxLength = 50
            Me.columnLANG_DateAndTimeFormat.MaxLength = 50
            Me.columnLANG_Culture.MaxLength = 10
            Me.columnLANG_UICulture.MaxLength = 10
            Me.columnLANG_Master.MaxLength = 50
            Me.columnLANG_Theme.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaLanguagesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaLanguagesRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaLanguages As tblNorleviaLanguagesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaLanguages = CType(Me.Table,tblNorleviaLanguagesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaSearchStatisticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSearchStatisticsRow)

        Private columnSS_ID As Global.System.Data.DataColumn

        Private columnSS_Keyword As Global.System.Data.DataColumn

        Private columnSS_Date As Global.System.Data.DataColumn

        Private columnSS_Year As Global.System.Data.DataColumn

        Private columnSS_Month As Global.System.Data.DataColumn

        Private columnSS_Day As Global.System.Data.DataColumn

        Private columnSS_Searches As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaSearchStatistics"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSS_ID = New Global.System.Data.DataColumn("SS_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_ID)
            Me.columnSS_Keyword = New Global.System.Data.DataColumn("SS_Keyword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Keyword)
            Me.columnSS_Date = New Global.System.Data.DataColumn("SS_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Date)
            Me.columnSS_Year = New Global.System.Data.DataColumn("SS_Year", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Year)
            Me.columnSS_Month = New Global.System.Data.DataColumn("SS_Month", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Month)
            Me.columnSS_Day = New Global.System.Data.DataColumn("SS_Day", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Day)
            Me.columnSS_Searches = New Global.System.Data.DataColumn("SS_Searches", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Searches)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSS_ID}, true))
            Me.columnSS_ID.AutoIncrement = true
            Me.columnSS_ID.AutoIncrementSeed = -1
            Me.columnSS_ID.AutoIncrementStep = -1
            Me.columnSS_ID.AllowDBNull = false
            Me.columnSS_ID.ReadOnly = true
            Me.columnSS_ID.Unique = true
            Me.columnSS_Keyword.MaxLength = 150
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaSearchStatisticsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaSearchStatisticsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaMediaTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaMediaTypesRow)

        Private columnMT_ID As Global.System.Data.DataColumn

        Private columnMT_Extension As Global.System.Data.DataColumn

        Private columnMT_DefaultHeight As Global.System.Data.DataColumn

        Private columnMT_DefaultWidth As Global.System.Data.DataColumn

        Private columnMT_DefaultParameters As Global.System.Data.DataColumn

        Private columnMT_DefaultisDownloadable As Global.System.Data.DataColumn

        Private columnMT_Embed As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaMediaTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMT_ID = New Global.System.Data.DataColumn("MT_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_ID)
            Me.columnMT_Extension = New Global.System.Data.DataColumn("MT_Extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_Extension)
            Me.columnMT_DefaultHeight = New Global.System.Data.DataColumn("MT_DefaultHeight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_DefaultHeight)
            Me.columnMT_DefaultWidth = New Global.System.Data.DataColumn("MT_DefaultWidth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_DefaultWidth)
            Me.columnMT_DefaultParameters = New Global.System.Data.DataColumn("MT_DefaultParameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_DefaultParameters)
            Me.columnMT_DefaultisDownloadable = New Global.System.Data.DataColumn("MT_DefaultisDownloadable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_DefaultisDownloadable)
            Me.columnMT_Embed = New Global.System.Data.DataColumn("MT_Embed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_Embed)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMT_ID}, true))
            Me.columnMT_ID.AutoIncrement = true
            Me.columnMT_ID.AutoIncrementSeed = -1
            Me.columnMT_ID.AutoIncrementStep = -1
            Me.columnMT_ID.AllowDBNull = false
            Me.columnMT_ID.ReadOnly = true
            Me.columnMT_ID.Unique = true
            Me.columnMT_Extension.AllowDBNull = false
            Me.columnMT_Extension.MaxLength = 20
            Me.columnMT_DefaultParameters.MaxLength = 1000
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaMediaTypesRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaMediaTypesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaMediaLinksDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaMediaLinksRow)

        Private columnML_ID As Global.System.Data.DataColumn

        Private columnML_ParentID As Global.System.Data.DataColumn

        Private columnML_ParentType As Global.System.Data.DataColumn

        Private columnML_SortOrder As Global.System.Data.DataColumn

        Private columnML_EmbedSource As Global.System.Data.DataColumn

        Private columnML_MediaTypeID As Global.System.Data.DataColumn

        Private columnML_Height As Global.System.Data.DataColumn

        Private columnML_Width As Global.System.Data.DataColumn

        Private columnML_isDownloadable As Global.System.Data.DataColumn

        Private columnML_Parameters As Global.System.Data.DataColumn

        Private columnML_Live As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaMediaLinks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnML_ID = New Global.System.Data.DataColumn("ML_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_ID)
            Me.columnML_ParentID = New Global.System.Data.DataColumn("ML_ParentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_ParentID)
            Me.columnML_ParentType = New Global.System.Data.DataColumn("ML_ParentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_ParentType)
            Me.columnML_SortOrder = New Global.System.Data.DataColumn("ML_SortOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_SortOrder)
            Me.columnML_EmbedSource = New Global.System.Data.DataColumn("ML_EmbedSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_EmbedSource)
            Me.columnML_MediaTypeID = New Global.System.Data.DataColumn("ML_MediaTypeID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_MediaTypeID)
            Me.columnML_Height = New Global.System.Data.DataColumn("ML_Height", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_Height)
            Me.columnML_Width = New Global.System.Data.DataColumn("ML_Width", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_Width)
            Me.columnML_isDownloadable = New Global.System.Data.DataColumn("ML_isDownloadable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_isDownloadable)
            Me.columnML_Parameters = New Global.System.Data.DataColumn("ML_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_Parameters)
            Me.columnML_Live = New Global.System.Data.DataColumn("ML_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnML_Live)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnML_ID}, true))
            Me.columnML_ID.AutoIncrement = true
            Me.columnML_ID.AutoIncrementSeed = -1
            Me.columnML_ID.AutoIncrementStep = -1
            Me.columnML_ID.AllowDBNull = false
            Me.columnML_ID.ReadOnly = true
            Me.columnML_ID.Unique = true
            Me.columnML_ParentType.MaxLength = 1
            Me.columnML_EmbedSource.MaxLength = 2000
            Me.columnML_Parameters.MaxLength = 1000
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaMediaLinksRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaMediaLinksRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaClonedOrdersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaClonedOrdersRow)

        Private columnCO_OrderID As Global.System.Data.DataColumn

        Private columnCO_ParentOrderID As Global.System.Data.DataColumn

        Private columnCO_CloneDate As Global.System.Data.DataColumn

        Private columnCO_LoginID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaClonedOrders"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaClonedOrdersRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaClonedOrdersRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaPaymentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaPaymentsRow)

        Private columnPayment_ID As Global.System.Data.DataColumn

        Private columnPayment_CustomerID As Global.System.Data.DataColumn

        Private columnPayment_Date As Global.System.Data.DataColumn

        Private columnPayment_Amount As Global.System.Data.DataColumn

        Private columnPayment_CurrencyID As Global.System.Data.DataColumn

        Private columnPayment_ReferenceNo As Global.System.Data.DataColumn

        Private columnPayment_Gateway As Global.System.Data.DataColumn

        Private columnPayment_CurrencyRate As Global.System.Data.DataColumn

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
        Private Sub InitClass()
            Me.columnPayment_ID = New Global.System.Data.DataColumn("Payment_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_ID)
            Me.columnPayment_CustomerID = New Global.System.Data.DataColumn("Payment_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_CustomerID)
            Me.columnPayment_Date = New Global.System.Data.DataColumn("Payment_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Date)
            Me.columnPayment_Amount = New Global.System.Data.DataColumn("Payment_Amount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Amount)
            Me.columnPayment_CurrencyID = New Global.System.Data.DataColumn("Payment_CurrencyID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_CurrencyID)
            Me.columnPayment_ReferenceNo = New Global.System.Data.DataColumn("Payment_ReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_ReferenceNo)
            Me.columnPayment_Gateway = New Global.System.Data.DataColumn("Payment_Gateway", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Gateway)
            Me.columnPayment_CurrencyRate = New Global.System.Data.DataColumn("Payment_CurrencyRate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_CurrencyRate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPayment_ID}, true))
            Me.columnPayment_ID.AutoIncrement = true
            Me.columnPayment_ID.AutoIncrementSeed = -1
            Me.columnPayment_ID.AutoIncrementStep = -1
            Me.columnPayment_ID.AllowDBNull = false
            Me.columnPayment_ID.ReadOnly = true
            Me.columnPayment_ID.Unique = true
            Me.columnPayment_ReferenceNo.MaxLength = 50
            Me.columnPayment_Gateway.MaxLength = 20
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaPaymentsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaPaymentsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaDeletedItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaDeletedItemsRow)

        Private columnDeleted_ID As Global.System.Data.DataColumn

        Private columnDeleted_Type As Global.System.Data.DataColumn

        Private columnDeleted_VersionProduct As Global.System.Data.DataColumn

        Private columnDeleted_DateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaDeletedItems"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDeleted_ID = New Global.System.Data.DataColumn("Deleted_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted_ID)
            Me.columnDeleted_Type = New Global.System.Data.DataColumn("Deleted_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted_Type)
            Me.columnDeleted_VersionProduct = New Global.System.Data.DataColumn("Deleted_VersionProduct", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted_VersionProduct)
            Me.columnDeleted_DateTime = New Global.System.Data.DataColumn("Deleted_DateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted_DateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDeleted_ID, Me.columnDeleted_Type}, true))
            Me.columnDeleted_ID.AllowDBNull = false
            Me.columnDeleted_Type.AllowDBNull = false
            Me.columnDeleted_Type.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaDeletedItemsRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaDeletedItemsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaOrderPaymentLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaOrderPaymentLinkRow)

        Private columnOP_PaymentID As Global.System.Data.DataColumn

        Private columnOP_OrderID As Global.System.Data.DataColumn

        Private columnOP_OrderCanceled As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaOrderPaymentLink"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaOrderPaymentLinkRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaOrderPaymentLinkRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaObjectConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaObjectConfigRow)

        Private columnOC_ID As Global.System.Data.DataColumn

        Private columnOC_Name As Global.System.Data.DataColumn

        Private columnOC_ObjectType As Global.System.Data.DataColumn

        Private columnOC_DataType As Global.System.Data.DataColumn

        Private columnOC_DefaultValue As Global.System.Data.DataColumn

        Private columnOC_Description As Global.System.Data.DataColumn

        Private columnOC_MultilineValue As Global.System.Data.DataColumn

        Private columnOC_VersionAdded As Global.System.Data.DataColumn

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
        Private Sub InitClass()
            Me.columnOC_ID = New Global.System.Data.DataColumn("OC_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_ID)
            Me.columnOC_Name = New Global.System.Data.DataColumn("OC_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_Name)
            Me.columnOC_ObjectType = New Global.System.Data.DataColumn("OC_ObjectType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_ObjectType)
            Me.columnOC_DataType = New Global.System.Data.DataColumn("OC_DataType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_DataType)
            Me.columnOC_DefaultValue = New Global.System.Data.DataColumn("OC_DefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_DefaultValue)
            Me.columnOC_Description = New Global.System.Data.DataColumn("OC_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_Description)
            Me.columnOC_MultilineValue = New Global.System.Data.DataColumn("OC_MultilineValue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_MultilineValue)
            Me.columnOC_VersionAdded = New Global.System.Data.DataColumn("OC_VersionAdded", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_VersionAdded)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOC_ID}, true))
            Me.columnOC_ID.AutoIncrement = true
            Me.columnOC_ID.AutoIncrementSeed = -1
            Me.columnOC_ID.AutoIncrementStep = -1
            Me.columnOC_ID.AllowDBNull = false
            Me.columnOC_ID.ReadOnly = true
            Me.columnOC_ID.Unique = true
            Me.columnOC_Name.AllowDBNull = false
            Me.columnOC_Name.MaxLength = 100
            Me.columnOC_ObjectType.MaxLength = 50
            Me.columnOC_DataType.MaxLength = 1
            Me.columnOC_DefaultValue.MaxLength = 2147483647
            Me.columnOC_Description.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaObjectConfigRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaObjectConfigRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblNorleviaObjectConfigValueDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaObjectConfigValueRow)

        Private columnOCV_ObjectConfigID As Global.System.Data.DataColumn

        Private columnOCV_ParentID As Global.System.Data.DataColumn

        Private columnOCV_Value As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaObjectConfigValue"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOCV_ObjectConfigID = New Global.System.Data.DataColumn("OCV_ObjectConfigID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCV_ObjectConfigID)
            Me.columnOCV_ParentID = New Global.System.Data.DataColumn("OCV_ParentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCV_ParentID)
            Me.columnOCV_Value = New Global.System.Data.DataColumn("OCV_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCV_Value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOCV_ObjectConfigID, Me.columnOCV_ParentID}, true))
            Me.columnOCV_ObjectConfigID.AllowDBNull = false
            Me.columnOCV_ParentID.AllowDBNull = false
            Me.columnOCV_Value.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaObjectConfigValueRow(builder)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaObjectConfigValueRow
        Inherits Global.System.Data.DataRow

        Private tabletblNorleviaObjectConfigValue As tblNorleviaObjectConfigValueDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaObjectConfigValue = CType(Me.Table,tblNorleviaObjectConfigValueDataTable)
        End Sub
    End Class
End Class
