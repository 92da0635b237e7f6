Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ComponentModel

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class RecordTableAdapter14
    Inherits Component
    
    Private WithEvents _adapter As SqlClient.SqlDataAdapter
    
    Private _connection As SqlClient.SqlConnection
    
    Private _transaction As SqlClient.SqlTransaction
    
    Private _commandCollection() As SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetAdapter() As SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Property Connection() As SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.GetAdapter.InsertCommand) Is Nothing) Then
                Me.GetAdapter.InsertCommand.Connection = value
            End If
            If (Not (Me.GetAdapter.DeleteCommand) Is Nothing) Then
                Me.GetAdapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.GetAdapter.UpdateCommand) Is Nothing) Then
                Me.GetAdapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    Friend Property Transaction() As SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.GetAdapter) Is Nothing)  _
                        AndAlso (Not (Me.GetAdapter.DeleteCommand) Is Nothing)) Then
                Me.GetAdapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.GetAdapter) Is Nothing)  _
                        AndAlso (Not (Me.GetAdapter.InsertCommand) Is Nothing)) Then
                Me.GetAdapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.GetAdapter) Is Nothing)  _
                        AndAlso (Not (Me.GetAdapter.UpdateCommand) Is Nothing)) Then
                Me.GetAdapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    Protected ReadOnly Property CommandCollection() As SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New SqlClient.SqlDataAdapter
        Dim tableMapping As Data.Common.DataTableMapping = New Data.Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "qmv"
        tableMapping.ColumnMappings.Add("pqmvProductID", "pqmvProductID")
        tableMapping.ColumnMappings.Add("pqmvLanguageID", "pqmvLanguageID")
        tableMapping.ColumnMappings.Add("pqmvFromProdID", "pqmvFromProdID")
        tableMapping.ColumnMappings.Add("pqmvToProdID", "pqmvToProdID")
        tableMapping.ColumnMappings.Add("pqmvText", "pqmvText")
        tableMapping.ColumnMappings.Add("pqmvActive", "pqmvActive")
        tableMapping.ColumnMappings.Add("pqmvUseCategories", "pqmvUseCategories")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM tblNorleviaQuantityMixedVolumeDiscount WHERE (pqmvProductID = @Original"& _ 
            "_pqmvProductID) AND (pqmvLanguageID = @Original_pqmvLanguageID) AND (pqmvFromPro"& _ 
            "dID = @Original_pqmvFromProdID1 OR @Original_pqmvFromProdID = 1 AND "& _ 
            "pqmvFromProdID IS NULL) AND (pqmvToProdID = @Original_pqmvToProdID1 OR "& _ 
            "@Original_pqmvToProdID = 1 AND pqmvToProdID IS NULL) AND (pqmvText = "& _ 
            "@Original_pqmvText1 OR @Original_pqmvText = 1 AND pqmvText IS NULL) AND "& _ 
            "(pqmvActive = @Original_pqmvActive1 OR @Original_pqmvActive = 1 AND "& _ 
            "pqmvActive IS NULL) AND (pqmvUseCategories = @Original_pqmvUseCategories1 OR "& _ 
            "@Original_pqmvUseCategories = 1 AND pqmvUseCategories IS NULL)"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvProductID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvLanguageID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvLanguageID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvFromProdID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvFromProdID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvFromProdID1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvFromProdID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvToProdID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvToProdID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvToProdID1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvToProdID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvText", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvText", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvText1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvText", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvActive", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvActive", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvActive1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvUseCategories", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvUseCategories", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvUseCategories1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvUseCategories", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO tblNorleviaQuantityMixedVolumeDiscount(pqmvLanguageID, pqmvFromProdID, "& _ 
            "pqmvToProdID, pqmvText, pqmvActive, pqmvUseCategories) VALUES (@pqmvLanguageID, @"& _ 
            "pqmvFromProdID, @pqmvToProdID, @pqmvText, @pqmvActive, @pqmvUseCategories); SELEC"& _ 
            "T pqmvID, pqmvProductID, pqmvLanguageID, pqmvFromProdID, pqmvToProdID, pqmvText,"& _ 
            " pqmvActive, pqmvUseCategories FROM tblNorleviaQuantityMixedVolumeDiscount WHERE ("& _ 
            "pqmvLanguageID = @pqmvLanguageID) AND (pqmvFromProdID = @pqmvFromProdID OR @pqmvF"& _ 
            "romProdID IS NULL AND pqmvFromProdID IS NULL) AND (pqmvToProdID = @pqmvToProdID O"& _ 
            "R @pqmvToProdID IS NULL AND pqmvToProdID IS NULL) AND (pqmvText = @pqmvText OR @p"& _ 
            "qmvText IS NULL AND pqmvText IS NULL) AND (pqmvActive = @pqmvActive OR @pqmvActiv"& _ 
            "e IS NULL AND pqmvActive IS NULL) AND (pqmvUseCategories = @pqmvUseCategories OR "& _ 
            "@pqmvUseCategories IS NULL AND pqmvUseCategories IS NULL)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvLanguageID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvLanguageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvFromProdID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvFromProdID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvToProdID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvToProdID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvText", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvText", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvUseCategories", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvUseCategories", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE tblNorleviaQuantityMixedVolumeDiscount SET pqmvLanguageID = @pqmvLanguageID"& _ 
            ", pqmvFromProdID = @pqmvFromProdID, pqmvToProdID = @pqmvToProdID, pqmvText = @pq"& _ 
            "mvText, pqmvActive = @pqmvActive, pqmvUseCategories = @pqmvUseCategories WHERE (p"& _ 
            "qmvProductID = @Original_pqmvProductID) AND (pqmvLanguageID = @Original_pqmvLangu"& _ 
            "ageID) AND (pqmvFromProdID = @Original_pqmvFromProdID1 OR @Original_pqmvFromProdID"& _ 
            " = 1 AND pqmvFromProdID IS NULL) AND (pqmvToProdID = @Original_pqmvToProdID1 OR "& _ 
            "@Original_pqmvToProdID = 1 AND pqmvToProdID IS NULL) AND (pqmvText = "& _ 
            "@Original_pqmvText1 OR @Original_pqmvText = 1 AND pqmvText IS NULL) AND "& _ 
            "(pqmvActive = @Original_pqmvActive1 OR @Original_pqmvActive = 1 AND "& _ 
            "pqmvActive IS NULL) AND (pqmvUseCategories = @Original_pqmvUseCategories1 OR "& _ 
            "@Original_pqmvUseCategories = 1 AND pqmvUseCategories IS NULL)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvLanguageID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvLanguageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvFromProdID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvFromProdID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvToProdID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvToProdID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvText", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvText", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@pqmvUseCategories", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvUseCategories", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvProductID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvLanguageID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvLanguageID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvFromProdID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvFromProdID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvFromProdID1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvFromProdID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvToProdID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvToProdID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvToProdID1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvToProdID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvText", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvText", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvText1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvText", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvActive", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvActive", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvActive1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvUseCategories", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvUseCategories", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Original_pqmvUseCategories1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvUseCategories", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Select_pqmvProductID", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "pqmvProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New SqlClient.SqlConnection
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString1
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT pqmvProductID, pqmvLanguageID, pqmvFromProdID, pqmvToProdID, pqmvText, pqmv"& _ 
            "Active, pqmvUseCategories FROM dbo.tblNorleviaQuantityMixedVolumeDiscount"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill17(ByVal table As NorlaZo.dsAdapters.RecordDataTable7) As Integer
        Me.GetAdapter.SelectCommand = Me.CommandCollection(0)
        If (Me.GetClearBeforeFill = true) Then
            table.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter.Fill(table)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Function GetData() As NorlaZo.dsAdapters.RecordDataTable7
        Me.GetAdapter.SelectCommand = Me.CommandCollection(0)
        Dim table As NorlaZo.dsAdapters.RecordDataTable7 = New NorlaZo.dsAdapters.RecordDataTable7
        Me.GetAdapter.Fill(table)
        Return table
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataTable(ByVal table As NorlaZo.dsAdapters.RecordDataTable7) As Integer
        Return Me.GetAdapter.Update(table)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataSet(ByVal data As NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter.Update(data, "qmv")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRow(ByVal row As DataRow) As Integer
        Return Me.GetAdapter.Update(New DataRow() {row})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRows(ByVal rows() As DataRow) As Integer
        Return Me.GetAdapter.Update(rows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function Delete(ByVal Original_pqmvProductID As Short, ByVal Original_pqmvLanguageID As String, ByVal Original_pqmvFromProdID As Global.System.Nullable(Of Integer), ByVal Original_pqmvToProdID As Global.System.Nullable(Of Integer), ByVal Original_pqmvText As String, ByVal Original_pqmvActive As Global.System.Nullable(Of Boolean), ByVal Original_pqmvUseCategories As Global.System.Nullable(Of Boolean)) As Integer
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_pqmvProductID,Short)
        If (Original_pqmvLanguageID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_pqmvLanguageID")
        Else
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(Original_pqmvLanguageID,String)
        End If
        If (Original_pqmvFromProdID.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(Original_pqmvFromProdID.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Original_pqmvToProdID.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(Original_pqmvToProdID.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Original_pqmvText Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(Original_pqmvText,String)
        End If
        If (Original_pqmvActive.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(Original_pqmvActive.Value,Boolean)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original_pqmvUseCategories.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = CType(Original_pqmvUseCategories.Value,Boolean)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        If ((Me.GetAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function Insert(ByVal pqmvLanguageID As String, ByVal pqmvFromProdID As Global.System.Nullable(Of Integer), ByVal pqmvToProdID As Global.System.Nullable(Of Integer), ByVal pqmvText As String, ByVal pqmvActive As Global.System.Nullable(Of Boolean), ByVal pqmvUseCategories As Global.System.Nullable(Of Boolean)) As Integer
        If (pqmvLanguageID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("pqmvLanguageID")
        Else
            Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(pqmvLanguageID,String)
        End If
        If (pqmvFromProdID.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(pqmvFromProdID.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (pqmvToProdID.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(pqmvToProdID.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (pqmvText Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(3).Value = CType(pqmvText,String)
        End If
        If (pqmvActive.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(4).Value = CType(pqmvActive.Value,Boolean)
        Else
            Me.GetAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (pqmvUseCategories.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(5).Value = CType(pqmvUseCategories.Value,Boolean)
        Else
            Me.GetAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.InsertCommand.Connection.State
        If ((Me.GetAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateExtended(ByVal pqmvLanguageID As String, ByVal pqmvFromProdID As Global.System.Nullable(Of Integer), ByVal pqmvToProdID As Global.System.Nullable(Of Integer), ByVal pqmvText As String, ByVal pqmvActive As Global.System.Nullable(Of Boolean), ByVal pqmvUseCategories As Global.System.Nullable(Of Boolean), ByVal Original_pqmvProductID As Short, ByVal Original_pqmvLanguageID As String, ByVal Original_pqmvFromProdID As Global.System.Nullable(Of Integer), ByVal Original_pqmvToProdID As Global.System.Nullable(Of Integer), ByVal Original_pqmvText As String, ByVal Original_pqmvActive As Global.System.Nullable(Of Boolean), ByVal Original_pqmvUseCategories As Global.System.Nullable(Of Boolean), ByVal Select_pqmvProductID As Short) As Integer
        If (pqmvLanguageID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("pqmvLanguageID")
        Else
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(pqmvLanguageID,String)
        End If
        If (pqmvFromProdID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(pqmvFromProdID.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (pqmvToProdID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(pqmvToProdID.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (pqmvText Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(pqmvText,String)
        End If
        If (pqmvActive.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(pqmvActive.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (pqmvUseCategories.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(pqmvUseCategories.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(Original_pqmvProductID,Short)
        If (Original_pqmvLanguageID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_pqmvLanguageID")
        Else
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(Original_pqmvLanguageID,String)
        End If
        If (Original_pqmvFromProdID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(Original_pqmvFromProdID.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original_pqmvToProdID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(Original_pqmvToProdID.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (Original_pqmvText Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(Original_pqmvText,String)
        End If
        If (Original_pqmvActive.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = CType(Original_pqmvActive.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (Original_pqmvUseCategories.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = CType(Original_pqmvUseCategories.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(18).Value = CType(Select_pqmvProductID,Short)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.UpdateCommand.Connection.State
        If ((Me.GetAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function Update28(ByVal pqmvLanguageID As String, ByVal pqmvFromProdID As Global.System.Nullable(Of Integer), ByVal pqmvToProdID As Global.System.Nullable(Of Integer), ByVal pqmvText As String, ByVal pqmvActive As Global.System.Nullable(Of Boolean), ByVal pqmvUseCategories As Global.System.Nullable(Of Boolean), ByVal Original_pqmvProductID As Short, ByVal Original_pqmvLanguageID As String, ByVal Original_pqmvFromProdID As Global.System.Nullable(Of Integer), ByVal Original_pqmvToProdID As Global.System.Nullable(Of Integer), ByVal Original_pqmvText As String, ByVal Original_pqmvActive As Global.System.Nullable(Of Boolean), ByVal Original_pqmvUseCategories As Global.System.Nullable(Of Boolean)) As Integer
        Return Me.UpdateExtended(pqmvLanguageID, pqmvFromProdID, pqmvToProdID, pqmvText, pqmvActive, pqmvUseCategories, Original_pqmvProductID, Original_pqmvLanguageID, Original_pqmvFromProdID, Original_pqmvToProdID, Original_pqmvText, Original_pqmvActive, Original_pqmvUseCategories, Original_pqmvProductID)
    End Function
End Class
