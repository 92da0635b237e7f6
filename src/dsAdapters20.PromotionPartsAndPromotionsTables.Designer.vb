Option Strict Off
Option Explicit On

Partial Public Class dsAdapters20
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaPromotionPartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaPromotionPartsRow)
        
        Private columnPP_ID As Global.System.Data.DataColumn
        
        Private columnPROM_ID As Global.System.Data.DataColumn
        
        Private columnPP_PartNo As Global.System.Data.DataColumn
        
        Private columnPP_ItemType As Global.System.Data.DataColumn
        
        Private columnPP_ItemID As Global.System.Data.DataColumn
        
        Private columnPP_Type As Global.System.Data.DataColumn
        
        Private columnPP_Value As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPromotionPartsRowDeleting As tblNorleviaPromotionPartsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPromotionPartsRowDeleted As tblNorleviaPromotionPartsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaPromotionPartsRow(ByVal row As tblNorleviaPromotionPartsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaPromotionPartsRow(ByVal PROM_ID As Integer, ByVal PP_PartNo As String, ByVal PP_ItemType As String, ByVal PP_ItemID As Long, ByVal PP_Type As String, ByVal PP_Value As Single) As tblNorleviaPromotionPartsRow
            Dim rowtblNorleviaPromotionPartsRow As tblNorleviaPromotionPartsRow = CType(Me.NewRow,tblNorleviaPromotionPartsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PROM_ID, PP_PartNo, PP_ItemType, PP_ItemID, PP_Type, PP_Value}
            rowtblNorleviaPromotionPartsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaPromotionPartsRow)
            Return rowtblNorleviaPromotionPartsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPP_ID(ByVal PP_ID As Integer) As tblNorleviaPromotionPartsRow
            Return CType(Me.Rows.Find(New Object() {PP_ID}),tblNorleviaPromotionPartsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaPromotionPartsDataTable = CType(MyBase.Clone,tblNorleviaPromotionPartsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaPromotionPartsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPP_ID = MyBase.Columns("PP_ID")
            Me.columnPROM_ID = MyBase.Columns("PROM_ID")
            Me.columnPP_PartNo = MyBase.Columns("PP_PartNo")
            Me.columnPP_ItemType = MyBase.Columns("PP_ItemType")
            Me.columnPP_ItemID = MyBase.Columns("PP_ItemID")
            Me.columnPP_Type = MyBase.Columns("PP_Type")
            Me.columnPP_Value = MyBase.Columns("PP_Value")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPP_ID = New Global.System.Data.DataColumn("PP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_ID)
            Me.columnPROM_ID = New Global.System.Data.DataColumn("PROM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_ID)
            Me.columnPP_PartNo = New Global.System.Data.DataColumn("PP_PartNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_PartNo)
            Me.columnPP_ItemType = New Global.System.Data.DataColumn("PP_ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_ItemType)
            Me.columnPP_ItemID = New Global.System.Data.DataColumn("PP_ItemID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_ItemID)
            Me.columnPP_Type = New Global.System.Data.DataColumn("PP_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_Type)
            Me.columnPP_Value = New Global.System.Data.DataColumn("PP_Value", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_Value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPP_ID}, true))
            Me.columnPP_ID.AutoIncrement = true
            Me.columnPP_ID.AutoIncrementSeed = -1
            Me.columnPP_ID.AutoIncrementStep = -1
            Me.columnPP_ID.AllowDBNull = false
            Me.columnPP_ID.ReadOnly = true
            Me.columnPP_ID.Unique = true
            Me.columnPROM_ID.AllowDBNull = false
            Me.columnPP_PartNo.AllowDBNull = false
            Me.columnPP_PartNo.MaxLength = 1
            Me.columnPP_ItemType.MaxLength = 1
            Me.columnPP_ItemID.AllowDBNull = false
            Me.columnPP_Type.AllowDBNull = false
            Me.columnPP_Type.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaPromotionPartsRow() As tblNorleviaPromotionPartsRow
            Return CType(Me.NewRow,tblNorleviaPromotionPartsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaPromotionPartsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaPromotionPartsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaPromotionPartsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaPromotionPartsRowChanged(Me, New tblNorleviaPromotionPartsRowChangeEvent(CType(e.Row,tblNorleviaPromotionPartsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaPromotionPartsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaPromotionPartsRowChanging(Me, New tblNorleviaPromotionPartsRowChangeEvent(CType(e.Row,tblNorleviaPromotionPartsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaPromotionPartsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaPromotionPartsRowDeleted(Me, New tblNorleviaPromotionPartsRowChangeEvent(CType(e.Row,tblNorleviaPromotionPartsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaPromotionPartsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaPromotionPartsRowDeleting(Me, New tblNorleviaPromotionPartsRowChangeEvent(CType(e.Row,tblNorleviaPromotionPartsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaPromotionPartsRow(ByVal row As tblNorleviaPromotionPartsRow)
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
            attribute2.FixedValue = "tblNorleviaPromotionPartsDataTable"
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
    Partial Public Class tblNorleviaPromotionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaPromotionsRow)
        
        Private columnPROM_ID As Global.System.Data.DataColumn
        
        Private columnPROM_StartDate As Global.System.Data.DataColumn
        
        Private columnPROM_EndDate As Global.System.Data.DataColumn
        
        Private columnPROM_Live As Global.System.Data.DataColumn
        
        Private columnPROM_OrderByValue As Global.System.Data.DataColumn
        
        Private columnPROM_MaxQuantity As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaPromotions"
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
        Public ReadOnly Property PROM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROM_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_StartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROM_EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_EndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROM_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROM_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_OrderByValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROM_MaxQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_MaxQuantity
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblNorleviaPromotionsRow
            Get
                Return CType(Me.Rows(index),tblNorleviaPromotionsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPromotionsRowChanging As tblNorleviaPromotionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPromotionsRowChanged As tblNorleviaPromotionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPromotionsRowDeleting As tblNorleviaPromotionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPromotionsRowDeleted As tblNorleviaPromotionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaPromotionsRow(ByVal row As tblNorleviaPromotionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaPromotionsRow(ByVal PROM_StartDate As Date, ByVal PROM_EndDate As Date, ByVal PROM_Live As Boolean, ByVal PROM_OrderByValue As Short, ByVal PROM_MaxQuantity As Byte) As tblNorleviaPromotionsRow
            Dim rowtblNorleviaPromotionsRow As tblNorleviaPromotionsRow = CType(Me.NewRow,tblNorleviaPromotionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PROM_StartDate, PROM_EndDate, PROM_Live, PROM_OrderByValue, PROM_MaxQuantity}
            rowtblNorleviaPromotionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaPromotionsRow)
            Return rowtblNorleviaPromotionsRow
        End Function
        
    End Class
    
End Class
