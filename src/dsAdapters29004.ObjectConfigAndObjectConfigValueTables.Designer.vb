Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaObjectConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaObjectConfigRow)

        Private columnOC_ID As Global.System.Data.DataColumn

        Private columnOC_Name As Global.System.Data.DataColumn

        Private columnOC_ObjectType As Global.System.Data.DataColumn

        Private columnOC_DataType As Global.System.Data.DataColumn

        Private columnOC_DefaultValue As Global.System.Data.DataColumn

        Private columnOC_Description As Global.System.Data.DataColumn

        Private columnOC_MultilineValue As Global.System.Data.DataColumn

        Private columnOC_VersionAdded As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnOC_ID = New Global.System.Data.DataColumn("OC_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_ID)
            Me.columnOC_Name = New Global.System.Data.DataColumn("OC_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_Name)
            Me.columnOC_ObjectType = New Global.System.Data.DataColumn("OC_ObjectType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_ObjectType)
            Me.columnOC_DataType = New Global.System.Data.DataColumn("OC_DataType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_DataType)
            Me.columnOC_DefaultValue = New Global.System.Data.DataColumn("OC_DefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_DefaultValue)
            Me.columnOC_Description = New Global.System.Data.DataColumn("OC_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_Description)
            Me.columnOC_MultilineValue = New Global.System.Data.DataColumn("OC_MultilineValue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_MultilineValue)
            Me.columnOC_VersionAdded = New Global.System.Data.DataColumn("OC_VersionAdded", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_VersionAdded)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOC_ID}, true))
            Me.columnOC_ID.AutoIncrement = true
            Me.columnOC_ID.AutoIncrementSeed = -1
            Me.columnOC_ID.AutoIncrementStep = -1
            Me.columnOC_ID.AllowDBNull = false
            Me.columnOC_ID.ReadOnly = true
            Me.columnOC_ID.Unique = true
            Me.columnOC_Name.AllowDBNull = false
            Me.columnOC_Name.MaxLength = 100
            Me.columnOC_ObjectType.MaxLength = 50
            Me.columnOC_DataType.MaxLength = 1
            Me.columnOC_DefaultValue.MaxLength = 2147483647
            Me.columnOC_Description.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewtblNorleviaObjectConfigRow() As tblNorleviaObjectConfigRow
            Return CType(Me.NewRow,tblNorleviaObjectConfigRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaObjectConfigRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaObjectConfigRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaObjectConfigRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaObjectConfigRowChanged(Me, New tblNorleviaObjectConfigRowChangeEvent(CType(e.Row,tblNorleviaObjectConfigRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaObjectConfigRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaObjectConfigRowChanging(Me, New tblNorleviaObjectConfigRowChangeEvent(CType(e.Row,tblNorleviaObjectConfigRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaObjectConfigRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaObjectConfigRowDeleted(Me, New tblNorleviaObjectConfigRowChangeEvent(CType(e.Row,tblNorleviaObjectConfigRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaObjectConfigRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaObjectConfigRowDeleting(Me, New tblNorleviaObjectConfigRowChangeEvent(CType(e.Row,tblNorleviaObjectConfigRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovetblNorleviaObjectConfigRow(ByVal row As tblNorleviaObjectConfigRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "tblNorleviaObjectConfigDataTable"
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
                            
                            Do While ((s1.Position <> s1.Length) _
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tblNorleviaObjectConfigValueDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaObjectConfigValueRow)

        Private columnOCV_ObjectConfigID As Global.System.Data.DataColumn

        Private columnOCV_ParentID As Global.System.Data.DataColumn

        Private columnOCV_Value As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNorleviaObjectConfigValue"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OCV_ObjectConfigIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCV_ObjectConfigID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OCV_ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCV_ParentID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OCV_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCV_Value
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaObjectConfigValueRow
            Get
                Return CType(Me.Rows(index),tblNorleviaObjectConfigValueRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblNorleviaObjectConfigValueRowChanging As tblNorleviaObjectConfigValueRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblNorleviaObjectConfigValueRowChanged As tblNorleviaObjectConfigValueRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblNorleviaObjectConfigValueRowDeleting As tblNorleviaObjectConfigValueRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblNorleviaObjectConfigValueRowDeleted As tblNorleviaObjectConfigValueRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddtblNorleviaObjectConfigValueRow(ByVal row As tblNorleviaObjectConfigValueRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddtblNorleviaObjectConfigValueRow(ByVal OCV_ObjectConfigID As Short, ByVal OCV_ParentID As Long, ByVal OCV_Value As String) As tblNorleviaObjectConfigValueRow
            Dim rowtblNorleviaObjectConfigValueRow As tblNorleviaObjectConfigValueRow = CType(Me.NewRow,tblNorleviaObjectConfigValueRow)
            Dim columnValuesArray() As Object = New Object() {OCV_ObjectConfigID, OCV_ParentID, OCV_Value}
            rowtblNorleviaObjectConfigValueRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNorleviaObjectConfigValueRow)
            Return rowtblNorleviaObjectConfigValueRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByOCV_ObjectConfigIDOCV_ParentID(ByVal OCV_ObjectConfigID As Short, ByVal OCV_ParentID As Long) As tblNorleviaObjectConfigValueRow
            Return CType(Me.Rows.Find(New Object() {OCV_ObjectConfigID, OCV_ParentID}),tblNorleviaObjectConfigValueRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNorleviaObjectConfigValueDataTable = CType(MyBase.Clone,tblNorleviaObjectConfigValueDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaObjectConfigValueDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnOCV_ObjectConfigID = MyBase.Columns("OCV_ObjectConfigID")
            Me.columnOCV_ParentID = MyBase.Columns("OCV_ParentID")
            Me.columnOCV_Value = MyBase.Columns("OCV_Value")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnOCV_ObjectConfigID = New Global.System.Data.DataColumn("OCV_ObjectConfigID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCV_ObjectConfigID)
            Me.columnOCV_ParentID = New Global.System.Data.DataColumn("OCV_ParentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCV_ParentID)
            Me.columnOCV_Value = New Global.System.Data.DataColumn("OCV_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCV_Value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOCV_ObjectConfigID, Me.columnOCV_ParentID}, true))
            Me.columnOCV_ObjectConfigID.AllowDBNull = false
            Me.columnOCV_ParentID.AllowDBNull = false
            Me.columnOCV_Value.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewtblNorleviaObjectConfigValueRow() As tblNorleviaObjectConfigValueRow
            Return CType(Me.NewRow,tblNorleviaObjectConfigValueRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNorleviaObjectConfigValueRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaObjectConfigValueRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNorleviaObjectConfigValueRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaObjectConfigValueRowChanged(Me, New tblNorleviaObjectConfigValueRowChangeEvent(CType(e.Row,tblNorleviaObjectConfigValueRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaObjectConfigValueRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaObjectConfigValueRowChanging(Me, New tblNorleviaObjectConfigValueRowChangeEvent(CType(e.Row,tblNorleviaObjectConfigValueRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaObjectConfigValueRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaObjectConfigValueRowDeleted(Me, New tblNorleviaObjectConfigValueRowChangeEvent(CType(e.Row,tblNorleviaObjectConfigValueRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaObjectConfigValueRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaObjectConfigValueRowDeleting(Me, New tblNorleviaObjectConfigValueRowChangeEvent(CType(e.Row,tblNorleviaObjectConfigValueRow), e.Action))
            End If
        End Sub

    End Class

End Class
