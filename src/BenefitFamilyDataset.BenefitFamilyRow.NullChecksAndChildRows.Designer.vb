Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BenefitFamilyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFPC_IDNull()
            Me(Me.tableBenefitFamily.BFPC_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefOrg_IDNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.RefOrg_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefOrg_IDNull()
            Me(Me.tableBenefitFamily.RefOrg_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReferralOtherNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.ReferralOtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReferralOtherNull()
            Me(Me.tableBenefitFamily.ReferralOtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreferredAppointmentTimeCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.PreferredAppointmentTimeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreferredAppointmentTimeCdNull()
            Me(Me.tableBenefitFamily.PreferredAppointmentTimeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreferredAppointmentDayCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.PreferredAppointmentDayCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreferredAppointmentDayCdNull()
            Me(Me.tableBenefitFamily.PreferredAppointmentDayCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreferredStaffPersonNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.PreferredStaffPersonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreferredStaffPersonNull()
            Me(Me.tableBenefitFamily.PreferredStaffPersonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrganizationTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.OrganizationTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrganizationTypeCdNull()
            Me(Me.tableBenefitFamily.OrganizationTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHomePhoneTypeInNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.HomePhoneTypeInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHomePhoneTypeInNull()
            Me(Me.tableBenefitFamily.HomePhoneTypeInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDoNotTextHomeInNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.DoNotTextHomeInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDoNotTextHomeInNull()
            Me(Me.tableBenefitFamily.DoNotTextHomeInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAltPhoneTypeInNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.AltPhoneTypeInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAltPhoneTypeInNull()
            Me(Me.tableBenefitFamily.AltPhoneTypeInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDoNotCallAlternateInNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.DoNotCallAlternateInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDoNotCallAlternateInNull()
            Me(Me.tableBenefitFamily.DoNotCallAlternateInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDoNotTextAlternateInNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.DoNotTextAlternateInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDoNotTextAlternateInNull()
            Me(Me.tableBenefitFamily.DoNotTextAlternateInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFamilyClinicRows() As FamilyClinicRow()
            If (Me.Table.ChildRelations("BenefitFam_FamilyClinic_FK1") Is Nothing) Then
                Return New FamilyClinicRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BenefitFam_FamilyClinic_FK1")),FamilyClinicRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFamilyReferralRows() As FamilyReferralRow()
            If (Me.Table.ChildRelations("FK_FamilyReferral_BenefitFam") Is Nothing) Then
                Return New FamilyReferralRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FamilyReferral_BenefitFam")),FamilyReferralRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFamilyAddressRows() As FamilyAddressRow()
            If (Me.Table.ChildRelations("FK_BenefitFam_FamilyAddr") Is Nothing) Then
                Return New FamilyAddressRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BenefitFam_FamilyAddr")),FamilyAddressRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFamilyCarePlanRows() As FamilyCarePlanRow()
            If (Me.Table.ChildRelations("FK_BenefitFamily_FamilyCarePlan") Is Nothing) Then
                Return New FamilyCarePlanRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BenefitFamily_FamilyCarePlan")),FamilyCarePlanRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFamilyMemberRows() As FamilyMemberRow()
            If (Me.Table.ChildRelations("FK_FamilyMember_BenefitFam") Is Nothing) Then
                Return New FamilyMemberRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FamilyMember_BenefitFam")),FamilyMemberRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCustomerServiceRows() As CustomerServiceRow()
            If (Me.Table.ChildRelations("BenefitFamily_CustomerService") Is Nothing) Then
                Return New CustomerServiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BenefitFamily_CustomerService")),CustomerServiceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetIncomeFamilyRows() As IncomeFamilyRow()
            If (Me.Table.ChildRelations("BenefitFamily_IncomeFamily") Is Nothing) Then
                Return New IncomeFamilyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BenefitFamily_IncomeFamily")),IncomeFamilyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetMotorVoterRows() As MotorVoterRow()
            If (Me.Table.ChildRelations("BenefitFamily_MotorVoter") Is Nothing) Then
                Return New MotorVoterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BenefitFamily_MotorVoter")),MotorVoterRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetResidencyRows() As ResidencyRow()
            If (Me.Table.ChildRelations("FK_Residency_BenefitFam") Is Nothing) Then
                Return New ResidencyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Residency_BenefitFam")),ResidencyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetSignatureImageRows() As SignatureImageRow()
            If (Me.Table.ChildRelations("FK_SignatureImage_BenefitFamily") Is Nothing) Then
                Return New SignatureImageRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SignatureImage_BenefitFamily")),SignatureImageRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAppointmentHistoryReadOnlyRows() As AppointmentHistoryReadOnlyRow()
            If (Me.Table.ChildRelations("FK_Appointment_BenefitFamily") Is Nothing) Then
                Return New AppointmentHistoryReadOnlyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Appointment_BenefitFamily")),AppointmentHistoryReadOnlyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetScannedDocumentRows() As ScannedDocumentRow()
            If (Me.Table.ChildRelations("FK_ScannedDocument_BenefitFam") Is Nothing) Then
                Return New ScannedDocumentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ScannedDocument_BenefitFam")),ScannedDocumentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAppointmentRows() As AppointmentRow()
            If (Me.Table.ChildRelations("FK_Appointment_BenefitFamily1") Is Nothing) Then
                Return New AppointmentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Appointment_BenefitFamily1")),AppointmentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantScannedDocumentRows() As ParticipantScannedDocumentRow()
            If (Me.Table.ChildRelations("FK_ScannedDocument_BenefitFam1") Is Nothing) Then
                Return New ParticipantScannedDocumentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ScannedDocument_BenefitFam1")),ParticipantScannedDocumentRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FamilyMemberRow
        Inherits Global.System.Data.DataRow
        
        Private tableFamilyMember As FamilyMemberDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamilyMember = CType(Me.Table,FamilyMemberDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFamilyMember.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFamilyMember.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FFMemberID() As Integer
            Get
                Return CType(Me(Me.tableFamilyMember.FFMemberIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFamilyMember.FFMemberIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Return CType(Me(Me.tableFamilyMember.FirstNameColumn),String)
            End Get
            Set
                Me(Me.tableFamilyMember.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMember.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'FamilyMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMember.MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tableFamilyMember.LastNameColumn),String)
            End Get
            Set
                Me(Me.tableFamilyMember.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastNameSuffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMember.LastNameSuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastNameSuffix' in table 'FamilyMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMember.LastNameSuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParentGuardianIn() As Boolean
            Get
                Return CType(Me(Me.tableFamilyMember.ParentGuardianInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamilyMember.ParentGuardianInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParentGuardian2In() As Boolean
            Get
                Return CType(Me(Me.tableFamilyMember.ParentGuardian2InColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamilyMember.ParentGuardian2InColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProxyIn() As Boolean
            Get
                Return CType(Me(Me.tableFamilyMember.ProxyInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamilyMember.ProxyInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecialNeeds() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMember.SpecialNeedsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialNeeds' in table 'FamilyMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMember.SpecialNeedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFam_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFamilyMember.BFam_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFamilyMember.BFam_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OldMemberID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMember.OldMemberIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OldMemberID' in table 'FamilyMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMember.OldMemberIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFamilyMember.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFamilyMember.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableFamilyMember.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableFamilyMember.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFamilyMember.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFamilyMember.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableFamilyMember.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableFamilyMember.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMember.BirthDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthDt' in table 'FamilyMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMember.BirthDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HideReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMember.HideReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HideReasonCd' in table 'FamilyMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMember.HideReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HIEID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMember.HIEIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIEID' in table 'FamilyMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMember.HIEIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
