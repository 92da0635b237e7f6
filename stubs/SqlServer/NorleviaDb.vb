' STAND-IN, NOT NORLEVIA: makes a stand-in Norlevia database for the SQL Server stand-in
' (SqlServerStandIn.exe /makedb NAME VERSION). The tables come from the layout xsd of that version
' in KDT_Resources (the same file the upgrade reads: below 1.4 dsAdapters.xsd, below 2
' dsAdapters14.xsd, below 2.5 dsAdapters20.xsd, else dsAdapters25.xsd), with their keys and
' identity columns, plus tblNorleviaAdminTooLUser, tblNorleviaAdminRelatedTables and a key/value
' tblNorleviaSiteConfig; then tblNorleviaConfig (MAX(CFG_VersionAdded) = VERSION, in a row named
' general.standin.schemaversion.VERSION), tblNorleviaLanguages (language 1),
' tblNorleviaAdminTooLUser (admin) and tblNorleviaTaxRates (T_ID 1, rate 0) get a row, and
' NorleviaObjects.sql adds the views, procedures and functions.
Imports System.Globalization
Imports System.IO
Imports System.Text

Public Module NorleviaDb
    ''' <summary>Keys the xsd does not mark as identity but that NorlaZo's inserts take as one
    ''' (INSERT INTO tblNorleviaTaxRates VALUES (...); SELECT SCOPE_IDENTITY(), and the new ID
    ''' of _spNorleviaAttributes_Add).</summary>
    Private ReadOnly ExtraIdentity As String() = {"tblNorleviaTaxRates.T_ID", "tblNorleviaAttributes.ATTRIB_ID"}

    Public Function Make(name As String, version As String, xsdFolder As String) As Integer
        Dim ver As Single
        If Not Single.TryParse(version, NumberStyles.Float, CultureInfo.InvariantCulture, ver) Then
            Console.Error.WriteLine("VERSION must be a number such as 1.3, 1.4, 2.0, 2.5 or 2.9")
            Return 1
        End If
        Dim xsd As String = If(ver < 1.4F, "dsAdapters.xsd", If(ver < 2, "dsAdapters14.xsd", If(ver < 2.5F, "dsAdapters20.xsd", "dsAdapters25.xsd")))
        Dim folder As String = If(xsdFolder, FindResources(xsd))
        If folder Is Nothing OrElse Not File.Exists(Path.Combine(folder, xsd)) Then
            Console.Error.WriteLine("Cannot find " & xsd & "; give its folder with /xsd:FOLDER (src/KDT_Resources)")
            Return 1
        End If
        Dim ds As New DataSet()
        ds.ReadXmlSchema(Path.Combine(folder, xsd))
        For Each suffix As String In {"", "-wal", "-shm"}
            File.Delete(Session.FileOf(name) & suffix)
        Next
        Session.EnsureDatabase(name)
        Try
            Using s As New Session(name)
                For Each t As DataTable In ds.Tables
                    s.RunScript(CreateTable(t))
                Next
                If ds.Tables("tblNorleviaAdminTooLUser") Is Nothing Then
                    s.RunScript("CREATE TABLE tblNorleviaAdminTooLUser (AdminTooLUserName nvarchar(50) NOT NULL PRIMARY KEY, AdminTooLUserPass nvarchar(255) NULL)")
                End If
                ' The clear script reads the tables to clear from this list (Norlevia 1.4 and up).
                If ds.Tables("tblNorleviaAdminRelatedTables") Is Nothing Then
                    s.RunScript("CREATE TABLE tblNorleviaAdminRelatedTables (ART_TableName nvarchar(255) NOT NULL PRIMARY KEY, ART_TableStartingIdentity int NULL, ART_TableOrderContents int NULL)")
                End If
                ' The Fendevia screen tests a Norlevia database by counting this table.
                s.RunScript("CREATE TABLE tblNorleviaSiteConfig (SC_Name nvarchar(100) NOT NULL PRIMARY KEY, SC_Value nvarchar(255) NULL)")
                ' The version row's name holds the version, so an older source's config, copied in
                ' by the upgrade, adds its own row beside it and leaves MAX(CFG_VersionAdded) as it was.
                Dim v As String = ver.ToString(CultureInfo.InvariantCulture)
                s.RunScript("INSERT INTO tblNorleviaConfig (CFG_Name, CFG_Value, CFG_DataType, CFG_Description, CFG_VersionAdded) " &
                            "VALUES (N'general.standin.schemaversion." & v & "', N'" & v & "', N's', N'Schema version of this stand-in database', " & v & ")")
                s.RunScript("INSERT INTO tblNorleviaLanguages (LANG_ID, LANG_BackName, LANG_FrontName, LANG_LiveFront, LANG_LiveBack) VALUES (1, N'English', N'English', 1, 1)")
                s.RunScript("INSERT INTO tblNorleviaAdminTooLUser (AdminTooLUserName, AdminTooLUserPass) VALUES (N'admin', N'')")
                s.RunScript("INSERT INTO tblNorleviaTaxRates (T_Taxrate) VALUES (0)")
                Dim objects As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NorleviaObjects.sql"))
                For Each batch As String In RegularExpressions.Regex.Split(objects, "^\s*GO\s*$", RegularExpressions.RegexOptions.Multiline Or RegularExpressions.RegexOptions.IgnoreCase)
                    If batch.Trim() <> "" AndAlso Token.Tokenize(batch).Count > 0 Then s.RunScript(batch)
                Next
            End Using
        Catch ex As SqlError
            Console.Error.WriteLine("makedb " & name & ": " & ex.Message)
            Return 1
        End Try
        Console.WriteLine("Made stand-in Norlevia database '" & name & "' (version " & ver.ToString(CultureInfo.InvariantCulture) & ", " & ds.Tables.Count & " tables from " & xsd & ") in " & Program.DataFolder)
        Return 0
    End Function

    Private Function FindResources(xsd As String) As String
        Dim d As DirectoryInfo = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While d IsNot Nothing
            For Each candidate As String In {Path.Combine(d.FullName, "src", "KDT_Resources"), Path.Combine(d.FullName, "KDT_Resources")}
                If File.Exists(Path.Combine(candidate, xsd)) Then Return candidate
            Next
            d = d.Parent
        End While
        Return Nothing
    End Function

    ''' <summary>T-SQL CREATE TABLE for one layout table of the xsd.</summary>
    Private Function CreateTable(t As DataTable) As String
        Dim sb As New StringBuilder("CREATE TABLE [dbo].[" & t.TableName & "] (")
        For Each c As DataColumn In t.Columns
            Dim identity As Boolean = c.AutoIncrement OrElse ExtraIdentity.Contains(t.TableName & "." & c.ColumnName)
            sb.Append("[" & c.ColumnName & "] " & SqlTypeOf(c))
            If identity Then sb.Append(" IDENTITY(1,1)")
            sb.Append(If(c.AllowDBNull AndAlso Not identity, " NULL", " NOT NULL"))
            sb.Append(", ")
        Next
        If t.PrimaryKey.Length > 0 Then
            sb.Append("CONSTRAINT [PK_" & t.TableName & "] PRIMARY KEY CLUSTERED (" & String.Join(", ", t.PrimaryKey.Select(Function(c) "[" & c.ColumnName & "]")) & ")")
        Else
            sb.Length -= 2
        End If
        Return sb.Append(")").ToString()
    End Function

    Private Function SqlTypeOf(c As DataColumn) As String
        Select Case Type.GetTypeCode(c.DataType)
            Case TypeCode.Int32, TypeCode.UInt16, TypeCode.SByte : Return "int"
            Case TypeCode.Int16 : Return "smallint"
            Case TypeCode.Byte : Return "tinyint"
            Case TypeCode.Int64, TypeCode.UInt32, TypeCode.UInt64 : Return "bigint"
            Case TypeCode.Boolean : Return "bit"
            Case TypeCode.Single : Return "real"
            Case TypeCode.Double : Return "float"
            Case TypeCode.Decimal : Return "money"
            Case TypeCode.DateTime : Return "datetime"
            Case TypeCode.Char : Return "nchar(1)"
            Case TypeCode.String : Return If(c.MaxLength < 0 OrElse c.MaxLength > 4000, "nvarchar(max)", "nvarchar(" & c.MaxLength & ")")
        End Select
        If c.DataType Is GetType(Guid) Then Return "uniqueidentifier"
        Return "image"
    End Function
End Module
