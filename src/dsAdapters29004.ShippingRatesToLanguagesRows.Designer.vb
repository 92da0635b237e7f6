Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaShippingRatesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaShippingRates As tblNorleviaShippingRatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Boundary() As Decimal
            Get
                Return CType(Me(Me.tabletblNorleviaShippingRates.S_BoundaryColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNorleviaShippingRates.S_BoundaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_ShippingRate() As Decimal
            Get
                Return CType(Me(Me.tabletblNorleviaShippingRates.S_ShippingRateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNorleviaShippingRates.S_ShippingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_ShippingGateways() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaShippingRates.S_ShippingGatewaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_ShippingGateways' in table 'tblNorleviaShippingRates' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaShippingRates.S_ShippingGatewaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblNorleviaShippingMethodsRow() As tblNorleviaShippingMethodsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNorleviaShippingRates_tblNorleviaShippingMethods")),tblNorleviaShippingMethodsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNorleviaShippingRates_tblNorleviaShippingMethods"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblNorleviaShippingZonesRow() As tblNorleviaShippingZonesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNorleviaShippingRates_tblNorleviaShippingZones")),tblNorleviaShippingZonesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNorleviaShippingRates_tblNorleviaShippingZones"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS_ShippingGatewaysNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaShippingRates.S_ShippingGatewaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS_ShippingGatewaysNull()
            Me(Me.tabletblNorleviaShippingRates.S_ShippingGatewaysColumn) = Global.System.Convert.DBNull
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPORT_ID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaSavedExports.EXPORT_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaSavedExports.EXPORT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPORT_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSavedExports.EXPORT_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPORT_Name' in table 'tblNorleviaSavedExports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSavedExports.EXPORT_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPORT_DateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSavedExports.EXPORT_DateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPORT_DateCreated' in table 'tblNorleviaSavedExports' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSavedExports.EXPORT_DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPORT_LastModified() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSavedExports.EXPORT_LastModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPORT_LastModified' in table 'tblNorleviaSavedExports' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSavedExports.EXPORT_LastModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPORT_Details() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSavedExports.EXPORT_DetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPORT_Details' in table 'tblNorleviaSavedExports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSavedExports.EXPORT_DetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPORT_FieldDelimiter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSavedExports.EXPORT_FieldDelimiterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPORT_FieldDelimiter' in table 'tblNorleviaSavedExports' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSavedExports.EXPORT_FieldDelimiterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPORT_StringDelimiter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSavedExports.EXPORT_StringDelimiterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPORT_StringDelimiter' in table 'tblNorleviaSavedExports' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSavedExports.EXPORT_StringDelimiterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPORT_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSavedExports.EXPORT_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPORT_NameNull()
            Me(Me.tabletblNorleviaSavedExports.EXPORT_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPORT_DateCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSavedExports.EXPORT_DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPORT_DateCreatedNull()
            Me(Me.tabletblNorleviaSavedExports.EXPORT_DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPORT_LastModifiedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSavedExports.EXPORT_LastModifiedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPORT_LastModifiedNull()
            Me(Me.tabletblNorleviaSavedExports.EXPORT_LastModifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPORT_DetailsNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSavedExports.EXPORT_DetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPORT_DetailsNull()
            Me(Me.tabletblNorleviaSavedExports.EXPORT_DetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPORT_FieldDelimiterNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSavedExports.EXPORT_FieldDelimiterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPORT_FieldDelimiterNull()
            Me(Me.tabletblNorleviaSavedExports.EXPORT_FieldDelimiterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPORT_StringDelimiterNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSavedExports.EXPORT_StringDelimiterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPORT_StringDelimiterNull()
            Me(Me.tabletblNorleviaSavedExports.EXPORT_StringDelimiterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaLanguagesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaLanguages As tblNorleviaLanguagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaLanguages = CType(Me.Table,tblNorleviaLanguagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_ID() As Byte
            Get
                Return CType(Me(Me.tabletblNorleviaLanguages.LANG_IDColumn),Byte)
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_BackName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_BackNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_BackName' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_BackNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_FrontName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_FrontNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_FrontName' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_FrontNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_SkinLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_SkinLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_SkinLocation' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_SkinLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_LiveFront() As Boolean
            Get
                Return CType(Me(Me.tabletblNorleviaLanguages.LANG_LiveFrontColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_LiveFrontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_LiveBack() As Boolean
            Get
                Return CType(Me(Me.tabletblNorleviaLanguages.LANG_LiveBackColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_LiveBackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_EmailFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_EmailFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_EmailFrom' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_EmailFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_EmailTo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_EmailToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_EmailTo' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_EmailToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_EmailToContact() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_EmailToContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_EmailToContact' in table 'tblNorleviaLanguages' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_EmailToContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_DateFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_DateFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_DateFormat' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_DateFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_DateAndTimeFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_DateAndTimeFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_DateAndTimeFormat' in table 'tblNorleviaLanguages' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_DateAndTimeFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_Culture() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_CultureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_Culture' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_CultureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_UICulture() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_UICultureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_UICulture' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_UICultureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_Master() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_MasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_Master' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_MasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANG_Theme() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLanguages.LANG_ThemeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_Theme' in table 'tblNorleviaLanguages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLanguages.LANG_ThemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_BackNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_BackNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_BackNameNull()
            Me(Me.tabletblNorleviaLanguages.LANG_BackNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_FrontNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_FrontNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_FrontNameNull()
            Me(Me.tabletblNorleviaLanguages.LANG_FrontNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_SkinLocationNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_SkinLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_SkinLocationNull()
            Me(Me.tabletblNorleviaLanguages.LANG_SkinLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_EmailFromNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_EmailFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_EmailFromNull()
            Me(Me.tabletblNorleviaLanguages.LANG_EmailFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_EmailToNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_EmailToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_EmailToNull()
            Me(Me.tabletblNorleviaLanguages.LANG_EmailToColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
