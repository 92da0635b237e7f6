' Creates and updates categories, attributes, attribute values, option groups and options through
' stored procedures, writing each new item's display name as a language 1 element. The attribute,
' option group and option adds open the passed connection themselves. They insert the item, read
' its new ID from an output parameter, then add the language elements under the same transaction,
' so a failure rolls back both. The hierarchy, link and language element helpers instead run on a
' connection, and for some a transaction, that the caller already opened. Failures mostly come
' back as a 0 or False result, a log entry or a ByRef message rather than as exceptions;
' RetrieveOrAddCATID's lookup query is the exception, as its errors reach the caller.
Imports System
Imports System.Data
Imports System.Data.OleDb

Imports System.Collections.Generic


Imports Microsoft.VisualBasic.FileIO
Imports System.Web
Imports System.Math
Imports System.Data.SqlClient
Imports System.Security.Cryptography


Partial Public Class usrMainDataFileUpdate
    Inherits System.Windows.Forms.UserControl

#Region "Categories"

    ''' <summary>
    ''' Replaces a category's parent links. All hierarchy rows for pChildID are deleted, then the
    ''' comma-separated pNewParents list is added back. Both steps run on the caller's open
    ''' connection and transaction, so the caller can undo the delete if the add fails. Returns True
    ''' only when both procedures ran; any exception, including one from a Nothing pNewParents, is
    ''' swallowed and gives False.
    ''' </summary>
    Private Shared Function _UpdateCategoryHierarchy(ByVal pChildID As Integer, ByVal pNewParents As String, ByVal sqlConn As SqlConnection, ByVal savePoint As SqlTransaction) As Boolean
        Dim sqlUp As New SqlCommand("_spNorleviaCategoryHierarchy_DeleteByChild", sqlConn, savePoint)
        sqlUp.CommandType = CommandType.StoredProcedure
        Try
            sqlUp.Parameters.AddWithValue("@ChildID", pChildID)
            sqlUp.ExecuteNonQuery()
            'Remove the traling comma as it breaks the stored procedure
            If pNewParents.EndsWith(",") Then pNewParents = pNewParents.TrimEnd(","c)
            ' TrimEnd removes every trailing comma, so "12,40,," reaches the procedure as "12,40".
            Dim sqlUP2 As New SqlCommand("_spNorleviaCategoryHierarchy_AddParentList", sqlConn, savePoint)
            sqlUP2.CommandType = CommandType.StoredProcedure
            sqlUP2.Parameters.AddWithValue("@ParentList", pNewParents)
            sqlUP2.Parameters.AddWithValue("@ChildID", pChildID)
            sqlUP2.ExecuteNonQuery()


            Return True
        Catch ex As SqlException
        Catch ex As Exception
        End Try
        Return False
    End Function

#End Region
#Region "Attributes"

    ''' <summary>
    ''' Creates an attribute and its language 1 name in one transaction, and returns the new ID or 0
    ''' on any failure. The connection must be closed on entry because the method opens it. strMsg
    ''' is set only on success, so after a 0 result it keeps the caller's value and the failure
    ''' shows only in the log.
    ''' </summary>
    Private Shared Function _AddNewAttribute(ByVal Attribute_Name As String, ByVal chrType As Char, ByVal blnLive As Boolean, _
                                    ByVal blnFastEntry As Boolean, ByVal blnShowFront As Boolean, ByVal blnShowSearch As Boolean, _
                                    ByVal numOrderNo As Integer, ByVal chrCompare As Char, ByVal blnSpecial As Boolean, _
                                    ByVal sqlConn As SqlConnection, ByRef strMsg As String) As Long
        Dim myCommand As SqlCommand = sqlConn.CreateCommand()
        myCommand.CommandText = "_spNorleviaAttributes_Add"
        Dim transaction As SqlClient.SqlTransaction = Nothing
        myCommand.CommandType = CommandType.StoredProcedure
        Try
            myCommand.Parameters.AddWithValue("@Type", chrType)
            myCommand.Parameters.AddWithValue("@Live", blnLive)
            myCommand.Parameters.AddWithValue("@FastEntry", blnFastEntry)
            myCommand.Parameters.AddWithValue("@ShowFrontend", blnShowFront)
            myCommand.Parameters.AddWithValue("@ShowSearch", blnShowSearch)
            myCommand.Parameters.AddWithValue("@OrderByValue", numOrderNo)
            myCommand.Parameters.AddWithValue("@Compare", chrCompare)
            myCommand.Parameters.AddWithValue("@Special", blnSpecial)
            ' The procedure returns the new key through this output parameter; the initial 0 only
            ' gives AddWithValue a type for it.
            myCommand.Parameters.AddWithValue("@NewAttribute_ID", 0).Direction = ParameterDirection.Output
            sqlConn.Open()
            ' The transaction begins after Open and before the insert, so the attribute row and
            ' its language elements commit or roll back together.
            transaction = sqlConn.BeginTransaction()
            myCommand.Transaction = transaction
            myCommand.ExecuteNonQuery()
            ' A missing output ID becomes an exception, so the catch rolls back the attribute row
            ' instead of adding name elements under no parent.
            If myCommand.Parameters.Item("@NewAttribute_ID").Value Is Nothing OrElse _
                        myCommand.Parameters.Item("@NewAttribute_ID").Value Is DBNull.Value Then
                Throw New ApplicationException("New Attribute ID is NULL")
            End If
            Dim intNewAttributeId As Integer = CInt(myCommand.Parameters.Item("@NewAttribute_ID").Value)

            ' The table uses the column layout that _AddLanguageElements reads: language, field
            ' and value per row. Here it holds one row, the name as field 1 in language 1.
            Dim tblNewElements As New DataTable()
            tblNewElements.Columns.Add(New DataColumn("_LE_LanguageID", Type.GetType("System.Int32")))
            tblNewElements.Columns.Add(New DataColumn("_LE_FieldID", Type.GetType("System.Int32")))
            tblNewElements.Columns.Add(New DataColumn("_LE_Value", Type.GetType("System.String")))
            Dim drwNewElement As DataRow = tblNewElements.NewRow()
            drwNewElement("_LE_LanguageID") = 1
            drwNewElement("_LE_Value") = Attribute_Name
            drwNewElement("_LE_FieldID") = 1 '1=Name
            tblNewElements.Rows.Add(drwNewElement)

            ' The same transaction is passed in, so a failed name insert can be undone together
            ' with the attribute row; a False result is turned into an exception to reach that
            ' rollback.
            If Not _AddLanguageElements(tblNewElements, LANG_ELEM_TABLE_TYPE.Attributes, intNewAttributeId, sqlConn, transaction) Then
                Throw New ApplicationException("Cannot Add Language Elements.")
            End If

            ' The connection is closed right after commit, so the Finally block finds it closed
            ' and skips its own close and dispose.
            transaction.Commit()
            sqlConn.Close()
            strMsg = " Attribute " & intNewAttributeId & " '" & Attribute_Name & "' added successfully." & vbNewLine
            intAddedAttributes += 1
            Return intNewAttributeId


        Catch ex As Exception
            AppendLog(vbNewLine & " FAILED adding attribute: " & Attribute_Name & " - " & ex.Message & vbNewLine, "error")
            ' transaction is still Nothing when the failure came before BeginTransaction, for
            ' example when Open throws, so the rollback is guarded.
            If transaction IsNot Nothing Then transaction.Rollback()
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                transaction.Dispose()
            End If
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Adds a value record for a product and attribute, then its language 1 name, and returns the
    ''' new value ID or 0 on failure. The method opens the passed connection itself, so it must
    ''' arrive closed. The two procedures run without a transaction and each commits on its own. If
    ''' the name insert fails, the value row stays and the method still returns 0. Unlike
    ''' _AddNewAttribute, success is also logged here.
    ''' </summary>
    Public Shared Function _AddAttributeValue(ByVal intProductID As Integer, ByVal numAttributeID As Integer, ByVal strAttributeValue As String, _
                                                ByVal sqlConn As SqlConnection, ByRef strMsg As String) As Long
        Try
            Dim myCommand As New SqlCommand("_spNorleviaAttributeValues_Add", sqlConn)
            myCommand.CommandType = CommandType.StoredProcedure
            myCommand.Parameters.AddWithValue("@ProductID", intProductID)
            myCommand.Parameters.AddWithValue("@AttributeID", numAttributeID)
            myCommand.Parameters.AddWithValue("@NewAttributeValue_ID", 0).Direction = ParameterDirection.Output
            sqlConn.Open()
            myCommand.ExecuteNonQuery()
            If myCommand.Parameters.Item("@NewAttributeValue_ID").Value Is Nothing OrElse _
                        myCommand.Parameters.Item("@NewAttributeValue_ID").Value Is DBNull.Value Then
                Throw New ApplicationException(" New Attribute Value ID is NULL.")
            End If
            Dim intNewAttributeValueId As Integer = CInt(myCommand.Parameters.Item("@NewAttributeValue_ID").Value)
            ' Add Attribute Value Name - LE
            Dim myCommandLE As New SqlCommand("_spNorleviaLanguageElements_Add", sqlConn)
            myCommandLE.CommandType = CommandType.StoredProcedure
            myCommandLE.Parameters.AddWithValue("@LE_LanguageID", 1)
            myCommandLE.Parameters.AddWithValue("@LE_TypeID", LANG_ELEM_TABLE_TYPE.AttributeValues)
            myCommandLE.Parameters.AddWithValue("@LE_FieldID", 1) '1=Name
            myCommandLE.Parameters.AddWithValue("@LE_ParentID", intNewAttributeValueId)
            myCommandLE.Parameters.AddWithValue("@LE_Value", FixNullToDB(strAttributeValue, "s"c))
            myCommandLE.ExecuteNonQuery()
            myCommandLE.Parameters.Clear()


            strMsg = " Attribute value " & intNewAttributeValueId & " '" & strAttributeValue & "' added/updated successfully." & vbNewLine
            intAddedAttributeValues += 1

            AppendLog(strMsg, "info")

            Return intNewAttributeValueId
        Catch ex As Exception
            AppendLog(vbNewLine & " FAILED adding attribute value: " & strAttributeValue & " - " & ex.Message & vbNewLine, "error")
        Finally
            If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Removes all attribute values of one product in a single procedure call, returning True or,
    ''' after logging the error, False. The method opens and closes the connection itself, so it
    ''' must arrive closed. The affected row count is not checked, so a product with no values also
    ''' gives True.
    ''' </summary>
    Public Shared Function _DeleteAttributeValues(ByVal intProductID As Integer, ByVal sqlConn As SqlConnection, ByRef strMsg As String) As Boolean
        Try
            Dim myCommand As New SqlCommand("_spNorleviaAttributeValues_DeleteByProductID", sqlConn)
            myCommand.CommandType = CommandType.StoredProcedure
            myCommand.Parameters.AddWithValue("@ProductID", intProductID)
            sqlConn.Open()
            myCommand.ExecuteNonQuery()
            myCommand.Parameters.Clear()
            strMsg = " Deleted attribute values for product " & intProductID & " successfully." & vbNewLine
            AppendLog(vbNewLine & strMsg, "info")

            Return True
        Catch ex As Exception
            AppendLog(vbNewLine & " FAILED to delete attribute values for product: " & intProductID & " - " & ex.Message & vbNewLine, "error")
        Finally
            If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
        End Try
        Return False
    End Function

