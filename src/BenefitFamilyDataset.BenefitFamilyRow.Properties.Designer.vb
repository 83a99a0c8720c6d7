Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BenefitFamilyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DoNotMailIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.DoNotMailInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoNotMailIn' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.DoNotMailInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AltPhoneAreaCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.AltPhoneAreaCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltPhoneAreaCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.AltPhoneAreaCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AltPhoneNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.AltPhoneNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltPhoneNr' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.AltPhoneNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AltPhoneOwnerCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.AltPhoneOwnerCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltPhoneOwnerCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.AltPhoneOwnerCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestigatorCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.InvestigatorCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvestigatorCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.InvestigatorCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutputLanguageCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.OutputLanguageCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutputLanguageCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.OutputLanguageCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MotherEducationCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.MotherEducationCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MotherEducationCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.MotherEducationCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpokenLanguageCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.SpokenLanguageCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpokenLanguageCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.SpokenLanguageCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Educator_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.Educator_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Educator_ID' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.Educator_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPC_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.BFPC_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFPC_ID' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.BFPC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NeedInterpreterIn() As Boolean
            Get
                Return CType(Me(Me.tableBenefitFamily.NeedInterpreterInColumn),Boolean)
            End Get
            Set
                Me(Me.tableBenefitFamily.NeedInterpreterInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefOrg_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.RefOrg_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefOrg_ID' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.RefOrg_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferralOther() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.ReferralOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferralOther' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.ReferralOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreferredAppointmentTimeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.PreferredAppointmentTimeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreferredAppointmentTimeCd' in table 'BenefitFamily' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.PreferredAppointmentTimeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreferredAppointmentDayCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.PreferredAppointmentDayCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreferredAppointmentDayCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.PreferredAppointmentDayCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreferredStaffPerson() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.PreferredStaffPersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreferredStaffPerson' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.PreferredStaffPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = Me(Me.tableBenefitFamily.InsertStfpIDColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableBenefitFamily.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableBenefitFamily.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableBenefitFamily.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = Me(Me.tableBenefitFamily.ModifyStfpIDColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableBenefitFamily.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableBenefitFamily.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableBenefitFamily.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferredToWICCd() As String
            Get
                Return CType(Me(Me.tableBenefitFamily.ReferredToWICCdColumn),String)
            End Get
            Set
                Me(Me.tableBenefitFamily.ReferredToWICCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrganizationTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.OrganizationTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrganizationTypeCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.OrganizationTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HomePhoneTypeIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.HomePhoneTypeInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhoneTypeIn' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.HomePhoneTypeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DoNotTextHomeIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.DoNotTextHomeInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoNotTextHomeIn' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.DoNotTextHomeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AltPhoneTypeIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.AltPhoneTypeInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltPhoneTypeIn' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.AltPhoneTypeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DoNotCallAlternateIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.DoNotCallAlternateInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoNotCallAlternateIn' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.DoNotCallAlternateInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DoNotTextAlternateIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.DoNotTextAlternateInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoNotTextAlternateIn' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.DoNotTextAlternateInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHomePhoneAreaCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.HomePhoneAreaCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHomePhoneAreaCdNull()
            Me(Me.tableBenefitFamily.HomePhoneAreaCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHomePhoneNrNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.HomePhoneNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHomePhoneNrNull()
            Me(Me.tableBenefitFamily.HomePhoneNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmailAddressNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.EmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmailAddressNull()
            Me(Me.tableBenefitFamily.EmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDoNotCallInNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.DoNotCallInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDoNotCallInNull()
            Me(Me.tableBenefitFamily.DoNotCallInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDoNotMailInNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.DoNotMailInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDoNotMailInNull()
            Me(Me.tableBenefitFamily.DoNotMailInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAltPhoneAreaCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.AltPhoneAreaCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAltPhoneAreaCdNull()
            Me(Me.tableBenefitFamily.AltPhoneAreaCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAltPhoneNrNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.AltPhoneNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAltPhoneNrNull()
            Me(Me.tableBenefitFamily.AltPhoneNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAltPhoneOwnerCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.AltPhoneOwnerCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAltPhoneOwnerCdNull()
            Me(Me.tableBenefitFamily.AltPhoneOwnerCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInvestigatorCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.InvestigatorCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInvestigatorCdNull()
            Me(Me.tableBenefitFamily.InvestigatorCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOutputLanguageCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.OutputLanguageCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOutputLanguageCdNull()
            Me(Me.tableBenefitFamily.OutputLanguageCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMotherEducationCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.MotherEducationCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMotherEducationCdNull()
            Me(Me.tableBenefitFamily.MotherEducationCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSpokenLanguageCdNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.SpokenLanguageCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSpokenLanguageCdNull()
            Me(Me.tableBenefitFamily.SpokenLanguageCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEducator_IDNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.Educator_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEducator_IDNull()
            Me(Me.tableBenefitFamily.Educator_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFPC_IDNull() As Boolean
            Return Me.IsNull(Me.tableBenefitFamily.BFPC_IDColumn)
        End Function
        
    End Class
    
End Class
