' Holds two typed tables inside the dsAdapters29004 DataSet: one of attribute definitions keyed by
' an auto-numbered ATTRIB_ID, and one of attribute values that links an ATTRIBV_ProductID to an
' ATTRIBV_AttributeID. Each table builds its columns and constraints in InitClass, and InitVars
' points the column fields back at the columns after a Clone or deserialization. Rows are created
' through NewRow, which calls NewRowFromBuilder and so yields typed rows. The typed Add, Find and
' Remove helpers work on the Rows collection. The OnRow overrides pass each base row event on to a
' typed event, and GetTypedTableSchema gives XML serialization a schema that points back to the
' DataSet's own schema.
Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaAttributesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAttributesRow)
        
        ''' <summary>
        ''' Index is the zero-based position in Rows, so any value outside 0 to Count minus 1
        ''' throws. The cast cannot fail, because NewRowFromBuilder makes every row of this table a
        ''' tblNorleviaAttributesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaAttributesRow
            Get
                Return CType(Me.Rows(index), tblNorleviaAttributesRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging with the typed row and the DataRowAction, after the base table
        ''' has raised its untyped event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaAttributesRowChanging As tblNorleviaAttributesRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged once an add, edit, commit or rollback has been applied to a
        ''' row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaAttributesRowChanged As tblNorleviaAttributesRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting while the row's values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaAttributesRowDeleting As tblNorleviaAttributesRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted, after the row's current values have become inaccessible.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaAttributesRowDeleted As tblNorleviaAttributesRowChangeEventHandler

        ''' <summary>
        ''' Attaches a row that was made with NewtblNorleviaAttributesRow. The column nullability,
        ''' MaxLength and unique ATTRIB_ID rules are checked at this point, and a row that already
        ''' belongs to a table is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddtblNorleviaAttributesRow(ByVal row As tblNorleviaAttributesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and attaches a row in one call and returns it so the caller can read the
        ''' ATTRIB_ID it was given. For example, the first row added to an empty table gets
        ''' ATTRIB_ID -1 and the second gets -2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddtblNorleviaAttributesRow(ByVal ATTRIB_Type As String, ByVal ATTRIB_Live As Boolean, ByVal ATTRIB_FastEntry As Boolean, ByVal ATTRIB_ShowFrontend As Boolean, ByVal ATTRIB_ShowSearch As Boolean, ByVal ATTRIB_OrderByValue As Integer, ByVal ATTRIB_Compare As String, ByVal ATTRIB_Special As Boolean) As tblNorleviaAttributesRow
            Dim rowtblNorleviaAttributesRow As tblNorleviaAttributesRow = CType(Me.NewRow, tblNorleviaAttributesRow)
            ' Positions must match the column order set up in InitClass. The final Nothing stands
            ' for ATTRIB_ID, and leaving it null lets the auto-increment column assign the next
            ' negative number.
            Dim columnValuesArray() As Object = New Object() {ATTRIB_Type, ATTRIB_Live, ATTRIB_FastEntry, ATTRIB_ShowFrontend, ATTRIB_ShowSearch, ATTRIB_OrderByValue, ATTRIB_Compare, ATTRIB_Special, Nothing}
            ' Assigning ItemArray checks each value against its column, so a one-character limit
            ' on ATTRIB_Type or ATTRIB_Compare rejects longer strings here, before the row is
            ' added.
            rowtblNorleviaAttributesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaAttributesRow)
            Return rowtblNorleviaAttributesRow
        End Function

        ''' <summary>
        ''' InitClass marks ATTRIB_ID as the primary key, so Rows.Find searches on that one value.
        ''' It returns Nothing when no row has that key, and the CType of Nothing then returns
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByATTRIB_ID(ByVal ATTRIB_ID As Integer) As tblNorleviaAttributesRow
            Return CType(Me.Rows.Find(New Object() {ATTRIB_ID}), tblNorleviaAttributesRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema but not the rows. It returns a new table whose column
        ''' fields are still unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaAttributesDataTable = CType(MyBase.Clone, tblNorleviaAttributesDataTable)
            ' Without this step, the clone's column fields would stay Nothing and its typed column
            ' access would fail.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaAttributesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnATTRIB_Type = MyBase.Columns("ATTRIB_Type")
            Me.columnATTRIB_Live = MyBase.Columns("ATTRIB_Live")
            Me.columnATTRIB_FastEntry = MyBase.Columns("ATTRIB_FastEntry")
            Me.columnATTRIB_ShowFrontend = MyBase.Columns("ATTRIB_ShowFrontend")
            Me.columnATTRIB_ShowSearch = MyBase.Columns("ATTRIB_ShowSearch")
            Me.columnATTRIB_OrderByValue = MyBase.Columns("ATTRIB_OrderByValue")
            Me.columnATTRIB_Compare = MyBase.Columns("ATTRIB_Compare")
            Me.columnATTRIB_Special = MyBase.Columns("ATTRIB_Special")
            Me.columnATTRIB_ID = MyBase.Columns("ATTRIB_ID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Columns are added in the same order that AddtblNorleviaAttributesRow uses for its
            ' value array.
            Me.columnATTRIB_Type = New Global.System.Data.DataColumn("ATTRIB_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Type)
            Me.columnATTRIB_Live = New Global.System.Data.DataColumn("ATTRIB_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Live)
            Me.columnATTRIB_FastEntry = New Global.System.Data.DataColumn("ATTRIB_FastEntry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_FastEntry)
            Me.columnATTRIB_ShowFrontend = New Global.System.Data.DataColumn("ATTRIB_ShowFrontend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ShowFrontend)
            Me.columnATTRIB_ShowSearch = New Global.System.Data.DataColumn("ATTRIB_ShowSearch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ShowSearch)
            Me.columnATTRIB_OrderByValue = New Global.System.Data.DataColumn("ATTRIB_OrderByValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_OrderByValue)
            Me.columnATTRIB_Compare = New Global.System.Data.DataColumn("ATTRIB_Compare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Compare)
            Me.columnATTRIB_Special = New Global.System.Data.DataColumn("ATTRIB_Special", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Special)
            Me.columnATTRIB_ID = New Global.System.Data.DataColumn("ATTRIB_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ID)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindByATTRIB_ID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnATTRIB_ID}, True))
            ' A string longer than one character in ATTRIB_Type is rejected when it is assigned.
            Me.columnATTRIB_Type.MaxLength = 1
            ' The five Boolean flags must always have a value. ATTRIB_Type, ATTRIB_OrderByValue
            ' and ATTRIB_Compare may stay DBNull.
            Me.columnATTRIB_Live.AllowDBNull = False
            Me.columnATTRIB_FastEntry.AllowDBNull = False
            Me.columnATTRIB_ShowFrontend.AllowDBNull = False
            Me.columnATTRIB_ShowSearch.AllowDBNull = False
            Me.columnATTRIB_Compare.MaxLength = 1
            Me.columnATTRIB_Special.AllowDBNull = False
            ' Seed -1 with step -1 numbers new rows -1, -2, -3 and so on as they are added,
            ' counting down from zero.
            Me.columnATTRIB_ID.AutoIncrement = True
            Me.columnATTRIB_ID.AutoIncrementSeed = -1
            Me.columnATTRIB_ID.AutoIncrementStep = -1
            Me.columnATTRIB_ID.AllowDBNull = False
            ' ATTRIB_ID cannot be written once the row is in the table, so its auto-numbered value
            ' stays as assigned.
            Me.columnATTRIB_ID.ReadOnly = True
            Me.columnATTRIB_ID.Unique = True
        End Sub

        ''' <summary>
        ''' The five non-null Boolean columns start as DBNull and have no default, so the caller
        ''' must set each of them before adding the row, or the add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewtblNorleviaAttributesRow() As tblNorleviaAttributesRow
            ' The new row is detached until it is passed to AddtblNorleviaAttributesRow.
            Return CType(Me.NewRow, tblNorleviaAttributesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes rows created by this table typed rows, which the casts in Item and
            ' NewtblNorleviaAttributesRow rely on.
            Return New tblNorleviaAttributesRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class this table holds, to match NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaAttributesRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged listeners are notified before typed
        ''' ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing until a handler is attached, and this check skips
            ' building the typed event object when nobody is listening.
            If (Not (Me.tblNorleviaAttributesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaAttributesRowChanged(Me, New tblNorleviaAttributesRowChangeEvent(CType(e.Row, tblNorleviaAttributesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Calls the base handler and then raises the typed changing event. An exception thrown by
        ''' either handler cancels the change in progress.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaAttributesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaAttributesRowChanging(Me, New tblNorleviaAttributesRowChangeEvent(CType(e.Row, tblNorleviaAttributesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' A handler here receives a row in the deleted state, so reading its column values throws
        ''' unless it asks for the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaAttributesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaAttributesRowDeleted(Me, New tblNorleviaAttributesRowChangeEvent(CType(e.Row, tblNorleviaAttributesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaAttributesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaAttributesRowDeleting(Me, New tblNorleviaAttributesRowChangeEvent(CType(e.Row, tblNorleviaAttributesRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, so the row is detached with
        ''' no pending delete left to send anywhere.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovetblNorleviaAttributesRow(ByVal row As tblNorleviaAttributesRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Gives XML serialization a complex type made of any number of elements in the XML Schema
        ''' namespace, followed by one required element in the diffgram namespace. The type also
        ''' carries two fixed attributes that name the DataSet namespace and this table class. The
        ''' DataSet's own schema is added to xs unless xs already holds a copy with the same bytes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This fresh DataSet is used only to read its Namespace and its serializable schema,
            ' and it is then thrown away.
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
            attribute2.FixedValue = "tblNorleviaAttributesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas that share the DataSet schema's target namespace can be duplicates, so
            ' the byte comparison is skipped when xs holds none of them.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and compared against each
                    ' candidate schema in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so each candidate schema is written into an empty stream
                        ' rather than appended to the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Moves through both streams while their bytes agree. For two 400-byte
                            ' schemas that first differ at byte 10, the loop stops with s1 at
                            ' position 10 and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already present and is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Finally closes both streams even when the early Return inside the loop is
                    ' taken.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no identical schema was found. The DataSet schema is added so the
            ' type's references to it can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tblNorleviaAttributeValuesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAttributeValuesRow)

        ''' <summary>
        ''' TableName is set before InitClass so the columns are created on a table that is already
        ''' named. BeginInit and EndInit defer initialization checks until all columns and
        ''' constraints exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblNorleviaAttributeValues"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table, but not its columns. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the owning DataSet's values,
        ''' so a table that inherited them keeps inheriting them. The argument must belong to a
        ''' DataSet, or reading table.DataSet throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
        ''' The base constructor restores the columns from serialized data. InitVars then binds the
        ''' column fields to them, because InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the field set by InitClass or InitVars, which stays Nothing until one of them
        ''' has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ATTRIBV_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIBV_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ATTRIBV_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIBV_ProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ATTRIBV_AttributeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIBV_AttributeID
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted. Browsable(False) hides it from
        ''' design-time property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed access to Rows. An index outside 0 to Count minus 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaAttributeValuesRow
            Get
                Return CType(Me.Rows(index), tblNorleviaAttributeValuesRow)
            End Get
        End Property

        ''' <summary>
        ''' Handlers receive the typed row and the action, before an add or edit is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblNorleviaAttributeValuesRowChanging As tblNorleviaAttributeValuesRowChangeEventHandler

        ''' <summary>
        ''' Handlers receive the typed row and the action, after an add or edit has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblNorleviaAttributeValuesRowChanged As tblNorleviaAttributeValuesRowChangeEventHandler

    End Class

End Class
