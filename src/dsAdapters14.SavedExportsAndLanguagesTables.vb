' Supplies part of a typed DataSet: an XML schema provider for the saved-exports table and a
' complete typed table for language settings with fifteen columns. The languages table builds its
' columns and key in InitClass when constructed, and InitVars re-fetches those columns by name
' after cloning or deserialization so the cached fields always point at the table's own columns.
' Rows are created through NewRowFromBuilder, so every row in the table is of the typed row class;
' the indexer, FindByLANG_ID and the typed row events all rely on that. GetTypedTableSchema
' describes the table as a wrapper of schema and diffgram elements and adds the dataset's schema
' to the caller's schema set unless an identical one is already there.
Option Strict Off
Option Explicit On

Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaSavedExportsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSavedExportsRow)
        
        ''' <summary>
        ''' Builds the complex type that describes this table in XML schema terms: a sequence of
        ''' optional XSD-namespace elements followed by a required diffgram element, plus fixed
        ''' namespace and tableTypeName attributes. As a side effect it makes sure the dataset's own
        ''' schema is present in xs, adding it unless some schema already registered under the same
        ''' target namespace serializes to exactly the same bytes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is used only as a source for the namespace and the
            ' serializable schema; it never holds data.
            Dim ds As dsAdapters14 = New dsAdapters14()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Zero or more elements from the XML Schema namespace may come first (a MaxOccurs of
            ' Decimal.MaxValue means unbounded), so an inline schema may or may not precede the
            ' data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element must follow, since MinOccurs is one and MaxOccurs keeps
            ' its default of one; Lax means it is validated only where a matching schema is known.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The two fixed attributes record which dataset namespace and which table class the
            ' XML belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNorleviaSavedExportsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The duplicate check runs only when the set already holds schemas for this target
            ' namespace; otherwise control goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate from the
                    ' set is compared against these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so truncating it first keeps bytes
                        ' from an earlier candidate out of the length check and the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be identical, so the byte-by-byte
                        ' comparison is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes agree; the loop
                            ' stops at the first mismatch or when s1 is exhausted. For example,
                            ' two 500-byte schemas that differ at byte 120 leave s1.Position at
                            ' 120, not 500, so that candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in the set; returning here keeps it from being
                            ' added twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early return and any exception from writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched byte for byte;
            ' the dataset schema is then added before the type is returned.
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
        
        ''' <summary>
        ''' Each field caches one of the table's own DataColumn objects. InitClass creates and
        ''' assigns them on construction, InitVars re-fetches them by name, and the matching Column
        ''' properties return them unchanged.
        ''' </summary>
        Private columnLANG_ID As Global.System.Data.DataColumn
        
        Private columnLANG_BackName As Global.System.Data.DataColumn
        
        Private columnLANG_FrontName As Global.System.Data.DataColumn
        
        Private columnLANG_SkinLocation As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Both LiveFront and LiveBack are Boolean columns that InitClass marks as non-nullable.
        ''' </summary>
        Private columnLANG_LiveFront As Global.System.Data.DataColumn
        
        Private columnLANG_LiveBack As Global.System.Data.DataColumn
        
        Private columnLANG_EmailFrom As Global.System.Data.DataColumn
        
        Private columnLANG_EmailTo As Global.System.Data.DataColumn
        
        Private columnLANG_EmailToContact As Global.System.Data.DataColumn
        
        Private columnLANG_DateFormat As Global.System.Data.DataColumn
        
        Private columnLANG_DateAndTimeFormat As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Culture and UICulture hold strings of at most ten characters, as set in InitClass.
        ''' </summary>
        Private columnLANG_Culture As Global.System.Data.DataColumn
        
        Private columnLANG_UICulture As Global.System.Data.DataColumn
        
        Private columnLANG_Master As Global.System.Data.DataColumn
        
        Private columnLANG_Theme As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name, then creates the columns and the key; BeginInit and EndInit bracket
        ''' that setup so the table completes its initialization only after all columns and the
        ''' constraint exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaLanguages"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without copying its columns or rows.
        ''' CaseSensitive, Locale and Namespace are taken over only when they differ from the source
        ''' table's DataSet, so otherwise this table keeps the values it would inherit; the source
        ''' table must belong to a DataSet, since the comparisons read table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string form, so two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when deserializing: the base constructor restores the columns from the serialized
        ''' data, so only InitVars runs to bind the fields by name; InitClass would try to add
        ''' columns that already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other column properties, this returns the cached field, which refers to the
        ''' column in Columns only once InitClass or InitVars has run on this instance.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returns Rows.Count; Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position; an out-of-range index raises from the Rows collection, and the
        ''' cast succeeds because NewRowFromBuilder creates every row as the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaLanguagesRow
            Get
                Return CType(Me.Rows(index),tblNorleviaLanguagesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The Changing and Changed events carry the typed row and are raised from OnRowChanging
        ''' and OnRowChanged after the base DataTable events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLanguagesRowChanging As tblNorleviaLanguagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLanguagesRowChanged As tblNorleviaLanguagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLanguagesRowDeleting As tblNorleviaLanguagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLanguagesRowDeleted As tblNorleviaLanguagesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built earlier, normally through NewtblNorleviaLanguagesRow; Rows.Add raises
        ''' an exception for a row that already belongs to a table, and the key constraint rejects a
        ''' duplicate LANG_ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaLanguagesRow(ByVal row As tblNorleviaLanguagesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it attached to the table.
        ''' </summary>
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
            ' ItemArray assigns by position, so this order must match the order of the Columns.Add
            ' calls in InitClass: LANG_ID goes to the first column and LANG_Theme to the
            ' fifteenth.
            Dim columnValuesArray() As Object = New Object() {LANG_ID, LANG_BackName, LANG_FrontName, LANG_SkinLocation, LANG_LiveFront, LANG_LiveBack, LANG_EmailFrom, LANG_EmailTo, LANG_EmailToContact, LANG_DateFormat, LANG_DateAndTimeFormat, LANG_Culture, LANG_UICulture, LANG_Master, LANG_Theme}
            ' The row is still detached here, so the read-only LANG_ID column can still take a
            ' value; a string longer than its column's MaxLength, such as an eleven-character
            ' culture name, is rejected.
            rowtblNorleviaLanguagesRow.ItemArray = columnValuesArray
            ' Adding enforces the unique key on LANG_ID, so a second row with an existing LANG_ID
            ' raises a ConstraintException and is not added.
            Me.Rows.Add(rowtblNorleviaLanguagesRow)
            Return rowtblNorleviaLanguagesRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key set up in InitClass and returns Nothing when no row
        ''' has that LANG_ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLANG_ID(ByVal LANG_ID As Byte) As tblNorleviaLanguagesRow
            Return CType(Me.Rows.Find(New Object() {LANG_ID}),tblNorleviaLanguagesRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure into an instance from CreateInstance; InitVars then
        ''' re-binds the clone's column fields by name to the columns in its own Columns collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaLanguagesDataTable = CType(MyBase.Clone,tblNorleviaLanguagesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations that create a new table, such as Clone, produce this typed class,
        ''' which is what lets the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaLanguagesDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds each cached field by column name. A name missing from Columns leaves its field
        ''' as Nothing, so these names must match the ones used in InitClass.
        ''' </summary>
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
        
        ''' <summary>
        ''' Adds the fifteen columns in a fixed order that defines ItemArray positions, then adds
        ''' the key constraint and the per-column limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLANG_ID = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_ID)
            Me.columnLANG_BackName = New Global.System.Data.DataColumn("LANG_BackName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_BackName)
            Me.columnLANG_FrontName = New Global.System.Data.DataColumn("LANG_FrontName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_FrontName)
            Me.columnLANG_SkinLocation = New Global.System.Data.DataColumn("LANG_SkinLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_SkinLocation)
            Me.columnLANG_LiveFront = New Global.System.Data.DataColumn("LANG_LiveFront", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_LiveFront)
            Me.columnLANG_LiveBack = New Global.System.Data.DataColumn("LANG_LiveBack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_LiveBack)
            Me.columnLANG_EmailFrom = New Global.System.Data.DataColumn("LANG_EmailFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_EmailFrom)
            Me.columnLANG_EmailTo = New Global.System.Data.DataColumn("LANG_EmailTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_EmailTo)
            Me.columnLANG_EmailToContact = New Global.System.Data.DataColumn("LANG_EmailToContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_EmailToContact)
            Me.columnLANG_DateFormat = New Global.System.Data.DataColumn("LANG_DateFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_DateFormat)
            Me.columnLANG_DateAndTimeFormat = New Global.System.Data.DataColumn("LANG_DateAndTimeFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_DateAndTimeFormat)
            Me.columnLANG_Culture = New Global.System.Data.DataColumn("LANG_Culture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_Culture)
            Me.columnLANG_UICulture = New Global.System.Data.DataColumn("LANG_UICulture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_UICulture)
            Me.columnLANG_Master = New Global.System.Data.DataColumn("LANG_Master", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_Master)
            Me.columnLANG_Theme = New Global.System.Data.DataColumn("LANG_Theme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_Theme)
            ' The True argument makes this constraint the primary key on LANG_ID, which Rows.Find
            ' in FindByLANG_ID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLANG_ID}, true))
            ' LANG_ID may not be null, and once a row is in the table its value cannot be changed;
            ' as a Byte it ranges from 0 to 255, so the table can hold at most 256 rows.
            Me.columnLANG_ID.AllowDBNull = false
            Me.columnLANG_ID.ReadOnly = true
            Me.columnLANG_ID.Unique = true
            ' String limits are 50 characters for names, skin location, date formats, master and
            ' theme, 255 for the three e-mail columns and 10 for the culture columns.
            Me.columnLANG_BackName.MaxLength = 50
            Me.columnLANG_FrontName.MaxLength = 50
            Me.columnLANG_SkinLocation.MaxLength = 50
            ' The two Boolean flags are the only columns other than LANG_ID that reject DBNull;
            ' every string column allows it.
            Me.columnLANG_LiveFront.AllowDBNull = false
            Me.columnLANG_LiveBack.AllowDBNull = false
            Me.columnLANG_EmailFrom.MaxLength = 255
            Me.columnLANG_EmailTo.MaxLength = 255
            Me.columnLANG_EmailToContact.MaxLength = 255
            Me.columnLANG_DateFormat.MaxLength = 50
            Me.columnLANG_DateAndTimeFormat.MaxLength = 50
            Me.columnLANG_Culture.MaxLength = 10
            Me.columnLANG_UICulture.MaxLength = 10
            Me.columnLANG_Master.MaxLength = 50
            Me.columnLANG_Theme.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with the columns' default values; it joins the table only
        ''' when it is passed to AddtblNorleviaLanguagesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaLanguagesRow() As tblNorleviaLanguagesRow
            Return CType(Me.NewRow,tblNorleviaLanguagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow produce typed rows. The casts in NewtblNorleviaLanguagesRow and
            ' AddtblNorleviaLanguagesRow rely on it.
            Return New tblNorleviaLanguagesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable as the type of the rows this table
        ''' holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaLanguagesRow)
        End Function
        
        ''' <summary>
        ''' Raises the base RowChanged event first, then the typed event only when a handler is
        ''' attached; with no handlers the hidden event field is Nothing and no typed event args are
        ''' built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaLanguagesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaLanguagesRowChanged(Me, New tblNorleviaLanguagesRowChangeEvent(CType(e.Row,tblNorleviaLanguagesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowChanging: the base event fires first, then the typed event with the
        ''' same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaLanguagesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaLanguagesRowChanging(Me, New tblNorleviaLanguagesRowChangeEvent(CType(e.Row,tblNorleviaLanguagesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
