Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaOrdersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_SecurityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_SecurityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_SecurityID' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_SecurityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Sent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_SentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Sent' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_SentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Invoiced() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_InvoicedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Invoiced' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_InvoicedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Shipped() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_ShippedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Shipped' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_ShippedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Paid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_PaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Paid' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Status' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_LastModified() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_LastModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_LastModified' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_LastModifiedColumn) = value
            End Set
        End Property
        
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
        Public Property O_CouponDiscountTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CouponDiscountTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_CouponDiscountTotal' in table 'tblNorleviaOrders' is DBNul"& _ 
                            "l.", e)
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
        Public Property O_TotalPriceGateway() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_TotalPriceGatewayColumn),Decimal)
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
        Public Property O_AffiliateTotalPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_AffiliateTotalPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_AffiliateTotalPrice' in table 'tblNorleviaOrders' is DBNull.", e)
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
        Public Property O_OrderHandlingCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_OrderHandlingChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_OrderHandlingCharge' in table 'tblNorleviaOrders' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_OrderHandlingChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_OrderHandlingChargeTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_OrderHandlingChargeTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_OrderHandlingChargeTax' in table 'tblNorleviaOrders' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_OrderHandlingChargeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_CurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CurrencyRateColumn),Decimal)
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
        Public Property O_PromotionDiscountTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_PromotionDiscountTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_PromotionDiscountTotal' in table 'tblNorleviaOrders' is DBN"& _ 
                            "ull.", e)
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
        
    End Class
    
End Class
