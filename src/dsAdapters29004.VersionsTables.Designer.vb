Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaVersions"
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
        Public ReadOnly Property V_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_CodeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CodeNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_ProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Tax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_DeliveryTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_DeliveryTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_QuantityWarnLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_QuantityWarnLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_DownLoadInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_DownLoadInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_DownloadTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_DownloadType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property V_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_OrderByValue
            End Get
        End Property
        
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
        Public Overloads Function AddtblNorleviaVersionsRow(ByVal V_CodeNumber As String, ByVal V_ProductID As Integer, ByVal V_Price As Decimal, ByVal parenttblNorleviaTaxRatesRowByFK_tblNorleviaVersions_tblNorleviaTaxRates As tblNorleviaTaxRatesRow, ByVal V_Weight As Single, ByVal V_DeliveryTime As Byte, ByVal V_Quantity As Single, ByVal V_QuantityWarnLevel As Single, ByVal V_Live As Boolean, ByVal V_DownLoadInfo As String, ByVal V_DownloadType As String, ByVal V_OrderByValue As Short, ByVal V_RRP As Decimal, ByVal V_Type As String, ByVal V_CustomerGroupID As Short, ByVal V_CustomizationType As String, ByVal V_CustomizationDesc As String, ByVal V_CustomizationCost As Decimal, ByVal V_Tax2 As Byte, ByVal V_TaxExtra As String) As tblNorleviaVersionsRow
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
            Me.columnV_Price = New Global.System.Data.DataColumn("V_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnV_RRP = New Global.System.Data.DataColumn("V_RRP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_RRP)
            Me.columnV_Type = New Global.System.Data.DataColumn("V_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_Type)
            Me.columnV_CustomerGroupID = New Global.System.Data.DataColumn("V_CustomerGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomerGroupID)
            Me.columnV_CustomizationType = New Global.System.Data.DataColumn("V_CustomizationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomizationType)
            Me.columnV_CustomizationDesc = New Global.System.Data.DataColumn("V_CustomizationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CustomizationDesc)
            Me.columnV_CustomizationCost = New Global.System.Data.DataColumn("V_CustomizationCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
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
        
    End Class
    
End Class
