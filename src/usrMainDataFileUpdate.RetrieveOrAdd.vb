Partial Public Class usrMainDataFileUpdate
    Inherits System.Windows.Forms.UserControl

    Public Shared blnDataSheetIs_14 As Boolean

    ''' <summary>
    '''     check if the product name existed in the Dictionary and 
    '''     then if the product name is not in the dictionary check it from database
    '''     if the product in the db retrieve the id else create new product for that and return the new ID
    ''' </summary>
    ''' <param name="P_Name">Product name</param>
    ''' <param name="P_Desc">product description</param>
    ''' <param name="P_Strapline">product strapline</param>
    ''' <param name="P_Supplier">product supplier</param>
    ''' <param name="P_Type">product type</param>
    ''' <param name="connNorlevia">connection to the database</param>
    ''' <param name="dicProduct">product dictionary</param>
    ''' <param name="strMessage">used to append a message into the logger/msgbox</param>
    ''' <param name="dicSupplier">supplier dictionary</param>
    ''' <returns>a long of the product id</returns>
    Public Shared Function RetrieveOrAddPRODID(P_Name As String, P_Desc As String, P_Strapline As String, P_Supplier As String, P_Type As String, connNorlevia As SqlClient.SqlConnection, lngParent As String, ByRef dicProduct As Generic.Dictionary(Of String, Long), ByRef dicSupplier As Generic.Dictionary(Of String, Integer), intImportOption As Integer, ByRef strMessage As String, Optional ByRef blnNewProduct As Boolean = False) As Long

        Dim lngProductID As Long = 0
        Dim sqlComm As New SqlClient.SqlCommand

        strMessage = ""
        sqlComm.Connection = connNorlevia
        If Not dicProduct.ContainsKey(P_Name) Then

            'Look for the product ID in DB
            sqlComm.CommandText = "SELECT P_ID FROM vNorleviaTypeProducts WHERE P_Name=@P_Name AND LANG_ID=1"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@P_Name", P_Name)
            sqlComm.Connection.Open()
            Try
                ' retrieve the id of the product 
                lngProductID = CInt(sqlComm.ExecuteScalar)
            Finally
                If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
            End Try
            ' if we couldn't found a product id that mean we should create a new product
            If lngProductID = 0 Then

                Dim intProductSupplierID As Integer = 0
                If IsValidName(P_Supplier) Then
                    If dicSupplier.ContainsKey(P_Supplier) Then
                        intProductSupplierID = dicSupplier(P_Supplier)
                    Else
                        sqlComm.CommandText = "SELECT SUP_ID FROM tblNorleviaSuppliers WHERE SUP_Name=@SUP_Name"
                        sqlComm.Parameters.Clear()
                        sqlComm.Parameters.AddWithValue("@SUP_Name", P_Supplier)
                        sqlComm.Connection.Open()
                        intProductSupplierID = sqlComm.ExecuteScalar
                        If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
                        If intProductSupplierID = 0 Then
                            sqlComm.CommandText = "INSERT INTO tblNorleviaSuppliers VALUES (@SUP_Name,'1');SELECT SCOPE_IDENTITY()"
                            sqlComm.Connection.Open()
                            intProductSupplierID = sqlComm.ExecuteScalar
                            If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
                        End If
                        dicSupplier.Add(P_Supplier, intProductSupplierID)
                    End If
                End If
                lngProductID = _AddProduct(P_Name, P_Desc, P_Strapline, lngParent, True, 0, "V_Price", "A", "y", IIf(P_Type = "o", "o", "d"), intProductSupplierID, P_Type, 0, connNorlevia, strMessage)
                blnNewProduct = True
                If lngProductID <> 0 Then dicProduct.Add(P_Name, lngProductID)

            Else
                blnNewProduct = False
                'Product already exists, so add to the dictionary so that we don't need to hit the database again for it's info
                Try
                    dicProduct.Add(P_Name, lngProductID)
                Catch ex As Exception
                    'ignore
                End Try
                If intImportOption = 2 Or intImportOption = 4 Then 'if update or update/delete 
                    Dim intProductSupplierID As Integer = 0
                    If IsValidName(P_Supplier) Then
                        If dicSupplier.ContainsKey(P_Supplier) Then
                            intProductSupplierID = dicSupplier(P_Supplier)
                        Else
                            sqlComm.CommandText = "SELECT SUP_ID FROM tblNorleviaSuppliers WHERE SUP_Name=@SUP_Name"
                            sqlComm.Parameters.Clear()
                            sqlComm.Parameters.AddWithValue("@SUP_Name", P_Supplier)
                            sqlComm.Connection.Open()
                            intProductSupplierID = sqlComm.ExecuteScalar
                            If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
                            If intProductSupplierID = 0 Then
                                sqlComm.CommandText = "INSERT INTO tblNorleviaSuppliers VALUES (@SUP_Name,'1');SELECT SCOPE_IDENTITY()"
                                sqlComm.Connection.Open()
                                intProductSupplierID = sqlComm.ExecuteScalar
                                If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
                            End If
                            dicSupplier.Add(P_Supplier, intProductSupplierID)
                        End If
                    End If
                    If sngNorleviaVersion > 2.9009F Then 'in version above 2.9.0.9 we added the intImportOption as a new parameter to allow the ability to update only needed fields (update field with value and not select field will get updated)
                        lngProductID = _UpdateProduct_DataTool(P_Name, lngProductID, P_Desc, P_Strapline, lngParent, intProductSupplierID, P_Type, connNorlevia, strMessage, intImportOption)
                    Else
                        lngProductID = _UpdateProduct(P_Name, lngProductID, P_Desc, P_Strapline, lngParent, True, 0, "V_Price", "A", "y", IIf(P_Type = "o", "o", "d"), intProductSupplierID, P_Type, 0, connNorlevia, strMessage)
                    End If

                End If
            End If
            AppendLog(strMessage, "info")
        Else

            'Product is already in the dictionary, so we're good to go
            lngProductID = dicProduct.Item(P_Name)

        End If

        Return lngProductID

    End Function

    ''' <summary>
    '''     check if the default version existed in the Dictionary and 
    '''     then if the version name is not in the dictionary check it from database
    '''     if the version in the db retrieve the id else create new version for that and return the new ID
    ''' </summary>
    ''' <param name="V_Name">Version name</param>
    ''' <param name="V_Desc">Version description</param>
    ''' <param name="V_Codenumber">Version code number</param>
    ''' <param name="P_ID">Product ID</param>
    ''' <param name="V_Type">Version type</param>
    ''' <param name="V_Price">Version price in default</param>
    ''' <param name="V_Quantity">Version quantity in STOCK</param>
    ''' <param name="V_Weight">Version weight</param>
    ''' <param name="V_RRP">Version RRP</param>
    ''' <param name="T_TaxRate">tax Rate ,if tax Rate exist in dictionary returns the ID else retrieve the ID from DB and add it to directory</param>
    ''' <param name="connNorlevia">connection to the database</param>
    ''' <param name="dicTaxRate">Tax Rate dictionary</param>
    ''' <returns>a long of the version id</returns>
    Public Shared Function AddUpdateVersion(V_Name As String, V_Desc As String, V_Codenumber As String, P_ID As Long, V_Type As Char, V_Price As Double, V_Quantity As Double, V_Weight As Double, V_RRP As Double, T_TaxRate As Double, T_TaxRate2 As Double, V_TaxExtra As String,
                                                            connNorlevia As SqlClient.SqlConnection, ByRef dicTaxRate As Generic.Dictionary(Of Double, Integer), ByRef strMessage As String, intImportOption As Integer) As Long

        Dim lngVersionID As Long = 0
        Dim sqlComm As New SqlClient.SqlCommand

        strMessage = ""

        sqlComm.Connection = connNorlevia
        Dim intTaxRateID As Integer = 1
        Dim intTaxRate2ID As Integer = 1

        ' if tax rate is not empty then manage the dictionary
        If T_TaxRate > 0 Then ManageTaxRatesDictionary(T_TaxRate, intTaxRateID, dicTaxRate, sqlComm)

        If T_TaxRate2 > 0 AndAlso sngNorleviaVersion >= 1.4F Then
            Try
                ManageTaxRatesDictionary(T_TaxRate2, intTaxRate2ID, dicTaxRate, sqlComm)
            Catch ex As Exception
                'this can happen if the dictionary is already populated for the imported file, but for previous ones, tax rate 2 was set for some versions, but not, for others.
            End Try
        End If

        'get this version
        sqlComm.CommandText = "SELECT V_ID FROM tblNorleviaVersions WHERE V_Codenumber=@V_Codenumber"
        sqlComm.Parameters.Clear()
        sqlComm.Parameters.AddWithValue("@V_Codenumber", V_Codenumber)
        sqlComm.Connection.Open()
        Try
            ' retrieve the id of the version
            lngVersionID = CInt(sqlComm.ExecuteScalar)
        Finally
            If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
        End Try

        If lngVersionID = 0 Then
            'add new version
            If sngNorleviaVersion < 1.4F Then
                lngVersionID = _AddNewVersion(V_Name, V_Desc, V_Codenumber, P_ID, V_Price, intTaxRateID, V_Weight, 0, V_Quantity, 0, True, Nothing, "n", V_RRP, V_Type, 0, "n", Nothing, 0, connNorlevia, strMessage, 0, Nothing)
            Else
                lngVersionID = _AddNewVersion(V_Name, V_Desc, V_Codenumber, P_ID, V_Price, intTaxRateID, V_Weight, 0, V_Quantity, 0, True, Nothing, "n", V_RRP, V_Type, 0, "n", Nothing, 0, connNorlevia, strMessage, intTaxRate2ID, V_TaxExtra)
            End If
        Else
            If intImportOption = 2 Or intImportOption = 4 Then 'update only 
                'update current version
                If sngNorleviaVersion < 1.4F Then
                    lngVersionID = _UpdateVersion(V_Name, V_Desc, lngVersionID, V_Codenumber, P_ID, V_Price, intTaxRateID, V_Weight, 0, V_Quantity, 0, True, Nothing, "n", V_RRP, V_Type, 0, "n", Nothing, 0, connNorlevia, strMessage, 0, Nothing)
                Else
                    If sngNorleviaVersion > 2.9009F Then
                        lngVersionID = _UpdateVersion_DataTool(V_Name, V_Desc, lngVersionID, V_Codenumber, P_ID, V_Price, intTaxRateID, V_Weight, V_Quantity, V_RRP, V_Type, connNorlevia, strMessage, intTaxRate2ID, V_TaxExtra)
                    Else
                        lngVersionID = _UpdateVersion(V_Name, V_Desc, lngVersionID, V_Codenumber, P_ID, V_Price, intTaxRateID, V_Weight, 0, V_Quantity, 0, True, Nothing, "n", V_RRP, V_Type, 0, "n", Nothing, 0, connNorlevia, strMessage, intTaxRate2ID, V_TaxExtra)
                    End If
                End If
            End If
        End If
        AppendLog(strMessage, "info")
        Return lngVersionID

    End Function

    ''' <summary>
    '''     check if the attribute existed in the Dictionary and 
    '''     then if the attribute name is not in the dictionary check it from database
    '''     if the attribute in the db retrieve the id else create new attribute and return the new ID
    ''' </summary>
    ''' <param name="Attribute_Name">Attribute name</param>
    ''' <param name="connNorlevia">connection to the database</param>
    ''' <returns>a long of the attribute id</returns>
    Public Shared Function RetrieveOrAddAttributeID(Attribute_Name As String, connNorlevia As SqlClient.SqlConnection, ByRef dicAttribute As Generic.Dictionary(Of String, Integer), ByRef strMessage As String) As Long
        ' variable declaration
        Dim lngAttributeID As Long = 0
        Dim sqlComm As New SqlClient.SqlCommand

        strMessage = ""

        sqlComm.Connection = connNorlevia

        'first check in dictionary, to avoid hitting the database each time, slowing everything down
        If Not dicAttribute.ContainsKey(Attribute_Name) Then

            'Look for the Attribute ID in DB
            sqlComm.CommandText = "SELECT ATTRIB_ID FROM vNorleviaTypeAttributes WHERE ATTRIB_Name=@ATTRIB_Name AND LANG_ID=1"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@ATTRIB_Name", Attribute_Name)
            sqlComm.Connection.Open()
            Try
                ' retrieve the id of the Attribute 
                lngAttributeID = CInt(sqlComm.ExecuteScalar)
            Finally
                If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
            End Try
            ' if we couldn't found a Attribute id that mean we should create a new Attribute
            If lngAttributeID = 0 Then
                ' create a new Attribute
                lngAttributeID = _AddNewAttribute(Attribute_Name, "t", True, False, True, False, 0, "o", False, connNorlevia, strMessage)
            End If
            If lngAttributeID <> 0 Then dicAttribute.Add(Attribute_Name, lngAttributeID)
        Else
            'Attribute is already in the dictionary, so we're good to go
            lngAttributeID = dicAttribute.Item(Attribute_Name)
        End If

        AppendLog(strMessage, "info")
        Return lngAttributeID

    End Function

    ''' <summary>
    '''     check if the tax rate existed in the Dictionary and 
    '''     then if the tax rate ID is not in the dictionary check it from database
    '''     if the tax Rate id in the db retrieve the id else create new tax Rate and return the new ID
    ''' </summary>
    ''' <param name="T_TaxRate">tax rate</param>
    ''' <param name="T_ID">tax rate ID</param>
    ''' <param name="com">sqlClient instance to manage the time out and connection</param>
    ''' <param name="dicTaxRate">dictionary of tax rates</param>
    Public Shared Sub ManageTaxRatesDictionary(T_TaxRate As Double, ByRef T_ID As Integer, ByRef dicTaxRate As Generic.Dictionary(Of Double, Integer), com As SqlClient.SqlCommand)
        If dicTaxRate.ContainsKey(T_TaxRate) Then ' check if the tax rate exist in the dictionary
            ' return the tax rate ID from dictionary
            T_ID = dicTaxRate(T_TaxRate)
        Else
            com.CommandText = "SELECT T_ID FROM tblNorleviaTaxRates WHERE T_TaxRate=@T_TaxRate"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@T_TaxRate", T_TaxRate)
            com.Connection.Open()
            ' retrieve the id of the tax rate in the db
            T_ID = com.ExecuteScalar
            If com.Connection.State = ConnectionState.Open Then com.Connection.Close()
            If T_ID = 0 Then
                ' create new tax rate
                com.CommandText = "INSERT INTO tblNorleviaTaxRates VALUES (@T_TaxRate,'NULL');SELECT SCOPE_IDENTITY()"
                com.Connection.Open()
                T_ID = com.ExecuteScalar
                If com.Connection.State = ConnectionState.Open Then com.Connection.Close()
            End If
            ' add tax rate to  Dictionary
            dicTaxRate.Add(T_TaxRate, T_ID)
        End If
    End Sub

    ''' <summary>
    '''     Validate the option values using the group name and the option name
    '''     then give the combination of the groupID + optionID to the group option retrieving function to retrieve or if not exist add the group option
    ''' </summary>
    ''' <param name="strGroupName">group of option name</param>
    ''' <param name="strOptionName">options name</param>
    ''' <param name="connNorlevia">connection to the database</param>
    ''' <returns>True if both the option group and the option value exist</returns>
    Public Shared Function IsValidOption(strGroupName As String, strOptionName As String, connNorlevia As SqlClient.SqlConnection, ByRef strGroupOptionIDs As String, ByRef strMessage As String) As Boolean

        Dim sqlComm As New SqlClient.SqlCommand
        Dim intGroupID As Integer
        Dim intOptionID As Integer
        ' initialise the sqlCommand connection
        sqlComm.Connection = connNorlevia

        Try
            sqlComm.CommandText = "SELECT ISNULL(OPTG_ID, 0) FROM vNorleviaTypeOptionGroups WHERE OPTG_Name=@OPTG_Name AND LANG_ID=1"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@OPTG_Name", strGroupName)
            connNorlevia.Open()
            ' retrieve the id of the option group related to the given option name
            intGroupID = sqlComm.ExecuteScalar
            ' return false if the option Group name not found in the db
            If intGroupID = 0 Then
                strMessage = "Can't find option group (" & strGroupName & ")"
                Return False
            End If

            sqlComm.CommandText = "SELECT ISNULL(OPT_ID, 0) FROM vNorleviaTypeOptions WHERE OPT_OptionGroupID = @OPTG_ID AND OPT_Name=@OPT_Name AND LANG_ID=1"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@OPTG_ID", intGroupID)
            sqlComm.Parameters.AddWithValue("@OPT_Name", strOptionName)

            ' retrieve the id of the option value
            intOptionID = sqlComm.ExecuteScalar
            ' return false if the option value not found in the database
            If intOptionID = 0 Then
                ' msg box to explain for the user
                strMessage = "Can't find option value (" & strOptionName & ") under option group (" & strGroupName & ") in the database"
                Return False
            End If
        Catch ex As Exception
            strMessage = ex.Message
            Return False
        Finally
            If connNorlevia.State = ConnectionState.Open Then connNorlevia.Close()
        End Try

        ' return the group and option ID
        strGroupOptionIDs = intGroupID & ":" & intOptionID
        Return True
    End Function

    ''' <summary>
    '''     Add the Option group 
    '''     then add the option and link the version with the option/ option group
    ''' </summary>
    ''' <param name="numProductID">The ID related to the product we're trying to adding the option group and option for</param>
    ''' <param name="numGroupID">The ID of the Option Group we're linking product with.</param>
    ''' <param name="numOptionID">The ID of the Option we're linking the product with.</param>
    ''' <returns>a boolean Value True if all goes Successfully else it's False</returns>
    Public Shared Function AddProductVersionOption(connNorlevia As SqlClient.SqlConnection, numProductID As Integer, lngVersionID As Long, numGroupID As Integer, numOptionID As Integer, strOptionString As String, ByRef strMessage As String) As Boolean

        Dim strError As String = Nothing
        Dim sqlComm As New SqlClient.SqlCommand
        sqlComm.Connection = connNorlevia

        Try
            sqlComm.Connection.Open()
            'The option group doesn't exist, so add this option G based on this product
            sqlComm.CommandText = "SELECT Count(*) FROM tblNorleviaProductOptionGroupLink WHERE P_OPTG_ProductID = " & numProductID & " AND P_OPTG_OptionGroupID = " & numGroupID
            If sqlComm.ExecuteScalar = 0 Then
                If (Not _AddProductOptionGroupLink(numProductID, numGroupID, connNorlevia, strError)) Then Throw New Exception("product option group link [" & strOptionString & "]" & vbCrLf & strError)
            End If

            ' The base version is connected to the option, so don't need to add it now
            'Add the product option link for this new option on this product
            sqlComm.CommandText = "SELECT Count(*) FROM tblNorleviaProductOptionLink WHERE P_OPT_ProductID = " & numProductID & " AND P_OPT_OptionID = " & numOptionID
            If sqlComm.ExecuteScalar = 0 Then
                If (Not _AddProductOptionLink(numProductID, numOptionID, connNorlevia, strError)) Then Throw New Exception("product option link [" & strOptionString & "]" & vbCrLf & strError)
            End If

            'Add the option to this version
            sqlComm.CommandText = "SELECT Count(*) FROM tblNorleviaVersionOptionLink WHERE V_OPT_VersionID = " & lngVersionID & " AND V_OPT_OptionID = " & numOptionID
            If sqlComm.ExecuteScalar = 0 Then
                If (Not _AddVersionOptionLink(lngVersionID, numOptionID, connNorlevia, strError)) Then Throw New Exception("option link [" & strOptionString & "]" & vbCrLf & strError)
            End If
        Catch ex As Exception
            strMessage = ex.Message
            Return False
        Finally
            If connNorlevia.State = ConnectionState.Open Then connNorlevia.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    '''     If the option group is in the dictionary return its ID else check from the database if exist else create new option group and return the new ID
    ''' </summary>
    ''' <param name="strName">Name of Option Group</param>
    ''' <param name="chrDisplay">Whether the option group display as radio button or drop down</param>
    ''' <param name="intSortValue">Position in sort Order</param>
    ''' <param name="connNorlevia">connection to database</param>
    ''' <param name="dicOptionGroups">Dictionary of option Groups</param>
    ''' <returns>option group ID</returns>
    Public Shared Function RetrieveOrAddOptionGroup(strName As String, chrDisplay As Char, intSortValue As Integer, connNorlevia As SqlClient.SqlConnection, ByRef dicOptionGroups As Generic.Dictionary(Of String, Integer)) As Integer

        Dim sqlComm As New SqlClient.SqlCommand
        Dim intOptionGroupID As Integer = 0
        'dim com variable with new SqlClient Command object 
        sqlComm.Connection = connNorlevia

        'first check in dictionary, to avoid hitting the database each time, slowing everything down
        If Not dicOptionGroups.ContainsKey(strName) Then
            'command text to retrieve with the row from "vNorleviaTypeOptionGroups" which is OPTG_ID, based on the option group name
            sqlComm.CommandText = "SELECT OPTG_ID FROM vNorleviaTypeOptionGroups WHERE OPTG_Name=@OPTG_Name AND LANG_ID=1"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@OPTG_Name", strName)
            sqlComm.Connection.Open()
            'execute this command 
            intOptionGroupID = CInt(sqlComm.ExecuteScalar)
            If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
            If intOptionGroupID = 0 Then
                ' Add option group
                intOptionGroupID = _AddOptionGroup(strName, chrDisplay, intSortValue, connNorlevia)
            End If
            'add datatool option group to  Dictionary 
            dicOptionGroups.Add(strName, intOptionGroupID)
        Else
            intOptionGroupID = dicOptionGroups.Item(strName)
        End If

        ' return the optionGroupID
        Return intOptionGroupID

    End Function

    ''' <summary>
    '''     If the option is in the dictionary return its ID else check from the database if exist else create new Option and return the new ID
    ''' </summary>
    ''' <param name="strName">Name of the Option</param>
    ''' <param name="blnCheckBox">Radio button or not</param>
    ''' <param name="dblPrice">amount returned by the option</param>
    ''' <param name="dblWeight">Defines the weight of the option</param>
    ''' <param name="intSortValue">Position in sort Order</param>
    ''' <param name="connNorlevia">connection to database</param>
    ''' <param name="dicOptions">Dictionary of options</param>
    ''' <returns>option ID</returns>
    Public Shared Function RetrieveOrAddOption(intOptGroupID As Integer, strName As String, blnCheckBox As Boolean, dblPrice As Double, dblWeight As Double, intSortValue As Integer, connNorlevia As SqlClient.SqlConnection, ByRef dicOptions As Generic.Dictionary(Of String, Integer)) As Integer

        Dim sqlComm As New SqlClient.SqlCommand
        Dim intOptionID As Integer = 0
        'dim com variable with new SqlClient Command object 
        sqlComm.Connection = connNorlevia

        'first check in dictionary, to avoid hitting the database each time, slowing everything down

        If Not dicOptions.ContainsKey(intOptGroupID & "__" & strName) Then
            'command text to retrieve with the row from "vNorleviaTypeOptions" which is OPT_ID, based on the option name
            sqlComm.CommandText = "SELECT OPT_ID FROM dbo.vNorleviaTypeOptions WHERE OPT_OptionGroupID=@OPTG_ID AND OPT_Name=@OPT_Name AND LANG_ID=1"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@OPTG_ID", intOptGroupID)
            sqlComm.Parameters.AddWithValue("@OPT_Name", strName)
            sqlComm.Connection.Open()
            'execute this command 
            intOptionID = CInt(sqlComm.ExecuteScalar)
            If sqlComm.Connection.State = ConnectionState.Open Then sqlComm.Connection.Close()
            If intOptionID = 0 Then
                ' create new option
                intOptionID = _AddOption(intOptGroupID, strName, blnCheckBox, dblPrice, dblWeight, intSortValue, connNorlevia)
            End If
            'add datatool option to  Dictionary 
            dicOptions.Add(intOptGroupID & "__" & strName, intOptionID)
        Else
            intOptionID = dicOptions.Item(intOptGroupID & "__" & strName)
        End If

        ' return the optionID
        Return intOptionID


    End Function

    ''' <summary>
    '''     Delete a version using the stored procedure
    ''' </summary>
    ''' <param name="lngVersionID">ID of the version to delete</param>
    ''' <param name="sqlConn">connection to the database</param>
    ''' <returns>True if the version was deleted else False</returns>
    Public Shared Function DeleteVersion(lngVersionID As Long, sqlConn As SqlClient.SqlConnection) As Boolean
        Try
            Dim sqlComm As New SqlClient.SqlCommand("_spNorleviaVersions_Delete", sqlConn) With {.CommandType = CommandType.StoredProcedure}
            sqlComm.Parameters.AddWithValue("@V_ID", lngVersionID)
            With sqlComm.Parameters.AddWithValue("@DownloadFile", "")
                .Direction = ParameterDirection.Output
                .Size = 4000
            End With
            ' The callers pass the connection closed (AddProductVersionOption closes it).
            sqlConn.Open()
            sqlComm.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Return False
        Finally
            If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
        End Try
    End Function

    Public Shared Sub AddBaseVersionForProducts(strProductNames As String, connNorlevia As SqlClient.SqlConnection)
        Dim strError As String = Nothing
        Dim sSQL As String = "SELECT DISTINCT V_ProductID, V_Tax, V_Weight, V_DeliveryTime, V_Quantity, V_QuantityWarnLevel, V_Live, V_DownLoadInfo, V_DownloadType, V_RRP, " & _
            "V_CustomerGroupID, V_CustomizationType, V_CustomizationDesc, V_CustomizationCost, V_Tax2, V_TaxExtra, [dbo].[fnNorleviaProducts_GetName](V_ProductID, 1) AS P_Name, " & _
            "dbo.fnNorleviaProduct_GetMinPriceWithCG(V_ProductID, V_CustomerGroupID) AS MinPrice " & _
            "FROM tblNorleviaVersions " & _
            "WHERE V_ProductID IN (SELECT P_ID FROM vNorleviaTypeProducts WHERE P_Name IN (" & _
            strProductNames & ") AND LANG_ID=1)"
        Dim sqlComm As New SqlClient.SqlCommand
        sqlComm.Connection = connNorlevia

        Try
            sqlComm.CommandText = sSQL
            Dim sqlAdapter As New SqlClient.SqlDataAdapter(sqlComm)
            Dim ds As New DataSet
            sqlAdapter.Fill(ds)
            'add base version for product
            If ds.Tables(0).Rows.Count > 0 Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    AppendLog(vbCrLf & " Adding base versions for '" & FixNullFromDB(dr.Item("P_Name")) & "' ...", "info")
                    If _AddNewVersion(FixNullFromDB(dr.Item("P_Name")), "", FixNullFromDB(dr.Item("V_ProductID")) & "_Base", CLng(FixNullFromDB(dr.Item("V_ProductID"))), CSng(FixNullFromDB(dr.Item("MinPrice"))), CByte(FixNullFromDB(dr.Item("V_Tax"))), _
                                      CDbl(FixNullFromDB(dr.Item("V_Weight"))), CByte(FixNullFromDB(dr.Item("V_DeliveryTime"))), CShort(FixNullFromDB(dr.Item("V_Quantity"))), CShort(FixNullFromDB(dr.Item("V_QuantityWarnLevel"))), _
                                      CBool(FixNullFromDB(dr.Item("V_Live"))), CStr(FixNullFromDB(dr.Item("V_DownLoadInfo"))), CChar(FixNullFromDB(dr.Item("V_DownloadType"))), CSng(FixNullFromDB(dr.Item("V_RRP"))), "b", CShort(FixNullFromDB(dr.Item("V_CustomerGroupID"))),
                                      CChar(FixNullFromDB(dr.Item("V_CustomizationType"))), CStr(FixNullFromDB(dr.Item("V_CustomizationDesc"))), CSng(FixNullFromDB(dr.Item("V_CustomizationCost"))), connNorlevia, strError, CByte(FixNullFromDB(dr.Item("V_Tax2"))), CStr(FixNullFromDB(dr.Item("V_TaxExtra")))) = 0 Then
                        AppendLog(vbCrLf & " Error adding base version for Product:'" & FixNullFromDB(dr.Item("P_Name")) & "' - " & strError, "error")
                    Else
                        AppendLog(" Done.", "info")
                        intAddedBaseVersions = intAddedBaseVersions + 1
                        Application.DoEvents()
                        _EnableCombinationPriceForProduct(CInt(FixNullFromDB(dr.Item("V_ProductID"))), connNorlevia)
                    End If
                Next
            Else
                AppendLog(" No versions found for the following products:" & strProductNames, "error")
            End If
        Catch ex As Exception
            AppendLog(vbCrLf & " Error while adding base versions:" & ex.Message, "error")
        End Try


    End Sub

    ''' <summary>
    ''' Read the file and prases the data and display it on the data Grid View
    ''' </summary>
    ''' <param name="filePath">path of the file</param>
    ''' <param name="fileName">name of the file</param>
    ''' <param name="intNoofColumns">number of columns</param>
    ''' <returns>number of rows in the file</returns>
    Public Function ReadCSVFile(filePath As String, fileName As String, ByRef intNoofColumns As Integer, strSheetName As String, IsOptionsSheet As Boolean) As Integer
        '  check the file if is an excel file or not to manage the connectionString
        Dim connString As String
        If LCase(fileName).EndsWith(".xls") OrElse LCase(fileName).EndsWith(".xlsx") Then
            connString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filePath & "\" & fileName & ";Extended Properties='Excel 8.0;HDR=Yes;MAXSCANROWS=1;IMEX=1'"
        Else
            connString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filePath & ";Extended Properties='text;HDR=Yes;FMT=Delimited;CharacterSet=65001;MAXSCANROWS=1;IMEX=1'"
        End If

        ' open the connection
        Dim CSVCon As New OleDb.OleDbConnection(connString)

        Try
            'Open CSV con
            CSVCon.Open()
        Catch ex As Exception
            ' if the connection can't be open because the file is already opened "in our case" it gives the user a warning
            MessageBox.Show("Make sure the file is of the correct type and is not in use" & vbNewLine & ex.Message, "File error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End Try

        ' populate the OleDbCommand with the right command according to the file type
        Dim comm As OleDb.OleDbCommand
        If LCase(fileName).EndsWith(".xls") OrElse LCase(fileName).EndsWith(".xlsx") Then
            comm = New OleDb.OleDbCommand("SELECT * FROM [" & strSheetName & "$]", CSVCon)
        Else
            comm = New OleDb.OleDbCommand("SELECT * FROM [" & fileName & "]", CSVCon)
        End If

        ' initialise the adapter
        Dim da As New OleDb.OleDbDataAdapter(comm)
        ' initialise the dataTable
        Dim dt As New DataTable

        Try
            ' fill the datable
            da.Fill(dt)
        Catch ex As Exception
            If Not IsOptionsSheet Then
                dgvProductSample.DataSource = Nothing
            Else
                dgvOptionsSample.DataSource = Nothing
            End If
            'If the user uses a file name or sheet name with illegal (ie: high ascii) characters, set them no further values and outta here
            MessageBox.Show("File/Sheet name must contain only letters, numbers, dashes, underscores, symbols(# $ @ &) and/or spaces.", "Invalid file/sheet")
            CSVCon.Close()
            Exit Function
        End Try

        ' bind the result with the DataGridView control
        If Not IsOptionsSheet Then
            blnDataSheetIs_14 = IIf(dt.Columns.IndexOf("T_TaxRate2") > 0, True, False)
            Dim dataFont As New Font(dgvProductSample.Font, FontStyle.Regular)
            dgvProductSample.Font = dataFont
            dgvProductSample.DataSource = dt
        Else
            Dim dataFont As New Font(dgvOptionsSample.Font, FontStyle.Regular)
            dgvOptionsSample.Font = dataFont
            dgvOptionsSample.DataSource = dt
        End If
        ' set the # of columns on the datagridView
        intNoofColumns = dt.Columns.Count
        pbExport.Maximum = dt.Rows.Count

        'Close CSV con
        CSVCon.Close()
        Return dt.Rows.Count

    End Function

End Class
