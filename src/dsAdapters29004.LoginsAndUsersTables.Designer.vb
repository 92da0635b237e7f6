Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaLoginsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLoginsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLoginsRowDeleting As tblNorleviaLoginsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLoginsRowDeleted As tblNorleviaLoginsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaLoginsRow(ByVal row As tblNorleviaLoginsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaLoginsRow( _
                    ByVal LOGIN_Username As String,  _
                    ByVal LOGIN_Password As String,  _
                    ByVal LOGIN_Live As Boolean,  _
                    ByVal LOGIN_Orders As Boolean,  _
                    ByVal LOGIN_Products As Boolean,  _
                    ByVal LOGIN_Config As Boolean,  _
                    ByVal LOGIN_Protected As Boolean,  _
                    ByVal LOGIN_LanguageID As Byte,  _
                    ByVal LOGIN_EmailAddress As String,  _
                    ByVal LOGIN_Tickets As Boolean,  _
                    ByVal LOGIN_SaltValue As String,  _
                    ByVal LOGIN_PushNotifications As String) As tblNorleviaLoginsRow
            Dim rowtblNorleviaLoginsRow As tblNorleviaLoginsRow = CType(Me.NewRow,tblNorleviaLoginsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LOGIN_Username, LOGIN_Password, LOGIN_Live, LOGIN_Orders, LOGIN_Products, LOGIN_Config, LOGIN_Protected, LOGIN_LanguageID, LOGIN_EmailAddress, LOGIN_Tickets, LOGIN_SaltValue, LOGIN_PushNotifications}
            rowtblNorleviaLoginsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaLoginsRow)
            Return rowtblNorleviaLoginsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLOGIN_ID(ByVal LOGIN_ID As Short) As tblNorleviaLoginsRow
            Return CType(Me.Rows.Find(New Object() {LOGIN_ID}),tblNorleviaLoginsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaLoginsDataTable = CType(MyBase.Clone,tblNorleviaLoginsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaLoginsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLOGIN_ID = MyBase.Columns("LOGIN_ID")
            Me.columnLOGIN_Username = MyBase.Columns("LOGIN_Username")
            Me.columnLOGIN_Password = MyBase.Columns("LOGIN_Password")
            Me.columnLOGIN_Live = MyBase.Columns("LOGIN_Live")
            Me.columnLOGIN_Orders = MyBase.Columns("LOGIN_Orders")
            Me.columnLOGIN_Products = MyBase.Columns("LOGIN_Products")
            Me.columnLOGIN_Config = MyBase.Columns("LOGIN_Config")
            Me.columnLOGIN_Protected = MyBase.Columns("LOGIN_Protected")
            Me.columnLOGIN_LanguageID = MyBase.Columns("LOGIN_LanguageID")
            Me.columnLOGIN_EmailAddress = MyBase.Columns("LOGIN_EmailAddress")
            Me.columnLOGIN_Tickets = MyBase.Columns("LOGIN_Tickets")
            Me.columnLOGIN_SaltValue = MyBase.Columns("LOGIN_SaltValue")
            Me.columnLOGIN_PushNotifications = MyBase.Columns("LOGIN_PushNotifications")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLOGIN_ID = New Global.System.Data.DataColumn("LOGIN_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_ID)
            Me.columnLOGIN_Username = New Global.System.Data.DataColumn("LOGIN_Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Username)
            Me.columnLOGIN_Password = New Global.System.Data.DataColumn("LOGIN_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Password)
            Me.columnLOGIN_Live = New Global.System.Data.DataColumn("LOGIN_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Live)
            Me.columnLOGIN_Orders = New Global.System.Data.DataColumn("LOGIN_Orders", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Orders)
            Me.columnLOGIN_Products = New Global.System.Data.DataColumn("LOGIN_Products", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Products)
            Me.columnLOGIN_Config = New Global.System.Data.DataColumn("LOGIN_Config", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Config)
            Me.columnLOGIN_Protected = New Global.System.Data.DataColumn("LOGIN_Protected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Protected)
            Me.columnLOGIN_LanguageID = New Global.System.Data.DataColumn("LOGIN_LanguageID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_LanguageID)
            Me.columnLOGIN_EmailAddress = New Global.System.Data.DataColumn("LOGIN_EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_EmailAddress)
            Me.columnLOGIN_Tickets = New Global.System.Data.DataColumn("LOGIN_Tickets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Tickets)
            Me.columnLOGIN_SaltValue = New Global.System.Data.DataColumn("LOGIN_SaltValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_SaltValue)
            Me.columnLOGIN_PushNotifications = New Global.System.Data.DataColumn("LOGIN_PushNotifications", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_PushNotifications)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLOGIN_ID}, true))
            Me.columnLOGIN_ID.AutoIncrement = true
            Me.columnLOGIN_ID.AutoIncrementSeed = -1
            Me.columnLOGIN_ID.AutoIncrementStep = -1
            Me.columnLOGIN_ID.AllowDBNull = false
            Me.columnLOGIN_ID.ReadOnly = true
            Me.columnLOGIN_ID.Unique = true
            Me.columnLOGIN_Username.MaxLength = 50
            Me.columnLOGIN_Password.MaxLength = 50
            Me.columnLOGIN_EmailAddress.MaxLength = 50
            Me.columnLOGIN_SaltValue.MaxLength = 64
            Me.columnLOGIN_PushNotifications.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaLoginsRow() As tblNorleviaLoginsRow
            Return CType(Me.NewRow,tblNorleviaLoginsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaLoginsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaLoginsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblNorleviaLoginsRowChanged(Me, New tblNorleviaLoginsRowChangeEvent(CType(e.Row,tblNorleviaLoginsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblNorleviaLoginsRowChanging(Me, New tblNorleviaLoginsRowChangeEvent(CType(e.Row,tblNorleviaLoginsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblNorleviaLoginsRowDeleted(Me, New tblNorleviaLoginsRowChangeEvent(CType(e.Row,tblNorleviaLoginsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblNorleviaLoginsRowDeleting(Me, New tblNorleviaLoginsRowChangeEvent(CType(e.Row,tblNorleviaLoginsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaLoginsRow(ByVal row As tblNorleviaLoginsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAdapters29004 = New dsAdapters29004()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNorleviaLoginsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblNorleviaUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaUsersRow)
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnU_EmailAddress As Global.System.Data.DataColumn
        
        Private columnU_Telephone As Global.System.Data.DataColumn
        
        Private columnU_Password As Global.System.Data.DataColumn
        
        Private columnU_TempPassword As Global.System.Data.DataColumn
        
        Private columnU_TempPasswordExpiry As Global.System.Data.DataColumn
        
        Private columnU_CustomerDiscount As Global.System.Data.DataColumn
        
        Private columnU_DefBillingAddressID As Global.System.Data.DataColumn
        
        Private columnU_DefShippingAddressID As Global.System.Data.DataColumn
        
        Private columnU_AccountHolderName As Global.System.Data.DataColumn
        
        Private columnU_CardholderEUVATNum As Global.System.Data.DataColumn
        
        Private columnU_Card_Number As Global.System.Data.DataColumn
        
        Private columnU_Card_Type As Global.System.Data.DataColumn
        
        Private columnU_Card_StartDate As Global.System.Data.DataColumn
        
        Private columnU_Card_Expiry As Global.System.Data.DataColumn
        
        Private columnU_Card_IssueNumber As Global.System.Data.DataColumn
        
        Private columnU_Card_SecurityNumber As Global.System.Data.DataColumn
        
        Private columnU_AffiliateID As Global.System.Data.DataColumn
        
        Private columnU_Approved As Global.System.Data.DataColumn
        
        Private columnU_CustomerGroupiD As Global.System.Data.DataColumn
        
        Private columnU_IsAffiliate As Global.System.Data.DataColumn
        
        Private columnU_AffiliateCommission As Global.System.Data.DataColumn
        
        Private columnU_LanguageID As Global.System.Data.DataColumn
        
        Private columnU_ML_SignupDateTime As Global.System.Data.DataColumn
        
        Private columnU_ML_SignupIP As Global.System.Data.DataColumn
        
        Private columnU_ML_ConfirmationDateTime As Global.System.Data.DataColumn
        
        Private columnU_ML_ConfirmationIP As Global.System.Data.DataColumn
        
        Private columnU_ML_RandomKey As Global.System.Data.DataColumn
        
        Private columnU_ML_Format As Global.System.Data.DataColumn
        
        Private columnU_ML_SendMail As Global.System.Data.DataColumn
        
        Private columnU_QBListID As Global.System.Data.DataColumn
        
        Private columnU_SupportEndDate As Global.System.Data.DataColumn
        
        Private columnU_Notes As Global.System.Data.DataColumn
        
        Private columnU_CustomerBalance As Global.System.Data.DataColumn
        
        Private columnU_SaltValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaUsers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_EmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Telephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_TempPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_TempPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_TempPasswordExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_TempPasswordExpiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_CustomerDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_CustomerDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_DefBillingAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_DefBillingAddressID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_DefShippingAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_DefShippingAddressID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_AccountHolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_AccountHolderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_CardholderEUVATNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_CardholderEUVATNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_StartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_ExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_Expiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_IssueNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_IssueNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_Card_SecurityNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Card_SecurityNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_AffiliateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_AffiliateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_Approved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_CustomerGroupiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_CustomerGroupiD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_IsAffiliateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_IsAffiliate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_AffiliateCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_AffiliateCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_LanguageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U_ML_SignupDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ML_SignupDateTime
            End Get
        End Property
        
    End Class
    
End Class
