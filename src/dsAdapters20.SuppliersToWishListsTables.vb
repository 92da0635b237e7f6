' Defines typed DataTable classes for the dsAdapters20 DataSet: an XML schema provider for the
' suppliers table, a full table class for version/option links, and constructors plus column
' accessors for wish lists. A new table builds its columns in InitClass inside BeginInit/EndInit.
' A deserialized or cloned table rebinds its cached column fields by name through InitVars. Row
' change and delete notifications from the base DataTable are forwarded as typed events carrying
' the typed row. Each GetTypedTableSchema gives XML serialization a complex type for its table and
' adds the DataSet's schema to the caller's schema set at most once per identical content.
Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class dsAdapters20
    Inherits System.Data.DataSet
    
    Partial Public Class tblNorleviaSuppliersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSuppliersRow)
        
        ''' <summary>
        ''' Builds the complex type describing this table for XML serialization and registers the
        ''' whole dsAdapters20 schema in xs unless a byte-identical schema is already stored under
        ''' the same target namespace. The returned type is the same either way; only the side
        ''' effect on xs differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dsAdapters20 is created only to read its Namespace and its serializable
            ' schema; it is not returned or kept.
            Dim ds As dsAdapters20 = New dsAdapters20
            ' First wildcard: zero to unbounded elements from the XML Schema namespace
            ' (Decimal.MaxValue means unbounded for MaxOccurs), so an inline schema may precede
            ' the data. Lax validates them only where a matching schema is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one diffgram element is required, since MinOccurs is 1 and
            ' MaxOccurs keeps its default of 1.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values, so a reader can check the DataSet namespace and
            ' the table class name against what this type declares.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNorleviaSuppliersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for this target namespace are they compared with
            ' ours; otherwise the code goes straight to adding it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once with our schema and reused for every candidate, while s2
                    ' is refilled for each one.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes of an earlier, longer
                        ' candidate from remaining at its end and skewing the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule out a match without reading bytes, so a 1200-byte
                        ' candidate against an 1180-byte schema is skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty body is intended: the condition itself reads one byte from
                            ' each stream per pass and stops at the first unequal pair or when s1
                            ' is used up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method returns without
                            ' calling xs.Add, so the same schema is not added to the set twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs shares the namespace, or none of those compared equal;
            ' a differing schema under the same namespace does not stop this Add.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblNorleviaVersionOptionLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaVersionOptionLinkRow)
        
        ''' <summary>
        ''' Cached column references. InitClass sets them for a new table and InitVars rebinds them
        ''' after deserialization or Clone; the typed column properties and the row class read them.
        ''' </summary>
        Private columnV_OPT_VersionID As Global.System.Data.DataColumn
        
        Private columnV_OPT_OptionID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Default constructor: the table name is set first, then InitClass adds columns and the
        ''' key constraint between BeginInit and EndInit, so they are applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaVersionOptionLink"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an untyped table and builds no columns. table must
        ''' belong to a DataSet, because table.DataSet is dereferenced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source overrides its
            ' DataSet's value, so settings left at the DataSet default keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString name rather than by reference.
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
        ''' Deserialization constructor: the base restores columns and rows from info, and InitVars
        ''' then points the cached fields at those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_OPT_VersionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_OPT_VersionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_OPT_OptionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_OPT_OptionID
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(False) keeps it out of designer property grids.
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
        ''' Typed indexer over Rows; an index outside 0 to Count - 1 throws from the underlying
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaVersionOptionLinkRow
            Get
                Return CType(Me.Rows(index),tblNorleviaVersionOptionLinkRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the OnRow overrides further down
        ''' with the row already cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaVersionOptionLinkRowChanging As tblNorleviaVersionOptionLinkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaVersionOptionLinkRowChanged As tblNorleviaVersionOptionLinkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaVersionOptionLinkRowDeleting As tblNorleviaVersionOptionLinkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaVersionOptionLinkRowDeleted As tblNorleviaVersionOptionLinkRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table, for example through
        ''' NewtblNorleviaVersionOptionLinkRow. Rows.Add rejects a row that already belongs to a
        ''' table, and a duplicate key pair fails Constraint1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaVersionOptionLinkRow(ByVal row As tblNorleviaVersionOptionLinkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaVersionOptionLinkRow(ByVal V_OPT_VersionID As Long, ByVal V_OPT_OptionID As Integer) As tblNorleviaVersionOptionLinkRow
            Dim rowtblNorleviaVersionOptionLinkRow As tblNorleviaVersionOptionLinkRow = CType(Me.NewRow,tblNorleviaVersionOptionLinkRow)
            ' Values are assigned by position, so the array must follow the column order set in
            ' InitClass. AddtblNorleviaVersionOptionLinkRow(5, 2) gives V_OPT_VersionID 5 and
            ' V_OPT_OptionID 2.
            Dim columnValuesArray() As Object = New Object() {V_OPT_VersionID, V_OPT_OptionID}
            rowtblNorleviaVersionOptionLinkRow.ItemArray = columnValuesArray
            ' The unique primary-key constraint is checked here: adding (5, 2) twice throws
            ' ConstraintException and leaves only the first row in the table.
            Me.Rows.Add(rowtblNorleviaVersionOptionLinkRow)
            Return rowtblNorleviaVersionOptionLinkRow
        End Function
        
        ''' <summary>
        ''' Looks a row up through the primary key set in InitClass. The key values must be given in
        ''' key-column order (version, then option), and Nothing is returned when no row has that
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByV_OPT_VersionIDV_OPT_OptionID(ByVal V_OPT_VersionID As Long, ByVal V_OPT_OptionID As Integer) As tblNorleviaVersionOptionLinkRow
            Return CType(Me.Rows.Find(New Object() {V_OPT_VersionID, V_OPT_OptionID}),tblNorleviaVersionOptionLinkRow)
        End Function
        
        ''' <summary>
        ''' The base clone gets its instance through CreateInstance. InitVars then rebinds the
        ''' cached fields by name so the accessors refer to the clone's own columns, not the
        ''' source's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaVersionOptionLinkDataTable = CType(MyBase.Clone,tblNorleviaVersionOptionLinkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base methods that make a fresh instance, such as Clone, produce this typed class
        ''' instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaVersionOptionLinkDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. If a name is absent, the indexer returns Nothing, and the
        ''' matching accessor then returns Nothing as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnV_OPT_VersionID = MyBase.Columns("V_OPT_VersionID")
            Me.columnV_OPT_OptionID = MyBase.Columns("V_OPT_OptionID")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray positions that
        ''' AddtblNorleviaVersionOptionLinkRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnV_OPT_VersionID = New Global.System.Data.DataColumn("V_OPT_VersionID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_OPT_VersionID)
            Me.columnV_OPT_OptionID = New Global.System.Data.DataColumn("V_OPT_OptionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_OPT_OptionID)
            ' The final True makes this two-column unique constraint the table's primary key,
            ' which Rows.Find in FindByV_OPT_VersionIDV_OPT_OptionID requires. Each pair may occur
            ' once, while a single version may link to many options.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnV_OPT_VersionID, Me.columnV_OPT_OptionID}, true))
            ' Both key parts reject DBNull, so every row must supply a version and an option.
            Me.columnV_OPT_VersionID.AllowDBNull = false
            Me.columnV_OPT_OptionID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The row returned is detached: it shares the table's columns but counts toward neither
        ''' Count nor Find until it is passed to AddtblNorleviaVersionOptionLinkRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaVersionOptionLinkRow() As tblNorleviaVersionOptionLinkRow
            Return CType(Me.NewRow,tblNorleviaVersionOptionLinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow return tblNorleviaVersionOptionLinkRow. The CType casts in this class
            ' rely on that and would throw InvalidCastException on a plain DataRow.
            Return New tblNorleviaVersionOptionLinkRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaVersionOptionLinkRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first. The typed event, and its argument object, are created only
        ''' when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaVersionOptionLinkRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaVersionOptionLinkRowChanged(Me, New tblNorleviaVersionOptionLinkRowChangeEvent(CType(e.Row,tblNorleviaVersionOptionLinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed, so a handler that throws here can stop the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaVersionOptionLinkRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaVersionOptionLinkRowChanging(Me, New tblNorleviaVersionOptionLinkRowChangeEvent(CType(e.Row,tblNorleviaVersionOptionLinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Forwards the Deleted notification; the row passed on is already in the Deleted
            ' state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaVersionOptionLinkRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaVersionOptionLinkRowDeleted(Me, New tblNorleviaVersionOptionLinkRowChangeEvent(CType(e.Row,tblNorleviaVersionOptionLinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Forwards the Deleting notification before the row is marked Deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaVersionOptionLinkRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaVersionOptionLinkRowDeleting(Me, New tblNorleviaVersionOptionLinkRowChangeEvent(CType(e.Row,tblNorleviaVersionOptionLinkRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so a later adapter update has no deleted row to send for it. Use the row's Delete for
        ''' that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaVersionOptionLinkRow(ByVal row As tblNorleviaVersionOptionLinkRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema in the same way as the suppliers version; only the fixed tableTypeName
        ''' differs, so the two tables can share one registered DataSet schema in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAdapters20 = New dsAdapters20()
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
            attribute2.FixedValue = "tblNorleviaVersionOptionLinkDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' An absent namespace skips the comparison, and the schema is added below.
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
                            ' A match returns before xs.Add, so serializing both tables against
                            ' one schema set leaves a single copy of the DataSet schema.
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
            ' Adds the DataSet schema; it is shared, not specific to this table.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblNorleviaWishListsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaWishListsRow)
        
        ''' <summary>
        ''' Default constructor for the wish-list table: sets the table name, then builds the
        ''' columns through InitClass inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaWishLists"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes table-level settings from an untyped table without building columns.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the source
        ''' DataSet's values.
        ''' </summary>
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
        
        ''' <summary>
        ''' Deserialization constructor: the base restores the table from info, and InitVars rebinds
        ''' the cached column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column field, which can be used to look up column metadata or to
        ''' index rows by column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WL_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WL_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWL_UserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WL_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWL_Name
            End Get
        End Property
        
    End Class
    
End Class
