' Writes imported product and version records to the database through stored procedures, with one
' transaction per record. Each add or update method opens the connection it is given and runs its
' procedure. It then builds a small DataTable of language-element rows keyed to the record ID and
' passes it to _AddLanguageElements or _UpdateLanguageElements. Product methods also link
' categories through _UpdateProductCategories on the same transaction. Commit happens only after
' every step succeeds; any exception rolls back and the method returns 0 instead of the ID. The
' shared counters intAddedProducts, intUpdatedProducts, intAddedVersions and intUpdatedVersions
' rise only after a commit, and strMsg carries status text back to the caller.
Imports System.Data.SqlClient
Imports NLog

Partial Public Class usrMainDataFileUpdate
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Creates a product row, its language elements and its category links as one unit. Returns the
    ''' new product ID, or 0 after logging and rolling back on any failure. The connection must
    ''' arrive closed because this method opens it, and it is closed again before the method
    ''' returns. On success strMsg is replaced by the success line, so the text set by
    ''' _UpdateProductCategories is not kept.
    ''' </summary>
    Private Shared Function _AddProduct(ByVal strName As String, ByVal strDesc As String, ByVal P_Strapline As String, ByVal pParentsList As String,
            ByVal pLive As Boolean, ByVal pFeatured As Byte, ByVal pOrderVersionsBy As String, ByVal pVersionsSortDirection As Char, ByVal pReviews As Char,
            ByVal pVersionDisplayType As Char, ByVal pSupplier As Integer, ByVal pProductType As Char, ByVal pCustomerGroupID As Integer, ByVal sqlConn As SqlConnection, ByRef strMsg As String) As Int64

        ' Stays 0 until the procedure hands back an ID, so a failure before that point is logged
        ' as product 0.
        Dim lngNewProductID As Int64 = 0
        Dim sqlCmd As SqlCommand = sqlConn.CreateCommand
        sqlCmd.CommandText = "_spNorleviaProducts_Add"
        Dim myTransaction As SqlTransaction = Nothing
        sqlCmd.CommandType = CommandType.StoredProcedure

        Try

            ' AddWithValue types this output parameter from the Int64 seed, so the new ID comes
            ' back as a 64-bit value.
            sqlCmd.Parameters.AddWithValue("@NewP_ID", lngNewProductID).Direction = ParameterDirection.Output
            sqlCmd.Parameters.AddWithValue("@P_Live", pLive)
            sqlCmd.Parameters.AddWithValue("@P_Featured", pFeatured)
            sqlCmd.Parameters.AddWithValue("@P_OrderVersionsBy", pOrderVersionsBy)
            sqlCmd.Parameters.AddWithValue("@P_VersionsSortDirection", pVersionsSortDirection)
            sqlCmd.Parameters.AddWithValue("@P_VersionDisplayType", pVersionDisplayType)
            sqlCmd.Parameters.AddWithValue("@P_Reviews", pReviews)
            ' Supplier and customer group go through FixNullToDB with type code "i", while the
            ' live, featured, sort, display, review and type flags are sent as given.
            sqlCmd.Parameters.AddWithValue("@P_SupplierID", FixNullToDB(pSupplier, "i"))
            sqlCmd.Parameters.AddWithValue("@P_Type", pProductType)
            sqlCmd.Parameters.AddWithValue("@P_CustomerGroupID", FixNullToDB(pCustomerGroupID, "i"))
            ' The procedure receives local time from Now, not UTC.
            sqlCmd.Parameters.AddWithValue("@NowOffset", Now)

            ' The connection is opened here, not by the caller, and the transaction below depends
            ' on it being open.
            sqlConn.Open()

            ' The command is enlisted before it runs, so the procedure, the language elements and
            ' the category links commit or roll back together.
            myTransaction = sqlConn.BeginTransaction()
            sqlCmd.Transaction = myTransaction

            sqlCmd.ExecuteNonQuery()

            ' Guards the Int64 assignment below: a NULL output would fail the conversion, and
            ' throwing here sends control to the Catch with a clear message.
            If sqlCmd.Parameters("@NewP_ID").Value Is Nothing OrElse sqlCmd.Parameters("@NewP_ID").Value Is DBNull.Value Then Throw New ApplicationException("New Product ID is NULL.")
            lngNewProductID = sqlCmd.Parameters("@NewP_ID").Value

            ' Every method in this file builds the same three columns before calling the
            ' language-element helpers.
            Dim table As New DataTable
            With table.Columns
                .Add("_LE_LanguageID", Type.GetType("System.Int32"))
                .Add("_LE_FieldID", Type.GetType("System.Int32"))
                .Add("_LE_Value", Type.GetType("System.String"))
            End With

            Dim myRow As DataRow
            ' Every row uses language 1, and the field ID sets which text a row holds. Field 1
            ' takes the name, field 2 the description, field 7 the strapline, and field 3 is
            ' always written as an empty string.
            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strName
            myRow("_LE_FieldID") = 1
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strDesc
            myRow("_LE_FieldID") = 2
            table.Rows.Add(myRow)
            
            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = P_Strapline
            myRow("_LE_FieldID") = 7
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = ""
            myRow("_LE_FieldID") = 3
            table.Rows.Add(myRow)

            'Add languelement for product
            If Not _AddLanguageElements(table, LANG_ELEM_TABLE_TYPE.Products, lngNewProductID, sqlConn, myTransaction) Then Throw New ApplicationException("Cannot Add Language Elements.")

            'Link Product to category
            If Not _UpdateProductCategories(lngNewProductID, pParentsList, sqlConn, myTransaction, strMsg) Then Throw New ApplicationException("Cannot Update Product Category Hierarchy")

            ' Commit runs only when both helpers return True; a False from either throws and rolls
            ' back everything, including the product row the procedure inserted.
            myTransaction.Commit()
            ' Closing here leaves the state Closed, so the Finally block skips its close and
            ' dispose on the success path.
            sqlConn.Close()

            strMsg = " Product " & CStr(lngNewProductID) & " '" & strName & "' added successfully with _spNorleviaProducts_Add." & vbCrLf
            ' The shared counter rises only after commit, so it counts committed products only.
            intAddedProducts += 1
            Return lngNewProductID

        Catch ex As Exception
            ' Failures go to the log, and strMsg is not set on this path.
            AppendLog(vbCrLf & "Failed adding product: " & CStr(lngNewProductID) & " - '" & strName & "' - " & ex.Message & vbCrLf, "error")
            ' The transaction is Nothing when the failure came before BeginTransaction, for
            ' example while adding parameters or opening the connection.
            If myTransaction IsNot Nothing Then
                myTransaction.Rollback()
            End If
        Finally
            ' The connection is still open here only when an exception came after Open.
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                myTransaction.Dispose()
            End If
        End Try

        ' Reached only from the Catch path; 0 tells callers the product was not saved.
        Return 0

    End Function

    ''' <summary>
    ''' Rewrites every product flag through the update procedure, then sends the language elements
    ''' and category links, all under one transaction. Returns the given ID on commit, or 0 after
    ''' logging and rolling back. Unlike _AddProduct there is no output value to check, so success
    ''' depends only on no exception being raised.
    ''' </summary>
    Private Shared Function _UpdateProduct(ByVal strName As String, ByVal lngProductID As Int64, ByVal strDesc As String, ByVal P_Strapline As String,
            ByVal pParentsList As String, ByVal pLive As Boolean, ByVal pFeatured As Byte, ByVal pOrderVersionsBy As String, ByVal pVersionsSortDirection As Char,
            ByVal pReviews As Char, ByVal pVersionDisplayType As Char, ByVal pSupplier As Integer, ByVal pProductType As Char, ByVal pCustomerGroupID As Integer,
            ByVal sqlConn As SqlConnection, ByRef strMsg As String) As Int64

        Dim sqlCmd As SqlCommand = sqlConn.CreateCommand
        sqlCmd.CommandText = "_spNorleviaProducts_Update"
        Dim myTransaction As SqlTransaction = Nothing
        sqlCmd.CommandType = CommandType.StoredProcedure

        Try

            ' @P_ID picks the row. The remaining parameters match those of _AddProduct, so all
            ' stored flags are sent from the imported values.
            sqlCmd.Parameters.AddWithValue("@P_ID", lngProductID)
            sqlCmd.Parameters.AddWithValue("@P_Live", pLive)
            sqlCmd.Parameters.AddWithValue("@P_Featured", pFeatured)
            sqlCmd.Parameters.AddWithValue("@P_OrderVersionsBy", pOrderVersionsBy)
            sqlCmd.Parameters.AddWithValue("@P_VersionsSortDirection", pVersionsSortDirection)
            sqlCmd.Parameters.AddWithValue("@P_VersionDisplayType", pVersionDisplayType)
            sqlCmd.Parameters.AddWithValue("@P_Reviews", pReviews)
            sqlCmd.Parameters.AddWithValue("@P_SupplierID", FixNullToDB(pSupplier, "i"))
            sqlCmd.Parameters.AddWithValue("@P_Type", pProductType)
            sqlCmd.Parameters.AddWithValue("@P_CustomerGroupID", FixNullToDB(pCustomerGroupID, "i"))
            sqlCmd.Parameters.AddWithValue("@NowOffset", Now)

            ' Same rule as _AddProduct: the connection must be closed on entry.
            sqlConn.Open()

            myTransaction = sqlConn.BeginTransaction()
            sqlCmd.Transaction = myTransaction

            ' The row count is not read, so the language and category steps run whether or not the
            ' procedure matched a row.
            sqlCmd.ExecuteNonQuery()

            Dim table As New DataTable
            With table.Columns
                .Add("_LE_LanguageID", Type.GetType("System.Int32"))
                .Add("_LE_FieldID", Type.GetType("System.Int32"))
                .Add("_LE_Value", Type.GetType("System.String"))
            End With

            Dim myRow As DataRow
            ' These are the same four rows as in _AddProduct, including the empty value for field
            ' 3.
            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strName
            myRow("_LE_FieldID") = 1
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strDesc
            myRow("_LE_FieldID") = 2
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = P_Strapline
            myRow("_LE_FieldID") = 7
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = ""
            myRow("_LE_FieldID") = 3
            table.Rows.Add(myRow)

            'Add languelement for product
            If Not _UpdateLanguageElements(table, LANG_ELEM_TABLE_TYPE.Products, lngProductID, sqlConn, myTransaction) Then Throw New ApplicationException("Cannot Update Language Elements for Product.")

            'Link Product to category
            If Not _UpdateProductCategories(lngProductID, pParentsList, sqlConn, myTransaction, strMsg) Then Throw New ApplicationException("Cannot Update Product Category Hierarchy")

            ' Commit runs only after the language elements and category links both succeed.
            myTransaction.Commit()
            sqlConn.Close()

            strMsg = " Product " & CStr(lngProductID) & " '" & strName & "' updated successfully." & vbCrLf

            ' Counts committed updates only.
            intUpdatedProducts += 1
            Return lngProductID

        Catch ex As Exception
            ' Logs the ID the caller supplied; strMsg is left unchanged.
            AppendLog(vbCrLf & "Failed in updating product ID: " & CStr(lngProductID) & " - " & strName & " - " & ex.Message & vbCrLf, "error")
            If myTransaction IsNot Nothing Then
                myTransaction.Rollback()
            End If
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                myTransaction.Dispose()
            End If
        End Try

        ' 0 on any failure, so callers cannot tell product ID 0 from an error.
        Return 0

    End Function

    ''' <summary>
    ''' Function which updates product using new data tool stored procedure. Updates less fields, so no so much data will be erased by accident.
    ''' </summary>
    ''' <param name="strName"></param>
    ''' <param name="lngProductID"></param>
    ''' <param name="strDesc"></param>
    ''' <param name="P_Strapline"></param>
    ''' <param name="pParentsList"></param>
    ''' <param name="pSupplier"></param>
    ''' <param name="pProductType"></param>
    ''' <param name="sqlConn"></param>
    ''' <param name="strMsg"></param>
    ''' <param name="intImportOption">Import option flag</param>
    ''' <returns></returns>
    Private Shared Function _UpdateProduct_DataTool(ByVal strName As String, ByVal lngProductID As Int64, ByVal strDesc As String, ByVal P_Strapline As String,
            ByVal pParentsList As String, ByVal pSupplier As Integer, ByVal pProductType As Char,
            ByVal sqlConn As SqlConnection, ByRef strMsg As String, intImportOption As Byte) As Int64 

        ' Only the ID, supplier, type and time go to the procedure. The live, featured, sort,
        ' display, review and customer-group flags are neither taken nor sent by this method.
        Dim sqlCmd As SqlCommand = sqlConn.CreateCommand
        sqlCmd.CommandText = "_spNorleviaProducts_Update_DataTool"
        Dim myTransaction As SqlTransaction = Nothing
        sqlCmd.CommandType = CommandType.StoredProcedure

        Try

            sqlCmd.Parameters.AddWithValue("@P_ID", lngProductID)
            sqlCmd.Parameters.AddWithValue("@P_SupplierID", FixNullToDB(pSupplier, "i"))
            sqlCmd.Parameters.AddWithValue("@P_Type", pProductType)
            sqlCmd.Parameters.AddWithValue("@NowOffset", Now)

            sqlConn.Open()

            ' The procedure, language elements and optional category link share this one
            ' transaction.
            myTransaction = sqlConn.BeginTransaction()
            sqlCmd.Transaction = myTransaction

            ' As in _UpdateProduct, the rows affected are not checked.
            sqlCmd.ExecuteNonQuery()

            Dim table As New DataTable
            With table.Columns
                .Add("_LE_LanguageID", Type.GetType("System.Int32"))
                .Add("_LE_FieldID", Type.GetType("System.Int32"))
                .Add("_LE_Value", Type.GetType("System.String"))
            End With

            Dim myRow As DataRow
            ' The same four language rows as the other product methods, with field 3 again set to
            ' an empty string.
            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strName
            myRow("_LE_FieldID") = 1
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strDesc
            myRow("_LE_FieldID") = 2
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = P_Strapline
            myRow("_LE_FieldID") = 7
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = ""
            myRow("_LE_FieldID") = 3
            table.Rows.Add(myRow)

            'Add languelement for product
            If Not _UpdateLanguageElements(table, LANG_ELEM_TABLE_TYPE.Products, lngProductID, sqlConn, myTransaction) Then Throw New ApplicationException("Cannot Update Language Elements for Product.")

            'Link Product to category
            If intImportOption <> 4 AndAlso Not _UpdateProductCategories(lngProductID, pParentsList, sqlConn, myTransaction, strMsg) Then Throw New ApplicationException("Cannot Update Product Category Hierarchy")

            ' In the condition above, AndAlso short-circuits. When intImportOption is 4,
            ' _UpdateProductCategories is never called, so category links are not sent and strMsg
            ' is not set by it. Any other value runs the category step, and a False from it aborts
            ' the whole update.
            myTransaction.Commit()
            sqlConn.Close()

            strMsg = " Product " & CStr(lngProductID) & " '" & strName & "' updated successfully using _spNorleviaProducts_Update_DataTool." & vbCrLf
            ' Shares intUpdatedProducts with _UpdateProduct, so the counter does not show which
            ' procedure was used.
            intUpdatedProducts += 1
            Return lngProductID

        Catch ex As Exception
            ' The log line names the DataTool procedure, which tells these failures apart from
            ' those of _UpdateProduct.
            AppendLog(vbCrLf & "Failed in updating product ID using _spNorleviaProducts_Update_DataTool: " & CStr(lngProductID) & " - " & strName & " - " & ex.Message & vbCrLf, "error")
            If myTransaction IsNot Nothing Then
                myTransaction.Rollback()
            End If
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                myTransaction.Dispose()
            End If
        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Inserts a version under a product, then its name and description language rows, in one
    ''' transaction. Returns the new version ID, or 0 after rollback and logging. The optional
    ''' second tax ID and tax extra text reach the procedure only when sngNorleviaVersion is at
    ''' least 1.4; below that they are dropped whatever the caller passes.
    ''' </summary>
    Private Shared Function _AddNewVersion(ByVal strName As String, ByVal strDesc As String, ByVal strCodeNumber As String, ByVal intProductID As Long,
        ByVal snglPrice As Single, ByVal intTaxID As Byte, ByVal dblWeight As Double, ByVal intDeliveryTime As Byte, ByVal intStockQty As Short,
        ByVal intWarnLevel As Short, ByVal blnLive As Boolean, ByVal strDownloadInfo As String, ByVal chrDownloadType As Char,
        ByVal snglRRP As Single, ByVal chrType As Char, ByVal intCustomerGrp As Int16, ByVal chrCustomizationType As Char, ByVal strCustomizationDesc As String,
        ByVal sngCustomizationCost As Single, ByVal sqlConn As SqlConnection, ByRef strMsg As String, Optional intTaxID2 As Byte = 0, Optional ByVal strTaxExtra As String = Nothing) As Int64

        Dim sqlCmd As SqlCommand = sqlConn.CreateCommand
        sqlCmd.CommandText = "_spNorleviaVersions_Add"
        Dim myTransaction As SqlTransaction = Nothing
        sqlCmd.CommandType = CommandType.StoredProcedure

        Try
            ' Code number, product, download fields, type, customer group and customization text
            ' and cost go through FixNullToDB with a type code. Price, tax, weight, delivery time,
            ' quantities, live and customization type are sent as given.
            sqlCmd.Parameters.AddWithValue("@V_CodeNumber", FixNullToDB(strCodeNumber, "s"))
            sqlCmd.Parameters.AddWithValue("@V_ProductID", FixNullToDB(intProductID, "i"))
            sqlCmd.Parameters.AddWithValue("@V_Price", snglPrice)
            sqlCmd.Parameters.AddWithValue("@V_Tax", intTaxID)
            sqlCmd.Parameters.AddWithValue("@V_Weight", dblWeight)
            sqlCmd.Parameters.AddWithValue("@V_DeliveryTime", intDeliveryTime)
            sqlCmd.Parameters.AddWithValue("@V_Quantity", intStockQty)
            sqlCmd.Parameters.AddWithValue("@V_QuantityWarnLevel", intWarnLevel)
            sqlCmd.Parameters.AddWithValue("@V_Live", blnLive)
            sqlCmd.Parameters.AddWithValue("@V_DownLoadInfo", FixNullToDB(strDownloadInfo, "s"))
            sqlCmd.Parameters.AddWithValue("@V_DownloadType", FixNullToDB(chrDownloadType, "c"))
            sqlCmd.Parameters.AddWithValue("@V_RRP", snglRRP)
            sqlCmd.Parameters.AddWithValue("@V_Type", FixNullToDB(chrType, "c"))
            sqlCmd.Parameters.AddWithValue("@V_CustomerGroupID", FixNullToDB(intCustomerGrp, "i"))
            sqlCmd.Parameters.AddWithValue("@V_CustomizationType", chrCustomizationType)
            sqlCmd.Parameters.AddWithValue("@V_CustomizationDesc", FixNullToDB(strCustomizationDesc, "s"))
            sqlCmd.Parameters.AddWithValue("@V_CustomizationCost", FixNullToDB(sngCustomizationCost, "d"))
            ' Example: with sngNorleviaVersion at 1.3, neither @V_Tax2 nor @V_TaxExtra is added to
            ' the call; with 1.4 or 2.0, both are.
            If sngNorleviaVersion >= 1.4F Then
                sqlCmd.Parameters.AddWithValue("@V_Tax2", FixNullToDB(intTaxID2, "i"))
                sqlCmd.Parameters.AddWithValue("@V_TaxExtra", FixNullToDB(strTaxExtra, "s"))
            End If
            ' Seeded with an Integer 0, so AddWithValue types this output as a 32-bit int, unlike
            ' the 64-bit product ID output.
            sqlCmd.Parameters.AddWithValue("@V_NewID", 0).Direction = ParameterDirection.Output
            sqlConn.Open()

            myTransaction = sqlConn.BeginTransaction()
            sqlCmd.Transaction = myTransaction

            sqlCmd.ExecuteNonQuery()

            ' There is no NULL check here. A NULL output fails the conversion to Int64, which is
            ' caught as a failed add and rolled back.
            Dim lngNewVersionID As Int64 = sqlCmd.Parameters("@V_NewID").Value

            Dim table As New DataTable
            With table.Columns
                .Add("_LE_LanguageID", Type.GetType("System.Int32"))
                .Add("_LE_FieldID", Type.GetType("System.Int32"))
                .Add("_LE_Value", Type.GetType("System.String"))
            End With

            Dim myRow As DataRow
            ' Versions get only field 1 (the name) and field 2 (the description), both in language
            ' 1.
            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strName
            myRow("_LE_FieldID") = 1
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strDesc
            myRow("_LE_FieldID") = 2
            table.Rows.Add(myRow)

            'Add languelement for version
            If Not _AddLanguageElements(table, LANG_ELEM_TABLE_TYPE.Versions, lngNewVersionID, sqlConn, myTransaction) Then Throw New ApplicationException("Cannot Add Language Element for Version")

            ' Commit runs only after the language rows are stored against the new version ID.
            myTransaction.Commit()
            sqlConn.Close()

            strMsg = " Version " & CStr(lngNewVersionID) & " '" & strCodeNumber & "' added successfully." & vbCrLf
            ' Counts committed version inserts only.
            intAddedVersions += 1
            Return lngNewVersionID


        Catch ex As Exception
            ' Here rollback comes before logging, the reverse of the product methods. The log
            ' names the code number because no version ID is known on failure.
            If myTransaction IsNot Nothing Then
                myTransaction.Rollback()
            End If
            AppendLog(vbCrLf & "Failed in adding version: " & strCodeNumber & " - " & ex.Message & vbCrLf, "error")
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                myTransaction.Dispose()
            End If
        End Try

        ' 0 on any failure.
        Return 0

    End Function

    ''' <summary>
    ''' Overwrites every version field the add procedure sets, plus the name and description
    ''' language rows, in one transaction keyed by lngVersionID. Returns that ID on commit, or 0 on
    ''' failure. Failures are not logged; callers see them only through strMsg.
    ''' </summary>
    Private Shared Function _UpdateVersion(ByVal strName As String, ByVal strDesc As String, ByVal lngVersionID As Int64, ByVal strCodeNumber As String,
                                    ByVal intProductID As Integer, ByVal snglPrice As Single, ByVal intTaxID As Byte, ByVal dblWeight As Double,
                                    ByVal intDeliveryTime As Byte, ByVal dblStockQty As Double, ByVal intWarnLevel As Short, ByVal blnLive As Boolean,
                                    ByVal strDownloadInfo As String, ByVal chrDownloadType As Char, ByVal snglRRP As Single, ByVal chrType As Char,
                                    ByVal intCustomerGrp As Int16, ByVal chrCustomizationType As Char, ByVal strCustomizationDesc As String,
                                    ByVal sngCustomizationCost As Single, ByVal sqlConn As SqlConnection, ByRef strMsg As String, Optional intTaxID2 As Byte = 0, Optional ByVal strTaxExtra As String = Nothing) As Int64

        Dim sqlCmd As SqlCommand = sqlConn.CreateCommand
        sqlCmd.CommandText = "_spNorleviaVersions_Update"
        Dim myTransaction As SqlTransaction = Nothing
        sqlCmd.CommandType = CommandType.StoredProcedure

        Try

            ' @V_ID picks the row to change, and the remaining parameters follow _AddNewVersion.
            sqlCmd.Parameters.AddWithValue("@V_ID", lngVersionID)
            sqlCmd.Parameters.AddWithValue("@V_CodeNumber", FixNullToDB(strCodeNumber, "s"))
            sqlCmd.Parameters.AddWithValue("@V_ProductID", FixNullToDB(intProductID, "i"))
            sqlCmd.Parameters.AddWithValue("@V_Price", snglPrice)
            sqlCmd.Parameters.AddWithValue("@V_Tax", intTaxID)
            sqlCmd.Parameters.AddWithValue("@V_Weight", dblWeight)
            sqlCmd.Parameters.AddWithValue("@V_DeliveryTime", intDeliveryTime)
            ' Quantity arrives here as a Double but as a Short in _AddNewVersion, so AddWithValue
            ' sends a float-typed value on update.
            sqlCmd.Parameters.AddWithValue("@V_Quantity", dblStockQty)
            sqlCmd.Parameters.AddWithValue("@V_QuantityWarnLevel", intWarnLevel)
            sqlCmd.Parameters.AddWithValue("@V_Live", blnLive)
            sqlCmd.Parameters.AddWithValue("@V_DownLoadInfo", FixNullToDB(strDownloadInfo, "s"))
            sqlCmd.Parameters.AddWithValue("@V_DownloadType", FixNullToDB(chrDownloadType, "c"))
            sqlCmd.Parameters.AddWithValue("@V_RRP", snglRRP)
            sqlCmd.Parameters.AddWithValue("@V_Type", FixNullToDB(chrType, "c"))
            sqlCmd.Parameters.AddWithValue("@V_CustomerGroupID", FixNullToDB(intCustomerGrp, "i"))
            sqlCmd.Parameters.AddWithValue("@V_CustomizationType", chrCustomizationType)
            sqlCmd.Parameters.AddWithValue("@V_CustomizationDesc", FixNullToDB(strCustomizationDesc, "s"))
            sqlCmd.Parameters.AddWithValue("@V_CustomizationCost", FixNullToDB(sngCustomizationCost, "d"))
            ' Same version gate as _AddNewVersion: below 1.4, Tax2 and TaxExtra are left out of
            ' the call.
            If sngNorleviaVersion >= 1.4F Then
                sqlCmd.Parameters.AddWithValue("@V_Tax2", FixNullToDB(intTaxID2, "i"))
                sqlCmd.Parameters.AddWithValue("@V_TaxExtra", FixNullToDB(strTaxExtra, "s"))
            End If

            sqlConn.Open()
            myTransaction = sqlConn.BeginTransaction()
            sqlCmd.Transaction = myTransaction

            ' The procedure runs inside the transaction, so a later failure of the language step
            ' undoes it.
            sqlCmd.ExecuteNonQuery()

            Dim table As New DataTable
            With table.Columns
                .Add("_LE_LanguageID", Type.GetType("System.Int32"))
                .Add("_LE_FieldID", Type.GetType("System.Int32"))
                .Add("_LE_Value", Type.GetType("System.String"))
            End With

            Dim myRow As DataRow
            ' Only the name and description rows are sent, as for version inserts.
            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strName
            myRow("_LE_FieldID") = 1
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strDesc
            myRow("_LE_FieldID") = 2
            table.Rows.Add(myRow)

            'Update languelement for version
            If Not _UpdateLanguageElements(table, LANG_ELEM_TABLE_TYPE.Versions, lngVersionID, sqlConn, myTransaction) Then Throw New ApplicationException("Cannot Update Language Elements for Version.")

            ' Commit runs only after the language update returns True.
            myTransaction.Commit()
            sqlConn.Close()

            strMsg = " Version " & CStr(lngVersionID) & " '" & strCodeNumber & "' updated successfully." & vbCrLf
            ' Counts committed version updates only.
            intUpdatedVersions += 1
            Return lngVersionID

        Catch ex As Exception
            If myTransaction IsNot Nothing Then
                myTransaction.Rollback()
            End If
            ' The exception text is dropped; strMsg names only the code number.
            strMsg = " Error '" & strCodeNumber & "' update failed." & vbCrLf
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                myTransaction.Dispose()
            End If
        End Try

        ' 0 on any failure.
        Return 0

    End Function

    ''' <summary>
    ''' Function which updates a version in the database, using new data tool procedure. This updates only several fields, so other fields wont be overrided in accident.
    ''' </summary>
    ''' <param name="strName"></param>
    ''' <param name="strDesc"></param>
    ''' <param name="lngVersionID"></param>
    ''' <param name="strCodeNumber"></param>
    ''' <param name="intProductID"></param>
    ''' <param name="snglPrice"></param>
    ''' <param name="intTaxID"></param>
    ''' <param name="dblWeight"></param>
    ''' <param name="dblStockQty"></param>
    ''' <param name="snglRRP"></param>
    ''' <param name="chrType"></param>
    ''' <param name="sqlConn"></param>
    ''' <param name="strMsg"></param>
    ''' <param name="intTaxID2"></param>
    ''' <param name="strTaxExtra"></param>
    ''' <returns></returns>
    Private Shared Function _UpdateVersion_DataTool(ByVal strName As String, ByVal strDesc As String, ByVal lngVersionID As Int64, ByVal strCodeNumber As String,
                                    ByVal intProductID As Integer, ByVal snglPrice As Single, ByVal intTaxID As Byte, ByVal dblWeight As Double,
                                    ByVal dblStockQty As Double, ByVal snglRRP As Single, ByVal chrType As Char, ByVal sqlConn As SqlConnection, ByRef strMsg As String,
                                    Optional intTaxID2 As Byte = 0, Optional ByVal strTaxExtra As String = Nothing) As Int64

        ' Delivery time, warn level, live flag, download settings, customer group and
        ' customization are not sent, so their stored values stay as they are. Tax2 and TaxExtra
        ' are always sent here, whatever sngNorleviaVersion holds.
        Dim sqlCmd As SqlCommand = sqlConn.CreateCommand
        sqlCmd.CommandText = "_spNorleviaVersions_Update_DataTool"
        Dim myTransaction As SqlTransaction = Nothing
        sqlCmd.CommandType = CommandType.StoredProcedure

        Try

            ' Same ID and code-number handling as _UpdateVersion, but with fewer fields.
            sqlCmd.Parameters.AddWithValue("@V_ID", lngVersionID)
            sqlCmd.Parameters.AddWithValue("@V_CodeNumber", FixNullToDB(strCodeNumber, "s"))
            sqlCmd.Parameters.AddWithValue("@V_ProductID", FixNullToDB(intProductID, "i"))
            sqlCmd.Parameters.AddWithValue("@V_Price", snglPrice)
            sqlCmd.Parameters.AddWithValue("@V_Tax", intTaxID)
            sqlCmd.Parameters.AddWithValue("@V_Weight", dblWeight)
            sqlCmd.Parameters.AddWithValue("@V_Quantity", dblStockQty)
            sqlCmd.Parameters.AddWithValue("@V_RRP", snglRRP)
            sqlCmd.Parameters.AddWithValue("@V_Type", FixNullToDB(chrType, "c"))
            ' When the caller omits intTaxID2 and strTaxExtra, the defaults 0 and Nothing still go
            ' through FixNullToDB and are sent, rather than being left out of the call.
            sqlCmd.Parameters.AddWithValue("@V_Tax2", FixNullToDB(intTaxID2, "i"))
            sqlCmd.Parameters.AddWithValue("@V_TaxExtra", FixNullToDB(strTaxExtra, "s"))

            sqlConn.Open()
            myTransaction = sqlConn.BeginTransaction()
            sqlCmd.Transaction = myTransaction

            ' The row count is not checked here either.
            sqlCmd.ExecuteNonQuery()

            Dim table As New DataTable
            With table.Columns
                .Add("_LE_LanguageID", Type.GetType("System.Int32"))
                .Add("_LE_FieldID", Type.GetType("System.Int32"))
                .Add("_LE_Value", Type.GetType("System.String"))
            End With

            Dim myRow As DataRow
            ' Only name and description, both in language 1.
            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strName
            myRow("_LE_FieldID") = 1
            table.Rows.Add(myRow)

            myRow = table.NewRow()
            myRow("_LE_LanguageID") = 1
            myRow("_LE_Value") = strDesc
            myRow("_LE_FieldID") = 2
            table.Rows.Add(myRow)

            'Update languelement for version
            If Not _UpdateLanguageElements(table, LANG_ELEM_TABLE_TYPE.Versions, lngVersionID, sqlConn, myTransaction) Then Throw New ApplicationException("Cannot Update Language Elements for Version.")

            ' Commit runs only after the language update succeeds.
            myTransaction.Commit()
            sqlConn.Close()

            strMsg = " Version " & CStr(lngVersionID) & " '" & strCodeNumber & "' updated successfully with _spNorleviaVersions_Update_DataTool." & vbCrLf
            ' Shares intUpdatedVersions with _UpdateVersion.
            intUpdatedVersions += 1
            Return lngVersionID

        Catch ex As Exception
            If myTransaction IsNot Nothing Then
                myTransaction.Rollback()
            End If
            ' As in _UpdateVersion, this failure reaches the caller only through strMsg, with no
            ' exception detail.
            strMsg = " Error '" & strCodeNumber & "' update failed using _spNorleviaVersions_Update_DataTool." & vbCrLf
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                myTransaction.Dispose()
            End If
        End Try

        ' 0 on any failure.
        Return 0

    End Function

    ''' <summary>
    ''' Links a product to a comma-separated list of parent categories by running a procedure on the
    ''' caller's open connection and transaction. It neither opens, commits nor closes anything, so
    ''' it works only when called from inside the add and update methods above. Returns True and
    ''' sets strMsg on success. Any exception, including one from a Nothing list, yields False with
    ''' no message, and the caller then throws and rolls back. The callers' Int64 IDs are narrowed
    ''' to Integer on the way in.
    ''' </summary>
    Private Shared Function _UpdateProductCategories(ByVal pProductID As Integer, ByVal pNewParents As String, ByVal sqlConn As SqlConnection, ByVal savePoint As SqlTransaction, ByRef strMsg As String) As Boolean

        Try
            ' Strips every trailing comma, so "12,15,," becomes "12,15". Commas elsewhere and any
            ' spaces are passed on unchanged.
            If pNewParents.EndsWith(",") Then pNewParents = pNewParents.TrimEnd(","c)
            ' Passing the transaction is required: SqlClient rejects a command on a connection
            ' with a pending local transaction unless the command is enlisted in it.
            Dim myCommand = New SqlCommand("_spNorleviaProductCategoryLink_AddParentList", sqlConn, savePoint)
            myCommand.CommandType = CommandType.StoredProcedure
            myCommand.Parameters.AddWithValue("@ProductID", pProductID)
            myCommand.Parameters.AddWithValue("@ParentList", pNewParents)
            ' Runs inside the caller's transaction, so it is undone if the caller rolls back.
            myCommand.ExecuteNonQuery()

            ' All three product methods replace this message after a successful commit, so it does
            ' not reach their callers.
            strMsg = " Category/product linked: Product=" & CStr(pProductID) & ", Categories=" & pNewParents & " " & vbCrLf

            Return True


        Catch ex As Exception

        End Try
        ' Reached only through the empty Catch, so the caller's error holds no detail of the
        ' cause.
        Return False
    End Function

End Class
