' Declares two typed tables inside the dsAdapters25 DataSet, one holding currency rows keyed by a
' byte ID and one holding category rows. Each table defines its columns with their constraints,
' creates rows of its own row type, and exposes typed row events that wrap the base DataTable
' notifications. InitClass builds the columns when a table is new. InitVars rebinds the cached
' column fields when the columns already exist, as after Clone or deserialization. A shared schema
' method lets XML serialization describe the currency table by reusing the DataSet's schema.
Option Strict Off
Option Explicit On

Partial Public Class dsAdapters25
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaCurrenciesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCurrenciesRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base DataTable has handled the deletion notice, and
        ''' only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCurrenciesRowDeleting As tblNorleviaCurrenciesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row has been marked deleted; the row passed along is
        ''' the deleted row itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCurrenciesRowDeleted As tblNorleviaCurrenciesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaCurrenciesRow(ByVal row As tblNorleviaCurrenciesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaCurrenciesRow( _
                    ByVal CUR_ID As Byte,  _
                    ByVal CUR_Symbol As String,  _
                    ByVal CUR_ISOCode As String,  _
                    ByVal CUR_ISOCodeNumeric As String,  _
                    ByVal CUR_ExchangeRate As Single,  _
                    ByVal CUR_HasDecimals As Boolean,  _
                    ByVal CUR_Live As Boolean,  _
                    ByVal CUR_Format As String,  _
                    ByVal CUR_IsoFormat As String,  _
                    ByVal CUR_DecimalPoint As String,  _
                    ByVal CUR_RoundNumbers As Byte,  _
                    ByVal CUR_OrderNo As Byte) As tblNorleviaCurrenciesRow
            ' The cast works because NewRowFromBuilder makes NewRow produce the typed row class.
            Dim rowtblNorleviaCurrenciesRow As tblNorleviaCurrenciesRow = CType(Me.NewRow,tblNorleviaCurrenciesRow)
            ' Positions must match the column order set up in InitClass: index 0 is CUR_ID, index
            ' 4 the exchange rate and index 11 the order number. Reordering either side silently
            ' puts values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {CUR_ID, CUR_Symbol, CUR_ISOCode, CUR_ISOCodeNumeric, CUR_ExchangeRate, CUR_HasDecimals, CUR_Live, CUR_Format, CUR_IsoFormat, CUR_DecimalPoint, CUR_RoundNumbers, CUR_OrderNo}
            ' Values are written while the row is still detached, so the read-only CUR_ID can
            ' still be filled in before the row joins the table.
            rowtblNorleviaCurrenciesRow.ItemArray = columnValuesArray
            ' Adding the row runs the constraint checks. A second row with the same CUR_ID, say 7,
            ' raises a constraint exception here.
            Me.Rows.Add(rowtblNorleviaCurrenciesRow)
            Return rowtblNorleviaCurrenciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCUR_ID(ByVal CUR_ID As Byte) As tblNorleviaCurrenciesRow
            ' Rows.Find works because InitClass registers the CUR_ID unique constraint as the
            ' primary key. It returns Nothing when no row has that ID, so FindByCUR_ID(3) yields
            ' either the single row with ID 3 or Nothing.
            Return CType(Me.Rows.Find(New Object() {CUR_ID}),tblNorleviaCurrenciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh table from CreateInstance, but leaves
            ' this class's column fields unset. InitVars points them at the clone's own columns,
            ' so the typed accessors on the clone do not return Nothing or the original's columns.
            Dim cln As tblNorleviaCurrenciesDataTable = CType(MyBase.Clone,tblNorleviaCurrenciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce this typed class rather than a plain DataTable.
            Return New tblNorleviaCurrenciesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCUR_ID = MyBase.Columns("CUR_ID")
            Me.columnCUR_Symbol = MyBase.Columns("CUR_Symbol")
            Me.columnCUR_ISOCode = MyBase.Columns("CUR_ISOCode")
            Me.columnCUR_ISOCodeNumeric = MyBase.Columns("CUR_ISOCodeNumeric")
            Me.columnCUR_ExchangeRate = MyBase.Columns("CUR_ExchangeRate")
            Me.columnCUR_HasDecimals = MyBase.Columns("CUR_HasDecimals")
            Me.columnCUR_Live = MyBase.Columns("CUR_Live")
            Me.columnCUR_Format = MyBase.Columns("CUR_Format")
            Me.columnCUR_IsoFormat = MyBase.Columns("CUR_IsoFormat")
            Me.columnCUR_DecimalPoint = MyBase.Columns("CUR_DecimalPoint")
            Me.columnCUR_RoundNumbers = MyBase.Columns("CUR_RoundNumbers")
            Me.columnCUR_OrderNo = MyBase.Columns("CUR_OrderNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are created and added in this exact order. The order fixes the ItemArray
            ' positions used by AddtblNorleviaCurrenciesRow.
            Me.columnCUR_ID = New Global.System.Data.DataColumn("CUR_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_ID)
            Me.columnCUR_Symbol = New Global.System.Data.DataColumn("CUR_Symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_Symbol)
            Me.columnCUR_ISOCode = New Global.System.Data.DataColumn("CUR_ISOCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_ISOCode)
            Me.columnCUR_ISOCodeNumeric = New Global.System.Data.DataColumn("CUR_ISOCodeNumeric", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_ISOCodeNumeric)
            Me.columnCUR_ExchangeRate = New Global.System.Data.DataColumn("CUR_ExchangeRate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_ExchangeRate)
            Me.columnCUR_HasDecimals = New Global.System.Data.DataColumn("CUR_HasDecimals", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_HasDecimals)
            Me.columnCUR_Live = New Global.System.Data.DataColumn("CUR_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_Live)
            Me.columnCUR_Format = New Global.System.Data.DataColumn("CUR_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_Format)
            Me.columnCUR_IsoFormat = New Global.System.Data.DataColumn("CUR_IsoFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_IsoFormat)
            Me.columnCUR_DecimalPoint = New Global.System.Data.DataColumn("CUR_DecimalPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_DecimalPoint)
            Me.columnCUR_RoundNumbers = New Global.System.Data.DataColumn("CUR_RoundNumbers", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_RoundNumbers)
            Me.columnCUR_OrderNo = New Global.System.Data.DataColumn("CUR_OrderNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUR_OrderNo)
            ' The final True makes this unique constraint the table's primary key. FindByCUR_ID
            ' depends on that.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCUR_ID}, true))
            ' CUR_ID must be present, cannot change once the row is in the table, and cannot
            ' repeat, so every row keeps a stable identity.
            Me.columnCUR_ID.AllowDBNull = false
            Me.columnCUR_ID.ReadOnly = true
            Me.columnCUR_ID.Unique = true
            ' MaxLength rejects longer strings on assignment. For example, a six-character symbol
            ' fails against the limit of 5, and an ISO code is capped at 3 characters.
            Me.columnCUR_Symbol.AllowDBNull = false
            Me.columnCUR_Symbol.MaxLength = 5
            Me.columnCUR_ISOCode.AllowDBNull = false
            Me.columnCUR_ISOCode.MaxLength = 3
            ' The numeric ISO code, exchange rate, decimal point and order number leave
            ' AllowDBNull at its default, so rows may omit them.
            Me.columnCUR_ISOCodeNumeric.MaxLength = 3
            Me.columnCUR_HasDecimals.AllowDBNull = false
            Me.columnCUR_Live.AllowDBNull = false
            Me.columnCUR_Format.AllowDBNull = false
            Me.columnCUR_Format.MaxLength = 20
            Me.columnCUR_IsoFormat.AllowDBNull = false
            Me.columnCUR_IsoFormat.MaxLength = 20
            ' The decimal point holds at most one character.
            Me.columnCUR_DecimalPoint.MaxLength = 1
            Me.columnCUR_RoundNumbers.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaCurrenciesRow() As tblNorleviaCurrenciesRow
            Return CType(Me.NewRow,tblNorleviaCurrenciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates comes through here. This is why casts from NewRow and
            ' e.Row to the typed row class succeed.
            Return New tblNorleviaCurrenciesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it manages, so it can create row arrays of that
            ' type.
            Return GetType(tblNorleviaCurrenciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first so the standard RowChanged event fires before the typed
            ' one. The typed event is built only when a handler exists, which avoids creating
            ' event objects nobody reads.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaCurrenciesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCurrenciesRowChanged(Me, New tblNorleviaCurrenciesRowChangeEvent(CType(e.Row,tblNorleviaCurrenciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but before the change is committed. A handler that
            ' throws here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaCurrenciesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCurrenciesRowChanging(Me, New tblNorleviaCurrenciesRowChangeEvent(CType(e.Row,tblNorleviaCurrenciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, then typed subscribers receive the row together with its
            ' DataRowAction.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaCurrenciesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCurrenciesRowDeleted(Me, New tblNorleviaCurrenciesRowChangeEvent(CType(e.Row,tblNorleviaCurrenciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked deleted. A handler can still read its current values
            ' at this point.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaCurrenciesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCurrenciesRowDeleting(Me, New tblNorleviaCurrenciesRowChangeEvent(CType(e.Row,tblNorleviaCurrenciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaCurrenciesRow(ByVal row As tblNorleviaCurrenciesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The DataSet instance supplies the namespace value for the fixed attribute and the
            ' schema that is compared below.
            Dim ds As dsAdapters25 = New dsAdapters25()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema part may be absent or repeat without limit, while exactly one diffgram
            ' element is required after it.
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
            attribute2.FixedValue = "tblNorleviaCurrenciesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema set may already hold schemas for this target namespace. Adding the DataSet
            ' schema only when none of them is identical avoids duplicate registration.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and then compared byte for byte
                    ' against each existing schema written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a longer earlier schema
                        ' from lingering at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter; only schemas of the same
                        ' serialized size are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte advances both streams, and the loop stops at the first
                            ' differing byte. With two 900-byte streams that match completely,
                            ' s1.Position reaches 900 and the schema counts as already present. A
                            ' mismatch at byte 120 leaves Position at 121, so the next candidate
                            ' is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned without changing the set.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams, including on the early return
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblNorleviaCategoriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCategoriesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns are built, so it is in place from
            ' construction onward.
            MyBase.New
            Me.TableName = "tblNorleviaCategories"
            ' Column setup in InitClass runs between BeginInit and EndInit, so the table is
            ' treated as initializing until every column exists.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's value. Otherwise this table keeps inheriting them from
            ' whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, a table in one culture inside a
            ' DataSet in another gets its own locale copied.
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
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' then rebinds the column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_IDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns the field cached by InitClass or InitVars. The
                ' fields are fixed references, so callers can compare them with a row's columns
                ' directly.
                Return Me.columnCAT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_ProductDisplayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_ProductDisplayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_SubCatDisplayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_SubCatDisplayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_OrderProductsByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_OrderProductsBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_ProductsSortDirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_ProductsSortDirection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_CustomerGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_CustomerGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_OrderCategoriesByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_OrderCategoriesBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAT_CategoriesSortDirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAT_CategoriesSortDirection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Hidden from designer property browsers; it simply reports how many rows are in
                ' the collection.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaCategoriesRow
            Get
                ' Indexes by position in Rows and casts to the typed row. An index outside the
                ' range throws rather than returning Nothing.
                Return CType(Me.Rows(index),tblNorleviaCategoriesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging for category rows; handlers receive the typed row and
        ''' the pending action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCategoriesRowChanging As tblNorleviaCategoriesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCategoriesRowChanged As tblNorleviaCategoriesRowChangeEventHandler
        
    End Class
    
End Class
