Option Strict Off
Option Explicit On

Partial Public Class dsAdapters20
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaConfig As tblNorleviaConfigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFG_DefaultValueNull()
            Me(Me.tabletblNorleviaConfig.CFG_DefaultValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFG_ImportantNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaConfig.CFG_ImportantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFG_ImportantNull()
            Me(Me.tabletblNorleviaConfig.CFG_ImportantColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaLoginsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaLogins As tblNorleviaLoginsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaLogins = CType(Me.Table,tblNorleviaLoginsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_ID() As Short
            Get
                Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_IDColumn),Short)
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_Username() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_UsernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_Username' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_Password() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_Password' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_Live' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_Orders() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_OrdersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_Orders' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_OrdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_Products() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_ProductsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_Products' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_ProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_Config() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_ConfigColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_Config' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_ConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_Protected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_ProtectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_Protected' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_ProtectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_LanguageID() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_LanguageIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_LanguageID' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_LanguageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_EmailAddress' in table 'tblNorleviaLogins' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_Tickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_TicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_Tickets' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_TicketsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOGIN_SaltValue() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaLogins.LOGIN_SaltValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN_SaltValue' in table 'tblNorleviaLogins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaLogins.LOGIN_SaltValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_UsernameNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_UsernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_UsernameNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_UsernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_PasswordNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_PasswordNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_LiveNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_LiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_LiveNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_LiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_OrdersNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_OrdersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_OrdersNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_OrdersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_ProductsNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_ProductsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_ProductsNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_ProductsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_ConfigNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_ConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_ConfigNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_ConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_ProtectedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_ProtectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_ProtectedNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_ProtectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_LanguageIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_LanguageIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_LanguageIDNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_LanguageIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_EmailAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_EmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_EmailAddressNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_EmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_TicketsNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_TicketsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_TicketsNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_TicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLOGIN_SaltValueNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaLogins.LOGIN_SaltValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLOGIN_SaltValueNull()
            Me(Me.tabletblNorleviaLogins.LOGIN_SaltValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaUsersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaUsers As tblNorleviaUsersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaUsers = CType(Me.Table,tblNorleviaUsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaUsers.U_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_EmailAddress' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Telephone' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_TelephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Password() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Password' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_TempPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_TempPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_TempPassword' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_TempPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_TempPasswordExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_TempPasswordExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_TempPasswordExpiry' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_TempPasswordExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_CustomerDiscount() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_CustomerDiscountColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_CustomerDiscount' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_CustomerDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_DefBillingAddressID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_DefBillingAddressIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_DefBillingAddressID' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_DefBillingAddressIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_DefShippingAddressID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_DefShippingAddressIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_DefShippingAddressID' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_DefShippingAddressIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_AccountHolderName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_AccountHolderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_AccountHolderName' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_AccountHolderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_CardholderEUVATNum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_CardholderEUVATNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_CardholderEUVATNum' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_CardholderEUVATNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Card_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_Card_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_Number' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_Card_NumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
