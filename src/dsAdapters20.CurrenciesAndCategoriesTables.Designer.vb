Option Strict Off
Option Explicit On

Partial Public Class dsAdapters20
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaCurrenciesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaCurrenciesRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCurrenciesRowDeleting As tblNorleviaCurrenciesRowChangeEventHandler
        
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
                    ByVal CUR_RoundNumbers As Byte) As tblNorleviaCurrenciesRow
            Dim rowtblNorleviaCurrenciesRow As tblNorleviaCurrenciesRow = CType(Me.NewRow,tblNorleviaCurrenciesRow)
            Dim columnValuesArray() As Object = New Object() {CUR_ID, CUR_Symbol, CUR_ISOCode, CUR_ISOCodeNumeric, CUR_ExchangeRate, CUR_HasDecimals, CUR_Live, CUR_Format, CUR_IsoFormat, CUR_DecimalPoint, CUR_RoundNumbers}
            rowtblNorleviaCurrenciesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaCurrenciesRow)
            Return rowtblNorleviaCurrenciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCUR_ID(ByVal CUR_ID As Byte) As tblNorleviaCurrenciesRow
            Return CType(Me.Rows.Find(New Object() {CUR_ID}),tblNorleviaCurrenciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaCurrenciesDataTable = CType(MyBase.Clone,tblNorleviaCurrenciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCUR_ID}, true))
            Me.columnCUR_ID.AllowDBNull = false
            Me.columnCUR_ID.ReadOnly = true
            Me.columnCUR_ID.Unique = true
            Me.columnCUR_Symbol.AllowDBNull = false
            Me.columnCUR_Symbol.MaxLength = 5
            Me.columnCUR_ISOCode.AllowDBNull = false
            Me.columnCUR_ISOCode.MaxLength = 3
            Me.columnCUR_ISOCodeNumeric.MaxLength = 3
            Me.columnCUR_HasDecimals.AllowDBNull = false
            Me.columnCUR_Live.AllowDBNull = false
            Me.columnCUR_Format.AllowDBNull = false
            Me.columnCUR_Format.MaxLength = 20
            Me.columnCUR_IsoFormat.AllowDBNull = false
            Me.columnCUR_IsoFormat.MaxLength = 20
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
            Return New tblNorleviaCurrenciesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaCurrenciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaCurrenciesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCurrenciesRowChanged(Me, New tblNorleviaCurrenciesRowChangeEvent(CType(e.Row,tblNorleviaCurrenciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaCurrenciesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCurrenciesRowChanging(Me, New tblNorleviaCurrenciesRowChangeEvent(CType(e.Row,tblNorleviaCurrenciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaCurrenciesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCurrenciesRowDeleted(Me, New tblNorleviaCurrenciesRowChangeEvent(CType(e.Row,tblNorleviaCurrenciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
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
            attribute2.FixedValue = "tblNorleviaCurrenciesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
        
        Private columnCAT_ID As Global.System.Data.DataColumn
        
        Private columnCAT_Live As Global.System.Data.DataColumn
        
        Private columnCAT_ProductDisplayType As Global.System.Data.DataColumn
        
        Private columnCAT_SubCatDisplayType As Global.System.Data.DataColumn
        
        Private columnCAT_OrderProductsBy As Global.System.Data.DataColumn
        
        Private columnCAT_ProductsSortDirection As Global.System.Data.DataColumn
        
        Private columnCAT_CustomerGroupID As Global.System.Data.DataColumn
        
        Private columnCAT_OrderCategoriesBy As Global.System.Data.DataColumn
        
        Private columnCAT_CategoriesSortDirection As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaCategories"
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
        Public ReadOnly Property CAT_IDColumn() As Global.System.Data.DataColumn
            Get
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaCategoriesRow
            Get
                Return CType(Me.Rows(index),tblNorleviaCategoriesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCategoriesRowChanging As tblNorleviaCategoriesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCategoriesRowChanged As tblNorleviaCategoriesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCategoriesRowDeleting As tblNorleviaCategoriesRowChangeEventHandler
        
    End Class
    
End Class
