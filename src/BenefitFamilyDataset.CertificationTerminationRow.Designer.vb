Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ApplicationRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableApplication.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableApplication.ModifyStfpIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableApplication.ApplicationDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableApplication.ApplicationDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableApplication.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableApplication.ModifyDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationEndDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableApplication.ApplicationEndDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplicationEndDt' in table 'Application' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApplication.ApplicationEndDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Participant_Application_FK1")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Participant_Application_FK1"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVOCLastCertBegDtNull() As Boolean
            Return Me.IsNull(Me.tableApplication.VOCLastCertBegDtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVOCLastCertBegDtNull()
            Me(Me.tableApplication.VOCLastCertBegDtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVOCLastCertEndDtNull() As Boolean
            Return Me.IsNull(Me.tableApplication.VOCLastCertEndDtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVOCLastCertEndDtNull()
            Me(Me.tableApplication.VOCLastCertEndDtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVOCBenefitStartDtNull() As Boolean
            Return Me.IsNull(Me.tableApplication.VOCBenefitStartDtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVOCBenefitStartDtNull()
            Me(Me.tableApplication.VOCBenefitStartDtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVOCBenefitEndDtNull() As Boolean
            Return Me.IsNull(Me.tableApplication.VOCBenefitEndDtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVOCBenefitEndDtNull()
            Me(Me.tableApplication.VOCBenefitEndDtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsApplicationEndDtNull() As Boolean
            Return Me.IsNull(Me.tableApplication.ApplicationEndDtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetApplicationEndDtNull()
            Me(Me.tableApplication.ApplicationEndDtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantStatusRows() As ParticipantStatusRow()
            If (Me.Table.ChildRelations("FK_Application_PartStatus") Is Nothing) Then
                Return New ParticipantStatusRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Application_PartStatus")),ParticipantStatusRow())
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCertificationRows() As CertificationRow()
            If (Me.Table.ChildRelations("Application_Certification_FK1") Is Nothing) Then
                Return New CertificationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Application_Certification_FK1")),CertificationRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CertificationTerminationRow
        Inherits Global.System.Data.DataRow

        Private tableCertificationTermination As CertificationTerminationDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCertificationTermination = CType(Me.Table,CertificationTerminationDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCertificationTermination.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCertificationTermination.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cert_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCertificationTermination.Cert_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCertificationTermination.Cert_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertTermReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationTermination.CertTermReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertTermReasonCd' in table 'CertificationTermination' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationTermination.CertTermReasonCdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableCertificationTermination.RecordedDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableCertificationTermination.RecordedDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableCertificationTermination.EffectiveDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableCertificationTermination.EffectiveDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stfp_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationTermination.Stfp_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stfp_ID' in table 'CertificationTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationTermination.Stfp_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinstateReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationTermination.ReinstateReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReinstateReasonCd' in table 'CertificationTermination' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationTermination.ReinstateReasonCdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinstateDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationTermination.ReinstateDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReinstateDt' in table 'CertificationTermination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationTermination.ReinstateDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinstateStfpID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationTermination.ReinstateStfpIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReinstateStfpID' in table 'CertificationTermination' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationTermination.ReinstateStfpIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCertificationTermination.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCertificationTermination.InsertStfpIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableCertificationTermination.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableCertificationTermination.InsertDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCertificationTermination.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCertificationTermination.ModifyStfpIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableCertificationTermination.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableCertificationTermination.ModifyDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertificationRow() As CertificationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Certification_CertTermination_FK1")),CertificationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Certification_CertTermination_FK1"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCertTermReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableCertificationTermination.CertTermReasonCdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCertTermReasonCdNull()
            Me(Me.tableCertificationTermination.CertTermReasonCdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStfp_IDNull() As Boolean
            Return Me.IsNull(Me.tableCertificationTermination.Stfp_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStfp_IDNull()
            Me(Me.tableCertificationTermination.Stfp_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReinstateReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableCertificationTermination.ReinstateReasonCdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReinstateReasonCdNull()
            Me(Me.tableCertificationTermination.ReinstateReasonCdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReinstateDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationTermination.ReinstateDtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReinstateDtNull()
            Me(Me.tableCertificationTermination.ReinstateDtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReinstateStfpIDNull() As Boolean
            Return Me.IsNull(Me.tableCertificationTermination.ReinstateStfpIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReinstateStfpIDNull()
            Me(Me.tableCertificationTermination.ReinstateStfpIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ParticipantStatusRow
        Inherits Global.System.Data.DataRow

        Private tableParticipantStatus As ParticipantStatusDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipantStatus = CType(Me.Table,ParticipantStatusDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableParticipantStatus.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableParticipantStatus.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property App_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableParticipantStatus.App_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableParticipantStatus.App_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WICStatusCd() As String
            Get
                Return CType(Me(Me.tableParticipantStatus.WICStatusCdColumn),String)
            End Get
            Set
                Me(Me.tableParticipantStatus.WICStatusCdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChangeReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantStatus.ChangeReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeReasonCd' in table 'ParticipantStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantStatus.ChangeReasonCdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableParticipantStatus.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableParticipantStatus.InsertStfpIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableParticipantStatus.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantStatus.InsertDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableParticipantStatus.RecordedDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableParticipantStatus.RecordedDtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationRow() As ApplicationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Application_PartStatus")),ApplicationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Application_PartStatus"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsChangeReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableParticipantStatus.ChangeReasonCdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetChangeReasonCdNull()
            Me(Me.tableParticipantStatus.ChangeReasonCdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ParticipantCarePlanRow
        Inherits Global.System.Data.DataRow

        Private tableParticipantCarePlan As ParticipantCarePlanDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipantCarePlan = CType(Me.Table,ParticipantCarePlanDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableParticipantCarePlan.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableParticipantCarePlan.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableParticipantCarePlan.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableParticipantCarePlan.Part_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSystemSupplied() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantCarePlan.SSystemSuppliedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSystemSupplied' in table 'ParticipantCarePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantCarePlan.SSystemSuppliedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUserSupplied() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantCarePlan.SUserSuppliedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUserSupplied' in table 'ParticipantCarePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantCarePlan.SUserSuppliedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OSystemSupplied() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantCarePlan.OSystemSuppliedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSystemSupplied' in table 'ParticipantCarePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantCarePlan.OSystemSuppliedColumn) = value
            End Set
        End Property

    End Class

End Class
