Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class RecordTableAdapter12
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.GetAdapter().InsertCommand) Is Nothing) Then
            Me.GetAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.GetAdapter().DeleteCommand) Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.GetAdapter().UpdateCommand) Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                Me.GetCommands()(i).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As Global.System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().InsertCommand) Is Nothing)) Then
            Me.GetAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetAdapter().UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    Protected Function GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commandCollection
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "ex"
        tableMapping.ColumnMappings.Add("ExchangeRate_eID", "ExchangeRate_eID")
        tableMapping.ColumnMappings.Add("ExchangeRate_CurrencyID", "ExchangeRate_CurrencyID")
        tableMapping.ColumnMappings.Add("ExchangeRate_TaxIncluded", "ExchangeRate_TaxIncluded")
        tableMapping.ColumnMappings.Add("ExchangeRate_Rate", "ExchangeRate_Rate")
        tableMapping.ColumnMappings.Add("ExchangeRate_ShippingRate", "ExchangeRate_ShippingRate")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaExchangeRate] WHERE (([ExchangeRate_eID] = @Original_Excha"& _ 
            "ngeRate_eID))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExchangeRate_eID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_eID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@original_ExchangeRate_CurrencyID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_CurrencyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@original_ExchangeRate_TaxIncluded", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_TaxIncluded", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@original_ExchangeRate_Rate", Global.System.Data.SqlDbType.[Real], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_Rate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExchangeRate_ShippingRate", Global.System.Data.SqlDbType.[Real], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_ShippingRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaExchangeRate] ([ExchangeRate_CurrencyID], [ExchangeRate_Ta"& _ 
            "xIncluded], [ExchangeRate_Rate], [ExchangeRate_ShippingRate]) VALUES (@Exchange"& _ 
            "Rate_CurrencyID, @ExchangeRate_TaxIncluded, @ExchangeRate_Rate, @ExchangeRate_S"& _ 
            "hippingRate)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_CurrencyID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_CurrencyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_TaxIncluded", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_TaxIncluded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_Rate", Global.System.Data.SqlDbType.[Real], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_Rate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_ShippingRate", Global.System.Data.SqlDbType.[Real], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_ShippingRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaExchangeRate] SET [ExchangeRate_CurrencyID] = @ExchangeRate_Cur"& _ 
            "rencyID, [ExchangeRate_TaxIncluded] = @ExchangeRate_TaxIncluded, [ExchangeRate_"& _ 
            "Rate] = @ExchangeRate_Rate, [ExchangeRate_ShippingRate] = @ExchangeRate_Shipping"& _ 
            "Rate WHERE (([ExchangeRate_eID] = @Original_ExchangeRate_eID));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Exchan"& _ 
            "geRate_eID, ExchangeRate_CurrencyID, ExchangeRate_TaxIncluded, ExchangeRat"& _ 
            "e_Rate, ExchangeRate_ShippingRate FROM tblNorleviaExchangeRate WHERE (ExchangeRate_eID = @ExchangeRate_eID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_CurrencyID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_CurrencyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_TaxIncluded", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_TaxIncluded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_Rate", Global.System.Data.SqlDbType.[Real], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_Rate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_ShippingRate", Global.System.Data.SqlDbType.[Real], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_ShippingRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExchangeRate_eID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_eID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@original_ExchangeRate_CurrencyID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_CurrencyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@original_ExchangeRate_TaxIncluded", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_TaxIncluded", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@original_ExchangeRate_Rate", Global.System.Data.SqlDbType.[Real], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_Rate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExchangeRate_ShippingRate", Global.System.Data.SqlDbType.[Real], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_ShippingRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRate_eID", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRate_eID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = "SELECT ExchangeRate_eID, ExchangeRate_CurrencyID, ExchangeRate_TaxIncluded, Exchan"& _ 
            "geRate_Rate, ExchangeRate_ShippingRate FROM dbo.tblNorleviaExchangeRate"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill(ByVal dataTable As Global.NorlaZo.dsAdapters.ex) As Integer
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter().Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetTable() As Global.NorlaZo.dsAdapters.ex
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.ex = New Global.NorlaZo.dsAdapters.ex()
        Me.GetAdapter().Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ex) As Integer
        Return Me.GetAdapter().Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter().Update(dataSet, "ex")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function DeleteRecord(ByVal Original_ExchangeRate_eID As Byte, ByVal original_ExchangeRate_CurrencyID As Byte, ByVal original_ExchangeRate_TaxIncluded As Byte, ByVal original_ExchangeRate_Rate As Single, ByVal Original_ExchangeRate_ShippingRate As Single) As Integer
        Me.GetAdapter().DeleteCommand.Parameters(0).Value = CType(Original_ExchangeRate_eID,Byte)
        Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(original_ExchangeRate_CurrencyID,Byte)
        Me.GetAdapter().DeleteCommand.Parameters(2).Value = CType(original_ExchangeRate_TaxIncluded,Byte)
        Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(original_ExchangeRate_Rate,Single)
        Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(Original_ExchangeRate_ShippingRate,Single)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().DeleteCommand.Connection.State
        If ((Me.GetAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function InsertRecord(ByVal ExchangeRate_CurrencyID As Byte, ByVal ExchangeRate_TaxIncluded As Byte, ByVal ExchangeRate_Rate As Single, ByVal ExchangeRate_ShippingRate As Single) As Integer
        Me.GetAdapter().InsertCommand.Parameters(0).Value = CType(ExchangeRate_CurrencyID,Byte)
        Me.GetAdapter().InsertCommand.Parameters(1).Value = CType(ExchangeRate_TaxIncluded,Byte)
        Me.GetAdapter().InsertCommand.Parameters(2).Value = CType(ExchangeRate_Rate,Single)
        Me.GetAdapter().InsertCommand.Parameters(3).Value = CType(ExchangeRate_ShippingRate,Single)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().InsertCommand.Connection.State
        If ((Me.GetAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal ExchangeRate_CurrencyID As Byte, ByVal ExchangeRate_TaxIncluded As Byte, ByVal ExchangeRate_Rate As Single, ByVal ExchangeRate_ShippingRate As Single, ByVal Original_ExchangeRate_eID As Byte, ByVal original_ExchangeRate_CurrencyID As Byte, ByVal original_ExchangeRate_TaxIncluded As Byte, ByVal original_ExchangeRate_Rate As Single, ByVal Original_ExchangeRate_ShippingRate As Single, ByVal ExchangeRate_eID As Byte) As Integer
        Me.GetAdapter().UpdateCommand.Parameters(0).Value = CType(ExchangeRate_CurrencyID,Byte)
        Me.GetAdapter().UpdateCommand.Parameters(1).Value = CType(ExchangeRate_TaxIncluded,Byte)
        Me.GetAdapter().UpdateCommand.Parameters(2).Value = CType(ExchangeRate_Rate,Single)
        Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(ExchangeRate_ShippingRate,Single)
        Me.GetAdapter().UpdateCommand.Parameters(4).Value = CType(Original_ExchangeRate_eID,Byte)
        Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(original_ExchangeRate_CurrencyID,Byte)
        Me.GetAdapter().UpdateCommand.Parameters(6).Value = CType(original_ExchangeRate_TaxIncluded,Byte)
        Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(original_ExchangeRate_Rate,Single)
        Me.GetAdapter().UpdateCommand.Parameters(8).Value = CType(Original_ExchangeRate_ShippingRate,Single)
        Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(ExchangeRate_eID,Byte)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().UpdateCommand.Connection.State
        If ((Me.GetAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecordDefault(ByVal ExchangeRate_CurrencyID As Byte, ByVal ExchangeRate_TaxIncluded As Byte, ByVal ExchangeRate_Rate As Single, ByVal ExchangeRate_ShippingRate As Single, ByVal Original_ExchangeRate_eID As Byte, ByVal original_ExchangeRate_CurrencyID As Byte, ByVal original_ExchangeRate_TaxIncluded As Byte, ByVal original_ExchangeRate_Rate As Single, ByVal Original_ExchangeRate_ShippingRate As Single) As Integer
        Return Me.UpdateRecord(ExchangeRate_CurrencyID, ExchangeRate_TaxIncluded, ExchangeRate_Rate, ExchangeRate_ShippingRate, Original_ExchangeRate_eID, original_ExchangeRate_CurrencyID, original_ExchangeRate_TaxIncluded, original_ExchangeRate_Rate, Original_ExchangeRate_ShippingRate, Original_ExchangeRate_eID)
    End Function
End Class
