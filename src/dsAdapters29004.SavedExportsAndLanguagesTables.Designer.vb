Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaSavedExportsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSavedExportsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEXPORT_ID = New Global.System.Data.DataColumn("EXPORT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_ID)
            Me.columnEXPORT_Name = New Global.System.Data.DataColumn("EXPORT_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_Name)
            Me.columnEXPORT_DateCreated = New Global.System.Data.DataColumn("EXPORT_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_DateCreated)
            Me.columnEXPORT_LastModified = New Global.System.Data.DataColumn("EXPORT_LastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_LastModified)
            Me.columnEXPORT_Details = New Global.System.Data.DataColumn("EXPORT_Details", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_Details)
            Me.columnEXPORT_FieldDelimiter = New Global.System.Data.DataColumn("EXPORT_FieldDelimiter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_FieldDelimiter)
            Me.columnEXPORT_StringDelimiter = New Global.System.Data.DataColumn("EXPORT_StringDelimiter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORT_StringDelimiter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEXPORT_ID}, true))
            Me.columnEXPORT_ID.AutoIncrement = true
            Me.columnEXPORT_ID.AutoIncrementSeed = -1
            Me.columnEXPORT_ID.AutoIncrementStep = -1
            Me.columnEXPORT_ID.AllowDBNull = false
            Me.columnEXPORT_ID.ReadOnly = true
            Me.columnEXPORT_ID.Unique = true
            Me.columnEXPORT_Name.MaxLength = 50
            Me.columnEXPORT_Details.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaSavedExportsRow() As tblNorleviaSavedExportsRow
            Return CType(Me.NewRow,tblNorleviaSavedExportsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaSavedExportsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaSavedExportsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaSavedExportsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSavedExportsRowChanged(Me, New tblNorleviaSavedExportsRowChangeEvent(CType(e.Row,tblNorleviaSavedExportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaSavedExportsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSavedExportsRowChanging(Me, New tblNorleviaSavedExportsRowChangeEvent(CType(e.Row,tblNorleviaSavedExportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaSavedExportsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSavedExportsRowDeleted(Me, New tblNorleviaSavedExportsRowChangeEvent(CType(e.Row,tblNorleviaSavedExportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaSavedExportsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSavedExportsRowDeleting(Me, New tblNorleviaSavedExportsRowChangeEvent(CType(e.Row,tblNorleviaSavedExportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaSavedExportsRow(ByVal row As tblNorleviaSavedExportsRow)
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
            attribute2.FixedValue = "tblNorleviaSavedExportsDataTable"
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
    Partial Public Class tblNorleviaLanguagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLanguagesRow)
        
        Private columnLANG_ID As Global.System.Data.DataColumn
        
        Private columnLANG_BackName As Global.System.Data.DataColumn
        
        Private columnLANG_FrontName As Global.System.Data.DataColumn
        
        Private columnLANG_SkinLocation As Global.System.Data.DataColumn
        
        Private columnLANG_LiveFront As Global.System.Data.DataColumn
        
        Private columnLANG_LiveBack As Global.System.Data.DataColumn
        
        Private columnLANG_EmailFrom As Global.System.Data.DataColumn
        
        Private columnLANG_EmailTo As Global.System.Data.DataColumn
        
        Private columnLANG_EmailToContact As Global.System.Data.DataColumn
        
        Private columnLANG_DateFormat As Global.System.Data.DataColumn
        
        Private columnLANG_DateAndTimeFormat As Global.System.Data.DataColumn
        
        Private columnLANG_Culture As Global.System.Data.DataColumn
        
        Private columnLANG_UICulture As Global.System.Data.DataColumn
        
        Private columnLANG_Master As Global.System.Data.DataColumn
        
        Private columnLANG_Theme As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaLanguages"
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
        Public ReadOnly Property LANG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_BackNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_BackName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_FrontNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_FrontName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_SkinLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_SkinLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_LiveFrontColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_LiveFront
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_LiveBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_LiveBack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_EmailFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_EmailFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_EmailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_EmailTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_EmailToContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_EmailToContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_DateFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_DateFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_DateAndTimeFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_DateAndTimeFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_CultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_Culture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_UICultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_UICulture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_MasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_Master
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LANG_ThemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_Theme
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaLanguagesRow
            Get
                Return CType(Me.Rows(index),tblNorleviaLanguagesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLanguagesRowChanging As tblNorleviaLanguagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLanguagesRowChanged As tblNorleviaLanguagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLanguagesRowDeleting As tblNorleviaLanguagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLanguagesRowDeleted As tblNorleviaLanguagesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaLanguagesRow(ByVal row As tblNorleviaLanguagesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaLanguagesRow( _
                    ByVal LANG_ID As Byte,  _
                    ByVal LANG_BackName As String,  _
                    ByVal LANG_FrontName As String,  _
                    ByVal LANG_SkinLocation As String,  _
                    ByVal LANG_LiveFront As Boolean,  _
                    ByVal LANG_LiveBack As Boolean,  _
                    ByVal LANG_EmailFrom As String,  _
                    ByVal LANG_EmailTo As String,  _
                    ByVal LANG_EmailToContact As String,  _
                    ByVal LANG_DateFormat As String,  _
                    ByVal LANG_DateAndTimeFormat As String,  _
                    ByVal LANG_Culture As String,  _
                    ByVal LANG_UICulture As String,  _
                    ByVal LANG_Master As String,  _
                    ByVal LANG_Theme As String) As tblNorleviaLanguagesRow
            Dim rowtblNorleviaLanguagesRow As tblNorleviaLanguagesRow = CType(Me.NewRow,tblNorleviaLanguagesRow)
            Dim columnValuesArray() As Object = New Object() {LANG_ID, LANG_BackName, LANG_FrontName, LANG_SkinLocation, LANG_LiveFront, LANG_LiveBack, LANG_EmailFrom, LANG_EmailTo, LANG_EmailToContact, LANG_DateFormat, LANG_DateAndTimeFormat, LANG_Culture, LANG_UICulture, LANG_Master, LANG_Theme}
            rowtblNorleviaLanguagesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaLanguagesRow)
            Return rowtblNorleviaLanguagesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLANG_ID(ByVal LANG_ID As Byte) As tblNorleviaLanguagesRow
            Return CType(Me.Rows.Find(New Object() {LANG_ID}),tblNorleviaLanguagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaLanguagesDataTable = CType(MyBase.Clone,tblNorleviaLanguagesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaLanguagesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLANG_ID = MyBase.Columns("LANG_ID")
            Me.columnLANG_BackName = MyBase.Columns("LANG_BackName")
            Me.columnLANG_FrontName = MyBase.Columns("LANG_FrontName")
            Me.columnLANG_SkinLocation = MyBase.Columns("LANG_SkinLocation")
            Me.columnLANG_LiveFront = MyBase.Columns("LANG_LiveFront")
            Me.columnLANG_LiveBack = MyBase.Columns("LANG_LiveBack")
            Me.columnLANG_EmailFrom = MyBase.Columns("LANG_EmailFrom")
            Me.columnLANG_EmailTo = MyBase.Columns("LANG_EmailTo")
            Me.columnLANG_EmailToContact = MyBase.Columns("LANG_EmailToContact")
            Me.columnLANG_DateFormat = MyBase.Columns("LANG_DateFormat")
            Me.columnLANG_DateAndTimeFormat = MyBase.Columns("LANG_DateAndTimeFormat")
            Me.columnLANG_Culture = MyBase.Columns("LANG_Culture")
            Me.columnLANG_UICulture = MyBase.Columns("LANG_UICulture")
            Me.columnLANG_Master = MyBase.Columns("LANG_Master")
            Me.columnLANG_Theme = MyBase.Columns("LANG_Theme")
        End Sub
        
    End Class
    
End Class
