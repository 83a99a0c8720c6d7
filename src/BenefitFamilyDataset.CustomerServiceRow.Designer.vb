Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SerializedInventoryItemHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableSerializedInventoryItemHistory As SerializedInventoryItemHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DueDt() As System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableSerializedInventoryItemHistory.DueDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DueDt' in table 'SerializedInventoryItemHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSerializedInventoryItemHistory.DueDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Participant_SerializedInventoryItemHistory")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Participant_SerializedInventoryItemHistory"))
            End Set
        End Property

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPart_IDNull() As Boolean
            Return Me.IsNull(Me.tableSerializedInventoryItemHistory.Part_IDColumn)
        End Function

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPart_IDNull()
            Me(Me.tableSerializedInventoryItemHistory.Part_IDColumn) = Global.System.Convert.DBNull
        End Sub

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableSerializedInventoryItemHistory.CommentColumn)
        End Function

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommentNull()
            Me(Me.tableSerializedInventoryItemHistory.CommentColumn) = Global.System.Convert.DBNull
        End Sub

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDueDtNull() As Boolean
            Return Me.IsNull(Me.tableSerializedInventoryItemHistory.DueDtColumn)
        End Function

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDueDtNull()
            Me(Me.tableSerializedInventoryItemHistory.DueDtColumn) = Global.System.Convert.DBNull
        End Sub

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBreastPumpRowsByFK1_BreastPump_SerializedInventoryItemHistory() As BreastPumpRow()
            If (Me.Table.ChildRelations("FK1_BreastPump_SerializedInventoryItemHistory") Is Nothing) Then
                Return New BreastPumpRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK1_BreastPump_SerializedInventoryItemHistory")),BreastPumpRow())
            End If
        End Function

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBreastPumpRowsByFK2_BreastPump_SerializedInventoryItemHistory() As BreastPumpRow()
            If (Me.Table.ChildRelations("FK2_BreastPump_SerializedInventoryItemHistory") Is Nothing) Then
                Return New BreastPumpRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK2_BreastPump_SerializedInventoryItemHistory")),BreastPumpRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BFPCDocumentationRow
        Inherits Global.System.Data.DataRow
        
        Private tableBFPCDocumentation As BFPCDocumentationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBFPCDocumentation = CType(Me.Table,BFPCDocumentationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableBFPCDocumentation.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBFPCDocumentation.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPCC_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableBFPCDocumentation.BFPCC_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBFPCDocumentation.BFPCC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPCT_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableBFPCDocumentation.BFPCT_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBFPCDocumentation.BFPCT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableBFPCDocumentation.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBFPCDocumentation.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableBFPCDocumentation.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableBFPCDocumentation.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableBFPCDocumentation.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBFPCDocumentation.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableBFPCDocumentation.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableBFPCDocumentation.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPCContactRow() As BFPCContactRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BFPCContact_BFPCDocumentation")),BFPCContactRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BFPCContact_BFPCDocumentation"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BFSupplyRow
        Inherits Global.System.Data.DataRow
        
        Private tableBFSupply As BFSupplyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBFSupply = CType(Me.Table,BFSupplyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableBFSupply.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBFSupply.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BP_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableBFSupply.BP_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBFSupply.BP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NSIT_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableBFSupply.NSIT_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSIT_ID' in table 'BFSupply' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBFSupply.NSIT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableBFSupply.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBFSupply.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableBFSupply.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableBFSupply.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreastPumpRow() As BreastPumpRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BreastPump_BFSupply")),BreastPumpRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BreastPump_BFSupply"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNSIT_IDNull() As Boolean
            Return Me.IsNull(Me.tableBFSupply.NSIT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNSIT_IDNull()
            Me(Me.tableBFSupply.NSIT_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CompletedNtrEdRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompletedNtrEd As CompletedNtrEdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompletedNtrEd = CType(Me.Table,CompletedNtrEdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCompletedNtrEd.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCompletedNtrEd.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HighRiskFollowUpIn() As Boolean
            Get
                Return CType(Me(Me.tableCompletedNtrEd.HighRiskFollowUpInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.HighRiskFollowUpInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefusedIn() As Boolean
            Get
                Return CType(Me(Me.tableCompletedNtrEd.RefusedInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.RefusedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCompletedNtrEd.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableCompletedNtrEd.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCompletedNtrEd.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableCompletedNtrEd.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LA_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCompletedNtrEd.LA_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.LA_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableCompletedNtrEd.RecordedDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableCompletedNtrEd.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Participant_CompletedNtrEd")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Participant_CompletedNtrEd"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantCounselingPointRows() As ParticipantCounselingPointRow()
            If (Me.Table.ChildRelations("FK_CompletedNtrEd_ParticipantCounselingPoint") Is Nothing) Then
                Return New ParticipantCounselingPointRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_CompletedNtrEd_ParticipantCounselingPoint")),ParticipantCounselingPointRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantPamphletRows() As ParticipantPamphletRow()
            If (Me.Table.ChildRelations("FK_CompletedNtrEd_ParticipantPamphlet") Is Nothing) Then
                Return New ParticipantPamphletRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_CompletedNtrEd_ParticipantPamphlet")),ParticipantPamphletRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CustomerServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomerService As CustomerServiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomerService = CType(Me.Table,CustomerServiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCustomerService.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCustomerService.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFam_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCustomerService.BFam_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCustomerService.BFam_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableCustomerService.RecordedDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableCustomerService.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerService.ServiceTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceTypeCd' in table 'CustomerService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerService.ServiceTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerService.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'CustomerService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerService.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CivilRightsIn() As Boolean
            Get
                Return CType(Me(Me.tableCustomerService.CivilRightsInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCustomerService.CivilRightsInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Resolution() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerService.ResolutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resolution' in table 'CustomerService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerService.ResolutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferredToCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerService.ReferredToCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferredToCd' in table 'CustomerService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerService.ReferredToCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCustomerService.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCustomerService.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableCustomerService.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableCustomerService.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCustomerService.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCustomerService.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableCustomerService.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableCustomerService.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClosedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCustomerService.ClosedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosedDt' in table 'CustomerService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerService.ClosedDtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
