Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParticipantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpectedBirthDtNull()
            Me(Me.tableParticipant.ExpectedBirthDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherGenderNull() As Boolean
            Return Me.IsNull(Me.tableParticipant.OtherGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherGenderNull()
            Me(Me.tableParticipant.OtherGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrientationCdNull() As Boolean
            Return Me.IsNull(Me.tableParticipant.OrientationCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrientationCdNull()
            Me(Me.tableParticipant.OrientationCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherOrientationNull() As Boolean
            Return Me.IsNull(Me.tableParticipant.OtherOrientationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherOrientationNull()
            Me(Me.tableParticipant.OtherOrientationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMENAInNull() As Boolean
            Return Me.IsNull(Me.tableParticipant.MENAInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMENAInNull()
            Me(Me.tableParticipant.MENAInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetApplicationRows() As ApplicationRow()
            If (Me.Table.ChildRelations("Participant_Application_FK1") Is Nothing) Then
                Return New ApplicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_Application_FK1")),ApplicationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBloodWorkRows() As BloodWorkRow()
            If (Me.Table.ChildRelations("FK_Participant_BloodWork") Is Nothing) Then
                Return New BloodWorkRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Participant_BloodWork")),BloodWorkRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetRiskHeaderRows() As RiskHeaderRow()
            If (Me.Table.ChildRelations("FK_RiskHeader_Participant") Is Nothing) Then
                Return New RiskHeaderRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RiskHeader_Participant")),RiskHeaderRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantViolationRows() As ParticipantViolationRow()
            If (Me.Table.ChildRelations("FK_ParticipantViolation_Participant") Is Nothing) Then
                Return New ParticipantViolationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantViolation_Participant")),ParticipantViolationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantTypeRows() As ParticipantTypeRow()
            If (Me.Table.ChildRelations("FK_PartType_Participant") Is Nothing) Then
                Return New ParticipantTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PartType_Participant")),ParticipantTypeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCommentRows() As CommentRow()
            If (Me.Table.ChildRelations("FK_Participant_Comment") Is Nothing) Then
                Return New CommentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Participant_Comment")),CommentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantRetrievalRows() As ParticipantRetrievalRow()
            If (Me.Table.ChildRelations("FK_ParticipantRetrieval_Participant") Is Nothing) Then
                Return New ParticipantRetrievalRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantRetrieval_Participant")),ParticipantRetrievalRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantRaceRows() As ParticipantRaceRow()
            If (Me.Table.ChildRelations("FK_Participant_Race") Is Nothing) Then
                Return New ParticipantRaceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Participant_Race")),ParticipantRaceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantWaitlistRows() As ParticipantWaitlistRow()
            If (Me.Table.ChildRelations("FK_Participant_ParticipantWaitlist") Is Nothing) Then
                Return New ParticipantWaitlistRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Participant_ParticipantWaitlist")),ParticipantWaitlistRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantIncFamilyRows() As ParticipantIncFamilyRow()
            If (Me.Table.ChildRelations("FK_ParticipantIncFamily_Participant") Is Nothing) Then
                Return New ParticipantIncFamilyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantIncFamily_Participant")),ParticipantIncFamilyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFIRows() As FIRow()
            If (Me.Table.ChildRelations("FI_Participant_FI") Is Nothing) Then
                Return New FIRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FI_Participant_FI")),FIRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantCarePlanRows() As ParticipantCarePlanRow()
            If (Me.Table.ChildRelations("FK_ParticipantCarePlan_Participant") Is Nothing) Then
                Return New ParticipantCarePlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantCarePlan_Participant")),ParticipantCarePlanRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetPregnancyRows() As PregnancyRow()
            If (Me.Table.ChildRelations("FK_Participant_Pregnancy") Is Nothing) Then
                Return New PregnancyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Participant_Pregnancy")),PregnancyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCompletedNtrEdRows() As CompletedNtrEdRow()
            If (Me.Table.ChildRelations("Participant_CompletedNtrEd") Is Nothing) Then
                Return New CompletedNtrEdRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_CompletedNtrEd")),CompletedNtrEdRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFCPNutritionEducationRows() As FCPNutritionEducationRow()
            If (Me.Table.ChildRelations("Participant_FCPNutritionEducation") Is Nothing) Then
                Return New FCPNutritionEducationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_FCPNutritionEducation")),FCPNutritionEducationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantBenefitRestrictionRows() As ParticipantBenefitRestrictionRow()
            If (Me.Table.ChildRelations("Participant_ParticipantBenefitRestriction") Is Nothing) Then
                Return New ParticipantBenefitRestrictionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_ParticipantBenefitRestriction")),ParticipantBenefitRestrictionRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantHearingRows() As ParticipantHearingRow()
            If (Me.Table.ChildRelations("Participant_ParticipantHearing") Is Nothing) Then
                Return New ParticipantHearingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_ParticipantHearing")),ParticipantHearingRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantReferralRows() As ParticipantReferralRow()
            If (Me.Table.ChildRelations("Participant_ParticipantReferral") Is Nothing) Then
                Return New ParticipantReferralRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_ParticipantReferral")),ParticipantReferralRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantRXRows() As ParticipantRXRow()
            If (Me.Table.ChildRelations("Participant_ParticipantRX") Is Nothing) Then
                Return New ParticipantRXRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_ParticipantRX")),ParticipantRXRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantSanctionRows() As ParticipantSanctionRow()
            If (Me.Table.ChildRelations("Participant_ParticipantSanction") Is Nothing) Then
                Return New ParticipantSanctionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_ParticipantSanction")),ParticipantSanctionRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetSerializedInventoryItemHistoryRows() As SerializedInventoryItemHistoryRow()
            If (Me.Table.ChildRelations("Participant_SerializedInventoryItemHistory") Is Nothing) Then
                Return New SerializedInventoryItemHistoryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_SerializedInventoryItemHistory")),SerializedInventoryItemHistoryRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAdjunctEligibilityRows() As AdjunctEligibilityRow()
            If (Me.Table.ChildRelations("Participant_AdjunctEligibility") Is Nothing) Then
                Return New AdjunctEligibilityRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_AdjunctEligibility")),AdjunctEligibilityRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantIdentityRows() As ParticipantIdentityRow()
            If (Me.Table.ChildRelations("Participant_ParticipantIdentity") Is Nothing) Then
                Return New ParticipantIdentityRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Participant_ParticipantIdentity")),ParticipantIdentityRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetReturnedFormulaRows() As ReturnedFormulaRow()
            If (Me.Table.ChildRelations("FK_ReturnedFood_Participant") Is Nothing) Then
                Return New ReturnedFormulaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ReturnedFood_Participant")),ReturnedFormulaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantEBTIssuanceRows() As ParticipantEBTIssuanceRow()
            If (Me.Table.ChildRelations("ParticipantEBTIssuance_Participant") Is Nothing) Then
                Return New ParticipantEBTIssuanceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ParticipantEBTIssuance_Participant")),ParticipantEBTIssuanceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantSurveyRows() As ParticipantSurveyRow()
            If (Me.Table.ChildRelations("FK_Participant_PartSurvey") Is Nothing) Then
                Return New ParticipantSurveyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Participant_PartSurvey")),ParticipantSurveyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFMCheckBookRows() As FMCheckBookRow()
            If (Me.Table.ChildRelations("FK_FMCheckBook_Participant") Is Nothing) Then
                Return New FMCheckBookRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FMCheckBook_Participant")),FMCheckBookRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAnthroRows() As AnthroRow()
            If (Me.Table.ChildRelations("FK_Participant_Anthro") Is Nothing) Then
                Return New AnthroRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Participant_Anthro")),AnthroRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetInterviewChildRows() As InterviewChildRow()
            If (Me.Table.ChildRelations("FK_InterviewChild_Participant") Is Nothing) Then
                Return New InterviewChildRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_InterviewChild_Participant")),InterviewChildRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetInterviewInfantRows() As InterviewInfantRow()
            If (Me.Table.ChildRelations("FK_InterviewInfant_Participant") Is Nothing) Then
                Return New InterviewInfantRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_InterviewInfant_Participant")),InterviewInfantRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetInterviewPPBFRows() As InterviewPPBFRow()
            If (Me.Table.ChildRelations("FK_InterviewPPBF_Participant") Is Nothing) Then
                Return New InterviewPPBFRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_InterviewPPBF_Participant")),InterviewPPBFRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetInterviewPregnantRows() As InterviewPregnantRow()
            If (Me.Table.ChildRelations("FK_InterviewPregnant_Participant") Is Nothing) Then
                Return New InterviewPregnantRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_InterviewPregnant_Participant")),InterviewPregnantRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantScannedDocumentRows() As ParticipantScannedDocumentRow()
            If (Me.Table.ChildRelations("FK_ScannedDocument_Partcipant") Is Nothing) Then
                Return New ParticipantScannedDocumentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ScannedDocument_Partcipant")),ParticipantScannedDocumentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBreastfeedingRows() As BreastfeedingRow()
            If (Me.Table.ChildRelations("FK_Participant_Breastfeeding") Is Nothing) Then
                Return New BreastfeedingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Participant_Breastfeeding")),BreastfeedingRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEUIssuanceRemovedRows() As EUIssuanceRemovedRow()
            If (Me.Table.ChildRelations("EUIssuanceRemoved_Participant") Is Nothing) Then
                Return New EUIssuanceRemovedRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EUIssuanceRemoved_Participant")),EUIssuanceRemovedRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAppointmentParticipantRows() As AppointmentParticipantRow()
            If (Me.Table.ChildRelations("FK_AppointmentParticipant_Participant") Is Nothing) Then
                Return New AppointmentParticipantRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AppointmentParticipant_Participant")),AppointmentParticipantRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetScannedDocumentRows() As ScannedDocumentRow()
            If (Me.Table.ChildRelations("FK_ScannedDocument_Partcipant1") Is Nothing) Then
                Return New ScannedDocumentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ScannedDocument_Partcipant1")),ScannedDocumentRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FIRow
        Inherits Global.System.Data.DataRow
        
        Private tableFI As FIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFI = CType(Me.Table,FIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableFI.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableFI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FI_Nr() As String
            Get
                Return CType(Me(Me.tableFI.FI_NrColumn),String)
            End Get
            Set
                Me(Me.tableFI.FI_NrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cln_ID() As System.Guid
            Get
                Return CType(Me(Me.tableFI.Cln_IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableFI.Cln_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
