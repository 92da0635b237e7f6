Option Strict Off
Option Explicit On

Partial Public Class dsAdapters25
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaVersionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaVersionsRow)
        
        Private columnV_ID As Global.System.Data.DataColumn
        
        Private columnV_CodeNumber As Global.System.Data.DataColumn
        
        Private columnV_ProductID As Global.System.Data.DataColumn
        
        Private columnV_Price As Global.System.Data.DataColumn
        
        Private columnV_Tax As Global.System.Data.DataColumn
        
        Private columnV_Weight As Global.System.Data.DataColumn
        
        Private columnV_DeliveryTime As Global.System.Data.DataColumn
        
        Private columnV_Quantity As Global.System.Data.DataColumn
        
        Private columnV_QuantityWarnLevel As Global.System.Data.DataColumn
        
        Private columnV_Live As Global.System.Data.DataColumn
        
        Private columnV_DownLoadInfo As Global.System.Data.DataColumn
        
        Private columnV_DownloadType As Global.System.Data.DataColumn
        
        Private columnV_OrderByValue As Global.System.Data.DataColumn
        
        Private columnV_RRP As Global.System.Data.DataColumn
        
        Private columnV_Type As Global.System.Data.DataColumn
        
        Private columnV_CustomerGroupID As Global.System.Data.DataColumn
        
        Private columnV_CustomizationType As Global.System.Data.DataColumn
        
        Private columnV_CustomizationDesc As Global.System.Data.DataColumn
        
        Private columnV_CustomizationCost As Global.System.Data.DataColumn
        
        Private columnV_Tax2 As Global.System.Data.DataColumn
        
        Private columnV_TaxExtra As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_RRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_RRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_CustomerGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CustomerGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_CustomizationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CustomizationType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_CustomizationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CustomizationDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_CustomizationCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CustomizationCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_Tax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Tax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_TaxExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_TaxExtra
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaVersionsRow
            Get
                Return CType(Me.Rows(index),tblNorleviaVersionsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaVersionsRowChanging As tblNorleviaVersionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaVersionsRowChanged As tblNorleviaVersionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaVersionsRowDeleting As tblNorleviaVersionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaVersionsRowDeleted As tblNorleviaVersionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaVersionsRow(ByVal row As tblNorleviaVersionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaVersionsRow( _
                    ByVal V_CodeNumber As String,  _
                    ByVal V_ProductID As Integer,  _
                    ByVal V_Price As Single,  _
                    ByVal parenttblNorleviaTaxRatesRowByFK_tblNorleviaVersions_tblNorleviaTaxRates As tblNorleviaTaxRatesRow,  _
                    ByVal V_Weight As Single,  _
                    ByVal V_DeliveryTime As Byte,  _
                    ByVal V_Quantity As Single,  _
                    ByVal V_QuantityWarnLevel As Single,  _
                    ByVal V_Live As Boolean,  _
                    ByVal V_DownLoadInfo As String,  _
                    ByVal V_DownloadType As String,  _
                    ByVal V_OrderByValue As Short,  _
                    ByVal V_RRP As Single,  _
                    ByVal V_Type As String,  _
                    ByVal V_CustomerGroupID As Short,  _
                    ByVal V_CustomizationType As String,  _
                    ByVal V_CustomizationDesc As String,  _
                    ByVal V_CustomizationCost As Single,  _
                    ByVal V_Tax2 As Byte,  _
                    ByVal V_TaxExtra As String) As tblNorleviaVersionsRow
            Dim rowtblNorleviaVersionsRow As tblNorleviaVersionsRow = CType(Me.NewRow,tblNorleviaVersionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, V_CodeNumber, V_ProductID, V_Price, Nothing, V_Weight, V_DeliveryTime, V_Quantity, V_QuantityWarnLevel, V_Live, V_DownLoadInfo, V_DownloadType, V_OrderByValue, V_RRP, V_Type, V_CustomerGroupID, V_CustomizationType, V_CustomizationDesc, V_CustomizationCost, V_Tax2, V_TaxExtra}
            If (Not (parenttblNorleviaTaxRatesRowByFK_tblNorleviaVersions_tblNorleviaTaxRates) Is Nothing) Then
                columnValuesArray(4) = parenttblNorleviaTaxRatesRowByFK_tblNorleviaVersions_tblNorleviaTaxRates(0)
            End If
            rowtblNorleviaVersionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaVersionsRow)
            Return rowtblNorleviaVersionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByV_ID(ByVal V_ID As Long) As tblNorleviaVersionsRow
            Return CType(Me.Rows.Find(New Object() {V_ID}),tblNorleviaVersionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaVersionsDataTable = CType(MyBase.Clone,tblNorleviaVersionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaVersionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnV_ID = MyBase.Columns("V_ID")
            Me.columnV_CodeNumber = MyBase.Columns("V_CodeNumber")
            Me.columnV_ProductID = MyBase.Columns("V_ProductID")
            Me.columnV_Price = MyBase.Columns("V_Price")
            Me.columnV_Tax = MyBase.Columns("V_Tax")
            Me.columnV_Weight = MyBase.Columns("V_Weight")
            Me.columnV_DeliveryTime = MyBase.Columns("V_DeliveryTime")
            Me.columnV_Quantity = MyBase.Columns("V_Quantity")
            Me.columnV_QuantityWarnLevel = MyBase.Columns("V_QuantityWarnLevel")
            Me.columnV_Live = MyBase.Columns("V_Live")
            Me.columnV_DownLoadInfo = MyBase.Columns("V_DownLoadInfo")
            Me.columnV_DownloadType = MyBase.Columns("V_DownloadType")
            Me.columnV_OrderByValue = MyBase.Columns("V_OrderByValue")
            Me.columnV_RRP = MyBase.Columns("V_RRP")
            Me.columnV_Type = MyBase.Columns("V_Type")
            Me.columnV_CustomerGroupID = MyBase.Columns("V_CustomerGroupID")
            Me.columnV_CustomizationType = MyBase.Columns("V_CustomizationType")
            Me.columnV_CustomizationDesc = MyBase.Columns("V_CustomizationDesc")
            Me.columnV_CustomizationCost = MyBase.Columns("V_CustomizationCost")
            Me.columnV_Tax2 = MyBase.Columns("V_Tax2")
            Me.columnV_TaxExtra = MyBase.Columns("V_TaxExtra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnV_ID = New Global.System.Data.DataColumn("V_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_ID)
            Me.columnV_CodeNumber = New Global.System.Data.DataColumn("V_CodeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CodeNumber)
            Me.columnV_ProductID = New Global.System.Data.DataColumn("V_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_ProductID)
            Me.columnV_Price = New Global.System.Data.DataColumn("V_Price", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Price)
            Me.columnV_Tax = New Global.System.Data.DataColumn("V_Tax", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Tax)
            Me.columnV_Weight = New Global.System.Data.DataColumn("V_Weight", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Weight)
            Me.columnV_DeliveryTime = New Global.System.Data.DataColumn("V_DeliveryTime", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_DeliveryTime)
            Me.columnV_Quantity = New Global.System.Data.DataColumn("V_Quantity", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Quantity)
            Me.columnV_QuantityWarnLevel = New Global.System.Data.DataColumn("V_QuantityWarnLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_QuantityWarnLevel)
            Me.columnV_Live = New Global.System.Data.DataColumn("V_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Live)
            Me.columnV_DownLoadInfo = New Global.System.Data.DataColumn("V_DownLoadInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_DownLoadInfo)
            Me.columnV_DownloadType = New Global.System.Data.DataColumn("V_DownloadType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_DownloadType)
            Me.columnV_OrderByValue = New Global.System.Data.DataColumn("V_OrderByValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_OrderByValue)
            Me.columnV_RRP = New Global.System.Data.DataColumn("V_RRP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_RRP)
            Me.columnV_Type = New Global.System.Data.DataColumn("V_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Type)
            Me.columnV_CustomerGroupID = New Global.System.Data.DataColumn("V_CustomerGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomerGroupID)
            Me.columnV_CustomizationType = New Global.System.Data.DataColumn("V_CustomizationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomizationType)
            Me.columnV_CustomizationDesc = New Global.System.Data.DataColumn("V_CustomizationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomizationDesc)
            Me.columnV_CustomizationCost = New Global.System.Data.DataColumn("V_CustomizationCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomizationCost)
            Me.columnV_Tax2 = New Global.System.Data.DataColumn("V_Tax2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Tax2)
            Me.columnV_TaxExtra = New Global.System.Data.DataColumn("V_TaxExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_TaxExtra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnV_ID}, true))
            Me.columnV_ID.AutoIncrement = true
            Me.columnV_ID.AutoIncrementSeed = -1
            Me.columnV_ID.AutoIncrementStep = -1
            Me.columnV_ID.AllowDBNull = false
            Me.columnV_ID.ReadOnly = true
            Me.columnV_ID.Unique = true
            Me.columnV_CodeNumber.MaxLength = 75
            Me.columnV_Weight.AllowDBNull = false
            Me.columnV_DeliveryTime.AllowDBNull = false
            Me.columnV_Quantity.AllowDBNull = false
            Me.columnV_QuantityWarnLevel.AllowDBNull = false
            Me.columnV_Live.AllowDBNull = false
            Me.columnV_DownLoadInfo.MaxLength = 255
            Me.columnV_DownloadType.MaxLength = 50
            Me.columnV_OrderByValue.AllowDBNull = false
            Me.columnV_RRP.AllowDBNull = false
            Me.columnV_Type.MaxLength = 1
            Me.columnV_CustomizationType.AllowDBNull = false
            Me.columnV_CustomizationType.MaxLength = 1
            Me.columnV_CustomizationDesc.MaxLength = 255
            Me.columnV_CustomizationCost.AllowDBNull = false
            Me.columnV_TaxExtra.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaVersionsRow() As tblNorleviaVersionsRow
            Return CType(Me.NewRow,tblNorleviaVersionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaVersionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaVersionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaVersionsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaVersionsRowChanged(Me, New tblNorleviaVersionsRowChangeEvent(CType(e.Row,tblNorleviaVersionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaVersionsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaVersionsRowChanging(Me, New tblNorleviaVersionsRowChangeEvent(CType(e.Row,tblNorleviaVersionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaVersionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaVersionsRowDeleted(Me, New tblNorleviaVersionsRowChangeEvent(CType(e.Row,tblNorleviaVersionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaVersionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaVersionsRowDeleting(Me, New tblNorleviaVersionsRowChangeEvent(CType(e.Row,tblNorleviaVersionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaVersionsRow(ByVal row As tblNorleviaVersionsRow)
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
            attribute2.FixedValue = "tblNorleviaVersionsDataTable"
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
    Partial Public Class tblNorleviaTaxRatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaTaxRatesRow)
        
        Private columnT_ID As Global.System.Data.DataColumn
        
        Private columnT_Taxrate As Global.System.Data.DataColumn
        
        Private columnT_QBRefCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaTaxRates"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaTaxRatesRowChanging As tblNorleviaTaxRatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaTaxRatesRowChanged As tblNorleviaTaxRatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaTaxRatesRowDeleting As tblNorleviaTaxRatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaTaxRatesRowDeleted As tblNorleviaTaxRatesRowChangeEventHandler
        
    End Class
    
End Class
