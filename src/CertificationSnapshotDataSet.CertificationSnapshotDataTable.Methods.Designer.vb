Partial Public Class CertificationSnapshotDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CertificationSnapshotDataTable
        Inherits Global.System.Data.TypedTableBase(Of CertificationSnapshotRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFMem_ID = MyBase.Columns("FMem_ID")
            Me.columnHeightInches = MyBase.Columns("HeightInches")
            Me.columnBirthHeightInches = MyBase.Columns("BirthHeightInches")
            Me.columnBirthWeightLBS = MyBase.Columns("BirthWeightLBS")
            Me.columnWeightLBS = MyBase.Columns("WeightLBS")
            Me.columnAnthStfpID = MyBase.Columns("AnthStfpID")
            Me.columnApplicationTypeCd = MyBase.Columns("ApplicationTypeCd")
            Me.columnHematocrit = MyBase.Columns("Hematocrit")
            Me.columnHemoglobin = MyBase.Columns("Hemoglobin")
            Me.columnNoTestPerformedCd = MyBase.Columns("NoTestPerformedCd")
            Me.columnBWStfpID = MyBase.Columns("BWStfpID")
            Me.columnBFEverIn = MyBase.Columns("BFEverIn")
            Me.columnBFNowIn = MyBase.Columns("BFNowIn")
            Me.columnBFActionCd = MyBase.Columns("BFActionCd")
            Me.columnCertStfpID = MyBase.Columns("CertStfpID")
            Me.columnCertTypeCd = MyBase.Columns("CertTypeCd")
            Me.columnCertificationCategoryCd = MyBase.Columns("CertificationCategoryCd")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCountyNm = MyBase.Columns("CountyNm")
            Me.columnState = MyBase.Columns("State")
            Me.columnStreetAddrLine1 = MyBase.Columns("StreetAddrLine1")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnFFMemberID = MyBase.Columns("FFMemberID")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnPGFirstName = MyBase.Columns("PGFirstName")
            Me.columnPGLastName = MyBase.Columns("PGLastName")
            Me.columnIncomeFamilyDesc = MyBase.Columns("IncomeFamilyDesc")
            Me.columnTotalYearlyIncomeAmt = MyBase.Columns("TotalYearlyIncomeAmt")
            Me.columnHouseholdSizeNr = MyBase.Columns("HouseholdSizeNr")
            Me.columnProofOfAddressCd = MyBase.Columns("ProofOfAddressCd")
            Me.columnProofOfIncCd = MyBase.Columns("ProofOfIncCd")
            Me.columnIncStfpID = MyBase.Columns("IncStfpID")
            Me.columnApplyIn = MyBase.Columns("ApplyIn")
            Me.columnRegisterIn = MyBase.Columns("RegisterIn")
            Me.columnFIIssuanceCd = MyBase.Columns("FIIssuanceCd")
            Me.columnHispanicIn = MyBase.Columns("HispanicIn")
            Me.columnSexCd = MyBase.Columns("SexCd")
            Me.columnFoodStampIn = MyBase.Columns("FoodStampIn")
            Me.columnMedicalAssistanceIn = MyBase.Columns("MedicalAssistanceIn")
            Me.columnMedicalAssistanceID = MyBase.Columns("MedicalAssistanceID")
            Me.columnEligStfpID = MyBase.Columns("EligStfpID")
            Me.columnParticipantTypeCd = MyBase.Columns("ParticipantTypeCd")
            Me.columnPhysicallySeenCd = MyBase.Columns("PhysicallySeenCd")
            Me.columnProofOfAdjunctEligCd = MyBase.Columns("ProofOfAdjunctEligCd")
            Me.columnProofOfIdentityCd = MyBase.Columns("ProofOfIdentityCd")
            Me.columnIDStfpID = MyBase.Columns("IDStfpID")
            Me.columnTANFIn = MyBase.Columns("TANFIn")
            Me.columnPrepregnancyWtLB = MyBase.Columns("PrepregnancyWtLB")
            Me.columnPregnancyWeightGain = MyBase.Columns("PregnancyWeightGain")
            Me.columnRisks = MyBase.Columns("Risks")
            Me.columnHighRiskIn = MyBase.Columns("HighRiskIn")
            Me.columnPriority = MyBase.Columns("Priority")
            Me.columnRaces = MyBase.Columns("Races")
            Me.columnModelRxName = MyBase.Columns("ModelRxName")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnAnthCollectedDt = MyBase.Columns("AnthCollectedDt")
            Me.columnAnthRecordedDt = MyBase.Columns("AnthRecordedDt")
            Me.columnApplicationDt = MyBase.Columns("ApplicationDt")
            Me.columnVOCLastCertBegDt = MyBase.Columns("VOCLastCertBegDt")
            Me.columnVOCLastCertEndDt = MyBase.Columns("VOCLastCertEndDt")
            Me.columnCollectionDt = MyBase.Columns("CollectionDt")
            Me.columnBWRecordedDt = MyBase.Columns("BWRecordedDt")
            Me.columnBFRecordedDt = MyBase.Columns("BFRecordedDt")
            Me.columnCategoricalEligibilityEndDt = MyBase.Columns("CategoricalEligibilityEndDt")
            Me.columnCertificationEndDt = MyBase.Columns("CertificationEndDt")
            Me.columnCertificationStartDt = MyBase.Columns("CertificationStartDt")
            Me.columnFAddEffectiveDt = MyBase.Columns("FAddEffectiveDt")
            Me.columnResidencyRecordedDt = MyBase.Columns("ResidencyRecordedDt")
            Me.columnIncDetailRecordedDt = MyBase.Columns("IncDetailRecordedDt")
            Me.columnMVRecordedDt = MyBase.Columns("MVRecordedDt")
            Me.columnPTypRecordedDt = MyBase.Columns("PTypRecordedDt")
            Me.columnEligRecordedDt = MyBase.Columns("EligRecordedDt")
            Me.columnActualDeliveryDt = MyBase.Columns("ActualDeliveryDt")
            Me.columnPregEffectiveDt = MyBase.Columns("PregEffectiveDt")
            Me.columnExpectedDeliveryDt = MyBase.Columns("ExpectedDeliveryDt")
            Me.columnRiskRecordedDt = MyBase.Columns("RiskRecordedDt")
            Me.columnLastMenstrualPeriod = MyBase.Columns("LastMenstrualPeriod")
            Me.columnBirthDt = MyBase.Columns("BirthDt")
            Me.columnGestationalAgeAdjustmentWeek = MyBase.Columns("GestationalAgeAdjustmentWeek")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFMem_ID = New Global.System.Data.DataColumn("FMem_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMem_ID)
            Me.columnHeightInches = New Global.System.Data.DataColumn("HeightInches", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeightInches)
            Me.columnBirthHeightInches = New Global.System.Data.DataColumn("BirthHeightInches", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthHeightInches)
            Me.columnBirthWeightLBS = New Global.System.Data.DataColumn("BirthWeightLBS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthWeightLBS)
            Me.columnWeightLBS = New Global.System.Data.DataColumn("WeightLBS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightLBS)
            Me.columnAnthStfpID = New Global.System.Data.DataColumn("AnthStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnthStfpID)
            Me.columnApplicationTypeCd = New Global.System.Data.DataColumn("ApplicationTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicationTypeCd)
            Me.columnHematocrit = New Global.System.Data.DataColumn("Hematocrit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHematocrit)
            Me.columnHemoglobin = New Global.System.Data.DataColumn("Hemoglobin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHemoglobin)
            Me.columnNoTestPerformedCd = New Global.System.Data.DataColumn("NoTestPerformedCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoTestPerformedCd)
            Me.columnBWStfpID = New Global.System.Data.DataColumn("BWStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBWStfpID)
            Me.columnBFEverIn = New Global.System.Data.DataColumn("BFEverIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFEverIn)
            Me.columnBFNowIn = New Global.System.Data.DataColumn("BFNowIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFNowIn)
            Me.columnBFActionCd = New Global.System.Data.DataColumn("BFActionCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFActionCd)
            Me.columnCertStfpID = New Global.System.Data.DataColumn("CertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertStfpID)
            Me.columnCertTypeCd = New Global.System.Data.DataColumn("CertTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertTypeCd)
            Me.columnCertificationCategoryCd = New Global.System.Data.DataColumn("CertificationCategoryCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificationCategoryCd)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCountyNm = New Global.System.Data.DataColumn("CountyNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountyNm)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnStreetAddrLine1 = New Global.System.Data.DataColumn("StreetAddrLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreetAddrLine1)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnFFMemberID = New Global.System.Data.DataColumn("FFMemberID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFMemberID)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnPGFirstName = New Global.System.Data.DataColumn("PGFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPGFirstName)
            Me.columnPGLastName = New Global.System.Data.DataColumn("PGLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPGLastName)
            Me.columnIncomeFamilyDesc = New Global.System.Data.DataColumn("IncomeFamilyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeFamilyDesc)
            Me.columnTotalYearlyIncomeAmt = New Global.System.Data.DataColumn("TotalYearlyIncomeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYearlyIncomeAmt)
            Me.columnHouseholdSizeNr = New Global.System.Data.DataColumn("HouseholdSizeNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseholdSizeNr)
            Me.columnProofOfAddressCd = New Global.System.Data.DataColumn("ProofOfAddressCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProofOfAddressCd)
            Me.columnProofOfIncCd = New Global.System.Data.DataColumn("ProofOfIncCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProofOfIncCd)
            Me.columnIncStfpID = New Global.System.Data.DataColumn("IncStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncStfpID)
            Me.columnApplyIn = New Global.System.Data.DataColumn("ApplyIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyIn)
            Me.columnRegisterIn = New Global.System.Data.DataColumn("RegisterIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterIn)
            Me.columnFIIssuanceCd = New Global.System.Data.DataColumn("FIIssuanceCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIIssuanceCd)
            Me.columnHispanicIn = New Global.System.Data.DataColumn("HispanicIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHispanicIn)
            Me.columnSexCd = New Global.System.Data.DataColumn("SexCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSexCd)
            Me.columnFoodStampIn = New Global.System.Data.DataColumn("FoodStampIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoodStampIn)
            Me.columnMedicalAssistanceIn = New Global.System.Data.DataColumn("MedicalAssistanceIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalAssistanceIn)
            Me.columnMedicalAssistanceID = New Global.System.Data.DataColumn("MedicalAssistanceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalAssistanceID)
            Me.columnEligStfpID = New Global.System.Data.DataColumn("EligStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEligStfpID)
            Me.columnParticipantTypeCd = New Global.System.Data.DataColumn("ParticipantTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticipantTypeCd)
            Me.columnPhysicallySeenCd = New Global.System.Data.DataColumn("PhysicallySeenCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicallySeenCd)
            Me.columnProofOfAdjunctEligCd = New Global.System.Data.DataColumn("ProofOfAdjunctEligCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProofOfAdjunctEligCd)
            Me.columnProofOfIdentityCd = New Global.System.Data.DataColumn("ProofOfIdentityCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProofOfIdentityCd)
            Me.columnIDStfpID = New Global.System.Data.DataColumn("IDStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDStfpID)
            Me.columnTANFIn = New Global.System.Data.DataColumn("TANFIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTANFIn)
            Me.columnPrepregnancyWtLB = New Global.System.Data.DataColumn("PrepregnancyWtLB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepregnancyWtLB)
            Me.columnPregnancyWeightGain = New Global.System.Data.DataColumn("PregnancyWeightGain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregnancyWeightGain)
            Me.columnRisks = New Global.System.Data.DataColumn("Risks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRisks)
            Me.columnHighRiskIn = New Global.System.Data.DataColumn("HighRiskIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighRiskIn)
            Me.columnPriority = New Global.System.Data.DataColumn("Priority", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriority)
            Me.columnRaces = New Global.System.Data.DataColumn("Races", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaces)
            Me.columnModelRxName = New Global.System.Data.DataColumn("ModelRxName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelRxName)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnAnthCollectedDt = New Global.System.Data.DataColumn("AnthCollectedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnthCollectedDt)
            Me.columnAnthRecordedDt = New Global.System.Data.DataColumn("AnthRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnthRecordedDt)
            Me.columnApplicationDt = New Global.System.Data.DataColumn("ApplicationDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicationDt)
            Me.columnVOCLastCertBegDt = New Global.System.Data.DataColumn("VOCLastCertBegDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOCLastCertBegDt)
            Me.columnVOCLastCertEndDt = New Global.System.Data.DataColumn("VOCLastCertEndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOCLastCertEndDt)
            Me.columnCollectionDt = New Global.System.Data.DataColumn("CollectionDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectionDt)
            Me.columnBWRecordedDt = New Global.System.Data.DataColumn("BWRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBWRecordedDt)
            Me.columnBFRecordedDt = New Global.System.Data.DataColumn("BFRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFRecordedDt)
            Me.columnCategoricalEligibilityEndDt = New Global.System.Data.DataColumn("CategoricalEligibilityEndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoricalEligibilityEndDt)
            Me.columnCertificationEndDt = New Global.System.Data.DataColumn("CertificationEndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificationEndDt)
            Me.columnCertificationStartDt = New Global.System.Data.DataColumn("CertificationStartDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificationStartDt)
            Me.columnFAddEffectiveDt = New Global.System.Data.DataColumn("FAddEffectiveDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAddEffectiveDt)
            Me.columnResidencyRecordedDt = New Global.System.Data.DataColumn("ResidencyRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidencyRecordedDt)
            Me.columnIncDetailRecordedDt = New Global.System.Data.DataColumn("IncDetailRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncDetailRecordedDt)
            Me.columnMVRecordedDt = New Global.System.Data.DataColumn("MVRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVRecordedDt)
            Me.columnPTypRecordedDt = New Global.System.Data.DataColumn("PTypRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTypRecordedDt)
            Me.columnEligRecordedDt = New Global.System.Data.DataColumn("EligRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEligRecordedDt)
            Me.columnActualDeliveryDt = New Global.System.Data.DataColumn("ActualDeliveryDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualDeliveryDt)
            Me.columnPregEffectiveDt = New Global.System.Data.DataColumn("PregEffectiveDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregEffectiveDt)
            Me.columnExpectedDeliveryDt = New Global.System.Data.DataColumn("ExpectedDeliveryDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpectedDeliveryDt)
            Me.columnRiskRecordedDt = New Global.System.Data.DataColumn("RiskRecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskRecordedDt)
            Me.columnLastMenstrualPeriod = New Global.System.Data.DataColumn("LastMenstrualPeriod", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMenstrualPeriod)
            Me.columnBirthDt = New Global.System.Data.DataColumn("BirthDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDt)
            Me.columnGestationalAgeAdjustmentWeek = New Global.System.Data.DataColumn("GestationalAgeAdjustmentWeek", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestationalAgeAdjustmentWeek)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnApplicationTypeCd.MaxLength = 4
            Me.columnNoTestPerformedCd.MaxLength = 4
            Me.columnBFEverIn.AllowDBNull = false
            Me.columnBFNowIn.AllowDBNull = false
            Me.columnBFActionCd.MaxLength = 4
            Me.columnCertTypeCd.MaxLength = 4
            Me.columnCertificationCategoryCd.MaxLength = 4
            Me.columnCity.MaxLength = 30
            Me.columnCountyNm.MaxLength = 13
            Me.columnState.MaxLength = 2
            Me.columnStreetAddrLine1.MaxLength = 30
            Me.columnZipCode.MaxLength = 5
            Me.columnFirstName.MaxLength = 30
            Me.columnLastName.MaxLength = 30
            Me.columnPGFirstName.MaxLength = 30
            Me.columnPGLastName.MaxLength = 30
            Me.columnIncomeFamilyDesc.MaxLength = 40
            Me.columnProofOfAddressCd.MaxLength = 4
            Me.columnProofOfIncCd.MaxLength = 50
            Me.columnRegisterIn.AllowDBNull = false
            Me.columnFIIssuanceCd.MaxLength = 4
            Me.columnSexCd.MaxLength = 4
            Me.columnFoodStampIn.AllowDBNull = false
            Me.columnMedicalAssistanceIn.AllowDBNull = false
            Me.columnMedicalAssistanceID.MaxLength = 12
            Me.columnParticipantTypeCd.MaxLength = 4
            Me.columnPhysicallySeenCd.MaxLength = 4
            Me.columnProofOfAdjunctEligCd.MaxLength = 4
            Me.columnProofOfIdentityCd.MaxLength = 4
            Me.columnTANFIn.AllowDBNull = false
            Me.columnRisks.MaxLength = 500
            Me.columnHighRiskIn.AllowDBNull = false
            Me.columnRaces.MaxLength = 100
            Me.columnModelRxName.MaxLength = 70
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCertificationSnapshotRow() As CertificationSnapshotRow
            Return CType(Me.NewRow,CertificationSnapshotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CertificationSnapshotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CertificationSnapshotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CertificationSnapshotRowChanged(Me, New CertificationSnapshotRowChangeEvent(CType(e.Row,CertificationSnapshotRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CertificationSnapshotRowChanging(Me, New CertificationSnapshotRowChangeEvent(CType(e.Row,CertificationSnapshotRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CertificationSnapshotRowDeleted(Me, New CertificationSnapshotRowChangeEvent(CType(e.Row,CertificationSnapshotRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CertificationSnapshotRowDeleting(Me, New CertificationSnapshotRowChangeEvent(CType(e.Row,CertificationSnapshotRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCertificationSnapshotRow(ByVal row As CertificationSnapshotRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