#End Region

#Region "Option Groups"
    ''' <summary>
    ''' Creates an option group and returns its new ID, or 0 on failure, using the same open,
    ''' insert, read ID, add elements and commit sequence as _AddNewAttribute. Each argument is
    ''' passed through FixNullToDB with a one-character tag before it reaches the procedure. The
    ''' connection must be closed on entry.
    ''' </summary>
    Private Shared Function _AddOptionGroup(ByVal strOptGrpName As String, ByVal chrDisplay As Char, ByVal intSortValue As Integer, ByVal sqlConn As SqlConnection) As Integer
        Dim myCommand As New SqlCommand("_spNorleviaOptionGroups_Add", sqlConn)
        Dim transaction As SqlClient.SqlTransaction = Nothing

        myCommand.CommandType = CommandType.StoredProcedure
        Try
            myCommand.Parameters.AddWithValue("@OPTG_BackendName", FixNullToDB(strOptGrpName, "s"c))
            myCommand.Parameters.AddWithValue("@OPTG_OptionDisplayType", FixNullToDB(chrDisplay, "c"c))
            myCommand.Parameters.AddWithValue("@OPTG_DefOrderByValue", FixNullToDB(intSortValue, "i"c))
            myCommand.Parameters.AddWithValue("@NewID", 0).Direction = ParameterDirection.Output
            sqlConn.Open()
            transaction = sqlConn.BeginTransaction()
            myCommand.Transaction = transaction
            myCommand.ExecuteNonQuery()
            If myCommand.Parameters.Item("@NewID").Value Is Nothing OrElse _
                myCommand.Parameters.Item("@NewID").Value Is DBNull.Value Then
                Throw New ApplicationException("New Option Group ID is Null")
            End If

            ' The output value was checked for Nothing and DBNull above, so FixNullFromDB and CInt
            ' only see a value the procedure actually returned.
            Dim lng_OptGrp_ID As Integer = CInt(FixNullFromDB(myCommand.Parameters.Item("@NewID").Value))

            ' Add Option Group Name - LE
            Dim tblNewElements As New DataTable()
            ' A group gets two language 1 rows: its backend name as field 1 and an empty string as
            ' field 2, so both elements exist from creation on.
            With tblNewElements
                .Columns.Add(New DataColumn("_LE_LanguageID", Type.GetType("System.Int32")))
                .Columns.Add(New DataColumn("_LE_FieldID", Type.GetType("System.Int32")))
                .Columns.Add(New DataColumn("_LE_Value", Type.GetType("System.String")))
                Dim drwNewElement As DataRow = .NewRow()
                drwNewElement("_LE_LanguageID") = 1
                drwNewElement("_LE_Value") = strOptGrpName
                drwNewElement("_LE_FieldID") = 1 '1=Name
                .Rows.Add(drwNewElement)

                'Add Details - LE
                drwNewElement = tblNewElements.NewRow()
                drwNewElement("_LE_LanguageID") = 1
                drwNewElement("_LE_Value") = ""
                drwNewElement("_LE_FieldID") = 2 '2=Details
                .Rows.Add(drwNewElement)
            End With

            ' A failure here throws, and the catch then rolls back the group row, so no group is
            ' left without its name and details elements.
            If Not _AddLanguageElements(tblNewElements, LANG_ELEM_TABLE_TYPE.OptionGroups, lng_OptGrp_ID, sqlConn, transaction) Then
                Throw New ApplicationException(" Cannot Add Option Group Language Elements")
            End If

            transaction.Commit()
            sqlConn.Close()
            ' The counter is raised only after commit, so rolled-back groups are never counted.
            intAddedOptionGroups += 1
            Return lng_OptGrp_ID
        Catch ex As Exception
            AppendLog(vbNewLine & " FAILED adding option group: " & strOptGrpName & " - " & ex.Message & vbNewLine, "error")
            If transaction IsNot Nothing Then transaction.Rollback()
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                transaction.Dispose()
            End If
        End Try
        Return 0
    End Function

