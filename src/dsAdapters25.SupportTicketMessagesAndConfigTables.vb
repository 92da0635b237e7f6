' Defines two typed tables of the dsAdapters25 dataset: one holds support ticket messages keyed by
' a negative auto-increment Long ID, and the other holds named configuration entries looked up by
' CFG_Name. Each table keeps typed DataColumn fields. InitClass creates them for a new table, and
' InitVars re-binds them by name after cloning or deserialization. NewRowFromBuilder makes the
' base DataTable create typed rows, and the OnRow overrides re-raise base notifications as typed
' events that carry the cast row. The messages table also publishes its XML schema through
' GetTypedTableSchema, which adds the dataset schema to a shared XmlSchemaSet unless an identical
' one is already there.
Option Strict Off
Option Explicit On

Partial Public Class dsAdapters25
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaSupportTicketMessagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSupportTicketMessagesRow)
        
        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance, so the cast to the typed table
        ''' succeeds; InitVars then points the column fields at the clone's own Columns collection
        ''' rather than leaving them unbound or tied to this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaSupportTicketMessagesDataTable = CType(MyBase.Clone,tblNorleviaSupportTicketMessagesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base Clone and Copy call this, which is why their results are typed tables rather than
        ''' plain DataTables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaSupportTicketMessagesDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the existing Columns collection instead of creating it,
        ''' so it suits tables whose columns were already built by Clone or deserialization; a name
        ''' not found leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSTM_ID = MyBase.Columns("STM_ID")
            Me.columnSTM_TicketID = MyBase.Columns("STM_TicketID")
            Me.columnSTM_LoginID = MyBase.Columns("STM_LoginID")
            Me.columnSTM_DateCreated = MyBase.Columns("STM_DateCreated")
            Me.columnSTM_Text = MyBase.Columns("STM_Text")
        End Sub
        
        ''' <summary>
        ''' Creates the five columns in this order, which fixes the positional order used by
        ''' ItemArray; it must run only on an empty table, because adding a column name that already
        ''' exists raises DuplicateNameException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSTM_ID = New Global.System.Data.DataColumn("STM_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTM_ID)
            Me.columnSTM_TicketID = New Global.System.Data.DataColumn("STM_TicketID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTM_TicketID)
            Me.columnSTM_LoginID = New Global.System.Data.DataColumn("STM_LoginID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTM_LoginID)
            Me.columnSTM_DateCreated = New Global.System.Data.DataColumn("STM_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTM_DateCreated)
            Me.columnSTM_Text = New Global.System.Data.DataColumn("STM_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTM_Text)
            ' The final True argument makes this unique constraint the table's primary key on
            ' STM_ID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSTM_ID}, true))
            Me.columnSTM_ID.AutoIncrement = true
            ' With seed -1 and step -1, rows added locally get STM_ID -1, -2, -3 and so on, so
            ' they cannot clash with any non-negative IDs loaded into the table.
            Me.columnSTM_ID.AutoIncrementSeed = -1
            Me.columnSTM_ID.AutoIncrementStep = -1
            Me.columnSTM_ID.AllowDBNull = false
            ' Assigning STM_ID on a row already in the table raises ReadOnlyException; the value
            ' comes only from the auto-increment or from loaded data.
            Me.columnSTM_ID.ReadOnly = true
            Me.columnSTM_ID.Unique = true
            ' 2147483647 is Integer.MaxValue, so STM_Text has no practical length limit.
            Me.columnSTM_Text.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' The returned row is detached and carries the table's columns and defaults; it joins the
        ''' table and its constraints only once the caller adds it to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaSupportTicketMessagesRow() As tblNorleviaSupportTicketMessagesRow
            Return CType(Me.NewRow,tblNorleviaSupportTicketMessagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow build typed rows. The casts in
            ' NewtblNorleviaSupportTicketMessagesRow and Item rely on it.
            Return New tblNorleviaSupportTicketMessagesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, so the arrays of rows it builds can hold
        ''' tblNorleviaSupportTicketMessagesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaSupportTicketMessagesRow)
        End Function
        
        ''' <summary>
        ''' Each of the four overrides calls the base first, so untyped RowChanged-style handlers
        ''' run before the typed event; the cast of e.Row cannot fail because NewRowFromBuilder
        ''' creates every row of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblNorleviaSupportTicketMessagesRowChanged(Me, New tblNorleviaSupportTicketMessagesRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketMessagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblNorleviaSupportTicketMessagesRowChanging(Me, New tblNorleviaSupportTicketMessagesRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketMessagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblNorleviaSupportTicketMessagesRowDeleted(Me, New tblNorleviaSupportTicketMessagesRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketMessagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblNorleviaSupportTicketMessagesRowDeleting(Me, New tblNorleviaSupportTicketMessagesRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketMessagesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection instead of marking it Deleted as
        ''' Row.Delete does, so no pending deletion remains for an adapter to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaSupportTicketMessagesRow(ByVal row As tblNorleviaSupportTicketMessagesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that XmlSerializer uses for this table: an open sequence of
        ''' XML Schema elements followed by a required diffgram element, plus fixed namespace and
        ''' tableTypeName attributes that identify the table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance supplies the namespace and the full dataset schema; no
            ' data from it is used.
            Dim ds As dsAdapters25 = New dsAdapters25()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how System.Xml.Schema expresses maxOccurs unbounded.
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
            attribute2.FixedValue = "tblNorleviaSupportTicketMessagesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to xs at the end unless a schema already registered
            ' under the same target namespace has byte-identical serialized content, so repeated
            ' calls (for example from several tables of the dataset) do not add duplicates.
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
                        ' The cheap length check comes first, and only schemas of equal serialized
                        ' length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads byte pairs until s1 is exhausted or a pair differs; reaching
                            ' the end of s1 is treated as a match, and the existing type is
                            ' returned without touching xs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit path, including the early Return inside
                    ' the loop.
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
    Partial Public Class tblNorleviaConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaConfigRow)
        
        ''' <summary>
        ''' Brackets InitClass with BeginInit and EndInit so the table's columns and settings are
        ''' initialized as one unit before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaConfig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, never columns or rows, and copies case sensitivity,
        ''' locale and namespace only when they differ from the owning dataset's, so values that
        ''' match keep following the dataset; table.DataSet is dereferenced, so the table must
        ''' belong to a dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names, e.g. two distinct CultureInfo
            ' objects for the same culture count as equal.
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
        ''' The base constructor restores the columns from the serialized stream, so only InitVars
        ''' runs here; calling InitClass would try to add columns that already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FendeViaName_DEPRECATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFendeViaName_DEPRECATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_DataTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_DataType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_DisplayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_DisplayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_DisplayInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_DisplayInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_VersionAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_VersionAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_DefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_DefaultValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFG_ImportantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFG_Important
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, including rows marked Deleted but not yet accepted;
        ''' Browsable(False) hides it from designer property grids.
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
        ''' Index runs from 0 to Count - 1; an index outside that range raises
        ''' IndexOutOfRangeException from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaConfigRow
            Get
                Return CType(Me.Rows(index),tblNorleviaConfigRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaConfigRowChanging As tblNorleviaConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaConfigRowChanged As tblNorleviaConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaConfigRowDeleting As tblNorleviaConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaConfigRowDeleted As tblNorleviaConfigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaConfigRow(ByVal row As tblNorleviaConfigRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned positionally through ItemArray, so this array's order must match the
        ''' table's column order; a value that cannot convert to its column type fails at that
        ''' assignment, and Rows.Add then enforces the table's constraints, e.g. raising
        ''' ConstraintException for a duplicate key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaConfigRow(ByVal CFG_Name As String, ByVal FendeViaName_DEPRECATED As String, ByVal CFG_Value As String, ByVal CFG_DataType As String, ByVal CFG_DisplayType As String, ByVal CFG_DisplayInfo As String, ByVal CFG_Description As String, ByVal CFG_VersionAdded As Single, ByVal CFG_DefaultValue As String, ByVal CFG_Important As Boolean) As tblNorleviaConfigRow
            Dim rowtblNorleviaConfigRow As tblNorleviaConfigRow = CType(Me.NewRow,tblNorleviaConfigRow)
            Dim columnValuesArray() As Object = New Object() {CFG_Name, FendeViaName_DEPRECATED, CFG_Value, CFG_DataType, CFG_DisplayType, CFG_DisplayInfo, CFG_Description, CFG_VersionAdded, CFG_DefaultValue, CFG_Important}
            rowtblNorleviaConfigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaConfigRow)
            Return rowtblNorleviaConfigRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, so it needs a primary key of exactly one column; it
        ''' returns Nothing when no row has that CFG_Name, and the CType of Nothing stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCFG_Name(ByVal CFG_Name As String) As tblNorleviaConfigRow
            Return CType(Me.Rows.Find(New Object() {CFG_Name}),tblNorleviaConfigRow)
        End Function
        
        ''' <summary>
        ''' As in the messages table, InitVars re-binds the column fields to the clone's own columns
        ''' after MyBase.Clone returns a typed copy built through CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaConfigDataTable = CType(MyBase.Clone,tblNorleviaConfigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaConfigDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds all ten column fields by name; the property accessors above return these
        ''' fields, so any name missing from Columns makes its accessor return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFG_Name = MyBase.Columns("CFG_Name")
            Me.columnFendeViaName_DEPRECATED = MyBase.Columns("FendeViaName_DEPRECATED")
            Me.columnCFG_Value = MyBase.Columns("CFG_Value")
            Me.columnCFG_DataType = MyBase.Columns("CFG_DataType")
            Me.columnCFG_DisplayType = MyBase.Columns("CFG_DisplayType")
            Me.columnCFG_DisplayInfo = MyBase.Columns("CFG_DisplayInfo")
            Me.columnCFG_Description = MyBase.Columns("CFG_Description")
            Me.columnCFG_VersionAdded = MyBase.Columns("CFG_VersionAdded")
            Me.columnCFG_DefaultValue = MyBase.Columns("CFG_DefaultValue")
            Me.columnCFG_Important = MyBase.Columns("CFG_Important")
        End Sub
        
    End Class
    
End Class
