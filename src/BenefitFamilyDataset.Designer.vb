'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BenefitFamilyDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Private tableBenefitFamily As BenefitFamilyDataTable
    
    Private tableFamilyMember As FamilyMemberDataTable
    
    Private tableFamilyClinic As FamilyClinicDataTable
    
    Private tableFamilyAddress As FamilyAddressDataTable
    
    Private tableFamilyReferral As FamilyReferralDataTable
    
    Private tableFamilyCarePlan As FamilyCarePlanDataTable
    
    Private tableParticipant As ParticipantDataTable
    
    Private tableFI As FIDataTable
    
    Private tablePregnancy As PregnancyDataTable
    
    Private tableBFPCContact As BFPCContactDataTable
    
    Private tableParticipantWaitlist As ParticipantWaitlistDataTable
    
    Private tableApplication As ApplicationDataTable
    
    Private tableCertificationTermination As CertificationTerminationDataTable
    
    Private tableParticipantStatus As ParticipantStatusDataTable
    
    Private tableParticipantCarePlan As ParticipantCarePlanDataTable
    
    Private tableBloodWork As BloodWorkDataTable
    
    Private tableParticipantType As ParticipantTypeDataTable
    
    Private tableParticipantRetrieval As ParticipantRetrievalDataTable
    
    Private tableParticipantViolation As ParticipantViolationDataTable
    
    Private tableParticipantIncFamily As ParticipantIncFamilyDataTable
    
    Private tableParticipantRace As ParticipantRaceDataTable
    
    Private tableRiskHeader As RiskHeaderDataTable
    
    Private tableComment As CommentDataTable
    
    Private tableBreastPump As BreastPumpDataTable
    
    Private tableSerializedInventoryItemHistory As SerializedInventoryItemHistoryDataTable
    
    Private tableBFPCDocumentation As BFPCDocumentationDataTable
    
    Private tableBFSupply As BFSupplyDataTable
    
    Private tableCompletedNtrEd As CompletedNtrEdDataTable
    
    Private tableCustomerService As CustomerServiceDataTable
    
    Private tableFCPNutritionEducation As FCPNutritionEducationDataTable
    
    Private tableFMAlias As FMAliasDataTable
    
    Private tableIncomeFamily As IncomeFamilyDataTable
    
    Private tableIncomeDeterm As IncomeDetermDataTable
    
    Private tableIncomeDetermDetail As IncomeDetermDetailDataTable
    
    Private tableInfantBorn As InfantBornDataTable
    
    Private tableMotorVoter As MotorVoterDataTable
    
    Private tableParticipantBenefitRestriction As ParticipantBenefitRestrictionDataTable
    
    Private tableParticipantCounselingPoint As ParticipantCounselingPointDataTable
    
    Private tableParticipantHearing As ParticipantHearingDataTable
    
    Private tableParticipantPamphlet As ParticipantPamphletDataTable
    
    Private tableParticipantReferral As ParticipantReferralDataTable
    
    Private tableParticipantRX As ParticipantRXDataTable
    
    Private tableParticipantSanction As ParticipantSanctionDataTable
    
    Private tableProxyEndorserApproval As ProxyEndorserApprovalDataTable
    
    Private tableRiskDet As RiskDetDataTable
    
    Private tableAdjunctEligibility As AdjunctEligibilityDataTable
    
    Private tableParticipantIdentity As ParticipantIdentityDataTable
    
    Private tableParticipantProgram As ParticipantProgramDataTable
    
    Private tablePregnantInterviewRisk As PregnantInterviewRiskDataTable
    
    Private tablePPBFInterviewRisk As PPBFInterviewRiskDataTable
    
    Private tableChildInterviewRisk As ChildInterviewRiskDataTable
    
    Private tableInfantInterviewRisk As InfantInterviewRiskDataTable
    
    Private tableReturnedFormula As ReturnedFormulaDataTable
    
    Private tableSRxContents As SRxContentsDataTable
    
    Private tableStateRx As StateRxDataTable
    
    Private tableParticipantEBTIssuance As ParticipantEBTIssuanceDataTable
    
    Private tableParticipantSurvey As ParticipantSurveyDataTable
    
    Private tableParticipantResponse As ParticipantResponseDataTable
    
    Private tableFIPeerGroupPrice As FIPeerGroupPriceDataTable
    
    Private tableMFIGrouping As MFIGroupingDataTable
    
    Private tableEBTCard As EBTCardDataTable
    
    Private tableEBTIssuance As EBTIssuanceDataTable
    
    Private tableEBTCardTransaction As EBTCardTransactionDataTable
    
    Private tableEBTIssuedFood As EBTIssuedFoodDataTable
    
    Private tableFMCheckBook As FMCheckBookDataTable
    
    Private tableFMCheckBookDetail As FMCheckBookDetailDataTable
    
    Private tableAppointmentParticipant As AppointmentParticipantDataTable
    
    Private tableEBTAdjustmentTransaction As EBTAdjustmentTransactionDataTable
    
    Private tableEBTAdjustmentFood As EBTAdjustmentFoodDataTable
    
    Private tableMedicalDocumentation As MedicalDocumentationDataTable
    
    Private tableStateFI As StateFIDataTable
    
    Private tableSFIContents As SFIContentsDataTable
    
    Private tableAnthro As AnthroDataTable
    
    Private tableCertificationSnapshot As CertificationSnapshotDataTable
    
    Private tableInterviewChild As InterviewChildDataTable
    
    Private tableInterviewInfant As InterviewInfantDataTable
    
    Private tableInterviewPPBF As InterviewPPBFDataTable
    
    Private tableInterviewPregnant As InterviewPregnantDataTable
    
    Private tableParticipantRxProdContainer As ParticipantRxProdContainerDataTable
    
    Private tableCertification As CertificationDataTable
    
    Private tableAppointmentHistoryReadOnly As AppointmentHistoryReadOnlyDataTable
    
    Private tableFIFoodItem As FIFoodItemDataTable
    
    Private tableARFE2 As ARFE2DataTable
    
    Private tableARFD4 As ARFD4DataTable
    
    Private tableEBTRemoteIssuedFood As EBTRemoteIssuedFoodDataTable
    
    Private tableResidency As ResidencyDataTable
    
    Private tableEBTRemoteIssuance As EBTRemoteIssuanceDataTable
    
    Private tableEUIssuanceRemoved As EUIssuanceRemovedDataTable
    
    Private tableSignatureImage As SignatureImageDataTable
    
    Private tableAppointment As AppointmentDataTable
    
    Private tableEBTUniqueIssuance As EBTUniqueIssuanceDataTable
    
    Private tableParticipantEBTIssueFood As ParticipantEBTIssueFoodDataTable
    
    Private tableSFIFoodItem As SFIFoodItemDataTable
    
    Private tableScannedDocument As ScannedDocumentDataTable
    
    Private tableParticipantScannedDocument As ParticipantScannedDocumentDataTable
    
    Private tableEBTUndistributedFood As EBTUndistributedFoodDataTable
    
    Private tableBreastfeeding As BreastfeedingDataTable
    
    Private relationFK_AdjunctEligibility_IncomeDeterm As Global.System.Data.DataRelation
    
    Private relationFK_SignatureImage_FamilyMember As Global.System.Data.DataRelation
    
    Private relationBenefitFam_FamilyClinic_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_FamilyReferral_BenefitFam As Global.System.Data.DataRelation
    
    Private relationFK_BenefitFam_FamilyAddr As Global.System.Data.DataRelation
    
    Private relationFK_BenefitFamily_FamilyCarePlan As Global.System.Data.DataRelation
    
    Private relationFK_Application_PartStatus As Global.System.Data.DataRelation
    
    Private relationCertification_CertTermination_FK1 As Global.System.Data.DataRelation
    
    Private relationApplication_Certification_FK1 As Global.System.Data.DataRelation
    
    Private relationParticipant_Application_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_Participant_BloodWork As Global.System.Data.DataRelation
    
    Private relationRiskHeader_RiskDet As Global.System.Data.DataRelation
    
    Private relationFK_RiskHeader_Participant As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantViolation_Participant As Global.System.Data.DataRelation
    
    Private relationFK_PartType_Participant As Global.System.Data.DataRelation
    
    Private relationFK_Participant_Comment As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantRetrieval_Participant As Global.System.Data.DataRelation
    
    Private relationFK_Participant_Race As Global.System.Data.DataRelation
    
    Private relationFK_Participant_ParticipantWaitlist As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantIncFamily_Participant As Global.System.Data.DataRelation
    
    Private relationFK_FIPeerGroupPrice_FI As Global.System.Data.DataRelation
    
    Private relationFK_MFIGrouping_FI As Global.System.Data.DataRelation
    
    Private relationFI_Participant_FI As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantCarePlan_Participant As Global.System.Data.DataRelation
    
    Private relationBFPCContact_BFPCDocumentation As Global.System.Data.DataRelation
    
    Private relationFK_Pregnancy_BFPCContact As Global.System.Data.DataRelation
    
    Private relationBreastPump_BFSupply As Global.System.Data.DataRelation
    
    Private relationPregnancy_BreastPump As Global.System.Data.DataRelation
    
    Private relationPregnancy_InfantBorn As Global.System.Data.DataRelation
    
    Private relationFK_Participant_Pregnancy As Global.System.Data.DataRelation
    
    Private relationFK_CompletedNtrEd_ParticipantCounselingPoint As Global.System.Data.DataRelation
    
    Private relationFK_CompletedNtrEd_ParticipantPamphlet As Global.System.Data.DataRelation
    
    Private relationParticipant_CompletedNtrEd As Global.System.Data.DataRelation
    
    Private relationParticipant_FCPNutritionEducation As Global.System.Data.DataRelation
    
    Private relationParticipant_ParticipantBenefitRestriction As Global.System.Data.DataRelation
    
    Private relationParticipant_ParticipantHearing As Global.System.Data.DataRelation
    
    Private relationParticipant_ParticipantReferral As Global.System.Data.DataRelation
    
    Private relationFK_MedicalDocumentation_ParticipantRx As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantRxProdContainer_ParticipantRx As Global.System.Data.DataRelation
    
    Private relationParticipant_ParticipantRX As Global.System.Data.DataRelation
    
    Private relationParticipant_ParticipantSanction As Global.System.Data.DataRelation
    
    Private relationParticipant_SerializedInventoryItemHistory As Global.System.Data.DataRelation
    
    Private relationParticipant_AdjunctEligibility As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantProgram_ParticipantIdentity As Global.System.Data.DataRelation
    
    Private relationParticipant_ParticipantIdentity As Global.System.Data.DataRelation
    
    Private relationFK_ReturnedFood_Participant As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantEBTIssueFood_ParticipantEBTIssuance As Global.System.Data.DataRelation
    
    Private relationParticipantEBTIssuance_Participant As Global.System.Data.DataRelation
    
    Private relationFK_PartSurvey_RartRsp As Global.System.Data.DataRelation
    
    Private relationFK_Participant_PartSurvey As Global.System.Data.DataRelation
    
    Private relationFK_FMCheckBookDetail_FMCheckBook As Global.System.Data.DataRelation
    
    Private relationFK_FMCheckBook_Participant As Global.System.Data.DataRelation
    
    Private relationFK_Participant_Anthro As Global.System.Data.DataRelation
    
    Private relationFK_ChildInterviewRisk_ChildInterview As Global.System.Data.DataRelation
    
    Private relationFK_InterviewChild_Participant As Global.System.Data.DataRelation
    
    Private relationFK_InfantInterviewRisk_InfantInterview As Global.System.Data.DataRelation
    
    Private relationFK_InterviewInfant_Participant As Global.System.Data.DataRelation
    
    Private relationFK_PPBFInterviewRisk_PPBFInterview As Global.System.Data.DataRelation
    
    Private relationFK_InterviewPPBF_Participant As Global.System.Data.DataRelation
    
    Private relationFK_PregnantInterviewRisk_PregnantInterview As Global.System.Data.DataRelation
    
    Private relationFK_InterviewPregnant_Participant As Global.System.Data.DataRelation
    
    Private relationFK_ScannedDocument_Partcipant As Global.System.Data.DataRelation
    
    Private relationFK_Participant_Breastfeeding As Global.System.Data.DataRelation
    
    Private relationFK_FamilyMember_Participant As Global.System.Data.DataRelation
    
    Private relationFamilyMember_FMAlias As Global.System.Data.DataRelation
    
    Private relationFamilyMember_ProxyEndorserApproval As Global.System.Data.DataRelation
    
    Private relationFK_FamilyMember_BenefitFam As Global.System.Data.DataRelation
    
    Private relationBenefitFamily_CustomerService As Global.System.Data.DataRelation
    
    Private relationFK_IncomeDetermDetail_IncomeDeterm As Global.System.Data.DataRelation
    
    Private relationIncFamily_IncomeDeterm_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_EBTIssuedFood_EBTIssuance As Global.System.Data.DataRelation
    
    Private relationFK_EBTUniqueIssuance_EBTIssuance As Global.System.Data.DataRelation
    
    Private relationFK_EBTIssuance_EBTCard As Global.System.Data.DataRelation
    
    Private relationFK_EBTCardTransaction_EBTCard As Global.System.Data.DataRelation
    
    Private relationFK_EBTAdjustmentFood_EBTAdjustmentTransaction As Global.System.Data.DataRelation
    
    Private relationFK_EBTAdjustmentTransaction_EBTCard As Global.System.Data.DataRelation
    
    Private relationFK_ARFE2_ARFD4 As Global.System.Data.DataRelation
    
    Private relationFK_EBTCard_ARFD4 As Global.System.Data.DataRelation
    
    Private relationFK_EBTRemoteIssuedFood_EBTRemoteIssuance As Global.System.Data.DataRelation
    
    Private relationFK_EBTRemoteIssuance_EBTCard As Global.System.Data.DataRelation
    
    Private relationFK_EBTCard_EBTIncomeFamily As Global.System.Data.DataRelation
    
    Private relationFK_EUIssuanceRemoved_IncomeFamily As Global.System.Data.DataRelation
    
    Private relationFK_IncomeFamily_EBTUndistributedFood As Global.System.Data.DataRelation
    
    Private relationBenefitFamily_IncomeFamily As Global.System.Data.DataRelation
    
    Private relationBenefitFamily_MotorVoter As Global.System.Data.DataRelation
    
    Private relationFK_Residency_BenefitFam As Global.System.Data.DataRelation
    
    Private relationFK_SignatureImage_BenefitFamily As Global.System.Data.DataRelation
    
    Private relationFK_Appointment_BenefitFamily As Global.System.Data.DataRelation
    
    Private relationFK_ScannedDocument_BenefitFam As Global.System.Data.DataRelation
    
    Private relationFK_SRxContents_StateRx As Global.System.Data.DataRelation
    
    Private relationFK_SFIContents_StateFI As Global.System.Data.DataRelation
    
    Private relationFK_AppointmentParticipant_Appointment As Global.System.Data.DataRelation
    
    Private relationFK1_BreastPump_SerializedInventoryItemHistory As Global.System.Data.DataRelation
    
    Private relationFK2_BreastPump_SerializedInventoryItemHistory As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantIncFamily_IncFamily As Global.System.Data.DataRelation
    
    Private relationFK_FCPNutritionEducation_FamilyCarePlan As Global.System.Data.DataRelation
    
    Private relationFK_FI_ParticipantRx As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantEBTIssuance_ParticipantRx As Global.System.Data.DataRelation
    
    Private relationFK_StateRx_ParticipantRX As Global.System.Data.DataRelation
    
    Private relationFK_StateRx1_ParticipantRX As Global.System.Data.DataRelation
    
    Private relationFK_StateRx2_ParticipantRX As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantRxProdContainer_MedicalDocumentation As Global.System.Data.DataRelation
    
    Private relationFK_RiskHeader_Certification As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantEBTIssuance_StateFI As Global.System.Data.DataRelation
    
    Private relationFK_StateFI_FI As Global.System.Data.DataRelation
    
    Private relationFK_SRxContents_StateFI As Global.System.Data.DataRelation
    
    Private relationFK_FamilyReferral_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantViolation_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_Breastpump_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantReferral_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantSanction_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_ParticipantIdentity_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_Certification_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_Residency_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_IncomeDeterm_SignatureImage As Global.System.Data.DataRelation
    
    Private relationFK_EUIssuanceRemoved_ParticipantRx As Global.System.Data.DataRelation
    
    Private relationEUIssuanceRemoved_Participant As Global.System.Data.DataRelation
    
    Private relationFK_EUIssuanceRemoved_StateFI As Global.System.Data.DataRelation
    
    Private relationFK_AppointmentParticipant_Appointment1 As Global.System.Data.DataRelation
    
    Private relationFK_Appointment_BenefitFamily1 As Global.System.Data.DataRelation
    
    Private relationFK_AppointmentParticipant_Participant As Global.System.Data.DataRelation
    
    Private relationFK_ScannedDocument_BenefitFam1 As Global.System.Data.DataRelation
    
    Private relationFK_ScannedDocument_Partcipant1 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
