Imports System.Data.SqlClient
Imports NorlaZo

''' <summary>
''' The command-line import (MainModule.Main with arguments) and the per-row database helpers of
''' usrMainDataFileUpdate, run against the SQL Server stand-in (stubs/SqlServer); the file is read
''' through the OLE DB stand-in (stubs/OleDb).
''' </summary>
Public Class DataFileUpdateTests

    ''' <summary>
    ''' Version the test databases are created with. Tests compare it as CSng(Val(DB_VERSION)), so
    ''' "2.901" prints as " v2.901" in command-line output and as "2.9010" with ToString("F4") on
    ''' the screen.
    ''' </summary>
    Private Const DB_VERSION As String = "2.901"
    ''' <summary>
    ''' Built once for the whole class. Every fact that does not make its own database writes into
    ''' this one, so rows persist between tests, and each test uses its own codes and names (CLI-,
    ''' MX-, HAT-, …) to avoid meeting another test's rows.
    ''' </summary>
    Private Shared ReadOnly DB_NAME As String = NewNorleviaDb("df", DB_VERSION)
    ''' <summary>
    ''' Made by NewDb rather than NewNorleviaDb. CommandLine_RefusesADatabaseThatIsNotNorlevia
    ''' expects the database check to reject it.
    ''' </summary>
    Private Shared ReadOnly DB_OTHER As String = NewDb("df")

    ''' <summary>Runs Sub Main with /output:display and returns what it wrote.</summary>
    Private Shared Function RunCommandLine(ParamArray args As String()) As String
        Dim sw As New IO.StringWriter
        ' The previous writer is saved so the Finally block can restore it even if Main throws.
        ' Otherwise later tests would keep writing into a StringWriter nobody reads.
        Dim oldOut As IO.TextWriter = Console.Out
        Console.SetOut(sw)
        Try
            ' The output switch always comes first and the caller's switches follow. For example,
            ' RunCommandLine("/help") passes {"/output:display", "/help"}.
            MainModule.Main({"/output:display"}.Concat(args).ToArray())
        Finally
            Console.SetOut(oldOut)
        End Try
        ' Read only after Console.Out is restored, so the text holds exactly what this one run of
        ' Main printed.
        Return sw.ToString()
    End Function

    Private Shared Function DbArgs(strDB As String) As String()
        ' An update-mode connection with an SQL login. Callers append /file: and any sheet
        ' switches with Concat. The .csv runs need no /datasheet:, and the .xls run adds its own.
        Return {"/mode:update", "/dbserver:" & SERVER, "/dbuser:sa", "/dbpass:pw", "/dbname:" & strDB}
    End Function

