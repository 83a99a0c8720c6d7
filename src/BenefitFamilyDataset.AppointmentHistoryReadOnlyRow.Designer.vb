Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CertificationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoricalEligibilityEndDt() As System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableCertification.CategoricalEligibilityEndDtColumn)
                If (value Is Nothing) Then
                    Return New System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableCertification.CategoricalEligibilityEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationTypeCd() As String
            Get
                Return CType(Me(Me.tableCertification.ApplicationTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableCertification.ApplicationTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property App_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableCertification.App_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCertification.App_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SI_ID() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableCertification.SI_IDColumn)
                    If (value Is Nothing) Then
                        Dim valueAsGuid As System.Guid = New System.Guid()
                        Return valueAsGuid
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI_ID' in table 'Certification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertification.SI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableCertification.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCertification.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableCertification.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableCertification.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableCertification.ModifyStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCertification.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableCertification.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableCertification.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertificationEndDt() As System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableCertification.CertificationEndDtColumn)
                If (value Is Nothing) Then
                    Return New System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableCertification.CertificationEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalCEDt() As System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableCertification.OriginalCEDtColumn)
                If (value Is Nothing) Then
                    Return New System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableCertification.OriginalCEDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationRow() As ApplicationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Application_Certification_FK1")),ApplicationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Application_Certification_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SignatureImageRow() As SignatureImageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Certification_SignatureImage")),SignatureImageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Certification_SignatureImage"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSI_IDNull() As Boolean
            Return Me.IsNull(Me.tableCertification.SI_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSI_IDNull()
            Me(Me.tableCertification.SI_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCertificationTerminationRows() As CertificationTerminationRow()
            If (Me.Table.ChildRelations("Certification_CertTermination_FK1") Is Nothing) Then
                Return New CertificationTerminationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Certification_CertTermination_FK1")),CertificationTerminationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetRiskHeaderRows() As RiskHeaderRow()
            If (Me.Table.ChildRelations("FK_RiskHeader_Certification") Is Nothing) Then
                Return New RiskHeaderRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RiskHeader_Certification")),RiskHeaderRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AppointmentHistoryReadOnlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableAppointmentHistoryReadOnly As AppointmentHistoryReadOnlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAppointmentHistoryReadOnly = CType(Me.Table,AppointmentHistoryReadOnlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableAppointmentHistoryReadOnly.IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FFMemberID() As Integer
            Get
                Return CType(Me(Me.tableAppointmentHistoryReadOnly.FFMemberIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.FFMemberIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Return CType(Me(Me.tableAppointmentHistoryReadOnly.FirstNameColumn),String)
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'AppointmentHistoryReadOnly' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tableAppointmentHistoryReadOnly.LastNameColumn),String)
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastNameSuffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.LastNameSuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastNameSuffix' in table 'AppointmentHistoryReadOnly' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.LastNameSuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.ParticipantTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticipantTypeCd' in table 'AppointmentHistoryReadOnly' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.ParticipantTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppointmentTypeCd() As String
            Get
                Return CType(Me(Me.tableAppointmentHistoryReadOnly.AppointmentTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.AppointmentTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppointmentStatusCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.AppointmentStatusCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentStatusCd' in table 'AppointmentHistoryReadOnly'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.AppointmentStatusCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RescheduledReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.RescheduledReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RescheduledReason' in table 'AppointmentHistoryReadOnly' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.RescheduledReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisplayText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.DisplayTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayText' in table 'AppointmentHistoryReadOnly' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.DisplayTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cln_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableAppointmentHistoryReadOnly.Cln_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.Cln_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoDialResult() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.AutoDialResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoDialResult' in table 'AppointmentHistoryReadOnly' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.AutoDialResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoDialPhoneNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.AutoDialPhoneNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoDialPhoneNr' in table 'AppointmentHistoryReadOnly' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.AutoDialPhoneNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoDialResponse() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.AutoDialResponseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoDialResponse' in table 'AppointmentHistoryReadOnly' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.AutoDialResponseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFam_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableAppointmentHistoryReadOnly.BFam_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.BFam_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableAppointmentHistoryReadOnly.Part_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WICAppointmentTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.WICAppointmentTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WICAppointmentTypeCd' in table 'AppointmentHistoryReadOnly'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.WICAppointmentTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartTime() As System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableAppointmentHistoryReadOnly.StartTimeColumn)
                If (value Is Nothing) Then
                    Return New System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoDialFileDt() As System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableAppointmentHistoryReadOnly.AutoDialFileDtColumn)
                    If (value Is Nothing) Then
                        Dim valueAsGuid As System.DateTimeOffset = New System.DateTimeOffset()
                        Return valueAsGuid
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoDialFileDt' in table 'AppointmentHistoryReadOnly' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.AutoDialFileDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppointmentParticipantAppointmentTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentHistoryReadOnly.AppointmentParticipantAppointmentTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentParticipantAppointmentTypeCd' in table 'Appointm"& _ 
                            "entHistoryReadOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.AppointmentParticipantAppointmentTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableAppointmentHistoryReadOnly.ModifyStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableAppointmentHistoryReadOnly.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableAppointmentHistoryReadOnly.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenefitFamilyRow() As BenefitFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Appointment_BenefitFamily")),BenefitFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Appointment_BenefitFamily"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.MiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMiddleNameNull()
            Me(Me.tableAppointmentHistoryReadOnly.MiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastNameSuffixNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.LastNameSuffixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastNameSuffixNull()
            Me(Me.tableAppointmentHistoryReadOnly.LastNameSuffixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParticipantTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.ParticipantTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParticipantTypeCdNull()
            Me(Me.tableAppointmentHistoryReadOnly.ParticipantTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAppointmentStatusCdNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.AppointmentStatusCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAppointmentStatusCdNull()
            Me(Me.tableAppointmentHistoryReadOnly.AppointmentStatusCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRescheduledReasonNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.RescheduledReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRescheduledReasonNull()
            Me(Me.tableAppointmentHistoryReadOnly.RescheduledReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplayTextNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.DisplayTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplayTextNull()
            Me(Me.tableAppointmentHistoryReadOnly.DisplayTextColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
