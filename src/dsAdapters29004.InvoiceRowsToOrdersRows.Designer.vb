Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaInvoiceRowsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaInvoiceRows As tblNorleviaInvoiceRowsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIR_OrderNumberIDNull()
            Me(Me.tabletblNorleviaInvoiceRows.IR_OrderNumberIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIR_VersionCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaInvoiceRows.IR_VersionCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIR_VersionCodeNull()
            Me(Me.tabletblNorleviaInvoiceRows.IR_VersionCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIR_VersionNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaInvoiceRows.IR_VersionNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIR_VersionNameNull()
            Me(Me.tabletblNorleviaInvoiceRows.IR_VersionNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIR_QuantityNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaInvoiceRows.IR_QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIR_QuantityNull()
            Me(Me.tabletblNorleviaInvoiceRows.IR_QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIR_PricePerItemNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaInvoiceRows.IR_PricePerItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIR_PricePerItemNull()
            Me(Me.tabletblNorleviaInvoiceRows.IR_PricePerItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIR_TaxPerItemNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaInvoiceRows.IR_TaxPerItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIR_TaxPerItemNull()
            Me(Me.tabletblNorleviaInvoiceRows.IR_TaxPerItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIR_OptionsTextNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaInvoiceRows.IR_OptionsTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIR_OptionsTextNull()
            Me(Me.tabletblNorleviaInvoiceRows.IR_OptionsTextColumn) = Global.System.Convert.DBNull
        End Sub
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaNews.N_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaNews.N_IDColumn) = value
            End Set
        End Property
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPTG_BackendName' in table 'tblNorleviaOptionGroups' is D"& _ 
                            "BNull.", e)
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
        Public Property OPTG_DefOrderByValue() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOptionGroups.OPTG_DefOrderByValueColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPTG_DefOrderByValue' in table 'tblNorleviaOptionGroups' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPT_OptionGroupID' in table 'tblNorleviaOptions' is DBNul"& _ 
                            "l.", e)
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
        Public Property OPT_DefPriceChange() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOptions.OPT_DefPriceChangeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPT_DefPriceChange' in table 'tblNorleviaOptions' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPT_DefWeightChange' in table 'tblNorleviaOptions' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPT_DefOrderByValue' in table 'tblNorleviaOptions' is DBNu"& _ 
                            "ll.", e)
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
        Public Property O_ShippingPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_ShippingPriceColumn),Decimal)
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
        Public Property O_ShippingTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_ShippingTaxColumn),Decimal)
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
        Public Property O_DiscountPercentage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_DiscountPercentageColumn),Decimal)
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
        Public Property O_AffiliatePercentage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_AffiliatePercentageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O_AffiliatePercentage' in table 'tblNorleviaOrders' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrders.O_AffiliatePercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_TotalPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaOrders.O_TotalPriceColumn),Decimal)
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
        
    End Class
    
End Class
