Imports System.Data.SqlClient
Imports NorlaZo

''' <summary>
''' The command-line import (MainModule.Main with arguments) and the per-row database helpers of
''' usrMainDataFileUpdate, run against the SQL Server stand-in (stubs/SqlServer); the file is read
''' through the OLE DB stand-in (stubs/OleDb).
''' </summary>
Public Class DataFileUpdateTests

    Private Const DB_VERSION As String = "2.901"
    Private Shared ReadOnly DB_NAME As String = NewNorleviaDb("df", DB_VERSION)
    Private Shared ReadOnly DB_OTHER As String = NewDb("df")

    ''' <summary>Runs Sub Main with /output:display and returns what it wrote.</summary>
    Private Shared Function RunCommandLine(ParamArray args As String()) As String
        Dim sw As New IO.StringWriter
        Dim oldOut As IO.TextWriter = Console.Out
        Console.SetOut(sw)
        Try
            MainModule.Main({"/output:display"}.Concat(args).ToArray())
        Finally
            Console.SetOut(oldOut)
        End Try
        Return sw.ToString()
    End Function

    Private Shared Function DbArgs(strDB As String) As String()
        Return {"/mode:update", "/dbserver:" & SERVER, "/dbuser:sa", "/dbpass:pw", "/dbname:" & strDB}
    End Function

#Region "Command line"

    <Fact>
    Public Sub CommandLine_HelpShowsTheSwitches()
        Dim s As String = RunCommandLine("/help")
        Assert.Contains("/MODE:[ignore|update|deleteall]", s)
        Assert.Contains("/NORLEVIAIMAGESFOLDER:[folderpath]", s)
        Assert.DoesNotContain("Checking parameters", s)
    End Sub

    <Fact>
    Public Sub CommandLine_ReportsUnknownModeAndEachMissingSwitch()
        Dim s As String = RunCommandLine("/mode:sometimes", "/file:prices.xls")
        Assert.Contains("Invalid parameter -> sometimes", s)
        For Each strSwitch As String In {"/dbuser:", "/dbpass:", "/dbserver:", "/dbname:", "/datasheet:"}
            Assert.Contains("Required parameter -> " & strSwitch, s)
        Next
        Assert.DoesNotContain("Testing connection", s)

        s = RunCommandLine("/mode:update", "/usewindowsauth", "/bogus")
        Assert.Contains("UNKNOWN PARAMETER ->/bogus", s)
    End Sub

    <Fact>
    Public Sub CommandLine_ImagesFolderSwitchTakesTheWholePath()
        RunCommandLine("/norleviaimagesfolder:/srv/images")
        Assert.Equal("/srv/images", usrMainDataFileUpdate.IMAGE_UPLOADS_FOLDER)
    End Sub

    <Fact>
    Public Sub CommandLine_RefusesADatabaseThatIsNotNorlevia()
        Dim s As String = RunCommandLine(DbArgs(DB_OTHER).Concat({"/file:none.csv"}).ToArray())
        Assert.Contains("Norlevia Database Check Error", s)
        Assert.DoesNotContain("Checking file location", s)
    End Sub

    <Fact>
    Public Sub CommandLine_NorleviaDatabase_ChecksFileAndImagesFolder()
        Dim strMissing As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".csv")
        Dim s As String = RunCommandLine(DbArgs(DB_NAME).Concat({"/file:" & strMissing}).ToArray())
        Assert.Contains(" v" & CSng(Val(DB_VERSION)) & " [ok]", s)
        Assert.Contains("File doesn't exist -> " & strMissing, s)

        ' An existing CSV is read (the first row after the header is not counted), then the
        ' missing images folder stops the run.
        Dim strCsv As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(strCsv, "V_CodeNumber,V_Price" & vbCrLf & "code,price" & vbCrLf & "A1,""1,5""" & vbCrLf & "A2,2" & vbCrLf)
        Dim s2 As String = RunCommandLine(DbArgs(DB_NAME).Concat({"/file:" & strCsv, "/norleviaimagesfolder:/no/such/folder", "/test"}).ToArray())
        Assert.Contains("Attempting to read file", s2)
        Assert.Contains("[Data Sheet] 2 records/lines detected.", s2)
        Assert.Contains("Mode set to -> Version quantity or price update.", s2)
        Assert.Contains("Norlevia images folder doesn't exist", s2)
        Assert.DoesNotContain("TESTS DONE", s2)
    End Sub

