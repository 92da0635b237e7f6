Option Strict Off
Option Explicit On

Partial Public Class dsAdapters25
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAdapters25 = New dsAdapters25()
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
            attribute2.FixedValue = "tblNorleviaProductsDataTable"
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
    Partial Public Class tblNorleviaAddressesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAddressesRow)
        
        Private columnADR_ID As Global.System.Data.DataColumn
        
        Private columnADR_UserID As Global.System.Data.DataColumn
        
        Private columnADR_Label As Global.System.Data.DataColumn
        
        Private columnADR_Name As Global.System.Data.DataColumn
        
        Private columnADR_Company As Global.System.Data.DataColumn
        
        Private columnADR_StreetAddress As Global.System.Data.DataColumn
        
        Private columnADR_TownCity As Global.System.Data.DataColumn
        
        Private columnADR_County As Global.System.Data.DataColumn
        
        Private columnADR_PostCode As Global.System.Data.DataColumn
        
        Private columnADR_Country As Global.System.Data.DataColumn
        
        Private columnADR_Telephone As Global.System.Data.DataColumn
        
        Private columnADR_Type As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaAddresses"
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
        Public ReadOnly Property ADR_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_UserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_Label
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_Company
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_StreetAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_StreetAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TownCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TownCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_County
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_PostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_Country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_Telephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_Type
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaAddressesRow
            Get
                Return CType(Me.Rows(index),tblNorleviaAddressesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAddressesRowChanging As tblNorleviaAddressesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAddressesRowChanged As tblNorleviaAddressesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAddressesRowDeleting As tblNorleviaAddressesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAddressesRowDeleted As tblNorleviaAddressesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaAddressesRow(ByVal row As tblNorleviaAddressesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaAddressesRow( _
                    ByVal ADR_UserID As Integer,  _
                    ByVal ADR_Label As String,  _
                    ByVal ADR_Name As String,  _
                    ByVal ADR_Company As String,  _
                    ByVal ADR_StreetAddress As String,  _
                    ByVal ADR_TownCity As String,  _
                    ByVal ADR_County As String,  _
                    ByVal ADR_PostCode As String,  _
                    ByVal ADR_Country As Integer,  _
                    ByVal ADR_Telephone As String,  _
                    ByVal ADR_Type As String) As tblNorleviaAddressesRow
            Dim rowtblNorleviaAddressesRow As tblNorleviaAddressesRow = CType(Me.NewRow,tblNorleviaAddressesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ADR_UserID, ADR_Label, ADR_Name, ADR_Company, ADR_StreetAddress, ADR_TownCity, ADR_County, ADR_PostCode, ADR_Country, ADR_Telephone, ADR_Type}
            rowtblNorleviaAddressesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaAddressesRow)
            Return rowtblNorleviaAddressesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByADR_ID(ByVal ADR_ID As Integer) As tblNorleviaAddressesRow
            Return CType(Me.Rows.Find(New Object() {ADR_ID}),tblNorleviaAddressesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaAddressesDataTable = CType(MyBase.Clone,tblNorleviaAddressesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaAddressesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnADR_ID = MyBase.Columns("ADR_ID")
            Me.columnADR_UserID = MyBase.Columns("ADR_UserID")
            Me.columnADR_Label = MyBase.Columns("ADR_Label")
            Me.columnADR_Name = MyBase.Columns("ADR_Name")
            Me.columnADR_Company = MyBase.Columns("ADR_Company")
            Me.columnADR_StreetAddress = MyBase.Columns("ADR_StreetAddress")
            Me.columnADR_TownCity = MyBase.Columns("ADR_TownCity")
            Me.columnADR_County = MyBase.Columns("ADR_County")
            Me.columnADR_PostCode = MyBase.Columns("ADR_PostCode")
            Me.columnADR_Country = MyBase.Columns("ADR_Country")
            Me.columnADR_Telephone = MyBase.Columns("ADR_Telephone")
            Me.columnADR_Type = MyBase.Columns("ADR_Type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnADR_ID = New Global.System.Data.DataColumn("ADR_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_ID)
            Me.columnADR_UserID = New Global.System.Data.DataColumn("ADR_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_UserID)
            Me.columnADR_Label = New Global.System.Data.DataColumn("ADR_Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Label)
            Me.columnADR_Name = New Global.System.Data.DataColumn("ADR_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Name)
            Me.columnADR_Company = New Global.System.Data.DataColumn("ADR_Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Company)
            Me.columnADR_StreetAddress = New Global.System.Data.DataColumn("ADR_StreetAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_StreetAddress)
            Me.columnADR_TownCity = New Global.System.Data.DataColumn("ADR_TownCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TownCity)
            Me.columnADR_County = New Global.System.Data.DataColumn("ADR_County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_County)
            Me.columnADR_PostCode = New Global.System.Data.DataColumn("ADR_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_PostCode)
            Me.columnADR_Country = New Global.System.Data.DataColumn("ADR_Country", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Country)
            Me.columnADR_Telephone = New Global.System.Data.DataColumn("ADR_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Telephone)
            Me.columnADR_Type = New Global.System.Data.DataColumn("ADR_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_Type)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnADR_ID}, true))
            Me.columnADR_ID.AutoIncrement = true
            Me.columnADR_ID.AutoIncrementSeed = -1
            Me.columnADR_ID.AutoIncrementStep = -1
            Me.columnADR_ID.AllowDBNull = false
            Me.columnADR_ID.ReadOnly = true
            Me.columnADR_ID.Unique = true
            Me.columnADR_Label.MaxLength = 50
            Me.columnADR_Name.MaxLength = 50
            Me.columnADR_Company.MaxLength = 100
            Me.columnADR_StreetAddress.MaxLength = 255
            Me.columnADR_TownCity.MaxLength = 50
            Me.columnADR_County.MaxLength = 50
            Me.columnADR_PostCode.MaxLength = 20
            Me.columnADR_Telephone.MaxLength = 50
            Me.columnADR_Type.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaAddressesRow() As tblNorleviaAddressesRow
            Return CType(Me.NewRow,tblNorleviaAddressesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaAddressesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaAddressesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaAddressesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaAddressesRowChanged(Me, New tblNorleviaAddressesRowChangeEvent(CType(e.Row,tblNorleviaAddressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaAddressesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaAddressesRowChanging(Me, New tblNorleviaAddressesRowChangeEvent(CType(e.Row,tblNorleviaAddressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaAddressesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaAddressesRowDeleted(Me, New tblNorleviaAddressesRowChangeEvent(CType(e.Row,tblNorleviaAddressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaAddressesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaAddressesRowDeleting(Me, New tblNorleviaAddressesRowChangeEvent(CType(e.Row,tblNorleviaAddressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaAddressesRow(ByVal row As tblNorleviaAddressesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
