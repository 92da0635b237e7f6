Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNorleviaConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaConfigRow)
        
        Private columnCFG_Name As Global.System.Data.DataColumn
        
        Private columnFendeViaName_DEPRECATED As Global.System.Data.DataColumn
        
        Private columnCFG_Value As Global.System.Data.DataColumn
        
        Private columnCFG_DataType As Global.System.Data.DataColumn
        
        Private columnCFG_DisplayType As Global.System.Data.DataColumn
        
        Private columnCFG_DisplayInfo As Global.System.Data.DataColumn
        
        Private columnCFG_Description As Global.System.Data.DataColumn
        
        Private columnCFG_VersionAdded As Global.System.Data.DataColumn
        
        Private columnCFG_DefaultValue As Global.System.Data.DataColumn
        
        Private columnCFG_Important As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaConfigRowDeleting As tblNorleviaConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaConfigRowDeleted As tblNorleviaConfigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaConfigRow(ByVal row As tblNorleviaConfigRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaConfigRow(ByVal CFG_Name As String, ByVal FendeViaName_DEPRECATED As String, ByVal CFG_Value As String, ByVal CFG_DataType As String, ByVal CFG_DisplayType As String, ByVal CFG_DisplayInfo As String, ByVal CFG_Description As String, ByVal CFG_VersionAdded As Single, ByVal CFG_DefaultValue As String, ByVal CFG_Important As Boolean) As tblNorleviaConfigRow
            Dim rowtblNorleviaConfigRow As tblNorleviaConfigRow = CType(Me.NewRow,tblNorleviaConfigRow)
            Dim columnValuesArray() As Object = New Object() {CFG_Name, FendeViaName_DEPRECATED, CFG_Value, CFG_DataType, CFG_DisplayType, CFG_DisplayInfo, CFG_Description, CFG_VersionAdded, CFG_DefaultValue, CFG_Important}
            rowtblNorleviaConfigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaConfigRow)
            Return rowtblNorleviaConfigRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCFG_Name(ByVal CFG_Name As String) As tblNorleviaConfigRow
            Return CType(Me.Rows.Find(New Object() {CFG_Name}),tblNorleviaConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaConfigDataTable = CType(MyBase.Clone,tblNorleviaConfigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaConfigDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFG_Name = MyBase.Columns("CFG_Name")
            Me.columnFendeViaName_DEPRECATED = MyBase.Columns("FendeViaName_DEPRECATED")
            Me.columnCFG_Value = MyBase.Columns("CFG_Value")
            Me.columnCFG_DataType = MyBase.Columns("CFG_DataType")
            Me.columnCFG_DisplayType = MyBase.Columns("CFG_DisplayType")
            Me.columnCFG_DisplayInfo = MyBase.Columns("CFG_DisplayInfo")
            Me.columnCFG_Description = MyBase.Columns("CFG_Description")
            Me.columnCFG_VersionAdded = MyBase.Columns("CFG_VersionAdded")
            Me.columnCFG_DefaultValue = MyBase.Columns("CFG_DefaultValue")
            Me.columnCFG_Important = MyBase.Columns("CFG_Important")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFG_Name = New Global.System.Data.DataColumn("CFG_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_Name)
            Me.columnFendeViaName_DEPRECATED = New Global.System.Data.DataColumn("FendeViaName_DEPRECATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFendeViaName_DEPRECATED)
            Me.columnCFG_Value = New Global.System.Data.DataColumn("CFG_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_Value)
            Me.columnCFG_DataType = New Global.System.Data.DataColumn("CFG_DataType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_DataType)
            Me.columnCFG_DisplayType = New Global.System.Data.DataColumn("CFG_DisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_DisplayType)
            Me.columnCFG_DisplayInfo = New Global.System.Data.DataColumn("CFG_DisplayInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_DisplayInfo)
            Me.columnCFG_Description = New Global.System.Data.DataColumn("CFG_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_Description)
            Me.columnCFG_VersionAdded = New Global.System.Data.DataColumn("CFG_VersionAdded", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_VersionAdded)
            Me.columnCFG_DefaultValue = New Global.System.Data.DataColumn("CFG_DefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_DefaultValue)
            Me.columnCFG_Important = New Global.System.Data.DataColumn("CFG_Important", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFG_Important)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCFG_Name}, true))
            Me.columnCFG_Name.AllowDBNull = false
            Me.columnCFG_Name.Unique = true
            Me.columnCFG_Name.MaxLength = 100
            Me.columnFendeViaName_DEPRECATED.MaxLength = 50
            Me.columnCFG_Value.MaxLength = 255
            Me.columnCFG_DataType.AllowDBNull = false
            Me.columnCFG_DataType.MaxLength = 1
            Me.columnCFG_DisplayType.MaxLength = 1
            Me.columnCFG_DisplayInfo.MaxLength = 255
            Me.columnCFG_Description.MaxLength = 255
            Me.columnCFG_DefaultValue.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaConfigRow() As tblNorleviaConfigRow
            Return CType(Me.NewRow,tblNorleviaConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaConfigRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaConfigRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaConfigRowChanged(Me, New tblNorleviaConfigRowChangeEvent(CType(e.Row,tblNorleviaConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaConfigRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaConfigRowChanging(Me, New tblNorleviaConfigRowChangeEvent(CType(e.Row,tblNorleviaConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaConfigRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaConfigRowDeleted(Me, New tblNorleviaConfigRowChangeEvent(CType(e.Row,tblNorleviaConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaConfigRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaConfigRowDeleting(Me, New tblNorleviaConfigRowChangeEvent(CType(e.Row,tblNorleviaConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaConfigRow(ByVal row As tblNorleviaConfigRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAdapters29004 = New dsAdapters29004()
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
            attribute2.FixedValue = "tblNorleviaConfigDataTable"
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
    Partial Public Class tblNorleviaLoginsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaLoginsRow)
        
        Private columnLOGIN_ID As Global.System.Data.DataColumn
        
        Private columnLOGIN_Username As Global.System.Data.DataColumn
        
        Private columnLOGIN_Password As Global.System.Data.DataColumn
        
        Private columnLOGIN_Live As Global.System.Data.DataColumn
        
        Private columnLOGIN_Orders As Global.System.Data.DataColumn
        
        Private columnLOGIN_Products As Global.System.Data.DataColumn
        
        Private columnLOGIN_Config As Global.System.Data.DataColumn
        
        Private columnLOGIN_Protected As Global.System.Data.DataColumn
        
        Private columnLOGIN_LanguageID As Global.System.Data.DataColumn
        
        Private columnLOGIN_EmailAddress As Global.System.Data.DataColumn
        
        Private columnLOGIN_Tickets As Global.System.Data.DataColumn
        
        Private columnLOGIN_SaltValue As Global.System.Data.DataColumn
        
        Private columnLOGIN_PushNotifications As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaLogins"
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
        Public ReadOnly Property LOGIN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Username
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_OrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Orders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_ProductsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Products
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_ConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Config
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_ProtectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Protected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_LanguageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_EmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_TicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Tickets
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_SaltValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_SaltValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOGIN_PushNotificationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_PushNotifications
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaLoginsRow
            Get
                Return CType(Me.Rows(index),tblNorleviaLoginsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLoginsRowChanging As tblNorleviaLoginsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaLoginsRowChanged As tblNorleviaLoginsRowChangeEventHandler
        
    End Class
    
End Class
