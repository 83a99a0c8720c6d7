' Holds the typed BenefitFamily table of the BenefitFamilyDataset DataSet: a strongly typed
' DataColumn property per column, typed row indexing, row creation from a full set of values, and
' lookup by ID. The public constructor names the table and runs InitClass inside a
' BeginInit/EndInit span. The deserialization constructor and Clone call InitVars instead, which
' binds the column fields to columns already in the base Columns collection by name. Every column
' property returns one of those fields, so each depends on InitVars matching that column's name.
Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BenefitFamilyDataTable
        Inherits Global.System.Data.TypedTableBase(Of BenefitFamilyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Starts from an empty DataTable with no columns or rows; the name and schema are
            ' applied in the next steps.
            MyBase.New
            ' The name is set before initialization, so anything InitClass builds already belongs
            ' to a table called BenefitFamily.
            Me.TableName = "BenefitFamily"
            ' BeginInit and EndInit bracket InitClass so DataTable can defer some schema work,
            ' such as column expressions and constraints, until EndInit rather than checking after
            ' each single change.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Reads table.DataSet without a null check, so the source table must belong to a
            ' DataSet or this line throws NullReferenceException. The value is copied only when it
            ' differs from the DataSet, so in the usual case the new table keeps following
            ' whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, a table set to "fr-FR" inside a
            ' DataSet using "en-US" gives different strings, so fr-FR is copied; a table that
            ' matches its DataSet copies nothing and keeps inheriting.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same rule as above: only a namespace that overrides the DataSet's namespace is
            ' copied.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values, because they do not
            ' follow a DataSet-level setting.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base DataTable rebuilds the schema and rows from the serialized data, but the
            ' typed column fields are not filled in by that step.
            MyBase.New(info, context)
            ' Points every column field at the columns the base constructor just restored; without
            ' it, each column property here would return Nothing after deserialization.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field InitVars bound, which is Nothing if InitVars has not run or
                ' the table has no column with this exact name. The DataRow indexer rejects a
                ' column from another table, so take this from the same table instance as the row,
                ' not from a clone.
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FFFamilyIDColumn() As Global.System.Data.DataColumn
            Get
                ' Like every column property here, this gives a stable DataColumn for the indexer,
                ' Compute and similar calls, so renaming a column in the schema only means
                ' updating the name string in InitVars.
                Return Me.columnFFFamilyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HomePhoneAreaCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhoneAreaCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HomePhoneNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhoneNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DoNotCallInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoNotCallIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DoNotMailInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoNotMailIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AltPhoneAreaCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltPhoneAreaCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AltPhoneNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltPhoneNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AltPhoneOwnerCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltPhoneOwnerCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvestigatorCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvestigatorCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutputLanguageCdColumn() As Global.System.Data.DataColumn
            Get
                ' OutputLanguageCd and SpokenLanguageCd are separate columns; each is read and
                ' written on its own through its own property.
                Return Me.columnOutputLanguageCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MotherEducationCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotherEducationCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpokenLanguageCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpokenLanguageCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Educator_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEducator_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFPC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NeedInterpreterInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeedInterpreterIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefOrg_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefOrg_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferralOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferralOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreferredAppointmentTimeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreferredAppointmentTimeCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreferredAppointmentDayCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreferredAppointmentDayCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreferredStaffPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreferredStaffPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                ' The insert and modify pairs (staff ID plus date) are ordinary columns. They are
                ' set only through the row values passed in, and nothing in this table fills them
                ' automatically.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferredToWICCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferredToWICCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrganizationTypeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganizationTypeCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HomePhoneTypeInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhoneTypeIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DoNotTextHomeInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoNotTextHomeIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AltPhoneTypeInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltPhoneTypeIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DoNotCallAlternateInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoNotCallAlternateIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DoNotTextAlternateInColumn() As Global.System.Data.DataColumn
            Get
                ' Last of the 33 column properties; its field is bound by the final lookup in
                ' InitVars, and its value is the last element of the array in AddBenefitFamilyRow.
                Return Me.columnDoNotTextAlternateIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked deleted but not
                ' yet accepted. Browsable(False) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BenefitFamilyRow
            Get
                ' Rows(index) throws IndexOutOfRangeException for an index outside 0 to Count - 1.
                ' The result is cast to BenefitFamilyRow so callers get typed members without
                ' casting themselves.
                Return CType(Me.Rows(index),BenefitFamilyRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Four events typed with BenefitFamilyRowChangeEventHandler: changing and changed,
        ''' deleting and deleted, so a subscriber can act before or after each kind of change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BenefitFamilyRowChanging As BenefitFamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BenefitFamilyRowChanged As BenefitFamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BenefitFamilyRowDeleting As BenefitFamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BenefitFamilyRowDeleted As BenefitFamilyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBenefitFamilyRow(ByVal row As BenefitFamilyRow)
            ' Rows.Add throws ArgumentException if the row already belongs to a table, and throws
            ' if adding it breaks a constraint on the table, such as a duplicate key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBenefitFamilyRow( _
                    ByVal ID As System.Guid,  _
                    ByVal FFFamilyID As Integer,  _
                    ByVal HomePhoneAreaCd As String,  _
                    ByVal HomePhoneNr As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal DoNotCallIn As Boolean,  _
                    ByVal DoNotMailIn As Boolean,  _
                    ByVal AltPhoneAreaCd As String,  _
                    ByVal AltPhoneNr As String,  _
                    ByVal AltPhoneOwnerCd As String,  _
                    ByVal InvestigatorCd As String,  _
                    ByVal OutputLanguageCd As String,  _
                    ByVal MotherEducationCd As String,  _
                    ByVal SpokenLanguageCd As String,  _
                    ByVal Educator_ID As System.Guid,  _
                    ByVal BFPC_ID As System.Guid,  _
                    ByVal NeedInterpreterIn As Boolean,  _
                    ByVal RefOrg_ID As System.Guid,  _
                    ByVal ReferralOther As String,  _
                    ByVal PreferredAppointmentTimeCd As String,  _
                    ByVal PreferredAppointmentDayCd As String,  _
                    ByVal PreferredStaffPerson As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ReferredToWICCd As String,  _
                    ByVal OrganizationTypeCd As String,  _
                    ByVal HomePhoneTypeIn As Boolean,  _
                    ByVal DoNotTextHomeIn As Boolean,  _
                    ByVal AltPhoneTypeIn As Boolean,  _
                    ByVal DoNotCallAlternateIn As Boolean,  _
                    ByVal DoNotTextAlternateIn As Boolean) As BenefitFamilyRow
            ' NewRow gives a detached row that already has this table's schema and column
            ' defaults; it is not in Rows until the Add below.
            Dim rowBenefitFamilyRow As BenefitFamilyRow = CType(Me.NewRow,BenefitFamilyRow)
            ' ItemArray assigns by column position, so this order must match the column order that
            ' InitVars binds: 33 values from ID to DoNotTextAlternateIn. Guid, Boolean and Date
            ' parameters are value types and can never carry DBNull, so this overload always
            ' stores a real value in those columns.
            Dim columnValuesArray() As Object = New Object() {ID, FFFamilyID, HomePhoneAreaCd, HomePhoneNr, EmailAddress, DoNotCallIn, DoNotMailIn, AltPhoneAreaCd, AltPhoneNr, AltPhoneOwnerCd, InvestigatorCd, OutputLanguageCd, MotherEducationCd, SpokenLanguageCd, Educator_ID, BFPC_ID, NeedInterpreterIn, RefOrg_ID, ReferralOther, PreferredAppointmentTimeCd, PreferredAppointmentDayCd, PreferredStaffPerson, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ReferredToWICCd, OrganizationTypeCd, HomePhoneTypeIn, DoNotTextHomeIn, AltPhoneTypeIn, DoNotCallAlternateIn, DoNotTextAlternateIn}
            ' An element that is Nothing is skipped, so that column keeps the default set by
            ' NewRow instead of being cleared. A value that cannot be converted to its column's
            ' type throws here, before the row joins the table.
            rowBenefitFamilyRow.ItemArray = columnValuesArray
            ' Adding runs the table's constraint checks; a failure throws and leaves the row
            ' detached, so nothing is returned.
            Me.Rows.Add(rowBenefitFamilyRow)
            ' Returns the same object that is now in Rows, so later edits through it change the
            ' stored row.
            Return rowBenefitFamilyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As BenefitFamilyRow
            ' Rows.Find searches by primary key; it throws MissingPrimaryKeyException if the table
            ' has no key, and the one-element array works only when the key is made up of ID
            ' alone. When no row matches, Find returns Nothing, and the cast passes that through.
            Return CType(Me.Rows.Find(New Object() {ID}),BenefitFamilyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but no rows onto a new instance made by
            ' CreateInstance below, so the cast to BenefitFamilyDataTable succeeds.
            Dim cln As BenefitFamilyDataTable = CType(MyBase.Clone,BenefitFamilyDataTable)
            ' Rebinds the clone's column fields to the clone's own column objects, so its column
            ' properties return columns that work with its rows.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base DataTable operations such as Clone and Copy create the typed table instead
            ' of a plain DataTable.
            Return New BenefitFamilyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by its exact name; a name that does not match the schema leaves
            ' its field, and the matching property, as Nothing with no error raised.
            Me.columnID = MyBase.Columns("ID")
            Me.columnFFFamilyID = MyBase.Columns("FFFamilyID")
            Me.columnHomePhoneAreaCd = MyBase.Columns("HomePhoneAreaCd")
            Me.columnHomePhoneNr = MyBase.Columns("HomePhoneNr")
            Me.columnEmailAddress = MyBase.Columns("EmailAddress")
            Me.columnDoNotCallIn = MyBase.Columns("DoNotCallIn")
            Me.columnDoNotMailIn = MyBase.Columns("DoNotMailIn")
            Me.columnAltPhoneAreaCd = MyBase.Columns("AltPhoneAreaCd")
            Me.columnAltPhoneNr = MyBase.Columns("AltPhoneNr")
            Me.columnAltPhoneOwnerCd = MyBase.Columns("AltPhoneOwnerCd")
            Me.columnInvestigatorCd = MyBase.Columns("InvestigatorCd")
            Me.columnOutputLanguageCd = MyBase.Columns("OutputLanguageCd")
            Me.columnMotherEducationCd = MyBase.Columns("MotherEducationCd")
            Me.columnSpokenLanguageCd = MyBase.Columns("SpokenLanguageCd")
            Me.columnEducator_ID = MyBase.Columns("Educator_ID")
            Me.columnBFPC_ID = MyBase.Columns("BFPC_ID")
            Me.columnNeedInterpreterIn = MyBase.Columns("NeedInterpreterIn")
            Me.columnRefOrg_ID = MyBase.Columns("RefOrg_ID")
            Me.columnReferralOther = MyBase.Columns("ReferralOther")
            Me.columnPreferredAppointmentTimeCd = MyBase.Columns("PreferredAppointmentTimeCd")
            Me.columnPreferredAppointmentDayCd = MyBase.Columns("PreferredAppointmentDayCd")
            Me.columnPreferredStaffPerson = MyBase.Columns("PreferredStaffPerson")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnReferredToWICCd = MyBase.Columns("ReferredToWICCd")
            Me.columnOrganizationTypeCd = MyBase.Columns("OrganizationTypeCd")
            Me.columnHomePhoneTypeIn = MyBase.Columns("HomePhoneTypeIn")
            Me.columnDoNotTextHomeIn = MyBase.Columns("DoNotTextHomeIn")
            Me.columnAltPhoneTypeIn = MyBase.Columns("AltPhoneTypeIn")
            Me.columnDoNotCallAlternateIn = MyBase.Columns("DoNotCallAlternateIn")
            ' Binds the last of the 33 fields; its position and name must stay in step with the
            ' value array in AddBenefitFamilyRow and the column order of the schema.
            Me.columnDoNotTextAlternateIn = MyBase.Columns("DoNotTextAlternateIn")
        End Sub
        
    End Class
    
End Class
