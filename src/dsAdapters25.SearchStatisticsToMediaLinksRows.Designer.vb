Option Strict Off
Option Explicit On

Partial Public Class dsAdapters25
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaSearchStatisticsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaSearchStatistics As tblNorleviaSearchStatisticsDataTable
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_Keyword' in table 'tblNorleviaSearchStatistics' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_Searches' in table 'tblNorleviaSearchStatistics' is DBNull.",e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSS_DayNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSearchStatistics.SS_DayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSS_DayNull()
            Me(Me.tabletblNorleviaSearchStatistics.SS_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSS_SearchesNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSearchStatistics.SS_SearchesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSS_SearchesNull()
            Me(Me.tabletblNorleviaSearchStatistics.SS_SearchesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaMediaTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaMediaTypes As tblNorleviaMediaTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaMediaTypes = CType(Me.Table,tblNorleviaMediaTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_ID() As Short
            Get
                Return CType(Me(Me.tabletblNorleviaMediaTypes.MT_IDColumn),Short)
            End Get
            Set
                Me(Me.tabletblNorleviaMediaTypes.MT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_Extension() As String
            Get
                Return CType(Me(Me.tabletblNorleviaMediaTypes.MT_ExtensionColumn),String)
            End Get
            Set
                Me(Me.tabletblNorleviaMediaTypes.MT_ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_DefaultHeight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaTypes.MT_DefaultHeightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MT_DefaultHeight' in table 'tblNorleviaMediaTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaTypes.MT_DefaultHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_DefaultWidth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaTypes.MT_DefaultWidthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MT_DefaultWidth' in table 'tblNorleviaMediaTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaTypes.MT_DefaultWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_DefaultParameters() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaTypes.MT_DefaultParametersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MT_DefaultParameters' in table 'tblNorleviaMediaTypes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaTypes.MT_DefaultParametersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_DefaultisDownloadable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaTypes.MT_DefaultisDownloadableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MT_DefaultisDownloadable' in table 'tblNorleviaMediaTypes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaTypes.MT_DefaultisDownloadableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_Embed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaTypes.MT_EmbedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MT_Embed' in table 'tblNorleviaMediaTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaTypes.MT_EmbedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_Inline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaTypes.MT_InlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MT_Inline' in table 'tblNorleviaMediaTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaTypes.MT_InlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMT_DefaultHeightNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaMediaTypes.MT_DefaultHeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMT_DefaultHeightNull()
            Me(Me.tabletblNorleviaMediaTypes.MT_DefaultHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMT_DefaultWidthNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaMediaTypes.MT_DefaultWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMT_DefaultWidthNull()
            Me(Me.tabletblNorleviaMediaTypes.MT_DefaultWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMT_DefaultParametersNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaMediaTypes.MT_DefaultParametersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMT_DefaultParametersNull()
            Me(Me.tabletblNorleviaMediaTypes.MT_DefaultParametersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMT_DefaultisDownloadableNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaMediaTypes.MT_DefaultisDownloadableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMT_DefaultisDownloadableNull()
            Me(Me.tabletblNorleviaMediaTypes.MT_DefaultisDownloadableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMT_EmbedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaMediaTypes.MT_EmbedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMT_EmbedNull()
            Me(Me.tabletblNorleviaMediaTypes.MT_EmbedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMT_InlineNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaMediaTypes.MT_InlineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMT_InlineNull()
            Me(Me.tabletblNorleviaMediaTypes.MT_InlineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaMediaLinksRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaMediaLinks As tblNorleviaMediaLinksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaMediaLinks = CType(Me.Table,tblNorleviaMediaLinksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_ParentID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_ParentIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_ParentID' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_ParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_ParentType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_ParentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_ParentType' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_ParentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_SortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_SortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_SortOrder' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_SortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_EmbedSource() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_EmbedSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_EmbedSource' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_EmbedSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_MediaTypeID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_MediaTypeIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_MediaTypeID' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_MediaTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_Height() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_HeightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_Height' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_Width() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_WidthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_Width' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_isDownloadable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_isDownloadableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_isDownloadable' in table 'tblNorleviaMediaLinks' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_isDownloadableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_Parameters() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_ParametersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_Parameters' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_ParametersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ML_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaMediaLinks.ML_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ML_Live' in table 'tblNorleviaMediaLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaMediaLinks.ML_LiveColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
