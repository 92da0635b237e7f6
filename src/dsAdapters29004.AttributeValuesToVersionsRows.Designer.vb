Option Strict Off
Option Explicit On

Partial Public Class dsAdapters29004
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaAttributeValuesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaAttributeValues As tblNorleviaAttributeValuesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATTRIBV_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaAttributeValues.ATTRIBV_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaAttributeValues.ATTRIBV_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATTRIBV_ProductID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAttributeValues.ATTRIBV_ProductIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATTRIBV_ProductID' in table 'tblNorleviaAttributeValues' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAttributeValues.ATTRIBV_ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATTRIBV_AttributeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAttributeValues.ATTRIBV_AttributeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATTRIBV_AttributeID' in table 'tblNorleviaAttributeValues' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAttributeValues.ATTRIBV_AttributeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsATTRIBV_ProductIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAttributeValues.ATTRIBV_ProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetATTRIBV_ProductIDNull()
            Me(Me.tabletblNorleviaAttributeValues.ATTRIBV_ProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsATTRIBV_AttributeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAttributeValues.ATTRIBV_AttributeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetATTRIBV_AttributeIDNull()
            Me(Me.tabletblNorleviaAttributeValues.ATTRIBV_AttributeIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCategoryHierarchyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaCategoryHierarchy As tblNorleviaCategoryHierarchyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCategoryHierarchy = CType(Me.Table,tblNorleviaCategoryHierarchyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH_ParentID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaCategoryHierarchy.CH_ParentIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaCategoryHierarchy.CH_ParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH_ChildID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaCategoryHierarchy.CH_ChildIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaCategoryHierarchy.CH_ChildIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH_OrderNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCategoryHierarchy.CH_OrderNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH_OrderNo' in table 'tblNorleviaCategoryHierarchy' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCategoryHierarchy.CH_OrderNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblNorleviaCategoriesRowByFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories() As tblNorleviaCategoriesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNorleviaCategoryHierarchy_tblNorleviaCategories")),tblNorleviaCategoriesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNorleviaCategoryHierarchy_tblNorleviaCategories"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblNorleviaCategoriesRowByFK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1() As tblNorleviaCategoriesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1")),tblNorleviaCategoriesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNorleviaCategoryHierarchy_tblNorleviaCategories1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCH_OrderNoNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaCategoryHierarchy.CH_OrderNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCH_OrderNoNull()
            Me(Me.tabletblNorleviaCategoryHierarchy.CH_OrderNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaProductCategoryLinkRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaProductCategoryLink As tblNorleviaProductCategoryLinkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaProductCategoryLink = CType(Me.Table,tblNorleviaProductCategoryLinkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCAT_ProductID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaProductCategoryLink.PCAT_ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaProductCategoryLink.PCAT_ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCAT_CategoryID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaProductCategoryLink.PCAT_CategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaProductCategoryLink.PCAT_CategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCAT_OrderNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProductCategoryLink.PCAT_OrderNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCAT_OrderNo' in table 'tblNorleviaProductCategoryLink' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProductCategoryLink.PCAT_OrderNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblNorleviaCategoriesRow() As tblNorleviaCategoriesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNorleviaProductCategoryLink_tblNorleviaCategories")),tblNorleviaCategoriesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNorleviaProductCategoryLink_tblNorleviaCategories"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCAT_OrderNoNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProductCategoryLink.PCAT_OrderNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCAT_OrderNoNull()
            Me(Me.tabletblNorleviaProductCategoryLink.PCAT_OrderNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaCustomerGroupPricesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaCustomerGroupPrices As tblNorleviaCustomerGroupPricesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaCustomerGroupPrices = CType(Me.Table,tblNorleviaCustomerGroupPricesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGP_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGP_CustomerGroupID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_CustomerGroupIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGP_CustomerGroupID' in table 'tblNorleviaCustomerGroupPrice"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_CustomerGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGP_VersionID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_VersionIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGP_VersionID' in table 'tblNorleviaCustomerGroupPrices' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_VersionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGP_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGP_Price' in table 'tblNorleviaCustomerGroupPrices' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblNorleviaVersionsRow() As tblNorleviaVersionsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblNorleviaCustomerGroupPrices_tblNorleviaVersions")),tblNorleviaVersionsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblNorleviaCustomerGroupPrices_tblNorleviaVersions"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCGP_CustomerGroupIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaCustomerGroupPrices.CGP_CustomerGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCGP_CustomerGroupIDNull()
            Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_CustomerGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCGP_VersionIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaCustomerGroupPrices.CGP_VersionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCGP_VersionIDNull()
            Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_VersionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCGP_PriceNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaCustomerGroupPrices.CGP_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCGP_PriceNull()
            Me(Me.tabletblNorleviaCustomerGroupPrices.CGP_PriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaVersionsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaVersions As tblNorleviaVersionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaVersions = CType(Me.Table,tblNorleviaVersionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_ID() As Long
            Get
                Return CType(Me(Me.tabletblNorleviaVersions.V_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CodeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaVersions.V_CodeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CodeNumber' in table 'tblNorleviaVersions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_CodeNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_ProductID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaVersions.V_ProductIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_ProductID' in table 'tblNorleviaVersions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaVersions.V_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_Price' in table 'tblNorleviaVersions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_Tax() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaVersions.V_TaxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_Tax' in table 'tblNorleviaVersions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_Weight() As Single
            Get
                Return CType(Me(Me.tabletblNorleviaVersions.V_WeightColumn),Single)
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_DeliveryTime() As Byte
            Get
                Return CType(Me(Me.tabletblNorleviaVersions.V_DeliveryTimeColumn),Byte)
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_DeliveryTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_Quantity() As Single
            Get
                Return CType(Me(Me.tabletblNorleviaVersions.V_QuantityColumn),Single)
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_QuantityWarnLevel() As Single
            Get
                Return CType(Me(Me.tabletblNorleviaVersions.V_QuantityWarnLevelColumn),Single)
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_QuantityWarnLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_Live() As Boolean
            Get
                Return CType(Me(Me.tabletblNorleviaVersions.V_LiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_DownLoadInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaVersions.V_DownLoadInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_DownLoadInfo' in table 'tblNorleviaVersions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_DownLoadInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_DownloadType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaVersions.V_DownloadTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_DownloadType' in table 'tblNorleviaVersions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_DownloadTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_OrderByValue() As Short
            Get
                Return CType(Me(Me.tabletblNorleviaVersions.V_OrderByValueColumn),Short)
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_OrderByValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_RRP() As Decimal
            Get
                Return CType(Me(Me.tabletblNorleviaVersions.V_RRPColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_RRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaVersions.V_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_Type' in table 'tblNorleviaVersions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CustomerGroupID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaVersions.V_CustomerGroupIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CustomerGroupID' in table 'tblNorleviaVersions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaVersions.V_CustomerGroupIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
