Imports System.Data.Common
Imports System.Data.SqlClient

<System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapterManager"), _
 System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public NotInheritable Class TableAdapterManager
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Read by Update to choose whether updates or inserts run first.
    ''' </summary>
    Private _updateOrder As UpdateOrder
    ''' <summary>
    ''' Slot 01 pairs with dataSet.Table01(). GetActiveConnection, the connection checks and the
    ''' binding step all visit it first, yet it is written 39th of 59 in the update and insert
    ''' passes and 21st in the delete pass. It is bound through SetConnection and SetTransaction,
    ''' its flag is toggled through GetAdapter, and its rows go out through UpdateRows.
    ''' </summary>
    Private _tableAdapter01 As SecondSqlTableAdapter
    ''' <summary>
    ''' Slot 02 pairs with Table02(). It is written 38th, just before slot 01, and deleted 22nd,
    ''' just after it. It uses GetConnection, SetConnection, SetTransaction, GetAdapter and
    ''' UpdateRows.
    ''' </summary>
    Private _tableAdapter02 As SqlTableAdapter
    ''' <summary>
    ''' Slot 03 pairs with Table03(). It is written 37th, between slots 08 and 02, and deleted 23rd.
    ''' It uses the SetConnection/SetTransaction binding and GetAdapter for the flag.
    ''' </summary>
    Private _tableAdapter03 As TableAdapter03
    ''' <summary>
    ''' Slot 04 pairs with Table04(). It is written 40th, right after slot 01, and deleted 20th,
    ''' right before slot 01. It uses the SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter04 As ThirdSqlTableAdapter
    ''' <summary>
    ''' Slot 05 pairs with Table05(). It is written 43rd and deleted 17th. Its connection is read
    ''' through Connection() but set through SetConnection, and its flag goes through Adapter().
    ''' </summary>
    Private _tableAdapter05 As RecordTableAdapter16
    ''' <summary>
    ''' Slot 06 pairs with Table06(). It is written 42nd, between slots 07 and 05, and deleted 18th.
    ''' It uses GetConnection, SetConnection, SetTransaction and GetAdapter.
    ''' </summary>
    Private _tableAdapter06 As RecordTableAdapter17
    ''' <summary>
    ''' Slot 07 pairs with Table07(). It is written 41st and deleted 19th. It is bound through
    ''' SetConnection and SetTransaction, and its flag goes through GetInitializedAdapter.
    ''' </summary>
    Private _tableAdapter07 As HelpTableAdapter
    ''' <summary>
    ''' Slot 08 pairs with Table08(). It is written 36th, right before slot 03, and deleted 24th. It
    ''' uses the GetConnection/SetConnection binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter08 As RecordTableAdapter20
    ''' <summary>
    ''' Slot 09 pairs with Table09(). It is written 31st, between slots 10 and 12, and deleted 29th.
    ''' It uses the SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter09 As RecordTableAdapter19
    ''' <summary>
    ''' Slot 10 pairs with Table10(). It is written 30th and deleted 30th, the middle of both
    ''' sequences. It uses the SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter10 As RecordTableAdapter21
    ''' <summary>
    ''' Slot 11 pairs with Table11(). It is written 29th, right after slot 32, and deleted 31st. Its
    ''' flag is reached through GetDataAdapter.
    ''' </summary>
    Private _tableAdapter11 As RecordTableAdapter22
    ''' <summary>
    ''' Slot 12 pairs with Table12(). It is written 32nd and deleted 28th. Its flag is reached
    ''' through EnsureAdapter.
    ''' </summary>
    Private _tableAdapter12 As RecordTableAdapter24
    ''' <summary>
    ''' Slot 13 pairs with Table13(). It is written 35th, just before slot 08, and deleted 25th. It
    ''' uses the SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter13 As RecordTableAdapter26
    ''' <summary>
    ''' Slot 14 pairs with Table14(). It is written 34th and deleted 26th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter14 As RecordTableAdapter
    ''' <summary>
    ''' Slot 15 pairs with Table15(). It is written 33rd and deleted 27th. It reads, sets and
    ''' restores its connection and transaction through Connection() and Transaction(), and its flag
    ''' goes through Adapter().
    ''' </summary>
    Private _tableAdapter15 As ProductTableAdapter
    ''' <summary>
    ''' Slot 16 pairs with Table16(). It is written 44th, right after slot 05, and deleted 16th. Its
    ''' flag is reached through GetInitializedAdapter, as with slot 07.
    ''' </summary>
    Private _tableAdapter16 As RecordTableAdapter3
    ''' <summary>
    ''' Slot 17 pairs with Table17(). It is written 55th and deleted 5th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter17 As RecordTableAdapter4
    ''' <summary>
    ''' Slot 18 pairs with Table18(). It is written 54th and deleted 6th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter18 As ItemTableAdapter
    ''' <summary>
    ''' Slot 19 pairs with Table19(). It is written 53rd and deleted 7th. Its flag is reached
    ''' through GetDataAdapter.
    ''' </summary>
    Private _tableAdapter19 As ItemTableAdapter4
    ''' <summary>
    ''' Slot 20 pairs with Table20(). It is written 56th, after slot 17, and deleted 4th. It uses
    ''' the SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter20 As RecordTableAdapter18
    ''' <summary>
    ''' Slot 21 pairs with Table21(). It is the very last slot written in the update and insert
    ''' passes and the very first deleted. Any table that its rows depend on is written earlier and
    ''' deleted later.
    ''' </summary>
    Private _tableAdapter21 As DataTableAdapter3
    ''' <summary>
    ''' Slot 22 pairs with Table22(). It is written 58th and deleted 2nd. Its flag is reached
    ''' through GetDataAdapter.
    ''' </summary>
    Private _tableAdapter22 As TableAdapter3
    ''' <summary>
    ''' Slot 23 pairs with Table23(). It is written 57th and deleted 3rd. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter23 As TableAdapter23
    ''' <summary>
    ''' Slot 24 pairs with Table24(). It is written 52nd and deleted 8th. It is bound and restored
    ''' through Connection(value) and Transaction(value), and its flag goes through DataAdapter().
    ''' </summary>
    Private _tableAdapter24 As ItemTableAdapter5
    ''' <summary>
    ''' Slot 25 pairs with Table25(). It is written 47th and deleted 13th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter25 As RecordTableAdapter23
    ''' <summary>
    ''' Slot 26 pairs with Table26(). It is written 46th and deleted 14th. Its flag goes through
    ''' EnsureAdapter, and its rows go through UpdateDataRows rather than UpdateRows.
    ''' </summary>
    Private _tableAdapter26 As TypedTableAdapter2
    ''' <summary>
    ''' Slot 27 pairs with Table27(). It is written 45th and deleted 15th. It uses the
    ''' Connection(value)/Transaction(value) form, DataAdapter() for the flag and Update36 for rows.
    ''' </summary>
    Private _tableAdapter27 As RecordTableAdapter25
    ''' <summary>
    ''' Slot 28 pairs with Table28(). It is written 48th and deleted 12th. Its flag is reached
    ''' through GetAdapter2, the only slot using that accessor.
    ''' </summary>
    Private _tableAdapter28 As RecordTableAdapter2
    ''' <summary>
    ''' Slot 29 pairs with Table29(). It is written 51st and deleted 9th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter29 As TableAdapter29
    ''' <summary>
    ''' Slot 30 pairs with Table30(). It is written 50th and deleted 10th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter30 As TableAdapter30
    ''' <summary>
    ''' Slot 31 pairs with Table31(). It is written 49th, right after slot 28, and deleted 11th. It
    ''' uses the SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter31 As ProductTableAdapter2
    ''' <summary>
    ''' Slot 32 pairs with Table32(). It is written 28th and deleted 32nd. Its flag is reached
    ''' through GetDataAdapter.
    ''' </summary>
    Private _tableAdapter32 As NorleviaTableAdapter
    ''' <summary>
    ''' Slot 33 pairs with Table33(). It is written 8th and deleted 52nd. Its flag is reached
    ''' through Adapter().
    ''' </summary>
    Private _tableAdapter33 As RecordTableAdapter5
    ''' <summary>
    ''' Slot 34 pairs with Table34(). It is written 13th and deleted 47th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter34 As TableAdapter34
    ''' <summary>
    ''' Slot 35 pairs with Table35(). It is written 14th and deleted 46th. Its flag is reached
    ''' through GetDataAdapter.
    ''' </summary>
    Private _tableAdapter35 As DateRangeTableAdapter
    ''' <summary>
    ''' Slot 36 pairs with Table36(). It is written 11th and deleted 49th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter36 As TableAdapter36
    ''' <summary>
    ''' Slot 37 pairs with Table37(). It is written 12th and deleted 48th. It uses GetAdapter for
    ''' the flag and Update8 for rows.
    ''' </summary>
    Private _tableAdapter37 As EntityTableAdapter
    ''' <summary>
    ''' Slot 38 pairs with Table38(). It is written 17th and deleted 43rd. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter38 As RecordTableAdapter6
    ''' <summary>
    ''' Slot 39 pairs with Table39(). It is written 18th and deleted 42nd. Its flag is reached
    ''' through AdapterInstance, the only slot using that accessor.
    ''' </summary>
    Private _tableAdapter39 As RecordTableAdapter7
    ''' <summary>
    ''' Slot 40 pairs with Table40(). It is written 15th and deleted 45th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter40 As TableAdapter40
    ''' <summary>
    ''' Slot 41 pairs with Table41(). It is written 16th and deleted 44th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter41 As DataTableAdapter
    ''' <summary>
    ''' Slot 42 pairs with Table42(). It is written 9th and deleted 51st. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter42 As TableAdapter42
    ''' <summary>
    ''' Slot 43 pairs with Table43(). It is written 7th and deleted 53rd. Its flag is reached
    ''' through EnsureDataAdapter, the only slot using that accessor.
    ''' </summary>
    Private _tableAdapter43 As CatalogTableAdapter
    ''' <summary>
    ''' Slot 44 pairs with Table44(). It is written 10th and deleted 50th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter44 As TableAdapter44
    ''' <summary>
    ''' Slot 45 pairs with Table45(). It is written 6th and deleted 54th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter45 As RecordTableAdapter8
    ''' <summary>
    ''' Slot 46 pairs with Table46(). It is written 5th and deleted 55th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter46 As RecordTableAdapter9
    ''' <summary>
    ''' Slot 47 pairs with Table47(). It is written 24th and deleted 36th. Its flag is reached
    ''' through EnsureAdapter.
    ''' </summary>
    Private _tableAdapter47 As DataTableAdapter2
    ''' <summary>
    ''' Slot 48 pairs with Table48(). It is written 23rd and deleted 37th. It uses GetAdapter for
    ''' the flag and Update10 for rows.
    ''' </summary>
    Private _tableAdapter48 As RecordTableAdapter10
    ''' <summary>
    ''' Slot 49 pairs with Table49(). It is written 22nd and deleted 38th. Its flag is reached
    ''' through EnsureAdapter.
    ''' </summary>
    Private _tableAdapter49 As TableAdapter
    ''' <summary>
    ''' Slot 50 pairs with Table50(). It is written 27th and deleted 33rd. Its flag is reached
    ''' through Adapter().
    ''' </summary>
    Private _tableAdapter50 As TypedTableAdapter
    ''' <summary>
    ''' Slot 51 pairs with Table51(). It is written 3rd and deleted 57th. It is bound through
    ''' Connection(value) and Transaction(value), and its flag goes through Adapter().
    ''' </summary>
    Private _tableAdapter51 As ItemTableAdapter2
    ''' <summary>
    ''' Slot 52 pairs with Table52(). It is written first in the update and insert passes and
    ''' deleted last. Its flag is reached through EnsureAdapter.
    ''' </summary>
    Private _tableAdapter52 As SettingsTableAdapter
    ''' <summary>
    ''' Slot 53 pairs with Table53(). It is written 4th and deleted 56th. It uses the
    ''' Connection(value)/Transaction(value) form, GetDataAdapter for the flag and Update19 for
    ''' rows.
    ''' </summary>
    Private _tableAdapter53 As RecordTableAdapter11
    ''' <summary>
    ''' Slot 54 pairs with Table54(). It is written 2nd and deleted 58th. Its flag is reached
    ''' through ResolveAdapter, the only slot using that accessor.
    ''' </summary>
    Private _tableAdapter54 As TableAdapter2
    ''' <summary>
    ''' Slot 55 pairs with Table55(). It is written 26th and deleted 34th. It uses the
    ''' SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter55 As RecordTableAdapter12
    ''' <summary>
    ''' Slot 56 pairs with Table56(). It is written 25th and deleted 35th. It uses the
    ''' Connection(value)/Transaction(value) form, EnsureAdapter for the flag and Update26 for rows.
    ''' </summary>
    Private _tableAdapter56 As RecordTableAdapter13
    ''' <summary>
    ''' Slot 57 pairs with Table57(). It is written 21st and deleted 39th. It uses the
    ''' Connection(value)/Transaction(value) form and DataAdapter() for the flag.
    ''' </summary>
    Private _tableAdapter57 As ItemTableAdapter3
    ''' <summary>
    ''' Slot 58 pairs with Table58(). It is written 20th and deleted 40th. It uses the
    ''' Connection(value)/Transaction(value) form and GetAdapter for the flag.
    ''' </summary>
    Private _tableAdapter58 As RecordTableAdapter14
    ''' <summary>
    ''' Slot 59 pairs with Table59(). It is written 19th, right after slot 39, and deleted 41st. It
    ''' uses the SetConnection/SetTransaction binding and GetAdapter.
    ''' </summary>
    Private _tableAdapter59 As RecordTableAdapter15
    ''' <summary>
    ''' When True, Update restores the dataset from a full copy on failure instead of only resetting
    ''' inserted rows.
    ''' </summary>
    Private _preserveDataSetOnError As Boolean
    ''' <summary>
    ''' When not Nothing, this connection overrides every adapter's own connection during Update and
    ''' turns off the connection-string check.
    ''' </summary>
    Private _connection As IDbConnection

    ''' <summary>
    ''' The constructor only runs the Component base constructor. Every slot and the override start
    ''' as Nothing, and PreserveDataSetOnError starts as False. A new manager therefore has zero
    ''' configured adapters. Its Update returns 0 for a dataset without changes, and throws
    ''' ApplicationException for one with changes until an adapter with a connection, or an
    ''' override, is supplied.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Decides only whether updates or inserts run first. Deletes run last in either case.
    ''' </summary>
    Public Function GetUpdateOrder() As UpdateOrder
        ' Update compares this value only for equality with UpdateInsertDelete. Every other value,
        ' named or not, leads to inserts first.
        Return Me._updateOrder
    End Function

    ''' <summary>
    ''' Read once per Update call, after all adapters are bound and before the first pass.
    ''' </summary>
    Public Sub SetUpdateOrder(ByVal value As UpdateOrder)
        ' No check is made on the value. A value outside the named members is stored as given and
        ' sends Update down the inserts-first path.
        Me._updateOrder = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-01 adapter, or Nothing if none was set.
    ''' </summary>
    Public Function GetTableAdapter01() As SecondSqlTableAdapter
        Return Me._tableAdapter01
    End Function

    ''' <summary>
    ''' A slot left as or set to Nothing takes its table out of the connection check, the binding
    ''' step and all three passes. Changes in that table stay pending after Update returns.
    ''' </summary>
    Public Sub SetTableAdapter01(ByVal value As SecondSqlTableAdapter)
        ' Because slot 01 is the first slot GetActiveConnection reads, an adapter set here with a
        ' connection becomes the work connection whenever no override exists.
        Me._tableAdapter01 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-02 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter02() As SqlTableAdapter
        Return Me._tableAdapter02
    End Function

    Public Sub SetTableAdapter02(ByVal value As SqlTableAdapter)
        ' Slot 02's connection becomes the work connection only when there is no override and slot
        ' 01 is Nothing or has no connection.
        Me._tableAdapter02 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-03 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter03() As TableAdapter03
        Return Me._tableAdapter03
    End Function

    Public Sub SetTableAdapter03(ByVal value As TableAdapter03)
        ' The value is read afresh by every later Update call. Setting it between calls changes
        ' which Table03 rows are written next time.
        Me._tableAdapter03 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-04 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter04() As ThirdSqlTableAdapter
        Return Me._tableAdapter04
    End Function

    Public Sub SetTableAdapter04(ByVal value As ThirdSqlTableAdapter)
        ' Unless an override is set, an adapter set here must carry the same connection string as
        ' the work connection, or the next Update throws ArgumentException.
        Me._tableAdapter04 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-05 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter05() As RecordTableAdapter16
        Return Me._tableAdapter05
    End Function

    Public Sub SetTableAdapter05(ByVal value As RecordTableAdapter16)
        ' The adapter given here must accept a SqlConnection through SetConnection, because Update
        ' rebinds it with the cast work connection.
        Me._tableAdapter05 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-06 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter06() As RecordTableAdapter17
        Return Me._tableAdapter06
    End Function

    Public Sub SetTableAdapter06(ByVal value As RecordTableAdapter17)
        ' Setting slot 06 makes Table06's Added, Modified and Deleted rows part of the next Update
        ' transaction.
        Me._tableAdapter06 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-07 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter07() As HelpTableAdapter
        Return Me._tableAdapter07
    End Function

    Public Sub SetTableAdapter07(ByVal value As HelpTableAdapter)
        ' While slot 07 is Nothing, Table07's changes keep their row states through every Update
        ' call.
        Me._tableAdapter07 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-08 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter08() As RecordTableAdapter20
        Return Me._tableAdapter08
    End Function

    Public Sub SetTableAdapter08(ByVal value As RecordTableAdapter20)
        ' A value set here is rebound to the work connection and then given back its own
        ' connection in the Finally block of each Update.
        Me._tableAdapter08 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-09 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter09() As RecordTableAdapter19
        Return Me._tableAdapter09
    End Function

    Public Sub SetTableAdapter09(ByVal value As RecordTableAdapter19)
        ' Slot 09 is checked against the work connection before anything is opened, so a wrong
        ' adapter here fails the whole Update before any write.
        Me._tableAdapter09 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-10 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter10() As RecordTableAdapter21
        Return Me._tableAdapter10
    End Function

    Public Sub SetTableAdapter10(ByVal value As RecordTableAdapter21)
        ' Replacing slot 10 takes effect at the next Update call.
        Me._tableAdapter10 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-11 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter11() As RecordTableAdapter22
        Return Me._tableAdapter11
    End Function

    Public Sub SetTableAdapter11(ByVal value As RecordTableAdapter22)
        ' After Update returns, the adapter stored here holds its own connection again, with no
        ' transaction.
        Me._tableAdapter11 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-12 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter12() As RecordTableAdapter24
        Return Me._tableAdapter12
    End Function

    Public Sub SetTableAdapter12(ByVal value As RecordTableAdapter24)
        ' Setting slot 12 adds one to CountConfiguredAdapters, whether or not the adapter has a
        ' connection.
        Me._tableAdapter12 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-13 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter13() As RecordTableAdapter26
        Return Me._tableAdapter13
    End Function

    Public Sub SetTableAdapter13(ByVal value As RecordTableAdapter26)
        ' Slot 13 takes part in the connection check, the binding step and all three passes once
        ' set.
        Me._tableAdapter13 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-14 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter14() As RecordTableAdapter
        Return Me._tableAdapter14
    End Function

    Public Sub SetTableAdapter14(ByVal value As RecordTableAdapter)
        ' The adapter's AcceptChangesDuringUpdate flag is cleared during each Update and set back
        ' afterwards if it was on.
        Me._tableAdapter14 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-15 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter15() As ProductTableAdapter
        Return Me._tableAdapter15
    End Function

    Public Sub SetTableAdapter15(ByVal value As ProductTableAdapter)
        ' The adapter given here must expose Connection(value) and Transaction(value), since
        ' Update binds slot 15 through them.
        Me._tableAdapter15 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-16 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter16() As RecordTableAdapter3
        Return Me._tableAdapter16
    End Function

    Public Sub SetTableAdapter16(ByVal value As RecordTableAdapter3)
        ' Setting slot 16 puts Table16 44th in the write sequence and 16th among deletes.
        Me._tableAdapter16 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-17 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter17() As RecordTableAdapter4
        Return Me._tableAdapter17
    End Function

    Public Sub SetTableAdapter17(ByVal value As RecordTableAdapter4)
        ' Table17's changes join the Update transaction once an adapter is stored here.
        Me._tableAdapter17 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-18 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter18() As ItemTableAdapter
        Return Me._tableAdapter18
    End Function

    Public Sub SetTableAdapter18(ByVal value As ItemTableAdapter)
        ' Slot 18 is read by GetActiveConnection only when all earlier slots yield no connection.
        Me._tableAdapter18 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-19 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter19() As ItemTableAdapter4
        Return Me._tableAdapter19
    End Function

    Public Sub SetTableAdapter19(ByVal value As ItemTableAdapter4)
        ' The next Update reads this field directly, so no separate registration step is needed.
        Me._tableAdapter19 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-20 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter20() As RecordTableAdapter18
        Return Me._tableAdapter20
    End Function

    Public Sub SetTableAdapter20(ByVal value As RecordTableAdapter18)
        ' Table20 rows are written near the end of the update and insert passes once slot 20 is
        ' set.
        Me._tableAdapter20 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-21 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter21() As DataTableAdapter3
        Return Me._tableAdapter21
    End Function

    Public Sub SetTableAdapter21(ByVal value As DataTableAdapter3)
        ' Setting slot 21 makes Table21's deletes the first statements of the delete pass.
        Me._tableAdapter21 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-22 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter22() As TableAdapter3
        Return Me._tableAdapter22
    End Function

    Public Sub SetTableAdapter22(ByVal value As TableAdapter3)
        ' Slot 22 is restored in the Finally block to whatever connection it held when the binding
        ' step saved it.
        Me._tableAdapter22 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-23 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter23() As TableAdapter23
        Return Me._tableAdapter23
    End Function

    Public Sub SetTableAdapter23(ByVal value As TableAdapter23)
        ' Table23's changes are only sent when this slot holds an adapter.
        Me._tableAdapter23 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-24 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter24() As ItemTableAdapter5
        Return Me._tableAdapter24
    End Function

    Public Sub SetTableAdapter24(ByVal value As ItemTableAdapter5)
        ' The adapter given here must expose Connection(value), Transaction(value) and
        ' DataAdapter(), as Update uses all three on slot 24.
        Me._tableAdapter24 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-25 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter25() As RecordTableAdapter23
        Return Me._tableAdapter25
    End Function

    Public Sub SetTableAdapter25(ByVal value As RecordTableAdapter23)
        ' Setting slot 25 places Table25 47th in the update and insert passes.
        Me._tableAdapter25 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-26 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter26() As TypedTableAdapter2
        Return Me._tableAdapter26
    End Function

    Public Sub SetTableAdapter26(ByVal value As TypedTableAdapter2)
        ' The adapter given here must provide UpdateDataRows, through which all three passes send
        ' slot 26's rows.
        Me._tableAdapter26 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-27 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter27() As RecordTableAdapter25
        Return Me._tableAdapter27
    End Function

    Public Sub SetTableAdapter27(ByVal value As RecordTableAdapter25)
        ' The adapter given here must provide Update36 and the
        ' Connection(value)/Transaction(value) form.
        Me._tableAdapter27 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-28 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter28() As RecordTableAdapter2
        Return Me._tableAdapter28
    End Function

    Public Sub SetTableAdapter28(ByVal value As RecordTableAdapter2)
        ' The adapter given here must provide GetAdapter2 for the AcceptChangesDuringUpdate step.
        Me._tableAdapter28 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-29 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter29() As TableAdapter29
        Return Me._tableAdapter29
    End Function

    Public Sub SetTableAdapter29(ByVal value As TableAdapter29)
        ' Setting slot 29 makes Table29's deletes run 9th.
        Me._tableAdapter29 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-30 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter30() As TableAdapter30
        Return Me._tableAdapter30
    End Function

    Public Sub SetTableAdapter30(ByVal value As TableAdapter30)
        ' Table30's changes are written 50th in the update and insert passes once this slot is
        ' set.
        Me._tableAdapter30 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-31 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter31() As ProductTableAdapter2
        Return Me._tableAdapter31
    End Function

    Public Sub SetTableAdapter31(ByVal value As ProductTableAdapter2)
        ' A value stored here is checked, bound and restored in each later Update call.
        Me._tableAdapter31 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-32 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter32() As NorleviaTableAdapter
        Return Me._tableAdapter32
    End Function

    Public Sub SetTableAdapter32(ByVal value As NorleviaTableAdapter)
        ' Setting slot 32 places Table32 28th in the write sequence, right before slot 11.
        Me._tableAdapter32 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-33 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter33() As RecordTableAdapter5
        Return Me._tableAdapter33
    End Function

    Public Sub SetTableAdapter33(ByVal value As RecordTableAdapter5)
        ' Table33 is written 8th, early, so its rows are sent before most other tables'.
        Me._tableAdapter33 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-34 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter34() As TableAdapter34
        Return Me._tableAdapter34
    End Function

    Public Sub SetTableAdapter34(ByVal value As TableAdapter34)
        ' Slot 34 joins the Update transaction once set.
        Me._tableAdapter34 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-35 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter35() As DateRangeTableAdapter
        Return Me._tableAdapter35
    End Function

    Public Sub SetTableAdapter35(ByVal value As DateRangeTableAdapter)
        ' The adapter given here must provide GetDataAdapter for the flag step.
        Me._tableAdapter35 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-36 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter36() As TableAdapter36
        Return Me._tableAdapter36
    End Function

    Public Sub SetTableAdapter36(ByVal value As TableAdapter36)
        ' Setting slot 36 places Table36 11th in the update and insert passes.
        Me._tableAdapter36 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-37 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter37() As EntityTableAdapter
        Return Me._tableAdapter37
    End Function

    Public Sub SetTableAdapter37(ByVal value As EntityTableAdapter)
        ' The adapter given here must provide Update8, used in all three passes.
        Me._tableAdapter37 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-38 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter38() As RecordTableAdapter6
        Return Me._tableAdapter38
    End Function

    Public Sub SetTableAdapter38(ByVal value As RecordTableAdapter6)
        ' Table38's rows are written 17th and deleted 43rd once set.
        Me._tableAdapter38 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-39 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter39() As RecordTableAdapter7
        Return Me._tableAdapter39
    End Function

    Public Sub SetTableAdapter39(ByVal value As RecordTableAdapter7)
        ' The adapter given here must provide AdapterInstance for the flag step.
        Me._tableAdapter39 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-40 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter40() As TableAdapter40
        Return Me._tableAdapter40
    End Function

    Public Sub SetTableAdapter40(ByVal value As TableAdapter40)
        ' Slot 40 is written 15th and deleted 45th.
        Me._tableAdapter40 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-41 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter41() As DataTableAdapter
        Return Me._tableAdapter41
    End Function

    Public Sub SetTableAdapter41(ByVal value As DataTableAdapter)
        ' Setting slot 41 places Table41 right after slot 40 in the write sequence.
        Me._tableAdapter41 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-42 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter42() As TableAdapter42
        Return Me._tableAdapter42
    End Function

    Public Sub SetTableAdapter42(ByVal value As TableAdapter42)
        ' Slot 42 is written 9th, right after slot 33.
        Me._tableAdapter42 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-43 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter43() As CatalogTableAdapter
        Return Me._tableAdapter43
    End Function

    Public Sub SetTableAdapter43(ByVal value As CatalogTableAdapter)
        ' The adapter given here must provide EnsureDataAdapter for the flag step.
        Me._tableAdapter43 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-44 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter44() As TableAdapter44
        Return Me._tableAdapter44
    End Function

    Public Sub SetTableAdapter44(ByVal value As TableAdapter44)
        ' Setting slot 44 places Table44 10th in the update and insert passes.
        Me._tableAdapter44 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-45 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter45() As RecordTableAdapter8
        Return Me._tableAdapter45
    End Function

    Public Sub SetTableAdapter45(ByVal value As RecordTableAdapter8)
        ' Slot 45 is written 6th and deleted 54th.
        Me._tableAdapter45 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-46 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter46() As RecordTableAdapter9
        Return Me._tableAdapter46
    End Function

    Public Sub SetTableAdapter46(ByVal value As RecordTableAdapter9)
        ' Slot 46 is written 5th, the first slot after the four led by slot 52.
        Me._tableAdapter46 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-47 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter47() As DataTableAdapter2
        Return Me._tableAdapter47
    End Function

    Public Sub SetTableAdapter47(ByVal value As DataTableAdapter2)
        ' The adapter given here must provide EnsureAdapter for the flag step.
        Me._tableAdapter47 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-48 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter48() As RecordTableAdapter10
        Return Me._tableAdapter48
    End Function

    Public Sub SetTableAdapter48(ByVal value As RecordTableAdapter10)
        ' The adapter given here must provide Update10, used in all three passes.
        Me._tableAdapter48 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-49 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter49() As TableAdapter
        Return Me._tableAdapter49
    End Function

    Public Sub SetTableAdapter49(ByVal value As TableAdapter)
        ' Slot 49 is written 22nd, between slots 57 and 48.
        Me._tableAdapter49 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-50 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter50() As TypedTableAdapter
        Return Me._tableAdapter50
    End Function

    Public Sub SetTableAdapter50(ByVal value As TypedTableAdapter)
        ' Slot 50 is written 27th and deleted 33rd.
        Me._tableAdapter50 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-51 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter51() As ItemTableAdapter2
        Return Me._tableAdapter51
    End Function

    Public Sub SetTableAdapter51(ByVal value As ItemTableAdapter2)
        ' The adapter given here must expose Connection(value), Transaction(value) and Adapter().
        Me._tableAdapter51 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-52 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter52() As SettingsTableAdapter
        Return Me._tableAdapter52
    End Function

    Public Sub SetTableAdapter52(ByVal value As SettingsTableAdapter)
        ' Setting slot 52 makes Table52 the first table written and the last deleted.
        Me._tableAdapter52 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-53 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter53() As RecordTableAdapter11
        Return Me._tableAdapter53
    End Function

    Public Sub SetTableAdapter53(ByVal value As RecordTableAdapter11)
        ' The adapter given here must provide Update19 and the
        ' Connection(value)/Transaction(value) form.
        Me._tableAdapter53 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-54 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter54() As TableAdapter2
        Return Me._tableAdapter54
    End Function

    Public Sub SetTableAdapter54(ByVal value As TableAdapter2)
        ' The adapter given here must provide ResolveAdapter for the flag step.
        Me._tableAdapter54 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-55 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter55() As RecordTableAdapter12
        Return Me._tableAdapter55
    End Function

    Public Sub SetTableAdapter55(ByVal value As RecordTableAdapter12)
        ' Slot 55 is written 26th and deleted 34th.
        Me._tableAdapter55 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-56 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter56() As RecordTableAdapter13
        Return Me._tableAdapter56
    End Function

    Public Sub SetTableAdapter56(ByVal value As RecordTableAdapter13)
        ' The adapter given here must provide Update26 and the
        ' Connection(value)/Transaction(value) form.
        Me._tableAdapter56 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-57 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter57() As ItemTableAdapter3
        Return Me._tableAdapter57
    End Function

    Public Sub SetTableAdapter57(ByVal value As ItemTableAdapter3)
        ' The adapter given here must expose Connection(value), Transaction(value) and
        ' DataAdapter().
        Me._tableAdapter57 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-58 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter58() As RecordTableAdapter14
        Return Me._tableAdapter58
    End Function

    Public Sub SetTableAdapter58(ByVal value As RecordTableAdapter14)
        ' The adapter given here must expose Connection(value) and Transaction(value).
        Me._tableAdapter58 = value
    End Sub

    ''' <summary>
    ''' Returns the stored slot-59 adapter, or Nothing.
    ''' </summary>
    Public Function GetTableAdapter59() As RecordTableAdapter15
        Return Me._tableAdapter59
    End Function

    Public Sub SetTableAdapter59(ByVal value As RecordTableAdapter15)
        ' Slot 59 is the last slot GetActiveConnection reads, but it is written 19th.
        Me._tableAdapter59 = value
    End Sub

    ''' <summary>
    ''' When True, Update copies the whole dataset before writing and restores it from that copy on
    ''' failure.
    ''' </summary>
    Public Function GetPreserveDataSetOnError() As Boolean
        ' Update reads this twice per call: once before writing to decide on the copy, and once in
        ' the Catch block to decide between restoring and resetting.
        Return Me._preserveDataSetOnError
    End Function

    ''' <summary>
    ''' Setting this True costs one full copy of the dataset on every Update call that has changes.
    ''' </summary>
    Public Sub SetPreserveDataSetOnError(ByVal value As Boolean)
        ' Changing this between calls is safe only in the sense that each Update reads it at its
        ' start and in its Catch block; no copy is kept between calls.
        Me._preserveDataSetOnError = value
    End Sub

    ''' <summary>
    ''' Lookup order: the override first, then slots 01 to 59, returning the first non-Nothing
    ''' connection. Example: with no override, slot 01 Nothing and slot 02 on connection A, the
    ''' result is A even if slot 03 holds B. Update then rejects B unless its connection string
    ''' equals A's.
    ''' </summary>
    Public Function GetActiveConnection() As IDbConnection
        ' The override is returned as stored, whatever its State. Closing, opening or reporting it
        ' is left to Update.
        If (Me._connection IsNot Nothing) Then
            Return Me._connection
        End If
        ' Each slot is tested for Nothing before its connection is read, and the accessor is
        ' called again for the return value, so the object returned is whatever that second call
        ' yields.
        If ((Me._tableAdapter01 IsNot Nothing) AndAlso (Me._tableAdapter01.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter01.GetConnection()
        End If
        ' Slot 02 is reached only when slot 01 is Nothing or has no connection. Each later test
        ' likewise runs only when every earlier slot gave nothing.
        If ((Me._tableAdapter02 IsNot Nothing) AndAlso (Me._tableAdapter02.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter02.GetConnection()
        End If
        If ((Me._tableAdapter03 IsNot Nothing) AndAlso (Me._tableAdapter03.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter03.GetConnection()
        End If
        If ((Me._tableAdapter04 IsNot Nothing) AndAlso (Me._tableAdapter04.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter04.GetConnection()
        End If
        ' Slot 05 is read through Connection() rather than GetConnection(), matching how the
        ' binding step saves its connection.
        If ((Me._tableAdapter05 IsNot Nothing) AndAlso (Me._tableAdapter05.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter05.Connection()
        End If
        If ((Me._tableAdapter06 IsNot Nothing) AndAlso (Me._tableAdapter06.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter06.GetConnection()
        End If
        If ((Me._tableAdapter07 IsNot Nothing) AndAlso (Me._tableAdapter07.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter07.GetConnection()
        End If
        If ((Me._tableAdapter08 IsNot Nothing) AndAlso (Me._tableAdapter08.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter08.GetConnection()
        End If
        If ((Me._tableAdapter09 IsNot Nothing) AndAlso (Me._tableAdapter09.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter09.GetConnection()
        End If
        If ((Me._tableAdapter10 IsNot Nothing) AndAlso (Me._tableAdapter10.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter10.GetConnection()
        End If
        If ((Me._tableAdapter11 IsNot Nothing) AndAlso (Me._tableAdapter11.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter11.GetConnection()
        End If
        If ((Me._tableAdapter12 IsNot Nothing) AndAlso (Me._tableAdapter12.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter12.GetConnection()
        End If
        If ((Me._tableAdapter13 IsNot Nothing) AndAlso (Me._tableAdapter13.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter13.GetConnection()
        End If
        If ((Me._tableAdapter14 IsNot Nothing) AndAlso (Me._tableAdapter14.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter14.GetConnection()
        End If
        ' Slot 15 is read through Connection() as well; slots 24, 27, 51, 53, 56, 57 and 58 use
        ' the same form below.
        If ((Me._tableAdapter15 IsNot Nothing) AndAlso (Me._tableAdapter15.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter15.Connection()
        End If
        If ((Me._tableAdapter16 IsNot Nothing) AndAlso (Me._tableAdapter16.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter16.GetConnection()
        End If
        If ((Me._tableAdapter17 IsNot Nothing) AndAlso (Me._tableAdapter17.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter17.GetConnection()
        End If
        If ((Me._tableAdapter18 IsNot Nothing) AndAlso (Me._tableAdapter18.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter18.GetConnection()
        End If
        If ((Me._tableAdapter19 IsNot Nothing) AndAlso (Me._tableAdapter19.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter19.GetConnection()
        End If
        If ((Me._tableAdapter20 IsNot Nothing) AndAlso (Me._tableAdapter20.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter20.GetConnection()
        End If
        If ((Me._tableAdapter21 IsNot Nothing) AndAlso (Me._tableAdapter21.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter21.GetConnection()
        End If
        If ((Me._tableAdapter22 IsNot Nothing) AndAlso (Me._tableAdapter22.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter22.GetConnection()
        End If
        If ((Me._tableAdapter23 IsNot Nothing) AndAlso (Me._tableAdapter23.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter23.GetConnection()
        End If
        ' Slot 24 uses the Connection() form, as in the check and binding steps of Update.
        If ((Me._tableAdapter24 IsNot Nothing) AndAlso (Me._tableAdapter24.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter24.Connection()
        End If
        If ((Me._tableAdapter25 IsNot Nothing) AndAlso (Me._tableAdapter25.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter25.GetConnection()
        End If
        If ((Me._tableAdapter26 IsNot Nothing) AndAlso (Me._tableAdapter26.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter26.GetConnection()
        End If
        ' Slot 27 uses the Connection() form.
        If ((Me._tableAdapter27 IsNot Nothing) AndAlso (Me._tableAdapter27.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter27.Connection()
        End If
        If ((Me._tableAdapter28 IsNot Nothing) AndAlso (Me._tableAdapter28.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter28.GetConnection()
        End If
        If ((Me._tableAdapter29 IsNot Nothing) AndAlso (Me._tableAdapter29.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter29.GetConnection()
        End If
        If ((Me._tableAdapter30 IsNot Nothing) AndAlso (Me._tableAdapter30.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter30.GetConnection()
        End If
        If ((Me._tableAdapter31 IsNot Nothing) AndAlso (Me._tableAdapter31.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter31.GetConnection()
        End If
        If ((Me._tableAdapter32 IsNot Nothing) AndAlso (Me._tableAdapter32.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter32.GetConnection()
        End If
        If ((Me._tableAdapter33 IsNot Nothing) AndAlso (Me._tableAdapter33.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter33.GetConnection()
        End If
        If ((Me._tableAdapter34 IsNot Nothing) AndAlso (Me._tableAdapter34.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter34.GetConnection()
        End If
        If ((Me._tableAdapter35 IsNot Nothing) AndAlso (Me._tableAdapter35.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter35.GetConnection()
        End If
        If ((Me._tableAdapter36 IsNot Nothing) AndAlso (Me._tableAdapter36.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter36.GetConnection()
        End If
        If ((Me._tableAdapter37 IsNot Nothing) AndAlso (Me._tableAdapter37.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter37.GetConnection()
        End If
        If ((Me._tableAdapter38 IsNot Nothing) AndAlso (Me._tableAdapter38.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter38.GetConnection()
        End If
        If ((Me._tableAdapter39 IsNot Nothing) AndAlso (Me._tableAdapter39.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter39.GetConnection()
        End If
        If ((Me._tableAdapter40 IsNot Nothing) AndAlso (Me._tableAdapter40.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter40.GetConnection()
        End If
        If ((Me._tableAdapter41 IsNot Nothing) AndAlso (Me._tableAdapter41.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter41.GetConnection()
        End If
        If ((Me._tableAdapter42 IsNot Nothing) AndAlso (Me._tableAdapter42.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter42.GetConnection()
        End If
        If ((Me._tableAdapter43 IsNot Nothing) AndAlso (Me._tableAdapter43.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter43.GetConnection()
        End If
        If ((Me._tableAdapter44 IsNot Nothing) AndAlso (Me._tableAdapter44.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter44.GetConnection()
        End If
        If ((Me._tableAdapter45 IsNot Nothing) AndAlso (Me._tableAdapter45.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter45.GetConnection()
        End If
        If ((Me._tableAdapter46 IsNot Nothing) AndAlso (Me._tableAdapter46.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter46.GetConnection()
        End If
        If ((Me._tableAdapter47 IsNot Nothing) AndAlso (Me._tableAdapter47.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter47.GetConnection()
        End If
        If ((Me._tableAdapter48 IsNot Nothing) AndAlso (Me._tableAdapter48.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter48.GetConnection()
        End If
        If ((Me._tableAdapter49 IsNot Nothing) AndAlso (Me._tableAdapter49.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter49.GetConnection()
        End If
        If ((Me._tableAdapter50 IsNot Nothing) AndAlso (Me._tableAdapter50.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter50.GetConnection()
        End If
        ' Slot 51 uses the Connection() form.
        If ((Me._tableAdapter51 IsNot Nothing) AndAlso (Me._tableAdapter51.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter51.Connection()
        End If
        If ((Me._tableAdapter52 IsNot Nothing) AndAlso (Me._tableAdapter52.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter52.GetConnection()
        End If
        ' Slot 53 uses the Connection() form.
        If ((Me._tableAdapter53 IsNot Nothing) AndAlso (Me._tableAdapter53.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter53.Connection()
        End If
        If ((Me._tableAdapter54 IsNot Nothing) AndAlso (Me._tableAdapter54.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter54.GetConnection()
        End If
        If ((Me._tableAdapter55 IsNot Nothing) AndAlso (Me._tableAdapter55.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter55.GetConnection()
        End If
        ' Slot 56 uses the Connection() form.
        If ((Me._tableAdapter56 IsNot Nothing) AndAlso (Me._tableAdapter56.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter56.Connection()
        End If
        ' Slot 57 uses the Connection() form.
        If ((Me._tableAdapter57 IsNot Nothing) AndAlso (Me._tableAdapter57.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter57.Connection()
        End If
        ' Slot 58 uses the Connection() form.
        If ((Me._tableAdapter58 IsNot Nothing) AndAlso (Me._tableAdapter58.Connection() IsNot Nothing)) Then
            Return Me._tableAdapter58.Connection()
        End If
        ' Slot 59 is the last candidate; its connection is used only when slots 01 to 58 all gave
        ' Nothing.
        If ((Me._tableAdapter59 IsNot Nothing) AndAlso (Me._tableAdapter59.GetConnection() IsNot Nothing)) Then
            Return Me._tableAdapter59.GetConnection()
        End If
        ' Nothing means no override and no adapter with a connection. Update turns this into an
        ' ApplicationException.
        Return Nothing
    End Function

    ''' <summary>
    ''' Once set, this connection is used by every adapter during Update, and the connection-string
    ''' comparison in ConnectionMatches is skipped. Passing Nothing removes the override and brings
    ''' back the lookup through the slots.
    ''' </summary>
    Public Sub SetConnectionOverride(ByVal value As IDbConnection)
        Me._connection = value
    End Sub

    ''' <summary>
    ''' Counts slots that are not Nothing, from 0 to 59. Example: with only slots 01 and 52 set, the
    ''' result is 2. A slot counts even if its adapter has no connection.
    ''' </summary>
    Public Function CountConfiguredAdapters() As Integer
        ' Unlike GetActiveConnection, which stops at the first hit, this visits every slot, and no
        ' test depends on another.
        Dim count As Integer = 0
        If (Me._tableAdapter01 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter02 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter03 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter04 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter05 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter06 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter07 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter08 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter09 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter10 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter11 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter12 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter13 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter14 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter15 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter16 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter17 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter18 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter19 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter20 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter21 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter22 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter23 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter24 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter25 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter26 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter27 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter28 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter29 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter30 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter31 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter32 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter33 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter34 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter35 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter36 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter37 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter38 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter39 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter40 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter41 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter42 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter43 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter44 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter45 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter46 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter47 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter48 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter49 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter50 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter51 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter52 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter53 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter54 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter55 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter56 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter57 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter58 IsNot Nothing) Then
            count = (count + 1)
        End If
        If (Me._tableAdapter59 IsNot Nothing) Then
            count = (count + 1)
        End If
        ' The count does not predict whether Update can run. Three configured adapters whose
        ' connections are all Nothing give 3 here, yet Update throws ApplicationException for them
        ' when no override is set.
        Return count
    End Function

    ''' <summary>
    ''' Sends the Modified rows of every configured slot, one slot at a time, in a fixed
    ''' parent-to-child-style sequence that UpdateInsertedRows shares and UpdateDeletedRows mirrors.
    ''' Each slot's sent rows are appended to allChangedRows for AcceptChanges after Commit. The
    ''' return value is the sum of whatever each adapter call returns.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function UpdateUpdatedRows(ByVal dataSet As NorlaZo.dsAdapters, ByVal allChangedRows As List(Of DataRow), ByVal allAddedRows As List(Of DataRow)) As Integer
        ' result only grows by adapter return values. A pass in which no configured table has
        ' Modified rows returns 0 without any adapter call.
        Dim result As Integer = 0
        If (Me._tableAdapter52 IsNot Nothing) Then
            ' Selects only rows whose current state is Modified, with no filter and no sort. Added
            ' and Deleted rows are handled by their own passes. Select returns an empty array when
            ' no row matches, and the length test below skips it.
            Dim updatedRows() As DataRow = dataSet.Table52().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            ' Drops rows already written as inserts earlier in this call. If the filter leaves no
            ' rows, the length test below skips the adapter call.
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            ' The Nothing test guards the value GetRealUpdatedRows returns, since that method
            ' passes a Nothing input straight through.
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                ' Slot 52 is the first slot written in this pass, so its statements run before any
                ' other table's inside the transaction.
                result = (result + Me._tableAdapter52.UpdateRows(updatedRows))
                ' Rows are recorded only after the adapter call returns. If it throws, this slot's
                ' rows are not in the list and stay Modified.
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 54 comes second, right after slot 52, and mirrors it at the other end of the delete
        ' pass, where it runs just before slot 52.
        If (Me._tableAdapter54 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table54().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter54.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 51 is third. It was bound through Connection(value), but its rows still go out
        ' through UpdateRows.
        If (Me._tableAdapter51 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table51().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter51.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 53 is fourth in this pass and fourth from the end of the delete pass.
        If (Me._tableAdapter53 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table53().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                ' Slot 53 is called through Update19 in every pass, and the same call appears in
                ' the insert and delete passes. Keep the three calls alike when changing this
                ' slot.
                result = (result + Me._tableAdapter53.Update19(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 46 is fifth; it follows the group of slots 52, 54, 51 and 53.
        If (Me._tableAdapter46 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table46().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter46.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 45 is sixth.
        If (Me._tableAdapter45 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table45().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter45.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 43 is seventh.
        If (Me._tableAdapter43 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table43().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter43.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 33 is eighth, placed between slots 43 and 42 rather than in number order.
        If (Me._tableAdapter33 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table33().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter33.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 42 is ninth.
        If (Me._tableAdapter42 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table42().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter42.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 44 is tenth.
        If (Me._tableAdapter44 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table44().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter44.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 36 is eleventh.
        If (Me._tableAdapter36 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table36().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter36.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 37 is twelfth.
        If (Me._tableAdapter37 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table37().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                ' Slot 37 uses Update8 in all three passes.
                result = (result + Me._tableAdapter37.Update8(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 34 is 13th.
        If (Me._tableAdapter34 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table34().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter34.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 35 is 14th.
        If (Me._tableAdapter35 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table35().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter35.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 40 is 15th.
        If (Me._tableAdapter40 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table40().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter40.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 41 is 16th.
        If (Me._tableAdapter41 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table41().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter41.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 38 is 17th.
        If (Me._tableAdapter38 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table38().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter38.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 39 is 18th.
        If (Me._tableAdapter39 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table39().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter39.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 59 is 19th; it follows slot 39 and starts the descending run 59, 58, 57.
        If (Me._tableAdapter59 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table59().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter59.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 58 is 20th.
        If (Me._tableAdapter58 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table58().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter58.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 57 is 21st.
        If (Me._tableAdapter57 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table57().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter57.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 49 is 22nd.
        If (Me._tableAdapter49 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table49().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter49.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 48 is 23rd.
        If (Me._tableAdapter48 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table48().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                ' Slot 48 uses Update10 in all three passes.
                result = (result + Me._tableAdapter48.Update10(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 47 is 24th.
        If (Me._tableAdapter47 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table47().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter47.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 56 is 25th.
        If (Me._tableAdapter56 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table56().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                ' Slot 56 uses Update26 in all three passes.
                result = (result + Me._tableAdapter56.Update26(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 55 is 26th.
        If (Me._tableAdapter55 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table55().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter55.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 50 is 27th.
        If (Me._tableAdapter50 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table50().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter50.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 32 is 28th, the last slot above 30 in this pass.
        If (Me._tableAdapter32 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table32().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter32.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 11 is 29th and opens the run of low-numbered slots.
        If (Me._tableAdapter11 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table11().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter11.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 10 is 30th, the midpoint of the sequence.
        If (Me._tableAdapter10 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table10().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter10.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 09 is 31st.
        If (Me._tableAdapter09 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table09().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter09.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 12 is 32nd.
        If (Me._tableAdapter12 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table12().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter12.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 15 is 33rd, even though its adapter is bound through Connection(value).
        If (Me._tableAdapter15 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table15().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter15.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 14 is 34th.
        If (Me._tableAdapter14 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table14().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter14.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 13 is 35th.
        If (Me._tableAdapter13 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table13().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter13.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 08 is 36th.
        If (Me._tableAdapter08 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table08().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter08.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 03 is 37th.
        If (Me._tableAdapter03 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table03().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter03.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 02 is 38th.
        If (Me._tableAdapter02 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table02().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter02.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 01 comes well after slot 52 in the update and insert passes, even though
        ' GetActiveConnection and the binding step visit slot 01 first. Slot numbers do not give
        ' the write order; the sequence in these three passes does.
        If (Me._tableAdapter01 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table01().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                ' Slot 01 is 39th here. Its rows are sent only after every slot above has
                ' returned.
                result = (result + Me._tableAdapter01.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 04 is 40th.
        If (Me._tableAdapter04 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table04().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter04.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 07 is 41st.
        If (Me._tableAdapter07 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table07().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter07.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 06 is 42nd.
        If (Me._tableAdapter06 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table06().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter06.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 05 is 43rd.
        If (Me._tableAdapter05 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table05().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter05.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 16 is 44th.
        If (Me._tableAdapter16 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table16().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter16.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 27 is 45th.
        If (Me._tableAdapter27 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table27().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                ' Slot 27 uses Update36 in all three passes.
                result = (result + Me._tableAdapter27.Update36(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 26 is 46th.
        If (Me._tableAdapter26 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table26().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                ' Slot 26 uses UpdateDataRows in all three passes.
                result = (result + Me._tableAdapter26.UpdateDataRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 25 is 47th.
        If (Me._tableAdapter25 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table25().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter25.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 28 is 48th.
        If (Me._tableAdapter28 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table28().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter28.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 31 is 49th.
        If (Me._tableAdapter31 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table31().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter31.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 30 is 50th.
        If (Me._tableAdapter30 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table30().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter30.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 29 is 51st.
        If (Me._tableAdapter29 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table29().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter29.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 24 is 52nd.
        If (Me._tableAdapter24 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table24().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter24.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 19 is 53rd.
        If (Me._tableAdapter19 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table19().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter19.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 18 is 54th.
        If (Me._tableAdapter18 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table18().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter18.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 17 is 55th.
        If (Me._tableAdapter17 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table17().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter17.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 20 is 56th.
        If (Me._tableAdapter20 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table20().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter20.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 23 is 57th.
        If (Me._tableAdapter23 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table23().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter23.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 22 is 58th.
        If (Me._tableAdapter22 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table22().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter22.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' Slot 21 is last. Any Modified rows in Table21 go out after every other table's updates.
        If (Me._tableAdapter21 IsNot Nothing) Then
            Dim updatedRows() As DataRow = dataSet.Table21().Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((updatedRows IsNot Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter21.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        ' The sum covers only this pass. Update adds it to the totals of the other two passes.
        Return result
    End Function

    ''' <summary>
    ''' Sends the Added rows of every configured slot in the same sequence as UpdateUpdatedRows.
    ''' Inserted rows go into allAddedRows, not allChangedRows, because the Catch block treats
    ''' inserted rows differently from updated and deleted ones.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function UpdateInsertedRows(ByVal dataSet As NorlaZo.dsAdapters, ByVal allAddedRows As List(Of DataRow)) As Integer
        ' result counts only this pass. The caller adds it before or after the update pass
        ' depending on UpdateOrder.
        Dim result As Integer = 0
        ' Inserts use the same slot sequence as UpdateUpdatedRows, starting with slot 52 and
        ' ending with slot 21. A slot's rows are appended to allAddedRows only after its adapter
        ' call returns. A slot whose call throws therefore contributes nothing to the list, and
        ' the Catch block does not reset its rows.
        If (Me._tableAdapter52 IsNot Nothing) Then
            ' Only rows in the Added state are taken. A row that was added and then deleted before
            ' this call is not in the Added state and is not selected.
            Dim addedRows() As DataRow = dataSet.Table52().Select(Nothing, Nothing, DataViewRowState.Added)
            ' Select gives an empty array when Table52 has no Added rows, and the length test then
            ' skips the adapter call entirely.
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                ' Slot 52's inserts are the first statements of this pass, so a Table52 row exists
                ' in the transaction before any other table's insert runs.
                result = (result + Me._tableAdapter52.UpdateRows(addedRows))
                ' Every insert block must append its rows here. When inserts run first,
                ' UpdateUpdatedRows uses this list to drop rows already sent as inserts. After
                ' Commit the list also decides which rows get AcceptChanges.
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter54 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table54().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter54.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter51 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table51().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter51.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 53 inserts through Update19, the same call it uses for updates and deletes.
        If (Me._tableAdapter53 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table53().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter53.Update19(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter46 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table46().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter46.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter45 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table45().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter45.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter43 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table43().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter43.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter33 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table33().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter33.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter42 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table42().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter42.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter44 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table44().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter44.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter36 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table36().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter36.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 37's inserts go through Update8.
        If (Me._tableAdapter37 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table37().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter37.Update8(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter34 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table34().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter34.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter35 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table35().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter35.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter40 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table40().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter40.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter41 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table41().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter41.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter38 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table38().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter38.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter39 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table39().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter39.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 59 inserts 19th, right after slot 39, as in the update pass.
        If (Me._tableAdapter59 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table59().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter59.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter58 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table58().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter58.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter57 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table57().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter57.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter49 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table49().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter49.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 48's inserts go through Update10.
        If (Me._tableAdapter48 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table48().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter48.Update10(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter47 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table47().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter47.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 56's inserts go through Update26.
        If (Me._tableAdapter56 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table56().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter56.Update26(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter55 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table55().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter55.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter50 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table50().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter50.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter32 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table32().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter32.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 11 inserts 29th, starting the run of low-numbered slots.
        If (Me._tableAdapter11 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table11().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter11.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter10 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table10().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter10.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter09 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table09().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter09.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter12 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table12().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter12.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter15 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table15().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter15.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter14 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table14().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter14.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter13 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table13().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter13.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter08 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table08().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter08.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter03 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table03().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter03.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 02 inserts 38th, before slot 01.
        If (Me._tableAdapter02 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table02().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter02.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 01 inserts 39th. Any table written earlier in this pass already has its new rows in
        ' the transaction when slot 01's inserts run.
        If (Me._tableAdapter01 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table01().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter01.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter04 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table04().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter04.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter07 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table07().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter07.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter06 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table06().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter06.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 05 inserts 43rd.
        If (Me._tableAdapter05 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table05().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter05.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter16 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table16().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter16.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 27's inserts go through Update36.
        If (Me._tableAdapter27 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table27().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter27.Update36(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 26's inserts go through UpdateDataRows.
        If (Me._tableAdapter26 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table26().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter26.UpdateDataRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter25 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table25().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter25.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 28 inserts 48th.
        If (Me._tableAdapter28 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table28().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter28.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter31 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table31().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter31.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter30 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table30().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter30.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter29 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table29().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter29.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 24 inserts 52nd.
        If (Me._tableAdapter24 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table24().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter24.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter19 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table19().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter19.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter18 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table18().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter18.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter17 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table17().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter17.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter20 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table20().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter20.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter23 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table23().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter23.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Me._tableAdapter22 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table22().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter22.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Slot 21's inserts are the last of the pass, after every other table's.
        If (Me._tableAdapter21 IsNot Nothing) Then
            Dim addedRows() As DataRow = dataSet.Table21().Select(Nothing, Nothing, DataViewRowState.Added)
            If ((addedRows IsNot Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter21.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        ' Returns the insert total; allAddedRows now holds every row inserted in this call, in
        ' slot order.
        Return result
    End Function

    ''' <summary>
    ''' Sends the Deleted rows of every configured slot, walking the slots in the reverse of the
    ''' other two passes. Deleted rows are recorded in allChangedRows, so AcceptChanges after Commit
    ''' removes them from their tables.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function UpdateDeletedRows(ByVal dataSet As NorlaZo.dsAdapters, ByVal allChangedRows As List(Of DataRow)) As Integer
        ' result counts only this pass. Update adds it last, after both other passes.
        Dim result As Integer = 0
        ' This pass walks the slots in exactly the reverse of the insert and update passes. Slot
        ' 21 is first here and last there; slot 52 is last here and first there. When a slot is
        ' added or moved, keep this list the mirror image of the other two. A table that is
        ' written before another is then also deleted after it.
        If (Me._tableAdapter21 IsNot Nothing) Then
            ' Deleted rows only hold their original values. The adapter works from those values,
            ' and the rows stay in the table until AcceptChanges runs after Commit.
            Dim deletedRows() As DataRow = dataSet.Table21().Select(Nothing, Nothing, DataViewRowState.Deleted)
            ' A table with no Deleted rows yields an empty array and no adapter call.
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                ' Slot 21's deletes are the first statements of this pass.
                result = (result + Me._tableAdapter21.UpdateRows(deletedRows))
                ' Recorded after the call returns. If this slot's delete throws, its rows stay
                ' Deleted in the dataset and are sent again on the next call.
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 22 deletes second.
        If (Me._tableAdapter22 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table22().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter22.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter23 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table23().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter23.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 20 deletes fourth, before slots 17, 18 and 19.
        If (Me._tableAdapter20 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table20().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter20.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 17 deletes fifth.
        If (Me._tableAdapter17 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table17().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter17.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter18 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table18().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter18.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter19 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table19().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter19.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 24 deletes eighth.
        If (Me._tableAdapter24 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table24().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter24.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter29 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table29().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter29.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter30 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table30().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter30.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter31 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table31().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter31.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter28 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table28().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter28.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter25 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table25().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter25.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 26's deletes go through UpdateDataRows.
        If (Me._tableAdapter26 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table26().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter26.UpdateDataRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 27's deletes go through Update36.
        If (Me._tableAdapter27 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table27().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter27.Update36(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter16 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table16().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter16.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 05 deletes 17th.
        If (Me._tableAdapter05 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table05().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter05.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter06 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table06().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter06.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter07 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table07().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter07.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter04 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table04().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter04.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 01 deletes 21st, after slot 04 and before slot 02.
        If (Me._tableAdapter01 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table01().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter01.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter02 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table02().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter02.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter03 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table03().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter03.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter08 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table08().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter08.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter13 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table13().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter13.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter14 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table14().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter14.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter15 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table15().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter15.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter12 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table12().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter12.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter09 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table09().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter09.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter10 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table10().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter10.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter11 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table11().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter11.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 32 deletes 32nd.
        If (Me._tableAdapter32 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table32().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter32.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 50 deletes 33rd.
        If (Me._tableAdapter50 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table50().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter50.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter55 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table55().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter55.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 56's deletes go through Update26.
        If (Me._tableAdapter56 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table56().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter56.Update26(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter47 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table47().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter47.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 48's deletes go through Update10.
        If (Me._tableAdapter48 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table48().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter48.Update10(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter49 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table49().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter49.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter57 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table57().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter57.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter58 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table58().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter58.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter59 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table59().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter59.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 39 deletes 42nd, right after slot 59.
        If (Me._tableAdapter39 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table39().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter39.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter38 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table38().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter38.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter41 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table41().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter41.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter40 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table40().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter40.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter35 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table35().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter35.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter34 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table34().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter34.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 37's deletes go through Update8.
        If (Me._tableAdapter37 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table37().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter37.Update8(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter36 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table36().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter36.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter44 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table44().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter44.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter42 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table42().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter42.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter33 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table33().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter33.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter43 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table43().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter43.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter45 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table45().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter45.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Me._tableAdapter46 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table46().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter46.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 53's deletes go through Update19.
        If (Me._tableAdapter53 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table53().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter53.Update19(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 51 deletes 57th.
        If (Me._tableAdapter51 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table51().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter51.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 54 deletes 58th.
        If (Me._tableAdapter54 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table54().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter54.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Slot 52 is deleted last, after every table written after it.
        If (Me._tableAdapter52 IsNot Nothing) Then
            Dim deletedRows() As DataRow = dataSet.Table52().Select(Nothing, Nothing, DataViewRowState.Deleted)
            If ((deletedRows IsNot Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter52.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        ' Returns the delete total; every row recorded here is still in the Deleted state until
        ' AcceptChanges runs after Commit.
        Return result
    End Function

    ''' <summary>
    ''' Returns the updated rows minus any row already sent as an insert in this call, so no row is
    ''' written twice. When updates run first, allAddedRows is still empty and the input comes back
    ''' unchanged. Example: if updatedRows holds r1, r2, r3 and allAddedRows holds r2 and r7, the
    ''' result is r1, r3. A Nothing or empty input is returned as it came, not as a new empty array.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function GetRealUpdatedRows(ByVal updatedRows() As DataRow, ByVal allAddedRows As List(Of DataRow)) As DataRow()
        If ((updatedRows Is Nothing) OrElse (updatedRows.Length < 1)) Then
            Return updatedRows
        End If
        ' Under UpdateInsertDelete this branch is always taken, because the update pass runs
        ' before any insert is recorded.
        If ((allAddedRows Is Nothing) OrElse (allAddedRows.Count < 1)) Then
            Return updatedRows
        End If
        Dim i As Integer
        ' A new list collects the rows that survive; the input array itself is not changed.
        Dim realUpdatedRows As List(Of DataRow) = New List(Of DataRow)
        ' Rows keep their original order in the result.
        For i = 0 To (updatedRows.Length - 1)
            Dim row As DataRow = updatedRows(i)
            ' List.Contains compares rows with DataRow's Equals, so only the same row object
            ' counts as a match. The test scans the whole list once per row, so the cost is the
            ' updated count times the added count.
            If (allAddedRows.Contains(row) = False) Then
                ' A row kept here goes to the adapter as a normal update.
                realUpdatedRows.Add(row)
            End If
        Next
        ' A new array is returned even when no row was dropped. If every row was dropped, it is
        ' empty and the caller skips the adapter call.
        Return realUpdatedRows.ToArray
    End Function

    ''' <summary>
    ''' Writes all pending changes in dataSet to the database in one transaction. The order is:
    ''' check adapter connections, open the work connection if needed, begin a transaction, bind
    ''' every adapter to it, run updates and inserts in the UpdateOrder sequence, run deletes last,
    ''' commit, and only then accept the row changes. On any failure it rolls back, restores or
    ''' resets rows, and throws again. The result is the sum of the adapter call results; for
    ''' example, 3 updated rows, 2 inserts and 1 delete, each reported as one row, give 6.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Public Function Update(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        ' A Nothing dataset is rejected before any connection is touched.
        If (dataSet Is Nothing) Then
            ' The parameter name given matches the argument, so callers see which argument was
            ' missing.
            Throw New ArgumentNullException("dataSet")
        End If
        ' A dataset with no pending changes returns 0 before any connection is checked, opened or
        ' given a transaction.
        If (dataSet.HasChanges = False) Then
            ' HasChanges covers every table, including those whose slot is Nothing. Example: if
            ' only Table30 has changes and slot 30 is Nothing, the call still checks connections,
            ' opens a transaction, runs three passes that send nothing, commits and returns 0, and
            ' Table30's changes stay pending.
            Return 0
        End If
        ' Every configured adapter's connection is checked against the active connection before
        ' anything is opened. A mismatch throws ArgumentException and leaves both the dataset and
        ' the connections untouched.
        If ((Me._tableAdapter01 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter01.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Example: slot 01 on connection string A, slot 02 on B, and no override.
        ' GetActiveConnection returns slot 01's connection, slot 01 matches itself, and slot 02
        ' throws here.
        If ((Me._tableAdapter02 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter02.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter03 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter03.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter04 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter04.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 05 is checked through Connection(), the same accessor GetActiveConnection uses for
        ' it.
        If ((Me._tableAdapter05 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter05.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter06 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter06.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter07 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter07.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter08 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter08.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter09 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter09.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter10 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter10.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter11 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter11.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter12 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter12.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter13 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter13.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter14 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter14.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 15 is checked through Connection().
        If ((Me._tableAdapter15 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter15.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter16 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter16.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter17 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter17.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter18 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter18.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter19 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter19.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter20 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter20.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter21 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter21.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter22 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter22.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter23 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter23.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 24 is checked through Connection().
        If ((Me._tableAdapter24 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter24.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter25 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter25.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter26 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter26.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 27 is checked through Connection().
        If ((Me._tableAdapter27 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter27.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter28 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter28.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter29 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter29.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter30 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter30.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter31 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter31.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter32 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter32.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter33 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter33.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter34 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter34.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter35 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter35.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter36 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter36.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter37 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter37.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter38 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter38.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter39 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter39.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter40 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter40.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter41 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter41.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter42 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter42.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter43 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter43.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter44 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter44.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter45 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter45.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter46 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter46.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter47 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter47.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter48 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter48.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter49 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter49.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter50 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter50.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 51 is checked through Connection().
        If ((Me._tableAdapter51 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter51.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter52 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter52.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 53 is checked through Connection().
        If ((Me._tableAdapter53 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter53.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter54 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter54.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        If ((Me._tableAdapter55 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter55.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 56 is checked through Connection().
        If ((Me._tableAdapter56 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter56.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 57 is checked through Connection().
        If ((Me._tableAdapter57 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter57.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 58 is checked through Connection().
        If ((Me._tableAdapter58 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter58.Connection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' Slot 59 is the last check. Passing it means every configured slot agrees with the work
        ' connection or has none.
        If ((Me._tableAdapter59 IsNot Nothing) AndAlso (Me.ConnectionMatches(Me._tableAdapter59.GetConnection()) = False)) Then
            Throw New ArgumentException("Some adapters use an other connection. Provide adapters using only one connection before calling this method.")
        End If
        ' The work connection is the override if one was set, otherwise the first non-Nothing
        ' connection found on slots 01 to 59 in order.
        Dim workConnection As IDbConnection = Me.GetActiveConnection()
        ' This happens when no override is set and either every slot is Nothing or every
        ' configured adapter has a Nothing connection.
        If (workConnection Is Nothing) Then
            ' Reaching here means the checks above passed on Nothing connections, since
            ' ConnectionMatches returns True when GetActiveConnection gives Nothing.
            Throw New ApplicationException("Any adapter has no connection. Provide adapters with connection before calling this method.")
        End If
        Dim workConnOpened As Boolean = False
        ' A Broken connection cannot be used or opened as it is, so it is closed first. The next
        ' check then sees it Closed and opens it again.
        If ((workConnection.State And ConnectionState.Broken) = ConnectionState.Broken) Then
            ' State is tested as a bit flag with And, so the Broken bit is found even if other
            ' bits are set alongside it.
            workConnection.Close
        End If
        ' workConnOpened records that this call opened the connection. Only then does the Finally
        ' block close it.
        If (workConnection.State = ConnectionState.Closed) Then
            ' Opening happens after the connection checks, so an ArgumentException above never
            ' leaves a connection that this call opened.
            workConnection.Open
            ' An already Open connection leaves this False, so the caller keeps ownership of it.
            workConnOpened = True
        End If
        ' One transaction covers every pass and every table. Either all inserts, updates and
        ' deletes in the dataset are committed together, or the Catch block rolls them all back.
        Dim workTransaction As IDbTransaction = workConnection.BeginTransaction
        ' An Open connection that is still unusable can make this step fail. The message asks for
        ' a connection that is either closed or open but not broken.
        If (workTransaction Is Nothing) Then
            ' When this throws, no adapter has been rebound yet; every slot still holds its own
            ' connection.
            Throw New ApplicationException("Could not begin transaction of adapters. Provide connection to adapters that is closed or open, but not broken.")
        End If
        ' allChangedRows collects updated and deleted rows and allAddedRows collects inserted
        ' rows. They are only filled after each adapter call returns, and they drive both
        ' AcceptChanges after Commit and the reset in the Catch block.
        Dim allChangedRows As List(Of DataRow) = New List(Of DataRow)
        ' Both lists hold references to rows inside dataSet's own tables. AcceptChanges and
        ' SetAdded below act on those rows directly.
        Dim allAddedRows As List(Of DataRow) = New List(Of DataRow)
        ' Typed as DataAdapter, so adapters from every slot, whatever accessor produced them, fit
        ' in one list.
        Dim adaptersWithAcceptChangesDuringUpdate As List(Of DataAdapter) = New List(Of DataAdapter)
        ' Each adapter's own connection is saved before it is replaced. The Finally block puts
        ' that value back, even when it was Nothing.
        Dim revertConnections As Dictionary(Of Object, IDbConnection) = New Dictionary(Of Object, IDbConnection)
        Dim result As Integer = 0
        Dim backupDataSet As System.Data.DataSet = Nothing
        ' The backup is a full copy of every table and row state, taken before the first statement
        ' runs. Its size grows with the whole dataset, not just the changed rows. It is only made
        ' when PreserveDataSetOnError is on; otherwise backupDataSet stays Nothing and the Catch
        ' block never reads it.
        If Me.GetPreserveDataSetOnError() Then
            ' The copy is a plain DataSet, not a dsAdapters, and only serves as the Merge source
            ' in the Catch block.
            backupDataSet = New System.Data.DataSet
            ' Merging into a new, empty DataSet copies the schema along with the rows and their
            ' row states. That is what lets the Catch block restore pending changes exactly.
            backupDataSet.Merge(dataSet)
        End If
        ' Binding, the three passes, Commit and the AcceptChanges loops all sit inside this Try. A
        ' failure in binding or in any pass leads to rollback and then to restore or reset.
        Try
            ' Every configured adapter is pointed at the one work connection and the one
            ' transaction before any statement runs. The three passes below then all write inside
            ' that transaction. A slot left as Nothing is skipped here and in every pass, so its
            ' table's changes stay pending in the dataset.
            If (Me._tableAdapter01 IsNot Nothing) Then
                ' revertConnections is keyed by the adapter object, so the Finally block looks
                ' each slot up by the same reference it used here.
                revertConnections.Add(Me._tableAdapter01, Me._tableAdapter01.GetConnection())
                ' The work connection must be a SqlConnection and the transaction a
                ' SqlTransaction. Any other IDbConnection given through SetConnectionOverride
                ' fails this CType inside the Try, so the Catch block rolls back before anything
                ' is written.
                Me._tableAdapter01.SetConnection(CType(workConnection, SqlConnection))
                ' Slot 01 is handed the one transaction begun above. Every slot below gets the
                ' same object, so all passes share it.
                Me._tableAdapter01.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Turning AcceptChangesDuringUpdate off keeps each row in its Added, Modified or
                ' Deleted state after its statement runs. If a later step fails and the
                ' transaction is rolled back, no row is left looking saved while the database does
                ' not hold it. Rows are accepted by hand only after Commit succeeds. Only adapters
                ' that had the flag on are listed, so the Finally block turns it back on for
                ' exactly those and leaves any adapter that already had it off unchanged. Every
                ' non-Nothing slot below repeats this step.
                If Me._tableAdapter01.GetAdapter().AcceptChangesDuringUpdate Then
                    ' The flag is read and written through separate GetAdapter() calls. This
                    ' relies on each call returning the same DataAdapter; otherwise the cleared
                    ' flag and the recorded adapter would differ.
                    Me._tableAdapter01.GetAdapter().AcceptChangesDuringUpdate = False
                    ' Recording the adapter here is what lets the Finally block restore the flag.
                    ' An adapter left out of this list keeps False after Update returns.
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter01.GetAdapter())
                End If
            End If
            ' Slot 02 is bound second, following slot number order; the binding order does not
            ' affect the write order of the passes.
            If (Me._tableAdapter02 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter02, Me._tableAdapter02.GetConnection())
                Me._tableAdapter02.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter02.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter02.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter02.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter02.GetAdapter())
                End If
            End If
            If (Me._tableAdapter03 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter03, Me._tableAdapter03.GetConnection())
                Me._tableAdapter03.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter03.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter03.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter03.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter03.GetAdapter())
                End If
            End If
            If (Me._tableAdapter04 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter04, Me._tableAdapter04.GetConnection())
                Me._tableAdapter04.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter04.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter04.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter04.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter04.GetAdapter())
                End If
            End If
            If (Me._tableAdapter05 IsNot Nothing) Then
                ' Slot 05 reads its connection through Connection() but is rebound and restored
                ' through SetConnection. The value stored here is what the Finally block gives
                ' back.
                revertConnections.Add(Me._tableAdapter05, Me._tableAdapter05.Connection())
                ' Slot 05 is set through SetConnection, though its saved value came from
                ' Connection().
                Me._tableAdapter05.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter05.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 05's flag goes through Adapter(), with the same single-object assumption as
                ' the GetAdapter() calls above.
                If Me._tableAdapter05.Adapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter05.Adapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter05.Adapter())
                End If
            End If
            If (Me._tableAdapter06 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter06, Me._tableAdapter06.GetConnection())
                Me._tableAdapter06.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter06.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter06.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter06.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter06.GetAdapter())
                End If
            End If
            If (Me._tableAdapter07 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter07, Me._tableAdapter07.GetConnection())
                Me._tableAdapter07.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter07.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slots 07 and 16 expose their data adapter through GetInitializedAdapter. The
                ' same object is used to turn the flag off and to record it for the Finally block.
                If Me._tableAdapter07.GetInitializedAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter07.GetInitializedAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter07.GetInitializedAdapter())
                End If
            End If
            If (Me._tableAdapter08 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter08, Me._tableAdapter08.GetConnection())
                Me._tableAdapter08.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter08.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter08.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter08.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter08.GetAdapter())
                End If
            End If
            If (Me._tableAdapter09 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter09, Me._tableAdapter09.GetConnection())
                Me._tableAdapter09.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter09.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter09.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter09.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter09.GetAdapter())
                End If
            End If
            If (Me._tableAdapter10 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter10, Me._tableAdapter10.GetConnection())
                Me._tableAdapter10.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter10.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter10.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter10.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter10.GetAdapter())
                End If
            End If
            If (Me._tableAdapter11 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter11, Me._tableAdapter11.GetConnection())
                Me._tableAdapter11.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter11.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 11's flag goes through GetDataAdapter.
                If Me._tableAdapter11.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter11.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter11.GetDataAdapter())
                End If
            End If
            If (Me._tableAdapter12 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter12, Me._tableAdapter12.GetConnection())
                Me._tableAdapter12.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter12.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 12's flag goes through EnsureAdapter.
                If Me._tableAdapter12.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter12.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter12.EnsureAdapter())
                End If
            End If
            If (Me._tableAdapter13 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter13, Me._tableAdapter13.GetConnection())
                Me._tableAdapter13.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter13.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter13.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter13.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter13.GetAdapter())
                End If
            End If
            If (Me._tableAdapter14 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter14, Me._tableAdapter14.GetConnection())
                Me._tableAdapter14.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter14.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter14.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter14.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter14.GetAdapter())
                End If
            End If
            If (Me._tableAdapter15 IsNot Nothing) Then
                ' Slot 15's saved connection comes from Connection().
                revertConnections.Add(Me._tableAdapter15, Me._tableAdapter15.Connection())
                ' Slots 15, 24, 27, 51, 53, 56, 57 and 58 take the connection and transaction
                ' through Connection(value) and Transaction(value). The Finally block uses the
                ' same form to restore them.
                Me._tableAdapter15.Connection(CType(workConnection, SqlConnection))
                Me._tableAdapter15.Transaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter15.Adapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter15.Adapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter15.Adapter())
                End If
            End If
            If (Me._tableAdapter16 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter16, Me._tableAdapter16.GetConnection())
                Me._tableAdapter16.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter16.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter16.GetInitializedAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter16.GetInitializedAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter16.GetInitializedAdapter())
                End If
            End If
            If (Me._tableAdapter17 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter17, Me._tableAdapter17.GetConnection())
                Me._tableAdapter17.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter17.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter17.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter17.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter17.GetAdapter())
                End If
            End If
            If (Me._tableAdapter18 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter18, Me._tableAdapter18.GetConnection())
                Me._tableAdapter18.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter18.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter18.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter18.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter18.GetAdapter())
                End If
            End If
            If (Me._tableAdapter19 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter19, Me._tableAdapter19.GetConnection())
                Me._tableAdapter19.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter19.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 19's flag goes through GetDataAdapter.
                If Me._tableAdapter19.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter19.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter19.GetDataAdapter())
                End If
            End If
            If (Me._tableAdapter20 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter20, Me._tableAdapter20.GetConnection())
                Me._tableAdapter20.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter20.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter20.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter20.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter20.GetAdapter())
                End If
            End If
            If (Me._tableAdapter21 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter21, Me._tableAdapter21.GetConnection())
                Me._tableAdapter21.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter21.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter21.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter21.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter21.GetAdapter())
                End If
            End If
            If (Me._tableAdapter22 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter22, Me._tableAdapter22.GetConnection())
                Me._tableAdapter22.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter22.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 22's flag goes through GetDataAdapter.
                If Me._tableAdapter22.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter22.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter22.GetDataAdapter())
                End If
            End If
            If (Me._tableAdapter23 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter23, Me._tableAdapter23.GetConnection())
                Me._tableAdapter23.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter23.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter23.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter23.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter23.GetAdapter())
                End If
            End If
            If (Me._tableAdapter24 IsNot Nothing) Then
                ' Slot 24's saved connection comes from Connection().
                revertConnections.Add(Me._tableAdapter24, Me._tableAdapter24.Connection())
                Me._tableAdapter24.Connection(CType(workConnection, SqlConnection))
                Me._tableAdapter24.Transaction(CType(workTransaction, SqlTransaction))
                ' Slot 24's flag goes through DataAdapter().
                If Me._tableAdapter24.DataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter24.DataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter24.DataAdapter())
                End If
            End If
            If (Me._tableAdapter25 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter25, Me._tableAdapter25.GetConnection())
                Me._tableAdapter25.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter25.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter25.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter25.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter25.GetAdapter())
                End If
            End If
            If (Me._tableAdapter26 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter26, Me._tableAdapter26.GetConnection())
                Me._tableAdapter26.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter26.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 26's flag goes through EnsureAdapter.
                If Me._tableAdapter26.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter26.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter26.EnsureAdapter())
                End If
            End If
            If (Me._tableAdapter27 IsNot Nothing) Then
                ' Slot 27's saved connection comes from Connection().
                revertConnections.Add(Me._tableAdapter27, Me._tableAdapter27.Connection())
                Me._tableAdapter27.Connection(CType(workConnection, SqlConnection))
                Me._tableAdapter27.Transaction(CType(workTransaction, SqlTransaction))
                ' Slot 27's flag goes through DataAdapter().
                If Me._tableAdapter27.DataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter27.DataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter27.DataAdapter())
                End If
            End If
            If (Me._tableAdapter28 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter28, Me._tableAdapter28.GetConnection())
                Me._tableAdapter28.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter28.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 28's flag goes through GetAdapter2.
                If Me._tableAdapter28.GetAdapter2().AcceptChangesDuringUpdate Then
                    Me._tableAdapter28.GetAdapter2().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter28.GetAdapter2())
                End If
            End If
            If (Me._tableAdapter29 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter29, Me._tableAdapter29.GetConnection())
                Me._tableAdapter29.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter29.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter29.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter29.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter29.GetAdapter())
                End If
            End If
            If (Me._tableAdapter30 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter30, Me._tableAdapter30.GetConnection())
                Me._tableAdapter30.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter30.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter30.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter30.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter30.GetAdapter())
                End If
            End If
            If (Me._tableAdapter31 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter31, Me._tableAdapter31.GetConnection())
                Me._tableAdapter31.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter31.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter31.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter31.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter31.GetAdapter())
                End If
            End If
            If (Me._tableAdapter32 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter32, Me._tableAdapter32.GetConnection())
                Me._tableAdapter32.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter32.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 32's flag goes through GetDataAdapter.
                If Me._tableAdapter32.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter32.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter32.GetDataAdapter())
                End If
            End If
            If (Me._tableAdapter33 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter33, Me._tableAdapter33.GetConnection())
                Me._tableAdapter33.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter33.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 33's flag goes through Adapter().
                If Me._tableAdapter33.Adapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter33.Adapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter33.Adapter())
                End If
            End If
            If (Me._tableAdapter34 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter34, Me._tableAdapter34.GetConnection())
                Me._tableAdapter34.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter34.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter34.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter34.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter34.GetAdapter())
                End If
            End If
            If (Me._tableAdapter35 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter35, Me._tableAdapter35.GetConnection())
                Me._tableAdapter35.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter35.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 35's flag goes through GetDataAdapter.
                If Me._tableAdapter35.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter35.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter35.GetDataAdapter())
                End If
            End If
            If (Me._tableAdapter36 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter36, Me._tableAdapter36.GetConnection())
                Me._tableAdapter36.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter36.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter36.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter36.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter36.GetAdapter())
                End If
            End If
            If (Me._tableAdapter37 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter37, Me._tableAdapter37.GetConnection())
                Me._tableAdapter37.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter37.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter37.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter37.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter37.GetAdapter())
                End If
            End If
            If (Me._tableAdapter38 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter38, Me._tableAdapter38.GetConnection())
                Me._tableAdapter38.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter38.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter38.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter38.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter38.GetAdapter())
                End If
            End If
            If (Me._tableAdapter39 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter39, Me._tableAdapter39.GetConnection())
                Me._tableAdapter39.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter39.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 39's flag goes through AdapterInstance.
                If Me._tableAdapter39.AdapterInstance().AcceptChangesDuringUpdate Then
                    Me._tableAdapter39.AdapterInstance().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter39.AdapterInstance())
                End If
            End If
            If (Me._tableAdapter40 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter40, Me._tableAdapter40.GetConnection())
                Me._tableAdapter40.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter40.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter40.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter40.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter40.GetAdapter())
                End If
            End If
            If (Me._tableAdapter41 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter41, Me._tableAdapter41.GetConnection())
                Me._tableAdapter41.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter41.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter41.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter41.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter41.GetAdapter())
                End If
            End If
            If (Me._tableAdapter42 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter42, Me._tableAdapter42.GetConnection())
                Me._tableAdapter42.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter42.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter42.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter42.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter42.GetAdapter())
                End If
            End If
            If (Me._tableAdapter43 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter43, Me._tableAdapter43.GetConnection())
                Me._tableAdapter43.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter43.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 43's flag goes through EnsureDataAdapter.
                If Me._tableAdapter43.EnsureDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter43.EnsureDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter43.EnsureDataAdapter())
                End If
            End If
            If (Me._tableAdapter44 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter44, Me._tableAdapter44.GetConnection())
                Me._tableAdapter44.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter44.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter44.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter44.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter44.GetAdapter())
                End If
            End If
            If (Me._tableAdapter45 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter45, Me._tableAdapter45.GetConnection())
                Me._tableAdapter45.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter45.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter45.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter45.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter45.GetAdapter())
                End If
            End If
            If (Me._tableAdapter46 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter46, Me._tableAdapter46.GetConnection())
                Me._tableAdapter46.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter46.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter46.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter46.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter46.GetAdapter())
                End If
            End If
            If (Me._tableAdapter47 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter47, Me._tableAdapter47.GetConnection())
                Me._tableAdapter47.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter47.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 47's flag goes through EnsureAdapter.
                If Me._tableAdapter47.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter47.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter47.EnsureAdapter())
                End If
            End If
            If (Me._tableAdapter48 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter48, Me._tableAdapter48.GetConnection())
                Me._tableAdapter48.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter48.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter48.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter48.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter48.GetAdapter())
                End If
            End If
            If (Me._tableAdapter49 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter49, Me._tableAdapter49.GetConnection())
                Me._tableAdapter49.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter49.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 49's flag goes through EnsureAdapter.
                If Me._tableAdapter49.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter49.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter49.EnsureAdapter())
                End If
            End If
            If (Me._tableAdapter50 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter50, Me._tableAdapter50.GetConnection())
                Me._tableAdapter50.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter50.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 50's flag goes through Adapter().
                If Me._tableAdapter50.Adapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter50.Adapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter50.Adapter())
                End If
            End If
            If (Me._tableAdapter51 IsNot Nothing) Then
                ' Slot 51's saved connection comes from Connection(), and it is bound with
                ' Connection(value) and Transaction(value).
                revertConnections.Add(Me._tableAdapter51, Me._tableAdapter51.Connection())
                Me._tableAdapter51.Connection(CType(workConnection, SqlConnection))
                Me._tableAdapter51.Transaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter51.Adapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter51.Adapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter51.Adapter())
                End If
            End If
            If (Me._tableAdapter52 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter52, Me._tableAdapter52.GetConnection())
                Me._tableAdapter52.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter52.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 52's flag goes through EnsureAdapter.
                If Me._tableAdapter52.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter52.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter52.EnsureAdapter())
                End If
            End If
            If (Me._tableAdapter53 IsNot Nothing) Then
                ' Slot 53's saved connection comes from Connection(), and it is bound with
                ' Connection(value) and Transaction(value).
                revertConnections.Add(Me._tableAdapter53, Me._tableAdapter53.Connection())
                Me._tableAdapter53.Connection(CType(workConnection, SqlConnection))
                Me._tableAdapter53.Transaction(CType(workTransaction, SqlTransaction))
                ' Slot 53's flag goes through GetDataAdapter.
                If Me._tableAdapter53.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter53.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter53.GetDataAdapter())
                End If
            End If
            If (Me._tableAdapter54 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter54, Me._tableAdapter54.GetConnection())
                Me._tableAdapter54.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter54.SetTransaction(CType(workTransaction, SqlTransaction))
                ' Slot 54's flag goes through ResolveAdapter.
                If Me._tableAdapter54.ResolveAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter54.ResolveAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter54.ResolveAdapter())
                End If
            End If
            If (Me._tableAdapter55 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter55, Me._tableAdapter55.GetConnection())
                Me._tableAdapter55.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter55.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter55.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter55.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter55.GetAdapter())
                End If
            End If
            If (Me._tableAdapter56 IsNot Nothing) Then
                ' Slot 56's saved connection comes from Connection().
                revertConnections.Add(Me._tableAdapter56, Me._tableAdapter56.Connection())
                Me._tableAdapter56.Connection(CType(workConnection, SqlConnection))
                Me._tableAdapter56.Transaction(CType(workTransaction, SqlTransaction))
                ' Slot 56's flag goes through EnsureAdapter.
                If Me._tableAdapter56.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter56.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter56.EnsureAdapter())
                End If
            End If
            If (Me._tableAdapter57 IsNot Nothing) Then
                ' Slot 57's saved connection comes from Connection().
                revertConnections.Add(Me._tableAdapter57, Me._tableAdapter57.Connection())
                Me._tableAdapter57.Connection(CType(workConnection, SqlConnection))
                Me._tableAdapter57.Transaction(CType(workTransaction, SqlTransaction))
                ' Slot 57's flag goes through DataAdapter().
                If Me._tableAdapter57.DataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter57.DataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter57.DataAdapter())
                End If
            End If
            If (Me._tableAdapter58 IsNot Nothing) Then
                ' Slot 58's saved connection comes from Connection().
                revertConnections.Add(Me._tableAdapter58, Me._tableAdapter58.Connection())
                Me._tableAdapter58.Connection(CType(workConnection, SqlConnection))
                Me._tableAdapter58.Transaction(CType(workTransaction, SqlTransaction))
                ' Slot 58's flag goes through GetAdapter.
                If Me._tableAdapter58.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter58.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter58.GetAdapter())
                End If
            End If
            If (Me._tableAdapter59 IsNot Nothing) Then
                revertConnections.Add(Me._tableAdapter59, Me._tableAdapter59.GetConnection())
                Me._tableAdapter59.SetConnection(CType(workConnection, SqlConnection))
                Me._tableAdapter59.SetTransaction(CType(workTransaction, SqlTransaction))
                If Me._tableAdapter59.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter59.GetAdapter().AcceptChangesDuringUpdate = False
                    ' After this, every configured slot shares workConnection and workTransaction,
                    ' and revertConnections has one entry per configured slot.
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter59.GetAdapter())
                End If
            End If
            ' Only UpdateInsertDelete puts updates first; any other UpdateOrder value runs inserts
            ' first. In both cases the update pass receives allAddedRows, so rows just inserted
            ' are not sent again as updates.
            If (Me.GetUpdateOrder() = UpdateOrder.UpdateInsertDelete) Then
                ' With UpdateInsertDelete, the update pass runs while allAddedRows is still empty,
                ' so GetRealUpdatedRows filters nothing. Example: slot 52 with 2 Modified rows and
                ' slot 21 with 1 Added row sends slot 52's two updates first, then slot 21's
                ' insert.
                result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                ' The insert pass fills allAddedRows only now. Nothing reads it again until the
                ' AcceptChanges loop after Commit, or the reset in the Catch block.
                result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
            Else
                ' Inserts first: by the time the update pass below runs, allAddedRows holds every
                ' row inserted in this call.
                result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                ' Here GetRealUpdatedRows gets the filled list and drops any row object that also
                ' appears among the inserts.
                result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
            End If
            ' Deletes always run last, after both updates and inserts, whatever GetUpdateOrder
            ' returns. UpdateOrder only swaps the first two passes. A row that a pending insert or
            ' update still points at is therefore not removed before that statement has run.
            result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
            ' Commit comes before any AcceptChanges call. If Commit throws, every row still has
            ' its pending state and the Catch block sees the dataset as it was before the write.
            workTransaction.Commit
            ' Added rows become Unchanged only now, after the commit. A second call to Update will
            ' not insert them again.
            If (0 < allAddedRows.Count) Then
                Dim i As Integer
                ' The list is copied to an array before the loop. Each row from the insert pass
                ' gets exactly one AcceptChanges call, even when rows from several tables are
                ' mixed in the list.
                Dim rows() As DataRow = New DataRow((allAddedRows.Count - 1)) {}
                ' CopyTo needs an array at least Count long. New DataRow(Count - 1) gives exactly
                ' Count slots, because VB array bounds are inclusive.
                allAddedRows.CopyTo(rows)
                For i = 0 To (rows.Length - 1)
                    Dim row As DataRow = rows(i)
                    ' Each Added row becomes Unchanged, and its current values become its original
                    ' values.
                    row.AcceptChanges
                Next
            End If
            ' Modified rows become Unchanged. Rows in the Deleted state are removed from their
            ' tables by AcceptChanges, so after this loop they no longer appear in the dataset.
            If (0 < allChangedRows.Count) Then
                Dim i As Integer
                ' Modified and Deleted rows from all tables share this list. One AcceptChanges
                ' call per row settles both kinds.
                Dim rows() As DataRow = New DataRow((allChangedRows.Count - 1)) {}
                ' This array is sized the same way as the one for added rows.
                allChangedRows.CopyTo(rows)
                For i = 0 To (rows.Length - 1)
                    Dim row As DataRow = rows(i)
                    ' For a Modified row the current values become the original ones. For a
                    ' Deleted row, AcceptChanges detaches it from its table.
                    row.AcceptChanges
                Next
            End If
        Catch ex As Exception
            ' Rollback undoes every statement sent on workTransaction during this call. Slots
            ' whose adapter was Nothing sent nothing, so their tables are not affected.
            workTransaction.Rollback
            ' With PreserveDataSetOnError on, the dataset is emptied and refilled from the copy
            ' taken before the write. Every table then shows the row states it had at the start,
            ' including all pending changes. The refilled rows are new DataRow objects, so
            ' references to rows held from before the call no longer point into the tables.
            If Me.GetPreserveDataSetOnError() Then
                ' Clear removes every row from every table but keeps the tables, so the Merge
                ' below refills the same table objects.
                dataSet.Clear
                ' Merge brings back each row with the row state it had in the backup: Modified
                ' rows return Modified, Deleted rows return Deleted, and Added rows return Added.
                dataSet.Merge(backupDataSet)
            ElseIf (0 < allAddedRows.Count) Then
                Dim i As Integer
                ' Rows from slots whose insert already returned are reset here. The database no
                ' longer holds them after the rollback, so they must be inserted again.
                Dim rows() As DataRow = New DataRow((allAddedRows.Count - 1)) {}
                ' The reset covers only rows that reached allAddedRows, that is, rows from slots
                ' whose insert call returned before the failure.
                allAddedRows.CopyTo(rows)
                For i = 0 To (rows.Length - 1)
                    Dim row As DataRow = rows(i)
                    ' SetAdded is only allowed on an Unchanged row, so AcceptChanges has to come
                    ' first. The pair leaves each row Added with its current values, so a later
                    ' call inserts it again.
                    row.AcceptChanges
                    ' Example: a row inserted into Table52 before a later slot failed is Added
                    ' again here, so the next Update inserts it again.
                    row.SetAdded
                Next
            End If
            ' The caught exception object is thrown again after the dataset is restored or reset.
            ' The Finally block runs before it reaches the caller.
            Throw ex
        Finally
            ' Only a connection this call opened is closed. A connection the caller had open stays
            ' open after Update returns.
            If workConnOpened Then
                ' Closing here comes before the adapters get their own connections back. An
                ' adapter whose saved connection is the work connection therefore gets it back in
                ' the Closed state it had before the call.
                workConnection.Close
            End If
            ' The Finally block runs on success and on failure. Each adapter gets back the
            ' connection it had before the call and loses the transaction, so later calls on that
            ' adapter do not run inside a finished transaction. The key is the adapter object that
            ' the setup block stored in revertConnections.
            If (Me._tableAdapter01 IsNot Nothing) Then
                ' CType to SqlConnection accepts Nothing, so a slot whose saved connection was
                ' Nothing gets Nothing back.
                Me._tableAdapter01.SetConnection(CType(revertConnections(Me._tableAdapter01), SqlConnection))
                Me._tableAdapter01.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter02 IsNot Nothing) Then
                Me._tableAdapter02.SetConnection(CType(revertConnections(Me._tableAdapter02), SqlConnection))
                Me._tableAdapter02.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter03 IsNot Nothing) Then
                Me._tableAdapter03.SetConnection(CType(revertConnections(Me._tableAdapter03), SqlConnection))
                Me._tableAdapter03.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter04 IsNot Nothing) Then
                Me._tableAdapter04.SetConnection(CType(revertConnections(Me._tableAdapter04), SqlConnection))
                Me._tableAdapter04.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter05 IsNot Nothing) Then
                ' Restores slot 05's saved connection, which may be Nothing if it had none before
                ' the call.
                Me._tableAdapter05.SetConnection(CType(revertConnections(Me._tableAdapter05), SqlConnection))
                Me._tableAdapter05.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter06 IsNot Nothing) Then
                Me._tableAdapter06.SetConnection(CType(revertConnections(Me._tableAdapter06), SqlConnection))
                Me._tableAdapter06.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter07 IsNot Nothing) Then
                Me._tableAdapter07.SetConnection(CType(revertConnections(Me._tableAdapter07), SqlConnection))
                Me._tableAdapter07.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter08 IsNot Nothing) Then
                Me._tableAdapter08.SetConnection(CType(revertConnections(Me._tableAdapter08), SqlConnection))
                Me._tableAdapter08.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter09 IsNot Nothing) Then
                Me._tableAdapter09.SetConnection(CType(revertConnections(Me._tableAdapter09), SqlConnection))
                Me._tableAdapter09.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter10 IsNot Nothing) Then
                Me._tableAdapter10.SetConnection(CType(revertConnections(Me._tableAdapter10), SqlConnection))
                Me._tableAdapter10.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter11 IsNot Nothing) Then
                Me._tableAdapter11.SetConnection(CType(revertConnections(Me._tableAdapter11), SqlConnection))
                Me._tableAdapter11.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter12 IsNot Nothing) Then
                Me._tableAdapter12.SetConnection(CType(revertConnections(Me._tableAdapter12), SqlConnection))
                Me._tableAdapter12.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter13 IsNot Nothing) Then
                Me._tableAdapter13.SetConnection(CType(revertConnections(Me._tableAdapter13), SqlConnection))
                Me._tableAdapter13.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter14 IsNot Nothing) Then
                Me._tableAdapter14.SetConnection(CType(revertConnections(Me._tableAdapter14), SqlConnection))
                Me._tableAdapter14.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter15 IsNot Nothing) Then
                ' Slot 15 is restored through the same Connection(value) and Transaction(value)
                ' form it was bound with.
                Me._tableAdapter15.Connection(CType(revertConnections(Me._tableAdapter15), SqlConnection))
                ' The transaction is cleared through Transaction(Nothing), the form slot 15 was
                ' bound with.
                Me._tableAdapter15.Transaction(Nothing)
            End If
            If (Me._tableAdapter16 IsNot Nothing) Then
                Me._tableAdapter16.SetConnection(CType(revertConnections(Me._tableAdapter16), SqlConnection))
                Me._tableAdapter16.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter17 IsNot Nothing) Then
                Me._tableAdapter17.SetConnection(CType(revertConnections(Me._tableAdapter17), SqlConnection))
                Me._tableAdapter17.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter18 IsNot Nothing) Then
                Me._tableAdapter18.SetConnection(CType(revertConnections(Me._tableAdapter18), SqlConnection))
                Me._tableAdapter18.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter19 IsNot Nothing) Then
                Me._tableAdapter19.SetConnection(CType(revertConnections(Me._tableAdapter19), SqlConnection))
                Me._tableAdapter19.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter20 IsNot Nothing) Then
                Me._tableAdapter20.SetConnection(CType(revertConnections(Me._tableAdapter20), SqlConnection))
                Me._tableAdapter20.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter21 IsNot Nothing) Then
                Me._tableAdapter21.SetConnection(CType(revertConnections(Me._tableAdapter21), SqlConnection))
                Me._tableAdapter21.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter22 IsNot Nothing) Then
                Me._tableAdapter22.SetConnection(CType(revertConnections(Me._tableAdapter22), SqlConnection))
                Me._tableAdapter22.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter23 IsNot Nothing) Then
                Me._tableAdapter23.SetConnection(CType(revertConnections(Me._tableAdapter23), SqlConnection))
                Me._tableAdapter23.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter24 IsNot Nothing) Then
                ' Slot 24 is restored through Connection(value), matching how it was bound.
                Me._tableAdapter24.Connection(CType(revertConnections(Me._tableAdapter24), SqlConnection))
                Me._tableAdapter24.Transaction(Nothing)
            End If
            If (Me._tableAdapter25 IsNot Nothing) Then
                Me._tableAdapter25.SetConnection(CType(revertConnections(Me._tableAdapter25), SqlConnection))
                Me._tableAdapter25.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter26 IsNot Nothing) Then
                Me._tableAdapter26.SetConnection(CType(revertConnections(Me._tableAdapter26), SqlConnection))
                Me._tableAdapter26.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter27 IsNot Nothing) Then
                ' Slot 27 is restored through Connection(value).
                Me._tableAdapter27.Connection(CType(revertConnections(Me._tableAdapter27), SqlConnection))
                Me._tableAdapter27.Transaction(Nothing)
            End If
            If (Me._tableAdapter28 IsNot Nothing) Then
                Me._tableAdapter28.SetConnection(CType(revertConnections(Me._tableAdapter28), SqlConnection))
                Me._tableAdapter28.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter29 IsNot Nothing) Then
                Me._tableAdapter29.SetConnection(CType(revertConnections(Me._tableAdapter29), SqlConnection))
                Me._tableAdapter29.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter30 IsNot Nothing) Then
                Me._tableAdapter30.SetConnection(CType(revertConnections(Me._tableAdapter30), SqlConnection))
                Me._tableAdapter30.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter31 IsNot Nothing) Then
                Me._tableAdapter31.SetConnection(CType(revertConnections(Me._tableAdapter31), SqlConnection))
                Me._tableAdapter31.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter32 IsNot Nothing) Then
                Me._tableAdapter32.SetConnection(CType(revertConnections(Me._tableAdapter32), SqlConnection))
                Me._tableAdapter32.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter33 IsNot Nothing) Then
                Me._tableAdapter33.SetConnection(CType(revertConnections(Me._tableAdapter33), SqlConnection))
                Me._tableAdapter33.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter34 IsNot Nothing) Then
                Me._tableAdapter34.SetConnection(CType(revertConnections(Me._tableAdapter34), SqlConnection))
                Me._tableAdapter34.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter35 IsNot Nothing) Then
                Me._tableAdapter35.SetConnection(CType(revertConnections(Me._tableAdapter35), SqlConnection))
                Me._tableAdapter35.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter36 IsNot Nothing) Then
                Me._tableAdapter36.SetConnection(CType(revertConnections(Me._tableAdapter36), SqlConnection))
                Me._tableAdapter36.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter37 IsNot Nothing) Then
                Me._tableAdapter37.SetConnection(CType(revertConnections(Me._tableAdapter37), SqlConnection))
                Me._tableAdapter37.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter38 IsNot Nothing) Then
                Me._tableAdapter38.SetConnection(CType(revertConnections(Me._tableAdapter38), SqlConnection))
                Me._tableAdapter38.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter39 IsNot Nothing) Then
                Me._tableAdapter39.SetConnection(CType(revertConnections(Me._tableAdapter39), SqlConnection))
                Me._tableAdapter39.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter40 IsNot Nothing) Then
                Me._tableAdapter40.SetConnection(CType(revertConnections(Me._tableAdapter40), SqlConnection))
                Me._tableAdapter40.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter41 IsNot Nothing) Then
                Me._tableAdapter41.SetConnection(CType(revertConnections(Me._tableAdapter41), SqlConnection))
                Me._tableAdapter41.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter42 IsNot Nothing) Then
                Me._tableAdapter42.SetConnection(CType(revertConnections(Me._tableAdapter42), SqlConnection))
                Me._tableAdapter42.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter43 IsNot Nothing) Then
                Me._tableAdapter43.SetConnection(CType(revertConnections(Me._tableAdapter43), SqlConnection))
                Me._tableAdapter43.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter44 IsNot Nothing) Then
                Me._tableAdapter44.SetConnection(CType(revertConnections(Me._tableAdapter44), SqlConnection))
                Me._tableAdapter44.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter45 IsNot Nothing) Then
                Me._tableAdapter45.SetConnection(CType(revertConnections(Me._tableAdapter45), SqlConnection))
                Me._tableAdapter45.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter46 IsNot Nothing) Then
                Me._tableAdapter46.SetConnection(CType(revertConnections(Me._tableAdapter46), SqlConnection))
                Me._tableAdapter46.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter47 IsNot Nothing) Then
                Me._tableAdapter47.SetConnection(CType(revertConnections(Me._tableAdapter47), SqlConnection))
                Me._tableAdapter47.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter48 IsNot Nothing) Then
                Me._tableAdapter48.SetConnection(CType(revertConnections(Me._tableAdapter48), SqlConnection))
                Me._tableAdapter48.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter49 IsNot Nothing) Then
                Me._tableAdapter49.SetConnection(CType(revertConnections(Me._tableAdapter49), SqlConnection))
                Me._tableAdapter49.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter50 IsNot Nothing) Then
                Me._tableAdapter50.SetConnection(CType(revertConnections(Me._tableAdapter50), SqlConnection))
                Me._tableAdapter50.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter51 IsNot Nothing) Then
                ' Slot 51 is restored through Connection(value).
                Me._tableAdapter51.Connection(CType(revertConnections(Me._tableAdapter51), SqlConnection))
                Me._tableAdapter51.Transaction(Nothing)
            End If
            If (Me._tableAdapter52 IsNot Nothing) Then
                Me._tableAdapter52.SetConnection(CType(revertConnections(Me._tableAdapter52), SqlConnection))
                Me._tableAdapter52.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter53 IsNot Nothing) Then
                ' Slot 53 is restored through Connection(value).
                Me._tableAdapter53.Connection(CType(revertConnections(Me._tableAdapter53), SqlConnection))
                Me._tableAdapter53.Transaction(Nothing)
            End If
            If (Me._tableAdapter54 IsNot Nothing) Then
                Me._tableAdapter54.SetConnection(CType(revertConnections(Me._tableAdapter54), SqlConnection))
                Me._tableAdapter54.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter55 IsNot Nothing) Then
                Me._tableAdapter55.SetConnection(CType(revertConnections(Me._tableAdapter55), SqlConnection))
                Me._tableAdapter55.SetTransaction(Nothing)
            End If
            If (Me._tableAdapter56 IsNot Nothing) Then
                ' Slot 56 is restored through Connection(value).
                Me._tableAdapter56.Connection(CType(revertConnections(Me._tableAdapter56), SqlConnection))
                Me._tableAdapter56.Transaction(Nothing)
            End If
            If (Me._tableAdapter57 IsNot Nothing) Then
                ' Slot 57 is restored through Connection(value).
                Me._tableAdapter57.Connection(CType(revertConnections(Me._tableAdapter57), SqlConnection))
                Me._tableAdapter57.Transaction(Nothing)
            End If
            If (Me._tableAdapter58 IsNot Nothing) Then
                ' Slot 58 is restored through Connection(value).
                Me._tableAdapter58.Connection(CType(revertConnections(Me._tableAdapter58), SqlConnection))
                Me._tableAdapter58.Transaction(Nothing)
            End If
            If (Me._tableAdapter59 IsNot Nothing) Then
                ' Slot 59 is the last slot restored; after it every configured adapter is back on
                ' its own connection.
                Me._tableAdapter59.SetConnection(CType(revertConnections(Me._tableAdapter59), SqlConnection))
                Me._tableAdapter59.SetTransaction(Nothing)
            End If
            ' Turns AcceptChangesDuringUpdate back on only for adapters whose flag this call
            ' turned off. An adapter that started with it off keeps it off.
            If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                ' The list is copied into an exactly sized array before the loop, as in the
                ' AcceptChanges loops.
                Dim adapters() As DataAdapter = New DataAdapter((adaptersWithAcceptChangesDuringUpdate.Count - 1)) {}
                adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                For i As Integer = 0 To (adapters.Length - 1)
                    Dim adapter As DataAdapter = adapters(i)
                    ' Setting True here restores the value these adapters had when Update started.
                    adapter.AcceptChangesDuringUpdate = True
                Next
            End If
        End Try
        ' Reached only after Commit and the AcceptChanges loops. A failure leaves through the
        ' Throw in the Catch block and never returns a count.
        Return result
    End Function

    ''' <summary>
    ''' Sorts rows in place so that related rows follow the direction given by childFirst. Pairs the
    ''' comparer does not link compare as equal. Array.Sort is not stable, so the relative order of
    ''' such pairs may change.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Protected Sub SortRowsByRelation(ByVal rows() As DataRow, ByVal relation As DataRelation, ByVal childFirst As Boolean)
        ' A new comparer is built on every call. With a relation that links none of the rows,
        ' every pair of distinct non-Nothing rows compares as 0.
        Array.Sort(Of DataRow)(rows, New RelationRowComparer(relation, childFirst))
    End Sub

    ''' <summary>
    ''' Returns True when inputConnection may share the work connection. Once SetConnectionOverride
    ''' has been given a connection, every adapter passes, because the override replaces all their
    ''' connections anyway. A Nothing on either side also passes, because a Nothing connection is
    ''' simply replaced by the work connection during Update.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Protected Function ConnectionMatches(ByVal inputConnection As IDbConnection) As Boolean
        ' Any override short-circuits the comparison, so adapters with different connection
        ' strings all pass while an override is set.
        If (Me._connection IsNot Nothing) Then
            Return True
        End If
        ' GetActiveConnection is called again on each check, so every adapter is compared with the
        ' first configured connection found in slot order.
        If ((Me.GetActiveConnection() Is Nothing) OrElse (inputConnection Is Nothing)) Then
            ' Example: slot 01 with no connection and slot 02 on A gives an active connection of
            ' A. Slot 01's Nothing then passes here.
            Return True
        End If
        ' The match is on the connection string text, compared ordinally: case, spacing and
        ' keyword order all count. Example: "Data Source=A;Initial Catalog=Shop" and "data
        ' source=A;Initial Catalog=Shop" do not match, even though both name the same database.
        If String.Equals(Me.GetActiveConnection().ConnectionString, inputConnection.ConnectionString, StringComparison.Ordinal) Then
            ' Example: an active connection of A and an input connection that is the same object
            ' also match, since the strings are equal.
            Return True
        End If
        ' Reached only when both connections exist, no override is set, and the strings differ in
        ' any character. Update turns this False into ArgumentException.
        Return False
    End Function

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Private NotInheritable Class RelationRowComparer
        Implements IComparer(Of DataRow)

        ''' <summary>
        ''' The relation passed to SortRowsByRelation; kept unchanged for the life of the comparer.
        ''' </summary>
        Private _relation As DataRelation

        ''' <summary>
        ''' Holds only -1 or 1, as set in the constructor.
        ''' </summary>
        Private _childFirstFactor As Integer

        ''' <summary>
        ''' The comparer keeps no state besides the relation and the factor, so one instance gives
        ''' the same answer for the same pair every time it is asked.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Friend Sub New(ByVal relation As DataRelation, ByVal childFirst As Boolean)
            ' The relation is stored as given. Compare relies on IsChildAndParent to decide
            ' whether two rows are linked through it.
            MyBase.New
            ' A Nothing relation is stored as given; nothing here rejects it.
            Me._relation = relation
            ' With childFirst True the factor is -1, so a row that IsChildAndParent puts first in
            ' the pair sorts ahead of the other. With False the factor is 1 and that row sorts
            ' after it.
            If childFirst Then
                ' -1 makes a True IsChildAndParent(row1, row2) place row1 first.
                Me._childFirstFactor = -1
            Else
                ' 1 makes the same test place row1 after row2.
                Me._childFirstFactor = 1
            End If
        End Sub

        ''' <summary>
        ''' Returns 0 for the same row object and for rows not linked by IsChildAndParent in either
        ''' direction. Returns -1 when row1 is Nothing and 1 when row2 is Nothing, so Nothing
        ''' entries sort to the front.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Function Compare(ByVal row1 As DataRow, ByVal row2 As DataRow) As Integer Implements IComparer(Of DataRow).Compare
            ' ReferenceEquals is tested first, so two Nothing entries return 0 here and never
            ' reach the tests below.
            If Object.ReferenceEquals(row1, row2) Then
                Return 0
            End If
            ' A Nothing row1 with a non-Nothing row2 gives -1, so Nothing sorts ahead.
            If (row1 Is Nothing) Then
                Return -1
            End If
            ' The mirror case gives 1, keeping Compare(a, b) and Compare(b, a) opposite in sign.
            If (row2 Is Nothing) Then
                Return 1
            End If
            ' Example: with childFirst True and IsChildAndParent(row1, row2) True, the result is
            ' -1 and row1 sorts before row2. With childFirst False the same pair gives 1.
            If Me.IsChildAndParent(row1, row2) Then
                ' The factor is either -1 or 1, so the result stays within the sign range
                ' IComparer expects.
                Return Me._childFirstFactor
            End If
            ' The reversed pair gets the opposite sign, so swapping row1 and row2 always flips the
            ' result.
            If Me.IsChildAndParent(row2, row1) Then
                ' Example with childFirst False: IsChildAndParent(row1, row2) False and
                ' IsChildAndParent(row2, row1) True give -1, so row1 sorts before row2.
                Return (-1 * Me._childFirstFactor)
            End If
            Return 0
        End Function
    End Class
End Class