#Region "Command line"

    <Fact>
    Public Sub CommandLine_HelpShowsTheSwitches()
        ' /help must print the usage text, with switches in upper case, and stop before any
        ' parameter checking starts.
        Dim s As String = RunCommandLine("/help")
        Assert.Contains("/MODE:[ignore|update|deleteall]", s)
        Assert.Contains("/NORLEVIAIMAGESFOLDER:[folderpath]", s)
        Assert.DoesNotContain("Checking parameters", s)
    End Sub

    <Fact>
    Public Sub CommandLine_ReportsUnknownModeAndEachMissingSwitch()
        ' An invalid mode with an .xls file and no database switches. Every problem is reported in
        ' one run: the bad mode value, plus one "Required parameter" line per missing switch,
        ' /datasheet: included for this .xls file.
        Dim s As String = RunCommandLine("/mode:sometimes", "/file:prices.xls")
        Assert.Contains("Invalid parameter -> sometimes", s)
        For Each strSwitch As String In {"/dbuser:", "/dbpass:", "/dbserver:", "/dbname:", "/datasheet:"}
            Assert.Contains("Required parameter -> " & strSwitch, s)
        Next
        ' With parameters missing, the run must end before it tries a connection.
        Assert.DoesNotContain("Testing connection", s)

        ' Mode and authentication are valid here, so the only complaint is the unknown switch,
        ' echoed with its slash.
        s = RunCommandLine("/mode:update", "/usewindowsauth", "/bogus")
        Assert.Contains("UNKNOWN PARAMETER ->/bogus", s)
    End Sub

    <Fact>
    Public Sub CommandLine_ImagesFolderSwitchTakesTheWholePath()
        ' The value is everything after the switch's colon, so a path that itself starts with "/"
        ' is kept whole. The value lands in a Shared field that outlives this test.
        RunCommandLine("/norleviaimagesfolder:/srv/images")
        Assert.Equal("/srv/images", usrMainDataFileUpdate.IMAGE_UPLOADS_FOLDER)
    End Sub

    <Fact>
    Public Sub CommandLine_RefusesADatabaseThatIsNotNorlevia()
        ' The /file: value is never looked at: the database check fails first, so the
        ' file-location step is never reached.
        Dim s As String = RunCommandLine(DbArgs(DB_OTHER).Concat({"/file:none.csv"}).ToArray())
        Assert.Contains("Norlevia Database Check Error", s)
        Assert.DoesNotContain("Checking file location", s)
    End Sub

    <Fact>
    Public Sub CommandLine_ImportsACsvIntoTheNorleviaDatabase()
        ' A Guid in "N" format (32 hex digits, no hyphens) gives a file name that cannot exist
        ' yet. The first run below therefore reaches the file check and reports the file as
        ' missing.
        Dim strCsv As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".csv")
        Dim args As String() = DbArgs(DB_NAME).Concat({"/file:" & strCsv}).ToArray()
        ' The connection and version check succeed even though the file is absent. This shows they
        ' run before the file check.
        Dim s As String = RunCommandLine(args)
        Assert.Contains(" v" & CSng(Val(DB_VERSION)) & " [ok]", s)
        Assert.Contains("File doesn't exist -> " & strCsv, s)

        ' The full layout (29+ columns; a row without a category is skipped). A missing images
        ' folder stops the run before anything is written.
        IO.File.WriteAllLines(strCsv, {"V_CodeNumber,V_Price,V_Quantity,V_Type,CAT5_Name1,CAT3_Name1,P_Name1,Supplier,V_Name1,V_Desc1,V_Image,V_Weight,V_RRP,T_TaxRate,T_TaxRate2,V_TaxExtra,CAT5_Desc1,CAT5_Image,CAT4_Name1,CAT4_Desc1,CAT4_Image,CAT3_Desc1,CAT3_Image,CAT2_Name1,CAT2_Desc1,CAT2_Image,CAT1_Name1,CAT1_Desc1,CAT1_Image,P_Desc1,P_Image,P_Strapline1",
                                       "CLI-TS-S,9.5,10,v,CLI clothes,CLI shirts,CLI T-shirt,Acme", "CLI-TS-L,11.5,4,v,CLI clothes,CLI shirts,CLI T-shirt,Acme", "CLI-LAMP,5,1,v,,,CLI lamp,Acme", "CLI-MUG,4.25,30,v,CLI kitchen,,CLI mug,"})
        ' The same arguments plus a folder that does not exist. As the comment above says, the run
        ' stops, and the rows written to the file are not imported yet.
        Assert.Contains("Norlevia images folder doesn't exist", RunCommandLine(args.Concat({"/norleviaimagesfolder:/no/such/folder"}).ToArray()))
        ' IMAGE_UPLOADS_FOLDER is Shared and still holds the value from the previous run (or from
        ' the images-folder test). Clearing it lets this run proceed without an images folder.
        usrMainDataFileUpdate.IMAGE_UPLOADS_FOLDER = Nothing
        usrMainDataFileUpdate.intUpdatedProducts = 0 ' a run starts in a new process; other tests have counted updates
        ' Two new products: CLI T-shirt (shared by CLI-TS-S and CLI-TS-L) and CLI mug. CLI-LAMP
        ' has no category and is skipped. The data rows carry 8 values against 32 headings, and
        ' the counts show the run still imports them.
        Dim strOutput As String = RunCommandLine(args)
        Assert.Contains(" 2 new products", strOutput)
        Assert.Contains(" 0 existing products updated", strOutput)
        ' Joins each CLI- version to its product name and to the category its product is linked
        ' to, both in language 1, ordered by version code.
        Dim strVersions As String = "SELECT V_CodeNumber, V_Price, P_Name, CAT_Name FROM tblNorleviaVersions JOIN vNorleviaTypeProducts p ON P_ID = V_ProductID AND p.LANG_ID = 1 " &
            "JOIN tblNorleviaProductCategoryLink ON PCAT_ProductID = P_ID JOIN vNorleviaTypeCategories c ON CAT_ID = PCAT_CategoryID AND c.LANG_ID = 1 WHERE V_CodeNumber LIKE 'CLI-%' ORDER BY V_CodeNumber"
        ' Each product sits under its deepest category given: CLI shirts (CAT3) for the T-shirts,
        ' CLI kitchen (CAT5) for the mug, whose CAT3 is empty. CLI-LAMP has no row at all.
        Assert.Equal({"CLI-MUG 4.25 CLI mug CLI kitchen", "CLI-TS-L 11.5 CLI T-shirt CLI shirts", "CLI-TS-S 9.5 CLI T-shirt CLI shirts"},
                     Execute(DB_NAME, strVersions).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))

        ' Two columns update the price of the version with that code.
        IO.File.WriteAllLines(strCsv, {"V_CodeNumber,V_Price", "CLI-MUG,3.99"})
        ' The file now has just two columns. The run matches the version by code, so it counts as
        ' an update, not a new version.
        Assert.Contains(" 1 existing versions updated", RunCommandLine(args))
        ' Compared to 3 decimal places, because the stored price comes back as a number, not the
        ' text "3.99".
        Assert.Equal(3.99, CDbl(Scalar(DB_NAME, "SELECT V_Price FROM tblNorleviaVersions WHERE V_CodeNumber='CLI-MUG'")), 3)

        ' An .xls with an options sheet: the first row under each heading is imported too (CLI-CAP
        ' and the base version added for its product).
        Dim strXls As String = NewFilePath("cli.xls")
        ' NPOI's HSSF workbook writes the older binary .xls format, so this run goes through the
        ' .xls path instead of the CSV one.
        Dim wb As New NPOI.HSSF.UserModel.HSSFWorkbook
        ' Only the named cells are filled. CLI clothes and CLI hats go into CAT5 and CAT4, and the
        ' options cell names group "CLI fit" with option "Slim" in double braces.
        WriteSheet(wb, "Data", {DataColumns, SheetRow("CLI-CAP", "6", "c", "CLI clothes", "CLI hats", "CLI cap", "", "CLI fit{{Slim}}")})
        ' The heading row is split on spaces and the data row on "|". This gives one option, Slim,
        ' in a Dropdown group called CLI fit.
        WriteSheet(wb, "Options", {"OptionGroup_Name OptionGroup_Display OptionGroup_SortValue Option_Name Option_IsCheckBox Option_PriceChange Option_WeightChange Option_SortValue".Split(" "c), "CLI fit|Dropdown|1|Slim|0|0|0|1".Split("|"c)})
        Using fs As New IO.FileStream(strXls, IO.FileMode.Create)
            wb.Write(fs)
        End Using
        ' Two new versions: CLI-CAP itself and the base version added for its product, CLI cap,
        ' which has no base row in the sheet.
        Assert.Contains(" 2 new versions", RunCommandLine(DbArgs(DB_NAME).Concat({"/file:" & strXls, "/datasheet:Data", "/optionssheet:Options"}).ToArray()))
        ' The group from the options sheet is stored once, keyed by its backend name.
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaOptionGroups WHERE OPTG_BackendName='CLI fit'")))
    End Sub

#End Region

