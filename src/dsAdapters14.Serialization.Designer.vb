Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblNorleviaProducts")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaProductsDataTable(ds.Tables("tblNorleviaProducts")))
            End If
            If (Not (ds.Tables("tblNorleviaAddresses")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaAddressesDataTable(ds.Tables("tblNorleviaAddresses")))
            End If
            If (Not (ds.Tables("tblNorleviaAdminLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaAdminLogDataTable(ds.Tables("tblNorleviaAdminLog")))
            End If
            If (Not (ds.Tables("tblNorleviaAffiliateLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaAffiliateLogDataTable(ds.Tables("tblNorleviaAffiliateLog")))
            End If
            If (Not (ds.Tables("tblNorleviaAffiliatePayments")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaAffiliatePaymentsDataTable(ds.Tables("tblNorleviaAffiliatePayments")))
            End If
            If (Not (ds.Tables("tblNorleviaBasketOptionValues")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaBasketOptionValuesDataTable(ds.Tables("tblNorleviaBasketOptionValues")))
            End If
            If (Not (ds.Tables("tblNorleviaBasketValues")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaBasketValuesDataTable(ds.Tables("tblNorleviaBasketValues")))
            End If
            If (Not (ds.Tables("tblNorleviaCoupons")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaCouponsDataTable(ds.Tables("tblNorleviaCoupons")))
            End If
            If (Not (ds.Tables("tblNorleviaCustomerGroups")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaCustomerGroupsDataTable(ds.Tables("tblNorleviaCustomerGroups")))
            End If
            If (Not (ds.Tables("tblNorleviaDestination")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaDestinationDataTable(ds.Tables("tblNorleviaDestination")))
            End If
            If (Not (ds.Tables("tblNorleviaInvoiceRows")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaInvoiceRowsDataTable(ds.Tables("tblNorleviaInvoiceRows")))
            End If
            If (Not (ds.Tables("tblNorleviaNews")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaNewsDataTable(ds.Tables("tblNorleviaNews")))
            End If
            If (Not (ds.Tables("tblNorleviaOptionGroups")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaOptionGroupsDataTable(ds.Tables("tblNorleviaOptionGroups")))
            End If
            If (Not (ds.Tables("tblNorleviaOptions")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaOptionsDataTable(ds.Tables("tblNorleviaOptions")))
            End If
            If (Not (ds.Tables("tblNorleviaOrders")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaOrdersDataTable(ds.Tables("tblNorleviaOrders")))
            End If
            If (Not (ds.Tables("tblNorleviaPages")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaPagesDataTable(ds.Tables("tblNorleviaPages")))
            End If
            If (Not (ds.Tables("tblNorleviaProductOptionGroupLink")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaProductOptionGroupLinkDataTable(ds.Tables("tblNorleviaProductOptionGroupLink")))
            End If
            If (Not (ds.Tables("tblNorleviaProductOptionLink")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaProductOptionLinkDataTable(ds.Tables("tblNorleviaProductOptionLink")))
            End If
            If (Not (ds.Tables("tblNorleviaPromotionParts")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaPromotionPartsDataTable(ds.Tables("tblNorleviaPromotionParts")))
            End If
            If (Not (ds.Tables("tblNorleviaPromotions")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaPromotionsDataTable(ds.Tables("tblNorleviaPromotions")))
            End If
            If (Not (ds.Tables("tblNorleviaPromotionStrings")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaPromotionStringsDataTable(ds.Tables("tblNorleviaPromotionStrings")))
            End If
            If (Not (ds.Tables("tblNorleviaQuantityDiscounts")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaQuantityDiscountsDataTable(ds.Tables("tblNorleviaQuantityDiscounts")))
            End If
            If (Not (ds.Tables("tblNorleviaRelatedProducts")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaRelatedProductsDataTable(ds.Tables("tblNorleviaRelatedProducts")))
            End If
            If (Not (ds.Tables("tblNorleviaReviews")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaReviewsDataTable(ds.Tables("tblNorleviaReviews")))
            End If
            If (Not (ds.Tables("tblNorleviaSavedBaskets")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSavedBasketsDataTable(ds.Tables("tblNorleviaSavedBaskets")))
            End If
            If (Not (ds.Tables("tblNorleviaStatistics")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaStatisticsDataTable(ds.Tables("tblNorleviaStatistics")))
            End If
            If (Not (ds.Tables("tblNorleviaSuppliers")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSuppliersDataTable(ds.Tables("tblNorleviaSuppliers")))
            End If
            If (Not (ds.Tables("tblNorleviaVersionOptionLink")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaVersionOptionLinkDataTable(ds.Tables("tblNorleviaVersionOptionLink")))
            End If
            If (Not (ds.Tables("tblNorleviaWishLists")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaWishListsDataTable(ds.Tables("tblNorleviaWishLists")))
            End If
            If (Not (ds.Tables("tblNorleviaLanguageElements")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaLanguageElementsDataTable(ds.Tables("tblNorleviaLanguageElements")))
            End If
            If (Not (ds.Tables("tblNorleviaLanguageStrings")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaLanguageStringsDataTable(ds.Tables("tblNorleviaLanguageStrings")))
            End If
            If (Not (ds.Tables("tblNorleviaSessions")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSessionsDataTable(ds.Tables("tblNorleviaSessions")))
            End If
            If (Not (ds.Tables("tblNorleviaSessionValues")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSessionValuesDataTable(ds.Tables("tblNorleviaSessionValues")))
            End If
            If (Not (ds.Tables("tblNorleviaOrdersPromotions")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaOrdersPromotionsDataTable(ds.Tables("tblNorleviaOrdersPromotions")))
            End If
            If (Not (ds.Tables("tblNorleviaKnowledgeBase")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaKnowledgeBaseDataTable(ds.Tables("tblNorleviaKnowledgeBase")))
            End If
            If (Not (ds.Tables("tblNorleviaSupportTicketTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSupportTicketTypesDataTable(ds.Tables("tblNorleviaSupportTicketTypes")))
            End If
            If (Not (ds.Tables("tblNorleviaSupportTickets")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSupportTicketsDataTable(ds.Tables("tblNorleviaSupportTickets")))
            End If
            If (Not (ds.Tables("tblNorleviaSupportTicketMessages")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSupportTicketMessagesDataTable(ds.Tables("tblNorleviaSupportTicketMessages")))
            End If
            If (Not (ds.Tables("tblNorleviaConfig")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaConfigDataTable(ds.Tables("tblNorleviaConfig")))
            End If
            If (Not (ds.Tables("tblNorleviaLogins")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaLoginsDataTable(ds.Tables("tblNorleviaLogins")))
            End If
            If (Not (ds.Tables("tblNorleviaUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaUsersDataTable(ds.Tables("tblNorleviaUsers")))
            End If
            If (Not (ds.Tables("tblNorleviaCreditCards")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaCreditCardsDataTable(ds.Tables("tblNorleviaCreditCards")))
            End If
            If (Not (ds.Tables("tblNorleviaCurrencies")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaCurrenciesDataTable(ds.Tables("tblNorleviaCurrencies")))
            End If
            If (Not (ds.Tables("tblNorleviaCategories")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaCategoriesDataTable(ds.Tables("tblNorleviaCategories")))
            End If
            If (Not (ds.Tables("tblNorleviaAttributes")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaAttributesDataTable(ds.Tables("tblNorleviaAttributes")))
            End If
            If (Not (ds.Tables("tblNorleviaAttributeValues")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaAttributeValuesDataTable(ds.Tables("tblNorleviaAttributeValues")))
            End If
            If (Not (ds.Tables("tblNorleviaCategoryHierarchy")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaCategoryHierarchyDataTable(ds.Tables("tblNorleviaCategoryHierarchy")))
            End If
            If (Not (ds.Tables("tblNorleviaProductCategoryLink")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaProductCategoryLinkDataTable(ds.Tables("tblNorleviaProductCategoryLink")))
            End If
            If (Not (ds.Tables("tblNorleviaCustomerGroupPrices")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaCustomerGroupPricesDataTable(ds.Tables("tblNorleviaCustomerGroupPrices")))
            End If
            If (Not (ds.Tables("tblNorleviaVersions")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaVersionsDataTable(ds.Tables("tblNorleviaVersions")))
            End If
            If (Not (ds.Tables("tblNorleviaTaxRates")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaTaxRatesDataTable(ds.Tables("tblNorleviaTaxRates")))
            End If
            If (Not (ds.Tables("tblNorleviaShippingMethods")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaShippingMethodsDataTable(ds.Tables("tblNorleviaShippingMethods")))
            End If
            If (Not (ds.Tables("tblNorleviaShippingZones")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaShippingZonesDataTable(ds.Tables("tblNorleviaShippingZones")))
            End If
            If (Not (ds.Tables("tblNorleviaShippingRates")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaShippingRatesDataTable(ds.Tables("tblNorleviaShippingRates")))
            End If
            If (Not (ds.Tables("tblNorleviaSavedExports")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSavedExportsDataTable(ds.Tables("tblNorleviaSavedExports")))
            End If
            If (Not (ds.Tables("tblNorleviaLanguages")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaLanguagesDataTable(ds.Tables("tblNorleviaLanguages")))
            End If
            If (Not (ds.Tables("tblNorleviaSearchStatistics")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaSearchStatisticsDataTable(ds.Tables("tblNorleviaSearchStatistics")))
            End If
            If (Not (ds.Tables("tblNorleviaMediaTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaMediaTypesDataTable(ds.Tables("tblNorleviaMediaTypes")))
            End If
            If (Not (ds.Tables("tblNorleviaMediaLinks")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaMediaLinksDataTable(ds.Tables("tblNorleviaMediaLinks")))
            End If
            If (Not (ds.Tables("tblNorleviaClonedOrders")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaClonedOrdersDataTable(ds.Tables("tblNorleviaClonedOrders")))
            End If
            If (Not (ds.Tables("tblNorleviaPayments")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaPaymentsDataTable(ds.Tables("tblNorleviaPayments")))
            End If
            If (Not (ds.Tables("tblNorleviaDeletedItems")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaDeletedItemsDataTable(ds.Tables("tblNorleviaDeletedItems")))
            End If
            If (Not (ds.Tables("tblNorleviaOrderPaymentLink")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaOrderPaymentLinkDataTable(ds.Tables("tblNorleviaOrderPaymentLink")))
            End If
            If (Not (ds.Tables("tblNorleviaObjectConfig")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaObjectConfigDataTable(ds.Tables("tblNorleviaObjectConfig")))
            End If
            If (Not (ds.Tables("tblNorleviaObjectConfigValue")) Is Nothing) Then
                MyBase.Tables.Add(New tblNorleviaObjectConfigValueDataTable(ds.Tables("tblNorleviaObjectConfigValue")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
End Class
