' Defines two strongly typed DataTable classes nested in the dsAdapters20 DataSet: one links
' options to products under a composite key, the other holds promotion parts. Each table keeps
' private DataColumn fields. InitClass creates those fields when a table is first built, and
' InitVars looks them up again by name after cloning or deserialization. Typed add, find and
' remove helpers wrap the base Rows collection, and the On* overrides pass base row events on as
' typed events. GetTypedTableSchema gives XML serialization a schema for the table and adds the
' dataset's schema to the caller's schema set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class dsAdapters20
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaProductOptionLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaProductOptionLinkRow)
        
        ''' <summary>
        ''' Column references used by the typed members. InitClass fills them when it creates the
        ''' columns, and InitVars fills them again by name, so they must stay in step with the
        ''' column names used in both methods.
        ''' </summary>
        Private columnP_OPT_OptionID As Global.System.Data.DataColumn
        
        Private columnP_OPT_ProductID As Global.System.Data.DataColumn
        
        Private columnP_OPT_OrderByValue As Global.System.Data.DataColumn
        
        Private columnP_OPT_PriceChange As Global.System.Data.DataColumn
        
        Private columnP_OPT_WeightChange As Global.System.Data.DataColumn
        
        Private columnP_OPT_Selected As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Typed event raised from OnRowChanging, after the base DataTable has handled the change,
        ''' and only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaProductOptionLinkRowChanging As tblNorleviaProductOptionLinkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaProductOptionLinkRowChanged As tblNorleviaProductOptionLinkRowChangeEventHandler
        
        ''' <summary>
        ''' Typed event raised from OnRowDeleting. Like the other typed events, it wraps the base
        ''' event's row and action in a typed event argument.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaProductOptionLinkRowDeleting As tblNorleviaProductOptionLinkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaProductOptionLinkRowDeleted As tblNorleviaProductOptionLinkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblNorleviaProductOptionLinkRow(ByVal row As tblNorleviaProductOptionLinkRow)
            ' Adding the row runs the table's constraints. A duplicate option and product pair, or
            ' a null in a column that disallows nulls, raises an exception, and the row is not
            ' added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblNorleviaProductOptionLinkRow(ByVal P_OPT_OptionID As Integer, ByVal P_OPT_ProductID As Integer, ByVal P_OPT_OrderByValue As Byte, ByVal P_OPT_PriceChange As Single, ByVal P_OPT_WeightChange As Single, ByVal P_OPT_Selected As Boolean) As tblNorleviaProductOptionLinkRow
            ' NewRow builds the row through NewRowFromBuilder, which is why the cast to the typed
            ' row class succeeds.
            Dim rowtblNorleviaProductOptionLinkRow As tblNorleviaProductOptionLinkRow = CType(Me.NewRow,tblNorleviaProductOptionLinkRow)
            ' The values are placed by position, so the array order must match the order in which
            ' InitClass adds the columns. For example, (5, 12, 3, 1.5, 0.2, True) sets option 5,
            ' product 12, order value 3, price change 1.5, weight change 0.2 and Selected True.
            ' Reordering the columns in InitClass would put these values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {P_OPT_OptionID, P_OPT_ProductID, P_OPT_OrderByValue, P_OPT_PriceChange, P_OPT_WeightChange, P_OPT_Selected}
            rowtblNorleviaProductOptionLinkRow.ItemArray = columnValuesArray
            ' Rows.Add checks the composite key here. Calling this twice with option 5 and product
            ' 12 throws on the second call and leaves the first row in place.
            Me.Rows.Add(rowtblNorleviaProductOptionLinkRow)
            Return rowtblNorleviaProductOptionLinkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByP_OPT_OptionIDP_OPT_ProductID(ByVal P_OPT_OptionID As Integer, ByVal P_OPT_ProductID As Integer) As tblNorleviaProductOptionLinkRow
            ' Find searches the primary key that InitClass sets up (option ID, then product ID),
            ' so the key values must be given in that order. It returns Nothing when no row
            ' matches.
            Return CType(Me.Rows.Find(New Object() {P_OPT_OptionID, P_OPT_ProductID}),tblNorleviaProductOptionLinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema
            ' without data.
            Dim cln As tblNorleviaProductOptionLinkDataTable = CType(MyBase.Clone,tblNorleviaProductOptionLinkDataTable)
            ' Points the clone's column fields at the clone's own columns by name, so its typed
            ' members do not keep using the source table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNorleviaProductOptionLinkDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name and returns Nothing if the table has no column of that
            ' name. A renamed column therefore leaves its field empty instead of failing here.
            Me.columnP_OPT_OptionID = MyBase.Columns("P_OPT_OptionID")
            Me.columnP_OPT_ProductID = MyBase.Columns("P_OPT_ProductID")
            Me.columnP_OPT_OrderByValue = MyBase.Columns("P_OPT_OrderByValue")
            Me.columnP_OPT_PriceChange = MyBase.Columns("P_OPT_PriceChange")
            Me.columnP_OPT_WeightChange = MyBase.Columns("P_OPT_WeightChange")
            Me.columnP_OPT_Selected = MyBase.Columns("P_OPT_Selected")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here sets their positions, and the positional
            ' ItemArray in AddtblNorleviaProductOptionLinkRow depends on that order.
            Me.columnP_OPT_OptionID = New Global.System.Data.DataColumn("P_OPT_OptionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_OptionID)
            Me.columnP_OPT_ProductID = New Global.System.Data.DataColumn("P_OPT_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_ProductID)
            ' The order value is stored as a Byte, so it is limited to 0 through 255. PriceChange
            ' and WeightChange are stored as Single.
            Me.columnP_OPT_OrderByValue = New Global.System.Data.DataColumn("P_OPT_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_OrderByValue)
            Me.columnP_OPT_PriceChange = New Global.System.Data.DataColumn("P_OPT_PriceChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_PriceChange)
            Me.columnP_OPT_WeightChange = New Global.System.Data.DataColumn("P_OPT_WeightChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_WeightChange)
            Me.columnP_OPT_Selected = New Global.System.Data.DataColumn("P_OPT_Selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_Selected)
            ' The final True makes this two-column unique constraint the table's primary key.
            ' Rows.Find and FindByP_OPT_OptionIDP_OPT_ProductID rely on that key, and it rejects a
            ' second row with the same option and product pair.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnP_OPT_OptionID, Me.columnP_OPT_ProductID}, true))
            ' The key columns and Selected reject nulls. The other three columns accept DBNull
            ' when a row leaves them unset.
            Me.columnP_OPT_OptionID.AllowDBNull = false
            Me.columnP_OPT_ProductID.AllowDBNull = false
            Me.columnP_OPT_Selected.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblNorleviaProductOptionLinkRow() As tblNorleviaProductOptionLinkRow
            ' Returns a detached row. Its values can be filled in first, and it joins the table
            ' only when it is passed to AddtblNorleviaProductOptionLinkRow.
            Return CType(Me.NewRow,tblNorleviaProductOptionLinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base table whenever it needs a new row, so every row in this table is
            ' of the typed row class. The casts elsewhere in the class depend on this.
            Return New tblNorleviaProductOptionLinkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNorleviaProductOptionLinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so handlers on the plain DataTable events fire before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, so no typed event
            ' argument is built otherwise.
            If (Not (Me.tblNorleviaProductOptionLinkRowChangedEvent) Is Nothing) Then
                ' Wraps the base event's row, cast to the typed row class, together with the same
                ' DataRowAction.
                RaiseEvent tblNorleviaProductOptionLinkRowChanged(Me, New tblNorleviaProductOptionLinkRowChangeEvent(CType(e.Row,tblNorleviaProductOptionLinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNorleviaProductOptionLinkRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaProductOptionLinkRowChanging(Me, New tblNorleviaProductOptionLinkRowChangeEvent(CType(e.Row,tblNorleviaProductOptionLinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs after the row is marked deleted, so handlers of the typed Deleted event get a
            ' row whose current values can no longer be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNorleviaProductOptionLinkRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNorleviaProductOptionLinkRowDeleted(Me, New tblNorleviaProductOptionLinkRowChangeEvent(CType(e.Row,tblNorleviaProductOptionLinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNorleviaProductOptionLinkRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNorleviaProductOptionLinkRowDeleting(Me, New tblNorleviaProductOptionLinkRowChangeEvent(CType(e.Row,tblNorleviaProductOptionLinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblNorleviaProductOptionLinkRow(ByVal row As tblNorleviaProductOptionLinkRow)
            ' Rows.Remove deletes the row from the collection outright. It does not mark the row
            ' for a later database delete the way DataRow.Delete does.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table as a complex type whose content is any element from the XML
            ' Schema namespace, followed by a diffgram. The attributes carry the dataset namespace
            ' and the table type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This throwaway dataset instance is used only to read the namespace and the schema of
            ' the dataset.
            Dim ds As dsAdapters20 = New dsAdapters20()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard may appear zero or more times, because Decimal.MaxValue means
            ' unbounded. The diffgram wildcard below must appear at least once.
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
            attribute2.FixedValue = "tblNorleviaProductOptionLinkDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on, the code makes sure the caller's schema set holds the dataset schema.
            ' It returns early if an equal copy seems to be there already, and otherwise adds the
            ' schema at the end.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Both schemas are written as bytes so they can be compared by their
                    ' serialized form rather than by object identity.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the bytes of the schema examined in the previous pass, so the
                        ' length and the bytes below describe only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas with the same serialized length are compared byte by byte.
                        ' Any other schema is skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte pair per pass and stops at the end of s1 or at the
                            ' first unequal pair. For two equal 3-byte streams, all three pairs
                            ' match and s1 ends at position 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' With position 3 equal to length 3 in that example, the method
                            ' returns the type without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early,
                    ' finishes the loop, or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the schema set has no schemas for this namespace, or none passed the
            ' comparison. The dataset schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblNorleviaPromotionPartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNorleviaPromotionPartsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Wraps InitClass between BeginInit and EndInit, so the columns and constraints are
            ' set up as one batch and initialization is finished when EndInit runs.
            MyBase.New
            Me.TableName = "tblNorleviaPromotionParts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies naming, locale and capacity settings from an existing table but creates no
            ' columns. The source table must belong to a DataSet, because each check below reads
            ' table.DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' These values are copied only when the source table overrides its DataSet's setting.
            ' Otherwise this table keeps the value it would take from a dataset.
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
            ' The base constructor restores the table from the serialized data. InitVars then
            ' binds the column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP_IDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field filled by this table's column setup. It is Nothing if that
                ' setup has not run for this instance.
                Return Me.columnPP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP_PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_PartNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP_ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_ItemType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP_ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_ItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The number of rows in the collection, counting rows marked deleted but not yet
                ' removed. Browsable(False) hides it from the designer's property grid.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNorleviaPromotionPartsRow
            Get
                ' The cast succeeds because the table creates rows of the typed row class. An
                ' index outside 0 to Count minus 1 throws from the Rows collection.
                Return CType(Me.Rows(index),tblNorleviaPromotionPartsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanging event for promotion part rows. Handlers
        ''' receive the typed row instead of a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPromotionPartsRowChanging As tblNorleviaPromotionPartsRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanged event for promotion part rows. Handlers receive
        ''' the row after the change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblNorleviaPromotionPartsRowChanged As tblNorleviaPromotionPartsRowChangeEventHandler
        
    End Class
    
End Class
