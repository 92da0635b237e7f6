' Gives typed, per-column access to rows of five tables in this DataSet: cloned orders, payments,
' deleted items, order-to-payment links and object configuration. Each row class holds its own
' typed table and reads or writes a cell by passing that table's column object to the DataRow
' indexer, converting the stored Object to the property's type on the way out. Nullable columns
' pair an Is…Null test with a Set…Null writer, and callers are meant to test first, because a
' getter throws on DBNull instead of returning a default. Writes go straight into the row,
' changing its RowState and raising the table's column-change events.
Option Strict Off
Option Explicit On

Partial Public Class dsAdapters14
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNorleviaClonedOrdersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table this row belongs to. Every accessor below indexes the row by one of this
        ''' table's column objects, so the field must be set before any property or Is…Null helper
        ''' is used, or each of them fails with a NullReferenceException.
        ''' </summary>
        Private tabletblNorleviaClonedOrders As tblNorleviaClonedOrdersDataTable
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these one-line accessors by default, so
        ''' stepping into a property read lands in the caller's next line rather than here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_ParentOrderID() As Integer
            Get
                ' The cast from the Object cell fails with InvalidCastException when the cell
                ' holds DBNull. The Catch turns that into a StrongTypingException that names the
                ' column and table and keeps the original as its inner exception. Call
                ' IsCO_ParentOrderIDNull first to avoid the throw.
                Try 
                    Return CType(Me(Me.tabletblNorleviaClonedOrders.CO_ParentOrderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_ParentOrderID' in table 'tblNorleviaClonedOrders' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events, and on an attached Unchanged row it moves RowState to
                ' Modified, so the change is picked up by the next AcceptChanges or adapter
                ' update.
                Me(Me.tabletblNorleviaClonedOrders.CO_ParentOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_CloneDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNorleviaClonedOrders.CO_CloneDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_CloneDate' in table 'tblNorleviaClonedOrders' is DBNull.", e)
                End Try
            End Get
            Set
                ' The row indexer checks the value against the column's DataType, so only a Date
                ' can be stored here through this property.
                Me(Me.tabletblNorleviaClonedOrders.CO_CloneDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_LoginID() As Short
            Get
                Try 
                    ' The property is Short, so only -32768 through 32767 can be passed in or read
                    ' out. A DBNull cell is reported as StrongTypingException, like the other
                    ' nullable columns.
                    Return CType(Me(Me.tabletblNorleviaClonedOrders.CO_LoginIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_LoginID' in table 'tblNorleviaClonedOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaClonedOrders.CO_LoginIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCO_ParentOrderIDNull() As Boolean
            ' DataRow.IsNull is True when the cell holds DBNull. This is the guard to call before
            ' reading CO_ParentOrderID, whose getter would otherwise throw.
            Return Me.IsNull(Me.tabletblNorleviaClonedOrders.CO_ParentOrderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCO_ParentOrderIDNull()
            ' Stores Convert.DBNull, the same object as DBNull.Value, which is how a DataRow marks
            ' a missing cell. Afterwards IsCO_ParentOrderIDNull returns True, and the getter
            ' throws until a value is assigned again.
            Me(Me.tabletblNorleviaClonedOrders.CO_ParentOrderIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCO_CloneDateNull() As Boolean
            ' Guard for CO_CloneDate. An empty date cell shows up here as True, never as a
            ' sentinel date.
            Return Me.IsNull(Me.tabletblNorleviaClonedOrders.CO_CloneDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCO_CloneDateNull()
            ' Clears the clone date. Reading CO_CloneDate after this throws StrongTypingException
            ' until a Date is stored again.
            Me(Me.tabletblNorleviaClonedOrders.CO_CloneDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCO_LoginIDNull() As Boolean
            ' Guard for CO_LoginID. A stored 0 is a real value and gives False here; only DBNull
            ' gives True.
            Return Me.IsNull(Me.tabletblNorleviaClonedOrders.CO_LoginIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCO_LoginIDNull()
            ' Empties the login cell, which is distinct from storing 0. IsCO_LoginIDNull tells the
            ' two apart.
            Me(Me.tabletblNorleviaClonedOrders.CO_LoginIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaPaymentsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed payments table, assigned once in the constructor below and used by every payment
        ''' accessor to find its column.
        ''' </summary>
        Private tabletblNorleviaPayments As tblNorleviaPaymentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' A DataRowBuilder can only come from a DataTable that is building a row. Rows of this
            ' class are therefore obtained through the table, for example by NewRow or by loading
            ' data, and are never constructed directly by callers.
            MyBase.New(rb)
            ' This must follow MyBase.New, because the base constructor is what attaches the row
            ' to its table. The cast throws if the row belongs to any table other than
            ' tblNorleviaPaymentsDataTable. Keeping the typed table here lets every accessor reach
            ' its column objects without casting again.
            Me.tabletblNorleviaPayments = CType(Me.Table,tblNorleviaPaymentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_ID() As Integer
            Get
                ' No Try here, and no IsPayment_IDNull helper exists. A DBNull in this cell would
                ' surface as a bare InvalidCastException, not StrongTypingException. Like every
                ' getter in this file, it reads the Current version, so on a row whose RowState is
                ' Deleted it throws DeletedRowInaccessibleException instead.
                Return CType(Me(Me.tabletblNorleviaPayments.Payment_IDColumn),Integer)
            End Get
            Set
                ' Writing the key goes through the same indexer. Any unique or primary-key
                ' constraint the table carries is checked on this write.
                Me(Me.tabletblNorleviaPayments.Payment_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_CustomerID() As Integer
            Get
                Try 
                    ' Same DBNull-to-StrongTypingException pattern as the other nullable columns.
                    ' A payment with no customer must be detected with IsPayment_CustomerIDNull,
                    ' not by reading this property.
                    Return CType(Me(Me.tabletblNorleviaPayments.Payment_CustomerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment_CustomerID' in table 'tblNorleviaPayments' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaPayments.Payment_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_Date() As Date
            Get
                Try 
                    ' Payment_Date throws on an empty cell rather than returning a default date,
                    ' so date-range filters over many rows need the IsPayment_DateNull check on
                    ' each row.
                    Return CType(Me(Me.tabletblNorleviaPayments.Payment_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment_Date' in table 'tblNorleviaPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaPayments.Payment_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_Amount() As Single
            Get
                Try 
                    ' Single keeps about 7 significant digits. For example, 1234567.89 is stored
                    ' as the nearest Single, 1234567.875, and no Single holds 0.1 exactly. Sums of
                    ' many amounts therefore carry that rounding.
                    Return CType(Me(Me.tabletblNorleviaPayments.Payment_AmountColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment_Amount' in table 'tblNorleviaPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaPayments.Payment_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_CurrencyID() As Byte
            Get
                Try 
                    ' Byte limits currency IDs to 0 through 255. A negative or larger number
                    ' cannot reach the setter, since it is rejected at the conversion to Byte.
                    Return CType(Me(Me.tabletblNorleviaPayments.Payment_CurrencyIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment_CurrencyID' in table 'tblNorleviaPayments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaPayments.Payment_CurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_ReferenceNo() As String
            Get
                Try 
                    ' Even for a String property the getter throws on DBNull instead of returning
                    ' Nothing or an empty string, because VB's conversion of DBNull to String
                    ' raises InvalidCastException. Test IsPayment_ReferenceNoNull first.
                    Return CType(Me(Me.tabletblNorleviaPayments.Payment_ReferenceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment_ReferenceNo' in table 'tblNorleviaPayments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Setting Nothing here is not the same as SetPayment_ReferenceNoNull. Use that
                ' method to mark the reference as missing.
                Me(Me.tabletblNorleviaPayments.Payment_ReferenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_Gateway() As String
            Get
                Try 
                    ' Same String-with-DBNull behaviour as Payment_ReferenceNo: an empty gateway
                    ' cell throws here and is detected only through IsPayment_GatewayNull.
                    Return CType(Me(Me.tabletblNorleviaPayments.Payment_GatewayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment_Gateway' in table 'tblNorleviaPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaPayments.Payment_GatewayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_CurrencyRate() As Single
            Get
                Try 
                    ' Single again. A rate such as 1.1 is stored as about 1.10000002, so
                    ' multiplying Payment_Amount by it carries that error into the product before
                    ' any rounding the caller applies.
                    Return CType(Me(Me.tabletblNorleviaPayments.Payment_CurrencyRateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment_CurrencyRate' in table 'tblNorleviaPayments' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaPayments.Payment_CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayment_CustomerIDNull() As Boolean
            ' Every payment column read inside a Try above has one Is…Null and Set…Null pair,
            ' seven pairs in all. Payment_ID has none.
            Return Me.IsNull(Me.tabletblNorleviaPayments.Payment_CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayment_CustomerIDNull()
            Me(Me.tabletblNorleviaPayments.Payment_CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayment_DateNull() As Boolean
            ' Guard for Payment_Date. It reads the Current version, so like the getter it cannot
            ' be used on a row already marked Deleted.
            Return Me.IsNull(Me.tabletblNorleviaPayments.Payment_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayment_DateNull()
            ' Clears the payment date. Reading Payment_Date afterwards throws until a Date is
            ' assigned again.
            Me(Me.tabletblNorleviaPayments.Payment_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayment_AmountNull() As Boolean
            ' Guard for Payment_Amount. A stored 0 gives False; only DBNull gives True.
            Return Me.IsNull(Me.tabletblNorleviaPayments.Payment_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayment_AmountNull()
            ' Clearing the amount differs from setting it to 0. Afterwards IsPayment_AmountNull is
            ' True and reading Payment_Amount throws instead of returning 0.
            Me(Me.tabletblNorleviaPayments.Payment_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayment_CurrencyIDNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaPayments.Payment_CurrencyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayment_CurrencyIDNull()
            ' Clears the currency ID, leaving the row with no currency rather than currency 0.
            Me(Me.tabletblNorleviaPayments.Payment_CurrencyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayment_ReferenceNoNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaPayments.Payment_ReferenceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayment_ReferenceNoNull()
            ' Marks the reference number as missing. This is the only way through this class to
            ' store DBNull in that column.
            Me(Me.tabletblNorleviaPayments.Payment_ReferenceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayment_GatewayNull() As Boolean
            Return Me.IsNull(Me.tabletblNorleviaPayments.Payment_GatewayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayment_GatewayNull()
            ' Empties the gateway cell. Payment_Gateway then throws on read, as described above.
            Me(Me.tabletblNorleviaPayments.Payment_GatewayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayment_CurrencyRateNull() As Boolean
            ' Guard for Payment_CurrencyRate, to be checked before any conversion that multiplies
            ' by the rate.
            Return Me.IsNull(Me.tabletblNorleviaPayments.Payment_CurrencyRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayment_CurrencyRateNull()
            ' Clears the rate. A stored rate of 0 and a missing rate are kept apart by
            ' IsPayment_CurrencyRateNull.
            Me(Me.tabletblNorleviaPayments.Payment_CurrencyRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaDeletedItemsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed deleted-items table that supplies the column objects for the accessors below.
        ''' </summary>
        Private tabletblNorleviaDeletedItems As tblNorleviaDeletedItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Must follow MyBase.New, which attaches the row to its table. The cast throws if that
            ' table is not the deleted-items table.
            Me.tabletblNorleviaDeletedItems = CType(Me.Table,tblNorleviaDeletedItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted_ID() As Long
            Get
                ' Long holds the full 64-bit range, -9223372036854775808 through
                ' 9223372036854775807. There is no Try or null helper, so a DBNull here raises
                ' InvalidCastException directly.
                Return CType(Me(Me.tabletblNorleviaDeletedItems.Deleted_IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblNorleviaDeletedItems.Deleted_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted_Type() As String
            Get
                ' A String without Try: a DBNull cell gives InvalidCastException straight from the
                ' conversion, not StrongTypingException, and no IsDeleted_TypeNull helper exists
                ' to check it beforehand.
                Return CType(Me(Me.tabletblNorleviaDeletedItems.Deleted_TypeColumn),String)
            End Get
            Set
                Me(Me.tabletblNorleviaDeletedItems.Deleted_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted_VersionProduct() As Integer
            Get
                Try 
                    ' A nullable integer, with the usual wrap into StrongTypingException. Pair
                    ' reads with IsDeleted_VersionProductNull.
                    Return CType(Me(Me.tabletblNorleviaDeletedItems.Deleted_VersionProductColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted_VersionProduct' in table 'tblNorleviaDeletedItems' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaDeletedItems.Deleted_VersionProductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted_DateTime() As Date
            Get
                Try 
                    ' Reads the deletion timestamp as a DateTime. An empty cell throws rather than
                    ' yielding a default date.
                    Return CType(Me(Me.tabletblNorleviaDeletedItems.Deleted_DateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted_DateTime' in table 'tblNorleviaDeletedItems' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaDeletedItems.Deleted_DateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleted_VersionProductNull() As Boolean
            ' Guard for Deleted_VersionProduct. A stored 0 gives False; only DBNull gives True.
            Return Me.IsNull(Me.tabletblNorleviaDeletedItems.Deleted_VersionProductColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleted_VersionProductNull()
            ' Stores DBNull, after which Deleted_VersionProduct throws on read until a value is
            ' set.
            Me(Me.tabletblNorleviaDeletedItems.Deleted_VersionProductColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleted_DateTimeNull() As Boolean
            ' Guard for Deleted_DateTime, needed before sorting or filtering rows by that time.
            Return Me.IsNull(Me.tabletblNorleviaDeletedItems.Deleted_DateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleted_DateTimeNull()
            ' Clears the deletion time. IsDeleted_DateTimeNull then returns True.
            Me(Me.tabletblNorleviaDeletedItems.Deleted_DateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNorleviaOrderPaymentLinkRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed link table whose column objects the three link accessors index by.
        ''' </summary>
        Private tabletblNorleviaOrderPaymentLink As tblNorleviaOrderPaymentLinkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Runs right after the base constructor has attached the row. The cast throws for a
            ' row of any other table.
            Me.tabletblNorleviaOrderPaymentLink = CType(Me.Table,tblNorleviaOrderPaymentLinkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_PaymentID() As Integer
            Get
                ' Neither link key is wrapped in a Try, and neither has a null helper. A DBNull in
                ' OP_PaymentID or OP_OrderID raises InvalidCastException directly.
                Return CType(Me(Me.tabletblNorleviaOrderPaymentLink.OP_PaymentIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaOrderPaymentLink.OP_PaymentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_OrderID() As Integer
            Get
                Return CType(Me(Me.tabletblNorleviaOrderPaymentLink.OP_OrderIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNorleviaOrderPaymentLink.OP_OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_OrderCanceled() As Boolean
            Get
                Try 
                    ' Three states are possible: True, False and DBNull. A null cell throws here
                    ' instead of reading as False, so check IsOP_OrderCanceledNull before treating
                    ' the link as not canceled.
                    Return CType(Me(Me.tabletblNorleviaOrderPaymentLink.OP_OrderCanceledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP_OrderCanceled' in table 'tblNorleviaOrderPaymentLink' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaOrderPaymentLink.OP_OrderCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOP_OrderCanceledNull() As Boolean
            ' True only for DBNull. A stored False is a real value and gives False here.
            Return Me.IsNull(Me.tabletblNorleviaOrderPaymentLink.OP_OrderCanceledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOP_OrderCanceledNull()
            ' Returns the canceled flag to the unknown state, which is distinct from storing
            ' False.
            Me(Me.tabletblNorleviaOrderPaymentLink.OP_OrderCanceledColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNorleviaObjectConfigRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed object-configuration table whose column objects this row's accessors use.
        ''' </summary>
        Private tabletblNorleviaObjectConfig As tblNorleviaObjectConfigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' As in the other row constructors, this cast follows MyBase.New and fails for a row
            ' of any other table.
            Me.tabletblNorleviaObjectConfig = CType(Me.Table,tblNorleviaObjectConfigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OC_ID() As Short
            Get
                ' Short limits the ID to -32768 through 32767. Having no Try, a DBNull here raises
                ' InvalidCastException directly.
                Return CType(Me(Me.tabletblNorleviaObjectConfig.OC_IDColumn),Short)
            End Get
            Set
                Me(Me.tabletblNorleviaObjectConfig.OC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OC_Name() As String
            Get
                ' The name is read without a Try. A DBNull cell therefore surfaces as
                ' InvalidCastException, not StrongTypingException.
                Return CType(Me(Me.tabletblNorleviaObjectConfig.OC_NameColumn),String)
            End Get
            Set
                Me(Me.tabletblNorleviaObjectConfig.OC_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OC_ObjectType() As String
            Get
                Try 
                    ' The object type is stored as text. A DBNull cell is wrapped into
                    ' StrongTypingException naming OC_ObjectType.
                    Return CType(Me(Me.tabletblNorleviaObjectConfig.OC_ObjectTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OC_ObjectType' in table 'tblNorleviaObjectConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaObjectConfig.OC_ObjectTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OC_DataType() As String
            Get
                Try 
                    ' The data type is likewise held as a String. The getter does no parsing; it
                    ' only converts the cell and wraps the DBNull failure.
                    Return CType(Me(Me.tabletblNorleviaObjectConfig.OC_DataTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OC_DataType' in table 'tblNorleviaObjectConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaObjectConfig.OC_DataTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OC_DefaultValue() As String
            Get
                Try 
                    ' The default value is held as a String whatever the configured data type. No
                    ' conversion to that type happens here, and an empty cell throws rather than
                    ' returning an empty string.
                    Return CType(Me(Me.tabletblNorleviaObjectConfig.OC_DefaultValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OC_DefaultValue' in table 'tblNorleviaObjectConfig' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaObjectConfig.OC_DefaultValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OC_Description() As String
            Get
                Try 
                    ' Same DBNull handling for the description. Unlike the other rows, this class
                    ' offers no Is…Null helper for its nullable text columns, so a caller cannot
                    ' test these cells through it.
                    Return CType(Me(Me.tabletblNorleviaObjectConfig.OC_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OC_Description' in table 'tblNorleviaObjectConfig' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNorleviaObjectConfig.OC_DescriptionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
