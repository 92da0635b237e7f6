Option Strict Off
Option Explicit On

Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaNewsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaNews As tblNorleviaNewsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_DateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaNews.N_DateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_DateCreated' in table 'tblNorleviaNews' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaNews.N_DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_LastUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaNews.N_LastUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_LastUpdated' in table 'tblNorleviaNews' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaNews.N_LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_DateCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaNews.N_DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_DateCreatedNull()
            Me(Me.tabletblNorleviaNews.N_DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_LastUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaNews.N_LastUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_LastUpdatedNull()
            Me(Me.tabletblNorleviaNews.N_LastUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPTG_ID() As Short
            Get
                Return CType(Me(Me.tabletblNorleviaOptionGroups.OPTG_IDColumn),Short)
            End Get
            Set
                Me(Me.tabletblNorleviaOptionGroups.OPTG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPTG_BackendName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOptionGroups.OPTG_BackendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPTG_BackendName' in table 'tblNorleviaOptionGroups' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOptionGroups.OPTG_BackendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPTG_OptionDisplayType() As String
            Get
                Return CType(Me(Me.tabletblNorleviaOptionGroups.OPTG_OptionDisplayTypeColumn),String)
            End Get
            Set
                Me(Me.tabletblNorleviaOptionGroups.OPTG_OptionDisplayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPTG_DefOrderByValue() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOptionGroups.OPTG_DefOrderByValueColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPTG_DefOrderByValue' in table 'tblNorleviaOptionGroups' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOptionGroups.OPTG_DefOrderByValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPTG_BackendNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOptionGroups.OPTG_BackendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPTG_BackendNameNull()
            Me(Me.tabletblNorleviaOptionGroups.OPTG_BackendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPTG_DefOrderByValueNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOptionGroups.OPTG_DefOrderByValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPTG_DefOrderByValueNull()
            Me(Me.tabletblNorleviaOptionGroups.OPTG_DefOrderByValueColumn) = Global.System.Convert.DBNull
        End Sub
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPT_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaOptions.OPT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaOptions.OPT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPT_OptionGroupID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOptions.OPT_OptionGroupIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPT_OptionGroupID' in table 'tblNorleviaOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOptions.OPT_OptionGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPT_CheckBoxValue() As Boolean
            Get
                Return CType(Me(Me.tabletblNorleviaOptions.OPT_CheckBoxValueColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNorleviaOptions.OPT_CheckBoxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPT_DefPriceChange() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOptions.OPT_DefPriceChangeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPT_DefPriceChange' in table 'tblNorleviaOptions' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOptions.OPT_DefPriceChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPT_DefWeightChange() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOptions.OPT_DefWeightChangeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPT_DefWeightChange' in table 'tblNorleviaOptions' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOptions.OPT_DefWeightChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPT_DefOrderByValue() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOptions.OPT_DefOrderByValueColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPT_DefOrderByValue' in table 'tblNorleviaOptions' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOptions.OPT_DefOrderByValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPT_OptionGroupIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOptions.OPT_OptionGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPT_OptionGroupIDNull()
            Me(Me.tabletblNorleviaOptions.OPT_OptionGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPT_DefPriceChangeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOptions.OPT_DefPriceChangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPT_DefPriceChangeNull()
            Me(Me.tabletblNorleviaOptions.OPT_DefPriceChangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPT_DefWeightChangeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOptions.OPT_DefWeightChangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPT_DefWeightChangeNull()
            Me(Me.tabletblNorleviaOptions.OPT_DefWeightChangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPT_DefOrderByValueNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaOptions.OPT_DefOrderByValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPT_DefOrderByValueNull()
            Me(Me.tabletblNorleviaOptions.OPT_DefOrderByValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaOrdersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaOrders As tblNorleviaOrdersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaOrders = CType(Me.Table,tblNorleviaOrdersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaOrders.O_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_CustomerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_CustomerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_CustomerID' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Details() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_DetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Details' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_DetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_ShippingPrice() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_ShippingPriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_ShippingPrice' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_ShippingPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_ShippingTax() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_ShippingTaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_ShippingTax' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_ShippingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_DiscountPercentage() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_DiscountPercentageColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_DiscountPercentage' in table 'tblNorleviaOrders' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_DiscountPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_AffiliatePercentage() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_AffiliatePercentageColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_AffiliatePercentage' in table 'tblNorleviaOrders' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_AffiliatePercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_TotalPrice() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_TotalPriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_TotalPrice' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_TotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_Date' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_PurchaseOrderNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_PurchaseOrderNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_PurchaseOrderNo' in table 'tblNorleviaOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_PurchaseOrderNoColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
