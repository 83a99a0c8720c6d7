Option Strict Off
Option Explicit On

Partial Public Class CertificationSnapshotDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CertificationSnapshotDataTable
        Inherits Global.System.Data.TypedTableBase(Of CertificationSnapshotRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIIssuanceCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIIssuanceCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HispanicInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHispanicIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SexCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSexCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FoodStampInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodStampIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MedicalAssistanceInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalAssistanceIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MedicalAssistanceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalAssistanceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EligStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEligStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParticipantTypeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticipantTypeCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PhysicallySeenCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicallySeenCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProofOfAdjunctEligCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProofOfAdjunctEligCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProofOfIdentityCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProofOfIdentityCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TANFInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTANFIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrepregnancyWtLBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrepregnancyWtLB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PregnancyWeightGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregnancyWeightGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RisksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRisks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HighRiskInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighRiskIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModelRxNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelRxName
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
        Public ReadOnly Property AnthCollectedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnthCollectedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnthRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnthRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApplicationDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicationDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VOCLastCertBegDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOCLastCertBegDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VOCLastCertEndDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOCLastCertEndDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CollectionDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectionDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BWRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBWRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoricalEligibilityEndDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoricalEligibilityEndDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CertificationEndDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificationEndDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CertificationStartDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificationStartDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FAddEffectiveDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAddEffectiveDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ResidencyRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidencyRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncDetailRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncDetailRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MVRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMVRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PTypRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTypRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EligRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEligRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActualDeliveryDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualDeliveryDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PregEffectiveDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregEffectiveDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpectedDeliveryDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpectedDeliveryDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RiskRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMenstrualPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMenstrualPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BirthDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GestationalAgeAdjustmentWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestationalAgeAdjustmentWeek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CertificationSnapshotRow
            Get
                Return CType(Me.Rows(index),CertificationSnapshotRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCertificationSnapshotRow(ByVal row As CertificationSnapshotRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCertificationSnapshotRow( _
                    ByVal ID As System.Guid,  _
                    ByVal FMem_ID As System.Guid,  _
                    ByVal HeightInches As Decimal,  _
                    ByVal BirthHeightInches As Decimal,  _
                    ByVal BirthWeightLBS As Decimal,  _
                    ByVal WeightLBS As Decimal,  _
                    ByVal AnthStfpID As System.Guid,  _
                    ByVal ApplicationTypeCd As String,  _
                    ByVal Hematocrit As Decimal,  _
                    ByVal Hemoglobin As Decimal,  _
                    ByVal NoTestPerformedCd As String,  _
                    ByVal BWStfpID As System.Guid,  _
                    ByVal BFEverIn As Boolean,  _
                    ByVal BFNowIn As Boolean,  _
                    ByVal BFActionCd As String,  _
                    ByVal CertStfpID As System.Guid,  _
                    ByVal CertTypeCd As String,  _
                    ByVal CertificationCategoryCd As String,  _
                    ByVal City As String,  _
                    ByVal CountyNm As String,  _
                    ByVal State As String,  _
                    ByVal StreetAddrLine1 As String,  _
                    ByVal ZipCode As String,  _
                    ByVal FFMemberID As Integer,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal PGFirstName As String,  _
                    ByVal PGLastName As String,  _
                    ByVal IncomeFamilyDesc As String,  _
                    ByVal TotalYearlyIncomeAmt As Decimal,  _
                    ByVal HouseholdSizeNr As Short,  _
                    ByVal ProofOfAddressCd As String,  _
                    ByVal ProofOfIncCd As String,  _
                    ByVal IncStfpID As System.Guid,  _
                    ByVal ApplyIn As Boolean,  _
                    ByVal RegisterIn As Boolean,  _
                    ByVal FIIssuanceCd As String,  _
                    ByVal HispanicIn As Boolean,  _
                    ByVal SexCd As String,  _
                    ByVal FoodStampIn As Boolean,  _
                    ByVal MedicalAssistanceIn As Boolean,  _
                    ByVal MedicalAssistanceID As String,  _
                    ByVal EligStfpID As System.Guid,  _
                    ByVal ParticipantTypeCd As String,  _
                    ByVal PhysicallySeenCd As String,  _
                    ByVal ProofOfAdjunctEligCd As String,  _
                    ByVal ProofOfIdentityCd As String,  _
                    ByVal IDStfpID As System.Guid,  _
                    ByVal TANFIn As Boolean,  _
                    ByVal PrepregnancyWtLB As Decimal,  _
                    ByVal PregnancyWeightGain As Decimal,  _
                    ByVal Risks As String,  _
                    ByVal HighRiskIn As Boolean,  _
                    ByVal Priority As Byte,  _
                    ByVal Races As String,  _
                    ByVal ModelRxName As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal AnthCollectedDt As System.DateTimeOffset,  _
                    ByVal AnthRecordedDt As System.DateTimeOffset,  _
                    ByVal ApplicationDt As System.DateTimeOffset,  _
                    ByVal VOCLastCertBegDt As System.DateTimeOffset,  _
                    ByVal VOCLastCertEndDt As System.DateTimeOffset,  _
                    ByVal CollectionDt As System.DateTimeOffset,  _
                    ByVal BWRecordedDt As System.DateTimeOffset,  _
                    ByVal BFRecordedDt As System.DateTimeOffset,  _
                    ByVal CategoricalEligibilityEndDt As System.DateTimeOffset,  _
                    ByVal CertificationEndDt As System.DateTimeOffset,  _
                    ByVal CertificationStartDt As System.DateTimeOffset,  _
                    ByVal FAddEffectiveDt As System.DateTimeOffset,  _
                    ByVal ResidencyRecordedDt As System.DateTimeOffset,  _
                    ByVal IncDetailRecordedDt As System.DateTimeOffset,  _
                    ByVal MVRecordedDt As System.DateTimeOffset,  _
                    ByVal PTypRecordedDt As System.DateTimeOffset,  _
                    ByVal EligRecordedDt As System.DateTimeOffset,  _
                    ByVal ActualDeliveryDt As System.DateTimeOffset,  _
                    ByVal PregEffectiveDt As System.DateTimeOffset,  _
                    ByVal ExpectedDeliveryDt As System.DateTimeOffset,  _
                    ByVal RiskRecordedDt As System.DateTimeOffset,  _
                    ByVal LastMenstrualPeriod As System.DateTimeOffset,  _
                    ByVal BirthDt As System.DateTimeOffset,  _
                    ByVal GestationalAgeAdjustmentWeek As Decimal) As CertificationSnapshotRow
            Dim rowCertificationSnapshotRow As CertificationSnapshotRow = CType(Me.NewRow,CertificationSnapshotRow)
            Dim columnValuesArray() As Object = New Object() {ID, FMem_ID, HeightInches, BirthHeightInches, BirthWeightLBS, WeightLBS, AnthStfpID, ApplicationTypeCd, Hematocrit, Hemoglobin, NoTestPerformedCd, BWStfpID, BFEverIn, BFNowIn, BFActionCd, CertStfpID, CertTypeCd, CertificationCategoryCd, City, CountyNm, State, StreetAddrLine1, ZipCode, FFMemberID, FirstName, LastName, PGFirstName, PGLastName, IncomeFamilyDesc, TotalYearlyIncomeAmt, HouseholdSizeNr, ProofOfAddressCd, ProofOfIncCd, IncStfpID, ApplyIn, RegisterIn, FIIssuanceCd, HispanicIn, SexCd, FoodStampIn, MedicalAssistanceIn, MedicalAssistanceID, EligStfpID, ParticipantTypeCd, PhysicallySeenCd, ProofOfAdjunctEligCd, ProofOfIdentityCd, IDStfpID, TANFIn, PrepregnancyWtLB, PregnancyWeightGain, Risks, HighRiskIn, Priority, Races, ModelRxName, InsertStfpID, InsertDt, AnthCollectedDt, AnthRecordedDt, ApplicationDt, VOCLastCertBegDt, VOCLastCertEndDt, CollectionDt, BWRecordedDt, BFRecordedDt, CategoricalEligibilityEndDt, CertificationEndDt, CertificationStartDt, FAddEffectiveDt, ResidencyRecordedDt, IncDetailRecordedDt, MVRecordedDt, PTypRecordedDt, EligRecordedDt, ActualDeliveryDt, PregEffectiveDt, ExpectedDeliveryDt, RiskRecordedDt, LastMenstrualPeriod, BirthDt, GestationalAgeAdjustmentWeek}
            rowCertificationSnapshotRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCertificationSnapshotRow)
            Return rowCertificationSnapshotRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As CertificationSnapshotRow
            Return CType(Me.Rows.Find(New Object() {ID}),CertificationSnapshotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CertificationSnapshotDataTable = CType(MyBase.Clone,CertificationSnapshotDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CertificationSnapshotDataTable()
        End Function
        
    End Class
    
End Class
