' Defines a typed table of ARFE2 rows inside BenefitFamilyDataset, plus the start of the ARFD4
' table that ARFE2 rows point to through their ARFD4_ID key. InitClass creates the columns, stores
' each one in a field and sets its constraints, and the typed column properties only hand those
' fields back. When a table is cloned or deserialized, InitVars finds the same columns again by
' name, so the fields never point at another table's columns. Rows come from NewARFE2Row or
' AddARFE2Row, and base row-change notifications are passed on as typed ARFE2 events.
' GetTypedTableSchema gives XML serialization a schema type and adds the dataset schema to the
' caller's set at most once.
Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARFE2DataTable
        Inherits Global.System.Data.TypedTableBase(Of ARFE2Row)
        
        ''' <summary>
        ''' Each column property below returns a field that is Nothing until InitClass or InitVars
        ''' has run for this instance, so code using these properties should not expect a column
        ''' before the table is fully built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoryNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubCategoryNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCategoryNr
            End Get
        End Property
        
        ''' <summary>
        ''' PurchasedUnits, ClaimedAmt and PaidAmt are Decimal columns that InitClass marks
        ''' non-null, so every added row must give them a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchasedUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchasedUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDP_ID
            End Get
        End Property
        
        ''' <summary>
        ''' DP_ID and DPI_ID are Guid columns that InitClass leaves nullable, so their values can be
        ''' DBNull and readers must check for that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DPI_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPI_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClaimedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimedAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaidAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MRCCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRCCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrigAddSeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigAddSeqNr
            End Get
        End Property
        
        ''' <summary>
        ''' ItemDiscountAmt and UPCPLULength are also left nullable by InitClass, unlike the other
        ''' amount and code columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDiscountAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDiscountAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPCPLULengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPCPLULength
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, and rows marked Deleted still count until changes
                ' are accepted, so this can be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARFE2Row
            Get
                ' A direct cast on the row collection: an index below zero or at or beyond Count
                ' throws instead of returning Nothing.
                Return CType(Me.Rows(index),ARFE2Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events below are raised by the OnRow overrides further down, always after the
        ''' base DataTable handling has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ARFE2RowChanging As ARFE2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ARFE2RowChanged As ARFE2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ARFE2RowDeleting As ARFE2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ARFE2RowDeleted As ARFE2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddARFE2Row(ByVal row As ARFE2Row)
            ' The row must have come from this table's NewARFE2Row and not yet have been added,
            ' because the row collection rejects a row that belongs elsewhere or is already
            ' present.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddARFE2Row(ByVal ID As System.Guid, ByVal parentARFD4RowByFK_ARFE2_ARFD4 As ARFD4Row, ByVal CategoryNr As Byte, ByVal SubCategoryNr As Short, ByVal PurchasedUnits As Decimal, ByVal DP_ID As System.Guid, ByVal DPI_ID As System.Guid, ByVal ClaimedAmt As Decimal, ByVal PaidAmt As Decimal, ByVal MRCCd As String, ByVal OrigAddSeqNr As Short, ByVal ItemDiscountAmt As Decimal, ByVal UPCPLULength As Byte, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date) As ARFE2Row
            Dim rowARFE2Row As ARFE2Row = CType(Me.NewRow,ARFE2Row)
            ' Array slots follow the column order set in InitClass, with ID first, ARFD4_ID second
            ' and InsertDt fifteenth, so a change to that order must be made here as well.
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, CategoryNr, SubCategoryNr, PurchasedUnits, DP_ID, DPI_ID, ClaimedAmt, PaidAmt, MRCCd, OrigAddSeqNr, ItemDiscountAmt, UPCPLULength, InsertStfpID, InsertDt}
            ' When no parent row is passed, slot 1 stays Nothing and ARFD4_ID gets no value;
            ' because InitClass makes that column non-null, the Rows.Add below then rejects the
            ' row.
            If (Not (parentARFD4RowByFK_ARFE2_ARFD4) Is Nothing) Then
                ' Copies the value in the parent row's first column into the ARFD4_ID slot, which
                ' links the new row to that ARFD4 row.
                columnValuesArray(1) = parentARFD4RowByFK_ARFE2_ARFD4(0)
            End If
            ' All fifteen values are set in one step, so a wrong type, or an MRCCd longer than the
            ' 4-character MaxLength, fails here before the row joins the table.
            rowARFE2Row.ItemArray = columnValuesArray
            ' Adding checks the unique, non-null ID constraint, so reusing an existing Guid throws
            ' and the row is not added.
            Me.Rows.Add(rowARFE2Row)
            Return rowARFE2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As ARFE2Row
            ' Searches by primary key, which the Constraint1 unique constraint in InitClass sets
            ' to ID, and returns Nothing when no row has that Guid.
            Return CType(Me.Rows.Find(New Object() {ID}),ARFE2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema into a new table made by CreateInstance, but the
            ' clone's typed column fields are still empty, so InitVars must bind them or every
            ' column property on the clone would return Nothing.
            Dim cln As ARFE2DataTable = CType(MyBase.Clone,ARFE2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base class for Clone and similar copies, so those copies are always
            ' ARFE2DataTable and the cast in Clone succeeds.
            Return New ARFE2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name in the existing collection; if a name is missing, that
            ' field becomes Nothing instead of throwing, so a renamed column must be renamed here
            ' and in InitClass together.
            Me.columnID = MyBase.Columns("ID")
            Me.columnARFD4_ID = MyBase.Columns("ARFD4_ID")
            Me.columnCategoryNr = MyBase.Columns("CategoryNr")
            Me.columnSubCategoryNr = MyBase.Columns("SubCategoryNr")
            Me.columnPurchasedUnits = MyBase.Columns("PurchasedUnits")
            Me.columnDP_ID = MyBase.Columns("DP_ID")
            Me.columnDPI_ID = MyBase.Columns("DPI_ID")
            Me.columnClaimedAmt = MyBase.Columns("ClaimedAmt")
            Me.columnPaidAmt = MyBase.Columns("PaidAmt")
            Me.columnMRCCd = MyBase.Columns("MRCCd")
            Me.columnOrigAddSeqNr = MyBase.Columns("OrigAddSeqNr")
            Me.columnItemDiscountAmt = MyBase.Columns("ItemDiscountAmt")
            Me.columnUPCPLULength = MyBase.Columns("UPCPLULength")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, so their index positions match the value array
            ' built in AddARFE2Row.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnARFD4_ID = New Global.System.Data.DataColumn("ARFD4_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARFD4_ID)
            Me.columnCategoryNr = New Global.System.Data.DataColumn("CategoryNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryNr)
            Me.columnSubCategoryNr = New Global.System.Data.DataColumn("SubCategoryNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCategoryNr)
            Me.columnPurchasedUnits = New Global.System.Data.DataColumn("PurchasedUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasedUnits)
            Me.columnDP_ID = New Global.System.Data.DataColumn("DP_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDP_ID)
            Me.columnDPI_ID = New Global.System.Data.DataColumn("DPI_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPI_ID)
            Me.columnClaimedAmt = New Global.System.Data.DataColumn("ClaimedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedAmt)
            Me.columnPaidAmt = New Global.System.Data.DataColumn("PaidAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidAmt)
            Me.columnMRCCd = New Global.System.Data.DataColumn("MRCCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRCCd)
            Me.columnOrigAddSeqNr = New Global.System.Data.DataColumn("OrigAddSeqNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigAddSeqNr)
            Me.columnItemDiscountAmt = New Global.System.Data.DataColumn("ItemDiscountAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmt)
            Me.columnUPCPLULength = New Global.System.Data.DataColumn("UPCPLULength", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCPLULength)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            ' The last argument makes this unique constraint the primary key on ID, which FindByID
            ' relies on and which also keeps ID non-null.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' ARFD4_ID, CategoryNr, SubCategoryNr, the amounts, MRCCd, OrigAddSeqNr and the insert
            ' fields must all have a value, while DP_ID, DPI_ID, ItemDiscountAmt and UPCPLULength
            ' may stay DBNull.
            Me.columnARFD4_ID.AllowDBNull = false
            Me.columnCategoryNr.AllowDBNull = false
            Me.columnSubCategoryNr.AllowDBNull = false
            Me.columnPurchasedUnits.AllowDBNull = false
            Me.columnClaimedAmt.AllowDBNull = false
            Me.columnPaidAmt.AllowDBNull = false
            Me.columnMRCCd.AllowDBNull = false
            ' MRCCd values are limited to 4 characters: "ABCD" is accepted and "ABCDE" is rejected
            ' when set.
            Me.columnMRCCd.MaxLength = 4
            Me.columnOrigAddSeqNr.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            ' Gives the table the same XML namespace that the dataset schema uses, so its elements
            ' serialize in that namespace.
            Me.Namespace = "http://tempuri.org/BenefitFamilyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewARFE2Row() As ARFE2Row
            ' The new row is detached and has this table's columns, and it joins the table only
            ' after AddARFE2Row or Rows.Add.
            Return CType(Me.NewRow,ARFE2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow builds every row through this override, so each row in the table is an
            ' ARFE2Row and the casts in Item and the event handlers hold.
            Return New ARFE2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use for arrays of rows it creates.
            Return GetType(ARFE2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, and the typed event is built and raised only when the
            ' hidden event delegate has subscribers, so no event object is created when nobody
            ' listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.ARFE2RowChangedEvent) Is Nothing) Then
                RaiseEvent ARFE2RowChanged(Me, New ARFE2RowChangeEvent(CType(e.Row,ARFE2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before a change is committed; a handler that throws here stops the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ARFE2RowChangingEvent) Is Nothing) Then
                RaiseEvent ARFE2RowChanging(Me, New ARFE2RowChangeEvent(CType(e.Row,ARFE2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time Deleted fires, the row's current values are no longer readable, so
            ' handlers should read original versions or keys taken during Deleting.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARFE2RowDeletedEvent) Is Nothing) Then
                RaiseEvent ARFE2RowDeleted(Me, New ARFE2RowChangeEvent(CType(e.Row,ARFE2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARFE2RowDeletingEvent) Is Nothing) Then
                RaiseEvent ARFE2RowDeleting(Me, New ARFE2RowChangeEvent(CType(e.Row,ARFE2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveARFE2Row(ByVal row As ARFE2Row)
            ' Removing takes the row out of the collection instead of marking it Deleted, so no
            ' delete remains pending for a later update of a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds an open complex type: the sequence accepts any XML Schema content and then
            ' diffgram content, and two attributes fix the dataset namespace and this table's type
            ' name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance is created only to read its namespace and its
            ' serializable schema.
            Dim ds As BenefitFamilyDataset = New BenefitFamilyDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded schema elements are allowed, with Lax processing, so content is
            ' validated only when a matching schema is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part must appear at least once, and MaxOccurs keeps its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ARFE2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the caller's set already has schemas for the dataset's target namespace, each
            ' one is compared byte for byte with this dataset's schema, so the same schema is
            ' never added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams are closed in the Finally block on every path, including the early
                ' Return inside the loop.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so a longer earlier
                        ' candidate leaves no bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot be identical, so the byte
                        ' loop runs only for equal lengths.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops at the first
                            ' mismatch or at the end of s1; the empty body is intended.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' For two identical 500-byte schemas, the loop ends with s1 at
                            ' position 500, equal to its length, so the type is returned; if the
                            ' bytes differed at byte 10, the position would be 11 and the next
                            ' candidate would be tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no identical schema was found, so the
            ' dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ARFD4DataTable
        Inherits Global.System.Data.TypedTableBase(Of ARFD4Row)
        
        ''' <summary>
        ''' The table name is set before the columns are built, and InitClass runs between BeginInit
        ''' and EndInit so the table finishes its column setup only once all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARFD4"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table; that table must belong to a DataSet,
        ''' because its DataSet's settings are read for comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's, so in the usual case this table keeps inheriting them from its own
            ' dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names as strings, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, because the table does not inherit
            ' them from the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds columns and rows from the serialized data, and
            ' InitVars then points the typed column fields at those rebuilt columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field bound by InitClass or InitVars, and it is Nothing before either has
        ''' run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        ''' <summary>
        ''' ARF_ID is read through the same bound-field pattern as IDColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARF_ID
            End Get
        End Property
        
    End Class
    
End Class
