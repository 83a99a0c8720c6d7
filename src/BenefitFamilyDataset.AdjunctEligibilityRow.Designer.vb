Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParticipantSanctionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SI_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableParticipantSanction.SI_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI_ID' in table 'ParticipantSanction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantSanction.SI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableParticipantSanction.InsertStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableParticipantSanction.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableParticipantSanction.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantSanction.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableParticipantSanction.ModifyStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableParticipantSanction.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableParticipantSanction.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantSanction.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableParticipantSanction.StartDtColumn),System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableParticipantSanction.StartDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableParticipantSanction.EndDtColumn),System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableParticipantSanction.EndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Participant_ParticipantSanction")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Participant_ParticipantSanction"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SignatureImageRow() As SignatureImageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ParticipantSanction_SignatureImage")),SignatureImageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ParticipantSanction_SignatureImage"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSI_IDNull() As Boolean
            Return Me.IsNull(Me.tableParticipantSanction.SI_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSI_IDNull()
            Me(Me.tableParticipantSanction.SI_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ProxyEndorserApprovalRow
        Inherits Global.System.Data.DataRow
        
        Private tableProxyEndorserApproval As ProxyEndorserApprovalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProxyEndorserApproval = CType(Me.Table,ProxyEndorserApprovalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableProxyEndorserApproval.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FMem_ID() As System.Guid
            Get
                Return CType(Me(Me.tableProxyEndorserApproval.FMem_IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.FMem_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableProxyEndorserApproval.InsertStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableProxyEndorserApproval.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableProxyEndorserApproval.ModifyStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableProxyEndorserApproval.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableProxyEndorserApproval.MemberTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberTypeCd' in table 'ProxyEndorserApproval' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.MemberTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BeginDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableProxyEndorserApproval.BeginDtColumn),System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.BeginDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDt() As System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableProxyEndorserApproval.EndDtColumn),System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDt' in table 'ProxyEndorserApproval' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProxyEndorserApproval.EndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FamilyMemberRow() As FamilyMemberRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FamilyMember_ProxyEndorserApproval")),FamilyMemberRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FamilyMember_ProxyEndorserApproval"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMemberTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableProxyEndorserApproval.MemberTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMemberTypeCdNull()
            Me(Me.tableProxyEndorserApproval.MemberTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndDtNull() As Boolean
            Return Me.IsNull(Me.tableProxyEndorserApproval.EndDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndDtNull()
            Me(Me.tableProxyEndorserApproval.EndDtColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RiskDetRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiskDet As RiskDetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiskDet = CType(Me.Table,RiskDetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableRiskDet.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableRiskDet.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRiskCd() As String
            Get
                Return CType(Me(Me.tableRiskDet.ParticipantRiskCdColumn),String)
            End Get
            Set
                Me(Me.tableRiskDet.ParticipantRiskCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRiskPrtyNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiskDet.ParticipantRiskPrtyNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticipantRiskPrtyNr' in table 'RiskDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskDet.ParticipantRiskPrtyNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManuallyEnteredIn() As Boolean
            Get
                Return CType(Me(Me.tableRiskDet.ManuallyEnteredInColumn),Boolean)
            End Get
            Set
                Me(Me.tableRiskDet.ManuallyEnteredInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RskH_ID() As System.Guid
            Get
                Return CType(Me(Me.tableRiskDet.RskH_IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableRiskDet.RskH_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableRiskDet.InsertStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableRiskDet.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableRiskDet.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableRiskDet.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableRiskDet.ModifyStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableRiskDet.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableRiskDet.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableRiskDet.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CopiedFromPreviousIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRiskDet.CopiedFromPreviousInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CopiedFromPreviousIn' in table 'RiskDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskDet.CopiedFromPreviousInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskHeaderRow() As RiskHeaderRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RiskHeader_RiskDet")),RiskHeaderRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RiskHeader_RiskDet"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParticipantRiskPrtyNrNull() As Boolean
            Return Me.IsNull(Me.tableRiskDet.ParticipantRiskPrtyNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParticipantRiskPrtyNrNull()
            Me(Me.tableRiskDet.ParticipantRiskPrtyNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCopiedFromPreviousInNull() As Boolean
            Return Me.IsNull(Me.tableRiskDet.CopiedFromPreviousInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCopiedFromPreviousInNull()
            Me(Me.tableRiskDet.CopiedFromPreviousInColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AdjunctEligibilityRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdjunctEligibility As AdjunctEligibilityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdjunctEligibility = CType(Me.Table,AdjunctEligibilityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableAdjunctEligibility.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncD_ID() As System.Guid
            Get
                Return CType(Me(Me.tableAdjunctEligibility.IncD_IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.IncD_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As System.Guid
            Get
                Return CType(Me(Me.tableAdjunctEligibility.Part_IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TANFIn() As Boolean
            Get
                Return CType(Me(Me.tableAdjunctEligibility.TANFInColumn),Boolean)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.TANFInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoodStampIn() As Boolean
            Get
                Return CType(Me(Me.tableAdjunctEligibility.FoodStampInColumn),Boolean)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.FoodStampInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicalAssistanceIn() As Boolean
            Get
                Return CType(Me(Me.tableAdjunctEligibility.MedicalAssistanceInColumn),Boolean)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.MedicalAssistanceInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicalAssistanceID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjunctEligibility.MedicalAssistanceIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalAssistanceID' in table 'AdjunctEligibility' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjunctEligibility.MedicalAssistanceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProofOfAdjunctEligCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjunctEligibility.ProofOfAdjunctEligCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProofOfAdjunctEligCd' in table 'AdjunctEligibility' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjunctEligibility.ProofOfAdjunctEligCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateProgramIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAdjunctEligibility.StateProgramInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateProgramIn' in table 'AdjunctEligibility' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjunctEligibility.StateProgramInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableAdjunctEligibility.InsertStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableAdjunctEligibility.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableAdjunctEligibility.ModifyStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableAdjunctEligibility.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableAdjunctEligibility.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Participant_AdjunctEligibility")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Participant_AdjunctEligibility"))
            End Set
        End Property
        
    End Class
    
End Class
