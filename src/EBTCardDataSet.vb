Option Strict Off
Option Explicit On

Partial Public Class EBTCardDataSet
    Inherits Global.System.Data.DataSet

#Region "Overloaded Fill methods"

    ''' <summary>
    ''' Loads a single card and its related rows into this dataset, one table at a time. Each
    ''' adapter is closed and disposed as soon as its table is filled. The card is loaded before the
    ''' rows that depend on it, matching the order used when saving.
    ''' </summary>
    Public Sub FillEBTCardDataset(ByVal cardNr As Decimal)
        ' The card number is passed unchanged to each adapter's Fill. Which rows match it, and
        ' whether rows already in the table are cleared first, is set by that adapter's query and
        ' settings.
        Dim cardAdapter As New EBTCardDataSetTableAdapters.EBTCardTableAdapter()
        cardAdapter.Fill(Me.EBTCard, cardNr)
        ' If a Fill throws, the method stops there. That adapter is neither closed nor disposed,
        ' and the tables after it keep whatever rows they already had.
        cardAdapter.Connection.Close()
        cardAdapter.Dispose()

        ' Card transactions are loaded right after the card itself. Like every table in this
        ' method, they use the same cardNr key, which is a Decimal to match the CardNr column
        ' type.
        Dim cardTransactionAdapter As New EBTCardDataSetTableAdapters.EBTCardTransactionTableAdapter()
        cardTransactionAdapter.Fill(Me.EBTCardTransaction, cardNr)
        cardTransactionAdapter.Connection.Close()
        cardTransactionAdapter.Dispose()

        ' The issuance tables are filled in this order: issuances, then issued foods, then unique
        ' issuances. This matches the parent-before-child order that SaveEBTCardDataSet uses for
        ' inserts.
        Dim issuanceAdapter As New EBTCardDataSetTableAdapters.EBTIssuanceTableAdapter()
        issuanceAdapter.Fill(Me.EBTIssuance, cardNr)
        issuanceAdapter.Connection.Close()
        issuanceAdapter.Dispose()

        Dim issuedFoodAdapter As New EBTCardDataSetTableAdapters.EBTIssuedFoodTableAdapter()
        issuedFoodAdapter.Fill(Me.EBTIssuedFood, cardNr)
        issuedFoodAdapter.Connection.Close()
        issuedFoodAdapter.Dispose()

        Dim uniqueIssuanceAdapter As New EBTCardDataSetTableAdapters.EBTUniqueIssuanceTableAdapter()
        uniqueIssuanceAdapter.Fill(Me.EBTUniqueIssuance, cardNr)
        uniqueIssuanceAdapter.Connection.Close()
        uniqueIssuanceAdapter.Dispose()

        ' Adjustment transactions are filled before adjustment foods. In SaveEBTCardDataSet the
        ' same pair is deleted in the reverse order.
        Dim adjustmentTransactionAdapter As New EBTCardDataSetTableAdapters.EBTAdjustmentTransactionTableAdapter()
        adjustmentTransactionAdapter.Fill(Me.EBTAdjustmentTransaction, cardNr)
        adjustmentTransactionAdapter.Connection.Close()
        adjustmentTransactionAdapter.Dispose()

        Dim adjustmentFoodAdapter As New EBTCardDataSetTableAdapters.EBTAdjustmentFoodTableAdapter()
        adjustmentFoodAdapter.Fill(Me.EBTAdjustmentFood, cardNr)
        adjustmentFoodAdapter.Connection.Close()
        adjustmentFoodAdapter.Dispose()

        ' ARFD4 and ARFE2 are filled last, keyed by card number in the same way as the other
        ' tables.
        Dim arfD4Adapter As New EBTCardDataSetTableAdapters.ARFD4TableAdapter()
        arfD4Adapter.Fill(Me.ARFD4, cardNr)
        arfD4Adapter.Connection.Close()
        arfD4Adapter.Dispose()

        Dim arfE2Adapter As New EBTCardDataSetTableAdapters.ARFE2TableAdapter()
        arfE2Adapter.Fill(Me.ARFE2, cardNr)
        arfE2Adapter.Connection.Close()
        arfE2Adapter.Dispose()
    End Sub

    ''' <summary>
    ''' Same sequence as the single-card overload, but both card numbers go to FillBy. Which range
    ''' of cards the pair selects, and whether the bounds are included, is set by each adapter's
    ''' FillBy query.
    ''' </summary>
    Public Sub FillEBTCardDataset(ByVal cardNr1 As Decimal, ByVal cardNr2 As Decimal)
        ' Both bounds reach every FillBy in the same order, cardNr1 then cardNr2. Every table is
        ' therefore loaded for the same pair of card numbers and stays consistent with the EBTCard
        ' rows.
        Dim cardAdapter As New EBTCardDataSetTableAdapters.EBTCardTableAdapter()
        cardAdapter.FillBy(Me.EBTCard, cardNr1, cardNr2)
        ' As in the single-card overload, an exception from any FillBy ends the method at that
        ' point. The remaining tables are not filled.
        cardAdapter.Connection.Close()
        cardAdapter.Dispose()

        Dim cardTransactionAdapter As New EBTCardDataSetTableAdapters.EBTCardTransactionTableAdapter()
        cardTransactionAdapter.FillBy(Me.EBTCardTransaction, cardNr1, cardNr2)
        cardTransactionAdapter.Connection.Close()
        cardTransactionAdapter.Dispose()

        Dim issuanceAdapter As New EBTCardDataSetTableAdapters.EBTIssuanceTableAdapter()
        issuanceAdapter.FillBy(Me.EBTIssuance, cardNr1, cardNr2)
        issuanceAdapter.Connection.Close()
        issuanceAdapter.Dispose()

        Dim issuedFoodAdapter As New EBTCardDataSetTableAdapters.EBTIssuedFoodTableAdapter()
        issuedFoodAdapter.FillBy(Me.EBTIssuedFood, cardNr1, cardNr2)
        issuedFoodAdapter.Connection.Close()
        issuedFoodAdapter.Dispose()

        Dim uniqueIssuanceAdapter As New EBTCardDataSetTableAdapters.EBTUniqueIssuanceTableAdapter()
        uniqueIssuanceAdapter.FillBy(Me.EBTUniqueIssuance, cardNr1, cardNr2)
        uniqueIssuanceAdapter.Connection.Close()
        uniqueIssuanceAdapter.Dispose()

        Dim adjustmentTransactionAdapter As New EBTCardDataSetTableAdapters.EBTAdjustmentTransactionTableAdapter()
        adjustmentTransactionAdapter.FillBy(Me.EBTAdjustmentTransaction, cardNr1, cardNr2)
        adjustmentTransactionAdapter.Connection.Close()
        adjustmentTransactionAdapter.Dispose()

        Dim adjustmentFoodAdapter As New EBTCardDataSetTableAdapters.EBTAdjustmentFoodTableAdapter()
        adjustmentFoodAdapter.FillBy(Me.EBTAdjustmentFood, cardNr1, cardNr2)
        adjustmentFoodAdapter.Connection.Close()
        adjustmentFoodAdapter.Dispose()

        Dim arfD4Adapter As New EBTCardDataSetTableAdapters.ARFD4TableAdapter()
        arfD4Adapter.FillBy(Me.ARFD4, cardNr1, cardNr2)
        arfD4Adapter.Connection.Close()
        arfD4Adapter.Dispose()

        Dim arfE2Adapter As New EBTCardDataSetTableAdapters.ARFE2TableAdapter()
        arfE2Adapter.FillBy(Me.ARFE2, cardNr1, cardNr2)
        arfE2Adapter.Connection.Close()
        arfE2Adapter.Dispose()
    End Sub

