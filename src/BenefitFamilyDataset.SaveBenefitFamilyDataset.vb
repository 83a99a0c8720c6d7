Imports TALMEBEX.Services.ClinicServices.Datasets.BenefitFamilyDatasetTableAdapters

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Writes every pending row change in the dataset to the database in two passes. Deletions go
    ''' first, from dependent tables up to BenefitFamily; inserts and updates follow, from
    ''' BenefitFamily down. One Update per table could not honour both orders: a parent's delete
    ''' must wait for its children, while a parent's insert must come before theirs. isEBTState
    ''' picks the electronic issuance tables over FI, isFarmersMarketState adds the FMCheckBook
    ''' tables, and isMergeUtility adds FIPeerGroupPrice and MFIGrouping. A table left out by its
    ''' flag keeps its pending changes in the dataset, since nothing here accepts or rejects them.
    ''' </summary>
    Public Overridable Sub SaveBenefitFamilyDataset(ByVal isEBTState As Boolean, ByVal isMergeUtility As Boolean, ByVal isFarmersMarketState As Boolean)
        'save changes
        Dim benefitFamilyTA As New BenefitFamilyTableAdapter
        ' Every adapter is built here whatever the flags say, including those whose tables a flag
        ' leaves out. Nothing in this method opens a transaction across them, so each Update
        ' reaches the database on its own, apart from the calls before and after it.
        Dim familyMemberTA As New FamilyMemberTableAdapter
        Dim familyClinicTA As New FamilyClinicTableAdapter()
        Dim familyAddressTA As New FamilyAddressTableAdapter()
        Dim familyReferralTA As New FamilyReferralTableAdapter()
        Dim familyCarePlanTA As New FamilyCarePlanTableAdapter()

        Dim participantTA As New ParticipantTableAdapter()
        Dim fiTA As New FITableAdapter
        Dim pregnancyTA As New PregnancyTableAdapter()
        Dim bfpcContactTA As New BFPCContactTableAdapter()
        Dim participantWaitlistTA As New ParticipantWaitlistTableAdapter()
        Dim applicationTA As New ApplicationTableAdapter
        Dim certificationTA As New CertificationTableAdapter
        Dim certificationTerminationTA As New CertificationTerminationTableAdapter
        Dim participantStatusTA As New ParticipantStatusTableAdapter
        Dim participantCarePlanTA As New ParticipantCarePlanTableAdapter
        Dim bloodWorkTA As New BloodWorkTableAdapter
        Dim interviewChildTA As New InterviewChildTableAdapter
        Dim interviewInfantTA As New InterviewInfantTableAdapter
        Dim anthroTA As New AnthroTableAdapter
        Dim participantTypeTA As New ParticipantTypeTableAdapter
        Dim participantRetrievalTA As New ParticipantRetrievalTableAdapter
        Dim participantViolationTA As New ParticipantViolationTableAdapter
        Dim participantIncFamilyTA As New ParticipantIncFamilyTableAdapter
        Dim participantRaceTA As New ParticipantRaceTableAdapter
        Dim riskHeaderTA As New RiskHeaderTableAdapter
        Dim commentTA As New CommentTableAdapter()
        Dim breastPumpTA As New BreastPumpTableAdapter()
        Dim certificationSnapshotTA As New CertificationSnapshotTableAdapter()
        Dim serializedInventoryItemHistoryTA As New SerializedInventoryItemHistoryTableAdapter()
        Dim bfpcDocumentationTA As New BFPCDocumentationTableAdapter()
        Dim BFSupplyTA As New BFSupplyTableAdapter()
        Dim completedNtrEdTA As New CompletedNtrEdTableAdapter()
        Dim customerServiceTA As New CustomerServiceTableAdapter()
        Dim fmAliasTA As New FMAliasTableAdapter()
        Dim incomeFamilyTA As New IncomeFamilyTableAdapter
        Dim incomeDetermTA As New IncomeDetermTableAdapter
        Dim incomeDetermDetailTA As New IncomeDetermDetailTableAdapter
        Dim infantBornTA As New InfantBornTableAdapter
        Dim motorVoterTA As New MotorVoterTableAdapter
        Dim participantBenefitRestrictionTA As New ParticipantBenefitRestrictionTableAdapter
        Dim participantCounselingPointTA As New ParticipantCounselingPointTableAdapter()
        Dim participantHearingTA As New ParticipantHearingTableAdapter()
        Dim participantPamphletTA As New ParticipantPamphletTableAdapter()
        Dim participantReferralTA As New ParticipantReferralTableAdapter
        Dim participantRXTA As New ParticipantRXTableAdapter()
        Dim participantSanctionTA As New ParticipantSanctionTableAdapter
        Dim proxyEndorserApprovalTA As New ProxyEndorserApprovalTableAdapter
        Dim riskDetTA As New RiskDetTableAdapter
        Dim participantProgramTA As New ParticipantProgramTableAdapter
        Dim adjunctEligibilityTA As New AdjunctEligibilityTableAdapter
        Dim participantIdentityTA As New ParticipantIdentityTableAdapter
        Dim interviewPregnantTA As New InterviewPregnantTableAdapter
        Dim pregnantInterviewRiskTA As New PregnantInterviewRiskTableAdapter
        Dim interviewPPBFTA As New InterviewPPBFTableAdapter
        Dim pPBFInterviewRiskTA As New PPBFInterviewRiskTableAdapter
        Dim childInterviewRiskTA As New ChildInterviewRiskTableAdapter
        Dim infantInterviewRiskTA As New InfantInterviewRiskTableAdapter
        Dim participantScannedDocumentTA As New ParticipantScannedDocumentTableAdapter
        Dim returnedFormulaTA As New ReturnedFormulaTableAdapter
        Dim participantEBTIssuanceTA As New ParticipantEBTIssuanceTableAdapter
        Dim participantEBTIssueFoodTA As New ParticipantEBTIssueFoodTableAdapter
        Dim participantSurveyTA As New ParticipantSurveyTableAdapter
        Dim participantResponseTA As New ParticipantResponseTableAdapter
        ' ebtCardTA, fIPeerGroupPriceTA and mFIGroupingTA are called only when their flags are on,
        ' yet each of them is disposed at the end in every case.
        Dim ebtCardTA As New EBTCardTableAdapter
        Dim fIPeerGroupPriceTA As New FIPeerGroupPriceTableAdapter
        Dim mFIGroupingTA As New MFIGroupingTableAdapter
        Dim eUIssuanceRemovedTA As New EUIssuanceRemovedTableAdapter
        Dim ebtIssuanceTA As New EBTIssuanceTableAdapter
        Dim ebtCardTransactionTA As New EBTCardTransactionTableAdapter
        Dim ebtUniqueIssuanceTA As New EBTUniqueIssuanceTableAdapter
        Dim ebtIssuedFoodTA As New EBTIssuedFoodTableAdapter
        Dim eBTRemoteIssuanceTA As New EBTRemoteIssuanceTableAdapter
        Dim eBTRemoteIssuedFoodTA As New EBTRemoteIssuedFoodTableAdapter
        ' The two farmers market adapters likewise run only when isFarmersMarketState is True, and
        ' they are disposed either way.
        Dim fmCheckBookTA As New FMCheckBookTableAdapter
        Dim fmCheckBookDetailTA As New FMCheckBookDetailTableAdapter
        Dim appointmentParticipantTA As New AppointmentParticipantTableAdapter
        Dim appointmentTA As New AppointmentTableAdapter
        Dim scannedDocumentTA As New ScannedDocumentTableAdapter
        Dim EBTAdjustmentTransactionTA As New EBTAdjustmentTransactionTableAdapter
        Dim EBTAdjustmentFoodTA As New EBTAdjustmentFoodTableAdapter
        Dim ARFD4TA As New ARFD4TableAdapter
        Dim ARFE2TA As New ARFE2TableAdapter
        Dim SignatureImageTA As New SignatureImageTableAdapter
        Dim MedicaldocumentationTA As New MedicalDocumentationTableAdapter
        Dim participantRxProdContainerTA As New ParticipantRxProdContainerTableAdapter
        Dim residencyTA As New ResidencyTableAdapter
        Dim eBTUndistributedFoodTA As New EBTUndistributedFoodTableAdapter
        ' Select with only a row-state filter returns every row in that state, or an empty array,
        ' in which case Update sends nothing. After a successful Update the adapter accepts the
        ' rows sent, so deleted rows leave the table and saved rows become Unchanged; the second
        ' pass never picks them up again. If an Update throws, the method stops there: tables
        ' already sent keep their accepted rows, and every later table keeps its pending row
        ' states, so a further call resends only what was left.
        Dim rows As DataRow() = Me.Residency.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Residency is deleted before every other table and saved after all of them. So any row it
        ' refers to is removed after it in the first pass and written before it in the second.
        residencyTA.Update(rows)
        ' This Close follows only the Residency deletions. The same adapter is called again for
        ' Residency's saves near the end of the method.
        residencyTA.Connection.Close()
        ' Farmers market check book details are deleted before their check books and saved after
        ' them. Keep this pair in that order in both passes.
        If (isFarmersMarketState) Then
            ' Worked example: with isFarmersMarketState False, a deleted FMCheckBook row is not
            ' selected here and stays in the table in Deleted state; the first later call that
            ' passes True sends it. The variable rows is reused for every table, and each Select
            ' replaces it, so each Update gets the array picked just before it.
            rows = Me.FMCheckBookDetail.Select(Nothing, Nothing, DataViewRowState.Deleted)
            fmCheckBookDetailTA.Update(rows)
            ' If the DELETE or UPDATE sent for a row affects no database row, the data adapter
            ' raises a concurrency exception. The method then stops at that table, with the
            ' outcome the comment on the first Select describes.
            rows = Me.FMCheckBook.Select(Nothing, Nothing, DataViewRowState.Deleted)
            fmCheckBookTA.Update(rows)
        End If

        ' ParticipantResponse is deleted at the very start and saved only after ParticipantSurvey
        ' in the second pass.
        rows = Me.ParticipantResponse.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Response deletes therefore reach the database before the ParticipantSurvey deletes
        ' further down, where surveys sit among the participant tables.
        participantResponseTA.Update(rows)
        ' In the electronic issuance chain each row is deleted before the rows it depends on, and
        ' the second pass saves in the opposite direction. Food lines go before their issuance,
        ' adjustment food before its adjustment transaction, remote issued food before remote
        ' issuance, and card transactions before EBTCard. A table added to this group needs
        ' mirrored places in both blocks.
        If (isEBTState) Then
            ' Worked example: removing an issuance with two food lines sends the two
            ' ParticipantEBTIssueFood DELETEs first and the ParticipantEBTIssuance DELETE after
            ' them. Adding such an issuance runs the other way in the second pass: the issuance
            ' insert comes before its two food-line inserts. EBTUndistributedFood is the first
            ' table deleted in this group and the last saved in it.
            rows = Me.EBTUndistributedFood.Select(Nothing, Nothing, DataViewRowState.Deleted)
            EBTUndistributedFoodTA.Update(rows)
            rows = Me.ParticipantEBTIssueFood.Select(Nothing, Nothing, DataViewRowState.Deleted)
            participantEBTIssueFoodTA.Update(rows)
            rows = Me.ParticipantEBTIssuance.Select(Nothing, Nothing, DataViewRowState.Deleted)
            participantEBTIssuanceTA.Update(rows)
            ' EUIssuanceRemoved is deleted after the per-participant issuance rows. In the second
            ' pass it is saved after them as well, just before undistributed food.
            rows = Me.EUIssuanceRemoved.Select(Nothing, Nothing, DataViewRowState.Deleted)
            eUIssuanceRemovedTA.Update(rows)
            rows = Me.EBTAdjustmentFood.Select(Nothing, Nothing, DataViewRowState.Deleted)
            EBTAdjustmentFoodTA.Update(rows)

            ' Each adjustment transaction is deleted after its food lines. In the second pass it
            ' is saved ahead of EBTAdjustmentFood and after the remote issuance tables.
            rows = Me.EBTAdjustmentTransaction.Select(Nothing, Nothing, DataViewRowState.Deleted)
            EBTAdjustmentTransactionTA.Update(rows)
            rows = Me.EBTIssuedFood.Select(Nothing, Nothing, DataViewRowState.Deleted)
            ebtIssuedFoodTA.Update(rows)
            ' EBTUniqueIssuance sits between issued food and EBTIssuance here. In the second pass
            ' it is saved right after EBTIssuance and before issued food.
            rows = Me.EBTUniqueIssuance.Select(Nothing, Nothing, DataViewRowState.Deleted)
            ebtUniqueIssuanceTA.Update(rows)
            rows = Me.EBTIssuance.Select(Nothing, Nothing, DataViewRowState.Deleted)
            ebtIssuanceTA.Update(rows)

            rows = Me.EBTRemoteIssuedFood.Select(Nothing, Nothing, DataViewRowState.Deleted)
            eBTRemoteIssuedFoodTA.Update(rows)
            rows = Me.EBTRemoteIssuance.Select(Nothing, Nothing, DataViewRowState.Deleted)
            eBTRemoteIssuanceTA.Update(rows)
            rows = Me.EBTCardTransaction.Select(Nothing, Nothing, DataViewRowState.Deleted)
            ebtCardTransactionTA.Update(rows)
            ' EBTCard is the last table of this group to be deleted and the first saved in the
            ' second pass. Its deletes therefore follow those of its card transactions, and its
            ' inserts precede theirs.
            rows = Me.EBTCard.Select(Nothing, Nothing, DataViewRowState.Deleted)
            ebtCardTA.Update(rows)
        End If
        ' ScannedDocument and ReturnedFormula deletions run here whatever isEBTState is. When the
        ' electronic issuance group runs, they come straight after it.
        rows = Me.ScannedDocument.Select(Nothing, Nothing, DataViewRowState.Deleted)
        scannedDocumentTA.Update(rows)
        rows = Me.ReturnedFormula.Select(Nothing, Nothing, DataViewRowState.Deleted)
        returnedFormulaTA.Update(rows)
        ' InfantInterviewRisk and ChildInterviewRisk are deleted here, well before InterviewInfant
        ' and InterviewChild. In the second pass they are saved in the last block of participant
        ' tables, after their interviews.
        rows = Me.InfantInterviewRisk.Select(Nothing, Nothing, DataViewRowState.Deleted)
        infantInterviewRiskTA.Update(rows)
        rows = Me.ParticipantScannedDocument.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantScannedDocumentTA.Update(rows)
        rows = Me.ChildInterviewRisk.Select(Nothing, Nothing, DataViewRowState.Deleted)
        childInterviewRiskTA.Update(rows)
        childInterviewRiskTA.Connection.Close()
        ' Each PPBF risk row goes before its InterviewPPBF row here and after it in the second
        ' pass.
        rows = Me.PPBFInterviewRisk.Select(Nothing, Nothing, DataViewRowState.Deleted)
        pPBFInterviewRiskTA.Update(rows)
        rows = Me.InterviewPPBF.Select(Nothing, Nothing, DataViewRowState.Deleted)
        interviewPPBFTA.Update(rows)
        ' Each pregnant interview risk row goes before its InterviewPregnant row here and after it
        ' in the second pass.
        rows = Me.PregnantInterviewRisk.Select(Nothing, Nothing, DataViewRowState.Deleted)
        pregnantInterviewRiskTA.Update(rows)
        rows = Me.InterviewPregnant.Select(Nothing, Nothing, DataViewRowState.Deleted)
        interviewPregnantTA.Update(rows)
        ' ParticipantSurvey is deleted here, after the responses removed at the start and after
        ' both the pregnant and the PPBF interview groups.
        rows = Me.ParticipantSurvey.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantSurveyTA.Update(rows)
        ' ParticipantProgram is deleted before ParticipantIdentity, and in the second pass it is
        ' saved after it.
        rows = Me.ParticipantProgram.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantProgramTA.Update(rows)
        rows = Me.ParticipantIdentity.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantIdentityTA.Update(rows)
        ' From MotorVoter to FMAlias the deletes run in the exact reverse of the order in which
        ' the second pass saves the same tables, FMAlias first and MotorVoter last. A reference
        ' between any two of them is then met in both passes. Keep that mirror when adding a table
        ' to this run.
        rows = Me.MotorVoter.Select(Nothing, Nothing, DataViewRowState.Deleted)
        motorVoterTA.Update(rows)
        rows = Me.AdjunctEligibility.Select(Nothing, Nothing, DataViewRowState.Deleted)
        adjunctEligibilityTA.Update(rows)

        ' IncomeDetermDetail is deleted before IncomeDeterm and saved after it.
        rows = Me.IncomeDetermDetail.Select(Nothing, Nothing, DataViewRowState.Deleted)
        incomeDetermDetailTA.Update(rows)
        rows = Me.IncomeDeterm.Select(Nothing, Nothing, DataViewRowState.Deleted)
        incomeDetermTA.Update(rows)
        rows = Me.CustomerService.Select(Nothing, Nothing, DataViewRowState.Deleted)
        customerServiceTA.Update(rows)
        rows = Me.ProxyEndorserApproval.Select(Nothing, Nothing, DataViewRowState.Deleted)
        proxyEndorserApprovalTA.Update(rows)
        rows = Me.FMAlias.Select(Nothing, Nothing, DataViewRowState.Deleted)
        fmAliasTA.Update(rows)

        rows = Me.InterviewChild.Select(Nothing, Nothing, DataViewRowState.Deleted)
        interviewChildTA.Update(rows)
        rows = Me.InterviewInfant.Select(Nothing, Nothing, DataViewRowState.Deleted)
        interviewInfantTA.Update(rows)
        ' From ParticipantSanction down to Appointment the deletes run in the exact reverse of the
        ' second-pass save order for these tables, which starts at Appointment and ends at
        ' ParticipantSanction. Only the merge utility tables come between them there, when
        ' isMergeUtility is True. A table placed inside this run needs mirrored positions in both
        ' passes.
        rows = Me.ParticipantSanction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantSanctionTA.Update(rows)
        rows = Me.ParticipantReferral.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantReferralTA.Update(rows)
        rows = Me.ParticipantHearing.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantHearingTA.Update(rows)
        rows = Me.ParticipantBenefitRestriction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantBenefitRestrictionTA.Update(rows)
        rows = Me.ParticipantPamphlet.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantPamphletTA.Update(rows)

        rows = Me.ParticipantCounselingPoint.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantCounselingPointTA.Update(rows)
        rows = Me.CompletedNtrEd.Select(Nothing, Nothing, DataViewRowState.Deleted)
        completedNtrEdTA.Update(rows)
        rows = Me.InfantBorn.Select(Nothing, Nothing, DataViewRowState.Deleted)
        infantBornTA.Update(rows)
        rows = Me.BFSupply.Select(Nothing, Nothing, DataViewRowState.Deleted)
        BFSupplyTA.Update(rows)

        rows = Me.BreastPump.Select(Nothing, Nothing, DataViewRowState.Deleted)
        breastPumpTA.Update(rows)
        rows = Me.SerializedInventoryItemHistory.Select(Nothing, Nothing, DataViewRowState.Deleted)
        serializedInventoryItemHistoryTA.Update(rows)
        rows = Me.BFPCDocumentation.Select(Nothing, Nothing, DataViewRowState.Deleted)
        bfpcDocumentationTA.Update(rows)

        ' BFPCContact is deleted after BFPCDocumentation here and saved before it in the second
        ' pass.
        rows = Me.BFPCContact.Select(Nothing, Nothing, DataViewRowState.Deleted)
        bfpcContactTA.Update(rows)

        rows = Me.Pregnancy.Select(Nothing, Nothing, DataViewRowState.Deleted)
        pregnancyTA.Update(rows)
        rows = Me.ParticipantCarePlan.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantCarePlanTA.Update(rows)
        ' AppointmentParticipant is deleted before Appointment; in the second pass Appointment is
        ' saved first.
        rows = Me.AppointmentParticipant.Select(Nothing, Nothing, DataViewRowState.Deleted)
        appointmentParticipantTA.Update(rows)
        rows = Me.Appointment.Select(Nothing, Nothing, DataViewRowState.Deleted)
        appointmentTA.Update(rows)
        ' The merge utility tables take part only when isMergeUtility is True; otherwise their
        ' pending changes stay in the dataset.
        If isMergeUtility Then
            ' Within the merge group, FIPeerGroupPrice goes before MFIGrouping in this pass and in
            ' the second pass alike.
            rows = Me.FIPeerGroupPrice.Select(Nothing, Nothing, DataViewRowState.Deleted)
            fIPeerGroupPriceTA.Update(rows)
            rows = Me.MFIGrouping.Select(Nothing, Nothing, DataViewRowState.Deleted)
            mFIGroupingTA.Update(rows)
        End If
        ' FI is saved only when isEBTState is False, the reverse of the electronic tables; in an
        ' electronic state any FI changes stay pending in the dataset. The second pass applies the
        ' same test.
        If isEBTState = False Then
            rows = Me.FI.Select(Nothing, Nothing, DataViewRowState.Deleted)
            fiTA.Update(rows)
        End If
        ' From ParticipantRxProdContainer down to Application the deletes run in the exact reverse
        ' of the second-pass order for the same tables, which goes from Application to
        ' ParticipantRxProdContainer. There are two exceptions. IncomeFamily is saved among the
        ' family tables. ParticipantScannedDocument is saved inside that run, although it is
        ' deleted near the top of this pass.
        rows = Me.ParticipantRxProdContainer.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantRxProdContainerTA.Update(rows)
        rows = Me.MedicalDocumentation.Select(Nothing, Nothing, DataViewRowState.Deleted)
        MedicaldocumentationTA.Update(rows)

        rows = Me.ParticipantRX.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantRXTA.Update(rows)

        ' ParticipantIncFamily is deleted before IncomeFamily. In the second pass IncomeFamily is
        ' saved among the family tables, well before ParticipantIncFamily.
        rows = Me.ParticipantIncFamily.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantIncFamilyTA.Update(rows)
        rows = Me.IncomeFamily.Select(Nothing, Nothing, DataViewRowState.Deleted)
        incomeFamilyTA.Update(rows)


        ' Worked example: deleting a participant with one RiskHeader and two RiskDet rows sends
        ' the two detail DELETEs, then the header, and only later the Participant DELETE. Adding
        ' the same rows runs the other way in the second pass: Participant, then the header, then
        ' the two details.
        rows = Me.ParticipantWaitlist.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantWaitlistTA.Update(rows)
        rows = Me.ParticipantRace.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantRaceTA.Update(rows)
        rows = Me.ParticipantRetrieval.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantRetrievalTA.Update(rows)
        rows = Me.Comment.Select(Nothing, Nothing, DataViewRowState.Deleted)
        commentTA.Update(rows)
        rows = Me.ParticipantType.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantTypeTA.Update(rows)
        rows = Me.ParticipantViolation.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantViolationTA.Update(rows)
        ' RiskDet is deleted before RiskHeader and saved after it.
        rows = Me.RiskDet.Select(Nothing, Nothing, DataViewRowState.Deleted)
        riskDetTA.Update(rows)
        rows = Me.RiskHeader.Select(Nothing, Nothing, DataViewRowState.Deleted)
        riskHeaderTA.Update(rows)

        ' Anthro, BloodWork and ParticipantStatus are the last participant-level deletes before
        ' the certification chain. In the second pass they are saved right after that chain.
        rows = Me.Anthro.Select(Nothing, Nothing, DataViewRowState.Deleted)
        anthroTA.Update(rows)
        rows = Me.BloodWork.Select(Nothing, Nothing, DataViewRowState.Deleted)
        bloodWorkTA.Update(rows)
        rows = Me.ParticipantStatus.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantStatusTA.Update(rows)
        ' The chain CertificationTermination, Certification, Application, Participant is deleted
        ' from the bottom up. The second pass saves Application, then Certification, then
        ' CertificationTermination.
        rows = Me.CertificationTermination.Select(Nothing, Nothing, DataViewRowState.Deleted)
        certificationTerminationTA.Update(rows)
        rows = Me.Certification.Select(Nothing, Nothing, DataViewRowState.Deleted)
        certificationTA.Update(rows)
        rows = Me.Application.Select(Nothing, Nothing, DataViewRowState.Deleted)
        applicationTA.Update(rows)
        ' Participant rows are deleted only after every participant-level table above has sent its
        ' deletions. In the second pass they are saved right after the family tables and before
        ' any participant-level table.
        rows = Me.Participant.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantTA.Update(rows)
        ' From FamilyCarePlan to BenefitFamily the deletes mirror the second pass, which saves
        ' BenefitFamily, FamilyMember, SignatureImage, FamilyClinic, FamilyReferral, FamilyAddress
        ' and FamilyCarePlan in that order. IncomeFamily is saved among these in the second pass
        ' but deleted with the participant tables above.
        rows = Me.FamilyCarePlan.Select(Nothing, Nothing, DataViewRowState.Deleted)
        familyCarePlanTA.Update(rows)
        rows = Me.FamilyAddress.Select(Nothing, Nothing, DataViewRowState.Deleted)
        familyAddressTA.Update(rows)
        rows = Me.FamilyReferral.Select(Nothing, Nothing, DataViewRowState.Deleted)
        familyReferralTA.Update(rows)
        ' A row that is added and then deleted before a save is detached from its table at once.
        ' Neither pass selects it, and no command is sent for it.
        rows = Me.FamilyClinic.Select(Nothing, Nothing, DataViewRowState.Deleted)
        familyClinicTA.Update(rows)
        ' SignatureImage is deleted before FamilyMember, and in the second pass FamilyMember is
        ' saved first.
        rows = Me.SignatureImage.Select(Nothing, Nothing, DataViewRowState.Deleted)
        SignatureImageTA.Update(rows)
        ' Take a row that is deleted while a new row with the same ID is added before one save.
        ' Its DELETE goes out in this pass and the INSERT only in the second, so the database
        ' never holds both at once.
        rows = Me.FamilyMember.Select(Nothing, Nothing, DataViewRowState.Deleted)
        familyMemberTA.Update(rows)
        ' BenefitFamily is the last table deleted, after all family and participant tables.
        rows = Me.BenefitFamily.Select(Nothing, Nothing, DataViewRowState.Deleted)
        benefitFamilyTA.Update(rows)

        ' The second pass starts here. Added Or ModifiedCurrent picks new rows and the current
        ' values of changed rows, and skips Unchanged rows. BenefitFamily is saved first so every
        ' row below can refer to an existing family.
        rows = Me.BenefitFamily.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        benefitFamilyTA.Update(rows)
        ' From here on, each save is followed by closing that adapter's connection. Close on a
        ' connection that is already closed does nothing and raises no error.
        benefitFamilyTA.Connection.Close()
        ' FamilyMember follows BenefitFamily. In the sample program, both member rows carry
        ' BFam_ID set to the family ID that the insert just above has written.
        rows = Me.FamilyMember.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        familyMemberTA.Update(rows)
        familyMemberTA.Connection.Close()
        ' SignatureImage is saved right after FamilyMember, the reverse of its place in the first
        ' pass.
        rows = Me.SignatureImage.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        SignatureImageTA.Update(rows)
        SignatureImageTA.Connection.Close()
        rows = Me.IncomeFamily.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        incomeFamilyTA.Update(rows)
        incomeFamilyTA.Connection.Close()
        rows = Me.FamilyClinic.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        familyClinicTA.Update(rows)
        familyClinicTA.Connection.Close()
        rows = Me.FamilyReferral.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        familyReferralTA.Update(rows)
        familyReferralTA.Connection.Close()
        rows = Me.FamilyAddress.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        familyAddressTA.Update(rows)
        familyAddressTA.Connection.Close()
        rows = Me.FamilyCarePlan.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        familyCarePlanTA.Update(rows)
        familyCarePlanTA.Connection.Close()
        ' Participant rows are saved after all family tables and before every participant-level
        ' table that follows.
        rows = Me.Participant.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Worked example from the sample program: every first-pass Select returned an empty array.
        ' The second pass inserts one family, then two members, and here one participant whose
        ' FMem_ID is the second member's ID.
        participantTA.Update(rows)
        participantTA.Connection.Close()
        ' ScannedDocument is saved right after Participant, since a document may refer to a
        ' participant (Part_ID), and before ParticipantScannedDocument.
        rows = Me.ScannedDocument.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        scannedDocumentTA.Update(rows)
        scannedDocumentTA.Connection.Close()
        ' The check book is saved before its details, mirroring the first pass.
        If isFarmersMarketState Then
            rows = Me.FMCheckBook.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            fmCheckBookTA.Update(rows)
            fmCheckBookTA.Connection.Close()
            rows = Me.FMCheckBookDetail.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            fmCheckBookDetailTA.Update(rows)
            fmCheckBookDetailTA.Connection.Close()
        End If

        ' ReturnedFormula is saved right after the scanned documents and the farmers market
        ' tables, and before every interview table.
        rows = Me.ReturnedFormula.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        returnedFormulaTA.Update(rows)
        returnedFormulaTA.Connection.Close()

        ' InterviewChild and InterviewInfant are saved early so that their risk rows, saved near
        ' the end, find them.
        rows = Me.InterviewChild.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        interviewChildTA.Update(rows)
        interviewChildTA.Connection.Close()
        rows = Me.InterviewInfant.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        interviewInfantTA.Update(rows)
        interviewInfantTA.Connection.Close()

        ' ParticipantIdentity is saved before ParticipantProgram, the reverse of their delete
        ' order.
        rows = Me.ParticipantIdentity.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantIdentityTA.Update(rows)
        participantIdentityTA.Connection.Close()
        rows = Me.ParticipantProgram.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantProgramTA.Update(rows)
        participantProgramTA.Connection.Close()
        rows = Me.ParticipantSurvey.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantSurveyTA.Update(rows)
        participantSurveyTA.Connection.Close()
        rows = Me.ParticipantResponse.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantResponseTA.Update(rows)
        participantResponseTA.Connection.Close()
        ' Application is saved before Certification, and Certification before
        ' CertificationTermination.
        rows = Me.Application.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        applicationTA.Update(rows)
        applicationTA.Connection.Close()
        rows = Me.Certification.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        certificationTA.Update(rows)
        certificationTA.Connection.Close()
        rows = Me.CertificationTermination.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        certificationTerminationTA.Update(rows)
        certificationTerminationTA.Connection.Close()
        ' ParticipantStatus, BloodWork and Anthro follow the certification chain. The risk header
        ' and detail come next, all in the reverse of their first-pass deletes.
        rows = Me.ParticipantStatus.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantStatusTA.Update(rows)
        participantStatusTA.Connection.Close()
        rows = Me.BloodWork.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        bloodWorkTA.Update(rows)
        bloodWorkTA.Connection.Close()
        rows = Me.Anthro.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        anthroTA.Update(rows)
        anthroTA.Connection.Close()
        ' RiskHeader is saved before RiskDet.
        rows = Me.RiskHeader.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        riskHeaderTA.Update(rows)
        riskHeaderTA.Connection.Close()
        rows = Me.RiskDet.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        riskDetTA.Update(rows)
        riskDetTA.Connection.Close()
        rows = Me.ParticipantViolation.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantViolationTA.Update(rows)
        participantViolationTA.Connection.Close()
        rows = Me.ParticipantType.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantTypeTA.Update(rows)
        participantTypeTA.Connection.Close()
        rows = Me.Comment.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        commentTA.Update(rows)
        commentTA.Connection.Close()

        rows = Me.ParticipantRetrieval.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantRetrievalTA.Update(rows)
        participantRetrievalTA.Connection.Close()
        rows = Me.ParticipantRace.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantRaceTA.Update(rows)
        participantRaceTA.Connection.Close()
        rows = Me.ParticipantWaitlist.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantWaitlistTA.Update(rows)
        participantWaitlistTA.Connection.Close()
        ' ParticipantIncFamily is saved here, long after IncomeFamily went in with the family
        ' tables.
        rows = Me.ParticipantIncFamily.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantIncFamilyTA.Update(rows)
        participantIncFamilyTA.Connection.Close()
        rows = Me.ParticipantRX.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantRXTA.Update(rows)
        participantRXTA.Connection.Close()
        ' ParticipantScannedDocument is saved after ScannedDocument, which went in right after
        ' Participant.
        rows = Me.ParticipantScannedDocument.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantScannedDocumentTA.Update(rows)
        participantScannedDocumentTA.Connection.Close()

        rows = Me.MedicalDocumentation.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        MedicaldocumentationTA.Update(rows)
        MedicaldocumentationTA.Connection.Close()

        rows = Me.ParticipantRxProdContainer.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantRxProdContainerTA.Update(rows)
        participantRxProdContainerTA.Connection.Close()
        ' FI follows the same isEBTState test as in the first pass.
        If (isEBTState = False) Then
            rows = Me.FI.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            fiTA.Update(rows)
            fiTA.Connection.Close()
        End If
        ' Appointment is saved before AppointmentParticipant.
        rows = Me.Appointment.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        appointmentTA.Update(rows)
        appointmentTA.Connection.Close()
        rows = Me.AppointmentParticipant.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        appointmentParticipantTA.Update(rows)
        appointmentParticipantTA.Connection.Close()
        If isMergeUtility Then
            rows = Me.FIPeerGroupPrice.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            fIPeerGroupPriceTA.Update(rows)
            fIPeerGroupPriceTA.Connection.Close()
            rows = Me.MFIGrouping.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            mFIGroupingTA.Update(rows)
            mFIGroupingTA.Connection.Close()
        End If
        ' ParticipantCarePlan and Pregnancy open the run that ends with ParticipantSanction, the
        ' mirror of its first-pass deletes.
        rows = Me.ParticipantCarePlan.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantCarePlanTA.Update(rows)
        participantCarePlanTA.Connection.Close()
        rows = Me.Pregnancy.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        pregnancyTA.Update(rows)
        pregnancyTA.Connection.Close()
        rows = Me.BFPCContact.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        bfpcContactTA.Update(rows)
        bfpcContactTA.Connection.Close()
        rows = Me.BFPCDocumentation.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        bfpcDocumentationTA.Update(rows)
        bfpcDocumentationTA.Connection.Close()
        rows = Me.SerializedInventoryItemHistory.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        serializedInventoryItemHistoryTA.Update(rows)
        serializedInventoryItemHistoryTA.Connection.Close()
        rows = Me.BreastPump.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        breastPumpTA.Update(rows)
        breastPumpTA.Connection.Close()
        rows = Me.BFSupply.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        BFSupplyTA.Update(rows)
        BFSupplyTA.Connection.Close()
        rows = Me.InfantBorn.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        infantBornTA.Update(rows)
        infantBornTA.Connection.Close()
        rows = Me.CompletedNtrEd.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        completedNtrEdTA.Update(rows)
        completedNtrEdTA.Connection.Close()
        rows = Me.ParticipantCounselingPoint.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantCounselingPointTA.Update(rows)
        participantCounselingPointTA.Connection.Close()
        rows = Me.ParticipantPamphlet.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantPamphletTA.Update(rows)
        participantPamphletTA.Connection.Close()
        rows = Me.ParticipantBenefitRestriction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantBenefitRestrictionTA.Update(rows)
        participantBenefitRestrictionTA.Connection.Close()
        rows = Me.ParticipantHearing.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantHearingTA.Update(rows)
        participantHearingTA.Connection.Close()
        rows = Me.ParticipantReferral.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantReferralTA.Update(rows)
        participantReferralTA.Connection.Close()
        rows = Me.ParticipantSanction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantSanctionTA.Update(rows)
        participantSanctionTA.Connection.Close()
        ' FMAlias begins the run that ends with MotorVoter, the reverse of the first pass, where
        ' that run begins with MotorVoter.
        rows = Me.FMAlias.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        fmAliasTA.Update(rows)
        fmAliasTA.Connection.Close()
        rows = Me.ProxyEndorserApproval.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        proxyEndorserApprovalTA.Update(rows)
        proxyEndorserApprovalTA.Connection.Close()
        rows = Me.CustomerService.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        customerServiceTA.Update(rows)
        customerServiceTA.Connection.Close()
        ' IncomeDeterm is saved before IncomeDetermDetail.
        rows = Me.IncomeDeterm.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        incomeDetermTA.Update(rows)
        incomeDetermTA.Connection.Close()
        rows = Me.IncomeDetermDetail.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        incomeDetermDetailTA.Update(rows)
        incomeDetermDetailTA.Connection.Close()
        rows = Me.AdjunctEligibility.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        adjunctEligibilityTA.Update(rows)
        adjunctEligibilityTA.Connection.Close()
        rows = Me.MotorVoter.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        motorVoterTA.Update(rows)
        motorVoterTA.Connection.Close()
        ' Each interview row is saved before its risk rows, and both interview groups before the
        ' child and infant risk rows.
        rows = Me.InterviewPregnant.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        interviewPregnantTA.Update(rows)
        interviewPregnantTA.Connection.Close()

        rows = Me.PregnantInterviewRisk.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        pregnantInterviewRiskTA.Update(rows)
        pregnantInterviewRiskTA.Connection.Close()

        rows = Me.InterviewPPBF.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        interviewPPBFTA.Update(rows)
        interviewPPBFTA.Connection.Close()

        rows = Me.PPBFInterviewRisk.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        pPBFInterviewRiskTA.Update(rows)
        pPBFInterviewRiskTA.Connection.Close()

        rows = Me.ChildInterviewRisk.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        childInterviewRiskTA.Update(rows)
        childInterviewRiskTA.Connection.Close()

        rows = Me.InfantInterviewRisk.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        infantInterviewRiskTA.Update(rows)
        infantInterviewRiskTA.Connection.Close()

        ' The save order here runs from EBTCard outward: card, card transactions, issuances,
        ' issued food, remote issuance, adjustments, per-participant issuance and food, removed
        ' issuances, then undistributed food.
        If (isEBTState) Then
            rows = Me.EBTCard.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            ebtCardTA.Update(rows)
            ebtCardTA.Connection.Close()

            rows = Me.EBTCardTransaction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            ebtCardTransactionTA.Update(rows)
            ebtCardTransactionTA.Connection.Close()

            ' EBTIssuance comes after the card and its transactions and before EBTUniqueIssuance
            ' and EBTIssuedFood, the reverse of their first-pass deletes.
            rows = Me.EBTIssuance.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            ebtIssuanceTA.Update(rows)
            ebtIssuanceTA.Connection.Close()

            rows = Me.EBTUniqueIssuance.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            ebtUniqueIssuanceTA.Update(rows)
            ebtUniqueIssuanceTA.Connection.Close()

            rows = Me.EBTIssuedFood.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            ebtIssuedFoodTA.Update(rows)
            ebtIssuedFoodTA.Connection.Close()

            rows = Me.EBTRemoteIssuance.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            eBTRemoteIssuanceTA.Update(rows)
            eBTRemoteIssuanceTA.Connection.Close()

            rows = Me.EBTRemoteIssuedFood.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            eBTRemoteIssuedFoodTA.Update(rows)
            eBTRemoteIssuedFoodTA.Connection.Close()

            rows = Me.EBTAdjustmentTransaction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            EBTAdjustmentTransactionTA.Update(rows)
            EBTAdjustmentTransactionTA.Connection.Close()

            rows = Me.EBTAdjustmentFood.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            EBTAdjustmentFoodTA.Update(rows)
            EBTAdjustmentFoodTA.Connection.Close()

            ' Per-participant issuance rows are saved after every card, issuance and adjustment
            ' table. Their food lines follow them.
            rows = Me.ParticipantEBTIssuance.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            participantEBTIssuanceTA.Update(rows)
            participantEBTIssuanceTA.Connection.Close()

            rows = Me.ParticipantEBTIssueFood.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            participantEBTIssueFoodTA.Update(rows)
            participantEBTIssueFoodTA.Connection.Close()

            rows = Me.EUIssuanceRemoved.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            eUIssuanceRemovedTA.Update(rows)
            eUIssuanceRemovedTA.Connection.Close()

            rows = Me.EBTUndistributedFood.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            EBTUndistributedFoodTA.Update(rows)
            EBTUndistributedFoodTA.Connection.Close()
        End If
        ' Residency is saved last, after every table it may refer to.
        rows = Me.Residency.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        residencyTA.Update(rows)
        residencyTA.Connection.Close()

        ' CertificationSnapshot comes after every other table in both passes. Its deletions
        ' therefore run after the BenefitFamily deletions, and its saves after Residency. Within
        ' the table, deletes are still sent before inserts and updates, as for every other table.
        rows = Me.CertificationSnapshot.Select(Nothing, Nothing, DataViewRowState.Deleted)
        certificationSnapshotTA.Update(rows)
        rows = Me.CertificationSnapshot.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        certificationSnapshotTA.Update(rows)
        certificationSnapshotTA.Connection.Close()

        ' Disposal runs only once every Update above has returned without an exception.
        benefitFamilyTA.Dispose()
        ' Setting the local to Nothing after Dispose only clears this method's reference. No
        ' adapter is used again after this point.
        benefitFamilyTA = Nothing

        familyMemberTA.Dispose()
        familyMemberTA = Nothing

        familyClinicTA.Dispose()
        familyClinicTA = Nothing

        familyAddressTA.Dispose()
        familyAddressTA = Nothing

        familyReferralTA.Dispose()
        familyReferralTA = Nothing

        familyCarePlanTA.Dispose()
        familyCarePlanTA = Nothing

        residencyTA.Dispose()

        participantTA.Dispose()
        participantTA = Nothing

        fiTA.Dispose()
        fiTA = Nothing

        pregnancyTA.Dispose()
        pregnancyTA = Nothing

        bfpcContactTA.Dispose()
        bfpcContactTA = Nothing

        participantWaitlistTA.Dispose()
        participantWaitlistTA = Nothing

        applicationTA.Dispose()
        applicationTA = Nothing

        certificationTA.Dispose()
        certificationTA = Nothing

        certificationTerminationTA.Dispose()
        certificationTerminationTA = Nothing

        participantStatusTA.Dispose()
        participantStatusTA = Nothing

        participantCarePlanTA.Dispose()
        participantCarePlanTA = Nothing

        bloodWorkTA.Dispose()
        bloodWorkTA = Nothing

        interviewChildTA.Dispose()
        interviewChildTA = Nothing

        interviewInfantTA.Dispose()
        interviewInfantTA = Nothing

        anthroTA.Dispose()
        anthroTA = Nothing

        participantTypeTA.Dispose()
        participantTypeTA = Nothing

        participantRetrievalTA.Dispose()
        participantRetrievalTA = Nothing

        participantViolationTA.Dispose()
        participantViolationTA = Nothing

        participantIncFamilyTA.Dispose()
        participantIncFamilyTA = Nothing

        participantRaceTA.Dispose()
        participantRaceTA = Nothing

        riskHeaderTA.Dispose()
        riskHeaderTA = Nothing

        commentTA.Dispose()
        commentTA = Nothing

        breastPumpTA.Dispose()
        breastPumpTA = Nothing

        serializedInventoryItemHistoryTA.Dispose()
        serializedInventoryItemHistoryTA = Nothing

        bfpcDocumentationTA.Dispose()
        bfpcDocumentationTA = Nothing

        BFSupplyTA.Dispose()
        BFSupplyTA = Nothing

        completedNtrEdTA.Dispose()
        completedNtrEdTA = Nothing

        customerServiceTA.Dispose()
        customerServiceTA = Nothing

        fmAliasTA.Dispose()
        fmAliasTA = Nothing

        incomeFamilyTA.Dispose()
        incomeFamilyTA = Nothing

        incomeDetermTA.Dispose()
        incomeDetermTA = Nothing

        incomeDetermDetailTA.Dispose()
        incomeDetermDetailTA = Nothing

        infantBornTA.Dispose()
        infantBornTA = Nothing

        motorVoterTA.Dispose()
        motorVoterTA = Nothing

        participantBenefitRestrictionTA.Dispose()
        participantBenefitRestrictionTA = Nothing

        participantCounselingPointTA.Dispose()
        participantCounselingPointTA = Nothing

        participantHearingTA.Dispose()
        participantHearingTA = Nothing

        participantPamphletTA.Dispose()
        participantPamphletTA = Nothing

        participantReferralTA.Dispose()
        participantReferralTA = Nothing

        participantRXTA.Dispose()
        participantRXTA = Nothing

        participantSanctionTA.Dispose()
        participantSanctionTA = Nothing

        proxyEndorserApprovalTA.Dispose()
        proxyEndorserApprovalTA = Nothing

        riskDetTA.Dispose()
        riskDetTA = Nothing

        participantProgramTA.Dispose()
        participantProgramTA = Nothing

        adjunctEligibilityTA.Dispose()
        adjunctEligibilityTA = Nothing

        participantIdentityTA.Dispose()
        participantIdentityTA = Nothing

        interviewPregnantTA.Dispose()
        interviewPregnantTA = Nothing

        pregnantInterviewRiskTA.Dispose()
        pregnantInterviewRiskTA = Nothing

        interviewPPBFTA.Dispose()
        interviewPPBFTA = Nothing

        pPBFInterviewRiskTA.Dispose()
        pPBFInterviewRiskTA = Nothing

        childInterviewRiskTA.Dispose()
        childInterviewRiskTA = Nothing

        infantInterviewRiskTA.Dispose()
        infantInterviewRiskTA = Nothing

        returnedFormulaTA.Dispose()
        returnedFormulaTA = Nothing

        participantEBTIssuanceTA.Dispose()
        participantEBTIssuanceTA = Nothing

        participantEBTIssueFoodTA.Dispose()
        participantEBTIssueFoodTA = Nothing

        participantSurveyTA.Dispose()
        participantSurveyTA = Nothing

        participantResponseTA.Dispose()
        participantResponseTA = Nothing

        ebtCardTA.Dispose()
        ebtCardTA = Nothing

        fIPeerGroupPriceTA.Dispose()
        fIPeerGroupPriceTA = Nothing

        mFIGroupingTA.Dispose()
        mFIGroupingTA = Nothing

        ebtIssuanceTA.Dispose()
        ebtIssuanceTA = Nothing

        ebtCardTransactionTA.Dispose()
        ebtCardTransactionTA = Nothing

        ebtIssuedFoodTA.Dispose()
        ebtCardTransactionTA = Nothing

        fmCheckBookTA.Dispose()
        fmCheckBookTA = Nothing

        fmCheckBookDetailTA.Dispose()
        fmCheckBookDetailTA = Nothing

        appointmentParticipantTA.Dispose()
        appointmentParticipantTA = Nothing

        appointmentTA.Dispose()
        appointmentTA = Nothing

        scannedDocumentTA.Dispose()
        scannedDocumentTA = Nothing

        participantScannedDocumentTA.Dispose()
        participantScannedDocumentTA = Nothing

        eUIssuanceRemovedTA.Dispose()
        eUIssuanceRemovedTA = Nothing

        EBTAdjustmentTransactionTA.Dispose()
        EBTAdjustmentTransactionTA = Nothing

        EBTAdjustmentFoodTA.Dispose()
        EBTAdjustmentFoodTA = Nothing

        ARFD4TA.Dispose()
        ARFD4TA = Nothing

        ARFE2TA.Dispose()

        SignatureImageTA.Dispose()
        SignatureImageTA = Nothing

        MedicaldocumentationTA.Dispose()
        MedicaldocumentationTA = Nothing

        participantRxProdContainerTA.Dispose()
        participantRxProdContainerTA = Nothing

        ' CertificationSnapshot, the last table used in both passes, is also the last adapter
        ' disposed.
        certificationSnapshotTA.Dispose()
        certificationSnapshotTA = Nothing
    End Sub

End Class
