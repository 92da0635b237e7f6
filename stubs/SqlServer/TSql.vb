' STAND-IN, NOT SQL SERVER: the T-SQL side of the SQL Server stand-in (see TdsServer.vb). It splits
' T-SQL batches into statements, runs the control statements itself (DECLARE, SET, IF/ELSE,
' WHILE, BEGIN/END, EXEC, RETURN, cursors, transactions, USE, CREATE PROCEDURE/FUNCTION/VIEW,
' CREATE/DROP DATABASE) and translates the rest for SQLite (dbo. prefixes, TOP, N'', ISNULL,
' GETDATE, SCOPE_IDENTITY, identity columns, IDENTITY_INSERT, scalar functions inlined).
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Public Enum TokKind
    Word
    Quoted
    Str
    Num
    Var
    Op
End Enum

Public Class Token
    Public Kind As TokKind
    Public Text As String
    Public Pos As Integer

    Public Function [Is](word As String) As Boolean
        Return Kind = TokKind.Word AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function
    Public Function IsOp(s As String) As Boolean
        Return Kind = TokKind.Op AndAlso Text = s
    End Function
    Public ReadOnly Property Upper As String
        Get
            Return If(Kind = TokKind.Word, Text.ToUpperInvariant(), "")
        End Get
    End Property
    ''' <summary>A name (word or [quoted]).</summary>
    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TokKind.Word OrElse Kind = TokKind.Quoted
        End Get
    End Property
    ''' <summary>The token as SQLite text.</summary>
    Public Function Sql() As String
        Select Case Kind
            Case TokKind.Quoted : Return "[" & Text & "]"
            Case TokKind.Str : Return "'" & Text.Replace("'", "''") & "'"
            Case TokKind.Num
                If Text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
                    Dim h As String = Text.Substring(2)
                    Return "X'" & If(h.Length Mod 2 = 1, "0" & h, h) & "'"
                End If
                Return Text
            Case Else : Return Text
        End Select
    End Function

    Public Shared Function Tokenize(s As String) As List(Of Token)
        Dim list As New List(Of Token)
        Dim i As Integer = 0
        Dim n As Integer = s.Length
        While i < n
            Dim c As Char = s(i)
            Dim start As Integer = i
            If Char.IsWhiteSpace(c) Then
                i += 1 : Continue While
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                While i < n AndAlso s(i) <> vbLf : i += 1 : End While
                Continue While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                Dim e As Integer = s.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
                Continue While
            End If
            Dim t As New Token With {.Pos = start}
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                i += 1
                Dim sb As New StringBuilder()
                Do
                    If i >= n Then Throw New SqlError(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If s(i) = "'"c Then
                        If i + 1 < n AndAlso s(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue Do
                        i += 1 : Exit Do
                    End If
                    sb.Append(s(i)) : i += 1
                Loop
                t.Kind = TokKind.Str : t.Text = sb.ToString()
            ElseIf c = "["c OrElse c = """"c Then
                Dim close As Char = If(c = "["c, "]"c, """"c)
                i += 1
                Dim sb As New StringBuilder()
                Do
                    If i >= n Then Throw New SqlError(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If s(i) = close Then
                        If i + 1 < n AndAlso s(i + 1) = close Then sb.Append(close) : i += 2 : Continue Do
                        i += 1 : Exit Do
                    End If
                    sb.Append(s(i)) : i += 1
                Loop
                t.Kind = TokKind.Quoted : t.Text = sb.ToString()
            ElseIf c = "@"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_@#$".IndexOf(s(i)) >= 0) : i += 1 : End While
                t.Kind = TokKind.Var : t.Text = s.Substring(start, i - start)
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                If c = "0"c AndAlso i + 1 < n AndAlso (s(i + 1) = "x"c OrElse s(i + 1) = "X"c) Then
                    i += 2
                    While i < n AndAlso Uri.IsHexDigit(s(i)) : i += 1 : End While
                Else
                    While i < n AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c) : i += 1 : End While
                    If i < n AndAlso (s(i) = "e"c OrElse s(i) = "E"c) Then
                        i += 1
                        If i < n AndAlso (s(i) = "+"c OrElse s(i) = "-"c) Then i += 1
                        While i < n AndAlso Char.IsDigit(s(i)) : i += 1 : End While
                    End If
                End If
                t.Kind = TokKind.Num : t.Text = s.Substring(start, i - start)
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_#$".IndexOf(s(i)) >= 0) : i += 1 : End While
                t.Kind = TokKind.Word : t.Text = s.Substring(start, i - start)
            Else
                Dim two As String = If(i + 1 < n, s.Substring(i, 2), "")
                If {"<=", ">=", "<>", "!=", "!<", "!>", "||", "+=", "-=", "*=", "/="}.Contains(two) Then
                    i += 2 : t.Text = two
                Else
                    i += 1 : t.Text = c.ToString()
                End If
                t.Kind = TokKind.Op
            End If
            list.Add(t)
        End While
        Return list
    End Function

    Public Shared Function Syntax(t As Token) As SqlError
        Return New SqlError(102, "Incorrect syntax near '" & If(t Is Nothing, "end of batch", t.Text) & "'.", 15)
    End Function
End Class

''' <summary>One parsed statement. Kind says which fields are used.</summary>
Public Class Stmt
    Public Kind As String
    Public Toks As List(Of Token)
    Public Name As String
    Public Body As List(Of Stmt)
    Public ElseBody As Stmt
    Public Items As List(Of List(Of Token))
    Public Text As String
End Class

''' <summary>Splits a token list into statements.</summary>
Public Class Parser
    Private ReadOnly t As List(Of Token)
    Private ReadOnly src As String
    Private p As Integer

    Private Shared ReadOnly StartWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "DECLARE", "IF", "ELSE", "WHILE", "BEGIN", "END", "EXEC", "EXECUTE",
        "RETURN", "CREATE", "ALTER", "DROP", "PRINT", "TRUNCATE", "OPEN", "FETCH", "CLOSE", "DEALLOCATE", "COMMIT",
        "ROLLBACK", "USE", "RAISERROR", "BREAK", "CONTINUE", "DBCC", "SAVE", "GO", "DISABLE", "ENABLE"}

    Public Sub New(tokens As List(Of Token), source As String)
        t = tokens : src = source
    End Sub

    Private Function Peek(Optional k As Integer = 0) As Token
        Return If(p + k < t.Count, t(p + k), Nothing)
    End Function
    Private Function PeekIs(word As String, Optional k As Integer = 0) As Boolean
        Dim x As Token = Peek(k)
        Return x IsNot Nothing AndAlso x.Is(word)
    End Function

    Public Function ParseAll() As List(Of Stmt)
        Dim list As New List(Of Stmt)
        Dim first As Boolean = True
        While p < t.Count
            Dim s As Stmt = ParseStatement(first)
            If s IsNot Nothing Then list.Add(s) : first = False
        End While
        Return list
    End Function

    ''' <summary>Reads tokens up to the end of the statement (a ';' or a word that starts the next
    ''' statement outside brackets); kind is the statement's first word.</summary>
    Private Function ReadToEnd(kind As String) As List(Of Token)
        Dim res As New List(Of Token)
        Dim depth As Integer = 0, caseDepth As Integer = 0
        Dim sawSet As Boolean = False, sawSelect As Boolean = False, sawValues As Boolean = False
        Dim startP As Integer = p
        While p < t.Count
            Dim tok As Token = t(p)
            If tok.Kind = TokKind.Op Then
                If tok.Text = "(" Then depth += 1
                If tok.Text = ")" Then depth -= 1
                If tok.Text = ";" AndAlso depth <= 0 Then p += 1 : Exit While
            ElseIf tok.Kind = TokKind.Word AndAlso depth = 0 Then
                Dim k As String = tok.Upper
                If k = "CASE" Then
                    caseDepth += 1
                ElseIf caseDepth > 0 AndAlso (k = "END" OrElse k = "ELSE") Then
                    If k = "END" Then caseDepth -= 1
                ElseIf p > startP AndAlso StartWords.Contains(k) AndAlso IsBoundary(k, kind, res, sawSet, sawSelect, sawValues) Then
                    Exit While
                End If
                If k = "SET" Then sawSet = True
                If k = "SELECT" Then sawSelect = True
                If k = "VALUES" Then sawValues = True
            End If
            res.Add(tok) : p += 1
        End While
        Return res
    End Function

    Private Function IsBoundary(k As String, kind As String, res As List(Of Token), sawSet As Boolean, sawSelect As Boolean, sawValues As Boolean) As Boolean
        Dim prev As Token = If(res.Count > 0, res(res.Count - 1), Nothing)
        Dim pw As String = If(prev Is Nothing, "", prev.Upper)
        Select Case k
            Case "SELECT"
                If {"UNION", "ALL", "EXCEPT", "INTERSECT", "FOR", "AS"}.Contains(pw) Then Return False
                If kind = "INSERT" AndAlso Not sawSelect AndAlso Not sawValues Then Return False
            Case "SET"
                If kind = "UPDATE" AndAlso Not sawSet Then Return False
            Case "DELETE", "UPDATE", "INSERT"
                If {"ON", "FOR", "AFTER", "OF", "INSTEAD"}.Contains(pw) OrElse (prev IsNot Nothing AndAlso prev.IsOp(",")) Then Return False
            Case "ALTER"
                If PeekIs("COLUMN", 1) Then Return False
            Case "DISABLE", "ENABLE"
                If kind = "ALTER" Then Return False
            Case "EXEC", "EXECUTE"
                If kind = "INSERT" AndAlso Not sawSelect AndAlso Not sawValues Then Return False
        End Select
        Return True
    End Function

    Private Shared Function SplitCommas(toks As List(Of Token)) As List(Of List(Of Token))
        Dim res As New List(Of List(Of Token))
        Dim cur As New List(Of Token)
        Dim depth As Integer = 0
        For Each x As Token In toks
            If x.IsOp("(") Then depth += 1
            If x.IsOp(")") Then depth -= 1
            If x.IsOp(",") AndAlso depth = 0 Then
                res.Add(cur) : cur = New List(Of Token)
            Else
                cur.Add(x)
            End If
        Next
        If cur.Count > 0 OrElse res.Count > 0 Then res.Add(cur)
        Return res
    End Function
    Public Shared Function SplitList(toks As List(Of Token)) As List(Of List(Of Token))
        Return SplitCommas(toks)
    End Function

    ''' <summary>Reads a possibly dotted name (dbo.x, [dbo].[x]) and returns its last part.</summary>
    Private Function ReadName() As String
        Dim x As Token = Peek()
        If x Is Nothing OrElse Not x.IsName Then Throw Token.Syntax(x)
        p += 1
        Dim name As String = x.Text
        While Peek() IsNot Nothing AndAlso Peek().IsOp(".") AndAlso Peek(1) IsNot Nothing AndAlso Peek(1).IsName
            name = Peek(1).Text : p += 2
        End While
        Return name
    End Function

    Private Function Make(kind As String, Optional toks As List(Of Token) = Nothing, Optional name As String = Nothing) As Stmt
        Return New Stmt With {.Kind = kind, .Toks = toks, .Name = name}
    End Function

    Private Function ParseStatement(first As Boolean) As Stmt
        Dim tok As Token = Peek()
        If tok.IsOp(";") Then p += 1 : Return Nothing
        If tok.Kind <> TokKind.Word Then Throw Token.Syntax(tok)
        Dim kw As String = tok.Upper
        Select Case kw
            Case "BEGIN"
                If PeekIs("TRAN", 1) OrElse PeekIs("TRANSACTION", 1) OrElse PeekIs("DISTRIBUTED", 1) Then
                    p += 1 : ReadToEnd("BEGIN")
                    Return Make("BEGINTRAN")
                End If
                p += 1
                Dim body As New List(Of Stmt)
                While p < t.Count AndAlso Not PeekIs("END")
                    Dim s As Stmt = ParseStatement(False)
                    If s IsNot Nothing Then body.Add(s)
                End While
                If p >= t.Count Then Throw Token.Syntax(Nothing)
                p += 1
                Return New Stmt With {.Kind = "BLOCK", .Body = body}
            Case "IF", "WHILE"
                p += 1
                Dim cond As List(Of Token) = ReadToEnd(kw)
                Dim s As New Stmt With {.Kind = kw, .Toks = cond, .Body = New List(Of Stmt) From {ParseInner()}}
                If kw = "IF" AndAlso PeekIs("ELSE") Then p += 1 : s.ElseBody = ParseInner()
                Return s
            Case "DECLARE"
                p += 1
                If Peek(1) IsNot Nothing AndAlso Peek(1).Is("CURSOR") AndAlso Peek().Kind = TokKind.Word Then
                    Dim name As String = Peek().Text
                    Dim all As List(Of Token) = ReadToEnd("DECLARE")
                    Dim f As Integer = all.FindIndex(Function(x) x.Is("FOR"))
                    Return Make("CURSOR", all.Skip(f + 1).ToList(), name)
                End If
                Return New Stmt With {.Kind = "DECLARE", .Items = SplitCommas(ReadToEnd("DECLARE"))}
            Case "SET"
                p += 1
                If Peek() IsNot Nothing AndAlso Peek().Kind = TokKind.Var Then
                    Dim name As String = Peek().Text
                    Dim op As Token = Peek(1)
                    p += 2
                    Dim expr As List(Of Token) = ReadToEnd("SET")
                    If op Is Nothing OrElse op.Kind <> TokKind.Op OrElse Not op.Text.EndsWith("=") Then Throw Token.Syntax(op)
                    If op.Text.Length = 2 Then
                        expr.Insert(0, New Token With {.Kind = TokKind.Op, .Text = "("})
                        expr.Add(New Token With {.Kind = TokKind.Op, .Text = ")"})
                        expr.Insert(0, New Token With {.Kind = TokKind.Op, .Text = op.Text.Substring(0, 1)})
                        expr.Insert(0, New Token With {.Kind = TokKind.Var, .Text = name})
                    End If
                    Return Make("SETVAR", expr, name)
                End If
                Return Make("SETOPT", ReadToEnd("SET"))
            Case "EXEC", "EXECUTE"
                p += 1
                Return ParseExec()
            Case "RETURN"
                p += 1
                Dim x As Token = Peek()
                If x Is Nothing OrElse x.IsOp(";") OrElse (x.Kind = TokKind.Word AndAlso StartWords.Contains(x.Text)) Then Return Make("RETURN", New List(Of Token))
                Return Make("RETURN", ReadToEnd("RETURN"))
            Case "USE"
                p += 1
                Dim name As String = ReadName()
                ReadToEnd("USE")
                Return Make("USE", Nothing, name)
            Case "CREATE", "ALTER", "DROP"
                Dim what As Token = Peek(1)
                Dim w As String = If(what Is Nothing, "", what.Upper)
                If w = "PROC" OrElse w = "PROCEDURE" OrElse w = "FUNCTION" OrElse w = "VIEW" OrElse w = "TRIGGER" Then
                    If kw = "DROP" Then
                        p += 2
                        Dim names As New List(Of String)
                        If PeekIs("IF") AndAlso PeekIs("EXISTS", 1) Then p += 2
                        Do
                            names.Add(ReadName())
                            If Peek() IsNot Nothing AndAlso Peek().IsOp(",") Then p += 1 Else Exit Do
                        Loop
                        ReadToEnd("DROP")
                        Return New Stmt With {.Kind = "DROPMODULE", .Name = w, .Items = names.Select(Function(x) New List(Of Token) From {New Token With {.Kind = TokKind.Quoted, .Text = x}}).ToList()}
                    End If
                    Dim s As New Stmt With {.Kind = "MODULE", .Name = If(w = "PROC", "PROCEDURE", w), .Toks = t.Skip(p).ToList()}
                    s.Text = src.Substring(tok.Pos)
                    If kw = "ALTER" Then s.Text = "CREATE" & s.Text.Substring(5)
                    p = t.Count
                    Return s
                End If
                If w = "DATABASE" Then
                    p += 2
                    Dim name As String = ReadName()
                    ReadToEnd(kw)
                    Return Make(kw & "DB", Nothing, name)
                End If
                If kw = "ALTER" Then
                    Dim all As List(Of Token) = ReadToEnd("ALTER")
                    ' Any ALTER statement that contains the word TRIGGER, CHECK or NOCHECK is
                    ' dropped whole. This includes ALTER TABLE … ADD CONSTRAINT … CHECK (…), which
                    ' SQL Server would carry out by adding the constraint or switching its
                    ' checking.
                    If all.Any(Function(x) x.Is("TRIGGER") OrElse x.Is("NOCHECK") OrElse x.Is("CHECK")) Then Return Make("NOOP")
                    Return Make("SQL", all)
                End If
                Return Make("SQL", ReadToEnd(kw))
            Case "DISABLE", "ENABLE", "DBCC", "PRINT", "GO", "DEALLOCATE", "CLOSE", "SAVE", "OPEN", "FETCH", "COMMIT", "ROLLBACK", "RAISERROR", "BREAK", "CONTINUE"
                p += 1
                Dim rest As List(Of Token) = ReadToEnd(kw)
                Select Case kw
                    Case "GO" : Throw Token.Syntax(tok)
                    ' PRINT, DBCC, ENABLE/DISABLE TRIGGER and SAVE TRANSACTION are parsed and then
                    ' do nothing here. In SQL Server, PRINT sends its text to the client as an
                    ' informational message, DBCC runs its command, ENABLE/DISABLE switches
                    ' triggers, and SAVE sets a savepoint.
                    Case "DISABLE", "ENABLE", "DBCC", "PRINT", "SAVE" : Return Make("NOOP")
                    Case "OPEN", "CLOSE", "DEALLOCATE"
                        Return Make(kw, rest, rest.Last(Function(x) x.IsName).Text)
                    Case "FETCH"
                        Dim f As Integer = rest.FindIndex(Function(x) x.Is("INTO"))
                        Dim cur As Token = rest.Take(If(f < 0, rest.Count, f)).Last(Function(x) x.IsName)
                        Return Make("FETCH", If(f < 0, New List(Of Token), rest.Skip(f + 1).Where(Function(x) x.Kind = TokKind.Var).ToList()), cur.Text)
                    ' Any name or savepoint after COMMIT or ROLLBACK is dropped. A ROLLBACK
                    ' TRANSACTION that names a savepoint therefore rolls back the whole
                    ' transaction here, while SQL Server would roll back only to that savepoint
                    ' and keep the transaction open.
                    Case "COMMIT", "ROLLBACK" : Return Make(kw)
                    Case Else : Return Make(kw, rest)
                End Select
            Case "SELECT", "INSERT", "UPDATE", "DELETE", "TRUNCATE", "WITH"
                Return Make("SQL", ReadToEnd(kw))
        End Select
        If first Then
            ' A batch that starts with a bare name runs that procedure, as SQL Server does.
            Return ParseExec()
        End If
        Throw Token.Syntax(tok)
    End Function

    Private Function ParseInner() As Stmt
        While Peek() IsNot Nothing AndAlso Peek().IsOp(";")
            p += 1
        End While
        If p >= t.Count Then Throw Token.Syntax(Nothing)
        Return ParseStatement(False)
    End Function

    Private Function ParseExec() As Stmt
        If Peek() IsNot Nothing AndAlso Peek().IsOp("(") Then Return Make("EXECSTR", ReadToEnd("EXEC"))
        Dim retVar As String = Nothing
        If Peek() IsNot Nothing AndAlso Peek().Kind = TokKind.Var AndAlso Peek(1) IsNot Nothing AndAlso Peek(1).IsOp("=") Then
            retVar = Peek().Text : p += 2
        End If
        Dim name As String = ReadName()
        Dim rest As List(Of Token) = ReadToEnd("EXEC")
        Dim s As New Stmt With {.Kind = "EXEC", .Name = name, .Text = retVar, .Items = If(rest.Count = 0, New List(Of List(Of Token)), SplitCommas(rest))}
        Return s
    End Function
End Class

''' <summary>Variables of one batch or procedure call.</summary>
Public Class Scope
    Public ReadOnly Vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly Types As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
    Public ReturnValue As Integer = 0

    Public Sub DeclareVar(name As String, type As SqlType, value As Object)
        If Vars.ContainsKey(name) Then Throw New SqlError(134, "The variable name '" & name & "' has already been declared. Variable names must be unique within a query batch or stored procedure.", 15)
        Types(name) = type
        Vars(name) = If(type Is Nothing, If(value, DBNull.Value), type.Coerce(value))
    End Sub

    Public Sub Assign(name As String, value As Object)
        If Not Vars.ContainsKey(name) Then Throw New SqlError(137, "Must declare the scalar variable """ & name & """.", 15)
        Dim t As SqlType = Types(name)
        Vars(name) = If(t Is Nothing, If(value, DBNull.Value), t.Coerce(value))
    End Sub
End Class

Public Class ProcParam
    Public Name As String
    Public Type As SqlType
    Public DefaultToks As List(Of Token)
    Public IsOutput As Boolean
End Class

Public Class ProcDef
    Public Text As String
    Public Params As New List(Of ProcParam)
    Public Body As List(Of Stmt)
    Public Expr As List(Of Token)
End Class

''' <summary>An argument of a procedure call: value, and the caller's variable for OUTPUT.</summary>
Public Class ProcArg
    Public Name As String
    Public Value As Object
    Public Type As SqlType
    Public IsOutput As Boolean
    Public OutVar As String
End Class

Public Class TableInfo
    Public Columns As New List(Of String)
    Public Decl As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public NotNull As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Keys As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Identity As String
End Class

''' <summary>GETDATE(), GETUTCDATE() and NEWID() for SQLite, at SQL Server's precision.</summary>
<SqliteFunction(Name:="standin_getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class GetDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return SqlType.ForSqlite(DateTime.Now)
    End Function
End Class
<SqliteFunction(Name:="standin_getutcdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class GetUtcDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return SqlType.ForSqlite(DateTime.UtcNow)
    End Function
End Class
<SqliteFunction(Name:="standin_fn", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class UserFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return Session.Current.CallFunction(args)
    End Function
End Class
<SqliteFunction(Name:="standin_objectid", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class ObjectIdFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return Session.Current.ObjectId(Convert.ToString(args(0)))
    End Function
End Class
<SqliteFunction(Name:="standin_newid", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class NewIdFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return SqlType.ForSqlite(Guid.NewGuid())
    End Function
End Class

''' <summary>One client session: its SQLite connection, options, transaction and cursors.</summary>
Public Class Session
    Implements IDisposable

    Private conn As SqliteConnection
    Public Database As String
    Private ReadOnly loginDatabase As String
    Private Out As TdsWriter
    Private inRpc As Boolean
    Private procDepth As Integer
    Private noCount, fmtOnly, browse As Boolean
    Private identityInsert As String
    Private tranCount As Integer
    Private tranId As Long
    Private lastIdentity As Object = DBNull.Value
    Private rowCount As Long
    Private fetchStatus As Long = -1
    Private ReadOnly cursors As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly cursorRows As New Dictionary(Of String, List(Of Object()))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly tables As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly procs As New Dictionary(Of String, ProcDef)(StringComparer.OrdinalIgnoreCase)
    Private functions As Dictionary(Of String, ProcDef)
    Private pendingIdentity As String
    <ThreadStatic> Public Shared Current As Session

    Public Shared Function FileOf(db As String) As String
        Return Path.Combine(Program.DataFolder, db.ToLowerInvariant() & ".db")
    End Function
    Public Shared Function DatabaseExists(db As String) As Boolean
        Return ValidName(db) AndAlso File.Exists(FileOf(db))
    End Function
    Private Shared Function ValidName(db As String) As Boolean
        Return db.Length > 0 AndAlso db.Length <= 128 AndAlso db.All(Function(c) Char.IsLetterOrDigit(c) OrElse "_-. ".IndexOf(c) >= 0)
    End Function
    Public Shared Sub EnsureDatabase(db As String)
        If Not DatabaseExists(db) Then Using s As New Session(db) : End Using
    End Sub

    ''' <summary>Opens the database's SQLite file, making it when it does not exist yet.</summary>
    Public Sub New(db As String)
        If Not ValidName(db) Then Throw New SqlError(911, "Database '" & db & "' does not exist.")
        Database = db : loginDatabase = db
        Current = Me
        Open()
    End Sub

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(GetDateFunction))
        SqliteFunction.RegisterFunction(GetType(GetUtcDateFunction))
        SqliteFunction.RegisterFunction(GetType(NewIdFunction))
        SqliteFunction.RegisterFunction(GetType(UserFunction))
        SqliteFunction.RegisterFunction(GetType(ObjectIdFunction))
    End Sub

    Private Sub Open()
        ' Mono.Data.Sqlite sets the journal mode on every open (Delete unless told), which
        ' would wait on every other open connection; WAL lets readers and one writer share.
        conn = New SqliteConnection("Data Source=" & FileOf(Database) & ";Version=3;Journal Mode=WAL")
        conn.Open()
        RunRaw("PRAGMA busy_timeout=30000")
        tables.Clear() : procs.Clear() : functions = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            If tranCount > 0 Then RunRaw("ROLLBACK")
        Catch
        End Try
        conn.Dispose()
    End Sub

    Private Sub RunRaw(sql As String)
        Using c As New SqliteCommand(sql, conn)
            c.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Query(sql As String, Optional args As Dictionary(Of String, Object) = Nothing) As List(Of Object())
        Dim rows As New List(Of Object())
        Using c As New SqliteCommand(sql, conn)
            If args IsNot Nothing Then
                For Each kv In args
                    c.Parameters.Add(New SqliteParameter(kv.Key, SqlType.ForSqlite(kv.Value)))
                Next
            End If
            Using r As SqliteDataReader = c.ExecuteReader()
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    For k As Integer = 0 To r.FieldCount - 1
                        row(k) = ReadValue(r, k)
                    Next
                    rows.Add(row)
                End While
            End Using
        End Using
        Return rows
    End Function

    Private Shared Function ReadValue(r As SqliteDataReader, k As Integer) As Object
        Try
            Return r.GetValue(k)
        Catch
            Try
                Return r.GetString(k)
            Catch
                Return DBNull.Value
            End Try
        End Try
    End Function

    Private ReadOnly Property DoneToken As Integer
        Get
            Return If(inRpc OrElse procDepth > 0, &HFF, &HFD)
        End Get
    End Property
    Private ReadOnly Property XactFlag As Integer
        Get
            Return If(tranCount > 0, TdsWriter.DoneInXact, 0)
        End Get
    End Property

    '=== requests ============================================================================

    Public Sub Batch(text As String, w As TdsWriter)
        Current = Me : Out = w : inRpc = False : procDepth = 0
        Try
            RunText(text, New Scope())
            w.Done(&HFD, XactFlag, 0, 0)
        Catch ex As Exception
            w.Error(ToSqlError(ex))
            w.Done(&HFD, TdsWriter.DoneError Or XactFlag, 0, 0)
        End Try
    End Sub

    Public Sub Rpc(r As TdsReader, w As TdsWriter)
        Current = Me : Out = w : inRpc = True : procDepth = 0
        Try
            Dim nameLen As Integer = r.U16()
            Dim name As String
            If nameLen = &HFFFF Then
                Dim id As Integer = r.U16()
                ' Only the well-known RPC id of sp_executesql is mapped to a name. Other ids,
                ' which SQL Server uses for procedures such as sp_prepare, sp_execute and the
                ' sp_cursor family, become an sp_idN name that no module has, so the call ends in
                ' error 2812 instead of running.
                name = If(id = 10, "sp_executesql", "sp_id" & id)
            Else
                name = r.UnicodeString(nameLen)
            End If
            r.U16()
            Dim args As New List(Of ProcArg)
            While r.Pos < r.Data.Length
                Dim b As Byte = r.Data(r.Pos)
                If b = &HFF OrElse b = &H80 OrElse b = &HFE Then Exit While
                Dim a As New ProcArg With {.Name = r.BVarChar()}
                Dim flags As Byte = r.Byte()
                a.IsOutput = (flags And 1) <> 0
                a.Value = r.TypedValue(a.Type)
                If (flags And 2) <> 0 Then a.Value = Nothing
                args.Add(a)
            End While
            Dim sc As Scope = Nothing
            Dim status As Integer = CallProc(name, args, sc)
            w.ReturnStatus(status)
            For k As Integer = 0 To args.Count - 1
                If args(k).IsOutput Then w.ReturnValue(k, args(k).Name, args(k).Type, args(k).Type.Coerce(args(k).Value))
            Next
            w.Done(&HFE, XactFlag, 0, 0)
        Catch ex As Exception
            w.Error(ToSqlError(ex))
            w.Done(&HFE, TdsWriter.DoneError Or XactFlag, 0, 0)
        End Try
    End Sub

    Public Sub TransactionRequest(r As TdsReader, w As TdsWriter)
        Out = w : inRpc = False : procDepth = 0
        Try
            Dim kind As Integer = r.U16()
            Select Case kind
                Case 5 : BeginTran()
                Case 7, 8
                    Dim name As String = If(r.Pos < r.Data.Length, r.BVarChar(), "")
                    ' The transaction name in a commit or rollback request is read and then
                    ' ignored. Only the count of open transactions decides what happens.
                    Dim again As Boolean = r.Pos < r.Data.Length AndAlso (r.Byte() And 1) <> 0
                    If kind = 7 Then CommitTran() Else RollbackTran()
                    If again Then BeginTran()
                Case Else
            End Select
            w.Done(&HFD, XactFlag, 0, 0)
        Catch ex As Exception
            w.Error(ToSqlError(ex))
            w.Done(&HFD, TdsWriter.DoneError Or XactFlag, 0, 0)
        End Try
    End Sub

    ''' <summary>The reset-connection flag of a pooled connection: options, transaction,
    ''' cursors and database go back to their login state.</summary>
    Public Sub ResetConnection(w As TdsWriter, keepTransaction As Boolean)
        Out = w
        If tranCount > 0 AndAlso Not keepTransaction Then RollbackTran()
        noCount = False : fmtOnly = False : browse = False : identityInsert = Nothing
        cursors.Clear() : cursorRows.Clear()
        lastIdentity = DBNull.Value : rowCount = 0
        If Not String.Equals(Database, loginDatabase, StringComparison.OrdinalIgnoreCase) AndAlso tranCount = 0 Then UseDatabase(loginDatabase)
    End Sub

    '=== transactions =========================================================================

    Private Function TranBytes() As Byte()
        Return BitConverter.GetBytes(tranId)
    End Function

    Private Sub BeginTran()
        If tranCount = 0 Then
            RunRaw("BEGIN IMMEDIATE")
            tranId += 1
            Out.EnvChangeBytes(8, TranBytes(), New Byte() {})
        End If
        tranCount += 1
    End Sub

    Private Sub CommitTran()
        If tranCount = 0 Then Throw New SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        tranCount -= 1
        If tranCount = 0 Then
            RunRaw("COMMIT")
            Out.EnvChangeBytes(9, New Byte() {}, TranBytes())
        End If
    End Sub

    Private Sub RollbackTran()
        If tranCount = 0 Then Throw New SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        tranCount = 0
        RunRaw("ROLLBACK")
        Out.EnvChangeBytes(10, New Byte() {}, TranBytes())
    End Sub

    '=== running statements ===================================================================

    Private Enum Flow
        Normal
        [Return]
        Break
        [Continue]
    End Enum

    ''' <summary>Runs a script outside any client request (/makedb).</summary>
    Public Sub RunScript(text As String)
        Current = Me : Out = New TdsWriter() : inRpc = False : procDepth = 0
        RunText(text, New Scope())
    End Sub

    Public Sub RunText(text As String, sc As Scope)
        Dim list As List(Of Stmt) = New Parser(Token.Tokenize(text), text).ParseAll()
        ExecList(list, sc)
    End Sub

    Private Function ExecList(list As List(Of Stmt), sc As Scope) As Flow
        For Each s As Stmt In list
            Dim f As Flow
            Try
                f = Exec(s, sc)
            Catch ex As Exception
                Dim e As SqlError = ToSqlError(ex)
                ' Only errors marked EndsBatch stop the batch. Other errors end just their
                ' statement, and the next statement still runs. SQL Server also aborts the batch
                ' for some errors (a conversion error, for example) that are not marked here.
                If e.EndsBatch Then Throw e
                ' The statement ends with its error and the batch goes on, as in SQL Server.
                Out.Error(e)
                Out.Done(DoneToken, TdsWriter.DoneError Or TdsWriter.DoneMore Or XactFlag, 0, 0)
                Continue For
            End Try
            If f <> Flow.Normal Then Return f
        Next
        Return Flow.Normal
    End Function

    Private Function Exec(s As Stmt, sc As Scope) As Flow
        Select Case s.Kind
            Case "SQL" : ExecSql(s.Toks, sc)
            Case "BLOCK" : Return ExecList(s.Body, sc)
            Case "IF"
                If Condition(s.Toks, sc) Then Return Exec(s.Body(0), sc)
                If s.ElseBody IsNot Nothing Then Return Exec(s.ElseBody, sc)
            Case "WHILE"
                Dim guard As Integer = 0
                While Condition(s.Toks, sc)
                    Dim f As Flow = Exec(s.Body(0), sc)
                    If f = Flow.Break Then Exit While
                    If f = Flow.Return Then Return f
                    guard += 1
                    ' After ten million passes the loop throws error 50001. SQL Server puts no cap
                    ' on the number of WHILE iterations.
                    If guard > 10000000 Then Throw New SqlError(50001, "WHILE loop ran too long in the stand-in.")
                End While
            Case "BREAK" : Return Flow.Break
            Case "CONTINUE" : Return Flow.Continue
            Case "DECLARE"
                For Each item As List(Of Token) In s.Items
                    If item.Count = 0 OrElse item(0).Kind <> TokKind.Var Then Throw Token.Syntax(If(item.Count > 0, item(0), Nothing))
                    Dim eq As Integer = item.FindIndex(Function(x) x.IsOp("="))
                    Dim typeToks As List(Of Token) = item.Skip(1).Take(If(eq < 0, item.Count, eq) - 1).Where(Function(x) Not x.Is("AS")).ToList()
                    Dim type As SqlType = SqlType.Parse(String.Join("", typeToks.Select(Function(x) x.Text)))
                    If type Is Nothing Then Throw New SqlError(2715, "Column, parameter, or variable #1: Cannot find data type " & String.Join(" ", typeToks.Select(Function(x) x.Text)) & ".")
                    sc.DeclareVar(item(0).Text, type, If(eq < 0, DBNull.Value, Scalar(item.Skip(eq + 1).ToList(), sc)))
                Next
            Case "CURSOR" : cursors(s.Name) = s.Toks
            Case "OPEN"
                If Not cursors.ContainsKey(s.Name) Then Throw New SqlError(16916, "A cursor with the name '" & s.Name & "' does not exist.")
                Dim cols As List(Of ColumnInfo) = Nothing
                ' The whole result is read when the cursor opens, so later changes to the table
                ' are never seen. In SQL Server, only STATIC or INSENSITIVE cursors behave that
                ' way.
                cursorRows(s.Name) = RunSelect(CType(cursors(s.Name), List(Of Token)), sc, cols)
            Case "FETCH"
                Dim rows As List(Of Object()) = Nothing
                If Not cursorRows.TryGetValue(s.Name, rows) Then Throw New SqlError(16917, "Cursor is not open.")
                If rows.Count = 0 Then
                    fetchStatus = -1
                Else
                    fetchStatus = 0
                    For k As Integer = 0 To s.Toks.Count - 1
                        ' Each FETCH takes the next unread row from the snapshot made at OPEN,
                        ' whatever direction the statement names. SQL Server honours PRIOR, FIRST,
                        ' LAST, ABSOLUTE and RELATIVE on scroll cursors, and only its STATIC or
                        ' INSENSITIVE cursors ignore changes made after OPEN.
                        sc.Assign(s.Toks(k).Text, rows(0)(k))
                    Next
                    rows.RemoveAt(0)
                End If
            Case "CLOSE" : cursorRows.Remove(s.Name)
            Case "DEALLOCATE" : cursors.Remove(s.Name) : cursorRows.Remove(s.Name)
            Case "SETVAR" : sc.Assign(s.Name, Scalar(s.Toks, sc))
            Case "SETOPT" : SetOption(s.Toks)
            Case "EXEC" : ExecCall(s, sc)
            Case "EXECSTR"
                Dim text As Object = Scalar(s.Toks, sc)
                procDepth += 1
                Try
                    RunText(Convert.ToString(text), New Scope())
                Finally
                    procDepth -= 1
                End Try
            Case "RETURN"
                If s.Toks.Count > 0 Then sc.ReturnValue = CInt(New SqlType("int").Coerce(Scalar(s.Toks, sc)))
                Return Flow.Return
            Case "BEGINTRAN" : BeginTran()
            Case "COMMIT" : CommitTran()
            Case "ROLLBACK" : RollbackTran()
            Case "USE" : UseDatabase(s.Name)
            Case "CREATEDB"
                If DatabaseExists(s.Name) Then Throw New SqlError(1801, "Database '" & s.Name & "' already exists. Choose a different database name.")
                EnsureDatabase(s.Name)
            Case "DROPDB"
                If Not DatabaseExists(s.Name) Then Throw New SqlError(3701, "Cannot drop the database '" & s.Name & "', because it does not exist or you do not have permission.")
                If String.Equals(s.Name, Database, StringComparison.OrdinalIgnoreCase) Then Throw New SqlError(3702, "Cannot drop database """ & s.Name & """ because it is currently in use.")
                For Each suffix As String In {"", "-wal", "-shm"}
                    File.Delete(FileOf(s.Name) & suffix)
                Next
            Case "MODULE" : DefineModule(s)
            Case "DROPMODULE"
                For Each item As List(Of Token) In s.Items
                    If s.Name = "VIEW" Then
                        RunRaw("DROP VIEW IF EXISTS [" & item(0).Text & "]")
                    ElseIf s.Name <> "TRIGGER" Then
                        Using c As New SqliteCommand("DELETE FROM standin_modules WHERE name = @n", conn)
                            c.Parameters.Add(New SqliteParameter("@n", item(0).Text))
                            Try
                                c.ExecuteNonQuery()
                            Catch
                            End Try
                        End Using
                    End If
                Next
                procs.Clear() : functions = Nothing : tables.Clear()
            Case "RAISERROR"
                Dim args As List(Of List(Of Token)) = Parser.SplitList(s.Toks.Skip(1).Take(s.Toks.Count - 2).ToList())
                Dim msg As String = Convert.ToString(Scalar(args(0), sc))
                Dim sev As Integer = If(args.Count > 1, CInt(New SqlType("int").Coerce(Scalar(args(1), sc))), 16)
                For k As Integer = 3 To args.Count - 1
                    Dim re As New RegularExpressions.Regex("%[sdi]")
                    msg = re.Replace(msg, Convert.ToString(Scalar(args(k), sc)), 1)
                Next
                ' Severity below 11 sends nothing to the client here, while SQL Server returns
                ' such a RAISERROR as an informational message. Only %s, %d and %i placeholders
                ' are filled, in order. SQL Server also formats %u, %o, %x and width or precision
                ' specifications.
                If sev >= 11 Then Throw New SqlError(50000, msg, CByte(Math.Min(sev, 25)))
            Case "NOOP"
        End Select
        Return Flow.Normal
    End Function

    Private Sub UseDatabase(name As String)
        If Not DatabaseExists(name) Then Throw New SqlError(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        Dim old As String = Database
        If tranCount > 0 Then RollbackTran()
        conn.Dispose()
        Database = name
        Open()
        Out.EnvChange(1, name, old)
    End Sub

    Private Sub SetOption(toks As List(Of Token))
        If toks.Count < 2 Then Throw Token.Syntax(If(toks.Count > 0, toks(0), Nothing))
        Dim name As String = toks(0).Upper
        Dim onOff As Boolean = toks(toks.Count - 1).Is("ON")
        Select Case name
            Case "NOCOUNT" : noCount = onOff
            Case "FMTONLY" : fmtOnly = onOff
            Case "NO_BROWSETABLE" : browse = onOff
            Case "IDENTITY_INSERT"
                Dim table As String = toks(toks.Count - 2).Text
                Dim info As TableInfo = GetTable(table)
                If info Is Nothing Then Throw New SqlError(208, "Invalid object name '" & table & "'.")
                If info.Identity Is Nothing Then Throw New SqlError(8106, "Table '" & table & "' does not have the identity property. Cannot perform SET operation.")
                If onOff Then
                    ' As in SQL Server, only one table per session may have IDENTITY_INSERT ON at
                    ' a time. Setting it OFF for a different table leaves the current one as it
                    ' is.
                    If identityInsert IsNot Nothing AndAlso Not String.Equals(identityInsert, table, StringComparison.OrdinalIgnoreCase) Then Throw New SqlError(8107, "IDENTITY_INSERT is already ON for table '" & identityInsert & "'. Cannot perform SET operation for table '" & table & "'.")
                    identityInsert = table
                ElseIf String.Equals(identityInsert, table, StringComparison.OrdinalIgnoreCase) Then
                    identityInsert = Nothing
                End If
        End Select
    End Sub

    '=== procedures and functions ============================================================

    Private Sub DefineModule(s As Stmt)
        Dim toks As List(Of Token) = s.Toks
        Dim k As Integer = 2
        Dim name As String = toks(k).Text
        While k + 2 < toks.Count AndAlso toks(k + 1).IsOp(".")
            k += 2 : name = toks(k).Text
        End While
        Select Case s.Name
            Case "TRIGGER"
                ' CREATE TRIGGER is accepted and then forgotten, so no trigger ever fires here.
                ' SQL Server would store the trigger and run it on the matching INSERT, UPDATE or
                ' DELETE.
                Return
            Case "VIEW"
                Dim asAt As Integer = toks.FindIndex(Function(x) x.Is("AS"))
                Dim sql As String = Translate(toks.Skip(asAt + 1).ToList(), New Scope(), Nothing)
                RunRaw("DROP VIEW IF EXISTS [" & name & "]")
                RunRaw("CREATE VIEW [" & name & "] AS " & sql)
            Case Else
                Dim def As ProcDef = ParseModule(s.Text, s.Name = "FUNCTION")
                RunRaw("CREATE TABLE IF NOT EXISTS standin_modules (name TEXT PRIMARY KEY COLLATE NOCASE, kind TEXT, definition TEXT)")
                Using c As New SqliteCommand("INSERT OR REPLACE INTO standin_modules (name, kind, definition) VALUES (@n, @k, @d)", conn)
                    c.Parameters.Add(New SqliteParameter("@n", name))
                    c.Parameters.Add(New SqliteParameter("@k", s.Name))
                    c.Parameters.Add(New SqliteParameter("@d", s.Text))
                    c.ExecuteNonQuery()
                End Using
                procs.Clear() : functions = Nothing
        End Select
        tables.Clear()
    End Sub

    ''' <summary>Parses CREATE PROCEDURE/FUNCTION text: its parameters, and the body (procedure)
    ''' or the single RETURN expression (scalar function).</summary>
    Private Shared Function ParseModule(text As String, isFunction As Boolean) As ProcDef
        Dim toks As List(Of Token) = Token.Tokenize(text)
        Dim def As New ProcDef With {.Text = text}
        Dim k As Integer = 3
        While k < toks.Count AndAlso toks(k).IsOp(".")
            k += 2
        End While
        Dim depth As Integer = 0
        Dim asAt As Integer = -1
        For j As Integer = k To toks.Count - 1
            If toks(j).IsOp("(") Then depth += 1
            If toks(j).IsOp(")") Then depth -= 1
            ' For a function, the AS that ends the header is the first one at bracket depth 0
            ' after RETURNS. This keeps "@p AS int" in a parameter list from being taken for the
            ' start of the body.
            If depth = 0 AndAlso toks(j).Is("AS") AndAlso (Not isFunction OrElse toks.Skip(k).Take(j - k).Any(Function(x) x.Is("RETURNS"))) Then asAt = j : Exit For
        Next
        If asAt < 0 Then Throw New SqlError(156, "Incorrect syntax near the keyword 'AS'.", 15)
        Dim head As List(Of Token) = toks.Skip(k).Take(asAt - k).ToList()
        Dim ret As Integer = head.FindIndex(Function(x) x.Is("RETURNS"))
        If ret >= 0 Then head = head.Take(ret).ToList()
        Dim w As Integer = head.FindLastIndex(Function(x) x.Is("WITH"))
        If w >= 0 AndAlso Not isFunction Then head = head.Take(w).ToList()
        If head.Count > 0 AndAlso head(0).IsOp("(") AndAlso head(head.Count - 1).IsOp(")") Then head = head.Skip(1).Take(head.Count - 2).ToList()
        For Each item As List(Of Token) In Parser.SplitList(head)
            If item.Count = 0 Then Continue For
            Dim pp As New ProcParam With {.Name = item(0).Text}
            Dim rest As List(Of Token) = item.Skip(1).Where(Function(x) Not x.Is("AS")).ToList()
            If rest.Count > 0 AndAlso (rest.Last().Is("OUTPUT") OrElse rest.Last().Is("OUT")) Then pp.IsOutput = True : rest.RemoveAt(rest.Count - 1)
            If rest.Count > 0 AndAlso rest.Last().Is("READONLY") Then rest.RemoveAt(rest.Count - 1)
            Dim eq As Integer = rest.FindIndex(Function(x) x.IsOp("="))
            If eq >= 0 Then pp.DefaultToks = rest.Skip(eq + 1).ToList() : rest = rest.Take(eq).ToList()
            pp.Type = SqlType.Parse(String.Join("", rest.Select(Function(x) x.Text)))
            def.Params.Add(pp)
        Next
        Dim body As List(Of Token) = toks.Skip(asAt + 1).ToList()
        If isFunction Then
            If body.Count > 0 AndAlso body(0).Is("BEGIN") AndAlso body(body.Count - 1).Is("END") Then body = body.Skip(1).Take(body.Count - 2).ToList()
            If body.Count > 0 AndAlso body(body.Count - 1).IsOp(";") Then body.RemoveAt(body.Count - 1)
            ' Scalar functions whose body declares variables or runs several statements are
            ' refused with error 50001. SQL Server runs any multi-statement scalar function body.
            If body.Count < 2 OrElse Not body(0).Is("RETURN") Then Throw New SqlError(50001, "The stand-in only holds scalar functions whose body is a single RETURN expression.")
            def.Expr = body.Skip(1).ToList()
        Else
            def.Body = New Parser(body, text).ParseAll()
        End If
        Return def
    End Function

    Private Function GetModule(name As String, kind As String) As ProcDef
        Dim rows As List(Of Object())
        Try
            rows = Query("SELECT definition FROM standin_modules WHERE name = @n AND kind = @k", New Dictionary(Of String, Object) From {{"@n", name}, {"@k", kind}})
        Catch
            Return Nothing
        End Try
        If rows.Count = 0 Then Return Nothing
        Dim text As String = CStr(rows(0)(0))
        Dim def As ProcDef = Nothing
        If procs.TryGetValue(kind & ":" & name, def) AndAlso def.Text = text Then Return def
        def = ParseModule(text, kind = "FUNCTION")
        procs(kind & ":" & name) = def
        Return def
    End Function

    Private Function IsFunction(name As String) As Boolean
        If functions Is Nothing Then
            functions = New Dictionary(Of String, ProcDef)(StringComparer.OrdinalIgnoreCase)
            Try
                For Each r As Object() In Query("SELECT name FROM standin_modules WHERE kind = 'FUNCTION'")
                    functions(CStr(r(0))) = Nothing
                Next
            Catch
            End Try
        End If
        Return functions.ContainsKey(name)
    End Function

    ''' <summary>EXEC inside T-SQL: arguments are evaluated in the caller's scope and OUTPUT
    ''' values go back to the caller's variables.</summary>
    Private Sub ExecCall(s As Stmt, sc As Scope)
        Dim args As New List(Of ProcArg)
        For Each item As List(Of Token) In s.Items
            Dim a As New ProcArg
            Dim toks As List(Of Token) = item
            If toks.Count >= 2 AndAlso toks(0).Kind = TokKind.Var AndAlso toks(1).IsOp("=") Then a.Name = toks(0).Text : toks = toks.Skip(2).ToList()
            If toks.Count > 0 AndAlso (toks.Last().Is("OUTPUT") OrElse toks.Last().Is("OUT")) Then
                a.IsOutput = True : toks = toks.Take(toks.Count - 1).ToList()
                If toks.Count = 1 AndAlso toks(0).Kind = TokKind.Var Then a.OutVar = toks(0).Text
            End If
            ' The DEFAULT keyword becomes Nothing. CallProc then takes the parameter's declared
            ' default, or raises error 201 when the parameter has none, as SQL Server does.
            a.Value = If(toks.Count = 1 AndAlso toks(0).Is("DEFAULT"), Nothing, Scalar(toks, sc))
            If toks.Count = 1 AndAlso toks(0).Kind = TokKind.Var AndAlso sc.Types.ContainsKey(toks(0).Text) Then a.Type = sc.Types(toks(0).Text)
            args.Add(a)
        Next
        Dim inner As Scope = Nothing
        procDepth += 1
        Dim status As Integer
        Try
            status = CallProc(s.Name, args, inner)
        Finally
            procDepth -= 1
        End Try
        For Each a As ProcArg In args
            If a.OutVar IsNot Nothing Then sc.Assign(a.OutVar, a.Value)
        Next
        If s.Text IsNot Nothing Then sc.Assign(s.Text, status)
    End Sub

    ''' <summary>Runs a procedure (or sp_executesql); OUTPUT arguments get their values back in
    ''' args. Returns the return status.</summary>
    Private Function CallProc(name As String, args As List(Of ProcArg), ByRef inner As Scope) As Integer
        inner = New Scope()
        name = name.Split("."c).Last().Trim("["c, "]"c)
        If String.Equals(name, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            If args.Count = 0 Then Throw New SqlError(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
            Dim decl As New Dictionary(Of String, ProcParam)(StringComparer.OrdinalIgnoreCase)
            If args.Count > 1 AndAlso args(1).Value IsNot DBNull.Value AndAlso args(1).Value IsNot Nothing Then
                For Each pp As ProcParam In ParseModule("CREATE PROCEDURE x " & CStr(args(1).Value) & " AS RETURN", False).Params
                    decl(pp.Name) = pp
                Next
            End If
            For k As Integer = 2 To args.Count - 1
                Dim pp As ProcParam = Nothing
                Dim pname As String = If(String.IsNullOrEmpty(args(k).Name), If(k - 2 < decl.Count, decl.Keys(k - 2), "@p" & k), args(k).Name)
                decl.TryGetValue(pname, pp)
                inner.DeclareVar(pname, If(pp IsNot Nothing AndAlso pp.Type IsNot Nothing, pp.Type, args(k).Type), args(k).Value)
            Next
            RunText(Convert.ToString(args(0).Value), inner)
            For k As Integer = 2 To args.Count - 1
                ' For an unnamed OUTPUT argument, the value is read back through the declaration
                ' list by position. This needs a declaration for each positional argument.
                If args(k).IsOutput Then args(k).Value = inner.Vars(If(String.IsNullOrEmpty(args(k).Name), decl.Keys(k - 2), args(k).Name))
            Next
            Return 0
        End If
        If String.Equals(name, "standin_makedb", StringComparison.OrdinalIgnoreCase) Then
            ' Stand-in only: EXEC standin_makedb N'NAME', N'VERSION' makes a stand-in Norlevia
            ' database as /makedb does, for clients that do not know the data folder.
            If args.Count < 2 Then Throw New SqlError(201, "Procedure or function 'standin_makedb' expects parameters @name and @version.")
            Dim db As String = Convert.ToString(args(0).Value)
            If DatabaseExists(db) Then Throw New SqlError(1801, "Database '" & db & "' already exists. Choose a different database name.")
            Dim rc As Integer = NorleviaDb.Make(db, Convert.ToString(args(1).Value, Globalization.CultureInfo.InvariantCulture), Nothing)
            Current = Me
            If rc <> 0 Then Throw New SqlError(50000, "standin_makedb could not make '" & db & "'; the stand-in's output says why.")
            Return 0
        End If
        Dim def As ProcDef = GetModule(name, "PROCEDURE")
        If def Is Nothing Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
        Dim used As New HashSet(Of ProcArg)
        For k As Integer = 0 To def.Params.Count - 1
            Dim pp As ProcParam = def.Params(k)
            Dim a As ProcArg = args.FirstOrDefault(Function(x) String.Equals(x.Name, pp.Name, StringComparison.OrdinalIgnoreCase))
            If a Is Nothing AndAlso k < args.Count AndAlso String.IsNullOrEmpty(args(k).Name) Then a = args(k)
            Dim v As Object
            If a IsNot Nothing AndAlso a.Value IsNot Nothing Then
                v = a.Value
            ElseIf pp.DefaultToks IsNot Nothing Then
                v = Scalar(pp.DefaultToks, inner)
            ElseIf a IsNot Nothing AndAlso a.IsOutput Then
                v = DBNull.Value
            Else
                Throw New SqlError(201, "Procedure or function '" & name & "' expects parameter '" & pp.Name & "', which was not supplied.")
            End If
            If a IsNot Nothing Then used.Add(a)
            inner.DeclareVar(pp.Name, pp.Type, v)
        Next
        For Each a As ProcArg In args
            If Not used.Contains(a) Then Throw New SqlError(8144, "Procedure or function " & name & " has too many arguments specified.")
        Next
        ExecList(def.Body, inner)
        For k As Integer = 0 To def.Params.Count - 1
            Dim pp As ProcParam = def.Params(k)
            Dim a As ProcArg = args.FirstOrDefault(Function(x) String.Equals(x.Name, pp.Name, StringComparison.OrdinalIgnoreCase))
            If a Is Nothing AndAlso k < args.Count AndAlso String.IsNullOrEmpty(args(k).Name) Then a = args(k)
            If a IsNot Nothing AndAlso a.IsOutput Then
                a.Value = inner.Vars(pp.Name)
                If pp.Type IsNot Nothing Then a.Type = pp.Type
            End If
        Next
        Return inner.ReturnValue
    End Function

    '=== expressions ==========================================================================

    ''' <summary>Evaluates an expression: a variable or literal directly, anything else through
    ''' SQLite as SELECT expr.</summary>
    Private Function Scalar(toks As List(Of Token), sc As Scope) As Object
        If toks.Count = 1 Then
            Dim x As Token = toks(0)
            If x.Kind = TokKind.Var AndAlso Not x.Text.StartsWith("@@") Then
                If Not sc.Vars.ContainsKey(x.Text) Then Throw New SqlError(137, "Must declare the scalar variable """ & x.Text & """.", 15)
                Return sc.Vars(x.Text)
            End If
            If x.Kind = TokKind.Str Then Return x.Text
            If x.Is("NULL") Then Return DBNull.Value
        End If
        Dim cols As List(Of ColumnInfo) = Nothing
        Dim q As New List(Of Token) From {New Token With {.Kind = TokKind.Word, .Text = "SELECT"}}
        q.AddRange(toks)
        Dim rows As List(Of Object()) = RunSelect(q, sc, cols)
        Return If(rows.Count = 0, DBNull.Value, rows(0)(0))
    End Function

    Private Function Condition(toks As List(Of Token), sc As Scope) As Boolean
        Dim q As List(Of Token) = Token.Tokenize("CASE WHEN ( ) THEN 1 ELSE 0 END")
        q.InsertRange(3, toks)
        Return Convert.ToInt64(Scalar(q, sc)) = 1
    End Function

    '=== SQL statements ======================================================================

    Private Function RunSelect(toks As List(Of Token), sc As Scope, ByRef cols As List(Of ColumnInfo)) As List(Of Object())
        Dim vars As New List(Of String)
        Dim sql As String = Translate(toks, sc, vars)
        Dim rows As List(Of Object()) = Nothing
        Execute(sql, vars, sc, cols, rows, False)
        Return rows
    End Function

    Private Sub ExecSql(toks As List(Of Token), sc As Scope)
        Dim kw As String = toks(0).Upper
        If kw = "SELECT" Then
            Dim k As Integer = 1
            If k < toks.Count AndAlso toks(k).Is("DISTINCT") Then k += 1
            If k < toks.Count AndAlso toks(k).Is("TOP") Then k += If(toks(k + 1).IsOp("("), 4, 2)
            If k + 1 < toks.Count AndAlso toks(k).Kind = TokKind.Var AndAlso toks(k + 1).IsOp("=") Then
                AssignSelect(toks, k, sc)
                Return
            End If
        End If
        If fmtOnly AndAlso kw <> "SELECT" Then Return
        Dim vars As New List(Of String)
        Dim identTable As String = Nothing
        Dim sql As String
        If kw = "CREATE" AndAlso toks.Count > 1 AndAlso toks(1).Is("TABLE") Then
            sql = CreateTable(toks, sc, vars, identTable)
        ElseIf kw = "INSERT" Then
            sql = Translate(FixInsert(toks, identTable), sc, vars)
        ElseIf kw = "TRUNCATE" Then
            sql = "DELETE FROM " & Translate(toks.Skip(2).ToList(), sc, vars)
            identTable = TableName(toks, 2)
        ElseIf kw = "DELETE" AndAlso toks.Count > 1 AndAlso Not toks(1).Is("FROM") Then
            toks = New List(Of Token)(toks)
            toks.Insert(1, New Token With {.Kind = TokKind.Word, .Text = "FROM"})
            sql = Translate(toks, sc, vars)
        Else
            sql = Translate(toks, sc, vars)
        End If
        Dim cols As List(Of ColumnInfo) = Nothing
        Dim rows As List(Of Object()) = Nothing
        Dim count As Long = Execute(sql, vars, sc, cols, rows, browse OrElse fmtOnly)
        If kw = "CREATE" OrElse kw = "ALTER" OrElse kw = "DROP" Then
            tables.Clear()
            If identTable IsNot Nothing AndAlso kw = "CREATE" Then AddIdentity(identTable, pendingIdentity)
            Return
        End If
        If cols IsNot Nothing Then
            Out.ResultSet(cols, If(fmtOnly, Nothing, rows), browse)
            Out.Done(DoneToken, TdsWriter.DoneMore Or XactFlag Or If(noCount OrElse fmtOnly, 0, TdsWriter.DoneCount), &HC1, If(fmtOnly, 0, rows.Count))
            rowCount = rows.Count
            Return
        End If
        rowCount = count
        If kw = "INSERT" AndAlso identTable IsNot Nothing AndAlso count > 0 Then
            Dim info As TableInfo = GetTable(identTable)
            Dim r As List(Of Object()) = Query("SELECT [" & info.Identity & "] FROM [" & identTable & "] WHERE rowid = last_insert_rowid()")
            If r.Count > 0 Then lastIdentity = r(0)(0)
        End If
        If kw = "TRUNCATE" AndAlso GetTable(identTable).Identity IsNot Nothing Then Query("UPDATE standin_identity SET last = 0 WHERE name = @t", New Dictionary(Of String, Object) From {{"@t", identTable}})
        Dim curCmd As Integer = If(kw = "INSERT", &HC3, If(kw = "UPDATE", &HC5, If(kw = "DELETE" OrElse kw = "TRUNCATE", &HC4, 0)))
        If curCmd <> 0 Then Out.Done(DoneToken, TdsWriter.DoneMore Or XactFlag Or If(noCount, 0, TdsWriter.DoneCount), curCmd, count)
    End Sub

    ''' <summary>SELECT @a = x, @b = y FROM ...: the variables take the last row's values.</summary>
    Private Sub AssignSelect(toks As List(Of Token), k As Integer, sc As Scope)
        Dim depth As Integer = 0
        Dim fromAt As Integer = toks.Count
        For j As Integer = k To toks.Count - 1
            If toks(j).IsOp("(") Then depth += 1
            If toks(j).IsOp(")") Then depth -= 1
            If depth = 0 AndAlso (toks(j).Is("FROM") OrElse toks(j).Is("WHERE") OrElse toks(j).Is("ORDER") OrElse toks(j).Is("GROUP")) Then fromAt = j : Exit For
        Next
        Dim names As New List(Of String)
        Dim q As New List(Of Token)(toks.Take(k))
        Dim items As List(Of List(Of Token)) = Parser.SplitList(toks.Skip(k).Take(fromAt - k).ToList())
        For Each item As List(Of Token) In items
            If item.Count < 3 OrElse item(0).Kind <> TokKind.Var OrElse Not item(1).IsOp("=") Then Throw New SqlError(141, "A SELECT statement that assigns a value to a variable must not be combined with data-retrieval operations.", 15)
            names.Add(item(0).Text)
            If q.Count > k Then q.Add(New Token With {.Kind = TokKind.Op, .Text = ","})
            q.AddRange(item.Skip(2))
        Next
        q.AddRange(toks.Skip(fromAt))
        Dim cols As List(Of ColumnInfo) = Nothing
        Dim rows As List(Of Object()) = RunSelect(q, sc, cols)
        For Each r As Object() In rows
            For j As Integer = 0 To names.Count - 1
                sc.Assign(names(j), r(j))
            Next
        Next
        rowCount = rows.Count
    End Sub

    ''' <summary>Runs one SQLite statement. A result set comes back in cols/rows (with base-table
    ''' information when withBase); otherwise the rows-affected count is returned.</summary>
    Private Function Execute(sql As String, vars As List(Of String), sc As Scope, ByRef cols As List(Of ColumnInfo), ByRef rows As List(Of Object()), withBase As Boolean) As Long
        Using c As New SqliteCommand(sql, conn)
            For Each v As String In vars.Distinct()
                c.Parameters.Add(New SqliteParameter(v, SqlType.ForSqlite(VarValue(v, sc))))
            Next
            Using r As SqliteDataReader = c.ExecuteReader()
                If r.FieldCount = 0 Then
                    While r.NextResult() : End While
                    Return Math.Max(r.RecordsAffected, 0)
                End If
                cols = New List(Of ColumnInfo)
                Dim decl As New List(Of SqlType)
                For k As Integer = 0 To r.FieldCount - 1
                    cols.Add(New ColumnInfo With {.Name = r.GetName(k)})
                    decl.Add(SqlType.Parse(r.GetDataTypeName(k)))
                Next
                If withBase Then
                    Dim st As DataTable = r.GetSchemaTable()
                    For k As Integer = 0 To cols.Count - 1
                        Dim bt As String = Convert.ToString(st.Rows(k)("BaseTableName"))
                        Dim bc As String = Convert.ToString(st.Rows(k)("BaseColumnName"))
                        If bt = "" OrElse bc = "" Then Continue For
                        Dim info As TableInfo = GetTable(bt)
                        If info Is Nothing Then Continue For
                        cols(k).BaseTable = bt : cols(k).BaseColumn = bc
                        cols(k).IsKey = info.Keys.Contains(bc)
                        cols(k).Identity = String.Equals(info.Identity, bc, StringComparison.OrdinalIgnoreCase)
                        cols(k).Nullable = Not (info.NotNull.Contains(bc) OrElse cols(k).Identity OrElse cols(k).IsKey)
                        If decl(k) Is Nothing AndAlso info.Decl.ContainsKey(bc) Then decl(k) = SqlType.Parse(info.Decl(bc))
                    Next
                End If
                rows = New List(Of Object())
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    For k As Integer = 0 To r.FieldCount - 1
                        row(k) = ReadValue(r, k)
                    Next
                    rows.Add(row)
                End While
                For k As Integer = 0 To cols.Count - 1
                    Dim kk As Integer = k
                    ' SQL Server leaves an expression without an alias unnamed.
                    If cols(k).BaseTable Is Nothing AndAlso Not RegularExpressions.Regex.IsMatch(cols(k).Name, "^[A-Za-z_#][A-Za-z0-9_#$]*$") Then cols(k).Name = ""
                    cols(k).Type = If(decl(k), SqlType.Infer(rows.Select(Function(x) x(kk))))
                    For Each row As Object() In rows
                        row(k) = cols(k).Type.Coerce(row(k))
                    Next
                Next
                Return rows.Count
            End Using
        End Using
    End Function

    Private Function VarValue(name As String, sc As Scope) As Object
        Select Case name.ToLowerInvariant()
            Case "@__identity" : Return lastIdentity
            Case "@__rowcount" : Return rowCount
            Case "@__trancount" : Return CLng(tranCount)
            Case "@__fetch_status" : Return fetchStatus
        End Select
        If Not sc.Vars.ContainsKey(name) Then Throw New SqlError(137, "Must declare the scalar variable """ & name & """.", 15)
        Return sc.Vars(name)
    End Function

    '=== tables ===============================================================================

    Public Function GetTable(name As String) As TableInfo
        Dim info As TableInfo = Nothing
        If tables.TryGetValue(name, info) Then Return info
        Dim cols As List(Of Object()) = Query("PRAGMA table_info([" & name.Replace("]", "]]") & "])")
        If cols.Count = 0 Then Return Nothing
        info = New TableInfo()
        For Each c As Object() In cols
            Dim n As String = CStr(c(1))
            info.Columns.Add(n)
            info.Decl(n) = Convert.ToString(c(2))
            If Convert.ToInt64(c(3)) <> 0 Then info.NotNull.Add(n)
            If Convert.ToInt64(c(5)) <> 0 Then info.Keys.Add(n)
        Next
        For Each r As Object() In Query("SELECT name FROM sqlite_master WHERE type = 'trigger' AND name LIKE 'identity$%' AND tbl_name = @t COLLATE NOCASE", New Dictionary(Of String, Object) From {{"@t", name}})
            info.Identity = CStr(r(0)).Split("$"c).Last()
        Next
        tables(name) = info
        Return info
    End Function

    Private Shared Function TableName(toks As List(Of Token), ByRef k As Integer) As String
        Dim name As String = toks(k).Text
        While k + 2 < toks.Count AndAlso toks(k + 1).IsOp(".")
            k += 2 : name = toks(k).Text
        End While
        k += 1
        Return name
    End Function

    ''' <summary>INSERT: adds INTO, checks IDENTITY_INSERT, and lists the non-identity columns
    ''' when the statement gives no column list.</summary>
    Private Function FixInsert(toks As List(Of Token), ByRef identTable As String) As List(Of Token)
        Dim res As New List(Of Token) From {toks(0), New Token With {.Kind = TokKind.Word, .Text = "INTO"}}
        Dim k As Integer = 1
        If toks(k).Is("INTO") Then k += 1
        Dim name As String = TableName(toks, k)
        res.Add(New Token With {.Kind = TokKind.Quoted, .Text = name})
        Dim info As TableInfo = GetTable(name)
        If info Is Nothing OrElse info.Identity Is Nothing Then
            res.AddRange(toks.Skip(k))
            Return res
        End If
        identTable = name
        Dim ident As Boolean = String.Equals(identityInsert, name, StringComparison.OrdinalIgnoreCase)
        If k < toks.Count AndAlso toks(k).IsOp("(") AndAlso Not (k + 1 < toks.Count AndAlso toks(k + 1).Is("SELECT")) Then
            Dim close As Integer = toks.FindIndex(k, Function(x) x.IsOp(")"))
            Dim listed As Boolean = toks.Skip(k).Take(close - k).Any(Function(x) x.IsName AndAlso String.Equals(x.Text, info.Identity, StringComparison.OrdinalIgnoreCase))
            If listed AndAlso Not ident Then Throw New SqlError(544, "Cannot insert explicit value for identity column in table '" & name & "' when IDENTITY_INSERT is set to OFF.")
            If Not listed AndAlso ident Then Throw New SqlError(545, "Explicit value must be specified for identity column in table '" & name & "' either when IDENTITY_INSERT is set to ON or when a replication user is inserting into a NOT FOR REPLICATION identity column.")
        ElseIf k < toks.Count AndAlso Not toks(k).Is("DEFAULT") Then
            If ident Then Throw New SqlError(8101, "An explicit value for the identity column in table '" & name & "' can only be specified when a column list is used and IDENTITY_INSERT is ON.")
            res.Add(New Token With {.Kind = TokKind.Op, .Text = "("})
            For Each c As String In info.Columns.Where(Function(x) Not String.Equals(x, info.Identity, StringComparison.OrdinalIgnoreCase))
                If res.Count > 4 Then res.Add(New Token With {.Kind = TokKind.Op, .Text = ","})
                res.Add(New Token With {.Kind = TokKind.Quoted, .Text = c})
            Next
            res.Add(New Token With {.Kind = TokKind.Op, .Text = ")"})
        End If
        res.AddRange(toks.Skip(k))
        Return res
    End Function

    ''' <summary>CREATE TABLE: T-SQL types kept as declared types, IDENTITY noted for
    ''' AddIdentity, text columns compare without case as SQL Server's default collation does.</summary>
    Private Function CreateTable(toks As List(Of Token), sc As Scope, vars As List(Of String), ByRef identTable As String) As String
        Dim k As Integer = 2
        Dim name As String = TableName(toks, k)
        If k >= toks.Count OrElse Not toks(k).IsOp("(") Then Throw Token.Syntax(If(k < toks.Count, toks(k), Nothing))
        Dim depth As Integer = 0
        Dim close As Integer = k
        For j As Integer = k To toks.Count - 1
            If toks(j).IsOp("(") Then depth += 1
            If toks(j).IsOp(")") Then depth -= 1
            If depth = 0 Then close = j : Exit For
        Next
        Dim parts As New List(Of String)
        For Each item As List(Of Token) In Parser.SplitList(toks.Skip(k + 1).Take(close - k - 1).ToList())
            If item.Count = 0 Then Continue For
            If {"CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"}.Contains(item(0).Upper) Then
                parts.Add(Translate(item.Where(Function(x) Not x.Is("CLUSTERED") AndAlso Not x.Is("NONCLUSTERED")).ToList(), sc, vars))
                Continue For
            End If
            Dim col As String = "[" & item(0).Text & "] "
            Dim j As Integer = 1
            Dim typeText As String = item(j).Text
            j += 1
            If j < item.Count AndAlso item(j).IsOp("(") Then
                Dim e As Integer = item.FindIndex(j, Function(x) x.IsOp(")"))
                typeText &= "(" & String.Join(",", item.Skip(j + 1).Take(e - j - 1).Where(Function(x) Not x.IsOp(",")).Select(Function(x) If(x.Is("max"), "-1", x.Text))) & ")"
                j = e + 1
            End If
            Dim t As SqlType = SqlType.Parse(typeText)
            col &= typeText
            ' SQLite's NOCASE folds only ASCII letters, so 'Ä' and 'ä' still compare as different
            ' here. SQL Server's case-insensitive collations also treat non-ASCII letters that
            ' differ only in case as equal.
            If t IsNot Nothing AndAlso t.IsText Then col &= " COLLATE NOCASE"
            Dim isIdentity As Boolean = False
            Dim rest As New List(Of Token)
            While j < item.Count
                Dim x As Token = item(j)
                If x.Is("IDENTITY") Then
                    isIdentity = True
                    j += 1
                    ' The seed and increment in IDENTITY(seed, increment) are skipped. The trigger
                    ' made by AddIdentity always numbers from 1 in steps of 1, while SQL Server
                    ' starts at the given seed and adds the given increment.
                    If j < item.Count AndAlso item(j).IsOp("(") Then j = item.FindIndex(j, Function(y) y.IsOp(")")) + 1
                    Continue While
                ElseIf x.Is("NOT") AndAlso j + 1 < item.Count AndAlso item(j + 1).Is("NULL") Then
                    If Not isIdentity Then rest.Add(x) : rest.Add(item(j + 1))
                    j += 2 : Continue While
                ElseIf x.Is("COLLATE") OrElse x.Is("CONSTRAINT") Then
                    ' A column's own COLLATE clause is thrown away, and every text column still
                    ' gets NOCASE. A column declared with a case-sensitive collation therefore
                    ' compares without case here, unlike in SQL Server.
                    j += 2 : Continue While
                ElseIf x.Is("CLUSTERED") OrElse x.Is("NONCLUSTERED") OrElse x.Is("ROWGUIDCOL") Then
                    j += 1 : Continue While
                End If
                rest.Add(x) : j += 1
            End While
            If isIdentity Then identTable = name : pendingIdentity = item(0).Text : rest.RemoveAll(Function(x) x.Is("NOT"))
            If rest.Count > 0 Then col &= " " & Translate(rest, sc, vars)
            parts.Add(col)
        Next
        Return "CREATE TABLE [" & name & "] (" & String.Join(", ", parts) & ")"
    End Function

    ''' <summary>An identity column: filled after each insert that leaves it empty with the number
    ''' after the table's last identity value, by a trigger whose name marks the column. The last
    ''' value is kept in standin_identity and raised by higher explicit values (IDENTITY_INSERT);
    ''' as in SQL Server, DELETE leaves it and TRUNCATE TABLE sets it back.</summary>
    Private Sub AddIdentity(table As String, col As String)
        RunRaw("CREATE TABLE IF NOT EXISTS standin_identity (name TEXT PRIMARY KEY COLLATE NOCASE, last INTEGER)")
        Query("INSERT OR REPLACE INTO standin_identity (name, last) VALUES (@t, 0)", New Dictionary(Of String, Object) From {{"@t", table}})
        RunRaw("CREATE TRIGGER [identity$" & table & "$" & col & "] AFTER INSERT ON [" & table & "] FOR EACH ROW BEGIN " &
               "UPDATE [" & table & "] SET [" & col & "] = (SELECT last + 1 FROM standin_identity WHERE name = '" & table & "') WHERE rowid = NEW.rowid AND NEW.[" & col & "] IS NULL; " &
               "UPDATE standin_identity SET last = MAX(last, (SELECT [" & col & "] FROM [" & table & "] WHERE rowid = NEW.rowid)) WHERE name = '" & table & "'; END")
        RunRaw("CREATE INDEX IF NOT EXISTS [identity$" & table & "$ix] ON [" & table & "] ([" & col & "])")
        tables.Clear()
    End Sub

    '=== translation ==========================================================================

    Private Shared ReadOnly Renames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"ISNULL", "IFNULL"}, {"SUBSTRING", "SUBSTR"}, {"CEILING", "CEIL"}}

    ''' <summary>T-SQL tokens to SQLite text. Variables used are added to vars.</summary>
    Private Function Translate(toks As List(Of Token), sc As Scope, vars As List(Of String)) As String
        If vars Is Nothing Then vars = New List(Of String)
        Dim out As New List(Of String)
        Dim depth As Integer = 0
        Dim limits As New List(Of KeyValuePair(Of Integer, String))
        Dim i As Integer = 0
        While i < toks.Count
            Dim t As Token = toks(i)
            Dim nxt As Token = If(i + 1 < toks.Count, toks(i + 1), Nothing)
            Dim isCall As Boolean = nxt IsNot Nothing AndAlso nxt.IsOp("(")
            If t.IsName AndAlso t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso nxt IsNot Nothing AndAlso nxt.IsOp(".") Then
                i += 2 : Continue While
            End If
            If t.Kind = TokKind.Op Then
                If t.Text = "(" Then
                    depth += 1
                    If nxt IsNot Nothing AndAlso nxt.Is("NOLOCK") Then i += 3 : Continue While
                ElseIf t.Text = ")" Then
                    FlushLimit(out, limits, depth)
                    depth -= 1
                ElseIf t.Text = "+" AndAlso (IsStringy(If(i > 0, toks(i - 1), Nothing), sc) OrElse IsStringy(nxt, sc)) Then
                    out.Add("||") : i += 1 : Continue While
                End If
                out.Add(t.Text) : i += 1 : Continue While
            End If
            If t.Kind = TokKind.Var Then
                Select Case t.Text.ToUpperInvariant()
                    Case "@@IDENTITY" : out.Add("@__identity") : vars.Add("@__identity")
                    Case "@@ROWCOUNT" : out.Add("@__rowcount") : vars.Add("@__rowcount")
                    Case "@@TRANCOUNT" : out.Add("@__trancount") : vars.Add("@__trancount")
                    Case "@@FETCH_STATUS" : out.Add("@__fetch_status") : vars.Add("@__fetch_status")
                    ' @@ERROR is always 0 here. SQL Server gives the error number of the previous
                    ' statement, or 0 when it succeeded.
                    Case "@@ERROR" : out.Add("0")
                    ' Every session sees 51 here. SQL Server gives each session its own id.
                    Case "@@SPID" : out.Add("51")
                    Case "@@VERSION" : out.Add("'Microsoft SQL Server stand-in (SQLite)'")
                    Case Else
                        If t.Text.StartsWith("@@") Then Throw New SqlError(50001, t.Text & " is not supported by the stand-in.")
                        out.Add(t.Text) : vars.Add(t.Text)
                End Select
                i += 1 : Continue While
            End If
            If isCall AndAlso t.IsName AndAlso IsFunction(t.Text) Then
                Dim e As Integer = MatchParen(toks, i + 1)
                Dim args As List(Of Token) = toks.Skip(i + 2).Take(e - i - 2).ToList()
                out.Add("standin_fn('" & t.Text.Replace("'", "''") & "'" & If(args.Count > 0, ", " & Translate(args, sc, vars), "") & ")")
                i = e + 1 : Continue While
            End If
            If t.Kind <> TokKind.Word Then out.Add(t.Sql()) : i += 1 : Continue While
            Dim u As String = t.Upper
            Select Case u
                Case "SELECT"
                    out.Add("SELECT") : i += 1
                    If i < toks.Count AndAlso toks(i).Is("DISTINCT") Then out.Add("DISTINCT") : i += 1
                    If i < toks.Count AndAlso toks(i).Is("TOP") Then
                        i += 1
                        Dim lim As New List(Of Token)
                        If toks(i).IsOp("(") Then
                            Dim e As Integer = toks.FindIndex(i, Function(x) x.IsOp(")"))
                            lim = toks.Skip(i + 1).Take(e - i - 1).ToList() : i = e + 1
                        Else
                            lim.Add(toks(i)) : i += 1
                        End If
                        Dim percent As Boolean = i < toks.Count AndAlso toks(i).Is("PERCENT")
                        If percent Then i += 1
                        ' WITH TIES is skipped, and only LIMIT n is applied. SQL Server also
                        ' returns the further rows that tie with the last one on the ORDER BY
                        ' columns.
                        If i + 1 < toks.Count AndAlso toks(i).Is("WITH") AndAlso toks(i + 1).Is("TIES") Then i += 2
                        ' TOP n PERCENT adds no LIMIT, so every row comes back. SQL Server returns
                        ' only that percentage of the rows.
                        If Not percent Then limits.Add(New KeyValuePair(Of Integer, String)(depth, Translate(lim, sc, vars)))
                    End If
                    Continue While
                Case "SCOPE_IDENTITY"
                    ' SCOPE_IDENTITY() and @@IDENTITY both read the same session-wide value, which
                    ' ExecSql sets after each INSERT into an identity table. This includes inserts
                    ' inside procedures the batch calls. SQL Server's SCOPE_IDENTITY() returns
                    ' only the last identity made in the current scope, so after EXEC it keeps the
                    ' caller's own value.
                    out.Add("@__identity") : vars.Add("@__identity") : i += 3 : Continue While
                Case "OBJECT_ID"
                    If isCall Then out.Add("standin_objectid") : i += 1 : Continue While
                Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP", "GETUTCDATE", "SYSUTCDATETIME", "NEWID"
                    out.Add(If(u = "NEWID", "standin_newid()", If(u.Contains("UTC"), "standin_getutcdate()", "standin_getdate()")))
                    i += If(isCall, 3, 1) : Continue While
                Case "WITH"
                    If isCall Then i = toks.FindIndex(i, Function(x) x.IsOp(")")) + 1 : Continue While
                Case "COLLATE"
                    ' A COLLATE clause inside an expression is dropped, so the comparison uses the
                    ' column's collation. In SQL Server, the named collation would take precedence
                    ' for that expression.
                    i += 2 : Continue While
                Case "CHARINDEX", "CONVERT", "LEN"
                    If isCall Then
                        Dim e As Integer = MatchParen(toks, i + 1)
                        Dim args As List(Of List(Of Token)) = Parser.SplitList(toks.Skip(i + 2).Take(e - i - 2).ToList())
                        If u = "LEN" Then
                            out.Add("length(rtrim(" & Translate(toks.Skip(i + 2).Take(e - i - 2).ToList(), sc, vars) & "))")
                        ElseIf u = "CHARINDEX" Then
                            ' A third start_location argument of CHARINDEX is ignored, and the
                            ' search always starts at the first character. SQL Server begins the
                            ' search at that position.
                            out.Add("instr(" & Translate(args(1), sc, vars) & ", " & Translate(args(0), sc, vars) & ")")
                        Else
                            ' The style argument of CONVERT is ignored, so dates and money are not
                            ' formatted by style here. SQLite's CAST to a type such as varchar(10)
                            ' also does not cut the text to that length, while SQL Server
                            ' truncates it.
                            out.Add("CAST(" & Translate(args(1), sc, vars) & " AS " & String.Join("", args(0).Select(Function(x) If(x.Is("max"), "-1", x.Text))) & ")")
                        End If
                        i = e + 1 : Continue While
                    End If
                Case "MAX"
                    If i > 0 AndAlso toks(i - 1).IsOp("(") AndAlso nxt IsNot Nothing AndAlso nxt.IsOp(")") Then out.Add("-1") : i += 1 : Continue While
            End Select
            If isCall AndAlso Renames.ContainsKey(u) Then out.Add(Renames(u)) : i += 1 : Continue While
            out.Add(t.Sql()) : i += 1
        End While
        FlushLimit(out, limits, 0)
        Return String.Join(" ", out)
    End Function

    Private Shared Sub FlushLimit(out As List(Of String), limits As List(Of KeyValuePair(Of Integer, String)), depth As Integer)
        For k As Integer = limits.Count - 1 To 0 Step -1
            If limits(k).Key = depth Then out.Add("LIMIT " & limits(k).Value) : limits.RemoveAt(k)
        Next
    End Sub

    Private Shared Function MatchParen(toks As List(Of Token), open As Integer) As Integer
        Dim depth As Integer = 0
        For j As Integer = open To toks.Count - 1
            If toks(j).IsOp("(") Then depth += 1
            If toks(j).IsOp(")") Then depth -= 1
            If depth = 0 Then Return j
        Next
        Throw Token.Syntax(Nothing)
    End Function

    Private Shared Function IsStringy(t As Token, sc As Scope) As Boolean
        If t Is Nothing Then Return False
        If t.Kind = TokKind.Str Then Return True
        Return t.Kind = TokKind.Var AndAlso sc.Types.ContainsKey(t.Text) AndAlso sc.Types(t.Text) IsNot Nothing AndAlso sc.Types(t.Text).IsText
    End Function

    ''' <summary>Runs a stand-in scalar function for SQLite (standin_fn): its RETURN expression
    ''' with the parameters bound to the arguments.</summary>
    Public Function CallFunction(args As Object()) As Object
        Dim name As String = CStr(args(0))
        Dim def As ProcDef = GetModule(name, "FUNCTION")
        If def Is Nothing Then Throw New SqlError(4121, "Cannot find either column ""dbo"" or the user-defined function or aggregate ""dbo." & name & """, or the name is ambiguous.")
        If args.Length - 1 <> def.Params.Count Then Throw New SqlError(313, "An insufficient number of arguments were supplied for the procedure or function " & name & ".")
        Dim sc As New Scope()
        For k As Integer = 0 To def.Params.Count - 1
            sc.DeclareVar(def.Params(k).Name, def.Params(k).Type, args(k + 1))
        Next
        Return SqlType.ForSqlite(Scalar(def.Expr, sc))
    End Function

    ''' <summary>OBJECT_ID('name'): a number for a table, view, procedure or function, else NULL.</summary>
    Public Function ObjectId(name As String) As Object
        ' Only the first argument of OBJECT_ID reaches this method, so an object-type argument
        ' such as 'U' or 'P' does not filter the match. SQL Server returns NULL when the named
        ' object is not of that type.
        name = name.Split("."c).Last().Trim("["c, "]"c, " "c)
        Dim args As New Dictionary(Of String, Object) From {{"@n", name}}
        Dim rows As List(Of Object()) = Query("SELECT rowid FROM sqlite_master WHERE type IN ('table', 'view') AND name = @n COLLATE NOCASE", args)
        If rows.Count = 0 Then
            Try
                rows = Query("SELECT rowid + 1000000 FROM standin_modules WHERE name = @n", args)
            Catch
            End Try
        End If
        Return If(rows.Count = 0, DBNull.Value, rows(0)(0))
    End Function

    '=== errors ===============================================================================

    Private Function ToSqlError(ex As Exception) As SqlError
        If TypeOf ex Is SqlError Then Return CType(ex, SqlError)
        Dim m As String = ex.Message.Replace(vbLf, " ").Replace(vbCr, " ")
        Dim mm As RegularExpressions.Match
        mm = RegularExpressions.Regex.Match(m, "no such table: (?:main\.)?(\S+)")
        If mm.Success Then Return New SqlError(208, "Invalid object name '" & mm.Groups(1).Value & "'.")
        mm = RegularExpressions.Regex.Match(m, "no such column: (\S+)")
        If mm.Success Then Return New SqlError(207, "Invalid column name '" & mm.Groups(1).Value.Split("."c).Last() & "'.")
        mm = RegularExpressions.Regex.Match(m, "(?:UNIQUE|PRIMARY KEY) constraint failed: (\w+)\.")
        If mm.Success Then Return New SqlError(2627, "Violation of PRIMARY KEY constraint 'PK_" & mm.Groups(1).Value & "'. Cannot insert duplicate key in object 'dbo." & mm.Groups(1).Value & "'. The statement has been terminated.", 14)
        mm = RegularExpressions.Regex.Match(m, "NOT NULL constraint failed: (\w+)\.(\w+)")
        If mm.Success Then Return New SqlError(515, "Cannot insert the value NULL into column '" & mm.Groups(2).Value & "', table '" & Database & ".dbo." & mm.Groups(1).Value & "'; column does not allow nulls. INSERT fails. The statement has been terminated.")
        mm = RegularExpressions.Regex.Match(m, "near ""([^""]*)"": syntax error")
        If mm.Success Then Return New SqlError(102, "Incorrect syntax near '" & mm.Groups(1).Value & "'.", 15)
        mm = RegularExpressions.Regex.Match(m, "table (\S+) has (\d+) columns but (\d+) values were supplied")
        If mm.Success Then Return New SqlError(213, "Column name or number of supplied values does not match table definition.")
        If TypeOf ex Is SqliteException Then Return New SqlError(50001, "SQLite (stand-in): " & m.Trim())
        Console.Error.WriteLine("stand-in: " & ex.ToString())
        Return New SqlError(50001, "Stand-in error: " & m)
    End Function
End Class