#End Region

    'Save dataset
    Public Overridable Sub SaveEBTCardDataSet()
        ' Every adapter is created up front because most are used twice: once in the delete pass,
        ' then again in the insert/update pass. Each one is disposed only after its second use.
        Dim cardAdapter As EBTCardDataSetTableAdapters.EBTCardTableAdapter = New EBTCardDataSetTableAdapters.EBTCardTableAdapter

        Dim cardTransactionAdapter As EBTCardDataSetTableAdapters.EBTCardTransactionTableAdapter = New EBTCardDataSetTableAdapters.EBTCardTransactionTableAdapter
        Dim adjustmentTransactionAdapter As EBTCardDataSetTableAdapters.EBTAdjustmentTransactionTableAdapter = New EBTCardDataSetTableAdapters.EBTAdjustmentTransactionTableAdapter
        Dim adjustmentFoodAdapter As EBTCardDataSetTableAdapters.EBTAdjustmentFoodTableAdapter = New EBTCardDataSetTableAdapters.EBTAdjustmentFoodTableAdapter
        Dim arfD4Adapter As EBTCardDataSetTableAdapters.ARFD4TableAdapter = New EBTCardDataSetTableAdapters.ARFD4TableAdapter
        Dim arfE2Adapter As EBTCardDataSetTableAdapters.ARFE2TableAdapter = New EBTCardDataSetTableAdapters.ARFE2TableAdapter

        Dim issuanceAdapter As EBTCardDataSetTableAdapters.EBTIssuanceTableAdapter = New EBTCardDataSetTableAdapters.EBTIssuanceTableAdapter
        Dim issuedFoodAdapter As EBTCardDataSetTableAdapters.EBTIssuedFoodTableAdapter = New EBTCardDataSetTableAdapters.EBTIssuedFoodTableAdapter
        Dim uniqueIssuanceAdapter As EBTCardDataSetTableAdapters.EBTUniqueIssuanceTableAdapter = New EBTCardDataSetTableAdapters.EBTUniqueIssuanceTableAdapter


        ' Each Select returns a fresh array of rows. This gives Update a fixed set to work on,
        ' even while Update accepts those rows and changes their state.
        Dim rows() As System.Data.DataRow

        'keep tables in order of relationship
        ' (remove table dependency first) 

        'Delete
        rows = Me.EBTAdjustmentFood.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Deletes run from the deepest child up to EBTCard. For example, when a card is removed
        ' together with its adjustment foods, the food deletes reach the database before the card
        ' delete does. A database rule that ties children to parents is then never broken partway
        ' through.
        adjustmentFoodAdapter.Update(rows)

        rows = Me.EBTAdjustmentTransaction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Adjustment transactions are deleted only after their adjustment foods have been sent.
        adjustmentTransactionAdapter.Update(rows)

        rows = Me.EBTCardTransaction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Card transactions are deleted before the card rows they belong to.
        cardTransactionAdapter.Update(rows)

        rows = Me.EBTUniqueIssuance.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Unique issuances and issued foods are both deleted before issuances, so no issuance is
        ' removed while rows under it remain.
        uniqueIssuanceAdapter.Update(rows)

        rows = Me.EBTIssuedFood.Select(Nothing, Nothing, DataViewRowState.Deleted)
        issuedFoodAdapter.Update(rows)

        rows = Me.EBTIssuance.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Issuances are deleted last among the issuance tables, just before the cards.
        issuanceAdapter.Update(rows)

        rows = Me.EBTCard.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Update accepts each row it writes successfully, so deleted rows leave the table here.
        ' The later Added Or ModifiedCurrent passes therefore never see them, and calling this
        ' method a second time without new changes writes nothing.
        cardAdapter.Update(rows)

        'insert and update
        rows = Me.EBTCard.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Only rows in the Added or ModifiedCurrent state are passed to Update; unchanged rows are
        ' skipped. For example, with three card rows (one new, one edited, one untouched), Select
        ' returns two rows, and Update sends one insert and one update.
        cardAdapter.Update(rows)
        ' The card adapter is not needed again after this point, so its connection is closed right
        ' after its last Update.
        cardAdapter.Connection.Close()
        cardAdapter.Dispose()
        ' Setting the variable to Nothing only clears the local reference; Dispose has already run
        ' on the line above.
        cardAdapter = Nothing

        rows = Me.EBTCardTransaction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Card transactions are inserted after cards, so a new card row is in the database before
        ' any transaction that refers to it.
        cardTransactionAdapter.Update(rows)
        cardTransactionAdapter.Connection.Close()
        cardTransactionAdapter.Dispose()
        cardTransactionAdapter = Nothing

        ' Adjustment transactions are written before adjustment foods, and issuances before issued
        ' foods and unique issuances, so each child follows the table it depends on.
        rows = Me.EBTAdjustmentTransaction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Any exception from an Update ends the method at that point. Later tables are not
        ' written, and their adapters are left open and undisposed.
        adjustmentTransactionAdapter.Update(rows)
        adjustmentTransactionAdapter.Connection.Close()
        adjustmentTransactionAdapter.Dispose()
        adjustmentTransactionAdapter = Nothing

        rows = Me.EBTAdjustmentFood.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        adjustmentFoodAdapter.Update(rows)
        adjustmentFoodAdapter.Connection.Close()
        adjustmentFoodAdapter.Dispose()
        adjustmentFoodAdapter = Nothing

        rows = Me.EBTIssuance.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Issuances are written after all card and adjustment tables. They come before issued
        ' foods and unique issuances, which are written next.
        issuanceAdapter.Update(rows)
        issuanceAdapter.Connection.Close()
        issuanceAdapter.Dispose()
        issuanceAdapter = Nothing

        rows = Me.EBTIssuedFood.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Issued foods are saved after their issuance rows have been written by the pass above.
        issuedFoodAdapter.Update(rows)
        issuedFoodAdapter.Connection.Close()
        issuedFoodAdapter.Dispose()
        issuedFoodAdapter = Nothing

        ' The unique issuance table is written last among the issuance tables, after both
        ' issuances and issued foods are in place.
        rows = Me.EBTUniqueIssuance.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' This is the last write. Once it succeeds, every table handled here has had its pending
        ' deletes, inserts and updates sent.
        uniqueIssuanceAdapter.Update(rows)
        uniqueIssuanceAdapter.Connection.Close()
        uniqueIssuanceAdapter.Dispose()
    End Sub
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EBTCardDataTable
        Inherits Global.System.Data.TypedTableBase(Of EBTCardRow)
        
        ''' <summary>
        ''' These column fields are set by InitClass when the table is newly constructed, and by
        ''' InitVars after cloning or deserializing. The typed column properties below simply return
        ''' them.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCardNr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IncF_ID is the only column whose AllowDBNull is left at its default in InitClass, so it
        ''' may hold DBNull.
        ''' </summary>
        Private columnIncF_ID As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' MyBase.New creates an empty table. InitClass then builds all seven columns and the
            ' primary key between BeginInit and EndInit, so the table counts as initializing while
            ' its schema is set up.
            MyBase.New
            Me.TableName = "EBTCard"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor copies table settings, not columns or rows. table.DataSet must not
            ' be Nothing, because the comparisons below read its properties directly and would
            ' throw a NullReferenceException.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table differs from its dataset.
            ' Otherwise this table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The two locales are compared by their culture names through ToString. For example, a
            ' table set to "fr-FR" inside a dataset set to "en-US" copies its locale here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they match the dataset's
            ' values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' InitClass does not run on this path, because the columns come from the serialized
            ' data. InitVars rebinds the column fields to those columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These column accessors are for callers that need the DataColumn objects themselves, such
        ''' as row indexers or expressions. Each returns Nothing if InitVars ran on a table that has
        ''' no column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CardNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted until their changes are accepted, so
                ' this is not the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EBTCardRow
            Get
                ' The index is passed straight to Rows, so an index out of range throws there.
                ' Rows marked Deleted are still included.
                Return CType(Me.Rows(index),EBTCardRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging, which runs after the base RowChanging event. It carries the row
        ''' already cast to EBTCardRow, together with the original action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event EBTCardRowChanging As EBTCardRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged once the base RowChanged event has run. The row and action are
        ''' passed on unchanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event EBTCardRowChanged As EBTCardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event EBTCardRowDeleting As EBTCardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event EBTCardRowDeleted As EBTCardRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and created by this table, typically through NewEBTCardRow.
        ''' Rows.Add throws if the row already belongs to a table, if its ID duplicates an existing
        ''' row's, or if any required column is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddEBTCardRow(ByVal row As EBTCardRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values must be given in the order the columns are created in InitClass, because
        ''' ItemArray assigns them by position. IncF_ID is typed as Guid here, so a row with a null
        ''' IncF_ID has to be built through NewEBTCardRow instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddEBTCardRow(ByVal ID As System.Guid, ByVal CardNr As Decimal, ByVal IncF_ID As System.Guid, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date) As EBTCardRow
            ' NewRow calls NewRowFromBuilder, so the cast to EBTCardRow always holds for rows this
            ' table creates.
            Dim rowEBTCardRow As EBTCardRow = CType(Me.NewRow,EBTCardRow)
            ' The array positions must match the column order from InitClass. For example,
            ' position 1 holds CardNr and position 4 holds InsertDt; swapping the two Guid stamp
            ' arguments would store them in the wrong columns without any error.
            Dim columnValuesArray() As Object = New Object() {ID, CardNr, IncF_ID, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt}
            rowEBTCardRow.ItemArray = columnValuesArray
            ' The constraints are checked here, not when ItemArray is assigned. A duplicate ID
            ' therefore throws at this line, and the row is never added.
            Me.Rows.Add(rowEBTCardRow)
            Return rowEBTCardRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key set in InitClass, which is the single ID column.
        ''' That is why the key array holds exactly one value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As EBTCardRow
            ' Returns Nothing when no row has this ID.
            Return CType(Me.Rows.Find(New Object() {ID}),EBTCardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, so cln is an EBTCardDataTable.
            ' InitVars then points its column fields at the clone's own columns, not at this
            ' table's.
            Dim cln As EBTCardDataTable = CType(MyBase.Clone,EBTCardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this whenever it needs a new instance, for example during
            ' Clone. It keeps copies typed as EBTCardDataTable instead of a plain DataTable.
            Return New EBTCardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so their positions do not matter here. A column that
            ' has been renamed or is missing leaves its field Nothing and does not throw.
            Me.columnID = MyBase.Columns("ID")
            Me.columnCardNr = MyBase.Columns("CardNr")
            Me.columnIncF_ID = MyBase.Columns("IncF_ID")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes the column positions that AddEBTCardRow
            ' relies on for ItemArray. MappingType.Element makes each column serialize as an XML
            ' element.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCardNr = New Global.System.Data.DataColumn("CardNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNr)
            Me.columnIncF_ID = New Global.System.Data.DataColumn("IncF_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncF_ID)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            ' ID is the table's primary key (the last argument, true, marks it as such). FindByID
            ' depends on this key, and adding a second row with an existing ID throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' AllowDBNull false and Unique true on ID repeat what the primary key constraint
            ' already enforces, at the column level.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Every column except IncF_ID rejects DBNull. A row missing any of these values throws
            ' when it is added to the table.
            Me.columnCardNr.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewEBTCardRow() As EBTCardRow
            ' The new row is detached, and each column holds its default, DBNull here, until a
            ' value is set. This lets a caller leave IncF_ID null before adding the row with
            ' AddEBTCardRow.
            Return CType(Me.NewRow,EBTCardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an EBTCardRow, which is why the casts in Item,
            ' AddEBTCardRow and the event handlers succeed.
            Return New EBTCardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' GetRowType reports EBTCardRow as this table's row type, so the base DataTable knows
            ' which typed row class its rows use.
            Return GetType(EBTCardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped RowChanged event still fires. The typed
            ' event is raised only when a handler is attached.
            MyBase.OnRowChanged(e)
            ' EBTCardRowChangedEvent is the delegate field behind the event. It stays Nothing
            ' until a handler is added, and checking it avoids building the event arguments when
            ' no one is listening.
            If (Not (Me.EBTCardRowChangedEvent) Is Nothing) Then
                RaiseEvent EBTCardRowChanged(Me, New EBTCardRowChangeEvent(CType(e.Row,EBTCardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged: the base event runs first, and the typed event fires
            ' only if a handler is attached.
            MyBase.OnRowChanging(e)
            ' The typed Changing event fires after the base RowChanging event has run. An
            ' exception thrown by its handler reaches the caller and stops the pending change.
            If (Not (Me.EBTCardRowChangingEvent) Is Nothing) Then
                RaiseEvent EBTCardRowChanging(Me, New EBTCardRowChangeEvent(CType(e.Row,EBTCardRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
