' Defines two typed tables nested in the dsAdapters29004 DataSet: one for support ticket messages
' and one for configuration entries. In the messages table, InitClass builds the columns and a
' primary key on STM_ID, which counts downward from -1. InitVars rebinds the column fields by name
' when the columns already exist, and the overridden row hooks turn base DataTable events into
' typed events that carry a typed row. NewRowFromBuilder makes every NewRow result a typed row,
' which the casts in the Add and New methods depend on. The config table's constructors show the
' split between building columns and copying table settings, and its read-only properties hand out
' its column objects and rows.
Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaSupportTicketMessagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSupportTicketMessagesRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged, after the base RowChanged event, with the row already cast to
        ''' tblNorleviaSupportTicketMessagesRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaSupportTicketMessagesRowChanged As tblNorleviaSupportTicketMessagesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked Deleted, so handlers can still read
        ''' its values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaSupportTicketMessagesRowDeleting As tblNorleviaSupportTicketMessagesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, when the row is already in the Deleted state; reading its
        ''' current values then throws, so handlers should use the Original version.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaSupportTicketMessagesRowDeleted As tblNorleviaSupportTicketMessagesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was built beforehand. Rows.Add throws if the row belongs to another
        ''' table or is already in this one, so the row should come from
        ''' NewtblNorleviaSupportTicketMessagesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaSupportTicketMessagesRow(ByVal row As tblNorleviaSupportTicketMessagesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The leading Nothing in the values array leaves STM_ID
        ''' at the value auto-increment gave it in NewRow, so on an empty table three calls produce
        ''' keys -1, -2 and -3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaSupportTicketMessagesRow(ByVal STM_TicketID As Long, ByVal STM_LoginID As Short, ByVal STM_DateCreated As Date, ByVal STM_Text As String) As tblNorleviaSupportTicketMessagesRow
            Dim rowtblNorleviaSupportTicketMessagesRow As tblNorleviaSupportTicketMessagesRow = CType(Me.NewRow,tblNorleviaSupportTicketMessagesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, STM_TicketID, STM_LoginID, STM_DateCreated, STM_Text}
            rowtblNorleviaSupportTicketMessagesRow.ItemArray = columnValuesArray
            ' Adding enforces the STM_ID unique constraint, and the row's state becomes Added.
            Me.Rows.Add(rowtblNorleviaSupportTicketMessagesRow)
            Return rowtblNorleviaSupportTicketMessagesRow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key; the constraint built in InitClass supplies one on STM_ID.
        ''' Returns Nothing when no row has the ID, so FindBySTM_ID(-1) on an empty table gives
        ''' Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySTM_ID(ByVal STM_ID As Long) As tblNorleviaSupportTicketMessagesRow
            Return CType(Me.Rows.Find(New Object() {STM_ID}),tblNorleviaSupportTicketMessagesRow)
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the structure through CreateInstance, so the copy has this type, but
        ''' its column fields start empty. InitVars then binds them to the copied columns; without
        ''' it every column field in the clone stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaSupportTicketMessagesDataTable = CType(MyBase.Clone,tblNorleviaSupportTicketMessagesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new instance, as in Clone, so copies keep this
        ''' table type instead of plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaSupportTicketMessagesDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the column fields to columns that already exist, looked up by name rather than
        ''' created. A name with no matching column leaves its field Nothing instead of raising an
        ''' error, so a renamed column only fails later, where the field is used.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The columns are added in the same order as the values array in
            ' AddtblNorleviaSupportTicketMessagesRow. Reordering them here silently shifts every
            ' value into the wrong column.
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
            ' The final True makes this constraint the primary key, which FindBySTM_ID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSTM_ID}, true))
            Me.columnSTM_ID.AutoIncrement = true
            ' With seed -1 and step -1, rows created here get -1, -2, -3 and so on, keeping them
            ' apart from positive IDs loaded into the table.
            Me.columnSTM_ID.AutoIncrementSeed = -1
            Me.columnSTM_ID.AutoIncrementStep = -1
            Me.columnSTM_ID.AllowDBNull = false
            ' ReadOnly blocks writes after the row exists; the auto-increment value is assigned
            ' when NewRow creates the row, so no caller has to set it.
            Me.columnSTM_ID.ReadOnly = true
            Me.columnSTM_ID.Unique = true
            ' Integer.MaxValue as the maximum length puts no practical limit on message text.
            Me.columnSTM_Text.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose STM_ID is already drawn from the auto-increment; it joins
        ''' the table only when passed to AddtblNorleviaSupportTicketMessagesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaSupportTicketMessagesRow() As tblNorleviaSupportTicketMessagesRow
            Return CType(Me.NewRow,tblNorleviaSupportTicketMessagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is why NewRow returns a tblNorleviaSupportTicketMessagesRow. The CType casts on
            ' NewRow elsewhere depend on it.
            Return New tblNorleviaSupportTicketMessagesRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the typed table base which class its rows are, matching the type NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaSupportTicketMessagesRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so plain RowChanged handlers see the change before the typed
        ''' event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The ...Event field is the delegate Visual Basic keeps behind the event; Nothing
            ' means no handler is attached, and then no event args are built.
            If (Not (Me.tblNorleviaSupportTicketMessagesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSupportTicketMessagesRowChanged(Me, New tblNorleviaSupportTicketMessagesRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketMessagesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the change is committed, so a handler that throws stops the
        ''' change from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaSupportTicketMessagesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSupportTicketMessagesRowChanging(Me, New tblNorleviaSupportTicketMessagesRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketMessagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaSupportTicketMessagesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSupportTicketMessagesRowDeleted(Me, New tblNorleviaSupportTicketMessagesRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketMessagesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the last point at which the row's current values can be read, because the row is
        ''' not yet marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaSupportTicketMessagesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSupportTicketMessagesRowDeleting(Me, New tblNorleviaSupportTicketMessagesRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketMessagesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row instead of marking it Deleted, so no delete is left pending
        ''' for a later update; the row's Delete method is the call that records a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaSupportTicketMessagesRow(ByVal row As tblNorleviaSupportTicketMessagesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: a sequence that allows any number of XML
        ''' Schema elements followed by one diffgram element, plus fixed namespace and tableTypeName
        ''' attributes. As a side effect it adds the whole DataSet schema to xs, unless xs already
        ''' holds a copy that matches it byte for byte.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As dsAdapters29004 = New dsAdapters29004()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is how XmlSchemaParticle expresses unbounded.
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
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared by their written bytes, not by reference. dsSchema is written
            ' once to s1, and each schema xs holds under the same target namespace is written to
            ' s2 for comparison.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so bytes left over from a longer
                        ' earlier schema cannot take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first, and only candidates with the same length
                        ' go through the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops when s1 reaches
                            ' its end or a pair differs. For two 4-byte streams that differ at
                            ' index 2, the loop ends with s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A candidate counts as a match when s1 has reached its end. The type
                            ' is then returned early and dsSchema is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally closes both streams on every path, including the early return inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the target namespace or none of them matched, so
            ' dsSchema is added here.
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
        ''' BeginInit and EndInit bracket InitClass, so the columns and constraints it sets up are
        ''' finished together when EndInit runs.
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
        ''' Copies table-level settings from an existing table but no columns or rows. table must
        ''' belong to a DataSet; otherwise table.DataSet is Nothing and the first comparison throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source table overrides its
            ' DataSet. Otherwise they are left unset here and keep following whichever DataSet
            ' owns this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names from ToString rather than by reference.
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
        ''' The base constructor rebuilds the table from the serialized data, and InitClass is not
        ''' called here, so columns are not created twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its field as it stands, so it reads Nothing until the field
        ''' has been bound to a column.
        ''' </summary>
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
        ''' Equal to Rows.Count, so 0 on an empty table; Browsable(false) hides it from property
        ''' grids.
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
        ''' Default property, so table(i) returns a typed row. An index outside 0 to Count - 1
        ''' throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaConfigRow
            Get
                Return CType(Me.Rows(index),tblNorleviaConfigRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging and RowChanged events, for handlers that want
        ''' a tblNorleviaConfigRow without casting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaConfigRowChanging As tblNorleviaConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaConfigRowChanged As tblNorleviaConfigRowChangeEventHandler
        
    End Class
    
End Class
