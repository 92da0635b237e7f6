Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaSavedExportsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaSavedExports As tblNorleviaSavedExportsDataTable
        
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
    Public Class tblNorleviaLanguagesRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_DateAndTimeFormat' in table 'tblNorleviaLanguages' is DB"& _ 
                            "Null.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_EmailToContactNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_EmailToContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_EmailToContactNull()
            Me(Me.tabletblNorleviaLanguages.LANG_EmailToContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_DateFormatNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_DateFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_DateFormatNull()
            Me(Me.tabletblNorleviaLanguages.LANG_DateFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_DateAndTimeFormatNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_DateAndTimeFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_DateAndTimeFormatNull()
            Me(Me.tabletblNorleviaLanguages.LANG_DateAndTimeFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_CultureNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_CultureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_CultureNull()
            Me(Me.tabletblNorleviaLanguages.LANG_CultureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_UICultureNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_UICultureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_UICultureNull()
            Me(Me.tabletblNorleviaLanguages.LANG_UICultureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_MasterNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_MasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_MasterNull()
            Me(Me.tabletblNorleviaLanguages.LANG_MasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLANG_ThemeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLanguages.LANG_ThemeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLANG_ThemeNull()
            Me(Me.tabletblNorleviaLanguages.LANG_ThemeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaSearchStatisticsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaSearchStatistics As tblNorleviaSearchStatisticsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSearchStatistics = CType(Me.Table,tblNorleviaSearchStatisticsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS_ID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaSearchStatistics.SS_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaSearchStatistics.SS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS_Keyword() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSearchStatistics.SS_KeywordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_Keyword' in table 'tblNorleviaSearchStatistics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSearchStatistics.SS_KeywordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSearchStatistics.SS_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_Date' in table 'tblNorleviaSearchStatistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSearchStatistics.SS_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS_Year() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSearchStatistics.SS_YearColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_Year' in table 'tblNorleviaSearchStatistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSearchStatistics.SS_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS_Month() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSearchStatistics.SS_MonthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_Month' in table 'tblNorleviaSearchStatistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSearchStatistics.SS_MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS_Day() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSearchStatistics.SS_DayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_Day' in table 'tblNorleviaSearchStatistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSearchStatistics.SS_DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS_Searches() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSearchStatistics.SS_SearchesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_Searches' in table 'tblNorleviaSearchStatistics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSearchStatistics.SS_SearchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSS_KeywordNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSearchStatistics.SS_KeywordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSS_KeywordNull()
            Me(Me.tabletblNorleviaSearchStatistics.SS_KeywordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSS_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSearchStatistics.SS_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSS_DateNull()
            Me(Me.tabletblNorleviaSearchStatistics.SS_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSS_YearNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSearchStatistics.SS_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSS_YearNull()
            Me(Me.tabletblNorleviaSearchStatistics.SS_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSS_MonthNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSearchStatistics.SS_MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSS_MonthNull()
            Me(Me.tabletblNorleviaSearchStatistics.SS_MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
