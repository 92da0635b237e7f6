' Holds two typed tables nested in the dsAdapters14 DataSet: one for product reviews and one for
' saved baskets. The reviews table builds its thirteen columns in InitClass and makes REV_ID an
' auto-numbered primary key. Later, after Clone or deserialization, InitVars looks the same
' columns up again by name so that the column fields point at the live columns. Row helpers add,
' find and remove rows through the base Rows collection, and the OnRow overrides pass each base
' change or delete notification on as a typed event. GetTypedTableSchema describes the reviews
' table for XML serialization and registers the DataSet schema in the caller's schema set at most
' once. The saved baskets table shows its constructors, its column accessors, a row count, a row
' indexer and its change events.
Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet

    Partial Public Class tblNorleviaReviewsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaReviewsRow)

        ''' <summary>
        ''' Each column field is set twice: InitClass creates it when the table is built, and
        ''' InitVars fetches it again by name after Clone or deserialization. A rename has to be
        ''' made in both places, or the field ends up Nothing.
        ''' </summary>
        Private columnREV_ID As Global.System.Data.DataColumn

        Private columnREV_ProductID As Global.System.Data.DataColumn

        Private columnREV_LanguageID As Global.System.Data.DataColumn

        Private columnREV_CustomerID As Global.System.Data.DataColumn

        Private columnREV_Title As Global.System.Data.DataColumn

        Private columnREV_Text As Global.System.Data.DataColumn

        Private columnREV_Rating As Global.System.Data.DataColumn

        Private columnREV_Name As Global.System.Data.DataColumn

        Private columnREV_Email As Global.System.Data.DataColumn

        Private columnREV_Location As Global.System.Data.DataColumn

        Private columnREV_DateCreated As Global.System.Data.DataColumn

        Private columnREV_DateLastUpdated As Global.System.Data.DataColumn

        Private columnREV_Live As Global.System.Data.DataColumn

        ''' <summary>
        ''' These four events are raised only by the OnRowChanging, OnRowChanged, OnRowDeleting and
        ''' OnRowDeleted overrides below, after the base DataTable has handled the change. Handlers
        ''' get the row already cast to tblNorleviaReviewsRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaReviewsRowChanging As tblNorleviaReviewsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaReviewsRowChanged As tblNorleviaReviewsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaReviewsRowDeleting As tblNorleviaReviewsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaReviewsRowDeleted As tblNorleviaReviewsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddtblNorleviaReviewsRow(ByVal row As tblNorleviaReviewsRow)
            ' The row must come from this table's NewtblNorleviaReviewsRow and must not already be
            ' in a table.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. No REV_ID parameter is taken, because that value
        ''' comes from the auto-increment set up in InitClass. The first row added this way gets -1
        ''' and the next gets -2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddtblNorleviaReviewsRow(ByVal REV_ProductID As Integer, ByVal REV_LanguageID As Byte, ByVal REV_CustomerID As Integer, ByVal REV_Title As String, ByVal REV_Text As String, ByVal REV_Rating As Byte, ByVal REV_Name As String, ByVal REV_Email As String, ByVal REV_Location As String, ByVal REV_DateCreated As Date, ByVal REV_DateLastUpdated As Date, ByVal REV_Live As String) As tblNorleviaReviewsRow
            Dim rowtblNorleviaReviewsRow As tblNorleviaReviewsRow = CType(Me.NewRow, tblNorleviaReviewsRow)
            ' ItemArray assigns values by position, so this order must match the order of the
            ' Columns.Add calls in InitClass. The Nothing in slot 0 is skipped by ItemArray, which
            ' leaves REV_ID to the auto-increment value.
            Dim columnValuesArray() As Object = New Object() {Nothing, REV_ProductID, REV_LanguageID, REV_CustomerID, REV_Title, REV_Text, REV_Rating, REV_Name, REV_Email, REV_Location, REV_DateCreated, REV_DateLastUpdated, REV_Live}
            rowtblNorleviaReviewsRow.ItemArray = columnValuesArray
            ' Adding the row raises the RowChanging and RowChanged overrides below. If the row
            ' breaks a column rule, such as a null REV_ID or a duplicate key, an exception is
            ' thrown and the row is not added.
            Me.Rows.Add(rowtblNorleviaReviewsRow)
            Return rowtblNorleviaReviewsRow
        End Function

        ''' <summary>
        ''' Looks the row up through the primary key, which exists only because InitClass creates
        ''' Constraint1 with isPrimaryKey True. It returns Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function FindByREV_ID(ByVal REV_ID As Short) As tblNorleviaReviewsRow
            Return CType(Me.Rows.Find(New Object() {REV_ID}), tblNorleviaReviewsRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance made by CreateInstance, but it
        ''' leaves the typed column fields unset. InitVars points them at the copied columns, so the
        ''' column fields of the clone are not left Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaReviewsDataTable = CType(MyBase.Clone, tblNorleviaReviewsDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaReviewsDataTable()
        End Function

        ''' <summary>
        ''' Columns(name) returns Nothing for a name that is not in the collection, so a missing or
        ''' renamed column shows up later as a null field rather than an error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnREV_ID = Me.Columns("REV_ID")
            Me.columnREV_ProductID = Me.Columns("REV_ProductID")
            Me.columnREV_LanguageID = Me.Columns("REV_LanguageID")
            Me.columnREV_CustomerID = Me.Columns("REV_CustomerID")
            Me.columnREV_Title = Me.Columns("REV_Title")
            Me.columnREV_Text = Me.Columns("REV_Text")
            Me.columnREV_Rating = Me.Columns("REV_Rating")
            Me.columnREV_Name = Me.Columns("REV_Name")
            Me.columnREV_Email = Me.Columns("REV_Email")
            Me.columnREV_Location = Me.Columns("REV_Location")
            Me.columnREV_DateCreated = Me.Columns("REV_DateCreated")
            Me.columnREV_DateLastUpdated = Me.Columns("REV_DateLastUpdated")
            Me.columnREV_Live = Me.Columns("REV_Live")
        End Sub

        ''' <summary>
        ''' The order of the Columns.Add calls fixes each column's position.
        ''' AddtblNorleviaReviewsRow depends on that order when it fills ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            Me.columnREV_ID = New Global.System.Data.DataColumn("REV_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_ID)
            Me.columnREV_ProductID = New Global.System.Data.DataColumn("REV_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_ProductID)
            Me.columnREV_LanguageID = New Global.System.Data.DataColumn("REV_LanguageID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_LanguageID)
            Me.columnREV_CustomerID = New Global.System.Data.DataColumn("REV_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_CustomerID)
            Me.columnREV_Title = New Global.System.Data.DataColumn("REV_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Title)
            Me.columnREV_Text = New Global.System.Data.DataColumn("REV_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Text)
            Me.columnREV_Rating = New Global.System.Data.DataColumn("REV_Rating", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Rating)
            Me.columnREV_Name = New Global.System.Data.DataColumn("REV_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Name)
            Me.columnREV_Email = New Global.System.Data.DataColumn("REV_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Email)
            Me.columnREV_Location = New Global.System.Data.DataColumn("REV_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Location)
            Me.columnREV_DateCreated = New Global.System.Data.DataColumn("REV_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_DateCreated)
            Me.columnREV_DateLastUpdated = New Global.System.Data.DataColumn("REV_DateLastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_DateLastUpdated)
            Me.columnREV_Live = New Global.System.Data.DataColumn("REV_Live", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Live)
            ' The True argument makes REV_ID the table's primary key, which is what Rows.Find in
            ' FindByREV_ID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnREV_ID}, True))
            ' With both the seed and the step at -1, rows created in memory are numbered -1, -2,
            ' -3 and so on. Because REV_ID is a Short, this range ends at -32768. These negative
            ' numbers stay apart from any positive REV_ID values already in the table.
            Me.columnREV_ID.AutoIncrement = True
            Me.columnREV_ID.AutoIncrementSeed = -1
            Me.columnREV_ID.AutoIncrementStep = -1
            Me.columnREV_ID.AllowDBNull = False
            ' Marking REV_ID ReadOnly keeps code from assigning it through the row, so IDs come
            ' from the auto-increment or from loaded data.
            Me.columnREV_ID.ReadOnly = True
            Me.columnREV_ID.Unique = True
            ' Strings longer than these limits are refused when a value is assigned. For example,
            ' REV_Live accepts only a single character, and REV_Title accepts up to 60.
            Me.columnREV_Title.MaxLength = 60
            Me.columnREV_Text.MaxLength = 4000
            Me.columnREV_Name.MaxLength = 30
            Me.columnREV_Email.MaxLength = 75
            Me.columnREV_Location.MaxLength = 30
            Me.columnREV_Live.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function NewtblNorleviaReviewsRow() As tblNorleviaReviewsRow
            Return CType(Me.NewRow, tblNorleviaReviewsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow return tblNorleviaReviewsRow objects, which the CType casts in
            ' AddtblNorleviaReviewsRow and NewtblNorleviaReviewsRow rely on.
            Return New tblNorleviaReviewsRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table holds, matching the objects that
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaReviewsRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so the table's plain RowChanged handlers see the change
        ''' before the typed event fires. The typed event is raised only when at least one handler
        ''' is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaReviewsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaReviewsRowChanged(Me, New tblNorleviaReviewsRowChangeEvent(CType(e.Row, tblNorleviaReviewsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' RowChanging fires before the change is committed, so a handler that throws here stops
        ''' the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaReviewsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaReviewsRowChanging(Me, New tblNorleviaReviewsRowChangeEvent(CType(e.Row, tblNorleviaReviewsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaReviewsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaReviewsRowDeleted(Me, New tblNorleviaReviewsRowChangeEvent(CType(e.Row, tblNorleviaReviewsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Deleting fires before the row is marked Deleted, so handlers can still read its current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaReviewsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaReviewsRowDeleting(Me, New tblNorleviaReviewsRowChangeEvent(CType(e.Row, tblNorleviaReviewsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright instead of only marking it
        ''' Deleted. A removed row therefore leaves no pending delete behind for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub RemovetblNorleviaReviewsRow(ByVal row As tblNorleviaReviewsRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Serves as the XmlSchemaProvider method. It builds a complex type made of any number of
        ''' elements from the XML Schema namespace followed by one diffgram element. It adds fixed
        ''' attributes that give the DataSet namespace and the table type name. It then makes sure
        ''' the DataSet's own schema is in xs, without adding an identical copy twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dsAdapters14 is created only to supply its namespace and its serializable
            ' schema.
            Dim ds As dsAdapters14 = New dsAdapters14()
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
            attribute2.FixedValue = "tblNorleviaReviewsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for the same target namespace, each one is written out
            ' and compared byte for byte with dsSchema. A match returns early and nothing is
            ' added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The lengths are compared first, so the byte loop only runs for schemas
                        ' of the same size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' The loop stops at the end of s1 or just after the first byte that
                            ' differs. With two 500-byte schemas that differ at byte 12, it stops
                            ' with Position at 13, not 500, so the next schema is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already present, so the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The streams are closed on every way out of the Try, including the early
                    ' Return when a match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' No identical schema was found in xs, either because the namespace was absent or
            ' because every candidate differed, so the DataSet schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class tblNorleviaSavedBasketsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaSavedBasketsRow)

        ''' <summary>
        ''' TableName is set before InitClass runs. BeginInit and EndInit wrap the column and
        ''' constraint setup, so the table completes its initialization once, at the end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblNorleviaSavedBaskets"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only the table-level settings, not columns or rows. CaseSensitive, Locale and
        ''' Namespace are copied only where the source table differs from its DataSet, so inherited
        ''' values keep following the DataSet. table.DataSet must not be Nothing, or the comparisons
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which is their culture name.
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
        ''' The base constructor restores the columns from the serialized data. InitVars then binds
        ''' the typed column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each column property returns the cached field, so it reflects whichever column InitClass
        ''' or InitVars last bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property SBSKT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSBSKT_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property SBSKT_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSBSKT_UserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property SBSKT_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSBSKT_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property SBSKT_DateTimeAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSBSKT_DateTimeAdded
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property SBSKT_LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSBSKT_LastUpdated
            End Get
        End Property

        ''' <summary>
        ''' Count is just Rows.Count. Browsable(False) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based. An index outside 0 to Count - 1 raises an exception from the
        ''' Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaSavedBasketsRow
            Get
                Return CType(Me.Rows(index), tblNorleviaSavedBasketsRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaSavedBasketsRowChanging As tblNorleviaSavedBasketsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblNorleviaSavedBasketsRowChanged As tblNorleviaSavedBasketsRowChangeEventHandler

    End Class

End Class
