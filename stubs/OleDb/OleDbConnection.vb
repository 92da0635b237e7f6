' STAND-IN, NOT JET/ACE OLE DB: Mono's System.Data.OleDb throws "OleDb is not implemented" and the
' Jet/ACE providers are Windows DLLs. These types are compiled into NorlaZo under the names the code
' uses, so VB binds them over System.Data.dll's. They serve the two kinds of source the code opens:
' - Text (Extended Properties 'text;...'): Data Source is a folder and the table is a file in it
'   (or a whole path). Comma-delimited, double-quoted fields may hold commas, "" and line breaks.
'   CharacterSet=65001 reads UTF-8, another number that code page, none the ANSI page 1252.
' - Excel ('Excel 8.0' / 'Excel 12.0'): Data Source is the .xls/.xlsx file, read and written with
'   NPOI; table "Name$" is the sheet Name. The workbook is loaded on Open; rows INSERTed are saved
'   to the file on Close (and Dispose).
' HDR=Yes (the default) takes the first row as column names; HDR=No names them F1, F2, ...
' Every column comes back as String and an empty cell or field as DBNull: the code's own options
' (IMEX=1, MAXSCANROWS=1, with a first data row of text that the callers skip) make Jet give text
' columns, and the callers convert the values themselves. Empty rows at the end are left out.
' A backslash in a path is taken as the platform's separator. Any other source (Access, SQL
' Server, ...) fails on Open with an OleDbException.
Imports System.IO
Imports System.Text
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Common.DbConnection

        Private _connectionString As String = ""
        Private _state As ConnectionState = ConnectionState.Closed
        Private _isExcel As Boolean
        Private _source As String
        Private _hasHeader As Boolean
        Private _encoding As Encoding
        Private _workbook As IWorkbook
        Private _workbookChanged As Boolean

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _source
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim csb As New Common.DbConnectionStringBuilder With {.ConnectionString = _connectionString}
            Dim strProvider As String = If(csb.ContainsKey("provider"), csb("provider").ToString(), "")
            Dim strProperties() As String = If(csb.ContainsKey("extended properties"), csb("extended properties").ToString(), "").Split(";"c)
            Dim strKind As String = strProperties(0).Trim().ToLowerInvariant()
            If Not (strProvider.StartsWith("Microsoft.Jet.OLEDB", StringComparison.OrdinalIgnoreCase) OrElse strProvider.StartsWith("Microsoft.ACE.OLEDB", StringComparison.OrdinalIgnoreCase)) _
                OrElse Not (strKind = "text" OrElse strKind.StartsWith("excel")) OrElse Not csb.ContainsKey("data source") Then
                Throw New OleDbException("This stand-in for Jet/ACE OLE DB reads only text and Excel files (Extended Properties 'text;...' or 'Excel 8.0/12.0'); it cannot open: " & _connectionString)
            End If
            _isExcel = strKind <> "text"
            _source = csb("data source").ToString().Replace("\"c, Path.DirectorySeparatorChar)
            _hasHeader = True
            _encoding = Encoding.GetEncoding(1252)
            For Each strProperty As String In strProperties
                Dim pair() As String = strProperty.Split("="c)
                If pair.Length <> 2 Then Continue For
                Select Case pair(0).Trim().ToUpperInvariant()
                    Case "HDR" : _hasHeader = pair(1).Trim().ToUpperInvariant() <> "NO"
                    Case "CHARACTERSET" : _encoding = Encoding.GetEncoding(CInt(pair(1).Trim()))
                End Select
            Next
            If _isExcel Then
                If Not File.Exists(_source) Then Throw New OleDbException("Could not find file '" & _source & "'.")
                Try
                    Using fs As New FileStream(_source, FileMode.Open, FileAccess.Read)
                        _workbook = WorkbookFactory.Create(fs)
                    End Using
                Catch ex As Exception When Not TypeOf ex Is IOException
                    Throw New OleDbException("External table is not in the expected format: " & ex.Message)
                End Try
                _workbookChanged = False
            ElseIf Not Directory.Exists(_source) Then
                Throw New OleDbException("'" & _source & "' is not a valid path.")
            End If
            _state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            If _workbook IsNot Nothing AndAlso _workbookChanged Then
                Using fs As New FileStream(_source, FileMode.Create, FileAccess.Write)
                    _workbook.Write(fs)
                End Using
            End If
            _workbook = Nothing
            _state = ConnectionState.Closed
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand(Nothing, Me)
        End Function

        ''' <summary>Tables: each sheet of the workbook as "Name$" (quoted when not a plain word,
        ''' sorted as Jet does). Primary_Keys: none in files.</summary>
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            CheckOpen()
            Dim dt As New DataTable("Tables")
            For Each strColumn As String In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", If(schema = OleDbSchemaGuid.Tables, "TABLE_TYPE", "COLUMN_NAME")}
                dt.Columns.Add(strColumn)
            Next
            If schema = OleDbSchemaGuid.Primary_Keys Then Return dt
            If schema <> OleDbSchemaGuid.Tables Then Throw New ArgumentException("Schema not supported by the stand-in.", "schema")
            Dim names As New List(Of String)
            For i As Integer = 0 To _workbook.NumberOfSheets - 1
                Dim strName As String = _workbook.GetSheetName(i) & "$"
                names.Add(If(Text.RegularExpressions.Regex.IsMatch(strName, "^\w+\$$"), strName, "'" & strName & "'"))
            Next
            names.Sort(StringComparer.OrdinalIgnoreCase)
            For Each strName As String In names
                dt.Rows.Add(Nothing, Nothing, strName, "TABLE")
            Next
            Return dt
        End Function

        Friend Sub CheckOpen()
            If _state <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
        End Sub

        ''' <summary>All rows of a sheet ("Name$") or text file, every column String.</summary>
        Friend Function ReadTable(strTable As String) As DataTable
            CheckOpen()
            Dim rows As List(Of String()) = If(_isExcel, ReadSheet(FindSheet(strTable)), ReadText(strTable))
            ' Empty rows at the end are left out.
            While rows.Count > 0 AndAlso rows(rows.Count - 1).All(Function(s) s Is Nothing)
                rows.RemoveAt(rows.Count - 1)
            End While
            ' A text file has the columns of its first line; a sheet those of its used range.
            Dim intColumns As Integer = If(rows.Count = 0, 1, If(_isExcel, rows.Max(Function(r) r.Length), rows(0).Length))
            Dim dt As New DataTable(strTable)
            For i As Integer = 0 To intColumns - 1
                Dim strName As String = If(_hasHeader AndAlso rows.Count > 0 AndAlso i < rows(0).Length, rows(0)(i), Nothing)
                If String.IsNullOrWhiteSpace(strName) OrElse dt.Columns.Contains(strName.Trim()) Then strName = "F" & (i + 1)
                dt.Columns.Add(strName.Trim(), GetType(String))
            Next
            For r As Integer = If(_hasHeader, 1, 0) To rows.Count - 1
                Dim values(intColumns - 1) As Object
                For i As Integer = 0 To intColumns - 1
                    values(i) = If(i < rows(r).Length AndAlso rows(r)(i) IsNot Nothing, rows(r)(i), DBNull.Value)
                Next
                dt.Rows.Add(values)
            Next
            Return dt
        End Function

        ''' <summary>Appends a row to a sheet under the header row's columns.</summary>
        Friend Sub InsertRow(strTable As String, columns As String(), values As Object())
            CheckOpen()
            If Not _isExcel Then Throw New OleDbException("The stand-in inserts only into Excel sheets.")
            Dim sheet As ISheet = FindSheet(strTable)
            Dim header As IRow = sheet.GetRow(sheet.FirstRowNum)
            Dim intLast As Integer = sheet.LastRowNum
            While intLast > 0 AndAlso IsBlankRow(sheet.GetRow(intLast))
                intLast -= 1
            End While
            Dim row As IRow = If(sheet.GetRow(intLast + 1), sheet.CreateRow(intLast + 1))
            For i As Integer = 0 To columns.Length - 1
                Dim intCell As Integer = -1
                If header IsNot Nothing Then
                    For Each cell As ICell In header.Cells
                        If String.Equals(CellText(cell), columns(i), StringComparison.OrdinalIgnoreCase) Then intCell = cell.ColumnIndex
                    Next
                End If
                If intCell < 0 Then Throw New OleDbException("The INSERT INTO statement contains the following unknown field name: '" & columns(i) & "'.")
                If values(i) Is Nothing OrElse values(i) Is DBNull.Value Then Continue For
                If TypeOf values(i) Is String OrElse TypeOf values(i) Is Char OrElse TypeOf values(i) Is Boolean OrElse TypeOf values(i) Is Date Then
                    row.CreateCell(intCell).SetCellValue(values(i).ToString())
                Else
                    row.CreateCell(intCell).SetCellValue(Convert.ToDouble(values(i)))
                End If
            Next
            _workbookChanged = True
        End Sub

        Private Function FindSheet(strTable As String) As ISheet
            Dim strName As String = strTable.Trim("'"c)
            If strName.EndsWith("$") Then
                For i As Integer = 0 To _workbook.NumberOfSheets - 1
                    If String.Equals(_workbook.GetSheetName(i), strName.TrimEnd("$"c), StringComparison.OrdinalIgnoreCase) Then Return _workbook.GetSheetAt(i)
                Next
            End If
            Throw New OleDbException("Could not find the object '" & strTable & "'. Make sure the object exists and that you spell its name and the path name correctly.")
        End Function

        Private Shared Function ReadSheet(sheet As ISheet) As List(Of String())
            Dim rows As New List(Of String())
            Dim intFirst As Integer = -1
            Dim intMinCol As Integer = Integer.MaxValue
            For r As Integer = sheet.FirstRowNum To sheet.LastRowNum
                Dim row As IRow = sheet.GetRow(r)
                If intFirst < 0 AndAlso IsBlankRow(row) Then Continue For
                If intFirst < 0 Then intFirst = r
                Dim values As New List(Of String)
                If row IsNot Nothing Then
                    For Each cell As ICell In row.Cells
                        Dim strValue As String = CellText(cell)
                        If strValue Is Nothing Then Continue For
                        intMinCol = Math.Min(intMinCol, cell.ColumnIndex)
                        While values.Count <= cell.ColumnIndex
                            values.Add(Nothing)
                        End While
                        values(cell.ColumnIndex) = strValue
                    Next
                End If
                rows.Add(values.ToArray())
            Next
            ' The range starts at the first used column, as Jet's does.
            If intMinCol = Integer.MaxValue Then Return rows
            Return rows.Select(Function(v) v.Skip(intMinCol).ToArray()).ToList()
        End Function

        Private Shared Function IsBlankRow(row As IRow) As Boolean
            Return row Is Nothing OrElse row.Cells.All(Function(c) CellText(c) Is Nothing)
        End Function

        ''' <summary>A cell as text (numbers in the current culture, as CDbl reads them back),
        ''' or Nothing when empty.</summary>
        Private Shared Function CellText(cell As ICell) As String
            Dim kind As CellType = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
            Dim strValue As String = Nothing
            Select Case kind
                Case CellType.String : strValue = cell.StringCellValue
                Case CellType.Boolean : strValue = cell.BooleanCellValue.ToString()
                Case CellType.Numeric
                    strValue = If(DateUtil.IsCellDateFormatted(cell), cell.DateCellValue.ToString(), cell.NumericCellValue.ToString())
            End Select
            Return If(String.IsNullOrEmpty(strValue), Nothing, strValue)
        End Function

        ''' <summary>The delimited file's records; a field is Nothing when empty.</summary>
        Private Function ReadText(strTable As String) As List(Of String())
            Dim strFile As String = Path.Combine(_source, strTable.Replace("\"c, Path.DirectorySeparatorChar))
            If Not File.Exists(strFile) Then Throw New OleDbException("Could not find file '" & strFile & "'.")
            Dim strText As String
            Using sr As New StreamReader(strFile, _encoding, True)
                strText = sr.ReadToEnd()
            End Using
            Dim rows As New List(Of String())
            Dim fields As New List(Of String)
            Dim field As New StringBuilder
            Dim blnQuoted As Boolean = False
            Dim i As Integer = 0
            While i < strText.Length
                Dim c As Char = strText(i)
                If blnQuoted Then
                    If c = """"c AndAlso i + 1 < strText.Length AndAlso strText(i + 1) = """"c Then
                        field.Append(c)
                        i += 1
                    ElseIf c = """"c Then
                        blnQuoted = False
                    Else
                        field.Append(c)
                    End If
                ElseIf c = """"c Then
                    blnQuoted = True
                ElseIf c = ","c Then
                    fields.Add(If(field.Length = 0, Nothing, field.ToString()))
                    field.Clear()
                ElseIf c = vbCr OrElse c = vbLf Then
                    If c = vbCr AndAlso i + 1 < strText.Length AndAlso strText(i + 1) = vbLf Then i += 1
                    fields.Add(If(field.Length = 0, Nothing, field.ToString()))
                    field.Clear()
                    rows.Add(fields.ToArray())
                    fields.Clear()
                Else
                    field.Append(c)
                End If
                i += 1
            End While
            If field.Length > 0 OrElse fields.Count > 0 Then
                fields.Add(If(field.Length = 0, Nothing, field.ToString()))
                rows.Add(fields.ToArray())
            End If
            Return rows
        End Function

    End Class

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Primary_Keys As New Guid("c8b5224a-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public NotInheritable Class OleDbException
        Inherits Common.DbException

        Friend Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Enum OleDbType
        LongVarWChar = 203
    End Enum

End Namespace
