' Defines two strongly typed tables nested in the typed DataSet. The option-groups table holds a
' Short key, a backend name, a one-character display type and a default sort value. The options
' table holds rows tied to a group ID with default price, weight and ordering values. Each table
' caches its DataColumn objects in private fields and reads them back by name in InitVars whenever
' the columns come from elsewhere, such as a clone or deserialized data. Base row events are
' forwarded as typed events after the base handler runs, and the shared schema method describes
' the table for XML serialization by pointing at the whole DataSet schema.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Xml.Schema


Partial Public Class dsAdapters25
    Inherits DataSet
    
    Partial Public Class tblNorleviaOptionGroupsDataTable
        Inherits TypedTableBase(Of tblNorleviaOptionGroupsRow)
        
        ''' <summary>
        ''' Column references cached for typed access; they stay Nothing until InitClass creates the
        ''' columns or InitVars looks them up by name.
        ''' </summary>
        Private columnOPTG_ID As DataColumn
        
        Private columnOPTG_BackendName As DataColumn
        
        Private columnOPTG_OptionDisplayType As DataColumn
        
        Private columnOPTG_DefOrderByValue As DataColumn
        
        ''' <summary>
        ''' Typed events are raised from the OnRow overrides below, each only after the base
        ''' DataTable handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOptionGroupsRowChanged As tblNorleviaOptionGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOptionGroupsRowDeleting As tblNorleviaOptionGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOptionGroupsRowDeleted As tblNorleviaOptionGroupsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaOptionGroupsRow(ByVal row As tblNorleviaOptionGroupsRow)
            ' The row must have come from this table's NewRow and must not already be attached;
            ' Rows.Add then enforces the key and non-null rules and throws if either is broken.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaOptionGroupsRow(ByVal OPTG_BackendName As String, ByVal OPTG_OptionDisplayType As String, ByVal OPTG_DefOrderByValue As Short) As tblNorleviaOptionGroupsRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' here.
            Dim rowtblNorleviaOptionGroupsRow As tblNorleviaOptionGroupsRow = CType(Me.NewRow,tblNorleviaOptionGroupsRow)
            ' The array order must match the column order set in InitClass. Nothing in slot 0
            ' leaves the ID that NewRow assigned untouched, so the auto-increment key survives. A
            ' Nothing display type leaves that column empty, which its non-null rule rejects when
            ' the row is added.
            Dim columnValuesArray() As Object = New Object() {Nothing, OPTG_BackendName, OPTG_OptionDisplayType, OPTG_DefOrderByValue}
            rowtblNorleviaOptionGroupsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaOptionGroupsRow)
            Return rowtblNorleviaOptionGroupsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByOPTG_ID(ByVal OPTG_ID As Short) As tblNorleviaOptionGroupsRow
            ' Rows.Find searches by primary key, which exists only because of the constraint added
            ' in InitClass; it returns Nothing when no row has this ID.
            Return CType(Me.Rows.Find(New Object() {OPTG_ID}),tblNorleviaOptionGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a table made by CreateInstance.
            Dim cln As tblNorleviaOptionGroupsDataTable = CType(MyBase.Clone,tblNorleviaOptionGroupsDataTable)
            ' Without this call the clone's typed column fields would not point at the clone's own
            ' DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this during Clone and Copy so that the copy keeps this typed
            ' class rather than a plain DataTable.
            Return New tblNorleviaOptionGroupsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup is by name, so these strings must match InitClass exactly; a name that is
            ' not found yields Nothing.
            Me.columnOPTG_ID = MyBase.Columns("OPTG_ID")
            Me.columnOPTG_BackendName = MyBase.Columns("OPTG_BackendName")
            Me.columnOPTG_OptionDisplayType = MyBase.Columns("OPTG_OptionDisplayType")
            Me.columnOPTG_DefOrderByValue = MyBase.Columns("OPTG_DefOrderByValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions: 0 ID, 1
            ' backend name, 2 display type, 3 default order.
            Me.columnOPTG_ID = New DataColumn("OPTG_ID", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_ID)
            Me.columnOPTG_BackendName = New DataColumn("OPTG_BackendName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_BackendName)
            Me.columnOPTG_OptionDisplayType = New DataColumn("OPTG_OptionDisplayType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_OptionDisplayType)
            Me.columnOPTG_DefOrderByValue = New DataColumn("OPTG_DefOrderByValue", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_DefOrderByValue)
            ' The final True makes this the primary key, which FindByOPTG_ID depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnOPTG_ID}, true))
            Me.columnOPTG_ID.AutoIncrement = true
            ' Seed and step of -1 give new rows the temporary keys -1, -2, -3 and so on, which can
            ' never clash with a zero or positive key already in the table.
            Me.columnOPTG_ID.AutoIncrementSeed = -1
            Me.columnOPTG_ID.AutoIncrementStep = -1
            Me.columnOPTG_ID.AllowDBNull = false
            ' Once the row is in the table, its ID can no longer be assigned.
            Me.columnOPTG_ID.ReadOnly = true
            Me.columnOPTG_ID.Unique = true
            ' Assigning a string longer than 50 characters throws; this column still accepts
            ' DBNull.
            Me.columnOPTG_BackendName.MaxLength = 50
            Me.columnOPTG_OptionDisplayType.AllowDBNull = false
            ' Only a single character is allowed, and a value is required on every row.
            Me.columnOPTG_OptionDisplayType.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaOptionGroupsRow() As tblNorleviaOptionGroupsRow
            ' The row is returned detached; it joins the table only through
            ' AddtblNorleviaOptionGroupsRow or Rows.Add.
            Return CType(Me.NewRow,tblNorleviaOptionGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override is what makes every NewRow call produce the typed row class that the
            ' casts in this table rely on.
            Return New tblNorleviaOptionGroupsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(tblNorleviaOptionGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers see the change before
            ' typed ones do.
            MyBase.OnRowChanged(e)
            ' The hidden backing field of the event is Nothing when no handler is attached, so no
            ' event object is built in that case.
            If (Not (Me.tblNorleviaOptionGroupsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaOptionGroupsRowChanged(Me, New tblNorleviaOptionGroupsRowChangeEvent(CType(e.Row,tblNorleviaOptionGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaOptionGroupsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaOptionGroupsRowChanging(Me, New tblNorleviaOptionGroupsRowChangeEvent(CType(e.Row,tblNorleviaOptionGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaOptionGroupsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaOptionGroupsRowDeleted(Me, New tblNorleviaOptionGroupsRowChangeEvent(CType(e.Row,tblNorleviaOptionGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaOptionGroupsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaOptionGroupsRowDeleting(Me, New tblNorleviaOptionGroupsRowChangeEvent(CType(e.Row,tblNorleviaOptionGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaOptionGroupsRow(ByVal row As tblNorleviaOptionGroupsRow)
            ' Rows.Remove takes the row out completely; unlike calling Delete on the row, no
            ' Deleted state is left for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The complex type describes the table to XML serialization as any XML Schema elements
            ' followed by one DiffGram element, with fixed attributes naming the DataSet namespace
            ' and this table type.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A whole DataSet instance is created only to read its namespace and serializable
            ' schema.
            Dim ds As dsAdapters25 = New dsAdapters25()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded schema elements may appear.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one DiffGram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNorleviaOptionGroupsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds a schema for this target namespace, it is added again only
            ' when none of those schemas is byte-for-byte identical.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once, and each candidate is compared against
                    ' these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' The second stream is emptied before each candidate so that bytes from an
                        ' earlier schema cannot remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop is skipped
                        ' for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until s1 ends or a byte differs. For
                            ' example, with two 1000-byte streams that differ at index 400, the
                            ' loop stops with s1.Position at 401.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and the type is returned without adding it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally closes both streams on either return path, including the early
                    ' return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no identical schema was found, including when the namespace
            ' exists but its content differs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblNorleviaOptionsDataTable
        Inherits TypedTableBase(Of tblNorleviaOptionsRow)
        
        ''' <summary>
        ''' As in the groups table, these fields are filled either by building the columns or by
        ''' looking them up by name.
        ''' </summary>
        Private columnOPT_ID As DataColumn
        
        Private columnOPT_OptionGroupID As DataColumn
        
        Private columnOPT_CheckBoxValue As DataColumn
        
        Private columnOPT_DefPriceChange As DataColumn
        
        Private columnOPT_DefWeightChange As DataColumn
        
        Private columnOPT_DefOrderByValue As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so that the column and constraint setup is
            ' applied as one initialization.
            Me.TableName = "tblNorleviaOptions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor copies only table-level settings from an untyped table and builds
            ' no columns. The source table must belong to a DataSet, because its settings are read
            ' below.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' DataSet's, so in the usual case the new table keeps inheriting them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString.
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
            ' The base constructor restores columns and rows from the serialized data, and
            ' InitVars then binds the typed column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPT_IDColumn() As DataColumn
            Get
                ' Each column property returns the cached field and is Nothing until the columns
                ' have been created or looked up.
                Return Me.columnOPT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPT_OptionGroupIDColumn() As DataColumn
            Get
                Return Me.columnOPT_OptionGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPT_CheckBoxValueColumn() As DataColumn
            Get
                Return Me.columnOPT_CheckBoxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPT_DefPriceChangeColumn() As DataColumn
            Get
                Return Me.columnOPT_DefPriceChange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPT_DefWeightChangeColumn() As DataColumn
            Get
                Return Me.columnOPT_DefWeightChange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPT_DefOrderByValueColumn() As DataColumn
            Get
                Return Me.columnOPT_DefOrderByValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted whose changes have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaOptionsRow
            Get
                ' The index is zero-based; an index outside 0 to Count - 1 makes Rows throw.
                Return CType(Me.Rows(index),tblNorleviaOptionsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events mirror the base row events and carry the typed row together with the
        ''' change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOptionsRowChanging As tblNorleviaOptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOptionsRowChanged As tblNorleviaOptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOptionsRowDeleting As tblNorleviaOptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaOptionsRowDeleted As tblNorleviaOptionsRowChangeEventHandler
        
    End Class
    
End Class
