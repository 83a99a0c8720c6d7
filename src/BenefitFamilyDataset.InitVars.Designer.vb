Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBenefitFamily = CType(MyBase.Tables("BenefitFamily"),BenefitFamilyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBenefitFamily) Is Nothing) Then
                Me.tableBenefitFamily.InitVars
            End If
        End If
        Me.tableFamilyMember = CType(MyBase.Tables("FamilyMember"),FamilyMemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilyMember) Is Nothing) Then
                Me.tableFamilyMember.InitVars
            End If
        End If
        Me.tableFamilyClinic = CType(MyBase.Tables("FamilyClinic"),FamilyClinicDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilyClinic) Is Nothing) Then
                Me.tableFamilyClinic.InitVars
            End If
        End If
        Me.tableFamilyAddress = CType(MyBase.Tables("FamilyAddress"),FamilyAddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilyAddress) Is Nothing) Then
                Me.tableFamilyAddress.InitVars
            End If
        End If
        Me.tableFamilyReferral = CType(MyBase.Tables("FamilyReferral"),FamilyReferralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilyReferral) Is Nothing) Then
                Me.tableFamilyReferral.InitVars
            End If
        End If
        Me.tableFamilyCarePlan = CType(MyBase.Tables("FamilyCarePlan"),FamilyCarePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilyCarePlan) Is Nothing) Then
                Me.tableFamilyCarePlan.InitVars
            End If
        End If
        Me.tableParticipant = CType(MyBase.Tables("Participant"),ParticipantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipant) Is Nothing) Then
                Me.tableParticipant.InitVars
            End If
        End If
        Me.tableFI = CType(MyBase.Tables("FI"),FIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFI) Is Nothing) Then
                Me.tableFI.InitVars
            End If
        End If
        Me.tablePregnancy = CType(MyBase.Tables("Pregnancy"),PregnancyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePregnancy) Is Nothing) Then
                Me.tablePregnancy.InitVars
            End If
        End If
        Me.tableBFPCContact = CType(MyBase.Tables("BFPCContact"),BFPCContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBFPCContact) Is Nothing) Then
                Me.tableBFPCContact.InitVars
            End If
        End If
        Me.tableParticipantWaitlist = CType(MyBase.Tables("ParticipantWaitlist"),ParticipantWaitlistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantWaitlist) Is Nothing) Then
                Me.tableParticipantWaitlist.InitVars
            End If
        End If
        Me.tableApplication = CType(MyBase.Tables("Application"),ApplicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApplication) Is Nothing) Then
                Me.tableApplication.InitVars
            End If
        End If
        Me.tableCertificationTermination = CType(MyBase.Tables("CertificationTermination"),CertificationTerminationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCertificationTermination) Is Nothing) Then
                Me.tableCertificationTermination.InitVars
            End If
        End If
        Me.tableParticipantStatus = CType(MyBase.Tables("ParticipantStatus"),ParticipantStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantStatus) Is Nothing) Then
                Me.tableParticipantStatus.InitVars
            End If
        End If
        Me.tableParticipantCarePlan = CType(MyBase.Tables("ParticipantCarePlan"),ParticipantCarePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantCarePlan) Is Nothing) Then
                Me.tableParticipantCarePlan.InitVars
            End If
        End If
        Me.tableBloodWork = CType(MyBase.Tables("BloodWork"),BloodWorkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBloodWork) Is Nothing) Then
                Me.tableBloodWork.InitVars
            End If
        End If
        Me.tableParticipantType = CType(MyBase.Tables("ParticipantType"),ParticipantTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantType) Is Nothing) Then
                Me.tableParticipantType.InitVars
            End If
        End If
        Me.tableParticipantRetrieval = CType(MyBase.Tables("ParticipantRetrieval"),ParticipantRetrievalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantRetrieval) Is Nothing) Then
                Me.tableParticipantRetrieval.InitVars
            End If
        End If
        Me.tableParticipantViolation = CType(MyBase.Tables("ParticipantViolation"),ParticipantViolationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantViolation) Is Nothing) Then
                Me.tableParticipantViolation.InitVars
            End If
        End If
        Me.tableParticipantIncFamily = CType(MyBase.Tables("ParticipantIncFamily"),ParticipantIncFamilyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantIncFamily) Is Nothing) Then
                Me.tableParticipantIncFamily.InitVars
            End If
        End If
        Me.tableParticipantRace = CType(MyBase.Tables("ParticipantRace"),ParticipantRaceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantRace) Is Nothing) Then
                Me.tableParticipantRace.InitVars
            End If
        End If
        Me.tableRiskHeader = CType(MyBase.Tables("RiskHeader"),RiskHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiskHeader) Is Nothing) Then
                Me.tableRiskHeader.InitVars
            End If
        End If
        Me.tableComment = CType(MyBase.Tables("Comment"),CommentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComment) Is Nothing) Then
                Me.tableComment.InitVars
            End If
        End If
        Me.tableBreastPump = CType(MyBase.Tables("BreastPump"),BreastPumpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBreastPump) Is Nothing) Then
                Me.tableBreastPump.InitVars
            End If
        End If
        Me.tableSerializedInventoryItemHistory = CType(MyBase.Tables("SerializedInventoryItemHistory"),SerializedInventoryItemHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSerializedInventoryItemHistory) Is Nothing) Then
                Me.tableSerializedInventoryItemHistory.InitVars
            End If
        End If
        Me.tableBFPCDocumentation = CType(MyBase.Tables("BFPCDocumentation"),BFPCDocumentationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBFPCDocumentation) Is Nothing) Then
                Me.tableBFPCDocumentation.InitVars
            End If
        End If
        Me.tableBFSupply = CType(MyBase.Tables("BFSupply"),BFSupplyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBFSupply) Is Nothing) Then
                Me.tableBFSupply.InitVars
            End If
        End If
        Me.tableCompletedNtrEd = CType(MyBase.Tables("CompletedNtrEd"),CompletedNtrEdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompletedNtrEd) Is Nothing) Then
                Me.tableCompletedNtrEd.InitVars
            End If
        End If
        Me.tableCustomerService = CType(MyBase.Tables("CustomerService"),CustomerServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerService) Is Nothing) Then
                Me.tableCustomerService.InitVars
            End If
        End If
        Me.tableFCPNutritionEducation = CType(MyBase.Tables("FCPNutritionEducation"),FCPNutritionEducationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFCPNutritionEducation) Is Nothing) Then
                Me.tableFCPNutritionEducation.InitVars
            End If
        End If
        Me.tableFMAlias = CType(MyBase.Tables("FMAlias"),FMAliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFMAlias) Is Nothing) Then
                Me.tableFMAlias.InitVars
            End If
        End If
        Me.tableIncomeFamily = CType(MyBase.Tables("IncomeFamily"),IncomeFamilyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncomeFamily) Is Nothing) Then
                Me.tableIncomeFamily.InitVars
            End If
        End If
        Me.tableIncomeDeterm = CType(MyBase.Tables("IncomeDeterm"),IncomeDetermDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncomeDeterm) Is Nothing) Then
                Me.tableIncomeDeterm.InitVars
            End If
        End If
        Me.tableIncomeDetermDetail = CType(MyBase.Tables("IncomeDetermDetail"),IncomeDetermDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncomeDetermDetail) Is Nothing) Then
                Me.tableIncomeDetermDetail.InitVars
            End If
        End If
        Me.tableInfantBorn = CType(MyBase.Tables("InfantBorn"),InfantBornDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfantBorn) Is Nothing) Then
                Me.tableInfantBorn.InitVars
            End If
        End If
        Me.tableMotorVoter = CType(MyBase.Tables("MotorVoter"),MotorVoterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMotorVoter) Is Nothing) Then
                Me.tableMotorVoter.InitVars
            End If
        End If
        Me.tableParticipantBenefitRestriction = CType(MyBase.Tables("ParticipantBenefitRestriction"),ParticipantBenefitRestrictionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantBenefitRestriction) Is Nothing) Then
                Me.tableParticipantBenefitRestriction.InitVars
            End If
        End If
        Me.tableParticipantCounselingPoint = CType(MyBase.Tables("ParticipantCounselingPoint"),ParticipantCounselingPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantCounselingPoint) Is Nothing) Then
                Me.tableParticipantCounselingPoint.InitVars
            End If
        End If
        Me.tableParticipantHearing = CType(MyBase.Tables("ParticipantHearing"),ParticipantHearingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantHearing) Is Nothing) Then
                Me.tableParticipantHearing.InitVars
            End If
        End If
        Me.tableParticipantPamphlet = CType(MyBase.Tables("ParticipantPamphlet"),ParticipantPamphletDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantPamphlet) Is Nothing) Then
                Me.tableParticipantPamphlet.InitVars
            End If
        End If
        Me.tableParticipantReferral = CType(MyBase.Tables("ParticipantReferral"),ParticipantReferralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantReferral) Is Nothing) Then
                Me.tableParticipantReferral.InitVars
            End If
        End If
        Me.tableParticipantRX = CType(MyBase.Tables("ParticipantRX"),ParticipantRXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantRX) Is Nothing) Then
                Me.tableParticipantRX.InitVars
            End If
        End If
        Me.tableParticipantSanction = CType(MyBase.Tables("ParticipantSanction"),ParticipantSanctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantSanction) Is Nothing) Then
                Me.tableParticipantSanction.InitVars
            End If
        End If
        Me.tableProxyEndorserApproval = CType(MyBase.Tables("ProxyEndorserApproval"),ProxyEndorserApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProxyEndorserApproval) Is Nothing) Then
                Me.tableProxyEndorserApproval.InitVars
            End If
        End If
        Me.tableRiskDet = CType(MyBase.Tables("RiskDet"),RiskDetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiskDet) Is Nothing) Then
                Me.tableRiskDet.InitVars
            End If
        End If
        Me.tableAdjunctEligibility = CType(MyBase.Tables("AdjunctEligibility"),AdjunctEligibilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdjunctEligibility) Is Nothing) Then
                Me.tableAdjunctEligibility.InitVars
            End If
        End If
        Me.tableParticipantIdentity = CType(MyBase.Tables("ParticipantIdentity"),ParticipantIdentityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantIdentity) Is Nothing) Then
                Me.tableParticipantIdentity.InitVars
            End If
        End If
        Me.tableParticipantProgram = CType(MyBase.Tables("ParticipantProgram"),ParticipantProgramDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantProgram) Is Nothing) Then
                Me.tableParticipantProgram.InitVars
            End If
        End If
        Me.tablePregnantInterviewRisk = CType(MyBase.Tables("PregnantInterviewRisk"),PregnantInterviewRiskDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePregnantInterviewRisk) Is Nothing) Then
                Me.tablePregnantInterviewRisk.InitVars
            End If
        End If
        Me.tablePPBFInterviewRisk = CType(MyBase.Tables("PPBFInterviewRisk"),PPBFInterviewRiskDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePPBFInterviewRisk) Is Nothing) Then
                Me.tablePPBFInterviewRisk.InitVars
            End If
        End If
        Me.tableChildInterviewRisk = CType(MyBase.Tables("ChildInterviewRisk"),ChildInterviewRiskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChildInterviewRisk) Is Nothing) Then
                Me.tableChildInterviewRisk.InitVars
            End If
        End If
        Me.tableInfantInterviewRisk = CType(MyBase.Tables("InfantInterviewRisk"),InfantInterviewRiskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfantInterviewRisk) Is Nothing) Then
                Me.tableInfantInterviewRisk.InitVars
            End If
        End If
        Me.tableReturnedFormula = CType(MyBase.Tables("ReturnedFormula"),ReturnedFormulaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReturnedFormula) Is Nothing) Then
                Me.tableReturnedFormula.InitVars
            End If
        End If
        Me.tableSRxContents = CType(MyBase.Tables("SRxContents"),SRxContentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSRxContents) Is Nothing) Then
                Me.tableSRxContents.InitVars
            End If
        End If
        Me.tableStateRx = CType(MyBase.Tables("StateRx"),StateRxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStateRx) Is Nothing) Then
                Me.tableStateRx.InitVars
            End If
        End If
        Me.tableParticipantEBTIssuance = CType(MyBase.Tables("ParticipantEBTIssuance"),ParticipantEBTIssuanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantEBTIssuance) Is Nothing) Then
                Me.tableParticipantEBTIssuance.InitVars
            End If
        End If
        Me.tableParticipantSurvey = CType(MyBase.Tables("ParticipantSurvey"),ParticipantSurveyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantSurvey) Is Nothing) Then
                Me.tableParticipantSurvey.InitVars
            End If
        End If
        Me.tableParticipantResponse = CType(MyBase.Tables("ParticipantResponse"),ParticipantResponseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantResponse) Is Nothing) Then
                Me.tableParticipantResponse.InitVars
            End If
        End If
        Me.tableFIPeerGroupPrice = CType(MyBase.Tables("FIPeerGroupPrice"),FIPeerGroupPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFIPeerGroupPrice) Is Nothing) Then
                Me.tableFIPeerGroupPrice.InitVars
            End If
        End If
        Me.tableMFIGrouping = CType(MyBase.Tables("MFIGrouping"),MFIGroupingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMFIGrouping) Is Nothing) Then
                Me.tableMFIGrouping.InitVars
            End If
        End If
        Me.tableEBTCard = CType(MyBase.Tables("EBTCard"),EBTCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTCard) Is Nothing) Then
                Me.tableEBTCard.InitVars
            End If
        End If
        Me.tableEBTIssuance = CType(MyBase.Tables("EBTIssuance"),EBTIssuanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTIssuance) Is Nothing) Then
                Me.tableEBTIssuance.InitVars
            End If
        End If
        Me.tableEBTCardTransaction = CType(MyBase.Tables("EBTCardTransaction"),EBTCardTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTCardTransaction) Is Nothing) Then
                Me.tableEBTCardTransaction.InitVars
            End If
        End If
        Me.tableEBTIssuedFood = CType(MyBase.Tables("EBTIssuedFood"),EBTIssuedFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTIssuedFood) Is Nothing) Then
                Me.tableEBTIssuedFood.InitVars
            End If
        End If
        Me.tableFMCheckBook = CType(MyBase.Tables("FMCheckBook"),FMCheckBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFMCheckBook) Is Nothing) Then
                Me.tableFMCheckBook.InitVars
            End If
        End If
        Me.tableFMCheckBookDetail = CType(MyBase.Tables("FMCheckBookDetail"),FMCheckBookDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFMCheckBookDetail) Is Nothing) Then
                Me.tableFMCheckBookDetail.InitVars
            End If
        End If
        Me.tableAppointmentParticipant = CType(MyBase.Tables("AppointmentParticipant"),AppointmentParticipantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointmentParticipant) Is Nothing) Then
                Me.tableAppointmentParticipant.InitVars
            End If
        End If
        Me.tableEBTAdjustmentTransaction = CType(MyBase.Tables("EBTAdjustmentTransaction"),EBTAdjustmentTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTAdjustmentTransaction) Is Nothing) Then
                Me.tableEBTAdjustmentTransaction.InitVars
            End If
        End If
        Me.tableEBTAdjustmentFood = CType(MyBase.Tables("EBTAdjustmentFood"),EBTAdjustmentFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTAdjustmentFood) Is Nothing) Then
                Me.tableEBTAdjustmentFood.InitVars
            End If
        End If
        Me.tableMedicalDocumentation = CType(MyBase.Tables("MedicalDocumentation"),MedicalDocumentationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedicalDocumentation) Is Nothing) Then
                Me.tableMedicalDocumentation.InitVars
            End If
        End If
        Me.tableStateFI = CType(MyBase.Tables("StateFI"),StateFIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStateFI) Is Nothing) Then
                Me.tableStateFI.InitVars
            End If
        End If
        Me.tableSFIContents = CType(MyBase.Tables("SFIContents"),SFIContentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSFIContents) Is Nothing) Then
                Me.tableSFIContents.InitVars
            End If
        End If
        Me.tableAnthro = CType(MyBase.Tables("Anthro"),AnthroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnthro) Is Nothing) Then
                Me.tableAnthro.InitVars
            End If
        End If
        Me.tableCertificationSnapshot = CType(MyBase.Tables("CertificationSnapshot"),CertificationSnapshotDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCertificationSnapshot) Is Nothing) Then
                Me.tableCertificationSnapshot.InitVars
            End If
        End If
        Me.tableInterviewChild = CType(MyBase.Tables("InterviewChild"),InterviewChildDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInterviewChild) Is Nothing) Then
                Me.tableInterviewChild.InitVars
            End If
        End If
        Me.tableInterviewInfant = CType(MyBase.Tables("InterviewInfant"),InterviewInfantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInterviewInfant) Is Nothing) Then
                Me.tableInterviewInfant.InitVars
            End If
        End If
        Me.tableInterviewPPBF = CType(MyBase.Tables("InterviewPPBF"),InterviewPPBFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInterviewPPBF) Is Nothing) Then
                Me.tableInterviewPPBF.InitVars
            End If
        End If
        Me.tableInterviewPregnant = CType(MyBase.Tables("InterviewPregnant"),InterviewPregnantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInterviewPregnant) Is Nothing) Then
                Me.tableInterviewPregnant.InitVars
            End If
        End If
        Me.tableParticipantRxProdContainer = CType(MyBase.Tables("ParticipantRxProdContainer"),ParticipantRxProdContainerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantRxProdContainer) Is Nothing) Then
                Me.tableParticipantRxProdContainer.InitVars
            End If
        End If
        Me.tableCertification = CType(MyBase.Tables("Certification"),CertificationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCertification) Is Nothing) Then
                Me.tableCertification.InitVars
            End If
        End If
        Me.tableAppointmentHistoryReadOnly = CType(MyBase.Tables("AppointmentHistoryReadOnly"),AppointmentHistoryReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointmentHistoryReadOnly) Is Nothing) Then
                Me.tableAppointmentHistoryReadOnly.InitVars
            End If
        End If
        Me.tableFIFoodItem = CType(MyBase.Tables("FIFoodItem"),FIFoodItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFIFoodItem) Is Nothing) Then
                Me.tableFIFoodItem.InitVars
            End If
        End If
        Me.tableARFE2 = CType(MyBase.Tables("ARFE2"),ARFE2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableARFE2) Is Nothing) Then
                Me.tableARFE2.InitVars
            End If
        End If
        Me.tableARFD4 = CType(MyBase.Tables("ARFD4"),ARFD4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableARFD4) Is Nothing) Then
                Me.tableARFD4.InitVars
            End If
        End If
        Me.tableEBTRemoteIssuedFood = CType(MyBase.Tables("EBTRemoteIssuedFood"),EBTRemoteIssuedFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTRemoteIssuedFood) Is Nothing) Then
                Me.tableEBTRemoteIssuedFood.InitVars
            End If
        End If
        Me.tableResidency = CType(MyBase.Tables("Residency"),ResidencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResidency) Is Nothing) Then
                Me.tableResidency.InitVars
            End If
        End If
        Me.tableEBTRemoteIssuance = CType(MyBase.Tables("EBTRemoteIssuance"),EBTRemoteIssuanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTRemoteIssuance) Is Nothing) Then
                Me.tableEBTRemoteIssuance.InitVars
            End If
        End If
        Me.tableEUIssuanceRemoved = CType(MyBase.Tables("EUIssuanceRemoved"),EUIssuanceRemovedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEUIssuanceRemoved) Is Nothing) Then
                Me.tableEUIssuanceRemoved.InitVars
            End If
        End If
        Me.tableSignatureImage = CType(MyBase.Tables("SignatureImage"),SignatureImageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignatureImage) Is Nothing) Then
                Me.tableSignatureImage.InitVars
            End If
        End If
        Me.tableAppointment = CType(MyBase.Tables("Appointment"),AppointmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointment) Is Nothing) Then
                Me.tableAppointment.InitVars
            End If
        End If
        Me.tableEBTUniqueIssuance = CType(MyBase.Tables("EBTUniqueIssuance"),EBTUniqueIssuanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTUniqueIssuance) Is Nothing) Then
                Me.tableEBTUniqueIssuance.InitVars
            End If
        End If
        Me.tableParticipantEBTIssueFood = CType(MyBase.Tables("ParticipantEBTIssueFood"),ParticipantEBTIssueFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantEBTIssueFood) Is Nothing) Then
                Me.tableParticipantEBTIssueFood.InitVars
            End If
        End If
        Me.tableSFIFoodItem = CType(MyBase.Tables("SFIFoodItem"),SFIFoodItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSFIFoodItem) Is Nothing) Then
                Me.tableSFIFoodItem.InitVars
            End If
        End If
        Me.tableScannedDocument = CType(MyBase.Tables("ScannedDocument"),ScannedDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScannedDocument) Is Nothing) Then
                Me.tableScannedDocument.InitVars
            End If
        End If
        Me.tableParticipantScannedDocument = CType(MyBase.Tables("ParticipantScannedDocument"),ParticipantScannedDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantScannedDocument) Is Nothing) Then
                Me.tableParticipantScannedDocument.InitVars
            End If
        End If
        Me.tableEBTUndistributedFood = CType(MyBase.Tables("EBTUndistributedFood"),EBTUndistributedFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTUndistributedFood) Is Nothing) Then
                Me.tableEBTUndistributedFood.InitVars
            End If
        End If
        Me.tableBreastfeeding = CType(MyBase.Tables("Breastfeeding"),BreastfeedingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBreastfeeding) Is Nothing) Then
                Me.tableBreastfeeding.InitVars
            End If
        End If
        Me.relationFK_AdjunctEligibility_IncomeDeterm = Me.Relations("FK_AdjunctEligibility_IncomeDeterm")
        Me.relationFK_SignatureImage_FamilyMember = Me.Relations("FK_SignatureImage_FamilyMember")
        Me.relationBenefitFam_FamilyClinic_FK1 = Me.Relations("BenefitFam_FamilyClinic_FK1")
        Me.relationFK_FamilyReferral_BenefitFam = Me.Relations("FK_FamilyReferral_BenefitFam")
        Me.relationFK_BenefitFam_FamilyAddr = Me.Relations("FK_BenefitFam_FamilyAddr")
        Me.relationFK_BenefitFamily_FamilyCarePlan = Me.Relations("FK_BenefitFamily_FamilyCarePlan")
        Me.relationFK_Application_PartStatus = Me.Relations("FK_Application_PartStatus")
        Me.relationCertification_CertTermination_FK1 = Me.Relations("Certification_CertTermination_FK1")
        Me.relationApplication_Certification_FK1 = Me.Relations("Application_Certification_FK1")
        Me.relationParticipant_Application_FK1 = Me.Relations("Participant_Application_FK1")
        Me.relationFK_Participant_BloodWork = Me.Relations("FK_Participant_BloodWork")
        Me.relationRiskHeader_RiskDet = Me.Relations("RiskHeader_RiskDet")
        Me.relationFK_RiskHeader_Participant = Me.Relations("FK_RiskHeader_Participant")
        Me.relationFK_ParticipantViolation_Participant = Me.Relations("FK_ParticipantViolation_Participant")
        Me.relationFK_PartType_Participant = Me.Relations("FK_PartType_Participant")
        Me.relationFK_Participant_Comment = Me.Relations("FK_Participant_Comment")
        Me.relationFK_ParticipantRetrieval_Participant = Me.Relations("FK_ParticipantRetrieval_Participant")
        Me.relationFK_Participant_Race = Me.Relations("FK_Participant_Race")
        Me.relationFK_Participant_ParticipantWaitlist = Me.Relations("FK_Participant_ParticipantWaitlist")
        Me.relationFK_ParticipantIncFamily_Participant = Me.Relations("FK_ParticipantIncFamily_Participant")
        Me.relationFK_FIPeerGroupPrice_FI = Me.Relations("FK_FIPeerGroupPrice_FI")
        Me.relationFK_MFIGrouping_FI = Me.Relations("FK_MFIGrouping_FI")
        Me.relationFI_Participant_FI = Me.Relations("FI_Participant_FI")
        Me.relationFK_ParticipantCarePlan_Participant = Me.Relations("FK_ParticipantCarePlan_Participant")
        Me.relationBFPCContact_BFPCDocumentation = Me.Relations("BFPCContact_BFPCDocumentation")
        Me.relationFK_Pregnancy_BFPCContact = Me.Relations("FK_Pregnancy_BFPCContact")
        Me.relationBreastPump_BFSupply = Me.Relations("BreastPump_BFSupply")
        Me.relationPregnancy_BreastPump = Me.Relations("Pregnancy_BreastPump")
        Me.relationPregnancy_InfantBorn = Me.Relations("Pregnancy_InfantBorn")
        Me.relationFK_Participant_Pregnancy = Me.Relations("FK_Participant_Pregnancy")
        Me.relationFK_CompletedNtrEd_ParticipantCounselingPoint = Me.Relations("FK_CompletedNtrEd_ParticipantCounselingPoint")
        Me.relationFK_CompletedNtrEd_ParticipantPamphlet = Me.Relations("FK_CompletedNtrEd_ParticipantPamphlet")
        Me.relationParticipant_CompletedNtrEd = Me.Relations("Participant_CompletedNtrEd")
        Me.relationParticipant_FCPNutritionEducation = Me.Relations("Participant_FCPNutritionEducation")
        Me.relationParticipant_ParticipantBenefitRestriction = Me.Relations("Participant_ParticipantBenefitRestriction")
        Me.relationParticipant_ParticipantHearing = Me.Relations("Participant_ParticipantHearing")
        Me.relationParticipant_ParticipantReferral = Me.Relations("Participant_ParticipantReferral")
        Me.relationFK_MedicalDocumentation_ParticipantRx = Me.Relations("FK_MedicalDocumentation_ParticipantRx")
        Me.relationFK_ParticipantRxProdContainer_ParticipantRx = Me.Relations("FK_ParticipantRxProdContainer_ParticipantRx")
        Me.relationParticipant_ParticipantRX = Me.Relations("Participant_ParticipantRX")
        Me.relationParticipant_ParticipantSanction = Me.Relations("Participant_ParticipantSanction")
        Me.relationParticipant_SerializedInventoryItemHistory = Me.Relations("Participant_SerializedInventoryItemHistory")
        Me.relationParticipant_AdjunctEligibility = Me.Relations("Participant_AdjunctEligibility")
        Me.relationFK_ParticipantProgram_ParticipantIdentity = Me.Relations("FK_ParticipantProgram_ParticipantIdentity")
        Me.relationParticipant_ParticipantIdentity = Me.Relations("Participant_ParticipantIdentity")
        Me.relationFK_ReturnedFood_Participant = Me.Relations("FK_ReturnedFood_Participant")
        Me.relationFK_ParticipantEBTIssueFood_ParticipantEBTIssuance = Me.Relations("FK_ParticipantEBTIssueFood_ParticipantEBTIssuance")
        Me.relationParticipantEBTIssuance_Participant = Me.Relations("ParticipantEBTIssuance_Participant")
        Me.relationFK_PartSurvey_RartRsp = Me.Relations("FK_PartSurvey_RartRsp")
        Me.relationFK_Participant_PartSurvey = Me.Relations("FK_Participant_PartSurvey")
        Me.relationFK_FMCheckBookDetail_FMCheckBook = Me.Relations("FK_FMCheckBookDetail_FMCheckBook")
        Me.relationFK_FMCheckBook_Participant = Me.Relations("FK_FMCheckBook_Participant")
        Me.relationFK_Participant_Anthro = Me.Relations("FK_Participant_Anthro")
        Me.relationFK_ChildInterviewRisk_ChildInterview = Me.Relations("FK_ChildInterviewRisk_ChildInterview")
        Me.relationFK_InterviewChild_Participant = Me.Relations("FK_InterviewChild_Participant")
        Me.relationFK_InfantInterviewRisk_InfantInterview = Me.Relations("FK_InfantInterviewRisk_InfantInterview")
        Me.relationFK_InterviewInfant_Participant = Me.Relations("FK_InterviewInfant_Participant")
        Me.relationFK_PPBFInterviewRisk_PPBFInterview = Me.Relations("FK_PPBFInterviewRisk_PPBFInterview")
        Me.relationFK_InterviewPPBF_Participant = Me.Relations("FK_InterviewPPBF_Participant")
        Me.relationFK_PregnantInterviewRisk_PregnantInterview = Me.Relations("FK_PregnantInterviewRisk_PregnantInterview")
        Me.relationFK_InterviewPregnant_Participant = Me.Relations("FK_InterviewPregnant_Participant")
        Me.relationFK_ScannedDocument_Partcipant = Me.Relations("FK_ScannedDocument_Partcipant")
        Me.relationFK_Participant_Breastfeeding = Me.Relations("FK_Participant_Breastfeeding")
        Me.relationFK_FamilyMember_Participant = Me.Relations("FK_FamilyMember_Participant")
        Me.relationFamilyMember_FMAlias = Me.Relations("FamilyMember_FMAlias")
        Me.relationFamilyMember_ProxyEndorserApproval = Me.Relations("FamilyMember_ProxyEndorserApproval")
        Me.relationFK_FamilyMember_BenefitFam = Me.Relations("FK_FamilyMember_BenefitFam")
        Me.relationBenefitFamily_CustomerService = Me.Relations("BenefitFamily_CustomerService")
        Me.relationFK_IncomeDetermDetail_IncomeDeterm = Me.Relations("FK_IncomeDetermDetail_IncomeDeterm")
        Me.relationIncFamily_IncomeDeterm_FK1 = Me.Relations("IncFamily_IncomeDeterm_FK1")
        Me.relationFK_EBTIssuedFood_EBTIssuance = Me.Relations("FK_EBTIssuedFood_EBTIssuance")
        Me.relationFK_EBTUniqueIssuance_EBTIssuance = Me.Relations("FK_EBTUniqueIssuance_EBTIssuance")
        Me.relationFK_EBTIssuance_EBTCard = Me.Relations("FK_EBTIssuance_EBTCard")
        Me.relationFK_EBTCardTransaction_EBTCard = Me.Relations("FK_EBTCardTransaction_EBTCard")
        Me.relationFK_EBTAdjustmentFood_EBTAdjustmentTransaction = Me.Relations("FK_EBTAdjustmentFood_EBTAdjustmentTransaction")
        Me.relationFK_EBTAdjustmentTransaction_EBTCard = Me.Relations("FK_EBTAdjustmentTransaction_EBTCard")
        Me.relationFK_ARFE2_ARFD4 = Me.Relations("FK_ARFE2_ARFD4")
        Me.relationFK_EBTCard_ARFD4 = Me.Relations("FK_EBTCard_ARFD4")
        Me.relationFK_EBTRemoteIssuedFood_EBTRemoteIssuance = Me.Relations("FK_EBTRemoteIssuedFood_EBTRemoteIssuance")
        Me.relationFK_EBTRemoteIssuance_EBTCard = Me.Relations("FK_EBTRemoteIssuance_EBTCard")
        Me.relationFK_EBTCard_EBTIncomeFamily = Me.Relations("FK_EBTCard_EBTIncomeFamily")
        Me.relationFK_EUIssuanceRemoved_IncomeFamily = Me.Relations("FK_EUIssuanceRemoved_IncomeFamily")
        Me.relationFK_IncomeFamily_EBTUndistributedFood = Me.Relations("FK_IncomeFamily_EBTUndistributedFood")
        Me.relationBenefitFamily_IncomeFamily = Me.Relations("BenefitFamily_IncomeFamily")
        Me.relationBenefitFamily_MotorVoter = Me.Relations("BenefitFamily_MotorVoter")
        Me.relationFK_Residency_BenefitFam = Me.Relations("FK_Residency_BenefitFam")
        Me.relationFK_SignatureImage_BenefitFamily = Me.Relations("FK_SignatureImage_BenefitFamily")
        Me.relationFK_Appointment_BenefitFamily = Me.Relations("FK_Appointment_BenefitFamily")
        Me.relationFK_ScannedDocument_BenefitFam = Me.Relations("FK_ScannedDocument_BenefitFam")
        Me.relationFK_SRxContents_StateRx = Me.Relations("FK_SRxContents_StateRx")
        Me.relationFK_SFIContents_StateFI = Me.Relations("FK_SFIContents_StateFI")
        Me.relationFK_AppointmentParticipant_Appointment = Me.Relations("FK_AppointmentParticipant_Appointment")
        Me.relationFK1_BreastPump_SerializedInventoryItemHistory = Me.Relations("FK1_BreastPump_SerializedInventoryItemHistory")
        Me.relationFK2_BreastPump_SerializedInventoryItemHistory = Me.Relations("FK2_BreastPump_SerializedInventoryItemHistory")
        Me.relationFK_ParticipantIncFamily_IncFamily = Me.Relations("FK_ParticipantIncFamily_IncFamily")
        Me.relationFK_FCPNutritionEducation_FamilyCarePlan = Me.Relations("FK_FCPNutritionEducation_FamilyCarePlan")
        Me.relationFK_FI_ParticipantRx = Me.Relations("FK_FI_ParticipantRx")
        Me.relationFK_ParticipantEBTIssuance_ParticipantRx = Me.Relations("FK_ParticipantEBTIssuance_ParticipantRx")
        Me.relationFK_StateRx_ParticipantRX = Me.Relations("FK_StateRx_ParticipantRX")
        Me.relationFK_StateRx1_ParticipantRX = Me.Relations("FK_StateRx1_ParticipantRX")
        Me.relationFK_StateRx2_ParticipantRX = Me.Relations("FK_StateRx2_ParticipantRX")
        Me.relationFK_ParticipantRxProdContainer_MedicalDocumentation = Me.Relations("FK_ParticipantRxProdContainer_MedicalDocumentation")
        Me.relationFK_RiskHeader_Certification = Me.Relations("FK_RiskHeader_Certification")
        Me.relationFK_ParticipantEBTIssuance_StateFI = Me.Relations("FK_ParticipantEBTIssuance_StateFI")
        Me.relationFK_StateFI_FI = Me.Relations("FK_StateFI_FI")
        Me.relationFK_SRxContents_StateFI = Me.Relations("FK_SRxContents_StateFI")
        Me.relationFK_FamilyReferral_SignatureImage = Me.Relations("FK_FamilyReferral_SignatureImage")
        Me.relationFK_ParticipantViolation_SignatureImage = Me.Relations("FK_ParticipantViolation_SignatureImage")
        Me.relationFK_Breastpump_SignatureImage = Me.Relations("FK_Breastpump_SignatureImage")
        Me.relationFK_ParticipantReferral_SignatureImage = Me.Relations("FK_ParticipantReferral_SignatureImage")
        Me.relationFK_ParticipantSanction_SignatureImage = Me.Relations("FK_ParticipantSanction_SignatureImage")
        Me.relationFK_ParticipantIdentity_SignatureImage = Me.Relations("FK_ParticipantIdentity_SignatureImage")
        Me.relationFK_Certification_SignatureImage = Me.Relations("FK_Certification_SignatureImage")
        Me.relationFK_Residency_SignatureImage = Me.Relations("FK_Residency_SignatureImage")
        Me.relationFK_IncomeDeterm_SignatureImage = Me.Relations("FK_IncomeDeterm_SignatureImage")
        Me.relationFK_EUIssuanceRemoved_ParticipantRx = Me.Relations("FK_EUIssuanceRemoved_ParticipantRx")
        Me.relationEUIssuanceRemoved_Participant = Me.Relations("EUIssuanceRemoved_Participant")
        Me.relationFK_EUIssuanceRemoved_StateFI = Me.Relations("FK_EUIssuanceRemoved_StateFI")
        Me.relationFK_AppointmentParticipant_Appointment1 = Me.Relations("FK_AppointmentParticipant_Appointment1")
        Me.relationFK_Appointment_BenefitFamily1 = Me.Relations("FK_Appointment_BenefitFamily1")
        Me.relationFK_AppointmentParticipant_Participant = Me.Relations("FK_AppointmentParticipant_Participant")
        Me.relationFK_ScannedDocument_BenefitFam1 = Me.Relations("FK_ScannedDocument_BenefitFam1")
        Me.relationFK_ScannedDocument_Partcipant1 = Me.Relations("FK_ScannedDocument_Partcipant1")
    End Sub
    
End Class
