Namespace dsAdapters20TableAdapters

    Partial Class TableAdapterManager
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' One adapter field per table. A field left Nothing means that table is not in use, and
        ''' both properties below treat it as absent. The declaration order here matches the order
        ''' of the checks in the Connection getter and in TableAdapterInstanceCount. A new adapter
        ''' needs a field here, a check in the getter at the position that gives it the intended
        ''' precedence, and a check in the count; if the count check is missed, the count
        ''' under-reports.
        ''' </summary>
        Private _tblNorleviaProductsTableAdapter As tblNorleviaProductsTableAdapter
        ''' <summary>
        ''' Second in the getter's precedence. Its connection is returned only when no explicit
        ''' connection is set and the products adapter is Nothing or reports no connection. Both
        ''' properties only read these fields and never assign one, so reading Connection or the
        ''' count never creates an adapter.
        ''' </summary>
        Private _tblNorleviaAddressesTableAdapter As tblNorleviaAddressesTableAdapter
        ''' <summary>
        ''' Third in precedence. For TableAdapterInstanceCount only the reference matters. Whether
        ''' this adapter reports a connection has no effect on the number, though it decides whether
        ''' the getter can stop here.
        ''' </summary>
        Private _tblNorleviaAdminLogTableAdapter As tblNorleviaAdminLogTableAdapter
        Private _tblNorleviaAffiliateLogTableAdapter As tblNorleviaAffiliateLogTableAdapter
        Private _tblNorleviaAffiliatePaymentsTableAdapter As tblNorleviaAffiliatePaymentsTableAdapter
        ''' <summary>
        ''' Sixth in precedence. The basket option values adapter is ahead of the basket values
        ''' adapter, so when both hold connections the option values one is returned.
        ''' </summary>
        Private _tblNorleviaBasketOptionValuesTableAdapter As tblNorleviaBasketOptionValuesTableAdapter
        Private _tblNorleviaBasketValuesTableAdapter As tblNorleviaBasketValuesTableAdapter
        Private _tblNorleviaCouponsTableAdapter As tblNorleviaCouponsTableAdapter
        ''' <summary>
        ''' Ninth in precedence. Similar names are not kept together: the customer group prices
        ''' adapter is forty-ninth. When both hold different connections and no explicit connection
        ''' is set, this adapter's connection is preferred.
        ''' </summary>
        Private _tblNorleviaCustomerGroupsTableAdapter As tblNorleviaCustomerGroupsTableAdapter
        Private _tblNorleviaDestinationTableAdapter As tblNorleviaDestinationTableAdapter
        Private _tblNorleviaInvoiceRowsTableAdapter As tblNorleviaInvoiceRowsTableAdapter
        Private _tblNorleviaNewsTableAdapter As tblNorleviaNewsTableAdapter
        Private _tblNorleviaOptionGroupsTableAdapter As tblNorleviaOptionGroupsTableAdapter
        Private _tblNorleviaOptionsTableAdapter As tblNorleviaOptionsTableAdapter
        ''' <summary>
        ''' Fifteenth in precedence, behind the news adapter at twelfth. The orders promotions
        ''' adapter, declared much further down, is thirty-fourth. Its precedence depends on its
        ''' place in this list, not on its name.
        ''' </summary>
        Private _tblNorleviaOrdersTableAdapter As tblNorleviaOrdersTableAdapter
        Private _tblNorleviaPagesTableAdapter As tblNorleviaPagesTableAdapter
        Private _tblNorleviaProductOptionGroupLinkTableAdapter As tblNorleviaProductOptionGroupLinkTableAdapter
        Private _tblNorleviaProductOptionLinkTableAdapter As tblNorleviaProductOptionLinkTableAdapter
        ''' <summary>
        ''' Promotion parts is nineteenth, promotions twentieth and promotion strings twenty-first.
        ''' Their order in the scan follows this list only. Nothing here ties one table's connection
        ''' to another's.
        ''' </summary>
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
        ''' <summary>
        ''' Twenty-ninth in precedence and the end of the alphabetical run that starts with
        ''' addresses. Products is first, ahead of that run, so sorting names would not reproduce
        ''' the precedence.
        ''' </summary>
        Private _tblNorleviaWishListsTableAdapter As tblNorleviaWishListsTableAdapter
        ''' <summary>
        ''' Thirtieth in precedence. From here on the list is not alphabetical. The only record of
        ''' the getter's order for the remaining adapters is this declaration sequence and the
        ''' matching blocks in the getter.
        ''' </summary>
        Private _tblNorleviaLanguageElementsTableAdapter As tblNorleviaLanguageElementsTableAdapter
        Private _tblNorleviaLanguageStringsTableAdapter As tblNorleviaLanguageStringsTableAdapter
        Private _tblNorleviaSessionsTableAdapter As tblNorleviaSessionsTableAdapter
        Private _tblNorleviaSessionValuesTableAdapter As tblNorleviaSessionValuesTableAdapter
        ''' <summary>
        ''' Thirty-fourth in precedence. If orders and orders promotions hold different connections,
        ''' the orders connection is returned because it is fifteenth.
        ''' </summary>
        Private _tblNorleviaOrdersPromotionsTableAdapter As tblNorleviaOrdersPromotionsTableAdapter
        Private _tblNorleviaKnowledgeBaseTableAdapter As tblNorleviaKnowledgeBaseTableAdapter
        Private _tblNorleviaSupportTicketTypesTableAdapter As tblNorleviaSupportTicketTypesTableAdapter
        Private _tblNorleviaSupportTicketsTableAdapter As tblNorleviaSupportTicketsTableAdapter
        Private _tblNorleviaSupportTicketMessagesTableAdapter As tblNorleviaSupportTicketMessagesTableAdapter
        ''' <summary>
        ''' Thirty-ninth in precedence. A connection held only by this adapter is returned only when
        ''' all thirty-eight adapters above it are Nothing or unconnected.
        ''' </summary>
        Private _tblNorleviaConfigTableAdapter As tblNorleviaConfigTableAdapter
        Private _tblNorleviaLoginsTableAdapter As tblNorleviaLoginsTableAdapter
        ''' <summary>
        ''' Forty-first in precedence, just after logins at fortieth. If both are connected, the
        ''' logins connection is returned.
        ''' </summary>
        Private _tblNorleviaUsersTableAdapter As tblNorleviaUsersTableAdapter
        Private _tblNorleviaCreditCardsTableAdapter As tblNorleviaCreditCardsTableAdapter
        Private _tblNorleviaCurrenciesTableAdapter As tblNorleviaCurrenciesTableAdapter
        Private _tblNorleviaCategoriesTableAdapter As tblNorleviaCategoriesTableAdapter
        Private _tblNorleviaAttributesTableAdapter As tblNorleviaAttributesTableAdapter
        Private _tblNorleviaAttributeValuesTableAdapter As tblNorleviaAttributeValuesTableAdapter
        Private _tblNorleviaCategoryHierarchyTableAdapter As tblNorleviaCategoryHierarchyTableAdapter
        Private _tblNorleviaProductCategoryLinkTableAdapter As tblNorleviaProductCategoryLinkTableAdapter
        ''' <summary>
        ''' Forty-ninth in precedence, forty places behind the customer groups adapter declared near
        ''' the top.
        ''' </summary>
        Private _tblNorleviaCustomerGroupPricesTableAdapter As tblNorleviaCustomerGroupPricesTableAdapter
        Private _tblNorleviaVersionsTableAdapter As tblNorleviaVersionsTableAdapter
        Private _tblNorleviaTaxRatesTableAdapter As tblNorleviaTaxRatesTableAdapter
        Private _tblNorleviaShippingMethodsTableAdapter As tblNorleviaShippingMethodsTableAdapter
        Private _tblNorleviaShippingZonesTableAdapter As tblNorleviaShippingZonesTableAdapter
        Private _tblNorleviaShippingRatesTableAdapter As tblNorleviaShippingRatesTableAdapter
        Private _tblNorleviaSavedExportsTableAdapter As tblNorleviaSavedExportsTableAdapter
        ''' <summary>
        ''' Fifty-sixth in precedence. It sits below the language elements and language strings
        ''' adapters at thirtieth and thirty-first, so either of those wins when connected.
        ''' </summary>
        Private _tblNorleviaLanguagesTableAdapter As tblNorleviaLanguagesTableAdapter
        Private _tblNorleviaSearchStatisticsTableAdapter As tblNorleviaSearchStatisticsTableAdapter
        Private _tblNorleviaMediaTypesTableAdapter As tblNorleviaMediaTypesTableAdapter
        Private _tblNorleviaMediaLinksTableAdapter As tblNorleviaMediaLinksTableAdapter
        ''' <summary>
        ''' Sixtieth in precedence, second to last. For its connection to be returned, all
        ''' fifty-nine adapters above it must decline and no explicit connection may be set.
        ''' </summary>
        Private _tblNorleviaObjectConfigTableAdapter As tblNorleviaObjectConfigTableAdapter
        ''' <summary>
        ''' Sixty-first and last field. Its connection matters only when every other adapter
        ''' declines and no explicit connection is set. It is also the last of the 61 fields the
        ''' count tests.
        ''' </summary>
        Private _tblNorleviaObjectConfigValueTableAdapter As tblNorleviaObjectConfigValueTableAdapter
        ''' <summary>
        ''' Explicit connection that overrides every adapter's connection while it is not Nothing.
        ''' It is set only through the Connection setter.
        ''' </summary>
        Private _connection As System.Data.IDbConnection

        ''' <summary>
        ''' The shared connection for the whole set of adapters. The getter prefers the explicit
        ''' connection, then the first adapter connection in the fixed order below, then Nothing. It
        ''' is hidden from the designer's property grid, and the debugger steps over it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public Property Connection() As System.Data.IDbConnection
            Get
                ' A connection stored through the setter always wins, even when one or more
                ' adapters hold a different connection of their own. None of the adapter fields
                ' are read on this path. Assigning Nothing clears the override, so the next read
                ' falls back to scanning the adapters again.
                If (Not (Me._connection) Is Nothing) Then
                    ' The object the setter received is returned unchanged. It is not opened,
                    ' checked or compared with any adapter's connection, so a caller that sets a
                    ' connection and reads it back gets exactly that object.
                    Return Me._connection
                End If
                ' The fallback scan returns the connection of the first adapter that both exists
                ' and has a connection. The order of these checks is the precedence: the products
                ' adapter is asked first and the object config value adapter last. Reordering the
                ' blocks changes which connection callers get whenever adapters disagree. For
                ' example, if the orders and news adapters each hold a different connection and no
                ' explicit one is set, the news connection is returned because its check comes
                ' earlier. The AndAlso short-circuits, so Connection is never read on an adapter
                ' field that is Nothing; a plain And would evaluate both sides and throw a
                ' NullReferenceException for every adapter not in use.
                If ((Not (Me._tblNorleviaProductsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaProductsTableAdapter.Connection) Is Nothing)) Then
                    ' The connection returned is the adapter's own object, not a copy, so opening
                    ' or closing it affects that adapter. Nothing is cached: every read of this
                    ' property repeats the scan, so the result follows whatever the adapters hold
                    ' at that moment. An adapter that exists but has no connection is skipped
                    ' rather than returned.
                    Return Me._tblNorleviaProductsTableAdapter.Connection
                End If
                ' Reached only after the products check declined, because that field is Nothing or
                ' its adapter reports no connection. Each later block runs only after every
                ' earlier block has declined in the same way.
                If ((Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaAddressesTableAdapter.Connection) Is Nothing)) Then
                    ' The adapter's Connection property is read twice for the winning adapter:
                    ' once in the test and once here for the Return value.
                    Return Me._tblNorleviaAddressesTableAdapter.Connection
                End If
                ' Third check. When the addresses and admin log adapters both hold connections,
                ' this block is never reached, because the addresses block has already returned.
                If ((Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaAdminLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAdminLogTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAffiliateLogTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaAffiliateLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAffiliateLogTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAffiliatePaymentsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaAffiliatePaymentsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAffiliatePaymentsTableAdapter.Connection
                End If
                ' Sixth check. With only the basket option values and basket values adapters
                ' assigned and both connected, the result comes from this block, one step ahead of
                ' the basket values check.
                If ((Not (Me._tblNorleviaBasketOptionValuesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaBasketOptionValuesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaBasketOptionValuesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaBasketValuesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaBasketValuesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaBasketValuesTableAdapter.Connection
                End If
                ' Eighth check. With only the coupons and news adapters assigned, both connected
                ' to different connections, the getter returns the coupons connection, since
                ' eighth comes before twelfth.
                If ((Not (Me._tblNorleviaCouponsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaCouponsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCouponsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCustomerGroupsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaCustomerGroupsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCustomerGroupsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaDestinationTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaDestinationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaDestinationTableAdapter.Connection
                End If
                ' Eleventh check. An adapter that exists but reports no connection costs one extra
                ' Connection read before the scan moves on. An adapter field that is Nothing costs
                ' only the reference test.
                If ((Not (Me._tblNorleviaInvoiceRowsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaInvoiceRowsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaInvoiceRowsTableAdapter.Connection
                End If
                ' Twelfth check, three blocks before the orders check. In the news-and-orders case
                ' this block returns first, so the orders adapter's connection is never read.
                If ((Not (Me._tblNorleviaNewsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaNewsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaNewsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaOptionGroupsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaOptionGroupsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaOptionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaOptionsTableAdapter.Connection
                End If
                ' Fifteenth check. It returns only after the first fourteen checks have declined,
                ' so if both news and orders are connected, the orders connection is reached only
                ' when the news adapter is removed or loses its connection.
                If ((Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaOrdersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaOrdersTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaPagesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaPagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaPagesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaProductOptionGroupLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaProductOptionGroupLinkTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaProductOptionLinkTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaProductOptionLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaProductOptionLinkTableAdapter.Connection
                End If
                ' Nineteenth check. With promotion parts unassigned and promotions connected, the
                ' scan passes this block after one reference test and returns at the next block.
                If ((Not (Me._tblNorleviaPromotionPartsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaPromotionPartsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaPromotionPartsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaPromotionsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaPromotionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaPromotionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaPromotionStringsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaPromotionStringsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaPromotionStringsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaQuantityDiscountsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaQuantityDiscountsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaQuantityDiscountsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaRelatedProductsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaRelatedProductsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaRelatedProductsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaReviewsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaReviewsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaReviewsTableAdapter.Connection
                End If
                ' Twenty-fifth check. No state is kept between calls, so removing an earlier
                ' adapter between two reads can make the second read return this adapter's
                ' connection instead.
                If ((Not (Me._tblNorleviaSavedBasketsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSavedBasketsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSavedBasketsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaStatisticsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaStatisticsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaStatisticsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSuppliersTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSuppliersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSuppliersTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaVersionOptionLinkTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaVersionOptionLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaVersionOptionLinkTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaWishListsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaWishListsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaWishListsTableAdapter.Connection
                End If
                ' Thirtieth check, the first after the alphabetical run ends at wish lists. Its
                ' position here mirrors the field list.
                If ((Not (Me._tblNorleviaLanguageElementsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaLanguageElementsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaLanguageElementsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaLanguageStringsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaLanguageStringsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaLanguageStringsTableAdapter.Connection
                End If
                ' Thirty-second check, with session values right after it. When both are
                ' connected, the sessions connection is returned.
                If ((Not (Me._tblNorleviaSessionsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSessionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSessionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSessionValuesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSessionValuesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSessionValuesTableAdapter.Connection
                End If
                ' Thirty-fourth check. When orders (fifteenth) and orders promotions both hold
                ' connections, this block is never reached.
                If ((Not (Me._tblNorleviaOrdersPromotionsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaOrdersPromotionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaOrdersPromotionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaKnowledgeBaseTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaKnowledgeBaseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaKnowledgeBaseTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSupportTicketTypesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSupportTicketTypesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSupportTicketTypesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSupportTicketsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSupportTicketsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSupportTicketsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSupportTicketMessagesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSupportTicketMessagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSupportTicketMessagesTableAdapter.Connection
                End If
                ' Thirty-ninth check. Reaching it means thirty-eight adapters have been skipped,
                ' each by a failed reference test or a Nothing connection.
                If ((Not (Me._tblNorleviaConfigTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaConfigTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaConfigTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaLoginsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaLoginsTableAdapter.Connection
                End If
                ' Forty-first check, one after logins. The users connection is returned only when
                ' the logins adapter is Nothing or unconnected.
                If ((Not (Me._tblNorleviaUsersTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaUsersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaUsersTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaCreditCardsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCreditCardsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaCurrenciesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCurrenciesTableAdapter.Connection
                End If
                ' Forty-fourth check. Categories comes before attributes, attribute values and
                ' category hierarchy, so among those four its connection is preferred.
                If ((Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaCategoriesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCategoriesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAttributesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaAttributesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAttributesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaAttributeValuesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaAttributeValuesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaAttributeValuesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaCategoryHierarchyTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaCategoryHierarchyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCategoryHierarchyTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaProductCategoryLinkTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaProductCategoryLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaProductCategoryLinkTableAdapter.Connection
                End If
                ' Forty-ninth check. It returns only when the customer groups check, ninth, has
                ' declined along with every other earlier check.
                If ((Not (Me._tblNorleviaCustomerGroupPricesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaCustomerGroupPricesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaCustomerGroupPricesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaVersionsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaVersionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaVersionsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaTaxRatesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaTaxRatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaTaxRatesTableAdapter.Connection
                End If
                ' Shipping methods, zones and rates occupy checks fifty-two to fifty-four in that
                ' order, so with all three connected the methods connection is returned.
                If ((Not (Me._tblNorleviaShippingMethodsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaShippingMethodsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaShippingMethodsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaShippingZonesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaShippingZonesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaShippingZonesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaShippingRatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaShippingRatesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSavedExportsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSavedExportsTableAdapter.Connection
                End If
                ' Fifty-sixth check. Language elements and language strings were tested at
                ' thirtieth and thirty-first, so this block runs only when both of them declined.
                If ((Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaLanguagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaLanguagesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaSearchStatisticsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaSearchStatisticsTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaMediaTypesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaMediaTypesTableAdapter.Connection
                End If
                If ((Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaMediaLinksTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaMediaLinksTableAdapter.Connection
                End If
                ' Sixtieth check. It can be reached only with no explicit connection set and all
                ' fifty-nine earlier blocks declined.
                If ((Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaObjectConfigTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblNorleviaObjectConfigTableAdapter.Connection
                End If
                ' If all 61 adapters exist and none has a connection, the getter has made 61
                ' reference tests and 61 Connection reads by the end of this test and then returns
                ' Nothing.
                If ((Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tblNorleviaObjectConfigValueTableAdapter.Connection) Is Nothing)) Then
                    ' This is the last adapter consulted. If it has no connection either, the
                    ' getter falls through to Nothing.
                    Return Me._tblNorleviaObjectConfigValueTableAdapter.Connection
                End If
                ' Nothing is returned when no explicit connection was set and no adapter holds
                ' one, including when every adapter field is Nothing. Callers must handle a
                ' Nothing result before opening the connection or starting a transaction on it.
                Return Nothing
            End Get
            Set(ByVal value As System.Data.IDbConnection)
                ' The setter only stores the value. It does not hand the connection to any
                ' adapter, and it does not open, close or check it. Adapters keep whatever
                ' connection they already had, so after this assignment the getter and an
                ' individual adapter can report different connections.
                Me._connection = value
            End Set
        End Property

        ''' <summary>
        ''' Number of adapter fields that are not Nothing, from 0 to 61. It says nothing about
        ''' connections or data, and it is recomputed on every read, so it reflects assignments made
        ''' since the last call. Like Connection, it is hidden from the designer's property grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                ' Each non-Nothing adapter adds exactly one. With only the products, orders and
                ' customer groups adapters assigned, the result is 3. With every adapter assigned,
                ' it is 61, which is far inside the Integer range.
                Dim count As Integer = 0
                ' Only the presence of the adapter is tested. An adapter with no connection still
                ' counts, so this number can be greater than zero while the Connection getter
                ' returns Nothing.
                If (Not (Me._tblNorleviaProductsTableAdapter) Is Nothing) Then
                    ' Fields start as Nothing, so on an instance where no adapter was assigned
                    ' every test fails and the result is 0. After the first check the count is 0
                    ' or 1, and after the k-th check it is at most k.
                    count = (count + 1)
                End If
                ' The checks follow the same 61 fields in the same order as the getter, but
                ' addition ignores order, so moving a check here changes no result. A new
                ' adapter's check can go anywhere in this list.
                If (Not (Me._tblNorleviaAddressesTableAdapter) Is Nothing) Then
                    ' Each test looks at one field, so the same adapter object stored in two
                    ' fields would add two.
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaAdminLogTableAdapter) Is Nothing) Then
                    ' After this third check the count is between 0 and 3, depending only on the
                    ' products, addresses and admin log fields.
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
                    ' Eighth check. With only the coupons and news adapters assigned, the final
                    ' result is 2 whether or not either holds a connection.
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
                    ' Twelfth check. The news adapter counts here even if, as in the getter's
                    ' example, its connection is the one returned. The count and the getter never
                    ' affect each other.
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaOptionGroupsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaOptionsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaOrdersTableAdapter) Is Nothing) Then
                    ' After this step the count is at most 15, one for each field tested so far.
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
                    ' Twentieth check. Promotion parts, promotions and promotion strings are three
                    ' separate fields, so with only those three assigned the result is 3.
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
                    ' Twenty-fifth increment. With the first twenty-five fields all assigned, the
                    ' count is exactly 25 at this point.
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
                    ' Thirtieth check, in the same non-alphabetical place as in the getter, though
                    ' here the place has no effect.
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
                    ' Orders promotions counts separately from orders, so assigning both adds two.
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
                    ' Thirty-ninth increment. A result of 39 or more means at least one adapter
                    ' from this point onward is assigned, since only thirty-eight checks come
                    ' before this one.
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaLoginsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaUsersTableAdapter) Is Nothing) Then
                    ' Forty-first check. The count does not depend on the explicit connection
                    ' field, which is not an adapter and is never tested here.
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCreditCardsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCurrenciesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaCategoriesTableAdapter) Is Nothing) Then
                    ' Forty-fourth increment, the first of the categories, attributes, attribute
                    ' values and category hierarchy checks.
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
                    ' Forty-ninth check. With customer groups and customer group prices both
                    ' assigned, they contribute two to the total.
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
                    ' With only shipping methods, zones and rates assigned, the count ends at 3.
                    ' Each of the three fields is tested once in this run of checks.
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaShippingRatesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSavedExportsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaLanguagesTableAdapter) Is Nothing) Then
                    ' Fifty-sixth increment. With every field up to languages assigned, the count
                    ' here is 56.
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaSearchStatisticsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaMediaTypesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaMediaLinksTableAdapter) Is Nothing) Then
                    ' Fifty-ninth check. With two checks left, the count at this point is at most
                    ' 59.
                    count = (count + 1)
                End If
                If (Not (Me._tblNorleviaObjectConfigTableAdapter) Is Nothing) Then
                    ' After this step the count is at most 60.
                    count = (count + 1)
                End If
                ' This is the last of the 61 checks. Any adapter field not tested in this list is
                ' left out of the count.
                If (Not (Me._tblNorleviaObjectConfigValueTableAdapter) Is Nothing) Then
                    ' The count reaching this line is between 0 and 60, so this final increment is
                    ' the only way the result becomes 61.
                    count = (count + 1)
                End If
                ' Zero means no adapter is in use. It does not mean the Connection getter returns
                ' Nothing, because an explicit connection may still be set.
                Return count
            End Get
        End Property
    End Class


End Namespace
