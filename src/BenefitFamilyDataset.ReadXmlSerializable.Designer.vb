Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("BenefitFamily")) Is Nothing) Then
                MyBase.Tables.Add(New BenefitFamilyDataTable(ds.Tables("BenefitFamily")))
            End If
            If (Not (ds.Tables("FamilyMember")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyMemberDataTable(ds.Tables("FamilyMember")))
            End If
            If (Not (ds.Tables("FamilyClinic")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyClinicDataTable(ds.Tables("FamilyClinic")))
            End If
            If (Not (ds.Tables("FamilyAddress")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyAddressDataTable(ds.Tables("FamilyAddress")))
            End If
            If (Not (ds.Tables("FamilyReferral")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyReferralDataTable(ds.Tables("FamilyReferral")))
            End If
            If (Not (ds.Tables("FamilyCarePlan")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyCarePlanDataTable(ds.Tables("FamilyCarePlan")))
            End If
            If (Not (ds.Tables("Participant")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantDataTable(ds.Tables("Participant")))
            End If
            If (Not (ds.Tables("FI")) Is Nothing) Then
                MyBase.Tables.Add(New FIDataTable(ds.Tables("FI")))
            End If
            If (Not (ds.Tables("Pregnancy")) Is Nothing) Then
                MyBase.Tables.Add(New PregnancyDataTable(ds.Tables("Pregnancy")))
            End If
            If (Not (ds.Tables("BFPCContact")) Is Nothing) Then
                MyBase.Tables.Add(New BFPCContactDataTable(ds.Tables("BFPCContact")))
            End If
            If (Not (ds.Tables("ParticipantWaitlist")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantWaitlistDataTable(ds.Tables("ParticipantWaitlist")))
            End If
            If (Not (ds.Tables("Application")) Is Nothing) Then
                MyBase.Tables.Add(New ApplicationDataTable(ds.Tables("Application")))
            End If
            If (Not (ds.Tables("CertificationTermination")) Is Nothing) Then
                MyBase.Tables.Add(New CertificationTerminationDataTable(ds.Tables("CertificationTermination")))
            End If
            If (Not (ds.Tables("ParticipantStatus")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantStatusDataTable(ds.Tables("ParticipantStatus")))
            End If
            If (Not (ds.Tables("ParticipantCarePlan")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantCarePlanDataTable(ds.Tables("ParticipantCarePlan")))
            End If
            If (Not (ds.Tables("BloodWork")) Is Nothing) Then
                MyBase.Tables.Add(New BloodWorkDataTable(ds.Tables("BloodWork")))
            End If
            If (Not (ds.Tables("ParticipantType")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantTypeDataTable(ds.Tables("ParticipantType")))
            End If
            If (Not (ds.Tables("ParticipantRetrieval")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantRetrievalDataTable(ds.Tables("ParticipantRetrieval")))
            End If
            If (Not (ds.Tables("ParticipantViolation")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantViolationDataTable(ds.Tables("ParticipantViolation")))
            End If
            If (Not (ds.Tables("ParticipantIncFamily")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantIncFamilyDataTable(ds.Tables("ParticipantIncFamily")))
            End If
            If (Not (ds.Tables("ParticipantRace")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantRaceDataTable(ds.Tables("ParticipantRace")))
            End If
            If (Not (ds.Tables("RiskHeader")) Is Nothing) Then
                MyBase.Tables.Add(New RiskHeaderDataTable(ds.Tables("RiskHeader")))
            End If
            If (Not (ds.Tables("Comment")) Is Nothing) Then
                MyBase.Tables.Add(New CommentDataTable(ds.Tables("Comment")))
            End If
            If (Not (ds.Tables("BreastPump")) Is Nothing) Then
                MyBase.Tables.Add(New BreastPumpDataTable(ds.Tables("BreastPump")))
            End If
            If (Not (ds.Tables("SerializedInventoryItemHistory")) Is Nothing) Then
                MyBase.Tables.Add(New SerializedInventoryItemHistoryDataTable(ds.Tables("SerializedInventoryItemHistory")))
            End If
            If (Not (ds.Tables("BFPCDocumentation")) Is Nothing) Then
                MyBase.Tables.Add(New BFPCDocumentationDataTable(ds.Tables("BFPCDocumentation")))
            End If
            If (Not (ds.Tables("BFSupply")) Is Nothing) Then
                MyBase.Tables.Add(New BFSupplyDataTable(ds.Tables("BFSupply")))
            End If
            If (Not (ds.Tables("CompletedNtrEd")) Is Nothing) Then
                MyBase.Tables.Add(New CompletedNtrEdDataTable(ds.Tables("CompletedNtrEd")))
            End If
            If (Not (ds.Tables("CustomerService")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerServiceDataTable(ds.Tables("CustomerService")))
            End If
            If (Not (ds.Tables("FCPNutritionEducation")) Is Nothing) Then
                MyBase.Tables.Add(New FCPNutritionEducationDataTable(ds.Tables("FCPNutritionEducation")))
            End If
            If (Not (ds.Tables("FMAlias")) Is Nothing) Then
                MyBase.Tables.Add(New FMAliasDataTable(ds.Tables("FMAlias")))
            End If
            If (Not (ds.Tables("IncomeFamily")) Is Nothing) Then
                MyBase.Tables.Add(New IncomeFamilyDataTable(ds.Tables("IncomeFamily")))
            End If
            If (Not (ds.Tables("IncomeDeterm")) Is Nothing) Then
                MyBase.Tables.Add(New IncomeDetermDataTable(ds.Tables("IncomeDeterm")))
            End If
            If (Not (ds.Tables("IncomeDetermDetail")) Is Nothing) Then
                MyBase.Tables.Add(New IncomeDetermDetailDataTable(ds.Tables("IncomeDetermDetail")))
            End If
            If (Not (ds.Tables("InfantBorn")) Is Nothing) Then
                MyBase.Tables.Add(New InfantBornDataTable(ds.Tables("InfantBorn")))
            End If
            If (Not (ds.Tables("MotorVoter")) Is Nothing) Then
                MyBase.Tables.Add(New MotorVoterDataTable(ds.Tables("MotorVoter")))
            End If
            If (Not (ds.Tables("ParticipantBenefitRestriction")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantBenefitRestrictionDataTable(ds.Tables("ParticipantBenefitRestriction")))
            End If
            If (Not (ds.Tables("ParticipantCounselingPoint")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantCounselingPointDataTable(ds.Tables("ParticipantCounselingPoint")))
            End If
            If (Not (ds.Tables("ParticipantHearing")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantHearingDataTable(ds.Tables("ParticipantHearing")))
            End If
            If (Not (ds.Tables("ParticipantPamphlet")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantPamphletDataTable(ds.Tables("ParticipantPamphlet")))
            End If
            If (Not (ds.Tables("ParticipantReferral")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantReferralDataTable(ds.Tables("ParticipantReferral")))
            End If
            If (Not (ds.Tables("ParticipantRX")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantRXDataTable(ds.Tables("ParticipantRX")))
            End If
            If (Not (ds.Tables("ParticipantSanction")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantSanctionDataTable(ds.Tables("ParticipantSanction")))
            End If
            If (Not (ds.Tables("ProxyEndorserApproval")) Is Nothing) Then
                MyBase.Tables.Add(New ProxyEndorserApprovalDataTable(ds.Tables("ProxyEndorserApproval")))
            End If
            If (Not (ds.Tables("RiskDet")) Is Nothing) Then
                MyBase.Tables.Add(New RiskDetDataTable(ds.Tables("RiskDet")))
            End If
            If (Not (ds.Tables("AdjunctEligibility")) Is Nothing) Then
                MyBase.Tables.Add(New AdjunctEligibilityDataTable(ds.Tables("AdjunctEligibility")))
            End If
            If (Not (ds.Tables("ParticipantIdentity")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantIdentityDataTable(ds.Tables("ParticipantIdentity")))
            End If
            If (Not (ds.Tables("ParticipantProgram")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantProgramDataTable(ds.Tables("ParticipantProgram")))
            End If
            If (Not (ds.Tables("PregnantInterviewRisk")) Is Nothing) Then
                MyBase.Tables.Add(New PregnantInterviewRiskDataTable(ds.Tables("PregnantInterviewRisk")))
            End If
            If (Not (ds.Tables("PPBFInterviewRisk")) Is Nothing) Then
                MyBase.Tables.Add(New PPBFInterviewRiskDataTable(ds.Tables("PPBFInterviewRisk")))
            End If
            If (Not (ds.Tables("ChildInterviewRisk")) Is Nothing) Then
                MyBase.Tables.Add(New ChildInterviewRiskDataTable(ds.Tables("ChildInterviewRisk")))
            End If
            If (Not (ds.Tables("InfantInterviewRisk")) Is Nothing) Then
                MyBase.Tables.Add(New InfantInterviewRiskDataTable(ds.Tables("InfantInterviewRisk")))
            End If
            If (Not (ds.Tables("ReturnedFormula")) Is Nothing) Then
                MyBase.Tables.Add(New ReturnedFormulaDataTable(ds.Tables("ReturnedFormula")))
            End If
            If (Not (ds.Tables("SRxContents")) Is Nothing) Then
                MyBase.Tables.Add(New SRxContentsDataTable(ds.Tables("SRxContents")))
            End If
            If (Not (ds.Tables("StateRx")) Is Nothing) Then
                MyBase.Tables.Add(New StateRxDataTable(ds.Tables("StateRx")))
            End If
            If (Not (ds.Tables("ParticipantEBTIssuance")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantEBTIssuanceDataTable(ds.Tables("ParticipantEBTIssuance")))
            End If
            If (Not (ds.Tables("ParticipantSurvey")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantSurveyDataTable(ds.Tables("ParticipantSurvey")))
            End If
            If (Not (ds.Tables("ParticipantResponse")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantResponseDataTable(ds.Tables("ParticipantResponse")))
            End If
            If (Not (ds.Tables("FIPeerGroupPrice")) Is Nothing) Then
                MyBase.Tables.Add(New FIPeerGroupPriceDataTable(ds.Tables("FIPeerGroupPrice")))
            End If
            If (Not (ds.Tables("MFIGrouping")) Is Nothing) Then
                MyBase.Tables.Add(New MFIGroupingDataTable(ds.Tables("MFIGrouping")))
            End If
            If (Not (ds.Tables("EBTCard")) Is Nothing) Then
                MyBase.Tables.Add(New EBTCardDataTable(ds.Tables("EBTCard")))
            End If
            If (Not (ds.Tables("EBTIssuance")) Is Nothing) Then
                MyBase.Tables.Add(New EBTIssuanceDataTable(ds.Tables("EBTIssuance")))
            End If
            If (Not (ds.Tables("EBTCardTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New EBTCardTransactionDataTable(ds.Tables("EBTCardTransaction")))
            End If
            If (Not (ds.Tables("EBTIssuedFood")) Is Nothing) Then
                MyBase.Tables.Add(New EBTIssuedFoodDataTable(ds.Tables("EBTIssuedFood")))
            End If
            If (Not (ds.Tables("FMCheckBook")) Is Nothing) Then
                MyBase.Tables.Add(New FMCheckBookDataTable(ds.Tables("FMCheckBook")))
            End If
            If (Not (ds.Tables("FMCheckBookDetail")) Is Nothing) Then
                MyBase.Tables.Add(New FMCheckBookDetailDataTable(ds.Tables("FMCheckBookDetail")))
            End If
            If (Not (ds.Tables("AppointmentParticipant")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentParticipantDataTable(ds.Tables("AppointmentParticipant")))
            End If
            If (Not (ds.Tables("EBTAdjustmentTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New EBTAdjustmentTransactionDataTable(ds.Tables("EBTAdjustmentTransaction")))
            End If
            If (Not (ds.Tables("EBTAdjustmentFood")) Is Nothing) Then
                MyBase.Tables.Add(New EBTAdjustmentFoodDataTable(ds.Tables("EBTAdjustmentFood")))
            End If
            If (Not (ds.Tables("MedicalDocumentation")) Is Nothing) Then
                MyBase.Tables.Add(New MedicalDocumentationDataTable(ds.Tables("MedicalDocumentation")))
            End If
            If (Not (ds.Tables("StateFI")) Is Nothing) Then
                MyBase.Tables.Add(New StateFIDataTable(ds.Tables("StateFI")))
            End If
            If (Not (ds.Tables("SFIContents")) Is Nothing) Then
                MyBase.Tables.Add(New SFIContentsDataTable(ds.Tables("SFIContents")))
            End If
            If (Not (ds.Tables("Anthro")) Is Nothing) Then
                MyBase.Tables.Add(New AnthroDataTable(ds.Tables("Anthro")))
            End If
            If (Not (ds.Tables("CertificationSnapshot")) Is Nothing) Then
                MyBase.Tables.Add(New CertificationSnapshotDataTable(ds.Tables("CertificationSnapshot")))
            End If
            If (Not (ds.Tables("InterviewChild")) Is Nothing) Then
                MyBase.Tables.Add(New InterviewChildDataTable(ds.Tables("InterviewChild")))
            End If
            If (Not (ds.Tables("InterviewInfant")) Is Nothing) Then
                MyBase.Tables.Add(New InterviewInfantDataTable(ds.Tables("InterviewInfant")))
            End If
            If (Not (ds.Tables("InterviewPPBF")) Is Nothing) Then
                MyBase.Tables.Add(New InterviewPPBFDataTable(ds.Tables("InterviewPPBF")))
            End If
            If (Not (ds.Tables("InterviewPregnant")) Is Nothing) Then
                MyBase.Tables.Add(New InterviewPregnantDataTable(ds.Tables("InterviewPregnant")))
            End If
            If (Not (ds.Tables("ParticipantRxProdContainer")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantRxProdContainerDataTable(ds.Tables("ParticipantRxProdContainer")))
            End If
            If (Not (ds.Tables("Certification")) Is Nothing) Then
                MyBase.Tables.Add(New CertificationDataTable(ds.Tables("Certification")))
            End If
            If (Not (ds.Tables("AppointmentHistoryReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentHistoryReadOnlyDataTable(ds.Tables("AppointmentHistoryReadOnly")))
            End If
            If (Not (ds.Tables("FIFoodItem")) Is Nothing) Then
                MyBase.Tables.Add(New FIFoodItemDataTable(ds.Tables("FIFoodItem")))
            End If
            If (Not (ds.Tables("ARFE2")) Is Nothing) Then
                MyBase.Tables.Add(New ARFE2DataTable(ds.Tables("ARFE2")))
            End If
            If (Not (ds.Tables("ARFD4")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD4DataTable(ds.Tables("ARFD4")))
            End If
            If (Not (ds.Tables("EBTRemoteIssuedFood")) Is Nothing) Then
                MyBase.Tables.Add(New EBTRemoteIssuedFoodDataTable(ds.Tables("EBTRemoteIssuedFood")))
            End If
            If (Not (ds.Tables("Residency")) Is Nothing) Then
                MyBase.Tables.Add(New ResidencyDataTable(ds.Tables("Residency")))
            End If
            If (Not (ds.Tables("EBTRemoteIssuance")) Is Nothing) Then
                MyBase.Tables.Add(New EBTRemoteIssuanceDataTable(ds.Tables("EBTRemoteIssuance")))
            End If
            If (Not (ds.Tables("EUIssuanceRemoved")) Is Nothing) Then
                MyBase.Tables.Add(New EUIssuanceRemovedDataTable(ds.Tables("EUIssuanceRemoved")))
            End If
            If (Not (ds.Tables("SignatureImage")) Is Nothing) Then
                MyBase.Tables.Add(New SignatureImageDataTable(ds.Tables("SignatureImage")))
            End If
            If (Not (ds.Tables("Appointment")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDataTable(ds.Tables("Appointment")))
            End If
            If (Not (ds.Tables("EBTUniqueIssuance")) Is Nothing) Then
                MyBase.Tables.Add(New EBTUniqueIssuanceDataTable(ds.Tables("EBTUniqueIssuance")))
            End If
            If (Not (ds.Tables("ParticipantEBTIssueFood")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantEBTIssueFoodDataTable(ds.Tables("ParticipantEBTIssueFood")))
            End If
            If (Not (ds.Tables("SFIFoodItem")) Is Nothing) Then
                MyBase.Tables.Add(New SFIFoodItemDataTable(ds.Tables("SFIFoodItem")))
            End If
            If (Not (ds.Tables("ScannedDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ScannedDocumentDataTable(ds.Tables("ScannedDocument")))
            End If
            If (Not (ds.Tables("ParticipantScannedDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantScannedDocumentDataTable(ds.Tables("ParticipantScannedDocument")))
            End If
            If (Not (ds.Tables("EBTUndistributedFood")) Is Nothing) Then
                MyBase.Tables.Add(New EBTUndistributedFoodDataTable(ds.Tables("EBTUndistributedFood")))
            End If
            If (Not (ds.Tables("Breastfeeding")) Is Nothing) Then
                MyBase.Tables.Add(New BreastfeedingDataTable(ds.Tables("Breastfeeding")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
