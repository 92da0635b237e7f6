' STAND-IN, NOT SQL SERVER. A small stand-in for Microsoft SQL Server, only for running and
' testing NorlaZo on a machine where no SQL Server can be had. It listens on 127.0.0.1, speaks
' enough of TDS 7.4 for System.Data.SqlClient (pre-login without encryption, login7, SQL batch,
' RPC, transaction manager requests, attention, reset-connection) and hands the SQL work to
' SQLite through Mono.Data.Sqlite, one SQLite file per database name (TSql.vb translates the
' T-SQL). NorleviaDb.vb makes stand-in Norlevia databases (/makedb). Not part of NorlaZo.
'
' Usage: mono SqlServerStandIn.exe [PORT] [/data:FOLDER]          serve (PORT 1433 by default)
'        mono SqlServerStandIn.exe /makedb NAME VERSION [/data:FOLDER] [/xsd:FOLDER]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Main reads the arguments and either builds one database per NAME VERSION pair through
''' NorleviaDb.Make and exits, or makes sure a master database exists and then accepts loopback
''' connections forever, running each TdsConnection on its own background thread. A connection reads
''' whole TDS messages one at a time and answers pre-login and login itself. Once a login has set up
''' a Session, it hands batches, RPCs and transaction requests to that Session. The TdsWriter token
''' stream it fills is cut by Send into packets of the size agreed at login. SqlType and the two
''' reader and writer classes move values between their TDS wire form, .NET values and the Long,
''' Double, String or Byte() values SQLite keeps.
''' </summary>
Public Module Program
    Public DataFolder As String

    Public Function Main(args As String()) As Integer
        Dim port As Integer = 1433
        Dim makeDb As New List(Of String)
        Dim xsdFolder As String = Nothing
        DataFolder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        Dim i As Integer = 0
        While i < args.Length
            Dim a As String = args(i)
            Dim n As Integer
            If a.StartsWith("/data:", StringComparison.OrdinalIgnoreCase) Then
                DataFolder = a.Substring(6)
            ElseIf a.StartsWith("/xsd:", StringComparison.OrdinalIgnoreCase) Then
                xsdFolder = a.Substring(5)
            ElseIf a.Equals("/makedb", StringComparison.OrdinalIgnoreCase) AndAlso i + 2 < args.Length Then
                makeDb.Add(args(i + 1)) : makeDb.Add(args(i + 2)) : i += 2
            ElseIf Integer.TryParse(a, n) Then
                port = n
            ElseIf a.StartsWith("/") OrElse a.StartsWith("-") Then
                Console.WriteLine("SqlServerStandIn [PORT] [/data:FOLDER]   or   /makedb NAME VERSION [/data:FOLDER] [/xsd:FOLDER]")
                Return 1
            Else
                DataFolder = a
            End If
            i += 1
        End While
        DataFolder = Path.GetFullPath(DataFolder)
        Directory.CreateDirectory(DataFolder)
        If makeDb.Count > 0 Then
            For j As Integer = 0 To makeDb.Count - 1 Step 2
                If NorleviaDb.Make(makeDb(j), makeDb(j + 1), xsdFolder) <> 0 Then Return 1
            Next
            Return 0
        End If
        Session.EnsureDatabase("master")
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port & "; databases in " & DataFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim conn As New TdsConnection(client)
            Dim t As New Thread(AddressOf conn.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Function
End Module

''' <summary>A SQL Server error, sent to the client as an ERROR token. As in SQL Server, most
''' errors end only their statement and the batch goes on; compile-type errors (syntax, unknown
''' object or column, undeclared variable, conversion) end the batch.</summary>
Public Class SqlError
    Inherits Exception
    Public Number As Integer, Severity As Byte, State As Byte
    Public ReadOnly Property EndsBatch As Boolean
        Get
            Return {102, 105, 156, 137, 134, 141, 207, 208, 213, 245, 313, 911, 2715, 4002, 4121, 8016, 16916, 16917, 50001}.Contains(Number)
        End Get
    End Property
    Public Sub New(number As Integer, message As String, Optional severity As Byte = 16, Optional state As Byte = 1)
        MyBase.New(message)
        Me.Number = number : Me.Severity = severity : Me.State = state
    End Sub
End Class

''' <summary>A SQL Server data type as the stand-in reports it. Every text type goes out as
''' nvarchar and every binary type as varbinary; Length -1 is (max).</summary>
Public Class SqlType
    Public Name As String
    Public Length As Integer
    Public Precision As Byte = 18
    Public Scale As Byte = 0

    Public Sub New(name As String, Optional length As Integer = 0)
        Me.Name = name : Me.Length = length
    End Sub

    Public ReadOnly Property IsText As Boolean
        Get
            Return Name = "nvarchar"
        End Get
    End Property

    ''' <summary>Maps a declared type (T-SQL or SQLite) to a SqlType; Nothing when unknown.</summary>
    Public Shared Function Parse(decl As String) As SqlType
        If String.IsNullOrWhiteSpace(decl) Then Return Nothing
        Dim s As String = decl.Trim().ToLowerInvariant()
        Dim args As String = ""
        Dim p As Integer = s.IndexOf("("c)
        If p >= 0 Then
            args = s.Substring(p + 1).TrimEnd(")"c, " "c)
            s = s.Substring(0, p).Trim()
        End If
        Dim a() As String = args.Split(","c)
        Dim n As Integer = 0
        If a(0).Trim() = "max" Then n = -1 Else Integer.TryParse(a(0).Trim(), n)
        Select Case s
            Case "int", "integer", "int32" : Return New SqlType("int")
            Case "bigint", "long", "int64" : Return New SqlType("bigint")
            Case "smallint", "int16" : Return New SqlType("smallint")
            Case "tinyint", "byte" : Return New SqlType("tinyint")
            Case "bit", "bool", "boolean" : Return New SqlType("bit")
            ' float(n) stays float here for every n, while SQL Server turns float(1) through
            ' float(24) into real.
            Case "float", "double" : Return New SqlType("float")
            Case "real", "single" : Return New SqlType("real")
            Case "money", "smallmoney", "currency" : Return New SqlType("money")
            Case "decimal", "numeric"
                Dim t As New SqlType("decimal")
                If n > 0 Then t.Precision = CByte(Math.Min(n, 38))
                If a.Length > 1 Then t.Scale = CByte(Integer.Parse(a(1).Trim()))
                Return t
            ' date, time, datetime2 and datetimeoffset all become datetime here, with its 1/300
            ' second rounding. SQL Server keeps them as distinct types with their own ranges and
            ' precision.
            Case "datetime", "smalldatetime", "date", "datetime2", "time", "datetimeoffset" : Return New SqlType("datetime")
            Case "uniqueidentifier", "guid" : Return New SqlType("uniqueidentifier")
            Case "nvarchar", "varchar", "nchar", "char", "sysname", "character", "string"
                ' Without a length, nvarchar and varchar get 4000 here, while SQL Server gives
                ' them 1 in a declaration and 30 in CAST or CONVERT.
                If p < 0 Then n = If(s.EndsWith("char") AndAlso Not s.Contains("var"), 1, If(s = "sysname", 128, 4000))
                Return New SqlType("nvarchar", If(n < 0 OrElse n > 4000, -1, n))
            Case "ntext", "text", "xml", "clob" : Return New SqlType("nvarchar", -1)
            Case "varbinary", "binary"
                If p < 0 Then n = 1
                Return New SqlType("varbinary", If(n < 0 OrElse n > 8000, -1, n))
            Case "image", "blob", "timestamp", "rowversion" : Return New SqlType("varbinary", -1)
        End Select
        Return Nothing
    End Function

    ''' <summary>The type of a column SQLite gives no declared type for, from its values.</summary>
    Public Shared Function Infer(values As IEnumerable(Of Object)) As SqlType
        Dim kind As String = Nothing
        Dim maxLen As Integer = 1
        For Each v As Object In values
            If v Is Nothing OrElse v Is DBNull.Value Then Continue For
            Dim k As String
            If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                Dim l As Long = Convert.ToInt64(v)
                k = If(l > Integer.MaxValue OrElse l < Integer.MinValue, "bigint", "int")
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                k = "float"
            ElseIf TypeOf v Is Decimal Then
                k = "money"
            ElseIf TypeOf v Is Boolean Then
                k = "bit"
            ElseIf TypeOf v Is DateTime Then
                k = "datetime"
            ElseIf TypeOf v Is Guid Then
                k = "uniqueidentifier"
            ElseIf TypeOf v Is Byte() Then
                k = "varbinary"
            Else
                k = "nvarchar"
                maxLen = Math.Max(maxLen, v.ToString().Length)
            End If
            If kind Is Nothing OrElse kind = k Then
                kind = k
            ElseIf (kind = "int" AndAlso k = "bigint") OrElse (kind = "bigint" AndAlso k = "int") Then
                kind = "bigint"
            ElseIf (kind = "int" OrElse kind = "bigint" OrElse kind = "float") AndAlso (k = "int" OrElse k = "bigint" OrElse k = "float") Then
                kind = "float"
            Else
                kind = "nvarchar"
            End If
        Next
        If kind Is Nothing Then Return New SqlType("int")
        If kind = "nvarchar" Then Return New SqlType("nvarchar", If(maxLen > 4000, -1, 4000))
        If kind = "varbinary" Then Return New SqlType("varbinary", -1)
        If kind = "money" Then Return New SqlType("decimal") With {.Precision = 38, .Scale = 6}
        Return New SqlType(kind)
    End Function

    ''' <summary>Converts v to the .NET value this type holds (variables, outputs, rows).</summary>
    Public Function Coerce(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        Dim inv = Globalization.CultureInfo.InvariantCulture
        Try
            Select Case Name
                Case "int", "bigint", "smallint", "tinyint"
                    ' A string such as '1.5' is parsed as a number and truncated to 1 here, where
                    ' SQL Server fails with conversion error 245 for an integer target.
                    If TypeOf v Is String Then v = Decimal.Parse(CStr(v).Trim(), Globalization.NumberStyles.Float, inv)
                    If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
                    Dim l As Long = Convert.ToInt64(If(TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal, Math.Truncate(Convert.ToDecimal(v)), v))
                    Dim limit As Long = If(Name = "int", Integer.MaxValue, If(Name = "smallint", Short.MaxValue, If(Name = "tinyint", 255L, Long.MaxValue)))
                    If l > limit OrElse l < If(Name = "tinyint", 0L, -limit - 1) Then Throw New SqlError(8115, "Arithmetic overflow error converting expression to data type " & Name & ".")
                    Return l
                Case "bit"
                    If TypeOf v Is String Then
                        Dim s As String = CStr(v).Trim().ToLowerInvariant()
                        If s = "true" Then Return True
                        If s = "false" Then Return False
                        v = Decimal.Parse(s, inv)
                    End If
                    If TypeOf v Is Boolean Then Return v
                    Return Convert.ToDecimal(v) <> 0
                Case "float"
                    If TypeOf v Is String Then Return Double.Parse(CStr(v), inv)
                    If TypeOf v Is Single Then Return ForSqlite(v)
                    Return Convert.ToDouble(v, inv)
                Case "real"
                    If TypeOf v Is String Then Return Single.Parse(CStr(v), inv)
                    Return Convert.ToSingle(v, inv)
                Case "money", "decimal"
                    If TypeOf v Is String Then Return Decimal.Parse(CStr(v), Globalization.NumberStyles.Float, inv)
                    If TypeOf v Is Double OrElse TypeOf v Is Single Then Return CDec(Convert.ToDouble(v))
                    Return Convert.ToDecimal(v, inv)
                Case "datetime"
                    Return SqlDate(If(TypeOf v Is DateTime, CDate(v), DateTime.Parse(CStr(v), inv)))
                Case "uniqueidentifier"
                    If TypeOf v Is Guid Then Return v
                    If TypeOf v Is Byte() Then Return New Guid(CType(v, Byte()))
                    Return New Guid(CStr(v))
                Case "varbinary"
                    If TypeOf v Is Byte() Then Return v
                    If TypeOf v Is Guid Then Return CType(v, Guid).ToByteArray()
                    Return Encoding.Unicode.GetBytes(CStr(v))
                Case Else
                    Dim s As String
                    If TypeOf v Is DateTime Then
                        s = CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff", inv)
                    ElseIf TypeOf v Is Boolean Then
                        s = If(CBool(v), "1", "0")
                    ElseIf TypeOf v Is Guid Then
                        s = v.ToString().ToUpperInvariant()
                    ElseIf TypeOf v Is Byte() Then
                        s = Encoding.Unicode.GetString(CType(v, Byte()))
                    Else
                        s = Convert.ToString(v, inv)
                    End If
                    If Length > 0 AndAlso s.Length > Length Then s = s.Substring(0, Length)
                    Return s
            End Select
        Catch ex As SqlError
            Throw
        Catch ex As Exception
            Throw New SqlError(245, "Conversion failed when converting the value '" & Convert.ToString(v, inv) & "' to data type " & Name & ".")
        End Try
    End Function

    ''' <summary>A datetime rounded to SQL Server's 1/300 second, as datetime columns hold it.</summary>
    Public Shared Function SqlDate(d As DateTime) As DateTime
        Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3, MidpointRounding.AwayFromZero))
        Return d.Date.AddMilliseconds(Math.Round(ticks * 10 / 3.0, MidpointRounding.AwayFromZero))
    End Function

    ''' <summary>The value as SQLite stores it: Long, Double, String, Byte() or DBNull.</summary>
    Public Shared Function ForSqlite(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v)
        If TypeOf v Is Decimal Then
            Dim d As Decimal = CDec(v)
            If d = Decimal.Truncate(d) AndAlso Math.Abs(d) < 1000000000000000D Then Return CLng(d)
            Return CDbl(d)
        End If
        ' A real goes in as the double nearest its shortest decimal text (1.1f as 1.1), so a
        ' value written from a real parameter and one written as a literal compare equal.
        If TypeOf v Is Single Then Return Double.Parse(CSng(v).ToString("R", Globalization.CultureInfo.InvariantCulture), Globalization.CultureInfo.InvariantCulture)
        If TypeOf v Is DateTime Then Return SqlDate(CDate(v)).ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return v
    End Function
End Class

''' <summary>One result column as COLMETADATA/COLINFO describe it.</summary>
Public Class ColumnInfo
    Public Name As String
    Public Type As SqlType
    Public Nullable As Boolean = True
    Public Identity As Boolean
    Public BaseTable As String      ' Nothing for an expression
    Public BaseColumn As String
    Public IsKey As Boolean
End Class

''' <summary>Reads the little-endian TDS fields of one request.</summary>
Public Class TdsReader
    Public Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), Optional pos As Integer = 0)
        Me.Data = data : Me.Pos = pos
    End Sub

    Public Function [Byte]() As Byte
        Pos += 1
        Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function
    Public Function Int() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function
    Public Function UnicodeString(chars As Integer) As String
        Pos += chars * 2
        Return Encoding.Unicode.GetString(Data, Pos - chars * 2, chars * 2)
    End Function
    Public Function BVarChar() As String
        Return UnicodeString([Byte]())
    End Function

    ''' <summary>Skips ALL_HEADERS at the start of a batch, RPC or transaction request.</summary>
    Public Sub SkipAllHeaders()
        If Data.Length - Pos >= 4 Then
            Dim total As Integer = BitConverter.ToInt32(Data, Pos)
            If total >= 4 AndAlso total <= Data.Length - Pos Then Pos += total
        End If
    End Sub

    Private Function Plp() As Byte()
        Dim total As ULong = BitConverter.ToUInt64(Data, Pos)
        Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim chunk As Integer = Int()
            If chunk = 0 Then Exit Do
            ms.Write(Data, Pos, chunk)
            Pos += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Function DecimalValue(len As Integer, scale As Byte) As Decimal
        Dim sign As Byte = [Byte]()
        Dim mag As Byte() = Bytes(len - 1)
        Dim d As Decimal = 0
        For k As Integer = mag.Length - 1 To 0 Step -1
            d = d * 256D + mag(k)
        Next
        For k As Integer = 1 To scale
            d /= 10D
        Next
        Return If(sign = 0, -d, d)
    End Function

    Private Shared Function TimeOf(b As Byte(), scale As Integer) As TimeSpan
        Dim v As Long = 0
        For k As Integer = b.Length - 1 To 0 Step -1
            v = v * 256 + b(k)
        Next
        For k As Integer = scale To 6
            v *= 10
        Next
        Return TimeSpan.FromTicks(v)
    End Function

    ''' <summary>Reads TYPE_INFO and the value that follows it (an RPC parameter).</summary>
    Public Function TypedValue(ByRef type As SqlType) As Object
        Dim t As Integer = [Byte]()
        Select Case t
            Case &H30 : type = New SqlType("tinyint") : Return CLng([Byte]())
            Case &H34 : type = New SqlType("smallint") : Return CLng(BitConverter.ToInt16(Bytes(2), 0))
            Case &H38 : type = New SqlType("int") : Return CLng(Int())
            Case &H7F : type = New SqlType("bigint") : Return BitConverter.ToInt64(Bytes(8), 0)
            Case &H32 : type = New SqlType("bit") : Return [Byte]() <> 0
            Case &H3B : type = New SqlType("real") : Return BitConverter.ToSingle(Bytes(4), 0)
            Case &H3E : type = New SqlType("float") : Return BitConverter.ToDouble(Bytes(8), 0)
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Dim maxLen As Integer = [Byte]()
                Select Case t
                    Case &H26 : type = New SqlType(If(maxLen = 1, "tinyint", If(maxLen = 2, "smallint", If(maxLen = 4, "int", "bigint"))))
                    Case &H68 : type = New SqlType("bit")
                    Case &H6D : type = New SqlType(If(maxLen = 4, "real", "float"))
                    Case &H6E : type = New SqlType("money")
                    Case &H6F : type = New SqlType("datetime")
                    Case Else : type = New SqlType("uniqueidentifier")
                End Select
                Dim l As Integer = [Byte]()
                If l = 0 Then Return DBNull.Value
                Dim b As Byte() = Bytes(l)
                Select Case t
                    Case &H26
                        Return If(l = 1, CLng(b(0)), If(l = 2, CLng(BitConverter.ToInt16(b, 0)), If(l = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                    Case &H68 : Return b(0) <> 0
                    Case &H6D : Return If(l = 4, CObj(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E
                        If l = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                        Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case &H6F
                        If l = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0, MidpointRounding.AwayFromZero))
                    Case Else : Return New Guid(b)
                End Select
            Case &H6A, &H6C, &H37, &H3F
                [Byte]()
                type = New SqlType("decimal") With {.Precision = [Byte](), .Scale = [Byte]()}
                Dim l As Integer = [Byte]()
                If l = 0 Then Return DBNull.Value
                Return DecimalValue(l, type.Scale)
            Case &H28, &H29, &H2A, &H2B
                Dim scale As Integer = If(t = &H28, 0, [Byte]())
                type = New SqlType("datetime")
                Dim l As Integer = [Byte]()
                If l = 0 Then Return DBNull.Value
                Dim b As Byte() = Bytes(l)
                Dim tl As Integer = If(t = &H28, 0, If(scale <= 2, 3, If(scale <= 4, 4, 5)))
                Dim tod As TimeSpan = If(tl > 0, TimeOf(b.Take(tl).ToArray(), scale), TimeSpan.Zero)
                If t = &H29 Then Return New DateTime(1900, 1, 1).Add(tod)
                Dim days As Integer = b(tl) Or (CInt(b(tl + 1)) << 8) Or (CInt(b(tl + 2)) << 16)
                Return New DateTime(1, 1, 1).AddDays(days).Add(tod)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim maxLen As Integer = U16()
                Dim isText As Boolean = t <> &HA5 AndAlso t <> &HAD
                If isText Then Bytes(5)
                Dim raw As Byte()
                If maxLen = &HFFFF Then
                    raw = Plp()
                Else
                    Dim l As Integer = U16()
                    raw = If(l = &HFFFF, Nothing, Bytes(l))
                End If
                Dim unicode As Boolean = (t = &HE7 OrElse t = &HEF)
                Dim len As Integer = If(maxLen = &HFFFF, -1, If(unicode, maxLen \ 2, maxLen))
                type = New SqlType(If(isText, "nvarchar", "varbinary"), len)
                If raw Is Nothing Then Return DBNull.Value
                If Not isText Then Return raw
                Return If(unicode, Encoding.Unicode.GetString(raw), Encoding.GetEncoding(28591).GetString(raw))
            Case &H63, &H23, &H22, &HF1
                Dim isText As Boolean = t <> &H22
                If t = &HF1 Then
                    If [Byte]() <> 0 Then BVarChar() : BVarChar() : UnicodeString(U16())
                    type = New SqlType("nvarchar", -1)
                    Dim x As Byte() = Plp()
                    Return If(x Is Nothing, CObj(DBNull.Value), Encoding.Unicode.GetString(x))
                End If
                Int()
                If isText Then Bytes(5)
                type = New SqlType(If(isText, "nvarchar", "varbinary"), -1)
                Dim l As Integer = Int()
                If l = -1 Then Return DBNull.Value
                Dim raw As Byte() = Bytes(l)
                If Not isText Then Return raw
                Return If(t = &H63, Encoding.Unicode.GetString(raw), Encoding.GetEncoding(28591).GetString(raw))
        End Select
        Throw New SqlError(8016, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Type 0x" & t.ToString("X2") & " is not supported by the stand-in.")
    End Function
End Class

''' <summary>Builds the token stream of one response.</summary>
Public Class TdsWriter
    Private ReadOnly ms As New MemoryStream()
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function
    Public Sub [Byte](b As Integer)
        ms.WriteByte(CByte(b And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        ms.Write(BitConverter.GetBytes(CUShort(v And &HFFFF)), 0, 2)
    End Sub
    Public Sub Int(v As Integer)
        ms.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub Long64(v As Long)
        ms.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Public Sub Bytes(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub
    Public Sub Unicode(s As String)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub BVarChar(s As String)
        [Byte](s.Length) : Unicode(s)
    End Sub
    Public Sub UsVarChar(s As String)
        U16(s.Length) : Unicode(s)
    End Sub

    ''' <summary>Writes a token whose body is built by fill and prefixed by its USHORT length.</summary>
    Private Sub Sized(token As Integer, fill As Action(Of TdsWriter))
        Dim body As New TdsWriter()
        fill(body)
        Dim b As Byte() = body.ToArray()
        [Byte](token) : U16(b.Length) : Bytes(b)
    End Sub

    Public Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneInXact As Integer = 4, DoneCount As Integer = &H10, DoneAttn As Integer = &H20

    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        [Byte](token) : U16(status) : U16(curCmd) : Long64(count)
    End Sub

    Public Sub [Error](e As SqlError, Optional procName As String = "", Optional line As Integer = 1, Optional token As Integer = &HAA)
        Sized(token, Sub(w)
                         w.Int(e.Number) : w.Byte(e.State) : w.Byte(e.Severity)
                         ' Every error names the fixed server STANDIN, not the instance name SQL
                         ' Server reports.
                         w.UsVarChar(e.Message) : w.BVarChar("STANDIN") : w.BVarChar(procName) : w.Int(line)
                     End Sub)
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Sized(&HE3, Sub(w)
                        w.Byte(type) : w.BVarChar(newValue) : w.BVarChar(oldValue)
                    End Sub)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        Sized(&HE3, Sub(w)
                        w.Byte(type) : w.Byte(newValue.Length) : w.Bytes(newValue) : w.Byte(oldValue.Length) : w.Bytes(oldValue)
                    End Sub)
    End Sub

    Public Sub LoginAck(tdsVersion As Byte())
        Sized(&HAD, Sub(w)
                        w.Byte(1) : w.Bytes(tdsVersion) : w.BVarChar("Microsoft SQL Server") : w.Bytes(New Byte() {11, 0, 8, &H34})
                    End Sub)
    End Sub

    Public Sub TypeInfo(t As SqlType)
        Select Case t.Name
            Case "int" : [Byte](&H26) : [Byte](4)
            Case "bigint" : [Byte](&H26) : [Byte](8)
            Case "smallint" : [Byte](&H26) : [Byte](2)
            Case "tinyint" : [Byte](&H26) : [Byte](1)
            Case "bit" : [Byte](&H68) : [Byte](1)
            Case "float" : [Byte](&H6D) : [Byte](8)
            Case "real" : [Byte](&H6D) : [Byte](4)
            Case "money" : [Byte](&H6E) : [Byte](8)
            Case "decimal" : [Byte](&H6A) : [Byte](17) : [Byte](t.Precision) : [Byte](t.Scale)
            Case "datetime" : [Byte](&H6F) : [Byte](8)
            Case "uniqueidentifier" : [Byte](&H24) : [Byte](16)
            Case "varbinary" : [Byte](&HA5) : U16(If(t.Length < 0, &HFFFF, t.Length))
            Case Else : [Byte](&HE7) : U16(If(t.Length < 0, &HFFFF, t.Length * 2)) : Bytes(Collation)
        End Select
    End Sub

    Private Sub Plp(b As Byte())
        If b Is Nothing Then Long64(-1) : Return
        Long64(b.Length)
        If b.Length > 0 Then Int(b.Length) : Bytes(b)
        Int(0)
    End Sub

    ''' <summary>Writes a value in the format TypeInfo(t) announced (v already coerced).</summary>
    Public Sub Value(t As SqlType, v As Object)
        Dim isNull As Boolean = v Is Nothing OrElse v Is DBNull.Value
        Select Case t.Name
            Case "int", "bigint", "smallint", "tinyint"
                Dim size As Integer = If(t.Name = "int", 4, If(t.Name = "bigint", 8, If(t.Name = "smallint", 2, 1)))
                If isNull Then [Byte](0) : Return
                [Byte](size)
                Dim l As Long = CLng(v)
                For k As Integer = 0 To size - 1
                    [Byte](CInt((l >> (8 * k)) And &HFF))
                Next
            Case "bit"
                If isNull Then [Byte](0) Else [Byte](1) : [Byte](If(CBool(v), 1, 0))
            Case "float"
                If isNull Then [Byte](0) Else [Byte](8) : Bytes(BitConverter.GetBytes(CDbl(v)))
            Case "real"
                If isNull Then [Byte](0) Else [Byte](4) : Bytes(BitConverter.GetBytes(CSng(v)))
            Case "money"
                If isNull Then [Byte](0) : Return
                Dim m As Long = CLng(Math.Round(CDec(v) * 10000D))
                [Byte](8) : Int(CInt(m >> 32)) : Int(CInt(m And &HFFFFFFFFL))
            Case "decimal"
                If isNull Then [Byte](0) : Return
                Dim d As Decimal = Math.Round(CDec(v), t.Scale)
                [Byte](17) : [Byte](If(d < 0, 0, 1))
                d = Math.Abs(d)
                For k As Integer = 1 To t.Scale
                    d *= 10D
                Next
                Dim bits As Integer() = Decimal.GetBits(Decimal.Truncate(d))
                Int(bits(0)) : Int(bits(1)) : Int(bits(2)) : Int(0)
            Case "datetime"
                If isNull Then [Byte](0) : Return
                Dim dt As DateTime = CDate(v)
                Dim days As Integer = CInt((dt.Date - New DateTime(1900, 1, 1)).TotalDays)
                Dim ticks As Long = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3, MidpointRounding.AwayFromZero))
                [Byte](8) : Int(days) : Int(CInt(ticks))
            Case "uniqueidentifier"
                If isNull Then [Byte](0) Else [Byte](16) : Bytes(CType(v, Guid).ToByteArray())
            Case "varbinary"
                Dim b As Byte() = If(isNull, Nothing, CType(v, Byte()))
                If t.Length < 0 Then Plp(b) : Return
                If b Is Nothing Then U16(&HFFFF) Else U16(b.Length) : Bytes(b)
            Case Else
                Dim b As Byte() = If(isNull, Nothing, Encoding.Unicode.GetBytes(CStr(v)))
                If t.Length < 0 Then Plp(b) : Return
                If b Is Nothing Then U16(&HFFFF) Else U16(b.Length) : Bytes(b)
        End Select
    End Sub

    ''' <summary>COLMETADATA, then TABNAME and COLINFO when browse is set, then the rows.</summary>
    Public Sub ResultSet(cols As List(Of ColumnInfo), rows As List(Of Object()), browse As Boolean)
        [Byte](&H81) : U16(cols.Count)
        For Each c As ColumnInfo In cols
            Int(0)
            Dim flags As Integer = If(c.Nullable, 1, 0) Or If(c.Identity, &H10, 0) Or If(c.BaseTable IsNot Nothing AndAlso Not c.Identity, 8, 0)
            [Byte](flags) : [Byte](0)
            TypeInfo(c.Type)
            BVarChar(c.Name)
        Next
        If browse Then
            Dim tables As New List(Of String)
            For Each c As ColumnInfo In cols
                If c.BaseTable IsNot Nothing AndAlso Not tables.Contains(c.BaseTable, StringComparer.OrdinalIgnoreCase) Then tables.Add(c.BaseTable)
            Next
            Sized(&HA4, Sub(w)
                            For Each tn As String In tables
                                w.Byte(1) : w.UsVarChar(tn)
                            Next
                        End Sub)
            Sized(&HA5, Sub(w)
                            For k As Integer = 0 To cols.Count - 1
                                Dim c As ColumnInfo = cols(k)
                                Dim tnum As Integer = If(c.BaseTable Is Nothing, 0, tables.FindIndex(Function(x) String.Equals(x, c.BaseTable, StringComparison.OrdinalIgnoreCase)) + 1)
                                Dim different As Boolean = c.BaseColumn IsNot Nothing AndAlso Not String.Equals(c.BaseColumn, c.Name, StringComparison.OrdinalIgnoreCase)
                                w.Byte(k + 1) : w.Byte(tnum)
                                w.Byte(If(c.BaseTable Is Nothing, 4, 0) Or If(c.IsKey, 8, 0) Or If(different, &H20, 0))
                                If different Then w.BVarChar(c.BaseColumn)
                            Next
                        End Sub)
        End If
        If rows Is Nothing Then Return
        For Each r As Object() In rows
            [Byte](&HD1)
            For k As Integer = 0 To cols.Count - 1
                Value(cols(k).Type, r(k))
            Next
        Next
    End Sub

    Public Sub ReturnStatus(v As Integer)
        [Byte](&H79) : Int(v)
    End Sub

    Public Sub ReturnValue(ordinal As Integer, name As String, t As SqlType, v As Object)
        [Byte](&HAC) : U16(ordinal) : BVarChar(name) : [Byte](1) : Int(0) : U16(0)
        TypeInfo(t) : Value(t, v)
    End Sub
End Class

''' <summary>One client connection: reads TDS messages and answers them.</summary>
Public Class TdsConnection
    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private packetSize As Integer = 4096
    Private session As Session
    Private Shared spidCounter As Integer = 50
    Private ReadOnly spid As Integer = Interlocked.Increment(spidCounter)
    Private Shared ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("STANDIN_TRACE") = "1"

    Public Sub New(client As TcpClient)
        Me.client = client
        client.NoDelay = True
        net = client.GetStream()
    End Sub

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got As Integer = 0
        While got < n
            Dim r As Integer = net.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    ''' <summary>Reads packets up to end-of-message; Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream()
        Dim first As Boolean = True
        Do
            Dim h As Byte() = ReadExact(8)
            If h Is Nothing Then Return Nothing
            Dim len As Integer = (CInt(h(2)) << 8) Or h(3)
            If first Then type = h(0) : status = h(1) : first = False
            Dim body As Byte() = If(len > 8, ReadExact(len - 8), New Byte() {})
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Sub Send(type As Integer, payload As Byte())
        Dim max As Integer = packetSize - 8
        Dim off As Integer = 0
        Dim id As Integer = 1
        Do
            Dim n As Integer = Math.Min(max, payload.Length - off)
            Dim last As Boolean = off + n >= payload.Length
            Dim p(n + 7) As Byte
            p(0) = CByte(type) : p(1) = CByte(If(last, 1, 0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And &HFF)
            p(4) = CByte(spid >> 8) : p(5) = CByte(spid And &HFF)
            p(6) = CByte(id And &HFF) : p(7) = 0
            Array.Copy(payload, off, p, 8, n)
            net.Write(p, 0, p.Length)
            off += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type, status As Integer
                Dim msg As Byte() = ReadMessage(type, status)
                If msg Is Nothing Then
                    If Trace Then Console.WriteLine("[" & spid & "] client closed")
                    Exit Do
                End If
                If Trace Then Console.WriteLine("[" & spid & "] type " & type & " status " & status & " " & If(type = 1, Encoding.Unicode.GetString(msg, 22, Math.Max(0, msg.Length - 22)), msg.Length.ToString()))
                Dim w As New TdsWriter()
                Select Case type
                    Case &H12
                        Send(4, PreLoginResponse())
                        Continue Do
                    Case &H10
                        If Login(msg, w) Then Continue Do
                        Send(4, w.ToArray())
                        Exit Do
                    Case &H6
                        ' Each message is handled in turn, so an attention is read only after the
                        ' whole response to the request before it has been sent. It then gets a
                        ' bare DONE_ATTN and nothing is cancelled, while SQL Server stops the
                        ' request still running.
                        w.Done(&HFD, TdsWriter.DoneAttn, 0, 0)
                    Case Else
                        If session Is Nothing Then Exit Do
                        If (status And &H18) <> 0 Then session.ResetConnection(w, (status And &H10) <> 0)
                        Dim r As New TdsReader(msg)
                        r.SkipAllHeaders()
                        Select Case type
                            Case &H1 : session.Batch(r.UnicodeString((msg.Length - r.Pos) \ 2), w)
                            Case &H3 : session.Rpc(r, w)
                            Case &HE : session.TransactionRequest(r, w)
                            Case Else : w.Error(New SqlError(4002, "The incoming tabular data stream (TDS) protocol stream is incorrect.", 16)) : w.Done(&HFD, TdsWriter.DoneError, 0, 0)
                        End Select
                End Select
                Send(4, w.ToArray())
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException
            If Trace Then Console.WriteLine("[" & spid & "] " & ex.ToString())
        Catch ex As Exception
            Console.Error.WriteLine("stand-in connection error: " & ex.ToString())
        Finally
            If Trace Then Console.WriteLine("[" & spid & "] closing")
            If session IsNot Nothing Then session.Dispose()
            client.Close()
        End Try
    End Sub

    Private Shared Function PreLoginResponse() As Byte()
        Dim w As New TdsWriter()
        ' VERSION (6 bytes), ENCRYPTION = NOT_SUP, INSTOPT, MARS off.
        Dim opts As Integer()() = {New Integer() {0, 6}, New Integer() {1, 1}, New Integer() {2, 1}, New Integer() {4, 1}}
        Dim off As Integer = opts.Length * 5 + 1
        For Each o As Integer() In opts
            w.Byte(o(0)) : w.Byte(off >> 8) : w.Byte(off And &HFF) : w.Byte(0) : w.Byte(o(1))
            off += o(1)
        Next
        w.Byte(&HFF)
        w.Bytes(New Byte() {11, 0, 8, &H34, 0, 0})
        w.Byte(2) : w.Byte(0) : w.Byte(0)
        Return w.ToArray()
    End Function

    Private Function Login(d As Byte(), w As TdsWriter) As Boolean
        Dim field = Function(off As Integer) Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, off), BitConverter.ToUInt16(d, off + 2) * 2)
        Dim requestedSize As Integer = BitConverter.ToInt32(d, 8)
        Dim user As String = field(40)
        Dim db As String = field(68)
        If db = "" Then db = "master"
        ' The password in the login record is never read, so any user name gets in when the
        ' database exists. SQL Server rejects a wrong password with error 18456.
        If Not Session.DatabaseExists(db) Then
            w.Error(New SqlError(4060, "Cannot open database """ & db & """ requested by the login. The login failed.", 11))
            w.Error(New SqlError(18456, "Login failed for user '" & user & "'.", 14))
            w.Done(&HFD, TdsWriter.DoneError, 0, 0)
            Return False
        End If
        session = New Session(db)
        w.EnvChange(1, session.Database, "master")
        w.EnvChangeBytes(7, TdsWriter.Collation, New Byte() {})
        ' The TDS version goes back as the client asked for it, high byte first.
        Dim v As Byte() = BitConverter.GetBytes(BitConverter.ToUInt32(d, 4))
        Array.Reverse(v)
        If v(0) > &H74 OrElse v(0) < &H71 Then v = New Byte() {&H74, 0, 0, 4}
        w.LoginAck(v)
        Dim size As Integer = If(requestedSize >= 512 AndAlso requestedSize <= 32767, requestedSize, 4096)
        w.EnvChange(4, size.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
        Send(4, w.ToArray())
        packetSize = size
        Return True
    End Function
End Class