#Region "Per-row database helpers"

    Private Shared Function NewConnection() As SqlConnection
        ' A new, unopened connection each time. The helpers open and close it themselves, and
        ' several tests check it is Closed afterwards.
        Return New SqlConnection(ConnString(DB_NAME))
    End Function

    ''' <summary>Language 1 text of field intField of the item (LE type intType).</summary>
    Private Shared Function LE(intType As Integer, lngID As Long, intField As Integer, Optional strDB As String = Nothing) As Object
        ' Scalar returns Object, so a string assertion compares directly with the stored text.
        ' If(strDB, DB_NAME) uses the shared database unless a screen test passes its own. Only
        ' numeric arguments are concatenated into the SQL.
        Return Scalar(If(strDB, DB_NAME), "SELECT LE_Value FROM tblNorleviaLanguageElements WHERE LE_LanguageID=1 AND LE_TypeID=" & intType & " AND LE_FieldID=" & intField & " AND LE_ParentID=" & lngID)
    End Function

    Private Shared Function NewProduct(strName As String) As Long
        Dim conn As SqlConnection = NewConnection()
        Dim strMsg As String = Nothing
        ' A top-level category named after the product (parent "0"), with fresh caches so the
        ' lookup goes to the database.
        Dim lngCat As Long = usrMainDataFileUpdate.RetrieveOrAddCATID(strName & " category", "", conn, "0", New Dictionary(Of String, Long), strMsg, 1)
        ' Product type "m" and update option 1, linked to that category. Only the new product ID
        ' is returned; the category ID is not kept.
        Return usrMainDataFileUpdate.RetrieveOrAddPRODID(strName, "", "", "", "m", conn, lngCat.ToString, New Dictionary(Of String, Long), New Dictionary(Of String, Integer), 1, strMsg)
    End Function

    <Fact>
    Public Sub Categories_BuildATreeAndUpdateOnlyWhenTheOptionSaysSo()
        ' sngNorleviaVersion is Shared, so each test that relies on version-dependent behaviour
        ' sets it itself instead of counting on test order.
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        ' One dictionary shared by all three calls, so each name added is cached for the calls
        ' that follow.
        Dim dic As New Dictionary(Of String, Long)
        Dim strMsg As String = Nothing
        Dim lngTop As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Kitchen", "all kitchen", conn, "0", dic, strMsg, 1)
        ' Each level passes the previous level's ID as text for its parent. Kitchen → Kettles →
        ' Electric kettles builds a three-deep tree.
        Dim lngMid As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Kettles", "kettles", conn, lngTop.ToString, dic, strMsg, 1)
        Dim lngLeaf As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Electric kettles", "electric", conn, lngMid.ToString, dic, strMsg, 1)
        Assert.True(lngTop > 0 AndAlso lngMid > 0 AndAlso lngLeaf > 0)
        ' Each child has a hierarchy row pointing at its direct parent, not at the top.
        Assert.Equal(lngMid, CLng(Scalar(DB_NAME, "SELECT CH_ParentID FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngLeaf)))
        Assert.Equal(lngTop, CLng(Scalar(DB_NAME, "SELECT CH_ParentID FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngMid)))
        ' The name is stored as a language element, not on the category row. The test reads it
        ' back through LE.
        Assert.Equal("Electric kettles", LE(3, lngLeaf, 1))
        ' After three calls the connection is Closed again, which shows each call closes what it
        ' opened.
        Assert.Equal(ConnectionState.Closed, conn.State)

        ' A later file finds it by name: option 1 leaves it alone, option 2 rewrites text and parent.
        Assert.Equal(lngLeaf, usrMainDataFileUpdate.RetrieveOrAddCATID("Electric kettles", "moved", conn, lngTop.ToString, New Dictionary(Of String, Long), strMsg, 1))
        ' Under option 1 the existing description "electric" stays, although "moved" was passed.
        ' The fresh dictionary above made the match come from the database by name.
        Assert.Equal("electric", LE(3, lngLeaf, 2))
        ' Option 2 with the same name returns the same ID but rewrites the description and the
        ' parent.
        Assert.Equal(lngLeaf, usrMainDataFileUpdate.RetrieveOrAddCATID("Electric kettles", "moved", conn, lngTop.ToString, New Dictionary(Of String, Long), strMsg, 2))
        Assert.Equal("moved", LE(3, lngLeaf, 2))
        ' The parent is now Kitchen, and the count below shows the old hierarchy row was replaced,
        ' not joined by a second one.
        Assert.Equal(lngTop, CLng(Scalar(DB_NAME, "SELECT CH_ParentID FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngLeaf)))
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngLeaf)))
    End Sub

    <Fact>
    Public Sub Products_AreAddedWithSupplierThenUpdated()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        Dim strMsg As String = Nothing
        ' Two top-level categories, so the second call for the same product can move its category
        ' link from one to the other.
        Dim lngCat1 As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Toasters", "", conn, "0", New Dictionary(Of String, Long), strMsg, 1)
        Dim lngCat2 As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Grills", "", conn, "0", New Dictionary(Of String, Long), strMsg, 1)
        ' Filled by RetrieveOrAddPRODID with supplier name → ID, letting the test read back the
        ' supplier ID it stored.
        Dim dicSupplier As New Dictionary(Of String, Integer)
        Dim blnNew As Boolean
        ' Option 2 on a product not yet in the database. blnNew comes back True, and the product,
        ' supplier and category link are all created.
        Dim lngID As Long = usrMainDataFileUpdate.RetrieveOrAddPRODID("Toaster T2", "two slots", "crisp", "Acme", "m", conn, lngCat1.ToString, New Dictionary(Of String, Long), dicSupplier, 2, strMsg, blnNew)
        Assert.True(blnNew)
        Assert.True(lngID > 0)
        ' The product row points at the supplier ID that the dictionary recorded.
        Assert.Equal(dicSupplier("Acme"), CInt(Scalar(DB_NAME, "SELECT P_SupplierID FROM tblNorleviaProducts WHERE P_ID=" & lngID)))
        Assert.Equal("Acme", Scalar(DB_NAME, "SELECT SUP_Name FROM tblNorleviaSuppliers WHERE SUP_ID=" & dicSupplier("Acme")))
        ' The third text argument, "crisp", is read back from the product's field 7 language
        ' element.
        Assert.Equal("crisp", LE(2, lngID, 7))
        Assert.Equal(lngCat1, CLng(Scalar(DB_NAME, "SELECT PCAT_CategoryID FROM tblNorleviaProductCategoryLink WHERE PCAT_ProductID=" & lngID)))

        ' The same name again, with new text, category 2 and an empty supplier cache. The product
        ' is found by name: blnNew is False and the ID is unchanged.
        Dim lngAgain As Long = usrMainDataFileUpdate.RetrieveOrAddPRODID("Toaster T2", "four slots", "crisp", "Acme", "m", conn, lngCat2.ToString, New Dictionary(Of String, Long), New Dictionary(Of String, Integer), 2, strMsg, blnNew)
        Assert.False(blnNew)
        Assert.Equal(lngID, lngAgain)
        ' Under option 2 the description is overwritten.
        Assert.Equal("four slots", LE(2, lngID, 2))
        ' The single category link now points at category 2.
        Assert.Equal(lngCat2, CLng(Scalar(DB_NAME, "SELECT PCAT_CategoryID FROM tblNorleviaProductCategoryLink WHERE PCAT_ProductID=" & lngID)))
        ' The empty cache made the supplier lookup hit the database, and it found the existing
        ' supplier instead of adding another.
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaSuppliers WHERE SUP_Name='Acme'")))
    End Sub

    <Fact>
    Public Sub Versions_GetTheirTaxRatesAndUpdatePriceAndQuantityOnlyInUpdateMode()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        Dim lngProduct As Long = NewProduct("Mixer M1")
        ' Maps a tax rate to its T_ID, shared by both calls, so the second version reuses the 17.5
        ' rate the first one stored.
        Dim dicTax As New Dictionary(Of Double, Integer)
        Dim strMsg As String = Nothing
        ' Price 19.5, quantity 5, tax rate 17.5, second rate 7.25 and extra "eco" are what the
        ' assertions below read back.
        Dim lngRed As Long = usrMainDataFileUpdate.AddUpdateVersion("Mixer red", "red", "MX-RED", lngProduct, "v"c, 19.5, 5, 1.25, 25, 17.5, 7.25, "eco", conn, dicTax, strMsg, 1)
        ' Same first rate, with 0 and "" for the second rate and the extra.
        Dim lngBlue As Long = usrMainDataFileUpdate.AddUpdateVersion("Mixer blue", "blue", "MX-BLUE", lngProduct, "v"c, 21.5, 3, 1.25, 25, 17.5, 0, "", conn, dicTax, strMsg, 1)
        Assert.True(lngRed > 0 AndAlso lngBlue > 0 AndAlso lngRed <> lngBlue)
        Dim intTax As Integer = CInt(Scalar(DB_NAME, "SELECT T_ID FROM tblNorleviaTaxRates WHERE T_Taxrate=17.5"))
        ' Two versions use 17.5, but the rate table holds one row for it.
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaTaxRates WHERE T_Taxrate=17.5")))
        Assert.Equal(intTax, CInt(Scalar(DB_NAME, "SELECT V_Tax FROM tblNorleviaVersions WHERE V_ID=" & lngBlue)))
        ' The second rate gets its own tax row, and the red version's V_Tax2 points at it.
        Assert.Equal(CInt(Scalar(DB_NAME, "SELECT T_ID FROM tblNorleviaTaxRates WHERE T_Taxrate=7.25")), CInt(Scalar(DB_NAME, "SELECT V_Tax2 FROM tblNorleviaVersions WHERE V_ID=" & lngRed)))
        Assert.Equal("eco", Scalar(DB_NAME, "SELECT V_TaxExtra FROM tblNorleviaVersions WHERE V_ID=" & lngRed))
        ' The version name goes to a language element under the version ID.
        Assert.Equal("Mixer red", LE(1, lngRed, 1))

        ' The same code again: option 1 keeps the stored values, option 2 writes the new price and quantity.
        Assert.Equal(lngRed, usrMainDataFileUpdate.AddUpdateVersion("Mixer red", "red", "MX-RED", lngProduct, "v"c, 18, 9, 1.25, 25, 17.5, 7.25, "eco", conn, dicTax, strMsg, 1))
        ' Option 1 left the stored price at 19.5.
        Assert.Equal(19.5, CDbl(Scalar(DB_NAME, "SELECT V_Price FROM tblNorleviaVersions WHERE V_ID=" & lngRed)), 3)
        ' Option 2 writes the new price and quantity onto the same row.
        Assert.Equal(lngRed, usrMainDataFileUpdate.AddUpdateVersion("Mixer red", "red", "MX-RED", lngProduct, "v"c, 18, 9, 1.25, 25, 17.5, 7.25, "eco", conn, dicTax, strMsg, 2))
        Assert.Equal(18.0, CDbl(Scalar(DB_NAME, "SELECT V_Price FROM tblNorleviaVersions WHERE V_ID=" & lngRed)), 3)
        Assert.Equal(9.0, CDbl(Scalar(DB_NAME, "SELECT V_Quantity FROM tblNorleviaVersions WHERE V_ID=" & lngRed)), 3)
    End Sub

    <Fact>
    Public Sub Attributes_AreAddedOnceAndValuesKeepTheirText()
        Dim conn As SqlConnection = NewConnection()
        Dim lngProduct As Long = NewProduct("Blender B1")
        Dim strMsg As String = Nothing
        ' Each lookup gets a fresh cache, so the second call finds "Colour" in the database and
        ' must return the same ID.
        Dim lngAttribute As Long = usrMainDataFileUpdate.RetrieveOrAddAttributeID("Colour", conn, New Dictionary(Of String, Integer), strMsg)
        Assert.True(lngAttribute > 0)
        Assert.Equal(lngAttribute, usrMainDataFileUpdate.RetrieveOrAddAttributeID("Colour", conn, New Dictionary(Of String, Integer), strMsg))
        ' This helper takes Integer IDs, hence the CInt conversions.
        Dim lngValue As Long = usrMainDataFileUpdate._AddAttributeValue(CInt(lngProduct), CInt(lngAttribute), "Red", conn, strMsg)
        Assert.True(lngValue > 0)
        ' The value text is stored as a language element under the value's ID.
        Assert.Equal("Red", LE(14, lngValue, 1))
        ' The value row ties the product to the attribute.
        Assert.Equal(lngAttribute, CLng(Scalar(DB_NAME, "SELECT ATTRIBV_AttributeID FROM tblNorleviaAttributeValues WHERE ATTRIBV_ProductID=" & lngProduct)))
    End Sub

    <Fact>
    Public Sub Options_AreCheckedAndLinkedToProductAndVersion_AndAFailedVersionIsDeleted()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        ' Group "Size" with display character "d" and sort value 1.
        Dim intGroup As Integer = usrMainDataFileUpdate.RetrieveOrAddOptionGroup("Size", "d"c, 1, conn, New Dictionary(Of String, Integer))
        ' Option "Large" in that group, not a checkbox, with price change 2.5.
        Dim intOption As Integer = usrMainDataFileUpdate.RetrieveOrAddOption(intGroup, "Large", False, 2.5, 0, 1, conn, New Dictionary(Of String, Integer))
        Assert.True(intGroup > 0 AndAlso intOption > 0)
        ' Repeating both calls with empty caches returns the same IDs, so nothing is duplicated.
        Assert.Equal(intGroup, usrMainDataFileUpdate.RetrieveOrAddOptionGroup("Size", "d"c, 1, conn, New Dictionary(Of String, Integer)))
        Assert.Equal(intOption, usrMainDataFileUpdate.RetrieveOrAddOption(intGroup, "Large", False, 2.5, 0, 1, conn, New Dictionary(Of String, Integer)))

        ' Both are filled by IsValidOption through ByRef arguments.
        Dim strIDs As String = Nothing
        Dim strMsg As String = Nothing
        Assert.True(usrMainDataFileUpdate.IsValidOption("Size", "Large", conn, strIDs, strMsg))
        ' On success the IDs come back as "group:option", for example "7:12".
        Assert.Equal(intGroup & ":" & intOption, strIDs)
        ' A known group with an unknown option fails, and the message names the missing option
        ' value.
        Assert.False(usrMainDataFileUpdate.IsValidOption("Size", "Huge", conn, strIDs, strMsg))
        Assert.Contains("Can't find option value (Huge)", strMsg)
        ' An unknown group fails before the option is looked at, and the message names the group.
        Assert.False(usrMainDataFileUpdate.IsValidOption("Shape", "Large", conn, strIDs, strMsg))
        Assert.Contains("Can't find option group (Shape)", strMsg)

        Dim lngProduct As Long = NewProduct("Shirt S1")
        ' A version of type "c" to link the option to.
        Dim lngVersion As Long = usrMainDataFileUpdate.AddUpdateVersion("Shirt large", "", "SH-L", lngProduct, "c"c, 10, 1, 0, 0, 0, 0, "", conn, New Dictionary(Of Double, Integer), strMsg, 1)
        For i As Integer = 1 To 2
            ' Called twice with the same IDs, it succeeds both times. The counts below show each
            ' link table still holds one row.
            Assert.True(usrMainDataFileUpdate.AddProductVersionOption(conn, CInt(lngProduct), lngVersion, intGroup, intOption, "Size:Large", strMsg))
        Next
        ' Links are kept at three levels: product–group, product–option and version–option.
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaProductOptionGroupLink WHERE P_OPTG_ProductID=" & lngProduct & " AND P_OPTG_OptionGroupID=" & intGroup)))
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaProductOptionLink WHERE P_OPT_ProductID=" & lngProduct & " AND P_OPT_OptionID=" & intOption)))
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaVersionOptionLink WHERE V_OPT_VersionID=" & lngVersion & " AND V_OPT_OptionID=" & intOption)))

        ' The import deletes the version when linking an option fails; the connection arrives closed.
        Assert.Equal(ConnectionState.Closed, conn.State)
        ' Succeeds on a Closed connection, as the import requires, and removes the version row.
        Assert.True(usrMainDataFileUpdate.DeleteVersion(lngVersion, conn))
        Assert.Equal(0L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaVersions WHERE V_ID=" & lngVersion)))
    End Sub

    <Fact>
    Public Sub BaseVersion_IsAddedAtTheLowestPriceWithCombinationPricing()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        Dim lngProduct As Long = NewProduct("Hat H1")
        Dim strMsg As String = Nothing
        ' Two "c" versions at 12 and 9.5 for the same product.
        usrMainDataFileUpdate.AddUpdateVersion("Hat small", "", "HAT-S", lngProduct, "c"c, 12, 4, 0.3, 0, 0, 0, "", conn, New Dictionary(Of Double, Integer), strMsg, 1)
        usrMainDataFileUpdate.AddUpdateVersion("Hat large", "", "HAT-L", lngProduct, "c"c, 9.5, 4, 0.3, 0, 0, 0, "", conn, New Dictionary(Of Double, Integer), strMsg, 1)
        ' Takes the product names as an SQL-ready, quoted list.
        usrMainDataFileUpdate.AddBaseVersionForProducts("'Hat H1'", conn)
        ' The base version's code is the product ID followed by "_Base"; product 42 gives
        ' "42_Base".
        Dim strBase As String = "SELECT {0} FROM tblNorleviaVersions WHERE V_CodeNumber='" & lngProduct & "_Base'"
        Assert.Equal("b", Scalar(DB_NAME, String.Format(strBase, "V_Type")))
        ' The base version takes the lower of the two prices, 9.5 rather than 12.
        Assert.Equal(9.5, CDbl(Scalar(DB_NAME, String.Format(strBase, "V_Price"))), 3)
        Assert.Equal("1", Scalar(DB_NAME, "SELECT OCV_Value FROM tblNorleviaObjectConfigValue WHERE OCV_ObjectConfigID=4 AND OCV_ParentID=" & lngProduct))
    End Sub

    <Fact>
    Public Sub Triggers_AreSwitchedOffAndOnAndAFailureIsReported()
        Dim conn As SqlConnection = NewConnection()
        ' Returns True when the triggers could be disabled. The pair must be called in this order
        ' so the triggers end up on again.
        Assert.True(usrMainDataFileUpdate.DisableNorleviaTriggers(conn))
        usrMainDataFileUpdate.EnableNorleviaTriggers(conn)
        Assert.Equal(ConnectionState.Closed, conn.State)
        ' Port 1 on the loopback address with a 2-second timeout cannot connect. Disabling reports
        ' False instead of throwing.
        Assert.False(usrMainDataFileUpdate.DisableNorleviaTriggers(New SqlConnection("Data Source=127.0.0.1,1;Initial Catalog=x;uid=sa;password=pw;Connect Timeout=2")))
    End Sub

#End Region

#Region "Screen"

    Private Shared Sub Click(btn As Button)
        ' OnClick is protected, so reflection is used to raise Click directly. PerformClick would
        ' do nothing for a button that cannot be selected, such as one on a form that is never
        ' shown.
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(btn, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Screen_ConnectsShowsVersionAppliesStep3RulesAndStartsOver()
        Using c As New usrMainDataFileUpdate()
            ' Must run before the control's state is checked or changed.
            c.LoadUserControl()
            ' Step 2 stays locked until the connection has been tested.
            Assert.False(c.btnNextToStep2.Enabled)
            With c.usrDestinationDetails
                .ServerName = SERVER
                .DatabaseName = DB_NAME
                .UserName = "sa"
                .Password = "pw"
                .TestConnection()
            End With
            ' U+2714 is the check mark, followed by the version with four decimals, here "
            ' Norlevia v2.9010".
            Assert.Equal(ChrW(&H2714) & " Norlevia v" & CSng(Val(DB_VERSION)).ToString("F4"), c.lblStep1Info.Text)
            Assert.True(c.btnNextToStep2.Enabled)

            ' Clicking through reflection reaches step 3 straight from step 1.
            Click(c.btnNextToStep3)
            Assert.Same(c.tbStep3, c.tcMainContainer.SelectedTab)
            ' Update stays disabled until an update option is chosen. Index 2 enables it and shows
            ' "Update duplicates".
            Assert.False(c.btnUpdate.Enabled)
            c.cmbUpdateOption.SelectedIndex = 2
            Assert.True(c.btnUpdate.Enabled)
            Assert.Equal("✔ Update duplicates", c.lblStep3Info.Text)
            ' Importing images needs both folders chosen first.
            c.chkImportImages.Checked = True
            ' Ticking image import enables the folder group.
            Assert.True(c.gbBrowseImages.Enabled)
            ' With images ticked and no folders chosen, Update stays disabled even after picking
            ' option 1.
            c.cmbUpdateOption.SelectedIndex = 1
            Assert.False(c.btnUpdate.Enabled)

            ' Restart must return every step to its starting state, including the connection's
            ' tested flag.
            Click(c.btnRestart)
            Assert.Same(c.tbStep1, c.tcMainContainer.SelectedTab)
            Assert.Equal("", c.lblStep1Info.Text)
            Assert.False(c.btnNextToStep2.Enabled)
            Assert.Equal(0, c.cmbUpdateOption.SelectedIndex)
            Assert.False(c.chkImportImages.Checked)
            Assert.False(c.usrDestinationDetails.IsTestedSuccessfully)
        End Using
    End Sub

    ''' <summary>
    ''' Thirty-four headings, split on spaces. Their order is the column order of every CSV and data
    ''' sheet the screen tests write.
    ''' </summary>
    Private Shared ReadOnly DataColumns As String() = ("V_CodeNumber V_Name1 V_Desc1 V_Image V_Price V_Quantity V_Weight V_RRP T_TaxRate T_TaxRate2 V_TaxExtra V_Type " &
        "CAT5_Name1 CAT5_Desc1 CAT5_Image CAT4_Name1 CAT4_Desc1 CAT4_Image CAT3_Name1 CAT3_Desc1 CAT3_Image CAT2_Name1 CAT2_Desc1 CAT2_Image CAT1_Name1 CAT1_Desc1 CAT1_Image " &
        "P_Name1 P_Desc1 P_Image P_Strapline1 Supplier Attributes Options").Split(" "c)

    ''' <summary>A data sheet row in DataColumns order; the columns not given stay empty.</summary>
    Private Shared Function SheetRow(strCode As String, strPrice As String, strType As String, strCat5 As String, strCat4 As String, strProduct As String, strAttributes As String, strOptions As String) As String()
        ' Fixed values for each row: name is the code plus " name", quantity 3, tax 20, and the
        ' supplier. Rows are joined with ",", so no value here may contain a comma; attributes and
        ' options use "||" and "{{ }}" instead.
        Dim values As New Dictionary(Of String, String) From {{"V_CodeNumber", strCode}, {"V_Name1", strCode & " name"}, {"V_Price", strPrice}, {"V_Quantity", "3"}, {"T_TaxRate", "20"},
            {"V_Type", strType}, {"CAT5_Name1", strCat5}, {"CAT4_Name1", strCat4}, {"P_Name1", strProduct}, {"Supplier", "Acme"}, {"Attributes", strAttributes}, {"Options", strOptions}}
        ' Headings with no entry get "", so each row has exactly DataColumns.Length cells.
        Return DataColumns.Select(Function(col) If(values.ContainsKey(col), values(col), "")).ToArray()
    End Function

    ''' <summary>Adds sheet strName with the rows; empty values leave the cell out.</summary>
    Private Shared Sub WriteSheet(wb As NPOI.SS.UserModel.IWorkbook, strName As String, rows As String()())
        Dim ws As NPOI.SS.UserModel.ISheet = wb.CreateSheet(strName)
        For i As Integer = 0 To rows.Length - 1
            Dim row As NPOI.SS.UserModel.IRow = ws.CreateRow(i)
            For j As Integer = 0 To rows(i).Length - 1
                ' Empty strings create no cell, so the sheet has truly blank cells rather than
                ' cells holding empty text.
                If rows(i)(j) <> "" Then row.CreateCell(j).SetCellValue(rows(i)(j))
            Next
        Next
    End Sub

    ''' <summary>A path for strName in a new folder of its own (see NewFolder).</summary>
    Private Shared Function NewFilePath(strName As String) As String
        ' A folder of its own per call, so tests that reuse a name such as products.csv never
        ' share a file.
        Return IO.Path.Combine(NewFolder(), strName)
    End Function

    ''' <summary>Clicks the file button and picks strFile in the open-file dialog, as a user does.</summary>
    Private Shared Sub ChooseFile(c As usrMainDataFileUpdate, strFile As String)
        ' Points General.strLatestUsedPath at the file's folder before the dialog opens.
        General.strLatestUsedPath = IO.Path.GetDirectoryName(strFile)
        ' The 200 ms timer ticks on the UI thread while the modal dialog runs its own message
        ' loop. That lets it fill in the dialog even though Click below does not return until the
        ' dialog closes.
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   ' The dialog is found by its title. ToList takes a copy so
                                   ' closing it does not change the collection being looped over.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Text = "Open Excel or CSV File").ToList()
                                       ' The editable combo box is the file-name box. Setting its
                                       ' text names the file as typing would.
                                       f.Controls.OfType(Of ComboBox).First(Function(cb) cb.DropDownStyle = ComboBoxStyle.DropDown).Text = strFile
                                       f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                   Next
                               End Sub
            ' Started before the click, because the click blocks until the dialog is closed.
            ' Disposing the timer stops any further ticks.
            t.Start()
            Click(c.btnSelectFile)
        End Using
    End Sub

    ''' <summary>Steps 1 to 4 from the start: connect to strDB, choose the file (an .xls with its
    ''' Data sheet and Options sheet), pick the update option and update; returns the message boxes.</summary>
    Private Shared Function ImportFile(c As usrMainDataFileUpdate, strDB As String, strFile As String, intOption As Integer) As List(Of String)
        ' Restart first so the same control can run ImportFile several times in a row.
        Click(c.btnRestart)
        With c.usrDestinationDetails
            .ServerName = SERVER
            .DatabaseName = strDB
            .UserName = "sa"
            .Password = "pw"
            .TestConnection()
        End With
        Click(c.btnNextToStep2)
        ChooseFile(c, strFile)
        ' Only .xls files have sheets to pick: the Data sheet and the product options box are set;
        ' a .csv skips both.
        If strFile.EndsWith(".xls") Then
            c.cbDataSheets.SelectedItem = "Data"
            c.chkProductOptions.Checked = True
        End If
        Click(c.btnNextToStep3)
        c.cmbUpdateOption.SelectedIndex = intOption
        ' MessageBoxesOf collects the texts of the message boxes shown during the update click.
        Return MessageBoxesOf(Sub() Click(c.btnUpdate))
    End Function

    <Fact>
    Public Sub Screen_ImportsACsvFileAndUpdatesItOnTheNextImport()
        ' Each screen test makes its own database, because they assert totals over whole tables.
        Dim strDB As String = NewNorleviaDb("scr", DB_VERSION)
        Dim strCsv As String = NewFilePath("products.csv")
        ' KT-100 and KT-101 share product Kettle K1. TS-200 has no version type and a different
        ' CAT4.
        IO.File.WriteAllLines(strCsv, {DataColumns,
            SheetRow("KT-100", "29.99", "v", "Kitchen", "Kettles", "Kettle K1", "Colour{{Silver}}||Power{{2200W}}", ""),
            SheetRow("KT-101", "31.5", "v", "Kitchen", "Kettles", "Kettle K1", "Colour{{Black}}||Power{{2200W}}", ""),
            SheetRow("TS-200", "19", "", "Kitchen", "Toasters", "Toaster T2", "", "")}.Select(Function(r) String.Join(",", r)))
        Using c As New usrMainDataFileUpdate()
            c.LoadUserControl()
            ' The only message box is the finish message, and step 2 and step 4 show their check
            ' marks.
            Assert.Equal({"Transfer Finished: The update is complete"}, ImportFile(c, strDB, strCsv, 1))
            Assert.Equal("✔ Product Data Update", c.lblStep2Info.Text)
            Assert.Equal("✔ Update complete", c.lblStep4Info.Text)
            Dim lngKettle As Long = CLng(Scalar(strDB, "SELECT V_ProductID FROM tblNorleviaVersions WHERE V_CodeNumber='KT-101'"))
            ' Both kettle rows resolve to one product.
            Assert.Equal(lngKettle, CLng(Scalar(strDB, "SELECT V_ProductID FROM tblNorleviaVersions WHERE V_CodeNumber='KT-100'")))
            Assert.Equal("Kettle K1", LE(2, lngKettle, 1, strDB))
            Assert.Equal(31.5, CDbl(Scalar(strDB, "SELECT V_Price FROM tblNorleviaVersions WHERE V_CodeNumber='KT-101'")), 3)
            Dim lngKettles As Long = CLng(Scalar(strDB, "SELECT PCAT_CategoryID FROM tblNorleviaProductCategoryLink WHERE PCAT_ProductID=" & lngKettle))
            ' The product is linked to the deepest category, Kettles, whose parent is Kitchen.
            Assert.Equal("Kettles", LE(3, lngKettles, 1, strDB))
            Assert.Equal("Kitchen", LE(3, CLng(Scalar(strDB, "SELECT CH_ParentID FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngKettles)), 1, strDB))
            ' MAX(ATTRIBV_ID) is the last value added for the kettle. Its text is 2200W, taken
            ' from the second attribute in the last kettle row.
            Assert.Equal("2200W", LE(14, CLng(Scalar(strDB, "SELECT MAX(ATTRIBV_ID) FROM tblNorleviaAttributeValues WHERE ATTRIBV_ProductID=" & lngKettle)), 1, strDB))

            ' Importing it again with "update duplicates" finds every item; each run's summary counts only its own updates.
            For i As Integer = 1 To 2
                Assert.Equal({"Transfer Finished: The update is complete"}, ImportFile(c, strDB, strCsv, 2))
                ' Kitchen, Kettles and Toasters are all found. The counts are the same on both
                ' passes, so each run resets its counters.
                Assert.Equal(3, usrMainDataFileUpdate.intUpdatedCategories)
                ' Kettle K1 and Toaster T2.
                Assert.Equal(2, usrMainDataFileUpdate.intUpdatedProducts)
            Next
            ' Two imports later there are still 2 products and 3 versions, so nothing was added
            ' twice.
            Assert.Equal(2L, CLng(Scalar(strDB, "SELECT COUNT(*) FROM tblNorleviaProducts")))
            Assert.Equal(3L, CLng(Scalar(strDB, "SELECT COUNT(*) FROM tblNorleviaVersions")))
        End Using
    End Sub

    <Fact>
    Public Sub Screen_ClearAllProductDataThenImportAddsTheProductsAgain()
        Dim strDB As String = NewNorleviaDb("scr", DB_VERSION)
        Dim strCsv As String = NewFilePath("products.csv")
        IO.File.WriteAllLines(strCsv, {DataColumns, SheetRow("SH-B", "10", "v", "Clothing", "Shirts", "Shirt S1", "", "")}.Select(Function(r) String.Join(",", r)))
        Using c As New usrMainDataFileUpdate()
            c.LoadUserControl()
            ' A first import with option 1 fills the database. The second import, with option 3,
            ' runs the clear script first and imports again.
            ImportFile(c, strDB, strCsv, 1)
            ' The clear script leaves the cleared rows' language elements; the new IDs must not meet them.
            Assert.Equal({"Transfer Finished: The update is complete"}, ImportFile(c, strDB, strCsv, 3))
        End Using
        ' After clearing and re-importing there is one product, and its name is found under its
        ' new ID.
        Assert.Equal(1L, CLng(Scalar(strDB, "SELECT COUNT(*) FROM tblNorleviaProducts")))
        Assert.Equal("Shirt S1", LE(2, CLng(Scalar(strDB, "SELECT V_ProductID FROM tblNorleviaVersions WHERE V_CodeNumber='SH-B'")), 1, strDB))
    End Sub

    <Fact>
    Public Sub Screen_ImportsAnXlsWithItsOptionsSheet()
        Dim strDB As String = NewNorleviaDb("scr", DB_VERSION)
        Dim strXls As String = NewFilePath("shirts.xls")
        Dim wb As New NPOI.HSSF.UserModel.HSSFWorkbook
        WriteSheet(wb, "Data", {DataColumns,
            SheetRow("SH-B", "10", "b", "Clothing", "Shirts", "Shirt S1", "", ""),
            SheetRow("SH-S-R", "12", "c", "Clothing", "Shirts", "Shirt S1", "", "Size{{Small}}||Colour{{Red}}"),
            SheetRow("SH-L-B", "14.5", "c", "Clothing", "Shirts", "Shirt S1", "", "Size{{Large}}||Colour{{Blue}}"),
            SheetRow("CP-1", "8", "c", "Clothing", "Hats", "Cap C1", "", "Size{{Large}}")})
        Dim strOptionColumns As String = "OptionGroup_Name OptionGroup_Display OptionGroup_SortValue Option_Name Option_IsCheckBox Option_PriceChange Option_WeightChange Option_SortValue"
        ' Each line is split on spaces. Dropdown and List become display types "d" and "l", as the
        ' query below shows; Large adds 2.5 and Blue adds 1.
        WriteSheet(wb, "Options", {strOptionColumns, "Size Dropdown 1 Small 0 0 0 1", "Size Dropdown 1 Large 0 2.5 0 2",
            "Colour List 2 Red 0 0 0 1", "Colour List 2 Blue 0 1 0 2"}.Select(Function(r) r.Split(" "c)).ToArray())
        Using fs As New IO.FileStream(strXls, IO.FileMode.Create)
            wb.Write(fs)
        End Using
        Using c As New usrMainDataFileUpdate()
            c.LoadUserControl()
            Assert.Equal({"Transfer Finished: The update is complete"}, ImportFile(c, strDB, strXls, 1))
            ' With an options sheet, step 2 shows a second line for the options import.
            Assert.Equal("✔ Product data Update" & vbCrLf & "✔ Import options", c.lblStep2Info.Text)
            Assert.Equal("✔ Update complete", c.lblStep4Info.Text)
        End Using
        ' Groups are stored in the order the sheet lists them.
        Assert.Equal({"d Size", "l Colour"}, Execute(strDB, "SELECT OPTG_OptionDisplayType, OPTG_BackendName FROM tblNorleviaOptionGroups ORDER BY OPTG_ID").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
        ' Large's price change of 2.5 is stored on the option.
        Assert.Equal(2.5, CDbl(Scalar(strDB, "SELECT OPT_DefPriceChange FROM tblNorleviaOptions O JOIN tblNorleviaLanguageElements ON LE_TypeID=5 AND LE_FieldID=1 AND LE_ParentID=O.OPT_ID WHERE LE_Value='Large'")), 3)
        ' SH-L-B is linked to both of its options, Blue and Large.
        Assert.Equal({"Blue", "Large"}, Execute(strDB, "SELECT LE_Value FROM tblNorleviaVersionOptionLink JOIN tblNorleviaVersions ON V_ID=V_OPT_VersionID " &
            "JOIN tblNorleviaLanguageElements ON LE_TypeID=5 AND LE_FieldID=1 AND LE_ParentID=V_OPT_OptionID WHERE V_CodeNumber='SH-L-B' ORDER BY LE_Value").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        ' Shirt S1 brings its base version; Cap C1, which has none in the file, gets one added.
        Assert.Equal({"CP-1 c", "SH-B b", "SH-L-B c", "SH-S-R c"}, Execute(strDB, "SELECT V_CodeNumber, V_Type FROM tblNorleviaVersions WHERE V_CodeNumber NOT LIKE '%_Base' ORDER BY V_CodeNumber").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
        Dim lngCap As Long = CLng(Scalar(strDB, "SELECT V_ProductID FROM tblNorleviaVersions WHERE V_CodeNumber='CP-1'"))
        ' Cap C1 had only a "c" version in the sheet, so a base version coded with its product ID
        ' was added.
        Assert.Equal("b", Scalar(strDB, "SELECT V_Type FROM tblNorleviaVersions WHERE V_CodeNumber='" & lngCap & "_Base'"))
    End Sub

    ''' <summary>A "B" version type is a base version, a row without category or product is skipped
    ''' rather than put under the row before's product, and an option version with no options is imported.</summary>
    <Fact>
    Public Sub Screen_EachRowIsJudgedOnItsOwnCells()
        Dim strDB As String = NewNorleviaDb("scr", DB_VERSION)
        Dim strCsv As String = NewFilePath("rows.csv")
        ' JK-B has type "B" in upper case, LP-2 has no categories, LP-3 has no product, and MG-C
        ' is an ordinary "c" version.
        IO.File.WriteAllLines(strCsv, {DataColumns,
            SheetRow("JK-B", "40", "B", "Clothing", "Jackets", "Jacket J1", "", ""),
            SheetRow("LP-2", "6", "v", "", "", "Lamp L2", "", ""),
            SheetRow("LP-3", "7", "v", "Garden", "Lamps", "", "", ""),
            SheetRow("MG-C", "8", "c", "Kitchen", "Mugs", "Mug M1", "", "")}.Select(Function(r) String.Join(",", r)))
        Using c As New usrMainDataFileUpdate()
            c.LoadUserControl()
            ' Option 1. Only the database contents and counters are checked afterwards.
            ImportFile(c, strDB, strCsv, 1)
        End Using
        ' Only Mug M1 gets a base version added.
        Assert.Equal({"JK-B", "MG-C"}, Execute(strDB, "SELECT V_CodeNumber FROM tblNorleviaVersions WHERE V_CodeNumber NOT LIKE '%_Base' ORDER BY V_CodeNumber").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        ' One base version was added, for Mug M1. JK-B already counts as the base version of its
        ' own product.
        Assert.Equal(1L, usrMainDataFileUpdate.intAddedBaseVersions)
    End Sub

    <Fact>
    Public Sub Screen_AFileWithOnlyItsHeadingRowImportsNothingAndFinishes()
        Dim strDB As String = NewNorleviaDb("scr", DB_VERSION)
        Dim strCsv As String = NewFilePath("products.csv")
        ' Only the heading row, so the data has zero rows.
        IO.File.WriteAllLines(strCsv, {String.Join(",", DataColumns)})
        Using c As New usrMainDataFileUpdate()
            c.LoadUserControl()
            ' An empty file still ends with the normal finish message instead of an error.
            Assert.Equal({"Transfer Finished: The update is complete"}, ImportFile(c, strDB, strCsv, 1))
        End Using
        ' Nothing was written, and no base versions were created either.
        Assert.Equal(0L, CLng(Scalar(strDB, "SELECT COUNT(*) FROM tblNorleviaVersions")))
    End Sub

#End Region

End Class
