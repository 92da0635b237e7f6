Option Strict Off
Option Explicit On

Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaOrdersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_WishListID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_WishListIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_WishListID' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_WishListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_CouponCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CouponCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_CouponCode' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_CouponCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_CouponDiscountTotal() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CouponDiscountTotalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_CouponDiscountTotal' in table 'tblNorleviaOrders' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_CouponDiscountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_PricesIncTax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_PricesIncTaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_PricesIncTax' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_PricesIncTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_TaxDue() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_TaxDueColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_TaxDue' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_TaxDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_PaymentGateWay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_PaymentGateWayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_PaymentGateWay' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_PaymentGateWayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_ReferenceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_ReferenceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_ReferenceCode' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_ReferenceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_LanguageID() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_LanguageIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_LanguageID' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_LanguageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_CurrencyID() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CurrencyIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_CurrencyID' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_CurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_TotalPriceGateway() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_TotalPriceGatewayColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_TotalPriceGateway' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_TotalPriceGatewayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_CurrencyIDGateway() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CurrencyIDGatewayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_CurrencyIDGateway' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_CurrencyIDGatewayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_AffiliatePaymentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_AffiliatePaymentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_AffiliatePaymentID' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_AffiliatePaymentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_AffiliateTotalPrice() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_AffiliateTotalPriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_AffiliateTotalPrice' in table 'tblNorleviaOrders' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_AffiliateTotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_SendOrderUpdateEmail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_SendOrderUpdateEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_SendOrderUpdateEmail' in table 'tblNorleviaOrders' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_SendOrderUpdateEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_OrderHandlingCharge() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_OrderHandlingChargeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_OrderHandlingCharge' in table 'tblNorleviaOrders' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_OrderHandlingChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_OrderHandlingChargeTax() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_OrderHandlingChargeTaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_OrderHandlingChargeTax' in table 'tblNorleviaOrders' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_OrderHandlingChargeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_CurrencyRate() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CurrencyRateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_CurrencyRate' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_ShippingMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_ShippingMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_ShippingMethod' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_ShippingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_BillingAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_BillingAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_BillingAddress' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_BillingAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_ShippingAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_ShippingAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_ShippingAddress' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_ShippingAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_PromotionDiscountTotal() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_PromotionDiscountTotalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_PromotionDiscountTotal' in table 'tblNorleviaOrders' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_PromotionDiscountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_PromotionDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_PromotionDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_PromotionDescription' in table 'tblNorleviaOrders' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_PromotionDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Comments' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_SentToQB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_SentToQBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_SentToQB' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_SentToQBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Notes' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Data() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_DataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Data' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_CustomerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_CustomerIDNull()
            Me(Me.tabletblNorleviaOrders.O_CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_DetailsNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_DetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_DetailsNull()
            Me(Me.tabletblNorleviaOrders.O_DetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_ShippingPriceNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_ShippingPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_ShippingPriceNull()
            Me(Me.tabletblNorleviaOrders.O_ShippingPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_ShippingTaxNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_ShippingTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_ShippingTaxNull()
            Me(Me.tabletblNorleviaOrders.O_ShippingTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_DiscountPercentageNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_DiscountPercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_DiscountPercentageNull()
            Me(Me.tabletblNorleviaOrders.O_DiscountPercentageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_AffiliatePercentageNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_AffiliatePercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_AffiliatePercentageNull()
            Me(Me.tabletblNorleviaOrders.O_AffiliatePercentageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_TotalPriceNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_TotalPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_TotalPriceNull()
            Me(Me.tabletblNorleviaOrders.O_TotalPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_DateNull()
            Me(Me.tabletblNorleviaOrders.O_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_PurchaseOrderNoNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_PurchaseOrderNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_PurchaseOrderNoNull()
            Me(Me.tabletblNorleviaOrders.O_PurchaseOrderNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_SecurityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_SecurityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_SecurityIDNull()
            Me(Me.tabletblNorleviaOrders.O_SecurityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_SentNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_SentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_SentNull()
            Me(Me.tabletblNorleviaOrders.O_SentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO_InvoicedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOrders.O_InvoicedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO_InvoicedNull()
            Me(Me.tabletblNorleviaOrders.O_InvoicedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
