Option Strict Off
Option Explicit On

Imports TALMEBEX.Services.ClinicServices.Datasets.BenefitFamilyDatasetTableAdapters

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet

    Public Sub FillBenefitFamilyDataset(ByVal id As Guid, ByVal isEBTState As Boolean, ByVal isMergeUtility As Boolean, ByVal isFarmersMarketState As Boolean, ByVal certSnapshotIds As String)
        Dim tableAdapter As BenefitFamilyTableAdapter

        tableAdapter = New BenefitFamilyTableAdapter()
        tableAdapter.Fill(Me.BenefitFamily, id)
        tableAdapter.Connection.Close()
        tableAdapter.Dispose()

        Dim FamilyMemberTa As FamilyMemberTableAdapter

        FamilyMemberTa = New FamilyMemberTableAdapter()
        FamilyMemberTa.Fill(Me.FamilyMember, id)
        FamilyMemberTa.Connection.Close()
        FamilyMemberTa.Dispose()

        Dim FamilyClinicTa As FamilyClinicTableAdapter

        FamilyClinicTa = New FamilyClinicTableAdapter()
        FamilyClinicTa.Fill(Me.FamilyClinic, id)
        FamilyClinicTa.Connection.Close()
        FamilyClinicTa.Dispose()

        Dim FamilyAddressTa As FamilyAddressTableAdapter

        FamilyAddressTa = New FamilyAddressTableAdapter()
        FamilyAddressTa.Fill(Me.FamilyAddress, id)
        FamilyAddressTa.Connection.Close()
        FamilyAddressTa.Dispose()

        Dim FamilyReferralTa As FamilyReferralTableAdapter

        FamilyReferralTa = New FamilyReferralTableAdapter()
        FamilyReferralTa.Fill(Me.FamilyReferral, id)
        FamilyReferralTa.Connection.Close()
        FamilyReferralTa.Dispose()

        Dim FamilyCarePlanTa As FamilyCarePlanTableAdapter

        FamilyCarePlanTa = New FamilyCarePlanTableAdapter()
        FamilyCarePlanTa.Fill(Me.FamilyCarePlan, id)
        FamilyCarePlanTa.Connection.Close()
        FamilyCarePlanTa.Dispose()

        Dim ResidencyTa As ResidencyTableAdapter

        ResidencyTa = New ResidencyTableAdapter()
        ResidencyTa.Fill(Me.Residency, id)
        ResidencyTa.Connection.Close()
        ResidencyTa.Dispose()

        Dim ParticipantTa As ParticipantTableAdapter

        ParticipantTa = New ParticipantTableAdapter()
        ParticipantTa.Fill(Me.Participant, id)
        ParticipantTa.Connection.Close()
        ParticipantTa.Dispose()


        Dim InterviewChildTa As InterviewChildTableAdapter

        InterviewChildTa = New InterviewChildTableAdapter()
        InterviewChildTa.Fill(Me.InterviewChild, id)
        InterviewChildTa.Connection.Close()
        InterviewChildTa.Dispose()

        Dim InterviewInfantTa As InterviewInfantTableAdapter

        InterviewInfantTa = New InterviewInfantTableAdapter()
        InterviewInfantTa.Fill(Me.InterviewInfant, id)
        InterviewInfantTa.Connection.Close()
        InterviewInfantTa.Dispose()

        'Breastfeeding should be called before Pregnancy table adapter
        ' REASON: Cascading delete to avoid FK constraint violation.
        Dim BreastfeedingTa As BreastfeedingTableAdapter

        BreastfeedingTa = New BreastfeedingTableAdapter()
        BreastfeedingTa.Fill(Me.Breastfeeding, id)
        BreastfeedingTa.Connection.Close()
        BreastfeedingTa.Dispose()

        Dim PregnancyTa As PregnancyTableAdapter

        PregnancyTa = New PregnancyTableAdapter()
        PregnancyTa.Fill(Me.Pregnancy, id)
        PregnancyTa.Connection.Close()
        PregnancyTa.Dispose()

        Dim BFPCContactTa As BFPCContactTableAdapter

        BFPCContactTa = New BFPCContactTableAdapter()
        BFPCContactTa.Fill(Me.BFPCContact, id)
        BFPCContactTa.Connection.Close()
        BFPCContactTa.Dispose()

        Dim ParticipantWaitlistTa As ParticipantWaitlistTableAdapter

        ParticipantWaitlistTa = New ParticipantWaitlistTableAdapter()
        ParticipantWaitlistTa.Fill(Me.ParticipantWaitlist, id)
        ParticipantWaitlistTa.Connection.Close()
        ParticipantWaitlistTa.Dispose()

        Dim ApplicationTa As ApplicationTableAdapter

        ApplicationTa = New ApplicationTableAdapter()
        ApplicationTa.Fill(Me.Application, id)
        ApplicationTa.Connection.Close()
        ApplicationTa.Dispose()

        Dim CertificationTa As CertificationTableAdapter

        CertificationTa = New CertificationTableAdapter()
        CertificationTa.Fill(Me.Certification, id)
        CertificationTa.Connection.Close()
        CertificationTa.Dispose()

        Dim certTerminationTA As CertificationTerminationTableAdapter

        certTerminationTA = New CertificationTerminationTableAdapter()
        certTerminationTA.Fill(Me.CertificationTermination, id)
        certTerminationTA.Connection.Close()
        certTerminationTA.Dispose()

        Dim ParticipantStatusTa As ParticipantStatusTableAdapter

        ParticipantStatusTa = New ParticipantStatusTableAdapter()
        ParticipantStatusTa.Fill(Me.ParticipantStatus, id)
        ParticipantStatusTa.Connection.Close()
        ParticipantStatusTa.Dispose()

        Dim ParticipantCarePlanTa As ParticipantCarePlanTableAdapter

        ParticipantCarePlanTa = New ParticipantCarePlanTableAdapter()
        ParticipantCarePlanTa.Fill(Me.ParticipantCarePlan, id)
        ParticipantCarePlanTa.Connection.Close()
        ParticipantCarePlanTa.Dispose()

        Dim BloodWorkTa As BloodWorkTableAdapter

        BloodWorkTa = New BloodWorkTableAdapter()
        BloodWorkTa.Fill(Me.BloodWork, id)
        BloodWorkTa.Connection.Close()
        BloodWorkTa.Dispose()


        Dim AnthroTa As AnthroTableAdapter

        AnthroTa = New AnthroTableAdapter()
        AnthroTa.Fill(Me.Anthro, id)
        AnthroTa.Connection.Close()
        AnthroTa.Dispose()

        Dim ParticipantTypeTa As ParticipantTypeTableAdapter

        ParticipantTypeTa = New ParticipantTypeTableAdapter()
        ParticipantTypeTa.Fill(Me.ParticipantType, id)
        ParticipantTypeTa.Connection.Close()
        ParticipantTypeTa.Dispose()

        Dim ParticipantRetrievalTa As ParticipantRetrievalTableAdapter

        ParticipantRetrievalTa = New ParticipantRetrievalTableAdapter()
        ParticipantRetrievalTa.Fill(Me.ParticipantRetrieval, id)
        ParticipantRetrievalTa.Connection.Close()
        ParticipantRetrievalTa.Dispose()

        Dim ParticipantViolationTa As ParticipantViolationTableAdapter

        ParticipantViolationTa = New ParticipantViolationTableAdapter()
        ParticipantViolationTa.Fill(Me.ParticipantViolation, id)
        ParticipantViolationTa.Connection.Close()
        ParticipantViolationTa.Dispose()

        Dim ParticipantIncFamilyTa As ParticipantIncFamilyTableAdapter

        ParticipantIncFamilyTa = New ParticipantIncFamilyTableAdapter()
        ParticipantIncFamilyTa.Fill(Me.ParticipantIncFamily, id)
        ParticipantIncFamilyTa.Connection.Close()
        ParticipantIncFamilyTa.Dispose()

        Dim ParticipantRaceTa As ParticipantRaceTableAdapter

        ParticipantRaceTa = New ParticipantRaceTableAdapter()
        ParticipantRaceTa.Fill(Me.ParticipantRace, id)
        ParticipantRaceTa.Connection.Close()
        ParticipantRaceTa.Dispose()

        Dim RiskHeaderTa As RiskHeaderTableAdapter

        RiskHeaderTa = New RiskHeaderTableAdapter()
        RiskHeaderTa.Fill(Me.RiskHeader, id)
        RiskHeaderTa.Connection.Close()
        RiskHeaderTa.Dispose()

        Dim CommentTa As CommentTableAdapter

        CommentTa = New CommentTableAdapter()
        CommentTa.Fill(Me.Comment, id)
        CommentTa.Connection.Close()
        CommentTa.Dispose()

        Dim AppointmentHistoryReadOnlyTa As AppointmentHistoryReadOnlyTableAdapter

        AppointmentHistoryReadOnlyTa = New AppointmentHistoryReadOnlyTableAdapter()
        AppointmentHistoryReadOnlyTa.Fill(Me.AppointmentHistoryReadOnly, id)
        AppointmentHistoryReadOnlyTa.Connection.Close()
        AppointmentHistoryReadOnlyTa.Dispose()

        Dim BreastPumpTa As BreastPumpTableAdapter

        BreastPumpTa = New BreastPumpTableAdapter()
        BreastPumpTa.Fill(Me.BreastPump, id)
        BreastPumpTa.Connection.Close()
        BreastPumpTa.Dispose()

        'Fill participant's serialized inventory item history
        Dim SerializedInventoryItemHistoryTa As SerializedInventoryItemHistoryTableAdapter

        SerializedInventoryItemHistoryTa = New SerializedInventoryItemHistoryTableAdapter
        SerializedInventoryItemHistoryTa.Fill(Me.SerializedInventoryItemHistory, id)
        SerializedInventoryItemHistoryTa.Connection.Close()
        SerializedInventoryItemHistoryTa.Dispose()

        Dim BFPCDocumentationTa As BFPCDocumentationTableAdapter

        BFPCDocumentationTa = New BFPCDocumentationTableAdapter()
        BFPCDocumentationTa.Fill(Me.BFPCDocumentation, id)
        BFPCDocumentationTa.Connection.Close()
        BFPCDocumentationTa.Dispose()

        Dim BFSupplyTa As BFSupplyTableAdapter

        BFSupplyTa = New BFSupplyTableAdapter()
        BFSupplyTa.FillBFSupply(Me.BFSupply, id) 'WIC_DLL_06419
        BFSupplyTa.Connection.Close()
        BFSupplyTa.Dispose()

        Dim CompletedNtrEdTa As CompletedNtrEdTableAdapter

        CompletedNtrEdTa = New CompletedNtrEdTableAdapter()
        CompletedNtrEdTa.Fill(Me.CompletedNtrEd, id)
        CompletedNtrEdTa.Connection.Close()
        CompletedNtrEdTa.Dispose()

        Dim CustomerServiceTa As CustomerServiceTableAdapter

        CustomerServiceTa = New CustomerServiceTableAdapter()
        CustomerServiceTa.Fill(Me.CustomerService, id)
        CustomerServiceTa.Connection.Close()
        CustomerServiceTa.Dispose()

        Dim FMAliasTa As FMAliasTableAdapter

        FMAliasTa = New FMAliasTableAdapter()
        FMAliasTa.Fill(Me.FMAlias, id)
        FMAliasTa.Connection.Close()
        FMAliasTa.Dispose()

        Dim IncomeFamilyTa As IncomeFamilyTableAdapter

        IncomeFamilyTa = New IncomeFamilyTableAdapter()
        IncomeFamilyTa.Fill(Me.IncomeFamily, id)
        IncomeFamilyTa.Connection.Close()
        IncomeFamilyTa.Dispose()

        Dim IncomeDetermTa As IncomeDetermTableAdapter

        IncomeDetermTa = New IncomeDetermTableAdapter()
        IncomeDetermTa.Fill(Me.IncomeDeterm, id)
        IncomeDetermTa.Connection.Close()
        IncomeDetermTa.Dispose()


        Dim IncomeDetermDetailTa As IncomeDetermDetailTableAdapter

        IncomeDetermDetailTa = New IncomeDetermDetailTableAdapter()
        IncomeDetermDetailTa.Fill(Me.IncomeDetermDetail, id)
        IncomeDetermDetailTa.Connection.Close()
        IncomeDetermDetailTa.Dispose()

        Dim EBTUndistributedFoodTa As EBTUndistributedFoodTableAdapter

        EBTUndistributedFoodTa = New EBTUndistributedFoodTableAdapter()
        EBTUndistributedFoodTa.Fill(Me.EBTUndistributedFood, id)
        EBTUndistributedFoodTa.Connection.Close()
        EBTUndistributedFoodTa.Dispose()

        Dim InfantBornTa As InfantBornTableAdapter

        InfantBornTa = New InfantBornTableAdapter()
        InfantBornTa.Fill(Me.InfantBorn, id)
        InfantBornTa.Connection.Close()
        InfantBornTa.Dispose()

        Dim MotorVoterTa As MotorVoterTableAdapter

        MotorVoterTa = New MotorVoterTableAdapter()
        MotorVoterTa.Fill(Me.MotorVoter, id)
        MotorVoterTa.Connection.Close()
        MotorVoterTa.Dispose()

        Dim ParticipantBenefitRestrictionTa As ParticipantBenefitRestrictionTableAdapter

        ParticipantBenefitRestrictionTa = New ParticipantBenefitRestrictionTableAdapter()
        ParticipantBenefitRestrictionTa.Fill(Me.ParticipantBenefitRestriction, id)
        ParticipantBenefitRestrictionTa.Connection.Close()
        ParticipantBenefitRestrictionTa.Dispose()

        Dim ParticipantCounselingPointTa As ParticipantCounselingPointTableAdapter

        ParticipantCounselingPointTa = New ParticipantCounselingPointTableAdapter()
        ParticipantCounselingPointTa.Fill(Me.ParticipantCounselingPoint, id)
        ParticipantCounselingPointTa.Connection.Close()
        ParticipantCounselingPointTa.Dispose()

        Dim ParticipantHearingTa As ParticipantHearingTableAdapter

        ParticipantHearingTa = New ParticipantHearingTableAdapter()
        ParticipantHearingTa.Fill(Me.ParticipantHearing, id)
        ParticipantHearingTa.Connection.Close()
        ParticipantHearingTa.Dispose()

        Dim ParticipantPamphletTa As ParticipantPamphletTableAdapter

        ParticipantPamphletTa = New ParticipantPamphletTableAdapter()
        ParticipantPamphletTa.Fill(Me.ParticipantPamphlet, id)
        ParticipantPamphletTa.Connection.Close()
        ParticipantPamphletTa.Dispose()

        Dim ParticipantReferralTa As ParticipantReferralTableAdapter

        ParticipantReferralTa = New ParticipantReferralTableAdapter()
        ParticipantReferralTa.Fill(Me.ParticipantReferral, id)
        ParticipantReferralTa.Connection.Close()
        ParticipantReferralTa.Dispose()

        Dim ParticipantRXTa As ParticipantRXTableAdapter

        ParticipantRXTa = New ParticipantRXTableAdapter()
        ParticipantRXTa.Fill(Me.ParticipantRX, id)
        ParticipantRXTa.Connection.Close()
        ParticipantRXTa.Dispose()

        Dim ParticipantRxProdContainerTa As ParticipantRxProdContainerTableAdapter

        ParticipantRxProdContainerTa = New ParticipantRxProdContainerTableAdapter()
        ParticipantRxProdContainerTa.Fill(Me.ParticipantRxProdContainer, id)
        ParticipantRxProdContainerTa.Connection.Close()
        ParticipantRxProdContainerTa.Dispose()


        Dim MedicalDocumentationTa As MedicalDocumentationTableAdapter

        MedicalDocumentationTa = New MedicalDocumentationTableAdapter()
        MedicalDocumentationTa.Fill(Me.MedicalDocumentation, id)
        MedicalDocumentationTa.Connection.Close()
        MedicalDocumentationTa.Dispose()

        Dim ParticipantSanctionTa As ParticipantSanctionTableAdapter

        ParticipantSanctionTa = New ParticipantSanctionTableAdapter()
        ParticipantSanctionTa.Fill(Me.ParticipantSanction, id)
        ParticipantSanctionTa.Connection.Close()
        ParticipantSanctionTa.Dispose()

        Dim ProxyEndorserApprovalTa As ProxyEndorserApprovalTableAdapter

        ProxyEndorserApprovalTa = New ProxyEndorserApprovalTableAdapter()
        ProxyEndorserApprovalTa.Fill(Me.ProxyEndorserApproval, id)
        ProxyEndorserApprovalTa.Connection.Close()
        ProxyEndorserApprovalTa.Dispose()

        Dim RiskDetTa As RiskDetTableAdapter

        RiskDetTa = New RiskDetTableAdapter()
        RiskDetTa.Fill(Me.RiskDet, id)
        RiskDetTa.Connection.Close()
        RiskDetTa.Dispose()

        Dim ParticipantProgramTa As ParticipantProgramTableAdapter

        ParticipantProgramTa = New ParticipantProgramTableAdapter()
        ParticipantProgramTa.Fill(Me.ParticipantProgram, id)
        ParticipantProgramTa.Connection.Close()
        ParticipantProgramTa.Dispose()

        Dim ParticipantIdentityTa As ParticipantIdentityTableAdapter

        ParticipantIdentityTa = New ParticipantIdentityTableAdapter()
        ParticipantIdentityTa.Fill(Me.ParticipantIdentity, id)
        ParticipantIdentityTa.Connection.Close()
        ParticipantIdentityTa.Dispose()

        Dim AdjunctEligibilityTa As AdjunctEligibilityTableAdapter

        AdjunctEligibilityTa = New AdjunctEligibilityTableAdapter()
        AdjunctEligibilityTa.Fill(Me.AdjunctEligibility, id)
        AdjunctEligibilityTa.Connection.Close()
        AdjunctEligibilityTa.Dispose()

        Dim InterviewPregnantTa As InterviewPregnantTableAdapter

        InterviewPregnantTa = New InterviewPregnantTableAdapter()
        InterviewPregnantTa.Fill(Me.InterviewPregnant, id)
        InterviewPregnantTa.Connection.Close()
        InterviewPregnantTa.Dispose()

        'Pregnant Interview Risk
        Dim PregnantInterviewRiskTa As PregnantInterviewRiskTableAdapter

        PregnantInterviewRiskTa = New PregnantInterviewRiskTableAdapter()
        PregnantInterviewRiskTa.Fill(Me.PregnantInterviewRisk, id)
        PregnantInterviewRiskTa.Connection.Close()
        PregnantInterviewRiskTa.Dispose()

        Dim InterviewPPBFTa As InterviewPPBFTableAdapter

        InterviewPPBFTa = New InterviewPPBFTableAdapter()
        InterviewPPBFTa.Fill(Me.InterviewPPBF, id)
        InterviewPPBFTa.Connection.Close()
        InterviewPPBFTa.Dispose()

        Dim PPBFInterviewRiskTa As PPBFInterviewRiskTableAdapter

        PPBFInterviewRiskTa = New PPBFInterviewRiskTableAdapter()
        PPBFInterviewRiskTa.Fill(Me.PPBFInterviewRisk, id)
        PPBFInterviewRiskTa.Connection.Close()
        PPBFInterviewRiskTa.Dispose()

        Dim ChildInterviewRiskTa As ChildInterviewRiskTableAdapter

        ChildInterviewRiskTa = New ChildInterviewRiskTableAdapter()
        ChildInterviewRiskTa.Fill(Me.ChildInterviewRisk, id)
        ChildInterviewRiskTa.Connection.Close()
        ChildInterviewRiskTa.Dispose()

        Dim InfantInterviewRiskTa As InfantInterviewRiskTableAdapter

        InfantInterviewRiskTa = New InfantInterviewRiskTableAdapter()
        InfantInterviewRiskTa.Fill(Me.InfantInterviewRisk, id)
        InfantInterviewRiskTa.Connection.Close()
        InfantInterviewRiskTa.Dispose()

        Dim ParticipantScannedDocumentTa As ParticipantScannedDocumentTableAdapter

        ParticipantScannedDocumentTa = New ParticipantScannedDocumentTableAdapter()
        ParticipantScannedDocumentTa.Fill(Me.ParticipantScannedDocument, id)
        ParticipantScannedDocumentTa.Connection.Close()
        ParticipantScannedDocumentTa.Dispose()

        Dim FIFoodItemTa As FIFoodItemTableAdapter

        FIFoodItemTa = New FIFoodItemTableAdapter()
        FIFoodItemTa.Fill(Me.FIFoodItem, id)
        FIFoodItemTa.Connection.Close()
        FIFoodItemTa.Dispose()

        Dim SFIFoodItemTa As SFIFoodItemTableAdapter

        SFIFoodItemTa = New SFIFoodItemTableAdapter()
        SFIFoodItemTa.Fill(Me.SFIFoodItem, id)
        SFIFoodItemTa.Connection.Close()
        SFIFoodItemTa.Dispose()

        Dim ReturnedFormulaTa As ReturnedFormulaTableAdapter

        ReturnedFormulaTa = New ReturnedFormulaTableAdapter()
        ReturnedFormulaTa.Fill(Me.ReturnedFormula, id)
        ReturnedFormulaTa.Connection.Close()
        ReturnedFormulaTa.Dispose()

        Dim ParticipantSurveyTa As ParticipantSurveyTableAdapter

        ParticipantSurveyTa = New ParticipantSurveyTableAdapter()
        ParticipantSurveyTa.Fill(Me.ParticipantSurvey, id)
        ParticipantSurveyTa.Connection.Close()
        ParticipantSurveyTa.Dispose()

        Dim ParticipantResponseTa As ParticipantResponseTableAdapter

        ParticipantResponseTa = New ParticipantResponseTableAdapter()
        ParticipantResponseTa.Fill(Me.ParticipantResponse, id)
        ParticipantResponseTa.Connection.Close()
        ParticipantResponseTa.Dispose()

        Dim ScannedDocumentTa As ScannedDocumentTableAdapter

        ScannedDocumentTa = New ScannedDocumentTableAdapter()
        ScannedDocumentTa.Fill(Me.ScannedDocument, id)
        ScannedDocumentTa.Connection.Close()
        ScannedDocumentTa.Dispose()

        Dim SignatureImageTa As SignatureImageTableAdapter

        SignatureImageTa = New SignatureImageTableAdapter()
        SignatureImageTa.Fill(Me.SignatureImage, id)
        SignatureImageTa.Connection.Close()
        SignatureImageTa.Dispose()

        If isEBTState Then

            Dim EUIssuanceRemovedTa As EUIssuanceRemovedTableAdapter

            EUIssuanceRemovedTa = New EUIssuanceRemovedTableAdapter()
            EUIssuanceRemovedTa.Fill(Me.EUIssuanceRemoved, id)
            EUIssuanceRemovedTa.Connection.Close()
            EUIssuanceRemovedTa.Dispose()

            Dim EBTCardTa As EBTCardTableAdapter

            EBTCardTa = New EBTCardTableAdapter()
            EBTCardTa.Fill(Me.EBTCard, id)
            EBTCardTa.Connection.Close()
            EBTCardTa.Dispose()

            Dim EBTIssuanceTa As EBTIssuanceTableAdapter

            EBTIssuanceTa = New EBTIssuanceTableAdapter()
            EBTIssuanceTa.Fill(Me.EBTIssuance, id)
            EBTIssuanceTa.Connection.Close()
            EBTIssuanceTa.Dispose()

            Dim EBTCardTransactionTa As EBTCardTransactionTableAdapter

            EBTCardTransactionTa = New EBTCardTransactionTableAdapter()
            EBTCardTransactionTa.Fill(Me.EBTCardTransaction, id)
            EBTCardTransactionTa.Connection.Close()
            EBTCardTransactionTa.Dispose()

            Dim EBTUniqueIssuanceTa As EBTUniqueIssuanceTableAdapter

            EBTUniqueIssuanceTa = New EBTUniqueIssuanceTableAdapter()
            EBTUniqueIssuanceTa.Fill(Me.EBTUniqueIssuance, id)
            EBTUniqueIssuanceTa.Connection.Close()
            EBTUniqueIssuanceTa.Dispose()

            Dim EBTIssuedFoodTa As EBTIssuedFoodTableAdapter

            EBTIssuedFoodTa = New EBTIssuedFoodTableAdapter()
            EBTIssuedFoodTa.Fill(Me.EBTIssuedFood, id)
            EBTIssuedFoodTa.Connection.Close()
            EBTIssuedFoodTa.Dispose()

            Dim EBTRemoteIssuanceTa As EBTRemoteIssuanceTableAdapter

            EBTRemoteIssuanceTa = New EBTRemoteIssuanceTableAdapter()
            EBTRemoteIssuanceTa.Fill(Me.EBTRemoteIssuance, id)
            EBTRemoteIssuanceTa.Connection.Close()
            EBTRemoteIssuanceTa.Dispose()

            Dim EBTRemoteIssuedFoodTa As EBTRemoteIssuedFoodTableAdapter

            EBTRemoteIssuedFoodTa = New EBTRemoteIssuedFoodTableAdapter()
            EBTRemoteIssuedFoodTa.Fill(Me.EBTRemoteIssuedFood, id)
            EBTRemoteIssuedFoodTa.Connection.Close()
            EBTRemoteIssuedFoodTa.Dispose()

            Dim ParticipantEBTIssuanceTa As ParticipantEBTIssuanceTableAdapter

            ParticipantEBTIssuanceTa = New ParticipantEBTIssuanceTableAdapter()
            ParticipantEBTIssuanceTa.Fill(Me.ParticipantEBTIssuance, id)
            ParticipantEBTIssuanceTa.Connection.Close()
            ParticipantEBTIssuanceTa.Dispose()

            Dim ParticipantEBTIssueFoodTa As ParticipantEBTIssueFoodTableAdapter

            ParticipantEBTIssueFoodTa = New ParticipantEBTIssueFoodTableAdapter()
            ParticipantEBTIssueFoodTa.Fill(Me.ParticipantEBTIssueFood, id)
            ParticipantEBTIssueFoodTa.Connection.Close()
            ParticipantEBTIssueFoodTa.Dispose()

            Dim EBTAdjustmentTransactionTa As EBTAdjustmentTransactionTableAdapter

            EBTAdjustmentTransactionTa = New EBTAdjustmentTransactionTableAdapter()
            EBTAdjustmentTransactionTa.Fill(Me.EBTAdjustmentTransaction, id)
            EBTAdjustmentTransactionTa.Connection.Close()
            EBTAdjustmentTransactionTa.Dispose()

            'FoodPkgAdjustment 
            Dim EBTAdjustmentFoodTa As EBTAdjustmentFoodTableAdapter

            EBTAdjustmentFoodTa = New EBTAdjustmentFoodTableAdapter()
            EBTAdjustmentFoodTa.Fill(Me.EBTAdjustmentFood, id)
            EBTAdjustmentFoodTa.Connection.Close()
            EBTAdjustmentFoodTa.Dispose()

            Dim ARFD4Ta As ARFD4TableAdapter

            ARFD4Ta = New ARFD4TableAdapter()
            ARFD4Ta.Fill(Me.ARFD4, id)
            ARFD4Ta.Connection.Close()
            ARFD4Ta.Dispose()


            Dim ARFE2Ta As ARFE2TableAdapter

            ARFE2Ta = New ARFE2TableAdapter()
            ARFE2Ta.Fill(Me.ARFE2, id)
            ARFE2Ta.Connection.Close()
            ARFE2Ta.Dispose()

        Else

            Dim FITa As FITableAdapter

            FITa = New FITableAdapter()
            FITa.Fill(Me.FI, id)
            FITa.Connection.Close()
            FITa.Dispose()

        End If

        Dim AppointmentParticipantTa As AppointmentParticipantTableAdapter

        AppointmentParticipantTa = New AppointmentParticipantTableAdapter()
        AppointmentParticipantTa.Fill(Me.AppointmentParticipant, id)
        AppointmentParticipantTa.Connection.Close()
        AppointmentParticipantTa.Dispose()

        Dim AppointmentTa As AppointmentTableAdapter

        AppointmentTa = New AppointmentTableAdapter()
        AppointmentTa.Fill(Me.Appointment, id)
        AppointmentTa.Connection.Close()
        AppointmentTa.Dispose()

        If isMergeUtility Then

            Dim FIPeerGroupPriceTa As FIPeerGroupPriceTableAdapter

            FIPeerGroupPriceTa = New FIPeerGroupPriceTableAdapter()
            FIPeerGroupPriceTa.Fill(Me.FIPeerGroupPrice, id)
            FIPeerGroupPriceTa.Connection.Close()
            FIPeerGroupPriceTa.Dispose()

            Dim MFIGroupingTa As MFIGroupingTableAdapter

            MFIGroupingTa = New MFIGroupingTableAdapter()
            MFIGroupingTa.Fill(Me.MFIGrouping, id)
            MFIGroupingTa.Connection.Close()
            MFIGroupingTa.Dispose()

        End If

        If isFarmersMarketState Then

            Dim FMCheckBookTa As FMCheckBookTableAdapter
            FMCheckBookTa = New FMCheckBookTableAdapter
            FMCheckBookTa.Fill(Me.FMCheckBook, id)
            FMCheckBookTa.Connection.Close()
            FMCheckBookTa.Dispose()

            Dim FMCheckBookDetailTa As FMCheckBookDetailTableAdapter
            FMCheckBookDetailTa = New FMCheckBookDetailTableAdapter
            FMCheckBookDetailTa.Fill(Me.FMCheckBookDetail, id)
            FMCheckBookDetailTa.Connection.Close()
            FMCheckBookDetailTa.Dispose()

        End If

        'Fill certification snapshots for given certification snapshot ids
        If Not String.IsNullOrWhiteSpace(certSnapshotIds) Then

            Dim CertificationSnapshotTa As CertificationSnapshotTableAdapter = New CertificationSnapshotTableAdapter
            CertificationSnapshotTa.FillByIds(CertificationSnapshot, certSnapshotIds)
            CertificationSnapshotTa.Connection.Close()
            CertificationSnapshotTa.Dispose()

        End If
    End Sub

End Class
