Option Strict Off
Option Explicit On

Partial Public Class dsAdapters25
    Inherits Global.System.Data.DataSet
    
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCategoriesRowDeleting As tblNorleviaCategoriesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaCategoriesRowDeleted As tblNorleviaCategoriesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaCategoriesRow(ByVal row As tblNorleviaCategoriesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaCategoriesRow(ByVal CAT_Live As Boolean, ByVal CAT_ProductDisplayType As String, ByVal CAT_SubCatDisplayType As String, ByVal CAT_OrderProductsBy As String, ByVal CAT_ProductsSortDirection As String, ByVal CAT_CustomerGroupID As Short, ByVal CAT_OrderCategoriesBy As String, ByVal CAT_CategoriesSortDirection As String) As tblNorleviaCategoriesRow
            Dim rowtblNorleviaCategoriesRow As tblNorleviaCategoriesRow = CType(Me.NewRow,tblNorleviaCategoriesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CAT_Live, CAT_ProductDisplayType, CAT_SubCatDisplayType, CAT_OrderProductsBy, CAT_ProductsSortDirection, CAT_CustomerGroupID, CAT_OrderCategoriesBy, CAT_CategoriesSortDirection}
            rowtblNorleviaCategoriesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaCategoriesRow)
            Return rowtblNorleviaCategoriesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCAT_ID(ByVal CAT_ID As Integer) As tblNorleviaCategoriesRow
            Return CType(Me.Rows.Find(New Object() {CAT_ID}),tblNorleviaCategoriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaCategoriesDataTable = CType(MyBase.Clone,tblNorleviaCategoriesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaCategoriesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCAT_ID = MyBase.Columns("CAT_ID")
            Me.columnCAT_Live = MyBase.Columns("CAT_Live")
            Me.columnCAT_ProductDisplayType = MyBase.Columns("CAT_ProductDisplayType")
            Me.columnCAT_SubCatDisplayType = MyBase.Columns("CAT_SubCatDisplayType")
            Me.columnCAT_OrderProductsBy = MyBase.Columns("CAT_OrderProductsBy")
            Me.columnCAT_ProductsSortDirection = MyBase.Columns("CAT_ProductsSortDirection")
            Me.columnCAT_CustomerGroupID = MyBase.Columns("CAT_CustomerGroupID")
            Me.columnCAT_OrderCategoriesBy = MyBase.Columns("CAT_OrderCategoriesBy")
            Me.columnCAT_CategoriesSortDirection = MyBase.Columns("CAT_CategoriesSortDirection")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCAT_ID = New Global.System.Data.DataColumn("CAT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_ID)
            Me.columnCAT_Live = New Global.System.Data.DataColumn("CAT_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_Live)
            Me.columnCAT_ProductDisplayType = New Global.System.Data.DataColumn("CAT_ProductDisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_ProductDisplayType)
            Me.columnCAT_SubCatDisplayType = New Global.System.Data.DataColumn("CAT_SubCatDisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_SubCatDisplayType)
            Me.columnCAT_OrderProductsBy = New Global.System.Data.DataColumn("CAT_OrderProductsBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_OrderProductsBy)
            Me.columnCAT_ProductsSortDirection = New Global.System.Data.DataColumn("CAT_ProductsSortDirection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_ProductsSortDirection)
            Me.columnCAT_CustomerGroupID = New Global.System.Data.DataColumn("CAT_CustomerGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_CustomerGroupID)
            Me.columnCAT_OrderCategoriesBy = New Global.System.Data.DataColumn("CAT_OrderCategoriesBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_OrderCategoriesBy)
            Me.columnCAT_CategoriesSortDirection = New Global.System.Data.DataColumn("CAT_CategoriesSortDirection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAT_CategoriesSortDirection)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCAT_ID}, true))
            Me.columnCAT_ID.AutoIncrement = true
            Me.columnCAT_ID.AutoIncrementSeed = -1
            Me.columnCAT_ID.AutoIncrementStep = -1
            Me.columnCAT_ID.AllowDBNull = false
            Me.columnCAT_ID.ReadOnly = true
            Me.columnCAT_ID.Unique = true
            Me.columnCAT_Live.AllowDBNull = false
            Me.columnCAT_ProductDisplayType.MaxLength = 1
            Me.columnCAT_SubCatDisplayType.MaxLength = 1
            Me.columnCAT_OrderProductsBy.MaxLength = 50
            Me.columnCAT_ProductsSortDirection.MaxLength = 1
            Me.columnCAT_OrderCategoriesBy.MaxLength = 50
            Me.columnCAT_CategoriesSortDirection.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaCategoriesRow() As tblNorleviaCategoriesRow
            Return CType(Me.NewRow,tblNorleviaCategoriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaCategoriesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaCategoriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaCategoriesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCategoriesRowChanged(Me, New tblNorleviaCategoriesRowChangeEvent(CType(e.Row,tblNorleviaCategoriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaCategoriesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCategoriesRowChanging(Me, New tblNorleviaCategoriesRowChangeEvent(CType(e.Row,tblNorleviaCategoriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaCategoriesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCategoriesRowDeleted(Me, New tblNorleviaCategoriesRowChangeEvent(CType(e.Row,tblNorleviaCategoriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaCategoriesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaCategoriesRowDeleting(Me, New tblNorleviaCategoriesRowChangeEvent(CType(e.Row,tblNorleviaCategoriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaCategoriesRow(ByVal row As tblNorleviaCategoriesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAdapters25 = New dsAdapters25()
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
            attribute2.FixedValue = "tblNorleviaCategoriesDataTable"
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
    Partial Public Class tblNorleviaAttributesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAttributesRow)
        
        Private columnATTRIB_Type As Global.System.Data.DataColumn
        
        Private columnATTRIB_Live As Global.System.Data.DataColumn
        
        Private columnATTRIB_FastEntry As Global.System.Data.DataColumn
        
        Private columnATTRIB_ShowFrontend As Global.System.Data.DataColumn
        
        Private columnATTRIB_ShowSearch As Global.System.Data.DataColumn
        
        Private columnATTRIB_OrderByValue As Global.System.Data.DataColumn
        
        Private columnATTRIB_Compare As Global.System.Data.DataColumn
        
        Private columnATTRIB_Special As Global.System.Data.DataColumn
        
        Private columnATTRIB_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaAttributes"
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
        Public ReadOnly Property ATTRIB_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIB_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIB_FastEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_FastEntry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIB_ShowFrontendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_ShowFrontend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIB_ShowSearchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_ShowSearch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIB_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_OrderByValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIB_CompareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_Compare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIB_SpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_Special
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIB_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaAttributesRow
            Get
                Return CType(Me.Rows(index),tblNorleviaAttributesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAttributesRowChanging As tblNorleviaAttributesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAttributesRowChanged As tblNorleviaAttributesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAttributesRowDeleting As tblNorleviaAttributesRowChangeEventHandler
        
    End Class
    
End Class
