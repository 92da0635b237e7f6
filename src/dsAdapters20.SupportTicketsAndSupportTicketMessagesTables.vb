' Defines two typed in-memory tables of a DataSet: one of support tickets and one of ticket
' messages, whose rows carry a Long STM_TicketID. Each table binds its column fields once. That
' happens in InitClass at construction, or by name in InitVars after a clone or deserialization.
' The typed add, find, indexer and event members then work through those fields and the base Rows
' collection. In the ticket table, rows added with values get decreasing negative keys from an
' auto-increment primary key, and FindByTIC_ID depends on that key. The ticket table also
' publishes an XML schema type and registers the DataSet's schema once per schema set.
Option Strict Off
Option Explicit On

Partial Public Class dsAdapters20
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaSupportTicketsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSupportTicketsRow)
        
        ''' <summary>
        ''' Raised after a ticket row is deleted, with the row cast to the typed row class;
        ''' OnRowDeleted fires it only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaSupportTicketsRowDeleted As tblNorleviaSupportTicketsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaSupportTicketsRow(ByVal row As tblNorleviaSupportTicketsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills it in column order and adds it in one step. The array order must
        ''' match the column order built in InitClass: TIC_ID, DateOpened, DateClosed, Subject,
        ''' UserID, LoginID, SupportTicketTypeID, Status, TimeSpent. Passing Nothing for TIC_ID lets
        ''' the auto-increment column assign the key, so on a fresh table the first row gets -1 and
        ''' the next -2. Because DateClosed and LoginID are value-type parameters, this overload
        ''' always stores a value in them even though those columns accept nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaSupportTicketsRow(ByVal TIC_DateOpened As Date, ByVal TIC_DateClosed As Date, ByVal TIC_Subject As String, ByVal TIC_UserID As Integer, ByVal TIC_LoginID As Short, ByVal TIC_SupportTicketTypeID As Short, ByVal TIC_Status As String, ByVal TIC_TimeSpent As Integer) As tblNorleviaSupportTicketsRow
            Dim rowtblNorleviaSupportTicketsRow As tblNorleviaSupportTicketsRow = CType(Me.NewRow,tblNorleviaSupportTicketsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TIC_DateOpened, TIC_DateClosed, TIC_Subject, TIC_UserID, TIC_LoginID, TIC_SupportTicketTypeID, TIC_Status, TIC_TimeSpent}
            ' Assigning ItemArray checks each value against its column's type and length limits,
            ' so a Subject over 100 characters or a Status longer than one character fails here.
            rowtblNorleviaSupportTicketsRow.ItemArray = columnValuesArray
            ' Adding to Rows is where the unique key and non-null rules are enforced; if the add
            ' throws, nothing is returned.
            Me.Rows.Add(rowtblNorleviaSupportTicketsRow)
            Return rowtblNorleviaSupportTicketsRow
        End Function
        
        ''' <summary>
        ''' Looks up through the primary key set by the constraint in InitClass and returns Nothing
        ''' when no row has that TIC_ID, so callers must check the result. Negative temporary keys
        ''' of locally added rows are found the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTIC_ID(ByVal TIC_ID As Long) As tblNorleviaSupportTicketsRow
            Return CType(Me.Rows.Find(New Object() {TIC_ID}),tblNorleviaSupportTicketsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars re-reads each column field by name from the clone's own Columns, so the
            ' typed accessors point at the clone's columns and not at objects belonging to another
            ' instance.
            Dim cln As tblNorleviaSupportTicketsDataTable = CType(MyBase.Clone,tblNorleviaSupportTicketsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone calls this to get an empty instance of the typed table, so the copy
            ' keeps the typed rows and events instead of becoming a plain DataTable.
            Return New tblNorleviaSupportTicketsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTIC_ID = MyBase.Columns("TIC_ID")
            Me.columnTIC_DateOpened = MyBase.Columns("TIC_DateOpened")
            Me.columnTIC_DateClosed = MyBase.Columns("TIC_DateClosed")
            Me.columnTIC_Subject = MyBase.Columns("TIC_Subject")
            Me.columnTIC_UserID = MyBase.Columns("TIC_UserID")
            Me.columnTIC_LoginID = MyBase.Columns("TIC_LoginID")
            Me.columnTIC_SupportTicketTypeID = MyBase.Columns("TIC_SupportTicketTypeID")
            Me.columnTIC_Status = MyBase.Columns("TIC_Status")
            Me.columnTIC_TimeSpent = MyBase.Columns("TIC_TimeSpent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTIC_ID = New Global.System.Data.DataColumn("TIC_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_ID)
            Me.columnTIC_DateOpened = New Global.System.Data.DataColumn("TIC_DateOpened", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_DateOpened)
            Me.columnTIC_DateClosed = New Global.System.Data.DataColumn("TIC_DateClosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_DateClosed)
            Me.columnTIC_Subject = New Global.System.Data.DataColumn("TIC_Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_Subject)
            Me.columnTIC_UserID = New Global.System.Data.DataColumn("TIC_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_UserID)
            Me.columnTIC_LoginID = New Global.System.Data.DataColumn("TIC_LoginID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_LoginID)
            Me.columnTIC_SupportTicketTypeID = New Global.System.Data.DataColumn("TIC_SupportTicketTypeID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_SupportTicketTypeID)
            Me.columnTIC_Status = New Global.System.Data.DataColumn("TIC_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_Status)
            Me.columnTIC_TimeSpent = New Global.System.Data.DataColumn("TIC_TimeSpent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_TimeSpent)
            ' The final True makes this unique constraint the primary key, which is what lets
            ' Rows.Find and FindByTIC_ID search on TIC_ID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTIC_ID}, true))
            Me.columnTIC_ID.AutoIncrement = true
            ' A seed and step of -1 give locally added rows the keys -1, -2, -3 and so on, which
            ' keeps them apart from positive key values. ReadOnly then stops a row's key from
            ' being edited once it is in the table.
            Me.columnTIC_ID.AutoIncrementSeed = -1
            Me.columnTIC_ID.AutoIncrementStep = -1
            Me.columnTIC_ID.AllowDBNull = false
            Me.columnTIC_ID.ReadOnly = true
            Me.columnTIC_ID.Unique = true
            Me.columnTIC_DateOpened.AllowDBNull = false
            Me.columnTIC_Subject.MaxLength = 100
            Me.columnTIC_UserID.AllowDBNull = false
            Me.columnTIC_SupportTicketTypeID.AllowDBNull = false
            Me.columnTIC_Status.AllowDBNull = false
            ' Status must be present and holds at most one character.
            Me.columnTIC_Status.MaxLength = 1
            Me.columnTIC_TimeSpent.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaSupportTicketsRow() As tblNorleviaSupportTicketsRow
            Return CType(Me.NewRow,tblNorleviaSupportTicketsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaSupportTicketsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaSupportTicketsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaSupportTicketsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSupportTicketsRowChanged(Me, New tblNorleviaSupportTicketsRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaSupportTicketsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSupportTicketsRowChanging(Me, New tblNorleviaSupportTicketsRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaSupportTicketsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSupportTicketsRowDeleted(Me, New tblNorleviaSupportTicketsRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaSupportTicketsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaSupportTicketsRowDeleting(Me, New tblNorleviaSupportTicketsRowChangeEvent(CType(e.Row,tblNorleviaSupportTicketsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaSupportTicketsRow(ByVal row As tblNorleviaSupportTicketsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAdapters20 = New dsAdapters20()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum occurrence count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, together with the default MaxOccurs of 1, requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNorleviaSupportTicketsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace need comparing; if
            ' there are none, the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's schema is serialized once; each candidate is then serialized
                    ' into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first to drop
                        ' leftover bytes from a longer earlier schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule out a match without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Walks both streams byte by byte, stopping at the end of s1 or at the
                            ' first byte that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and returning here keeps
                            ' xs from holding the same schema twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing in Finally releases both streams on the early return as well as on
                    ' an exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from xs or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblNorleviaSupportTicketMessagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSupportTicketMessagesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaSupportTicketMessages"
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
            ' Locales are compared by name, so two separate culture objects for the same culture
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STM_TicketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTM_TicketID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STM_LoginIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTM_LoginID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STM_DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTM_DateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STM_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTM_Text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaSupportTicketMessagesRow
            Get
                Return CType(Me.Rows(index),tblNorleviaSupportTicketMessagesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaSupportTicketMessagesRow(ByVal row As tblNorleviaSupportTicketMessagesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaSupportTicketMessagesRow(ByVal STM_TicketID As Long, ByVal STM_LoginID As Short, ByVal STM_DateCreated As Date, ByVal STM_Text As String) As tblNorleviaSupportTicketMessagesRow
            Dim rowtblNorleviaSupportTicketMessagesRow As tblNorleviaSupportTicketMessagesRow = CType(Me.NewRow,tblNorleviaSupportTicketMessagesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, STM_TicketID, STM_LoginID, STM_DateCreated, STM_Text}
            rowtblNorleviaSupportTicketMessagesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaSupportTicketMessagesRow)
            Return rowtblNorleviaSupportTicketMessagesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySTM_ID(ByVal STM_ID As Long) As tblNorleviaSupportTicketMessagesRow
            Return CType(Me.Rows.Find(New Object() {STM_ID}),tblNorleviaSupportTicketMessagesRow)
        End Function
        
    End Class
    
End Class
