Imports System.Data.SqlClient
Imports System.Reflection
Imports NorlaZo

''' <summary>
''' The Norlevia upgrade (usrMainNorleviaUpgrade) between stand-in Norlevia databases, made through
''' EXEC standin_makedb on the SQL Server stand-in that test.sh starts on 127.0.0.1,1433.
''' </summary>
<Collection("Screens")>
Public Class NorleviaUpgradeTests

    ' A pre-1.4 source: products, a category and its link, a version, a user, config, a language,
    ' news and shipping (ShippingRates, Languages and Config have keys that are no identity).
    Private Const SOURCE_ROWS As String =
        "SET IDENTITY_INSERT tblNorleviaProducts ON; INSERT INTO tblNorleviaProducts (P_ID, P_Live, P_Type) VALUES (11, 1, N'm'); INSERT INTO tblNorleviaProducts (P_ID, P_Live, P_Type) VALUES (12, 0, N'o'); SET IDENTITY_INSERT tblNorleviaProducts OFF;" &
        "SET IDENTITY_INSERT tblNorleviaCategories ON; INSERT INTO tblNorleviaCategories (CAT_ID, CAT_Live) VALUES (7, 1); SET IDENTITY_INSERT tblNorleviaCategories OFF;" &
        "INSERT INTO tblNorleviaProductCategoryLink (PCAT_ProductID, PCAT_CategoryID, PCAT_OrderNo) VALUES (11, 7, 1);" &
        "SET IDENTITY_INSERT tblNorleviaVersions ON; INSERT INTO tblNorleviaVersions (V_ID, V_CodeNumber, V_ProductID, V_Weight, V_DeliveryTime, V_Quantity, V_QuantityWarnLevel, V_Live, V_OrderByValue, V_RRP, V_CustomizationType, V_CustomizationCost) VALUES (21, N'AB-1', 11, 0.5, 2, 15, 3, 1, 1, 12, N'n', 0); SET IDENTITY_INSERT tblNorleviaVersions OFF;" &
        "SET IDENTITY_INSERT tblNorleviaUsers ON; INSERT INTO tblNorleviaUsers (U_ID, U_EmailAddress, U_Password) VALUES (31, N'ann@example.com', N'secret'); SET IDENTITY_INSERT tblNorleviaUsers OFF;" &
        "INSERT INTO tblNorleviaConfig (CFG_Name, CFG_Value, CFG_DataType, CFG_VersionAdded) VALUES (N'general.webshopname', N'My shop', N's', 1.0);" &
        "INSERT INTO tblNorleviaLanguages (LANG_ID, LANG_BackName, LANG_LiveFront, LANG_LiveBack) VALUES (2, N'Deutsch', 1, 1);" &
        "SET IDENTITY_INSERT tblNorleviaNews ON; INSERT INTO tblNorleviaNews (N_ID) VALUES (41); SET IDENTITY_INSERT tblNorleviaNews OFF;" &
        "INSERT INTO tblNorleviaShippingMethods (SM_ID, SM_Live) VALUES (1, 1); INSERT INTO tblNorleviaShippingZones (SZ_ID, SZ_Live) VALUES (2, 0);" &
        "INSERT INTO tblNorleviaShippingRates (S_ID, S_ShippingMethodID, S_ShippingZoneID, S_Boundary, S_ShippingRate) VALUES (51, 1, 2, 0, 4.5)"

    ''' <summary>Runs strSQL on strDB; its rows come back as "a,b;c,d".</summary>
    Private Shared Function Rows(strDB As String, strSQL As String) As String
        ' ItemArray values are joined by commas and rows by semicolons. Booleans print as True or
        ' False, and a NULL prints as nothing, so product 99 with no P_Type shows as "99,".
        ' Scripts that return no rows give "", which is why this also runs the setup SQL.
        Return String.Join(";", Execute(strDB, strSQL).Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
    End Function


    ''' <summary>Steps 1 to 4 as a user takes them: test source, Next, test destination, Next,
    ''' import option, then beforeUpgrade's steps, Upgrade. Returns the message boxes shown.</summary>
    Private Shared Function RunUpgrade(strSource As String, strDestination As String, intOption As Integer, Optional beforeUpgrade As Action(Of usrMainNorleviaUpgrade) = Nothing) As List(Of String)
        ' The form is shown so the Next and Upgrade buttons can be selected and PerformClick
        ' raises their Click events. Using disposes both the form and the screen.
        Using frm As New Form, c As New usrMainNorleviaUpgrade
            frm.Controls.Add(c)
            frm.Show()
            c.LoadUserControl()
            ' The whole sequence runs inside MessageBoxesOf, so each box from connection tests,
            ' steps and the upgrade is captured and closed instead of blocking.
            Return MessageBoxesOf(Sub()
                                      ' Each tuple pairs a details panel with its database and the
                                      ' Next button that follows it. The source step comes first
                                      ' because the destination step only opens after it.
                                      For Each item In {Tuple.Create(c.usrSourceDetails, strSource, c.btnNextToStep2), Tuple.Create(c.usrDestinationDetails, strDestination, c.btnNextToStep3)}
                                          item.Item1.ServerName = SERVER
                                          item.Item1.DatabaseName = item.Item2
                                          item.Item1.UserName = "sa"
                                          item.Item1.Password = "pw"
                                          item.Item1.TestConnection()
                                          item.Item3.PerformClick()
                                      Next
                                      ' The tests below use option 1 to keep existing rows, option
                                      ' 2 to overwrite them, and option 3 to reset the destination
                                      ' before importing.
                                      c.cmbImportOptions.SelectedIndex = intOption
                                      ' The hook runs after the option is chosen and before
                                      ' Upgrade, so a test can change step 3 and check what
                                      ' survives.
                                      If beforeUpgrade IsNot Nothing Then beforeUpgrade(c)
                                      c.btnUpgrade.PerformClick()
                                  End Sub)
        End Using
    End Function

    <Fact>
    Public Sub ResetAndImportCopiesAnOlderSourceIntoTheNewestDestination()
        ' The source is older than the destination, the direction the upgrade allows.
        Dim strSource As String = NewNorleviaDb("upg", "1.3"), strDestination As String = NewNorleviaDb("upg", "2.9")
        Rows(strSource, SOURCE_ROWS)
        ' Product 99 exists only in the destination, so its absence afterwards shows that option 3
        ' reset the table.
        Rows(strDestination, "SET IDENTITY_INSERT tblNorleviaProducts ON; INSERT INTO tblNorleviaProducts (P_ID, P_Live) VALUES (99, 1); SET IDENTITY_INSERT tblNorleviaProducts OFF")

        ' A single "Transfer complete" box means no step reported an error.
        Assert.Equal({"Transfer complete: Transfer complete"}, RunUpgrade(strSource, strDestination, 3).ToArray())

        ' The reset cleared product 99; the source rows came over with their keys.
        Assert.Equal("11,True,m;12,False,o", Rows(strDestination, "SELECT P_ID, P_Live, P_Type FROM tblNorleviaProducts ORDER BY P_ID"))
        ' The link, version and user rows keep their source keys, so the references between them
        ' (product 11, category 7) still match.
        Assert.Equal("11,7", Rows(strDestination, "SELECT PCAT_ProductID, PCAT_CategoryID FROM tblNorleviaProductCategoryLink"))
        Assert.Equal("21,11,15", Rows(strDestination, "SELECT V_ID, V_ProductID, V_Quantity FROM tblNorleviaVersions"))
        Assert.Equal("31,ann@example.com", Rows(strDestination, "SELECT U_ID, U_EmailAddress FROM tblNorleviaUsers"))
        Assert.Equal("7;41", Rows(strDestination, "SELECT CAT_ID FROM tblNorleviaCategories UNION ALL SELECT N_ID FROM tblNorleviaNews"))
        Assert.Equal("My shop", Rows(strDestination, "SELECT CFG_Value FROM tblNorleviaConfig WHERE CFG_Name = N'general.webshopname'"))
        ' After the import, the destination holds languages 1 and 2.
        Assert.Equal("1;2", Rows(strDestination, "SELECT LANG_ID FROM tblNorleviaLanguages ORDER BY LANG_ID"))
        Assert.Equal("51,4.5", Rows(strDestination, "SELECT S_ID, S_ShippingRate FROM tblNorleviaShippingRates"))
        Assert.Equal("True", Rows(strDestination, "SELECT SZ_Live FROM tblNorleviaShippingZones"))
        ' The upgrade leaves its log file at General.strLogFileName.
        Assert.True(File.Exists(General.strLogFileName))
    End Sub

    <Fact>
    Public Sub IgnoreKeepsExistingRowsAndUpdateOverwritesThem()
        Dim strSource As String = NewNorleviaDb("upg", "1.3"), strDestination As String = NewNorleviaDb("upg", "2.9")
        Rows(strSource, SOURCE_ROWS)
        ' 10,000 products with lower keys go in first, so product 11 comes after them: it must still count as existing.
        Rows(strDestination, "CREATE TABLE digits (d int); INSERT INTO digits VALUES (0), (1), (2), (3), (4), (5), (6), (7), (8), (9);" &
                             "SET IDENTITY_INSERT tblNorleviaProducts ON; INSERT INTO tblNorleviaProducts (P_ID, P_Live) SELECT -1 - (a.d * 1000 + b.d * 100 + c.d * 10 + e.d), 1 FROM digits a, digits b, digits c, digits e; SET IDENTITY_INSERT tblNorleviaProducts OFF")
        ' The filler rows get keys from -1 down to -10000: the four digit tables cross-join to
        ' 10,000 values from 0 to 9999. Product 11 has P_Type 'x' so an overwrite shows, and
        ' product 99 exists only here.
        Rows(strDestination, "SET IDENTITY_INSERT tblNorleviaProducts ON; INSERT INTO tblNorleviaProducts (P_ID, P_Live, P_Type) VALUES (11, 0, N'x'); INSERT INTO tblNorleviaProducts (P_ID, P_Live) VALUES (99, 1); SET IDENTITY_INSERT tblNorleviaProducts OFF")

        ' With option 1, product 11 keeps 'x', 12 is added and 99 stays. P_ID > 0 hides the filler
        ' rows.
        RunUpgrade(strSource, strDestination, 1)
        Assert.Equal("11,x;12,o;99,", Rows(strDestination, "SELECT P_ID, P_Type FROM tblNorleviaProducts WHERE P_ID > 0 ORDER BY P_ID"))

        ' The same source run with option 2 overwrites product 11 with the source's 'm'.
        RunUpgrade(strSource, strDestination, 2)
        Assert.Equal("11,m;12,o;99,", Rows(strDestination, "SELECT P_ID, P_Type FROM tblNorleviaProducts WHERE P_ID > 0 ORDER BY P_ID"))
    End Sub

    <Fact>
    Public Sub BackToStep2AndForwardKeepsTheTableTicksAndImportOption()
        Dim strSource As String = NewNorleviaDb("upg", "1.3"), strDestination As String = NewNorleviaDb("upg", "2.9")
        Rows(strSource, SOURCE_ROWS)
        Assert.Equal({"Transfer complete: Transfer complete"}, RunUpgrade(strSource, strDestination, 1,
            Sub(c)
                ' News is unticked before going back to step 2 and forward again, which must keep
                ' both the tick and the chosen option.
                c.chkXMLTables.SetItemChecked(c.chkXMLTables.Items.IndexOf("tblNorleviaNews"), False)
                c.btnBackToStep2.PerformClick()
                c.btnNextToStep3.PerformClick()
                Assert.False(c.chkXMLTables.GetItemChecked(c.chkXMLTables.Items.IndexOf("tblNorleviaNews")))
                Assert.Equal(1, c.cmbImportOptions.SelectedIndex)
            End Sub).ToArray())
        ' The fresh destination ends up with only the source products. An empty news table shows
        ' the unticked table was skipped.
        Assert.Equal("11;12", Rows(strDestination, "SELECT P_ID FROM tblNorleviaProducts ORDER BY P_ID"))
        Assert.Equal("0", Rows(strDestination, "SELECT COUNT(*) FROM tblNorleviaNews"))
    End Sub

    <Fact>
    Public Sub NonNorleviaSourceAndOlderDestinationAreRefused()
        Dim strNewer As String = NewNorleviaDb("upg", "2.9")
        ' "master" has no tblNorleviaProducts, so the source check fails with one error box.
        Assert.StartsWith("Error: Norlevia database check error. Can't verify if source is Norlevia database. - Invalid object name 'tblNorleviaProducts'.",
                          Assert.Single(RunUpgrade("master", strNewer, 3)))
        ' A 2.9 source into a 1.3 destination is refused. The box has an empty caption, hence the
        ' leading ": ".
        Assert.Equal({": Upgrade is not possible from a newer version (v2.9) to an older version (v1.3)"},
                     RunUpgrade(strNewer, NewNorleviaDb("upg", "1.3"), 3).ToArray())
    End Sub

    ''' <summary>
    ''' Product and content clearing with the AdminLog box ticked, from a 1.4 source: the 1.4+
    ''' section of the script also clears the content tables named in tblNorleviaAdminRelatedTables.
    ''' </summary>
    <Fact>
    Public Sub ClearGroupsClearOnlyTheirTables()
        Dim strDB As String = NewNorleviaDb("upg", "2.9")
        ' One row goes into each table the check counts. The AdminRelatedTables row names
        ' tblNorleviaSavedExports as related content.
        Rows(strDB, "SET IDENTITY_INSERT tblNorleviaProducts ON; INSERT INTO tblNorleviaProducts (P_ID, P_Live) VALUES (11, 1); SET IDENTITY_INSERT tblNorleviaProducts OFF;" &
                    "INSERT INTO tblNorleviaUsers (U_EmailAddress) VALUES (N'ann@example.com'); INSERT INTO tblNorleviaNews (N_DateCreated) VALUES (GETDATE());" &
                    "INSERT INTO tblNorleviaAdminLog (AL_Description) VALUES (N'x'); INSERT INTO tblNorleviaLogins (LOGIN_Username) VALUES (N'admin');" &
                    "INSERT INTO tblNorleviaSavedExports (EXPORT_Name) VALUES (N'e'); INSERT INTO tblNorleviaAdminRelatedTables VALUES (N'tblNorleviaSavedExports', 1, 1)")
        ' ClearNorleviaDatabase is called directly, outside the screen's upgrade flow. The log is
        ' therefore started, and the shared source version set, by hand beforehand.
        General.InitializeNewLog("Norlevia Upgrade")
        ' sngSourceVersion is Shared, so its value stays for later tests; 1.4 selects the 1.4+
        ' section of the clearing script.
        usrMainNorleviaUpgrade.sngSourceVersion = 1.4F
        Using c As New usrMainNorleviaUpgrade
            c.chkClearProductData.Checked = True
            c.chkClearContentData.Checked = True
            c.chkAdminLog.Checked = True
            ' The private method is called by reflection with a new connection and True.
            Assert.Empty(MessageBoxesOf(Sub() GetType(usrMainNorleviaUpgrade).GetMethod("ClearNorleviaDatabase", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New SqlConnection(ConnString(strDB)), True})))
        End Using
        ' In the expected counts, products, news, the admin log and saved exports are cleared to
        ' 0, while users and logins stay at 1.
        Assert.Equal("0,1,0,0,1,0", Rows(strDB, "SELECT (SELECT COUNT(*) FROM tblNorleviaProducts), (SELECT COUNT(*) FROM tblNorleviaUsers), (SELECT COUNT(*) FROM tblNorleviaNews), " &
                                         "(SELECT COUNT(*) FROM tblNorleviaAdminLog), (SELECT COUNT(*) FROM tblNorleviaLogins), (SELECT COUNT(*) FROM tblNorleviaSavedExports)"))
    End Sub

End Class
