' Defines a typed in-memory table of destination records inside a typed DataSet, plus the XML
' schema hook for a customer groups table. The destination table creates its ten columns and its
' primary key once in InitClass and keeps a field for each column. When the columns come from
' elsewhere, as with a clone or deserialization, InitVars rebinds those fields by name. Rows are
' built as the typed row class through NewRow and NewRowFromBuilder, added through the Add
' overloads, and found by the D_ID key. Each row change is passed on to a typed event after the
' base handler runs. The schema method describes the table as wildcard content and adds the
' DataSet's schema to the caller's set unless a matching copy is already there. Option Strict Off
' allows implicit narrowing and late binding in this file.
Option Strict Off
Option Explicit On

Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaCustomerGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCustomerGroupsRow)
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table: two wildcard
        ''' particles and two fixed attributes. As a side effect, it registers the DataSet's own
        ''' schema in the caller's schema set xs. The same type object is returned on every path, so
        ''' only the registration step depends on what xs already holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new, empty DataSet instance provides the namespace value and the full DataSet
            ' schema, so the table's description stays in step with the DataSet definition.
            Dim ds As dsAdapters14 = New dsAdapters14()
            ' The first wildcard accepts from zero up to effectively unbounded (Decimal.MaxValue)
            ' elements in the XSD namespace, which leaves room for an inline schema. Lax
            ' processing validates those elements only when a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one diffgram element. MaxOccurs is not set, so
            ' it keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes are fixed-value, which ties the type to this DataSet's namespace and
            ' to the table's type name as text.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNorleviaCustomerGroupsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema in xs shares the target namespace, the comparison is skipped and the
            ' schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams are created before the Try so that the Finally block can close them
                ' on every exit, including the early Return inside the loop.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1. Each candidate from xs is
                    ' serialized into s2, which is truncated with SetLength(0) first so bytes from
                    ' the previous candidate cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length check is a cheap first filter. For example, a 1200-byte s1
                        ' against an 1180-byte candidate is rejected without reading a single
                        ' byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose. Each evaluation of the condition
                            ' reads one byte from each stream and advances both positions. The
                            ' loop stops at the end of s1 or when a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan has reached the end of s1, the candidate counts as the
                            ' same schema. The method returns without adding, so xs does not
                            ' receive a second copy under that namespace.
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
            ' This is reached when no candidate in the namespace matched, or when the namespace
            ' was absent altogether.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblNorleviaDestinationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaDestinationRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass when the table is built from scratch. It is set
        ''' again by InitVars when the columns already exist. The XmlSchemaProvider attribute on the
        ''' class makes XML serialization call a shared method with that name to get the table's
        ''' schema.
        ''' </summary>
        Private columnD_ID As Global.System.Data.DataColumn
        
        Private columnD_ShippingZoneID As Global.System.Data.DataColumn
        
        Private columnD_Tax As Global.System.Data.DataColumn
        
        Private columnD_ISOCode As Global.System.Data.DataColumn
        
        Private columnD_ISOCode3Letter As Global.System.Data.DataColumn
        
        Private columnD_ISOCodeNumeric As Global.System.Data.DataColumn
        
        Private columnD_Region As Global.System.Data.DataColumn
        
        Private columnD_Live As Global.System.Data.DataColumn
        
        Private columnD_Tax2 As Global.System.Data.DataColumn
        
        Private columnD_TaxExtra As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaDestination"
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
        Public ReadOnly Property D_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_ShippingZoneIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ShippingZoneID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Tax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_ISOCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ISOCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_ISOCode3LetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ISOCode3Letter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_ISOCodeNumericColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ISOCodeNumeric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Region
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_Tax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Tax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D_TaxExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_TaxExtra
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaDestinationRow
            Get
                Return CType(Me.Rows(index),tblNorleviaDestinationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaDestinationRowChanging As tblNorleviaDestinationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaDestinationRowChanged As tblNorleviaDestinationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaDestinationRowDeleting As tblNorleviaDestinationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaDestinationRowDeleted As tblNorleviaDestinationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaDestinationRow(ByVal row As tblNorleviaDestinationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaDestinationRow(ByVal parenttblNorleviaShippingZonesRowByFK_tblNorleviaDestination_tblNorleviaShippingZones As tblNorleviaShippingZonesRow, ByVal D_Tax As Single, ByVal D_ISOCode As String, ByVal D_ISOCode3Letter As String, ByVal D_ISOCodeNumeric As Short, ByVal D_Region As String, ByVal D_Live As Boolean, ByVal D_Tax2 As Single, ByVal D_TaxExtra As String) As tblNorleviaDestinationRow
            Dim rowtblNorleviaDestinationRow As tblNorleviaDestinationRow = CType(Me.NewRow,tblNorleviaDestinationRow)
            ' Positions in this array must follow the column order in InitClass. Nothing at index
            ' 0 lets D_ID take its next auto-increment value. Index 1 stays Nothing, and so null,
            ' unless a parent row is given.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, D_Tax, D_ISOCode, D_ISOCode3Letter, D_ISOCodeNumeric, D_Region, D_Live, D_Tax2, D_TaxExtra}
            If (Not (parenttblNorleviaShippingZonesRowByFK_tblNorleviaDestination_tblNorleviaShippingZones) Is Nothing) Then
                ' The zone ID is copied from the parent row's first column. For example, a parent
                ' row whose first column holds 4 gives D_ShippingZoneID = 4. The value has to
                ' convert to Byte (0 to 255) when the ItemArray is assigned.
                columnValuesArray(1) = parenttblNorleviaShippingZonesRowByFK_tblNorleviaDestination_tblNorleviaShippingZones(0)
            End If
            ' Assigning the ItemArray sets all columns at once. MaxLength limits and type
            ' conversions are checked here, before the row is added.
            rowtblNorleviaDestinationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaDestinationRow)
            Return rowtblNorleviaDestinationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByD_ID(ByVal D_ID As Short) As tblNorleviaDestinationRow
            Return CType(Me.Rows.Find(New Object() {D_ID}),tblNorleviaDestinationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaDestinationDataTable = CType(MyBase.Clone,tblNorleviaDestinationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaDestinationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnD_ID = MyBase.Columns("D_ID")
            Me.columnD_ShippingZoneID = MyBase.Columns("D_ShippingZoneID")
            Me.columnD_Tax = MyBase.Columns("D_Tax")
            Me.columnD_ISOCode = MyBase.Columns("D_ISOCode")
            Me.columnD_ISOCode3Letter = MyBase.Columns("D_ISOCode3Letter")
            Me.columnD_ISOCodeNumeric = MyBase.Columns("D_ISOCodeNumeric")
            Me.columnD_Region = MyBase.Columns("D_Region")
            Me.columnD_Live = MyBase.Columns("D_Live")
            Me.columnD_Tax2 = MyBase.Columns("D_Tax2")
            Me.columnD_TaxExtra = MyBase.Columns("D_TaxExtra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnD_ID = New Global.System.Data.DataColumn("D_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ID)
            Me.columnD_ShippingZoneID = New Global.System.Data.DataColumn("D_ShippingZoneID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ShippingZoneID)
            Me.columnD_Tax = New Global.System.Data.DataColumn("D_Tax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Tax)
            Me.columnD_ISOCode = New Global.System.Data.DataColumn("D_ISOCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ISOCode)
            Me.columnD_ISOCode3Letter = New Global.System.Data.DataColumn("D_ISOCode3Letter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ISOCode3Letter)
            Me.columnD_ISOCodeNumeric = New Global.System.Data.DataColumn("D_ISOCodeNumeric", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ISOCodeNumeric)
            Me.columnD_Region = New Global.System.Data.DataColumn("D_Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Region)
            Me.columnD_Live = New Global.System.Data.DataColumn("D_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Live)
            Me.columnD_Tax2 = New Global.System.Data.DataColumn("D_Tax2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Tax2)
            Me.columnD_TaxExtra = New Global.System.Data.DataColumn("D_TaxExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_TaxExtra)
            ' The True argument makes this unique constraint the table's primary key, which is
            ' what FindByD_ID and Rows.Find need.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnD_ID}, true))
            ' Keys assigned locally count downward from -1. The first added row gets -1, the
            ' second -2, the third -3, and so on.
            Me.columnD_ID.AutoIncrement = true
            Me.columnD_ID.AutoIncrementSeed = -1
            Me.columnD_ID.AutoIncrementStep = -1
            Me.columnD_ID.AllowDBNull = false
            ' ReadOnly stops code from assigning D_ID once the row is in the table; the value
            ' comes only from auto-increment or from loaded data.
            Me.columnD_ID.ReadOnly = true
            Me.columnD_ID.Unique = true
            ' A string longer than its MaxLength is rejected when assigned. For example, a
            ' 3-character value in D_ISOCode (limit 2) throws, as does a 31-character D_Region.
            Me.columnD_ISOCode.MaxLength = 2
            Me.columnD_ISOCode3Letter.MaxLength = 3
            Me.columnD_Region.MaxLength = 30
            ' D_Live must always hold a value. The typed Add overload takes a non-nullable
            ' Boolean, so that path always supplies one.
            Me.columnD_Live.AllowDBNull = false
            Me.columnD_TaxExtra.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaDestinationRow() As tblNorleviaDestinationRow
            ' The returned row is detached. It has no effect on the table until it is passed to
            ' AddtblNorleviaDestinationRow.
            Return CType(Me.NewRow,tblNorleviaDestinationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaDestinationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaDestinationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaDestinationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaDestinationRowChanged(Me, New tblNorleviaDestinationRowChangeEvent(CType(e.Row,tblNorleviaDestinationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaDestinationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaDestinationRowChanging(Me, New tblNorleviaDestinationRowChangeEvent(CType(e.Row,tblNorleviaDestinationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaDestinationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaDestinationRowDeleted(Me, New tblNorleviaDestinationRowChangeEvent(CType(e.Row,tblNorleviaDestinationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaDestinationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaDestinationRowDeleting(Me, New tblNorleviaDestinationRowChangeEvent(CType(e.Row,tblNorleviaDestinationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaDestinationRow(ByVal row As tblNorleviaDestinationRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
