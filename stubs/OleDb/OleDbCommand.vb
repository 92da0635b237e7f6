' STAND-IN, NOT JET/ACE OLE DB: command, parameters and data adapter of the OLE DB stand-in (see
' OleDbConnection.vb). A command runs the two statements the code sends to files:
'   SELECT * FROM [table] / SELECT * FROM table     -> the rows of the sheet or text file
'   INSERT INTO [sheet$] (col, ...) VALUES (?, ...) -> appends one row; ? binds by position
' Anything else fails with an OleDbException.
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private Shared ReadOnly SelectAll As New Regex("^\s*SELECT\s+\*\s+FROM\s+(\[(?<t>[^\]]+)\]|(?<t>.+?))\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Private Shared ReadOnly InsertValues As New Regex("^\s*INSERT\s+INTO\s+(\[(?<t>[^\]]+)\]|(?<t>\S+))\s*\((?<c>[^)]*)\)\s*VALUES\s*\((?<v>[^)]*)\)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return _connection
            End Get
            Set(value As Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        ''' <summary>
        ''' The behavior argument is ignored here, so CommandBehavior.CloseConnection does not close
        ''' the connection when the reader is closed, unlike ADO.NET.
        ''' </summary>
        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Dim m As Match = SelectAll.Match(If(CommandText, ""))
            If Not m.Success Then Throw New OleDbException("The stand-in runs only SELECT * FROM a sheet or file: " & CommandText)
            Return New OleDbDataReader(OpenConnection().ReadTable(m.Groups("t").Value.Trim()))
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim m As Match = InsertValues.Match(If(CommandText, ""))
            If Not m.Success Then Throw New OleDbException("The stand-in runs only INSERT INTO a sheet (columns) VALUES (?, ...): " & CommandText)
            Dim columns() As String = m.Groups("c").Value.Split(","c).Select(Function(s) s.Trim().Trim("["c, "]"c)).ToArray()
            Dim markers() As String = m.Groups("v").Value.Split(","c).Select(Function(s) s.Trim()).ToArray()
            If markers.Length <> columns.Length OrElse markers.Any(Function(s) s <> "?") Then Throw New OleDbException("Number of query values and destination fields are not the same, or a value is not a ? marker.")
            If _parameters.Count < markers.Length Then Throw New OleDbException("No value given for one or more required parameters.")
            OpenConnection().InsertRow(m.Groups("t").Value.Trim(), columns, Enumerable.Range(0, markers.Length).Select(Function(i) _parameters(i).Value).ToArray())
            ' This stub always returns 1, while the real command returns the number of rows the
            ' provider reports as affected.
            Return 1
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader()
                Return If(reader.Read(), reader.GetValue(0), Nothing)
            End Using
        End Function

        Private Function OpenConnection() As OleDbConnection
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Return _connection
        End Function

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' This body is empty, so no connection check is made. The real OleDbCommand.Prepare throws
        ''' when the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter()
        End Function

    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        ''' <summary>
        ''' Unlike the real OleDbDataAdapter, this stub has no parameterless constructor and none
        ''' that takes a connection string.
        ''' </summary>
        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

    End Class

    Public NotInheritable Class OleDbParameter
        Inherits Common.DbParameter

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        ''' <summary>
        ''' Here OleDbType and DbType are kept apart. In the real class, setting either one updates
        ''' the other.
        ''' </summary>
        Public Property OleDbType As OleDbType
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        ''' <summary>
        ''' The stub has no AddWithValue, which the real collection offers.
        ''' </summary>
        Public Overloads Function Add(name As String, dataType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter(name, dataType)
            _items.Add(p)
            Return p
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overloads Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As Common.DbParameter
            Return _items(index)
        End Function

        ''' <summary>
        ''' Here an unknown name makes IndexOf give -1, so this and the other by-name members throw
        ''' ArgumentOutOfRangeException. The real collection throws IndexOutOfRangeException.
        ''' </summary>
        Protected Overrides Function GetParameter(parameterName As String) As Common.DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As Common.DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As Common.DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

    End Class

End Namespace