#End Region

#Region "Per-row database helpers"

    Private Shared Function NewConnection() As SqlConnection
        Return New SqlConnection(ConnString(DB_NAME))
    End Function

    ''' <summary>Language 1 text of field intField of the item (LE type intType).</summary>
    Private Shared Function LE(intType As Integer, lngID As Long, intField As Integer) As Object
        Return Scalar(DB_NAME, "SELECT LE_Value FROM tblNorleviaLanguageElements WHERE LE_LanguageID=1 AND LE_TypeID=" & intType & " AND LE_FieldID=" & intField & " AND LE_ParentID=" & lngID)
    End Function

    Private Shared Function NewProduct(strName As String) As Long
        Dim conn As SqlConnection = NewConnection()
        Dim strMsg As String = Nothing
        Dim lngCat As Long = usrMainDataFileUpdate.RetrieveOrAddCATID(strName & " category", "", conn, "0", New Dictionary(Of String, Long), strMsg, 1)
        Return usrMainDataFileUpdate.RetrieveOrAddPRODID(strName, "", "", "", "m", conn, lngCat.ToString, New Dictionary(Of String, Long), New Dictionary(Of String, Integer), 1, strMsg)
    End Function

    <Fact>
    Public Sub Categories_BuildATreeAndUpdateOnlyWhenTheOptionSaysSo()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        Dim dic As New Dictionary(Of String, Long)
        Dim strMsg As String = Nothing
        Dim lngTop As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Kitchen", "all kitchen", conn, "0", dic, strMsg, 1)
        Dim lngMid As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Kettles", "kettles", conn, lngTop.ToString, dic, strMsg, 1)
        Dim lngLeaf As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Electric kettles", "electric", conn, lngMid.ToString, dic, strMsg, 1)
        Assert.True(lngTop > 0 AndAlso lngMid > 0 AndAlso lngLeaf > 0)
        Assert.Equal(lngMid, CLng(Scalar(DB_NAME, "SELECT CH_ParentID FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngLeaf)))
        Assert.Equal(lngTop, CLng(Scalar(DB_NAME, "SELECT CH_ParentID FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngMid)))
        Assert.Equal("Electric kettles", LE(3, lngLeaf, 1))
        Assert.Equal(ConnectionState.Closed, conn.State)

        ' A later file finds it by name: option 1 leaves it alone, option 2 rewrites text and parent.
        Assert.Equal(lngLeaf, usrMainDataFileUpdate.RetrieveOrAddCATID("Electric kettles", "moved", conn, lngTop.ToString, New Dictionary(Of String, Long), strMsg, 1))
        Assert.Equal("electric", LE(3, lngLeaf, 2))
        Assert.Equal(lngLeaf, usrMainDataFileUpdate.RetrieveOrAddCATID("Electric kettles", "moved", conn, lngTop.ToString, New Dictionary(Of String, Long), strMsg, 2))
        Assert.Equal("moved", LE(3, lngLeaf, 2))
        Assert.Equal(lngTop, CLng(Scalar(DB_NAME, "SELECT CH_ParentID FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngLeaf)))
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID=" & lngLeaf)))
    End Sub

    <Fact>
    Public Sub Products_AreAddedWithSupplierThenUpdated()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        Dim strMsg As String = Nothing
        Dim lngCat1 As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Toasters", "", conn, "0", New Dictionary(Of String, Long), strMsg, 1)
        Dim lngCat2 As Long = usrMainDataFileUpdate.RetrieveOrAddCATID("Grills", "", conn, "0", New Dictionary(Of String, Long), strMsg, 1)
        Dim dicSupplier As New Dictionary(Of String, Integer)
        Dim blnNew As Boolean
        Dim lngID As Long = usrMainDataFileUpdate.RetrieveOrAddPRODID("Toaster T2", "two slots", "crisp", "Acme", "m", conn, lngCat1.ToString, New Dictionary(Of String, Long), dicSupplier, 2, strMsg, blnNew)
        Assert.True(blnNew)
        Assert.True(lngID > 0)
        Assert.Equal(dicSupplier("Acme"), CInt(Scalar(DB_NAME, "SELECT P_SupplierID FROM tblNorleviaProducts WHERE P_ID=" & lngID)))
        Assert.Equal("Acme", Scalar(DB_NAME, "SELECT SUP_Name FROM tblNorleviaSuppliers WHERE SUP_ID=" & dicSupplier("Acme")))
        Assert.Equal("crisp", LE(2, lngID, 7))
        Assert.Equal(lngCat1, CLng(Scalar(DB_NAME, "SELECT PCAT_CategoryID FROM tblNorleviaProductCategoryLink WHERE PCAT_ProductID=" & lngID)))

        Dim lngAgain As Long = usrMainDataFileUpdate.RetrieveOrAddPRODID("Toaster T2", "four slots", "crisp", "Acme", "m", conn, lngCat2.ToString, New Dictionary(Of String, Long), New Dictionary(Of String, Integer), 2, strMsg, blnNew)
        Assert.False(blnNew)
        Assert.Equal(lngID, lngAgain)
        Assert.Equal("four slots", LE(2, lngID, 2))
        Assert.Equal(lngCat2, CLng(Scalar(DB_NAME, "SELECT PCAT_CategoryID FROM tblNorleviaProductCategoryLink WHERE PCAT_ProductID=" & lngID)))
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaSuppliers WHERE SUP_Name='Acme'")))
    End Sub

    <Fact>
    Public Sub Versions_GetTheirTaxRatesAndUpdatePriceAndQuantityOnlyInUpdateMode()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        Dim lngProduct As Long = NewProduct("Mixer M1")
        Dim dicTax As New Dictionary(Of Double, Integer)
        Dim strMsg As String = Nothing
        Dim lngRed As Long = usrMainDataFileUpdate.AddUpdateVersion("Mixer red", "red", "MX-RED", lngProduct, "v"c, 19.5, 5, 1.25, 25, 17.5, 7.25, "eco", conn, dicTax, strMsg, 1)
        Dim lngBlue As Long = usrMainDataFileUpdate.AddUpdateVersion("Mixer blue", "blue", "MX-BLUE", lngProduct, "v"c, 21.5, 3, 1.25, 25, 17.5, 0, "", conn, dicTax, strMsg, 1)
        Assert.True(lngRed > 0 AndAlso lngBlue > 0 AndAlso lngRed <> lngBlue)
        Dim intTax As Integer = CInt(Scalar(DB_NAME, "SELECT T_ID FROM tblNorleviaTaxRates WHERE T_Taxrate=17.5"))
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaTaxRates WHERE T_Taxrate=17.5")))
        Assert.Equal(intTax, CInt(Scalar(DB_NAME, "SELECT V_Tax FROM tblNorleviaVersions WHERE V_ID=" & lngBlue)))
        Assert.Equal(CInt(Scalar(DB_NAME, "SELECT T_ID FROM tblNorleviaTaxRates WHERE T_Taxrate=7.25")), CInt(Scalar(DB_NAME, "SELECT V_Tax2 FROM tblNorleviaVersions WHERE V_ID=" & lngRed)))
        Assert.Equal("eco", Scalar(DB_NAME, "SELECT V_TaxExtra FROM tblNorleviaVersions WHERE V_ID=" & lngRed))
        Assert.Equal("Mixer red", LE(1, lngRed, 1))

        ' The same code again: option 1 keeps the stored values, option 2 writes the new price and quantity.
        Assert.Equal(lngRed, usrMainDataFileUpdate.AddUpdateVersion("Mixer red", "red", "MX-RED", lngProduct, "v"c, 18, 9, 1.25, 25, 17.5, 7.25, "eco", conn, dicTax, strMsg, 1))
        Assert.Equal(19.5, CDbl(Scalar(DB_NAME, "SELECT V_Price FROM tblNorleviaVersions WHERE V_ID=" & lngRed)), 3)
        Assert.Equal(lngRed, usrMainDataFileUpdate.AddUpdateVersion("Mixer red", "red", "MX-RED", lngProduct, "v"c, 18, 9, 1.25, 25, 17.5, 7.25, "eco", conn, dicTax, strMsg, 2))
        Assert.Equal(18.0, CDbl(Scalar(DB_NAME, "SELECT V_Price FROM tblNorleviaVersions WHERE V_ID=" & lngRed)), 3)
        Assert.Equal(9.0, CDbl(Scalar(DB_NAME, "SELECT V_Quantity FROM tblNorleviaVersions WHERE V_ID=" & lngRed)), 3)
    End Sub

    <Fact>
    Public Sub Attributes_AreAddedOnceAndValuesKeepTheirText()
        Dim conn As SqlConnection = NewConnection()
        Dim lngProduct As Long = NewProduct("Blender B1")
        Dim strMsg As String = Nothing
        Dim lngAttribute As Long = usrMainDataFileUpdate.RetrieveOrAddAttributeID("Colour", conn, New Dictionary(Of String, Integer), strMsg)
        Assert.True(lngAttribute > 0)
        Assert.Equal(lngAttribute, usrMainDataFileUpdate.RetrieveOrAddAttributeID("Colour", conn, New Dictionary(Of String, Integer), strMsg))
        Dim lngValue As Long = usrMainDataFileUpdate._AddAttributeValue(CInt(lngProduct), CInt(lngAttribute), "Red", conn, strMsg)
        Assert.True(lngValue > 0)
        Assert.Equal("Red", LE(14, lngValue, 1))
        Assert.Equal(lngAttribute, CLng(Scalar(DB_NAME, "SELECT ATTRIBV_AttributeID FROM tblNorleviaAttributeValues WHERE ATTRIBV_ProductID=" & lngProduct)))
    End Sub

    <Fact>
    Public Sub Options_AreCheckedAndLinkedToProductAndVersion_AndAFailedVersionIsDeleted()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        Dim intGroup As Integer = usrMainDataFileUpdate.RetrieveOrAddOptionGroup("Size", "d"c, 1, conn, New Dictionary(Of String, Integer))
        Dim intOption As Integer = usrMainDataFileUpdate.RetrieveOrAddOption(intGroup, "Large", False, 2.5, 0, 1, conn, New Dictionary(Of String, Integer))
        Assert.True(intGroup > 0 AndAlso intOption > 0)
        Assert.Equal(intGroup, usrMainDataFileUpdate.RetrieveOrAddOptionGroup("Size", "d"c, 1, conn, New Dictionary(Of String, Integer)))
        Assert.Equal(intOption, usrMainDataFileUpdate.RetrieveOrAddOption(intGroup, "Large", False, 2.5, 0, 1, conn, New Dictionary(Of String, Integer)))

        Dim strIDs As String = Nothing
        Dim strMsg As String = Nothing
        Assert.True(usrMainDataFileUpdate.IsValidOption("Size", "Large", conn, strIDs, strMsg))
        Assert.Equal(intGroup & ":" & intOption, strIDs)
        Assert.False(usrMainDataFileUpdate.IsValidOption("Size", "Huge", conn, strIDs, strMsg))
        Assert.Contains("Can't find option value (Huge)", strMsg)
        Assert.False(usrMainDataFileUpdate.IsValidOption("Shape", "Large", conn, strIDs, strMsg))
        Assert.Contains("Can't find option group (Shape)", strMsg)

        Dim lngProduct As Long = NewProduct("Shirt S1")
        Dim lngVersion As Long = usrMainDataFileUpdate.AddUpdateVersion("Shirt large", "", "SH-L", lngProduct, "c"c, 10, 1, 0, 0, 0, 0, "", conn, New Dictionary(Of Double, Integer), strMsg, 1)
        For i As Integer = 1 To 2
            Assert.True(usrMainDataFileUpdate.AddProductVersionOption(conn, CInt(lngProduct), lngVersion, intGroup, intOption, "Size:Large", strMsg))
        Next
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaProductOptionGroupLink WHERE P_OPTG_ProductID=" & lngProduct & " AND P_OPTG_OptionGroupID=" & intGroup)))
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaProductOptionLink WHERE P_OPT_ProductID=" & lngProduct & " AND P_OPT_OptionID=" & intOption)))
        Assert.Equal(1L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaVersionOptionLink WHERE V_OPT_VersionID=" & lngVersion & " AND V_OPT_OptionID=" & intOption)))

        ' The import deletes the version when linking an option fails; the connection arrives closed.
        Assert.Equal(ConnectionState.Closed, conn.State)
        Assert.True(usrMainDataFileUpdate.DeleteVersion(lngVersion, conn))
        Assert.Equal(0L, CLng(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblNorleviaVersions WHERE V_ID=" & lngVersion)))
    End Sub

    <Fact>
    Public Sub BaseVersion_IsAddedAtTheLowestPriceWithCombinationPricing()
        usrMainDataFileUpdate.sngNorleviaVersion = CSng(Val(DB_VERSION))
        Dim conn As SqlConnection = NewConnection()
        Dim lngProduct As Long = NewProduct("Hat H1")
        Dim strMsg As String = Nothing
        usrMainDataFileUpdate.AddUpdateVersion("Hat small", "", "HAT-S", lngProduct, "c"c, 12, 4, 0.3, 0, 0, 0, "", conn, New Dictionary(Of Double, Integer), strMsg, 1)
        usrMainDataFileUpdate.AddUpdateVersion("Hat large", "", "HAT-L", lngProduct, "c"c, 9.5, 4, 0.3, 0, 0, 0, "", conn, New Dictionary(Of Double, Integer), strMsg, 1)
        usrMainDataFileUpdate.AddBaseVersionForProducts("'Hat H1'", conn)
        Dim strBase As String = "SELECT {0} FROM tblNorleviaVersions WHERE V_CodeNumber='" & lngProduct & "_Base'"
        Assert.Equal("b", Scalar(DB_NAME, String.Format(strBase, "V_Type")))
        Assert.Equal(9.5, CDbl(Scalar(DB_NAME, String.Format(strBase, "V_Price"))), 3)
        Assert.Equal("1", Scalar(DB_NAME, "SELECT OCV_Value FROM tblNorleviaObjectConfigValue WHERE OCV_ObjectConfigID=4 AND OCV_ParentID=" & lngProduct))
    End Sub

    <Fact>
    Public Sub Triggers_AreSwitchedOffAndOnAndAFailureIsReported()
        Dim conn As SqlConnection = NewConnection()
        Assert.True(usrMainDataFileUpdate.DisableNorleviaTriggers(conn))
        usrMainDataFileUpdate.EnableNorleviaTriggers(conn)
        Assert.Equal(ConnectionState.Closed, conn.State)
        Assert.False(usrMainDataFileUpdate.DisableNorleviaTriggers(New SqlConnection("Data Source=127.0.0.1,1;Initial Catalog=x;uid=sa;password=pw;Connect Timeout=2")))
    End Sub

#End Region

#Region "Screen"

    Private Shared Sub Click(btn As Button)
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(btn, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Screen_ConnectsShowsVersionAppliesStep3RulesAndStartsOver()
        Using c As New usrMainDataFileUpdate()
            c.LoadUserControl()
            Assert.False(c.btnNextToStep2.Enabled)
            With c.usrDestinationDetails
                .ServerName = SERVER
                .DatabaseName = DB_NAME
                .UserName = "sa"
                .Password = "pw"
                .TestConnection()
            End With
            Assert.Equal(ChrW(&H2714) & " Norlevia v" & CSng(Val(DB_VERSION)).ToString("F4"), c.lblStep1Info.Text)
            Assert.True(c.btnNextToStep2.Enabled)

            Click(c.btnNextToStep3)
            Assert.Same(c.tbStep3, c.tcMainContainer.SelectedTab)
            Assert.False(c.btnUpdate.Enabled)
            c.cmbUpdateOption.SelectedIndex = 2
            Assert.True(c.btnUpdate.Enabled)
            Assert.Equal("✔ Update duplicates", c.lblStep3Info.Text)
            ' Importing images needs both folders chosen first.
            c.chkImportImages.Checked = True
            Assert.True(c.gbBrowseImages.Enabled)
            c.cmbUpdateOption.SelectedIndex = 1
            Assert.False(c.btnUpdate.Enabled)

            Click(c.btnRestart)
            Assert.Same(c.tbStep1, c.tcMainContainer.SelectedTab)
            Assert.Equal("", c.lblStep1Info.Text)
            Assert.False(c.btnNextToStep2.Enabled)
            Assert.Equal(0, c.cmbUpdateOption.SelectedIndex)
            Assert.False(c.chkImportImages.Checked)
            Assert.False(c.usrDestinationDetails.IsTestedSuccessfully)
        End Using
    End Sub

#End Region

End Class
