Option Strict Off
Option Explicit On

Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaAttributesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAttributesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaAttributesRow(ByVal ATTRIB_ID As Byte, ByVal ATTRIB_Type As String, ByVal ATTRIB_Live As Boolean, ByVal ATTRIB_FastEntry As Boolean, ByVal ATTRIB_ShowFrontend As Boolean, ByVal ATTRIB_ShowSearch As Boolean, ByVal ATTRIB_OrderByValue As Byte, ByVal ATTRIB_Compare As String, ByVal ATTRIB_Special As Boolean) As tblNorleviaAttributesRow
            Dim rowtblNorleviaAttributesRow As tblNorleviaAttributesRow = CType(Me.NewRow,tblNorleviaAttributesRow)
            Dim columnValuesArray() As Object = New Object() {ATTRIB_ID, ATTRIB_Type, ATTRIB_Live, ATTRIB_FastEntry, ATTRIB_ShowFrontend, ATTRIB_ShowSearch, ATTRIB_OrderByValue, ATTRIB_Compare, ATTRIB_Special}
            rowtblNorleviaAttributesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaAttributesRow)
            Return rowtblNorleviaAttributesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByATTRIB_ID(ByVal ATTRIB_ID As Byte) As tblNorleviaAttributesRow
            Return CType(Me.Rows.Find(New Object() {ATTRIB_ID}),tblNorleviaAttributesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaAttributesDataTable = CType(MyBase.Clone,tblNorleviaAttributesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaAttributesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnATTRIB_ID = MyBase.Columns("ATTRIB_ID")
            Me.columnATTRIB_Type = MyBase.Columns("ATTRIB_Type")
            Me.columnATTRIB_Live = MyBase.Columns("ATTRIB_Live")
            Me.columnATTRIB_FastEntry = MyBase.Columns("ATTRIB_FastEntry")
            Me.columnATTRIB_ShowFrontend = MyBase.Columns("ATTRIB_ShowFrontend")
            Me.columnATTRIB_ShowSearch = MyBase.Columns("ATTRIB_ShowSearch")
            Me.columnATTRIB_OrderByValue = MyBase.Columns("ATTRIB_OrderByValue")
            Me.columnATTRIB_Compare = MyBase.Columns("ATTRIB_Compare")
            Me.columnATTRIB_Special = MyBase.Columns("ATTRIB_Special")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnATTRIB_ID = New Global.System.Data.DataColumn("ATTRIB_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ID)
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
            Me.columnATTRIB_OrderByValue = New Global.System.Data.DataColumn("ATTRIB_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_OrderByValue)
            Me.columnATTRIB_Compare = New Global.System.Data.DataColumn("ATTRIB_Compare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Compare)
            Me.columnATTRIB_Special = New Global.System.Data.DataColumn("ATTRIB_Special", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Special)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnATTRIB_ID}, true))
            Me.columnATTRIB_ID.AllowDBNull = false
            Me.columnATTRIB_ID.ReadOnly = true
            Me.columnATTRIB_ID.Unique = true
            Me.columnATTRIB_Type.MaxLength = 1
            Me.columnATTRIB_Live.AllowDBNull = false
            Me.columnATTRIB_FastEntry.AllowDBNull = false
            Me.columnATTRIB_ShowFrontend.AllowDBNull = false
            Me.columnATTRIB_ShowSearch.AllowDBNull = false
            Me.columnATTRIB_Compare.MaxLength = 1
            Me.columnATTRIB_Special.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaAttributesRow() As tblNorleviaAttributesRow
            Return CType(Me.NewRow,tblNorleviaAttributesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaAttributesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaAttributesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblNorleviaAttributesRowChanged(Me, New tblNorleviaAttributesRowChangeEvent(CType(e.Row,tblNorleviaAttributesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblNorleviaAttributesRowChanging(Me, New tblNorleviaAttributesRowChangeEvent(CType(e.Row,tblNorleviaAttributesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblNorleviaAttributesRowDeleted(Me, New tblNorleviaAttributesRowChangeEvent(CType(e.Row,tblNorleviaAttributesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblNorleviaAttributesRowDeleting(Me, New tblNorleviaAttributesRowChangeEvent(CType(e.Row,tblNorleviaAttributesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaAttributesRow(ByVal row As tblNorleviaAttributesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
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
            attribute2.FixedValue = "tblNorleviaAttributesDataTable"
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
    Partial Public Class tblNorleviaAttributeValuesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaAttributeValuesRow)
        
        Private columnATTRIBV_ID As Global.System.Data.DataColumn
        
        Private columnATTRIBV_ProductID As Global.System.Data.DataColumn
        
        Private columnATTRIBV_AttributeID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaAttributeValues"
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
        Public ReadOnly Property ATTRIBV_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIBV_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIBV_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIBV_ProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTRIBV_AttributeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIBV_AttributeID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaAttributeValuesRow
            Get
                Return CType(Me.Rows(index),tblNorleviaAttributeValuesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAttributeValuesRowChanging As tblNorleviaAttributeValuesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAttributeValuesRowChanged As tblNorleviaAttributeValuesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAttributeValuesRowDeleting As tblNorleviaAttributeValuesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaAttributeValuesRowDeleted As tblNorleviaAttributeValuesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaAttributeValuesRow(ByVal row As tblNorleviaAttributeValuesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaAttributeValuesRow(ByVal ATTRIBV_ProductID As Integer, ByVal parenttblNorleviaAttributesRowByFK_tblNorleviaAttributeValues_tblNorleviaAttributes As tblNorleviaAttributesRow) As tblNorleviaAttributeValuesRow
            Dim rowtblNorleviaAttributeValuesRow As tblNorleviaAttributeValuesRow = CType(Me.NewRow,tblNorleviaAttributeValuesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ATTRIBV_ProductID, Nothing}
            If (Not (parenttblNorleviaAttributesRowByFK_tblNorleviaAttributeValues_tblNorleviaAttributes) Is Nothing) Then
                columnValuesArray(2) = parenttblNorleviaAttributesRowByFK_tblNorleviaAttributeValues_tblNorleviaAttributes(0)
            End If
            rowtblNorleviaAttributeValuesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaAttributeValuesRow)
            Return rowtblNorleviaAttributeValuesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByATTRIBV_ID(ByVal ATTRIBV_ID As Integer) As tblNorleviaAttributeValuesRow
            Return CType(Me.Rows.Find(New Object() {ATTRIBV_ID}),tblNorleviaAttributeValuesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaAttributeValuesDataTable = CType(MyBase.Clone,tblNorleviaAttributeValuesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaAttributeValuesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnATTRIBV_ID = MyBase.Columns("ATTRIBV_ID")
            Me.columnATTRIBV_ProductID = MyBase.Columns("ATTRIBV_ProductID")
            Me.columnATTRIBV_AttributeID = MyBase.Columns("ATTRIBV_AttributeID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnATTRIBV_ID = New Global.System.Data.DataColumn("ATTRIBV_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIBV_ID)
            Me.columnATTRIBV_ProductID = New Global.System.Data.DataColumn("ATTRIBV_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIBV_ProductID)
            Me.columnATTRIBV_AttributeID = New Global.System.Data.DataColumn("ATTRIBV_AttributeID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIBV_AttributeID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnATTRIBV_ID}, true))
            Me.columnATTRIBV_ID.AutoIncrement = true
            Me.columnATTRIBV_ID.AutoIncrementSeed = -1
            Me.columnATTRIBV_ID.AutoIncrementStep = -1
            Me.columnATTRIBV_ID.AllowDBNull = false
            Me.columnATTRIBV_ID.ReadOnly = true
            Me.columnATTRIBV_ID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaAttributeValuesRow() As tblNorleviaAttributeValuesRow
            Return CType(Me.NewRow,tblNorleviaAttributeValuesRow)
        End Function
        
    End Class
    
End Class
