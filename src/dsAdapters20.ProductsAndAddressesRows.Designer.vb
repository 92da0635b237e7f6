Option Strict Off
Option Explicit On

Partial Public Class dsAdapters20
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaProductsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_OrderVersionsBy() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_OrderVersionsByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_OrderVersionsBy' in table 'tblNorleviaProducts' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_OrderVersionsByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_VersionsSortDirection() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_VersionsSortDirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_VersionsSortDirection' in table 'tblNorleviaProducts' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_VersionsSortDirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_VersionDisplayType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_VersionDisplayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_VersionDisplayType' in table 'tblNorleviaProducts' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_VersionDisplayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_Reviews() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_ReviewsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Reviews' in table 'tblNorleviaProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_ReviewsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_SupplierID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_SupplierIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SupplierID' in table 'tblNorleviaProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_SupplierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Type' in table 'tblNorleviaProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_CustomerGroupID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_CustomerGroupIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_CustomerGroupID' in table 'tblNorleviaProducts' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_CustomerGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_AverageRating() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_AverageRatingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_AverageRating' in table 'tblNorleviaProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_AverageRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_DateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_DateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_DateCreated' in table 'tblNorleviaProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_LastModified() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaProducts.P_LastModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_LastModified' in table 'tblNorleviaProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaProducts.P_LastModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_FeaturedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_FeaturedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_FeaturedNull()
            Me(Me.tabletblNorleviaProducts.P_FeaturedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_OrderVersionsByNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_OrderVersionsByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_OrderVersionsByNull()
            Me(Me.tabletblNorleviaProducts.P_OrderVersionsByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_VersionsSortDirectionNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_VersionsSortDirectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_VersionsSortDirectionNull()
            Me(Me.tabletblNorleviaProducts.P_VersionsSortDirectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_VersionDisplayTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_VersionDisplayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_VersionDisplayTypeNull()
            Me(Me.tabletblNorleviaProducts.P_VersionDisplayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_ReviewsNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_ReviewsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_ReviewsNull()
            Me(Me.tabletblNorleviaProducts.P_ReviewsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_SupplierIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_SupplierIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_SupplierIDNull()
            Me(Me.tabletblNorleviaProducts.P_SupplierIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_TypeNull()
            Me(Me.tabletblNorleviaProducts.P_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_CustomerGroupIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_CustomerGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_CustomerGroupIDNull()
            Me(Me.tabletblNorleviaProducts.P_CustomerGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_AverageRatingNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_AverageRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_AverageRatingNull()
            Me(Me.tabletblNorleviaProducts.P_AverageRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_DateCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_DateCreatedNull()
            Me(Me.tabletblNorleviaProducts.P_DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_LastModifiedNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaProducts.P_LastModifiedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_LastModifiedNull()
            Me(Me.tabletblNorleviaProducts.P_LastModifiedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaAddressesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNorleviaAddresses As tblNorleviaAddressesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNorleviaAddresses = CType(Me.Table,tblNorleviaAddressesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaAddresses.ADR_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_UserID' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_Label() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_Label' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_Name' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_Company() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_Company' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_StreetAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_StreetAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_StreetAddress' in table 'tblNorleviaAddresses' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_StreetAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TownCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_TownCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TownCity' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_TownCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_County() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_CountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_County' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_CountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_PostCode' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_Country() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_CountryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_Country' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_Telephone' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_TelephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaAddresses.ADR_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_Type' in table 'tblNorleviaAddresses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaAddresses.ADR_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAddresses.ADR_UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_UserIDNull()
            Me(Me.tabletblNorleviaAddresses.ADR_UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_LabelNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAddresses.ADR_LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_LabelNull()
            Me(Me.tabletblNorleviaAddresses.ADR_LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAddresses.ADR_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_NameNull()
            Me(Me.tabletblNorleviaAddresses.ADR_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_CompanyNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAddresses.ADR_CompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_CompanyNull()
            Me(Me.tabletblNorleviaAddresses.ADR_CompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_StreetAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAddresses.ADR_StreetAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_StreetAddressNull()
            Me(Me.tabletblNorleviaAddresses.ADR_StreetAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_TownCityNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaAddresses.ADR_TownCityColumn)
        End Function
        
    End Class
    
End Class
