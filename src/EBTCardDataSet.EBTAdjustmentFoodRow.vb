' Gives typed, named access to rows of three tables in one DataSet: adjustment transactions, the
' food lines under an adjustment, and issuance records. Each accessor reads or writes the base
' DataRow indexer using a column object from the row's owning typed table, so callers work with
' Guid, Decimal, String or DateTimeOffset values instead of Object. Nullable columns come in
' groups: a getter that turns a failed cast into StrongTypingException, an IsXNull test and a
' SetXNull writer. Callers should check IsXNull before reading. Parent and child navigation goes
' through named DataRelations that link a transaction to its card and to its food lines.
Option Strict Off
Option Explicit On

Partial Public Class EBTCardDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EBTAdjustmentTransactionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Getter for a nullable text column. A DBNull value cannot be cast to String, so the cast
        ''' throws InvalidCastException. The catch rethrows it as StrongTypingException naming the
        ''' column and table, with the original kept as the inner exception. Call IsManAdjReasonNull
        ''' first to avoid the exception. DebuggerNonUserCode makes the debugger step over these
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManAdjReason() As String
            Get
                Try 
                    ' The column object comes from the typed table this row belongs to. The
                    ' indexer lookup is by DataColumn rather than by name, so renaming the
                    ' column's caption does not affect it.
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.ManAdjReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManAdjReason' in table 'EBTAdjustmentTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer goes through DataRow's normal edit path. Column
                ' change events and constraints apply, and an Unchanged row becomes Modified. Use
                ' SetManAdjReasonNull, not this setter, to store DBNull deliberately.
                Me(Me.tableEBTAdjustmentTransaction.ManAdjReasonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with no null companion methods here. The getter has no Try, so a DBNull
        ''' value surfaces as the raw cast exception instead of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UniqueNr() As Integer
            Get
                Return CType(Me(Me.tableEBTAdjustmentTransaction.UniqueNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.UniqueNrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column. It follows the same cast-and-rewrap pattern as ManAdjReason, and
        ''' IsInitiatingUserIDNull guards the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InitiatingUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.InitiatingUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitiatingUserID' in table 'EBTAdjustmentTransaction' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.InitiatingUserIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column read with the same StrongTypingException wrapping. Check
        ''' IsWorkstationIDNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WorkstationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.WorkstationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkstationID' in table 'EBTAdjustmentTransaction' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.WorkstationIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates to the card row this transaction belongs to, through the relation named
        ''' FK_EBTAdjustmentTransaction_EBTCard. The relation is found by name on each call, so that
        ''' name must match the one registered on the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTCardRow() As EBTCardRow
            Get
                ' GetParentRow returns Nothing when no card row has a key matching this row's
                ' foreign-key values, for example when EBTC_ID is DBNull. Callers must handle a
                ' Nothing result.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTAdjustmentTransaction_EBTCard")),EBTCardRow)
            End Get
            Set
                ' SetParentRow copies the given card row's key values into this row's foreign-key
                ' columns for the relation. That is how the link is made; no reference to the
                ' parent is stored.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTAdjustmentTransaction_EBTCard"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when the card foreign-key column holds DBNull. In that case EBTCardRow cannot find
        ''' a parent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEBTC_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.EBTC_IDColumn)
        End Function
        
        ''' <summary>
        ''' Clears the card link by storing DBNull. Any EBTCardRow lookup afterwards finds no
        ''' parent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEBTC_IDNull()
            ' Convert.DBNull is the same object as DBNull.Value, the marker DataRow uses for a
            ' missing value.
            Me(Me.tableEBTAdjustmentTransaction.EBTC_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the transaction type code. Use it before reading that column through its
        ''' typed accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTransTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.TransTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTransTypeCdNull()
            Me(Me.tableEBTAdjustmentTransaction.TransTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the transaction date. A date column holding DBNull cannot be cast to a
        ''' date type, so check this first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTransactionDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.TransactionDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTransactionDtNull()
            Me(Me.tableEBTAdjustmentTransaction.TransactionDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the column holding the card contents as XML text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReadCardContentsXMLNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.ReadCardContentsXMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReadCardContentsXMLNull()
            Me(Me.tableEBTAdjustmentTransaction.ReadCardContentsXMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the send timestamp. A DBNull here means the column has no value yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSendDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.SendDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSendDtNull()
            Me(Me.tableEBTAdjustmentTransaction.SendDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the send file name. It pairs with SetSendFileNmNull to clear the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSendFileNmNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.SendFileNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSendFileNmNull()
            Me(Me.tableEBTAdjustmentTransaction.SendFileNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the manual adjustment reason code. It is separate from the free-text
        ''' ManAdjReason column below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsManAdjReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.ManAdjReasonCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetManAdjReasonCdNull()
            Me(Me.tableEBTAdjustmentTransaction.ManAdjReasonCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the ManAdjReason getter. When this returns True, reading ManAdjReason throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsManAdjReasonNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.ManAdjReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetManAdjReasonNull()
            Me(Me.tableEBTAdjustmentTransaction.ManAdjReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for InitiatingUserID. When True, that getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInitiatingUserIDNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.InitiatingUserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInitiatingUserIDNull()
            Me(Me.tableEBTAdjustmentTransaction.InitiatingUserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for WorkstationID. When True, that getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWorkstationIDNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentTransaction.WorkstationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWorkstationIDNull()
            Me(Me.tableEBTAdjustmentTransaction.WorkstationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the food lines that reference this transaction through the
        ''' FK_EBTAdjustmentFood_EBTAdjustmentTransaction relation. For example, a transaction with
        ''' three linked food rows yields an array of length 3. A transaction with none yields an
        ''' empty array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTAdjustmentFoodRows() As EBTAdjustmentFoodRow()
            ' The relation collection's string indexer returns Nothing for an unknown name. This
            ' check keeps that case from reaching GetChildRows.
            If (Me.Table.ChildRelations("FK_EBTAdjustmentFood_EBTAdjustmentTransaction") Is Nothing) Then
                ' An upper bound of -1 creates a zero-length array. Callers can loop over the
                ' result or read its Length without a Nothing check.
                Return New EBTAdjustmentFoodRow(-1) {}
            Else
                ' The cast to the typed array works because the child rows in that relation are
                ' EBTAdjustmentFoodRow instances, built by the food table.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTAdjustmentFood_EBTAdjustmentTransaction")),EBTAdjustmentFoodRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EBTAdjustmentFoodRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning food table, cached in the constructor. Every accessor
        ''' reaches its DataColumn objects through this field.
        ''' </summary>
        Private tableEBTAdjustmentFood As EBTAdjustmentFoodDataTable
        
        ''' <summary>
        ''' Friend constructor; rows are created through the table's row-building path, which
        ''' supplies the DataRowBuilder. Outside code adds rows through the table, not with New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table. Me.Table is therefore set before
            ' the next line reads it.
            MyBase.New(rb)
            ' The cast succeeds only when the row belongs to an EBTAdjustmentFoodDataTable. Any
            ' other table raises InvalidCastException during construction.
            Me.tableEBTAdjustmentFood = CType(Me.Table,EBTAdjustmentFoodDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column of the food row. It has no IsIDNull companion, and a Nothing result from the
        ''' indexer is returned as a default Guid instead of being cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim returnValue As Object = Me(Me.tableEBTAdjustmentFood.IDColumn)
                ' Only a Nothing reference takes this branch. Any other value, including DBNull,
                ' goes to the cast in the Else branch.
                If (returnValue Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(returnValue,System.Guid)
                End If
            End Get
            Set
                ' A Guid is boxed into the column. Changing a key value on a row that has children
                ' may be checked by constraints on the DataSet's relations.
                Me(Me.tableEBTAdjustmentFood.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid column that may hold DBNull. Check IsEBTA_IDNull before reading; otherwise the cast
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTA_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentFood.EBTA_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and table. The inner InvalidCastException keeps
                    ' the original stack for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTA_ID' in table 'EBTAdjustmentFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentFood.EBTA_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Guid column using the same guard pattern. IsPCon_IDNull and SetPCon_IDNull
        ''' below test and clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCon_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentFood.PCon_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCon_ID' in table 'EBTAdjustmentFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentFood.PCon_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid column with no null companions. A Nothing result gives a default Guid, and other
        ''' values are cast directly with no StrongTypingException wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim returnValue As Object = Me(Me.tableEBTAdjustmentFood.InsertStfpIDColumn)
                If (returnValue Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(returnValue,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTAdjustmentFood.InsertStfpIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column with no null companions and no Try. A DBNull value here raises the cast
        ''' exception directly to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                ' Date is VB's name for System.DateTime. Compare it with the DateTimeOffset
                ' columns below, which keep an offset from UTC.
                Return CType(Me(Me.tableEBTAdjustmentFood.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTAdjustmentFood.InsertDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Decimal column. For example, a stored 2.5 reads back as 2.5D, while DBNull
        ''' makes the getter throw StrongTypingException, so test IsQuantityNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentFood.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'EBTAdjustmentFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentFood.QuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable DateTimeOffset column. The value carries its UTC offset, so comparing it with a
        ''' plain Date from InsertDt means converting one side first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstUseDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentFood.FirstUseDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstUseDt' in table 'EBTAdjustmentFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentFood.FirstUseDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable DateTimeOffset with the same guard pattern as FirstUseDt. Check IsLastUseDtNull
        ''' before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUseDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentFood.LastUseDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUseDt' in table 'EBTAdjustmentFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentFood.LastUseDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates from a food line to the adjustment transaction it belongs to. This is the
        ''' reverse of GetEBTAdjustmentFoodRows on the transaction row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTAdjustmentTransactionRow() As EBTAdjustmentTransactionRow
            Get
                ' Returns Nothing when no transaction row in the DataSet matches this row's
                ' foreign-key values.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTAdjustmentFood_EBTAdjustmentTransaction")),EBTAdjustmentTransactionRow)
            End Get
            Set
                ' Assigning a transaction copies its key values into this row's foreign-key
                ' columns for the relation. After that, the food row appears in that transaction's
                ' GetEBTAdjustmentFoodRows result.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTAdjustmentFood_EBTAdjustmentTransaction"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when EBTA_ID is DBNull. In that case the EBTA_ID getter would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEBTA_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentFood.EBTA_IDColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull in EBTA_ID leaves the food line without an EBTA_ID value to read back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEBTA_IDNull()
            Me(Me.tableEBTAdjustmentFood.EBTA_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the PCon_ID getter. It returns True when the column holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPCon_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentFood.PCon_IDColumn)
        End Function
        
        ''' <summary>
        ''' Clears PCon_ID by storing DBNull. A later read of PCon_ID throws until a Guid is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPCon_IDNull()
            Me(Me.tableEBTAdjustmentFood.PCon_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Quantity getter. Use it before any arithmetic on the quantity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentFood.QuantityColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which is distinct from a quantity of zero. IsQuantityNull then returns
        ''' True, and reading Quantity throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQuantityNull()
            Me(Me.tableEBTAdjustmentFood.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for FirstUseDt. It returns True when no first-use timestamp is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFirstUseDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentFood.FirstUseDtColumn)
        End Function
        
        ''' <summary>
        ''' Clears the first-use timestamp by writing DBNull into the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFirstUseDtNull()
            Me(Me.tableEBTAdjustmentFood.FirstUseDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for LastUseDt. It returns True when no last-use timestamp is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastUseDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTAdjustmentFood.LastUseDtColumn)
        End Function
        
        ''' <summary>
        ''' Clears the last-use timestamp. LastUseDt then throws StrongTypingException until a value
        ''' is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastUseDtNull()
            Me(Me.tableEBTAdjustmentFood.LastUseDtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EBTIssuanceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor, reached through the issuance table's row-building path with a
        ''' DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed issuance table so the accessors below can reach their DataColumn
            ' objects. The cast fails if the row belongs to any other table type.
            Me.tableEBTIssuance = CType(Me.Table,EBTIssuanceDataTable)
        End Sub
        
        ''' <summary>
        ''' Issuance key column. A Nothing result from the indexer gives a default Guid, and other
        ''' values are cast directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim returnValue As Object = Me(Me.tableEBTIssuance.IDColumn)
                If (returnValue Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(returnValue,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTIssuance.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Card reference Guid, read with the same Nothing check as ID. Unlike the transaction row,
        ''' this row has no null companion methods for it here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTC_ID() As System.Guid
            Get
                Dim returnValue As Object = Me(Me.tableEBTIssuance.EBTC_IDColumn)
                If (returnValue Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(returnValue,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTIssuance.EBTC_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column with no Try. A DBNull value surfaces as the raw InvalidCastException instead
        ''' of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTIssueTypeCd() As String
            Get
                ' Option Strict Off allows the late-bound conversion from Object. CType still does
                ' the actual String conversion at run time.
                Return CType(Me(Me.tableEBTIssuance.EBTIssueTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableEBTIssuance.EBTIssueTypeCdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column. A DBNull value becomes StrongTypingException naming
        ''' ProrationOverrideCd.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationOverrideCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.ProrationOverrideCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationOverrideCd' in table 'EBTIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.ProrationOverrideCdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid column read with the Nothing-check pattern and no StrongTypingException wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim returnValue As Object = Me(Me.tableEBTIssuance.InsertStfpIDColumn)
                If (returnValue Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(returnValue,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTIssuance.InsertStfpIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column read with a plain cast. A DBNull value throws directly, with no column name
        ''' in the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTIssuance.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTIssuance.InsertDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column using the cast-and-rewrap pattern. The StrongTypingException names
        ''' EBTMailedReasonCd and EBTIssuance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTMailedReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.EBTMailedReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTMailedReasonCd' in table 'EBTIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.EBTMailedReasonCdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column with no null handling. For example, a stored True reads back as True,
        ''' while DBNull makes the cast throw directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OfflineLoadIn() As Boolean
            Get
                Return CType(Me(Me.tableEBTIssuance.OfflineLoadInColumn),Boolean)
            End Get
            Set
                Me(Me.tableEBTIssuance.OfflineLoadInColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DateTimeOffset column read with the Nothing-check pattern instead of Try. Unlike SendDt
        ''' below, it has no StrongTypingException wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssueDt() As Global.System.DateTimeOffset
            Get
                Dim returnValue As Object = Me(Me.tableEBTIssuance.IssueDtColumn)
                If (returnValue Is Nothing) Then
                    ' A default DateTimeOffset is returned only when the indexer yields a Nothing
                    ' reference.
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(returnValue,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableEBTIssuance.IssueDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column. The long error message is split across two lines by string
        ''' concatenation, but the text is one sentence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationReissueOverrideCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.ProrationReissueOverrideCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationReissueOverrideCd' in table 'EBTIssuance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.ProrationReissueOverrideCdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable DateTimeOffset. A DBNull value becomes StrongTypingException naming SendDt and
        ''' EBTIssuance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SendDt() As Global.System.DateTimeOffset
            Get
                Try 
                    ' The unboxing cast requires the stored object to be a DateTimeOffset. Any
                    ' other type, DBNull included, fails and is rethrown below.
                    Return CType(Me(Me.tableEBTIssuance.SendDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendDt' in table 'EBTIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.SendDtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
