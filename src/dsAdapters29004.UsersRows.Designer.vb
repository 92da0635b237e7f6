Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaUsersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaUsers As tblNorleviaUsersDataTable
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_TempPasswordExpiry' in table 'tblNorleviaUsers' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_CustomerDiscount' in table 'tblNorleviaUsers' is DBNull.",  _
                            e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_DefBillingAddressID' in table 'tblNorleviaUsers' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_DefShippingAddressID' in table 'tblNorleviaUsers' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_AccountHolderName' in table 'tblNorleviaUsers' is DBNull.",  _
                            e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_CardholderEUVATNum' in table 'tblNorleviaUsers' is DBNull"& _ 
                            ".", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Card_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_Card_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_Type' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_Card_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Card_StartDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_Card_StartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_StartDate' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_Card_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Card_Expiry() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_Card_ExpiryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_Expiry' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_Card_ExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Card_IssueNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_Card_IssueNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_IssueNumber' in table 'tblNorleviaUsers' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_Card_IssueNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Card_SecurityNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_Card_SecurityNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_SecurityNumber' in table 'tblNorleviaUsers' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_Card_SecurityNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_AffiliateID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_AffiliateIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_AffiliateID' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_AffiliateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Approved' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_CustomerGroupiD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_CustomerGroupiDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_CustomerGroupiD' in table 'tblNorleviaUsers' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_CustomerGroupiDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_IsAffiliate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_IsAffiliateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_IsAffiliate' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_IsAffiliateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_AffiliateCommission() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_AffiliateCommissionColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_AffiliateCommission' in table 'tblNorleviaUsers' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_AffiliateCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_LanguageID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_LanguageIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_LanguageID' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_LanguageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_ML_SignupDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_ML_SignupDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_ML_SignupDateTime' in table 'tblNorleviaUsers' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_ML_SignupDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_ML_SignupIP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_ML_SignupIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_ML_SignupIP' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_ML_SignupIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_ML_ConfirmationDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_ML_ConfirmationDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_ML_ConfirmationDateTime' in table 'tblNorleviaUsers' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_ML_ConfirmationDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_ML_ConfirmationIP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_ML_ConfirmationIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_ML_ConfirmationIP' in table 'tblNorleviaUsers' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_ML_ConfirmationIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_ML_RandomKey() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_ML_RandomKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_ML_RandomKey' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_ML_RandomKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_ML_Format() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_ML_FormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_ML_Format' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_ML_FormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_ML_SendMail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_ML_SendMailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_ML_SendMail' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_ML_SendMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_QBListID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_QBListIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_QBListID' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_QBListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_SupportEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_SupportEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_SupportEndDate' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_SupportEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Notes' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_CustomerBalance() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_CustomerBalanceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_CustomerBalance' in table 'tblNorleviaUsers' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_CustomerBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U_SaltValue() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaUsers.U_SaltValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_SaltValue' in table 'tblNorleviaUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaUsers.U_SaltValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsU_EmailAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaUsers.U_EmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetU_EmailAddressNull()
            Me(Me.tabletblNorleviaUsers.U_EmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsU_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaUsers.U_TelephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetU_TelephoneNull()
            Me(Me.tabletblNorleviaUsers.U_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsU_PasswordNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaUsers.U_PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetU_PasswordNull()
            Me(Me.tabletblNorleviaUsers.U_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsU_TempPasswordNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaUsers.U_TempPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetU_TempPasswordNull()
            Me(Me.tabletblNorleviaUsers.U_TempPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsU_TempPasswordExpiryNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaUsers.U_TempPasswordExpiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetU_TempPasswordExpiryNull()
            Me(Me.tabletblNorleviaUsers.U_TempPasswordExpiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsU_CustomerDiscountNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaUsers.U_CustomerDiscountColumn)
        End Function
        
    End Class
    
End Class