#End Region

#Region "Option"
    ''' <summary>
    ''' Creates an option in the option group whose ID is passed as intOptID, with default price
    ''' change, weight change and sort value, and returns the new option ID or 0. It uses the same
    ''' transaction sequence as _AddOptionGroup but writes only a name element as field 1. The
    ''' connection must be closed on entry.
    ''' </summary>
    Private Shared Function _AddOption(ByVal intOptID As Integer, ByVal strOptName As String, ByVal blnOptCheckBox As Boolean, _
                ByVal dblOptPrice As Double, ByVal dblOptWeight As Double, ByVal intOptSortValue As Integer, ByVal sqlConn As SqlConnection) As Integer
        Dim myCommand As New SqlCommand("_spNorleviaOptions_Add", sqlConn)
        Dim transaction As SqlClient.SqlTransaction = Nothing

        myCommand.CommandType = CommandType.StoredProcedure
        Try
            myCommand.Parameters.AddWithValue("@OPT_OptionGroupID", FixNullToDB(intOptID, "i"c))
            myCommand.Parameters.AddWithValue("@OPT_CheckBoxValue", FixNullToDB(blnOptCheckBox, "b"c))
            myCommand.Parameters.AddWithValue("@OPT_DefPriceChange", FixNullToDB(dblOptPrice, "d"c))
            myCommand.Parameters.AddWithValue("@OPT_DefWeightChange", FixNullToDB(dblOptWeight, "d"c))
            myCommand.Parameters.AddWithValue("@OPT_DefOrderByValue", FixNullToDB(intOptSortValue, "i"c))
            myCommand.Parameters.AddWithValue("@NewID", 0).Direction = ParameterDirection.Output
            sqlConn.Open()
            transaction = sqlConn.BeginTransaction()
            myCommand.Transaction = transaction
            myCommand.ExecuteNonQuery()
            If myCommand.Parameters.Item("@NewID").Value Is Nothing OrElse _
                        myCommand.Parameters.Item("@NewID").Value Is DBNull.Value Then
                Throw New ApplicationException("New Option ID is Null")
            End If

            Dim lng_Option_ID As Integer = CInt(FixNullFromDB(myCommand.Parameters.Item("@NewID").Value))


            ' Add Option Name - LE
            Dim tblNewElements As New DataTable()
            tblNewElements.Columns.Add(New DataColumn("_LE_LanguageID", Type.GetType("System.Int32")))
            tblNewElements.Columns.Add(New DataColumn("_LE_FieldID", Type.GetType("System.Int32")))
            tblNewElements.Columns.Add(New DataColumn("_LE_Value", Type.GetType("System.String")))
            Dim drwNewElement As DataRow = tblNewElements.NewRow()
            drwNewElement("_LE_LanguageID") = 1
            drwNewElement("_LE_Value") = strOptName
            drwNewElement("_LE_FieldID") = 1 '1=Name
            tblNewElements.Rows.Add(drwNewElement)

            If Not _AddLanguageElements(tblNewElements, LANG_ELEM_TABLE_TYPE.Options, lng_Option_ID, sqlConn, transaction) Then
                Throw New ApplicationException("Cannot Add Option Language Elements")
            End If

            transaction.Commit()
            sqlConn.Close()
            intAddedOptions += 1
            Return lng_Option_ID
        Catch ex As Exception
            AppendLog(vbNewLine & "Failed in adding option: " & strOptName & " - " & ex.Message & vbNewLine, "error")
            If transaction IsNot Nothing Then transaction.Rollback()
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                transaction.Dispose()
            End If
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Links an option group to a product with order 0 and MustSelect 0. The connection must
    ''' already be open, since this method does not open it and gives the command no transaction. If
    ''' the caller has a local transaction pending on that connection, ExecuteNonQuery throws and
    ''' the result is False. strMessage receives the exception text on failure and is left untouched
    ''' on success.
    ''' </summary>
    Private Shared Function _AddProductOptionGroupLink(ByVal numProductID As Integer, ByVal numGroupID As Integer, ByVal sqlConn As SqlConnection, ByRef strMessage As String) As Boolean
        Try
            Dim sqlCmd As New SqlCommand("_spNorleviaProductOptionGroupLink_Add", sqlConn)
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.Parameters.AddWithValue("@ProductID", numProductID)
            sqlCmd.Parameters.AddWithValue("@GroupID", numGroupID)
            sqlCmd.Parameters.AddWithValue("@OrderBy", 0)
            sqlCmd.Parameters.AddWithValue("@MustSelect", 0)
            sqlCmd.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            strMessage = ex.Message
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Adds an option to the product
    ''' </summary>
    Private Shared Function _AddProductOptionLink(ByVal numProductID As Integer, ByVal numOptionID As Integer, ByVal sqlConn As SqlConnection, ByRef strMessage As String) As Boolean
        ' Follows the same contract as _AddProductOptionGroupLink: an open connection from the
        ' caller, True on success, exception text in strMessage on failure. The link is created
        ' with zero order, zero price change and zero weight change, and not preselected.
        Try
            Dim sqlCmd As New SqlCommand("_spNorleviaProductOptionLink_Add", sqlConn)
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.Parameters.AddWithValue("@OptionID", numOptionID)
            sqlCmd.Parameters.AddWithValue("@ProductID", numProductID)
            sqlCmd.Parameters.AddWithValue("@OrderBy", 0)
            sqlCmd.Parameters.AddWithValue("@PriceChange", 0)
            sqlCmd.Parameters.AddWithValue("@WeightChange", 0)
            sqlCmd.Parameters.AddWithValue("@Selected", 0)
            sqlCmd.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            strMessage = ex.Message
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Adds an option to version option link
    ''' </summary>
    ''' <param name="numVersionID">Version ID to add options</param>
    ''' <param name="numOptionID">Option ID to add</param>
    ''' <param name="sqlConn">SQL Connection to use for the sql commands</param>
    ''' <param name="strMessage">Error message if there any errors happen</param>
    ''' <returns>Returns true if success, false if not</returns>
    Private Shared Function _AddVersionOptionLink(ByVal numVersionID As Integer, ByVal numOptionID As Integer, ByVal sqlConn As SqlConnection, ByRef strMessage As String) As Boolean
        Try
            ' AddWithValue types @OptionList from the Integer argument, so a single ID is sent as
            ' a number, not as a delimited string like the parent list in
            ' _UpdateCategoryHierarchy.
            Dim sqlCmd As New SqlCommand("_spNorleviaVersionOptionLink_AddOptionsList", sqlConn)
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.Parameters.AddWithValue("@VersionID", numVersionID)
            sqlCmd.Parameters.AddWithValue("@OptionList", numOptionID)
            sqlCmd.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            strMessage = ex.Message
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sets object config 4 to "1" for a product; the inline comments mark these as combination
    ''' pricing and true. The method opens and closes the connection itself, so it must arrive
    ''' closed. Errors are logged at "info" level and not returned, so the caller cannot tell
    ''' whether the setting was applied.
    ''' </summary>
    Private Shared Sub _EnableCombinationPriceForProduct(ByVal numProductID As Integer, ByVal sqlConn As SqlConnection)
        Try
            Dim sqlCmd As New SqlCommand("_spNorleviaObjectConfig_SetValue", sqlConn)
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.Parameters.AddWithValue("@ParentID", numProductID)
            sqlCmd.Parameters.AddWithValue("@ConfigID", 4) ' combination pricing
            sqlCmd.Parameters.AddWithValue("@ConfigValue", "1") 'true
            sqlConn.Open()
            sqlCmd.ExecuteNonQuery()
            sqlConn.Close()
        Catch ex As Exception
            AppendLog("_EnableCombinationPriceForProduct:" & ex.Message, "info")
        Finally
            If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Inserts each row of ptblElements as a language element of the given type under parent
    ''' ItemID, using the caller's open connection and transaction. Rows are written in table order,
    ''' and the loop stops at the first failure. Earlier inserts are not undone here, so on a False
    ''' result the caller must roll back its transaction. An empty table returns True without any
    ''' database call.
    ''' </summary>
    Private Shared Function _AddLanguageElements(ByVal ptblElements As DataTable, ByVal enumType As LANG_ELEM_TABLE_TYPE, ByVal ItemID As Long, ByVal sqlConn As SqlConnection, ByVal savePoint As SqlTransaction) As Boolean
        Try
            Dim sqlCmd As New SqlCommand("_spNorleviaLanguageElements_Add", sqlConn)
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.Transaction = savePoint
            For Each drwElement As DataRow In ptblElements.Rows
                sqlCmd.Parameters.AddWithValue("@LE_LanguageID", drwElement("_LE_LanguageID"))
                sqlCmd.Parameters.AddWithValue("@LE_TypeID", enumType)
                sqlCmd.Parameters.AddWithValue("@LE_FieldID", drwElement("_LE_FieldID"))
                sqlCmd.Parameters.AddWithValue("@LE_ParentID", ItemID)
                sqlCmd.Parameters.AddWithValue("@LE_Value", drwElement("_LE_Value"))
                sqlCmd.ExecuteNonQuery()
                ' One command object is reused for every row. Clearing the parameters lets the
                ' next row add the same five names fresh instead of stacking a second set onto the
                ' first.
                sqlCmd.Parameters.Clear()
            Next
            Return True
        Catch ex As Exception

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Runs the same loop as _AddLanguageElements but calls the update procedure. A Nothing table
    ''' means there is nothing to change and returns True before any database call; the add method,
    ''' by contrast, catches the resulting error and returns False.
    ''' </summary>
    Private Shared Function _UpdateLanguageElements(ByVal ptblElements As DataTable, ByVal enumType As LANG_ELEM_TABLE_TYPE, ByVal ItemID As Long, ByVal sqlConn As SqlConnection, ByVal savePoint As SqlTransaction) As Boolean
        If ptblElements Is Nothing Then Return True
        Try
            Dim sqlCmd As New SqlCommand("_spNorleviaLanguageElements_Update", sqlConn)
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.Transaction = savePoint
            For Each drwElement As DataRow In ptblElements.Rows
                sqlCmd.Parameters.AddWithValue("@LE_LanguageID", drwElement("_LE_LanguageID"))
                sqlCmd.Parameters.AddWithValue("@LE_TypeID", enumType)
                sqlCmd.Parameters.AddWithValue("@LE_FieldID", drwElement("_LE_FieldID"))
                sqlCmd.Parameters.AddWithValue("@LE_ParentID", ItemID)
                sqlCmd.Parameters.AddWithValue("@LE_Value", drwElement("_LE_Value"))
                sqlCmd.ExecuteNonQuery()
                sqlCmd.Parameters.Clear()
            Next
            Return True
        Catch ex As Exception

        End Try
        Return False
    End Function


    ''' <summary>
    ''' Looks a category up by name in language 1, or creates it if absent. Nonzero results are
    ''' cached in dicCategory, so each name found or added reaches the database only once per
    ''' dictionary. The connection must be passed closed.
    ''' </summary>
    Public Shared Function RetrieveOrAddCATID(ByVal CAT_Name As String, ByVal CAT_Desc As String, ByVal connNorlevia As SqlConnection, _
                ByVal lngParent As String, ByRef dicCategory As Dictionary(Of String, Long), ByRef strMessage As String, ByVal numUpdateOption As Integer) As Long
        ' Default return value of 0 (nothing)
        strMessage = ""
        ' 0 stands for both "not found" and "failed", which matches the 0 failure result of the
        ' add and update helpers.
        Dim CAT_ID As Long = 0
        Dim cmdTest As New SqlCommand()
        cmdTest.Connection = connNorlevia
        If Not dicCategory.ContainsKey(CAT_Name) Then

            cmdTest.CommandText = "SELECT CAT_ID FROM vNorleviaTypeCategories WHERE CAT_Name=@CAT_Name" & " AND LANG_ID=1"
            cmdTest.Parameters.AddWithValue("@CAT_Name", CAT_Name)
            cmdTest.Connection.Open()
            Try
                ' ExecuteScalar returns Nothing when no row matches, and CInt(Nothing) is 0, so an
                ' unknown name falls through to the add branch. Query errors are not caught here;
                ' they reach the caller after the Finally closes the connection.
                CAT_ID = CInt(cmdTest.ExecuteScalar())
            Finally
                If cmdTest.Connection.State = ConnectionState.Open Then cmdTest.Connection.Close()
            End Try

            If CAT_ID = 0 Then
                ' The connection was closed again just above, so the add helper receives it
                ' closed. Every category setting is passed as a fixed default, and only the name,
                ' description and parent come from the caller.
                CAT_ID = _AddCategory(CAT_Name, CAT_Desc, lngParent, True, "d"c, "d"c, "d", "A"c, Nothing, "A"c, 0, connNorlevia, strMessage)
            Else
                ' Update options 1 and 4 keep an existing category as it is and only reuse its ID.
                ' Any other value rewrites the category with the same fixed defaults used for a
                ' new one. For example, numUpdateOption 2 with an existing name calls
                ' _UpdateCategory, and its result replaces CAT_ID.
                If Not (numUpdateOption = 1 Or numUpdateOption = 4) Then
                    CAT_ID = _UpdateCategory(CAT_Name, CAT_ID, CAT_Desc, lngParent, True, "d"c, "d"c, "d", "A"c, Nothing, "A"c, 0, connNorlevia, strMessage)
                End If
            End If
            ' Only a nonzero ID is cached. A 0 from a failed add or update is not cached, so the
            ' name is tried again on later rows.
            If CAT_ID <> 0 Then dicCategory.Add(CAT_Name, CAT_ID)
            ' strMessage is still empty when an existing category is reused without update, and it
            ' is logged anyway.
            AppendLog(strMessage, "info")
        Else
            ' A cached name skips both the database and the log, and strMessage stays empty.
            CAT_ID = dicCategory(CAT_Name)
        End If
        Return CAT_ID
    End Function


End Class
