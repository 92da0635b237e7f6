Option Strict Off
Option Explicit On

Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaUsersRowDeleting As tblNorleviaUsersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaUsersRowDeleted As tblNorleviaUsersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaUsersRow(ByVal row As tblNorleviaUsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaUsersRow( _
                    ByVal U_EmailAddress As String,  _
                    ByVal U_Telephone As String,  _
                    ByVal U_Password As String,  _
                    ByVal U_TempPassword As String,  _
                    ByVal U_TempPasswordExpiry As Date,  _
                    ByVal U_CustomerDiscount As Single,  _
                    ByVal U_DefBillingAddressID As Integer,  _
                    ByVal U_DefShippingAddressID As Integer,  _
                    ByVal U_AccountHolderName As String,  _
                    ByVal U_CardholderEUVATNum As String,  _
                    ByVal U_Card_Number As String,  _
                    ByVal U_Card_Type As String,  _
                    ByVal U_Card_StartDate As String,  _
                    ByVal U_Card_Expiry As String,  _
                    ByVal U_Card_IssueNumber As String,  _
                    ByVal U_Card_SecurityNumber As String,  _
                    ByVal U_AffiliateID As Integer,  _
                    ByVal U_Approved As Boolean,  _
                    ByVal U_CustomerGroupiD As Integer,  _
                    ByVal U_IsAffiliate As Boolean,  _
                    ByVal U_AffiliateCommission As Single,  _
                    ByVal U_LanguageID As Integer,  _
                    ByVal U_ML_SignupDateTime As Date,  _
                    ByVal U_ML_SignupIP As String,  _
                    ByVal U_ML_ConfirmationDateTime As Date,  _
                    ByVal U_ML_ConfirmationIP As String,  _
                    ByVal U_ML_RandomKey As String,  _
                    ByVal U_ML_Format As String,  _
                    ByVal U_ML_SendMail As Boolean,  _
                    ByVal U_QBListID As String,  _
                    ByVal U_SupportEndDate As Date) As tblNorleviaUsersRow
            Dim rowtblNorleviaUsersRow As tblNorleviaUsersRow = CType(Me.NewRow,tblNorleviaUsersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, U_EmailAddress, U_Telephone, U_Password, U_TempPassword, U_TempPasswordExpiry, U_CustomerDiscount, U_DefBillingAddressID, U_DefShippingAddressID, U_AccountHolderName, U_CardholderEUVATNum, U_Card_Number, U_Card_Type, U_Card_StartDate, U_Card_Expiry, U_Card_IssueNumber, U_Card_SecurityNumber, U_AffiliateID, U_Approved, U_CustomerGroupiD, U_IsAffiliate, U_AffiliateCommission, U_LanguageID, U_ML_SignupDateTime, U_ML_SignupIP, U_ML_ConfirmationDateTime, U_ML_ConfirmationIP, U_ML_RandomKey, U_ML_Format, U_ML_SendMail, U_QBListID, U_SupportEndDate}
            rowtblNorleviaUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaUsersRow)
            Return rowtblNorleviaUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByU_ID(ByVal U_ID As Integer) As tblNorleviaUsersRow
            Return CType(Me.Rows.Find(New Object() {U_ID}),tblNorleviaUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaUsersDataTable = CType(MyBase.Clone,tblNorleviaUsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaUsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnU_EmailAddress = MyBase.Columns("U_EmailAddress")
            Me.columnU_Telephone = MyBase.Columns("U_Telephone")
            Me.columnU_Password = MyBase.Columns("U_Password")
            Me.columnU_TempPassword = MyBase.Columns("U_TempPassword")
            Me.columnU_TempPasswordExpiry = MyBase.Columns("U_TempPasswordExpiry")
            Me.columnU_CustomerDiscount = MyBase.Columns("U_CustomerDiscount")
            Me.columnU_DefBillingAddressID = MyBase.Columns("U_DefBillingAddressID")
            Me.columnU_DefShippingAddressID = MyBase.Columns("U_DefShippingAddressID")
            Me.columnU_AccountHolderName = MyBase.Columns("U_AccountHolderName")
            Me.columnU_CardholderEUVATNum = MyBase.Columns("U_CardholderEUVATNum")
            Me.columnU_Card_Number = MyBase.Columns("U_Card_Number")
            Me.columnU_Card_Type = MyBase.Columns("U_Card_Type")
            Me.columnU_Card_StartDate = MyBase.Columns("U_Card_StartDate")
            Me.columnU_Card_Expiry = MyBase.Columns("U_Card_Expiry")
            Me.columnU_Card_IssueNumber = MyBase.Columns("U_Card_IssueNumber")
            Me.columnU_Card_SecurityNumber = MyBase.Columns("U_Card_SecurityNumber")
            Me.columnU_AffiliateID = MyBase.Columns("U_AffiliateID")
            Me.columnU_Approved = MyBase.Columns("U_Approved")
            Me.columnU_CustomerGroupiD = MyBase.Columns("U_CustomerGroupiD")
            Me.columnU_IsAffiliate = MyBase.Columns("U_IsAffiliate")
            Me.columnU_AffiliateCommission = MyBase.Columns("U_AffiliateCommission")
            Me.columnU_LanguageID = MyBase.Columns("U_LanguageID")
            Me.columnU_ML_SignupDateTime = MyBase.Columns("U_ML_SignupDateTime")
            Me.columnU_ML_SignupIP = MyBase.Columns("U_ML_SignupIP")
            Me.columnU_ML_ConfirmationDateTime = MyBase.Columns("U_ML_ConfirmationDateTime")
            Me.columnU_ML_ConfirmationIP = MyBase.Columns("U_ML_ConfirmationIP")
            Me.columnU_ML_RandomKey = MyBase.Columns("U_ML_RandomKey")
            Me.columnU_ML_Format = MyBase.Columns("U_ML_Format")
            Me.columnU_ML_SendMail = MyBase.Columns("U_ML_SendMail")
            Me.columnU_QBListID = MyBase.Columns("U_QBListID")
            Me.columnU_SupportEndDate = MyBase.Columns("U_SupportEndDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnU_EmailAddress = New Global.System.Data.DataColumn("U_EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_EmailAddress)
            Me.columnU_Telephone = New Global.System.Data.DataColumn("U_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Telephone)
            Me.columnU_Password = New Global.System.Data.DataColumn("U_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Password)
            Me.columnU_TempPassword = New Global.System.Data.DataColumn("U_TempPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_TempPassword)
            Me.columnU_TempPasswordExpiry = New Global.System.Data.DataColumn("U_TempPasswordExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_TempPasswordExpiry)
            Me.columnU_CustomerDiscount = New Global.System.Data.DataColumn("U_CustomerDiscount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_CustomerDiscount)
            Me.columnU_DefBillingAddressID = New Global.System.Data.DataColumn("U_DefBillingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_DefBillingAddressID)
            Me.columnU_DefShippingAddressID = New Global.System.Data.DataColumn("U_DefShippingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_DefShippingAddressID)
            Me.columnU_AccountHolderName = New Global.System.Data.DataColumn("U_AccountHolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_AccountHolderName)
            Me.columnU_CardholderEUVATNum = New Global.System.Data.DataColumn("U_CardholderEUVATNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_CardholderEUVATNum)
            Me.columnU_Card_Number = New Global.System.Data.DataColumn("U_Card_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_Number)
            Me.columnU_Card_Type = New Global.System.Data.DataColumn("U_Card_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_Type)
            Me.columnU_Card_StartDate = New Global.System.Data.DataColumn("U_Card_StartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_StartDate)
            Me.columnU_Card_Expiry = New Global.System.Data.DataColumn("U_Card_Expiry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_Expiry)
            Me.columnU_Card_IssueNumber = New Global.System.Data.DataColumn("U_Card_IssueNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_IssueNumber)
            Me.columnU_Card_SecurityNumber = New Global.System.Data.DataColumn("U_Card_SecurityNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Card_SecurityNumber)
            Me.columnU_AffiliateID = New Global.System.Data.DataColumn("U_AffiliateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_AffiliateID)
            Me.columnU_Approved = New Global.System.Data.DataColumn("U_Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_Approved)
            Me.columnU_CustomerGroupiD = New Global.System.Data.DataColumn("U_CustomerGroupiD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_CustomerGroupiD)
            Me.columnU_IsAffiliate = New Global.System.Data.DataColumn("U_IsAffiliate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_IsAffiliate)
            Me.columnU_AffiliateCommission = New Global.System.Data.DataColumn("U_AffiliateCommission", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_AffiliateCommission)
            Me.columnU_LanguageID = New Global.System.Data.DataColumn("U_LanguageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_LanguageID)
            Me.columnU_ML_SignupDateTime = New Global.System.Data.DataColumn("U_ML_SignupDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_SignupDateTime)
            Me.columnU_ML_SignupIP = New Global.System.Data.DataColumn("U_ML_SignupIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_SignupIP)
            Me.columnU_ML_ConfirmationDateTime = New Global.System.Data.DataColumn("U_ML_ConfirmationDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_ConfirmationDateTime)
            Me.columnU_ML_ConfirmationIP = New Global.System.Data.DataColumn("U_ML_ConfirmationIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_ConfirmationIP)
            Me.columnU_ML_RandomKey = New Global.System.Data.DataColumn("U_ML_RandomKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_RandomKey)
            Me.columnU_ML_Format = New Global.System.Data.DataColumn("U_ML_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_Format)
            Me.columnU_ML_SendMail = New Global.System.Data.DataColumn("U_ML_SendMail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ML_SendMail)
            Me.columnU_QBListID = New Global.System.Data.DataColumn("U_QBListID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_QBListID)
            Me.columnU_SupportEndDate = New Global.System.Data.DataColumn("U_SupportEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_SupportEndDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnU_ID}, true))
            Me.columnU_ID.AutoIncrement = true
            Me.columnU_ID.AutoIncrementSeed = -1
            Me.columnU_ID.AutoIncrementStep = -1
            Me.columnU_ID.AllowDBNull = false
            Me.columnU_ID.ReadOnly = true
            Me.columnU_ID.Unique = true
            Me.columnU_EmailAddress.MaxLength = 100
            Me.columnU_Telephone.MaxLength = 50
            Me.columnU_Password.MaxLength = 64
            Me.columnU_TempPassword.MaxLength = 64
            Me.columnU_AccountHolderName.MaxLength = 50
            Me.columnU_CardholderEUVATNum.MaxLength = 15
            Me.columnU_Card_Number.MaxLength = 20
            Me.columnU_Card_Type.MaxLength = 30
            Me.columnU_Card_StartDate.MaxLength = 10
            Me.columnU_Card_Expiry.MaxLength = 10
            Me.columnU_Card_IssueNumber.MaxLength = 10
            Me.columnU_Card_SecurityNumber.MaxLength = 5
            Me.columnU_ML_SignupIP.MaxLength = 20
            Me.columnU_ML_ConfirmationIP.MaxLength = 20
            Me.columnU_ML_RandomKey.MaxLength = 20
            Me.columnU_ML_Format.MaxLength = 1
            Me.columnU_QBListID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaUsersRow() As tblNorleviaUsersRow
            Return CType(Me.NewRow,tblNorleviaUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaUsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaUsersRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaUsersRowChanged(Me, New tblNorleviaUsersRowChangeEvent(CType(e.Row,tblNorleviaUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaUsersRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaUsersRowChanging(Me, New tblNorleviaUsersRowChangeEvent(CType(e.Row,tblNorleviaUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaUsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaUsersRowDeleted(Me, New tblNorleviaUsersRowChangeEvent(CType(e.Row,tblNorleviaUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaUsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaUsersRowDeleting(Me, New tblNorleviaUsersRowChangeEvent(CType(e.Row,tblNorleviaUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaUsersRow(ByVal row As tblNorleviaUsersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAdapters14 = New dsAdapters14()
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
            attribute2.FixedValue = "tblNorleviaUsersDataTable"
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
    Partial Public Class tblNorleviaCreditCardsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCreditCardsRow)
        
        Private columnCR_ID As Global.System.Data.DataColumn
        
        Private columnCR_Name As Global.System.Data.DataColumn
        
        Private columnCR_Accepted As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCreditCards"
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
        Public ReadOnly Property CR_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCR_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CR_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCR_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CR_AcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCR_Accepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaCreditCardsRow
            Get
                Return CType(Me.Rows(index),tblNorleviaCreditCardsRow)
            End Get
        End Property
        
    End Class
    
End Class
