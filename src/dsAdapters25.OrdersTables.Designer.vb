Partial Public Class dsAdapters25
    Inherits Global.System.Data.DataSet
    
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaOrdersRow
            Get
                Return CType(Me.Rows(index),tblNorleviaOrdersRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOrdersRowChanging As tblNorleviaOrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOrdersRowChanged As tblNorleviaOrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOrdersRowDeleting As tblNorleviaOrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOrdersRowDeleted As tblNorleviaOrdersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaOrdersRow(ByVal row As tblNorleviaOrdersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaOrdersRow( _
                    ByVal O_CustomerID As Integer,  _
                    ByVal O_Details As String,  _
                    ByVal O_ShippingPrice As Single,  _
                    ByVal O_ShippingTax As Single,  _
                    ByVal O_DiscountPercentage As Single,  _
                    ByVal O_AffiliatePercentage As Single,  _
                    ByVal O_TotalPrice As Single,  _
                    ByVal O_Date As Date,  _
                    ByVal O_PurchaseOrderNo As String,  _
                    ByVal O_SecurityID As Integer,  _
                    ByVal O_Sent As Boolean,  _
                    ByVal O_Invoiced As Boolean,  _
                    ByVal O_Shipped As Boolean,  _
                    ByVal O_Paid As Boolean,  _
                    ByVal O_Status As String,  _
                    ByVal O_LastModified As Date,  _
                    ByVal O_WishListID As Integer,  _
                    ByVal O_CouponCode As String,  _
                    ByVal O_CouponDiscountTotal As Single,  _
                    ByVal O_PricesIncTax As Boolean,  _
                    ByVal O_TaxDue As Single,  _
                    ByVal O_PaymentGateWay As String,  _
                    ByVal O_ReferenceCode As String,  _
                    ByVal O_LanguageID As Byte,  _
                    ByVal O_CurrencyID As Byte,  _
                    ByVal O_TotalPriceGateway As Single,  _
                    ByVal O_CurrencyIDGateway As Byte,  _
                    ByVal O_AffiliatePaymentID As Integer,  _
                    ByVal O_AffiliateTotalPrice As Single,  _
                    ByVal O_SendOrderUpdateEmail As Boolean,  _
                    ByVal O_OrderHandlingCharge As Single,  _
                    ByVal O_OrderHandlingChargeTax As Single,  _
                    ByVal O_CurrencyRate As Single,  _
                    ByVal O_ShippingMethod As String,  _
                    ByVal O_BillingAddress As String,  _
                    ByVal O_ShippingAddress As String,  _
                    ByVal O_PromotionDiscountTotal As Single,  _
                    ByVal O_PromotionDescription As String,  _
                    ByVal O_Comments As String,  _
                    ByVal O_SentToQB As Boolean,  _
                    ByVal O_Notes As String,  _
                    ByVal O_Data As String) As tblNorleviaOrdersRow
            Dim rowtblNorleviaOrdersRow As tblNorleviaOrdersRow = CType(Me.NewRow,tblNorleviaOrdersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, O_CustomerID, O_Details, O_ShippingPrice, O_ShippingTax, O_DiscountPercentage, O_AffiliatePercentage, O_TotalPrice, O_Date, O_PurchaseOrderNo, O_SecurityID, O_Sent, O_Invoiced, O_Shipped, O_Paid, O_Status, O_LastModified, O_WishListID, O_CouponCode, O_CouponDiscountTotal, O_PricesIncTax, O_TaxDue, O_PaymentGateWay, O_ReferenceCode, O_LanguageID, O_CurrencyID, O_TotalPriceGateway, O_CurrencyIDGateway, O_AffiliatePaymentID, O_AffiliateTotalPrice, O_SendOrderUpdateEmail, O_OrderHandlingCharge, O_OrderHandlingChargeTax, O_CurrencyRate, O_ShippingMethod, O_BillingAddress, O_ShippingAddress, O_PromotionDiscountTotal, O_PromotionDescription, O_Comments, O_SentToQB, O_Notes, O_Data}
            rowtblNorleviaOrdersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaOrdersRow)
            Return rowtblNorleviaOrdersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByO_ID(ByVal O_ID As Integer) As tblNorleviaOrdersRow
            Return CType(Me.Rows.Find(New Object() {O_ID}),tblNorleviaOrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaOrdersDataTable = CType(MyBase.Clone,tblNorleviaOrdersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaOrdersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnO_ID = MyBase.Columns("O_ID")
            Me.columnO_CustomerID = MyBase.Columns("O_CustomerID")
            Me.columnO_Details = MyBase.Columns("O_Details")
            Me.columnO_ShippingPrice = MyBase.Columns("O_ShippingPrice")
            Me.columnO_ShippingTax = MyBase.Columns("O_ShippingTax")
            Me.columnO_DiscountPercentage = MyBase.Columns("O_DiscountPercentage")
            Me.columnO_AffiliatePercentage = MyBase.Columns("O_AffiliatePercentage")
            Me.columnO_TotalPrice = MyBase.Columns("O_TotalPrice")
            Me.columnO_Date = MyBase.Columns("O_Date")
            Me.columnO_PurchaseOrderNo = MyBase.Columns("O_PurchaseOrderNo")
            Me.columnO_SecurityID = MyBase.Columns("O_SecurityID")
            Me.columnO_Sent = MyBase.Columns("O_Sent")
            Me.columnO_Invoiced = MyBase.Columns("O_Invoiced")
            Me.columnO_Shipped = MyBase.Columns("O_Shipped")
            Me.columnO_Paid = MyBase.Columns("O_Paid")
            Me.columnO_Status = MyBase.Columns("O_Status")
            Me.columnO_LastModified = MyBase.Columns("O_LastModified")
            Me.columnO_WishListID = MyBase.Columns("O_WishListID")
            Me.columnO_CouponCode = MyBase.Columns("O_CouponCode")
            Me.columnO_CouponDiscountTotal = MyBase.Columns("O_CouponDiscountTotal")
            Me.columnO_PricesIncTax = MyBase.Columns("O_PricesIncTax")
            Me.columnO_TaxDue = MyBase.Columns("O_TaxDue")
            Me.columnO_PaymentGateWay = MyBase.Columns("O_PaymentGateWay")
            Me.columnO_ReferenceCode = MyBase.Columns("O_ReferenceCode")
            Me.columnO_LanguageID = MyBase.Columns("O_LanguageID")
            Me.columnO_CurrencyID = MyBase.Columns("O_CurrencyID")
            Me.columnO_TotalPriceGateway = MyBase.Columns("O_TotalPriceGateway")
            Me.columnO_CurrencyIDGateway = MyBase.Columns("O_CurrencyIDGateway")
            Me.columnO_AffiliatePaymentID = MyBase.Columns("O_AffiliatePaymentID")
            Me.columnO_AffiliateTotalPrice = MyBase.Columns("O_AffiliateTotalPrice")
            Me.columnO_SendOrderUpdateEmail = MyBase.Columns("O_SendOrderUpdateEmail")
            Me.columnO_OrderHandlingCharge = MyBase.Columns("O_OrderHandlingCharge")
            Me.columnO_OrderHandlingChargeTax = MyBase.Columns("O_OrderHandlingChargeTax")
            Me.columnO_CurrencyRate = MyBase.Columns("O_CurrencyRate")
            Me.columnO_ShippingMethod = MyBase.Columns("O_ShippingMethod")
            Me.columnO_BillingAddress = MyBase.Columns("O_BillingAddress")
            Me.columnO_ShippingAddress = MyBase.Columns("O_ShippingAddress")
            Me.columnO_PromotionDiscountTotal = MyBase.Columns("O_PromotionDiscountTotal")
            Me.columnO_PromotionDescription = MyBase.Columns("O_PromotionDescription")
            Me.columnO_Comments = MyBase.Columns("O_Comments")
            Me.columnO_SentToQB = MyBase.Columns("O_SentToQB")
            Me.columnO_Notes = MyBase.Columns("O_Notes")
            Me.columnO_Data = MyBase.Columns("O_Data")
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
            Me.columnO_Comments = New Global.System.Data.DataColumn("O_Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_Comments)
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
        Public Function NewtblNorleviaOrdersRow() As tblNorleviaOrdersRow
            Return CType(Me.NewRow,tblNorleviaOrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaOrdersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaOrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblNorleviaOrdersRowChanged(Me, New tblNorleviaOrdersRowChangeEvent(CType(e.Row,tblNorleviaOrdersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblNorleviaOrdersRowChanging(Me, New tblNorleviaOrdersRowChangeEvent(CType(e.Row,tblNorleviaOrdersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblNorleviaOrdersRowDeleted(Me, New tblNorleviaOrdersRowChangeEvent(CType(e.Row,tblNorleviaOrdersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblNorleviaOrdersRowDeleting(Me, New tblNorleviaOrdersRowChangeEvent(CType(e.Row,tblNorleviaOrdersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaOrdersRow(ByVal row As tblNorleviaOrdersRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
