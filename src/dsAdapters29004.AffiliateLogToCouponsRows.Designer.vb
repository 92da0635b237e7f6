Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaAffiliateLogRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaAffiliateLog As tblNorleviaAffiliateLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAFLG_DateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAffiliateLog.AFLG_DateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAFLG_DateTimeNull()
            Me(Me.tabletblNorleviaAffiliateLog.AFLG_DateTimeColumn) = Global.System.Convert.DBNull
        End Sub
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AFP_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaAffiliatePayments.AFP_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaAffiliatePayments.AFP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AFP_DateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAffiliatePayments.AFP_DateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AFP_DateTime' in table 'tblNorleviaAffiliatePayments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAffiliatePayments.AFP_DateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AFP_AffiliateID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAffiliatePayments.AFP_AffiliateIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AFP_AffiliateID' in table 'tblNorleviaAffiliatePayments' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAffiliatePayments.AFP_AffiliateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAFP_DateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAffiliatePayments.AFP_DateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAFP_DateTimeNull()
            Me(Me.tabletblNorleviaAffiliatePayments.AFP_DateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAFP_AffiliateIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAffiliatePayments.AFP_AffiliateIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAFP_AffiliateIDNull()
            Me(Me.tabletblNorleviaAffiliatePayments.AFP_AffiliateIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaBasketOptionValuesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaBasketOptionValues As tblNorleviaBasketOptionValuesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaBasketOptionValues = CType(Me.Table,tblNorleviaBasketOptionValuesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSKTOPT_ID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSKTOPT_BasketValueID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_BasketValueIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSKTOPT_BasketValueID' in table 'tblNorleviaBasketOptionValue"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_BasketValueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSKTOPT_OptionID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_OptionIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSKTOPT_OptionID' in table 'tblNorleviaBasketOptionValues' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_OptionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBSKTOPT_BasketValueIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_BasketValueIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBSKTOPT_BasketValueIDNull()
            Me(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_BasketValueIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBSKTOPT_OptionIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_OptionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBSKTOPT_OptionIDNull()
            Me(Me.tabletblNorleviaBasketOptionValues.BSKTOPT_OptionIDColumn) = Global.System.Convert.DBNull
        End Sub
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BV_ID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaBasketValues.BV_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaBasketValues.BV_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BV_ParentType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaBasketValues.BV_ParentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BV_ParentType' in table 'tblNorleviaBasketValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaBasketValues.BV_ParentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BV_ParentID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaBasketValues.BV_ParentIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaBasketValues.BV_ParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BV_VersionID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaBasketValues.BV_VersionIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaBasketValues.BV_VersionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BV_Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaBasketValues.BV_QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BV_Quantity' in table 'tblNorleviaBasketValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaBasketValues.BV_QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BV_CustomText() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaBasketValues.BV_CustomTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BV_CustomText' in table 'tblNorleviaBasketValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaBasketValues.BV_CustomTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BV_DateTimeAdded() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaBasketValues.BV_DateTimeAddedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BV_DateTimeAdded' in table 'tblNorleviaBasketValues' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaBasketValues.BV_DateTimeAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BV_LastUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaBasketValues.BV_LastUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BV_LastUpdated' in table 'tblNorleviaBasketValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaBasketValues.BV_LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBV_ParentTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaBasketValues.BV_ParentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBV_ParentTypeNull()
            Me(Me.tabletblNorleviaBasketValues.BV_ParentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBV_QuantityNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaBasketValues.BV_QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBV_QuantityNull()
            Me(Me.tabletblNorleviaBasketValues.BV_QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBV_CustomTextNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaBasketValues.BV_CustomTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBV_CustomTextNull()
            Me(Me.tabletblNorleviaBasketValues.BV_CustomTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBV_DateTimeAddedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaBasketValues.BV_DateTimeAddedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBV_DateTimeAddedNull()
            Me(Me.tabletblNorleviaBasketValues.BV_DateTimeAddedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBV_LastUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaBasketValues.BV_LastUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBV_LastUpdatedNull()
            Me(Me.tabletblNorleviaBasketValues.BV_LastUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaCouponsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaCoupons As tblNorleviaCouponsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCoupons = CType(Me.Table,tblNorleviaCouponsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_ID() As Short
            Get
                Return CType(Me(Me.tabletblNorleviaCoupons.CP_IDColumn),Short)
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_CouponCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_CouponCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_CouponCode' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_CouponCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_Reusable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_ReusableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Reusable' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_ReusableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_Used() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_UsedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Used' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_UsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_CreatedTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_CreatedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_CreatedTime' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_CreatedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_StartDate' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_EndDate' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_DiscountValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_DiscountValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_DiscountValue' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_DiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_DiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_DiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_DiscountType' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_DiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCoupons.CP_EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Enabled' in table 'tblNorleviaCoupons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCoupons.CP_EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCP_CouponCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaCoupons.CP_CouponCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCP_CouponCodeNull()
            Me(Me.tabletblNorleviaCoupons.CP_CouponCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCP_ReusableNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaCoupons.CP_ReusableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCP_ReusableNull()
            Me(Me.tabletblNorleviaCoupons.CP_ReusableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCP_UsedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaCoupons.CP_UsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCP_UsedNull()
            Me(Me.tabletblNorleviaCoupons.CP_UsedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
