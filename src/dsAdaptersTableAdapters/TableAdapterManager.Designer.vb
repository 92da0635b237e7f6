Namespace dsAdaptersTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _productsAdapter As ProductsAdapter
        
        Private _addressesAdapter As AddressesAdapter
        
        Private _adminLogAdapter As AdminLogAdapter
        
        Private _affiliateLogAdapter As AffiliateLogAdapter
        
        Private _affiliatePaymentsAdapter As AffiliatePaymentsAdapter
        
        Private _basketOptionValuesAdapter As BasketOptionValuesAdapter
        
        Private _basketValuesAdapter As BasketValuesAdapter
        
        Private _couponsAdapter As CouponsAdapter
        
        Private _customerGroupsAdapter As CustomerGroupsAdapter
        
        Private _destinationAdapter As DestinationAdapter
        
        Private _invoiceRowsAdapter As InvoiceRowsAdapter
        
        Private _newsAdapter As NewsAdapter
        
        Private _optionGroupsAdapter As OptionGroupsAdapter
        
        Private _optionsAdapter As OptionsAdapter
        
        Private _ordersAdapter As OrdersAdapter
        
        Private _pagesAdapter As PagesAdapter
        
        Private _productOptionGroupLinkAdapter As ProductOptionGroupLinkAdapter
        
        Private _productOptionLinkAdapter As ProductOptionLinkAdapter
        
        Private _promotionPartsAdapter As PromotionPartsAdapter
        
        Private _promotionsAdapter As PromotionsAdapter
        
        Private _promotionStringsAdapter As PromotionStringsAdapter
        
        Private _quantityDiscountsAdapter As QuantityDiscountsAdapter
        
        Private _relatedProductsAdapter As RelatedProductsAdapter
        
        Private _reviewsAdapter As ReviewsAdapter
        
        Private _savedBasketsAdapter As SavedBasketsAdapter
        
        Private _statisticsAdapter As StatisticsAdapter
        
        Private _suppliersAdapter As SuppliersAdapter
        
        Private _versionOptionLinkAdapter As VersionOptionLinkAdapter
        
        Private _wishListsAdapter As WishListsAdapter
        
        Private _languageElementsAdapter As LanguageElementsAdapter
        
        Private _languageStringsAdapter As LanguageStringsAdapter
        
        Private _sessionsAdapter As SessionsAdapter
        
        Private _sessionValuesAdapter As SessionValuesAdapter
        
        Private _ordersPromotionsAdapter As OrdersPromotionsAdapter
        
        Private _knowledgeBaseAdapter As KnowledgeBaseAdapter
        
        Private _supportTicketTypesAdapter As SupportTicketTypesAdapter
        
        Private _supportTicketsAdapter As SupportTicketsAdapter
        
        Private _supportTicketMessagesAdapter As SupportTicketMessagesAdapter
        
        Private _configAdapter As ConfigAdapter
        
        Private _loginsAdapter As LoginsAdapter
        
        Private _usersAdapter As UsersAdapter
        
        Private _languagesTableAdapter As LanguagesTableAdapter
        
        Private _creditCardsTableAdapter As CreditCardsTableAdapter
        
        Private _currenciesTableAdapter As CurrenciesTableAdapter
        
        Private _categoriesAdapter As CategoriesAdapter
        
        Private _attributesAdapter As AttributesAdapter
        
        Private _attributeValuesAdapter As AttributeValuesAdapter
        
        Private _categoryHierarchyAdapter As CategoryHierarchyAdapter
        
        Private _productCategoryLinkTableAdapter As ProductCategoryLinkTableAdapter
        
        Private _customerGroupPricesTableAdapter As CustomerGroupPricesTableAdapter
        
        Private _versionsAdapter As VersionsAdapter
        
        Private _taxRatesAdapter As TaxRatesAdapter
        
        Private _shippingMethodsAdapter As ShippingMethodsAdapter
        
        Private _shippingZonesAdapter As ShippingZonesAdapter
        
        Private _shippingRatesAdapter As ShippingRatesAdapter
        
        Private _savedExportsAdapter As SavedExportsAdapter
        
        Private _searchStatisticsAdapter As SearchStatisticsAdapter
        
        Private _mediaTypesAdapter As MediaTypesAdapter
        
        Private _mediaLinksAdapter As MediaLinksAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UsersAdapter() As UsersAdapter
            Get
                Return Me._usersAdapter
            End Get
            Set
                Me._usersAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LanguagesTableAdapter() As LanguagesTableAdapter
            Get
                Return Me._languagesTableAdapter
            End Get
            Set
                Me._languagesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CreditCardsTableAdapter() As CreditCardsTableAdapter
            Get
                Return Me._creditCardsTableAdapter
            End Get
            Set
                Me._creditCardsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CurrenciesTableAdapter() As CurrenciesTableAdapter
            Get
                Return Me._currenciesTableAdapter
            End Get
            Set
                Me._currenciesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CategoriesAdapter() As CategoriesAdapter
            Get
                Return Me._categoriesAdapter
            End Get
            Set
                Me._categoriesAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AttributesAdapter() As AttributesAdapter
            Get
                Return Me._attributesAdapter
            End Get
            Set
                Me._attributesAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AttributeValuesAdapter() As AttributeValuesAdapter
            Get
                Return Me._attributeValuesAdapter
            End Get
            Set
                Me._attributeValuesAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CategoryHierarchyAdapter() As CategoryHierarchyAdapter
            Get
                Return Me._categoryHierarchyAdapter
            End Get
            Set
                Me._categoryHierarchyAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ProductCategoryLinkTableAdapter() As ProductCategoryLinkTableAdapter
            Get
                Return Me._productCategoryLinkTableAdapter
            End Get
            Set
                Me._productCategoryLinkTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CustomerGroupPricesTableAdapter() As CustomerGroupPricesTableAdapter
            Get
                Return Me._customerGroupPricesTableAdapter
            End Get
            Set
                Me._customerGroupPricesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VersionsAdapter() As VersionsAdapter
            Get
                Return Me._versionsAdapter
            End Get
            Set
                Me._versionsAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TaxRatesAdapter() As TaxRatesAdapter
            Get
                Return Me._taxRatesAdapter
            End Get
            Set
                Me._taxRatesAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ShippingMethodsAdapter() As ShippingMethodsAdapter
            Get
                Return Me._shippingMethodsAdapter
            End Get
            Set
                Me._shippingMethodsAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ShippingZonesAdapter() As ShippingZonesAdapter
            Get
                Return Me._shippingZonesAdapter
            End Get
            Set
                Me._shippingZonesAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ShippingRatesAdapter() As ShippingRatesAdapter
            Get
                Return Me._shippingRatesAdapter
            End Get
            Set
                Me._shippingRatesAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SavedExportsAdapter() As SavedExportsAdapter
            Get
                Return Me._savedExportsAdapter
            End Get
            Set
                Me._savedExportsAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SearchStatisticsAdapter() As SearchStatisticsAdapter
            Get
                Return Me._searchStatisticsAdapter
            End Get
            Set
                Me._searchStatisticsAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MediaTypesAdapter() As MediaTypesAdapter
            Get
                Return Me._mediaTypesAdapter
            End Get
            Set
                Me._mediaTypesAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MediaLinksAdapter() As MediaLinksAdapter
            Get
                Return Me._mediaLinksAdapter
            End Get
            Set
                Me._mediaLinksAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._productsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._productsAdapter.Connection) Is Nothing)) Then
                    Return Me._productsAdapter.Connection
                End If
                If ((Not (Me._addressesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._addressesAdapter.Connection) Is Nothing)) Then
                    Return Me._addressesAdapter.Connection
                End If
                If ((Not (Me._adminLogAdapter) Is Nothing)  _
                            AndAlso (Not (Me._adminLogAdapter.Connection) Is Nothing)) Then
                    Return Me._adminLogAdapter.Connection
                End If
                If ((Not (Me._affiliateLogAdapter) Is Nothing)  _
                            AndAlso (Not (Me._affiliateLogAdapter.Connection) Is Nothing)) Then
                    Return Me._affiliateLogAdapter.Connection
                End If
                If ((Not (Me._affiliatePaymentsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._affiliatePaymentsAdapter.Connection) Is Nothing)) Then
                    Return Me._affiliatePaymentsAdapter.Connection
                End If
                If ((Not (Me._basketOptionValuesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._basketOptionValuesAdapter.Connection) Is Nothing)) Then
                    Return Me._basketOptionValuesAdapter.Connection
                End If
                If ((Not (Me._basketValuesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._basketValuesAdapter.Connection) Is Nothing)) Then
                    Return Me._basketValuesAdapter.Connection
                End If
                If ((Not (Me._couponsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._couponsAdapter.Connection) Is Nothing)) Then
                    Return Me._couponsAdapter.Connection
                End If
                If ((Not (Me._customerGroupsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._customerGroupsAdapter.Connection) Is Nothing)) Then
                    Return Me._customerGroupsAdapter.Connection
                End If
                If ((Not (Me._destinationAdapter) Is Nothing)  _
                            AndAlso (Not (Me._destinationAdapter.Connection) Is Nothing)) Then
                    Return Me._destinationAdapter.Connection
                End If
                If ((Not (Me._invoiceRowsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._invoiceRowsAdapter.Connection) Is Nothing)) Then
                    Return Me._invoiceRowsAdapter.Connection
                End If
                If ((Not (Me._newsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._newsAdapter.Connection) Is Nothing)) Then
                    Return Me._newsAdapter.Connection
                End If
                If ((Not (Me._optionGroupsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._optionGroupsAdapter.Connection) Is Nothing)) Then
                    Return Me._optionGroupsAdapter.Connection
                End If
                If ((Not (Me._optionsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._optionsAdapter.Connection) Is Nothing)) Then
                    Return Me._optionsAdapter.Connection
                End If
                If ((Not (Me._ordersAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ordersAdapter.Connection) Is Nothing)) Then
                    Return Me._ordersAdapter.Connection
                End If
                If ((Not (Me._pagesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pagesAdapter.Connection) Is Nothing)) Then
                    Return Me._pagesAdapter.Connection
                End If
                If ((Not (Me._productOptionGroupLinkAdapter) Is Nothing)  _
                            AndAlso (Not (Me._productOptionGroupLinkAdapter.Connection) Is Nothing)) Then
                    Return Me._productOptionGroupLinkAdapter.Connection
                End If
                If ((Not (Me._productOptionLinkAdapter) Is Nothing)  _
                            AndAlso (Not (Me._productOptionLinkAdapter.Connection) Is Nothing)) Then
                    Return Me._productOptionLinkAdapter.Connection
                End If
                If ((Not (Me._promotionPartsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._promotionPartsAdapter.Connection) Is Nothing)) Then
                    Return Me._promotionPartsAdapter.Connection
                End If
                If ((Not (Me._promotionsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._promotionsAdapter.Connection) Is Nothing)) Then
                    Return Me._promotionsAdapter.Connection
                End If
                If ((Not (Me._promotionStringsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._promotionStringsAdapter.Connection) Is Nothing)) Then
                    Return Me._promotionStringsAdapter.Connection
                End If
                If ((Not (Me._quantityDiscountsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._quantityDiscountsAdapter.Connection) Is Nothing)) Then
                    Return Me._quantityDiscountsAdapter.Connection
                End If
                If ((Not (Me._relatedProductsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._relatedProductsAdapter.Connection) Is Nothing)) Then
                    Return Me._relatedProductsAdapter.Connection
                End If
                If ((Not (Me._reviewsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reviewsAdapter.Connection) Is Nothing)) Then
                    Return Me._reviewsAdapter.Connection
                End If
                If ((Not (Me._savedBasketsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._savedBasketsAdapter.Connection) Is Nothing)) Then
                    Return Me._savedBasketsAdapter.Connection
                End If
                If ((Not (Me._statisticsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._statisticsAdapter.Connection) Is Nothing)) Then
                    Return Me._statisticsAdapter.Connection
                End If
                If ((Not (Me._suppliersAdapter) Is Nothing)  _
                            AndAlso (Not (Me._suppliersAdapter.Connection) Is Nothing)) Then
                    Return Me._suppliersAdapter.Connection
                End If
                If ((Not (Me._versionOptionLinkAdapter) Is Nothing)  _
                            AndAlso (Not (Me._versionOptionLinkAdapter.Connection) Is Nothing)) Then
                    Return Me._versionOptionLinkAdapter.Connection
                End If
                If ((Not (Me._wishListsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._wishListsAdapter.Connection) Is Nothing)) Then
                    Return Me._wishListsAdapter.Connection
                End If
                If ((Not (Me._languageElementsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._languageElementsAdapter.Connection) Is Nothing)) Then
                    Return Me._languageElementsAdapter.Connection
                End If
                If ((Not (Me._languageStringsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._languageStringsAdapter.Connection) Is Nothing)) Then
                    Return Me._languageStringsAdapter.Connection
                End If
                If ((Not (Me._sessionsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sessionsAdapter.Connection) Is Nothing)) Then
                    Return Me._sessionsAdapter.Connection
                End If
                If ((Not (Me._sessionValuesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sessionValuesAdapter.Connection) Is Nothing)) Then
                    Return Me._sessionValuesAdapter.Connection
                End If
                If ((Not (Me._ordersPromotionsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ordersPromotionsAdapter.Connection) Is Nothing)) Then
                    Return Me._ordersPromotionsAdapter.Connection
                End If
                If ((Not (Me._knowledgeBaseAdapter) Is Nothing)  _
                            AndAlso (Not (Me._knowledgeBaseAdapter.Connection) Is Nothing)) Then
                    Return Me._knowledgeBaseAdapter.Connection
                End If
                If ((Not (Me._supportTicketTypesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supportTicketTypesAdapter.Connection) Is Nothing)) Then
                    Return Me._supportTicketTypesAdapter.Connection
                End If
                If ((Not (Me._supportTicketsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supportTicketsAdapter.Connection) Is Nothing)) Then
                    Return Me._supportTicketsAdapter.Connection
                End If
                If ((Not (Me._supportTicketMessagesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supportTicketMessagesAdapter.Connection) Is Nothing)) Then
                    Return Me._supportTicketMessagesAdapter.Connection
                End If
                If ((Not (Me._configAdapter) Is Nothing)  _
                            AndAlso (Not (Me._configAdapter.Connection) Is Nothing)) Then
                    Return Me._configAdapter.Connection
                End If
                If ((Not (Me._loginsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loginsAdapter.Connection) Is Nothing)) Then
                    Return Me._loginsAdapter.Connection
                End If
                If ((Not (Me._usersAdapter) Is Nothing)  _
                            AndAlso (Not (Me._usersAdapter.Connection) Is Nothing)) Then
                    Return Me._usersAdapter.Connection
                End If
                If ((Not (Me._languagesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._languagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._languagesTableAdapter.Connection
                End If
                If ((Not (Me._creditCardsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._creditCardsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._creditCardsTableAdapter.Connection
                End If
                If ((Not (Me._currenciesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._currenciesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._currenciesTableAdapter.Connection
                End If
                If ((Not (Me._categoriesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._categoriesAdapter.Connection) Is Nothing)) Then
                    Return Me._categoriesAdapter.Connection
                End If
                If ((Not (Me._attributesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._attributesAdapter.Connection) Is Nothing)) Then
                    Return Me._attributesAdapter.Connection
                End If
                If ((Not (Me._attributeValuesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._attributeValuesAdapter.Connection) Is Nothing)) Then
                    Return Me._attributeValuesAdapter.Connection
                End If
                If ((Not (Me._categoryHierarchyAdapter) Is Nothing)  _
                            AndAlso (Not (Me._categoryHierarchyAdapter.Connection) Is Nothing)) Then
                    Return Me._categoryHierarchyAdapter.Connection
                End If
                If ((Not (Me._productCategoryLinkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._productCategoryLinkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._productCategoryLinkTableAdapter.Connection
                End If
                If ((Not (Me._customerGroupPricesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._customerGroupPricesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._customerGroupPricesTableAdapter.Connection
                End If
                If ((Not (Me._versionsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._versionsAdapter.Connection) Is Nothing)) Then
                    Return Me._versionsAdapter.Connection
                End If
                If ((Not (Me._taxRatesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taxRatesAdapter.Connection) Is Nothing)) Then
                    Return Me._taxRatesAdapter.Connection
                End If
                If ((Not (Me._shippingMethodsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._shippingMethodsAdapter.Connection) Is Nothing)) Then
                    Return Me._shippingMethodsAdapter.Connection
                End If
                If ((Not (Me._shippingZonesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._shippingZonesAdapter.Connection) Is Nothing)) Then
                    Return Me._shippingZonesAdapter.Connection
                End If
                If ((Not (Me._shippingRatesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._shippingRatesAdapter.Connection) Is Nothing)) Then
                    Return Me._shippingRatesAdapter.Connection
                End If
                If ((Not (Me._savedExportsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._savedExportsAdapter.Connection) Is Nothing)) Then
                    Return Me._savedExportsAdapter.Connection
                End If
                If ((Not (Me._searchStatisticsAdapter) Is Nothing)  _
                            AndAlso (Not (Me._searchStatisticsAdapter.Connection) Is Nothing)) Then
                    Return Me._searchStatisticsAdapter.Connection
                End If
                If ((Not (Me._mediaTypesAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mediaTypesAdapter.Connection) Is Nothing)) Then
                    Return Me._mediaTypesAdapter.Connection
                End If
                If ((Not (Me._mediaLinksAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mediaLinksAdapter.Connection) Is Nothing)) Then
                    Return Me._mediaLinksAdapter.Connection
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
                If (Not (Me._productsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._addressesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._adminLogAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._affiliateLogAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._affiliatePaymentsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._basketOptionValuesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._basketValuesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._couponsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._customerGroupsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._destinationAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._invoiceRowsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._newsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._optionGroupsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._optionsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ordersAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pagesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._productOptionGroupLinkAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._productOptionLinkAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._promotionPartsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._promotionsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._promotionStringsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._quantityDiscountsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._relatedProductsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reviewsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._savedBasketsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._statisticsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._suppliersAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._versionOptionLinkAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wishListsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._languageElementsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._languageStringsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sessionsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sessionValuesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ordersPromotionsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._knowledgeBaseAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supportTicketTypesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supportTicketsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supportTicketMessagesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._configAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loginsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._usersAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._languagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._creditCardsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._currenciesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._categoriesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._attributesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._attributeValuesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._categoryHierarchyAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._productCategoryLinkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._customerGroupPricesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._versionsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taxRatesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shippingMethodsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shippingZonesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shippingRatesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._savedExportsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._searchStatisticsAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mediaTypesAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mediaLinksAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
