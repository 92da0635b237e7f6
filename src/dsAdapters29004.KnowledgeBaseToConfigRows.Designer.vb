Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaKnowledgeBaseRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaKnowledgeBase As tblNorleviaKnowledgeBaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KB_LastUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaKnowledgeBase.KB_LastUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KB_LastUpdated' in table 'tblNorleviaKnowledgeBase' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaKnowledgeBase.KB_LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KB_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaKnowledgeBase.KB_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KB_Live' in table 'tblNorleviaKnowledgeBase' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaKnowledgeBase.KB_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKB_DateCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaKnowledgeBase.KB_DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKB_DateCreatedNull()
            Me(Me.tabletblNorleviaKnowledgeBase.KB_DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKB_LastUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaKnowledgeBase.KB_LastUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKB_LastUpdatedNull()
            Me(Me.tabletblNorleviaKnowledgeBase.KB_LastUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKB_LiveNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaKnowledgeBase.KB_LiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKB_LiveNull()
            Me(Me.tabletblNorleviaKnowledgeBase.KB_LiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSupportTicketTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaSupportTicketTypes As tblNorleviaSupportTicketTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSupportTicketTypes = CType(Me.Table,tblNorleviaSupportTicketTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STT_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaSupportTicketTypes.STT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTicketTypes.STT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STT_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSupportTicketTypes.STT_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STT_Name' in table 'tblNorleviaSupportTicketTypes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTicketTypes.STT_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTT_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSupportTicketTypes.STT_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTT_NameNull()
            Me(Me.tabletblNorleviaSupportTicketTypes.STT_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSupportTicketsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaSupportTickets As tblNorleviaSupportTicketsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSupportTickets = CType(Me.Table,tblNorleviaSupportTicketsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_ID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_DateOpened() As Date
            Get
                Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_DateOpenedColumn),Date)
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_DateOpenedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_DateClosed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_DateClosedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIC_DateClosed' in table 'tblNorleviaSupportTickets' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_DateClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIC_Subject' in table 'tblNorleviaSupportTickets' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_UserID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_LoginID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_LoginIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIC_LoginID' in table 'tblNorleviaSupportTickets' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_LoginIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_SupportTicketTypeID() As Short
            Get
                Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_SupportTicketTypeIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_SupportTicketTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_Status() As String
            Get
                Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_StatusColumn),String)
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIC_TimeSpent() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaSupportTickets.TIC_TimeSpentColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTickets.TIC_TimeSpentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIC_DateClosedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSupportTickets.TIC_DateClosedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIC_DateClosedNull()
            Me(Me.tabletblNorleviaSupportTickets.TIC_DateClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIC_SubjectNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSupportTickets.TIC_SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIC_SubjectNull()
            Me(Me.tabletblNorleviaSupportTickets.TIC_SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIC_LoginIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSupportTickets.TIC_LoginIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIC_LoginIDNull()
            Me(Me.tabletblNorleviaSupportTickets.TIC_LoginIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblNorleviaSupportTicketMessagesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaSupportTicketMessages As tblNorleviaSupportTicketMessagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaSupportTicketMessages = CType(Me.Table,tblNorleviaSupportTicketMessagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STM_ID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaSupportTicketMessages.STM_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTicketMessages.STM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STM_TicketID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSupportTicketMessages.STM_TicketIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STM_TicketID' in table 'tblNorleviaSupportTicketMessages' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTicketMessages.STM_TicketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STM_LoginID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSupportTicketMessages.STM_LoginIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STM_LoginID' in table 'tblNorleviaSupportTicketMessages' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTicketMessages.STM_LoginIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STM_DateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSupportTicketMessages.STM_DateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STM_DateCreated' in table 'tblNorleviaSupportTicketMessages"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTicketMessages.STM_DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STM_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaSupportTicketMessages.STM_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STM_Text' in table 'tblNorleviaSupportTicketMessages' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaSupportTicketMessages.STM_TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTM_TicketIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSupportTicketMessages.STM_TicketIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTM_TicketIDNull()
            Me(Me.tabletblNorleviaSupportTicketMessages.STM_TicketIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTM_LoginIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSupportTicketMessages.STM_LoginIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTM_LoginIDNull()
            Me(Me.tabletblNorleviaSupportTicketMessages.STM_LoginIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTM_DateCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSupportTicketMessages.STM_DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTM_DateCreatedNull()
            Me(Me.tabletblNorleviaSupportTicketMessages.STM_DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTM_TextNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaSupportTicketMessages.STM_TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTM_TextNull()
            Me(Me.tabletblNorleviaSupportTicketMessages.STM_TextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class tblNorleviaConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaConfig As tblNorleviaConfigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaConfig = CType(Me.Table,tblNorleviaConfigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFG_Name() As String
            Get
                Return CType(Me(Me.tabletblNorleviaConfig.CFG_NameColumn),String)
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.CFG_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FendeViaName_DEPRECATED() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaConfig.FendeViaName_DEPRECATEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FendeViaName_DEPRECATED' in table 'tblNorleviaConfig' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.FendeViaName_DEPRECATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFG_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaConfig.CFG_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFG_Value' in table 'tblNorleviaConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.CFG_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFG_DataType() As String
            Get
                Return CType(Me(Me.tabletblNorleviaConfig.CFG_DataTypeColumn),String)
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.CFG_DataTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFG_DisplayType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaConfig.CFG_DisplayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFG_DisplayType' in table 'tblNorleviaConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.CFG_DisplayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFG_DisplayInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaConfig.CFG_DisplayInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFG_DisplayInfo' in table 'tblNorleviaConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.CFG_DisplayInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFG_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaConfig.CFG_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFG_Description' in table 'tblNorleviaConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.CFG_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFG_VersionAdded() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaConfig.CFG_VersionAddedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFG_VersionAdded' in table 'tblNorleviaConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.CFG_VersionAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFG_DefaultValue() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaConfig.CFG_DefaultValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFG_DefaultValue' in table 'tblNorleviaConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaConfig.CFG_DefaultValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
