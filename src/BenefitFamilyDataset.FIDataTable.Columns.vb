Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FIDataTable
        Inherits Global.System.Data.TypedTableBase(Of FIRow)
        
        ''' <summary>
        ''' The columns are created between BeginInit and EndInit, so the table's schema is
        ''' finalised once, after every column exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before BeginInit and InitClass, so the table is already called FI
            ' while its columns are built. Code that looks this table up by name in a DataSet's
            ' Tables depends on this exact string.
            Me.TableName = "FI"
            Me.BeginInit
            ' Of the three constructors, InitClass is called only in this one. The copy and
            ' deserializing constructors never build columns this way.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's, so otherwise this table keeps inheriting them from the DataSet it joins. The
        ''' source table must belong to a DataSet, because table.DataSet is read without a check.
        ''' Locales are compared by culture name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Neither InitClass nor InitVars runs here. The new table starts with no columns and
            ' no rows, and this constructor sets none of the fields behind the ...Column
            ' properties.
            MyBase.New
            ' The name is copied as it stands. A DataSet indexes its Tables by this name, and XML
            ' written from the table uses it for each row's element, so the copy stands in for the
            ' source under the same name.
            Me.TableName = table.TableName
            ' Example: the DataSet has CaseSensitive False and the source table has True. The
            ' values differ, so True is copied. If both were False, nothing would be assigned, and
            ' the new table would take its setting from whichever DataSet it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Example: a DataSet locale of en-US and a table locale of fr-FR give different
            ' strings, so fr-FR is copied. Two separate CultureInfo objects for en-US count as
            ' equal here, because only their names are compared and never their references.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied with no comparison against the DataSet, unlike
            ' the three settings above.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage. It is not a limit, so the table may still
            ' hold fewer or more rows than this number.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized stream. InitVars must
        ''' follow so the column fields refer to those restored columns instead of staying Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns a cached field rather than searching Columns by name.
        ''' The result is right only after InitVars has pointed the fields at this instance's
        ''' columns, which is why the deserializing constructor and Clone both call it. ID is slot 0
        ''' of AddFIRow's value array and is the key that FindByID searches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        ''' <summary>
        ''' FI_Nr is slot 1 in AddFIRow. Its parameter is a String, so passing Nothing reaches
        ''' ItemArray as no value given and leaves the column's default in place, not an explicit
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FI_NrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFI_Nr
            End Get
        End Property
        
        ''' <summary>
        ''' Cln_ID is slot 2. AddFIRow takes it as a plain Guid, with no parent row behind it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cln_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCln_ID
            End Get
        End Property
        
        ''' <summary>
        ''' SFI_ID is slot 3. AddFIRow has no Guid parameter for it; the only way that method fills
        ''' it is from a StateFI parent row's first column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SFI_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFI_ID
            End Get
        End Property
        
        ''' <summary>
        ''' Vend_ID is slot 4 and is passed directly as a Guid. This differs from its neighbours
        ''' SFI_ID and Part_ID, which come from parent rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Vend_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVend_ID
            End Get
        End Property
        
        ''' <summary>
        ''' Part_ID is slot 5 and is filled only from a ParticipantRow passed to AddFIRow through
        ''' the FI_Participant_FI parameter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Part_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_ID
            End Get
        End Property
        
        ''' <summary>
        ''' Stfp_ID is slot 6 and is a plain Guid argument. InsertStfpID at slot 25 is a separate
        ''' value with the same type, so swapping the two arguments still compiles.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Stfp_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStfp_ID
            End Get
        End Property
        
        ''' <summary>
        ''' Slots 7, 8 and 9 (RedemptionAmt, NotToExceedAmt, AvgPriceAmt) are adjacent Decimal
        ''' parameters in AddFIRow. Passing them in the wrong order compiles and runs without error
        ''' and stores each amount in the wrong column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedemptionAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedemptionAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NotToExceedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotToExceedAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AvgPriceAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgPriceAmt
            End Get
        End Property
        
        ''' <summary>
        ''' VoidReasonCd is slot 10, a String. Nothing leaves the column's default in place, as with
        ''' every String argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoidReasonCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoidReasonCd
            End Get
        End Property
        
        ''' <summary>
        ''' Slots 11 to 13 are three Boolean flags in a row. As with the amounts, a swapped argument
        ''' is not caught by the compiler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReissuedFIInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReissuedFIIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplianceBuyInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceBuyIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankExtractInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankExtractIn
            End Get
        End Property
        
        ''' <summary>
        ''' BankExtractCtr is slot 14 and takes a Short, so only values from -32768 to 32767 fit.
        ''' With Option Strict Off, an Integer argument of 40000 converts implicitly at the call and
        ''' throws OverflowException before AddFIRow runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankExtractCtrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankExtractCtr
            End Get
        End Property
        
        ''' <summary>
        ''' OriginalFINr is slot 15, a String argument, separate from FI_Nr at slot 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginalFINrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalFINr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailedInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailedIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankRejectCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankRejectCd
            End Get
        End Property
        
        ''' <summary>
        ''' BankRejectAmt is slot 18, a Decimal. It sits between the String slots BankRejectCd and
        ''' DBSource, so a misplaced argument here usually fails to compile instead of shifting
        ''' silently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankRejectAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankRejectAmt
            End Get
        End Property
        
        ''' <summary>
        ''' DBSource is slot 19, a String argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DBSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReissuedToVendorInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReissuedToVendorIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckMailedRsnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckMailedRsnCd
            End Get
        End Property
        
        ''' <summary>
        ''' FISeqNr is slot 22 and takes a Byte, so only 0 to 255 fit. With Option Strict Off,
        ''' passing 256 or -1 from an Integer throws OverflowException at the call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FISeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFISeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProrationOverrideCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProrationOverrideCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProrationCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProrationCd
            End Get
        End Property
        
        ''' <summary>
        ''' InsertStfpID is slot 25, a Guid argument next to InsertDt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        ''' <summary>
        ''' InsertDt is slot 26 and is the only date argument typed Date. Every other date slot, 30
        ''' to 39, is DateTimeOffset. A Date carries no offset, so comparing InsertDt with CreateDt
        ''' first needs a conversion between the two types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DirectShipInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectShipIn
            End Get
        End Property
        
        ''' <summary>
        ''' PRX_ID is slot 28 and is filled only from a ParticipantRXRow passed through the
        ''' FK_FI_ParticipantRx parameter. Otherwise it keeps its default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRX_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRX_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashValueVoucherInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashValueVoucherIn
            End Get
        End Property
        
        ''' <summary>
        ''' CreateDt opens ten consecutive DateTimeOffset slots, 30 to 39. A call that drops or
        ''' swaps one of them still compiles, so callers are safer passing these with named
        ''' arguments, for example CreateDt:=value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpirationDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpirationDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FirstUseDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstUseDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastUseDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUseDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedemptionDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedemptionDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoidDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoidDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankExtractDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankExtractDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankRejectDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankRejectDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankPayRequestDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankPayRequestDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateProcDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateProcDt
            End Get
        End Property
        
        ''' <summary>
        ''' ProrationReissueOverrideCd is the last slot, 40, which gives the value array 41 entries.
        ''' A new column has to be added to that array at its own position, or every later value
        ''' shifts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProrationReissueOverrideCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProrationReissueOverrideCd
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same value as Rows.Count. Browsable(false) hides it from designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Deleted rows stay in Rows until AcceptChanges, so they are counted. Example:
                ' with three rows, calling Delete on one still gives 3 until AcceptChanges.
                ' Rows.Remove drops the row at once and gives 2.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Rows(index) throws IndexOutOfRangeException for an index below 0 or at or past Count.
        ''' The cast assumes every row in the collection is an FIRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FIRow
            Get
                ' Deleted rows that have not yet been accepted can be returned here as well.
                ' Reading a field of such a row throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),FIRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events use the FIRowChangeEventHandler delegate type, so handlers must match
        ''' that delegate's signature rather than the base DataRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FIRowChanging As FIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FIRowChanged As FIRowChangeEventHandler
        
        ''' <summary>
        ''' FIRowDeleting and FIRowDeleted have the same delegate type as the change events, so one
        ''' handler method can be attached to all four.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FIRowDeleting As FIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FIRowDeleted As FIRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already belong to a table.
        ''' Rows.Add throws ArgumentException otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFIRow(ByVal row As FIRow)
            ' After a successful Add, the row's RowState is Added. It stays that way until
            ' AcceptChanges, so a later update can still tell it apart from loaded rows.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Values are written by position through ItemArray, so
        ''' the array below must hold exactly one entry per column, in column order. One missing or
        ''' extra entry shifts every later value into the wrong column or makes the assignment
        ''' throw. Value-type arguments cannot carry DBNull. Passing Nothing for a Date,
        ''' DateTimeOffset, Decimal, Short, Byte or Boolean stores that type's default, for example
        ''' 0, False or 0001-01-01, and never a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFIRow( _
                    ByVal ID As System.Guid,  _
                    ByVal FI_Nr As String,  _
                    ByVal Cln_ID As System.Guid,  _
                    ByVal parentStateFIRowByFK_StateFI_FI As StateFIRow,  _
                    ByVal Vend_ID As System.Guid,  _
                    ByVal parentParticipantRowByFI_Participant_FI As ParticipantRow,  _
                    ByVal Stfp_ID As System.Guid,  _
                    ByVal RedemptionAmt As Decimal,  _
                    ByVal NotToExceedAmt As Decimal,  _
                    ByVal AvgPriceAmt As Decimal,  _
                    ByVal VoidReasonCd As String,  _
                    ByVal ReissuedFIIn As Boolean,  _
                    ByVal ComplianceBuyIn As Boolean,  _
                    ByVal BankExtractIn As Boolean,  _
                    ByVal BankExtractCtr As Short,  _
                    ByVal OriginalFINr As String,  _
                    ByVal MailedIn As Boolean,  _
                    ByVal BankRejectCd As String,  _
                    ByVal BankRejectAmt As Decimal,  _
                    ByVal DBSource As String,  _
                    ByVal ReissuedToVendorIn As Boolean,  _
                    ByVal CheckMailedRsnCd As String,  _
                    ByVal FISeqNr As Byte,  _
                    ByVal ProrationOverrideCd As String,  _
                    ByVal ProrationCd As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal DirectShipIn As Boolean,  _
                    ByVal parentParticipantRXRowByFK_FI_ParticipantRx As ParticipantRXRow,  _
                    ByVal CashValueVoucherIn As Boolean,  _
                    ByVal CreateDt As System.DateTimeOffset,  _
                    ByVal ExpirationDt As System.DateTimeOffset,  _
                    ByVal FirstUseDt As System.DateTimeOffset,  _
                    ByVal LastUseDt As System.DateTimeOffset,  _
                    ByVal RedemptionDt As System.DateTimeOffset,  _
                    ByVal VoidDt As System.DateTimeOffset,  _
                    ByVal BankExtractDt As System.DateTimeOffset,  _
                    ByVal BankRejectDt As System.DateTimeOffset,  _
                    ByVal BankPayRequestDt As System.DateTimeOffset,  _
                    ByVal RebateProcDt As System.DateTimeOffset,  _
                    ByVal ProrationReissueOverrideCd As String) As FIRow
            ' NewRow returns a detached row that already holds the columns' default values. The
            ' cast assumes this table produces FIRow instances.
            Dim rowFIRow As FIRow = CType(Me.NewRow,FIRow)
            ' Slots 3, 5 and 28 (SFI_ID, Part_ID and PRX_ID) start as Nothing, which ItemArray
            ' treats as no value given. Those columns keep their default unless a parent row is
            ' supplied below.
            Dim columnValuesArray() As Object = New Object() {ID, FI_Nr, Cln_ID, Nothing, Vend_ID, Nothing, Stfp_ID, RedemptionAmt, NotToExceedAmt, AvgPriceAmt, VoidReasonCd, ReissuedFIIn, ComplianceBuyIn, BankExtractIn, BankExtractCtr, OriginalFINr, MailedIn, BankRejectCd, BankRejectAmt, DBSource, ReissuedToVendorIn, CheckMailedRsnCd, FISeqNr, ProrationOverrideCd, ProrationCd, InsertStfpID, InsertDt, DirectShipIn, Nothing, CashValueVoucherIn, CreateDt, ExpirationDt, FirstUseDt, LastUseDt, RedemptionDt, VoidDt, BankExtractDt, BankRejectDt, BankPayRequestDt, RebateProcDt, ProrationReissueOverrideCd}
            ' In Visual Basic, Not binds more loosely than Is, so this condition reads as Not
            ' (parent Is Nothing).
            If (Not (parentStateFIRowByFK_StateFI_FI) Is Nothing) Then
                ' The key is copied from the parent row's first column, which is taken to be the
                ' value the FK_StateFI_FI link refers to. A Nothing parent leaves SFI_ID at its
                ' default.
                columnValuesArray(3) = parentStateFIRowByFK_StateFI_FI(0)
            End If
            ' Each parent row writes a different slot (3, 5 or 28), so the order of the three
            ' checks does not change the result.
            If (Not (parentParticipantRowByFI_Participant_FI) Is Nothing) Then
                ' Same rule for the participant link: the parent's first column goes into Part_ID,
                ' and a Nothing parent leaves it at its default.
                columnValuesArray(5) = parentParticipantRowByFI_Participant_FI(0)
            End If
            ' Example: if only the participant parent is supplied, slots 3 and 28 stay Nothing, so
            ' SFI_ID and PRX_ID keep their defaults while Part_ID gets that parent's first column.
            If (Not (parentParticipantRXRowByFK_FI_ParticipantRx) Is Nothing) Then
                ' Same rule for the prescription link through FK_FI_ParticipantRx, filling PRX_ID.
                columnValuesArray(28) = parentParticipantRXRowByFK_FI_ParticipantRx(0)
            End If
            ' Values are set while the row is still detached. Key and relation checks therefore
            ' run once, on Rows.Add with the complete row, not after each column write.
            rowFIRow.ItemArray = columnValuesArray
            ' If the table's key and relation constraints are enforced, Add throws for an ID
            ' already present or for a link to a parent that does not exist, and the row is not
            ' added.
            Me.Rows.Add(rowFIRow)
            ' The returned row is the same object that was just attached, so callers can read its
            ' values or link children to it without searching the table again.
            Return rowFIRow
        End Function
        
        ''' <summary>
        ''' The Guid is wrapped in a one-element array because Find takes the key values in the
        ''' order of the key columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As FIRow
            ' Rows.Find searches the table's primary key, so this relies on ID being that
            ' single-column key. It returns Nothing when no row matches, and Find throws
            ' MissingPrimaryKeyException if no key is set.
            Return CType(Me.Rows.Find(New Object() {ID}),FIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema only,
            ' never the rows. InitVars then points the typed column fields at the clone's own
            ' columns. Without it the ...Column properties on the clone would not return the
            ' clone's columns.
            Dim cln As FIDataTable = CType(MyBase.Clone,FIDataTable)
            cln.InitVars
            ' The return type is the base DataTable, as the override requires. Callers cast back
            ' to FIDataTable to reach the typed members.
            Return cln
        End Function
        
        ''' <summary>
        ''' This goes through the public constructor, so the new instance is named FI and has had
        ''' InitClass run, whatever the name of the table being cloned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new empty table of this type, as Clone
            ' does. It must return an FIDataTable, not a plain DataTable, or the cast in Clone
            ' fails.
            Return New FIDataTable()
        End Function
        
    End Class
    
End Class
