Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IncomeDetermDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableIncomeDetermDetail.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableIncomeDetermDetail.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpId() As System.Guid
            Get
                Dim value As Object = Me(Me.tableIncomeDetermDetail.ModifyStfpIdColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.ModifyStfpIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeDetermRow() As IncomeDetermRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_IncomeDetermDetail_IncomeDeterm")),IncomeDetermRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_IncomeDetermDetail_IncomeDeterm"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncomeSourceCdNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDetermDetail.IncomeSourceCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncomeSourceCdNull()
            Me(Me.tableIncomeDetermDetail.IncomeSourceCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncomeAmtNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDetermDetail.IncomeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncomeAmtNull()
            Me(Me.tableIncomeDetermDetail.IncomeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDetermMethodCdNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDetermDetail.DetermMethodCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDetermMethodCdNull()
            Me(Me.tableIncomeDetermDetail.DetermMethodCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDetermPeriodCdNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDetermDetail.DetermPeriodCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDetermPeriodCdNull()
            Me(Me.tableIncomeDetermDetail.DetermPeriodCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDetermDetail.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableIncomeDetermDetail.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InfantBornRow
        Inherits Global.System.Data.DataRow
        
        Private tableInfantBorn As InfantBornDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInfantBorn = CType(Me.Table,InfantBornDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableInfantBorn.IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInfantBorn.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Preg_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableInfantBorn.Preg_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInfantBorn.Preg_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InfantFullName() As String
            Get
                Return CType(Me(Me.tableInfantBorn.InfantFullNameColumn),String)
            End Get
            Set
                Me(Me.tableInfantBorn.InfantFullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableInfantBorn.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInfantBorn.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableInfantBorn.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableInfantBorn.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PregnancyRow() As PregnancyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Pregnancy_InfantBorn")),PregnancyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Pregnancy_InfantBorn"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MotorVoterRow
        Inherits Global.System.Data.DataRow
        
        Private tableMotorVoter As MotorVoterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMotorVoter = CType(Me.Table,MotorVoterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableMotorVoter.IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableMotorVoter.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFam_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableMotorVoter.BFam_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableMotorVoter.BFam_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegisteredIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMotorVoter.RegisteredInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegisteredIn' in table 'MotorVoter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotorVoter.RegisteredInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormCompletedIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMotorVoter.FormCompletedInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormCompletedIn' in table 'MotorVoter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotorVoter.FormCompletedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableMotorVoter.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableMotorVoter.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableMotorVoter.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableMotorVoter.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableMotorVoter.ModifyStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableMotorVoter.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableMotorVoter.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableMotorVoter.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableMotorVoter.RecordedDtColumn)
                If (value Is Nothing) Then
                    Return New System.DateTimeOffset()
                Else
                    Return CType(value,System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableMotorVoter.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenefitFamilyRow() As BenefitFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BenefitFamily_MotorVoter")),BenefitFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BenefitFamily_MotorVoter"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegisteredInNull() As Boolean
            Return Me.IsNull(Me.tableMotorVoter.RegisteredInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegisteredInNull()
            Me(Me.tableMotorVoter.RegisteredInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormCompletedInNull() As Boolean
            Return Me.IsNull(Me.tableMotorVoter.FormCompletedInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormCompletedInNull()
            Me(Me.tableMotorVoter.FormCompletedInColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ParticipantBenefitRestrictionRow
        Inherits Global.System.Data.DataRow
        
        Private tableParticipantBenefitRestriction As ParticipantBenefitRestrictionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipantBenefitRestriction = CType(Me.Table,ParticipantBenefitRestrictionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantBenefitRestriction.IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantBenefitRestriction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantBenefitRestriction.Part_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantBenefitRestriction.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoFoodIn() As Boolean
            Get
                Return CType(Me(Me.tableParticipantBenefitRestriction.NoFoodInColumn),Boolean)
            End Get
            Set
                Me(Me.tableParticipantBenefitRestriction.NoFoodInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantBenefitRestriction.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'ParticipantBenefitRestriction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantBenefitRestriction.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantBenefitRestriction.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantBenefitRestriction.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableParticipantBenefitRestriction.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantBenefitRestriction.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantBenefitRestriction.ModifyStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantBenefitRestriction.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableParticipantBenefitRestriction.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantBenefitRestriction.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Participant_ParticipantBenefitRestriction")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Participant_ParticipantBenefitRestriction"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableParticipantBenefitRestriction.CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommentNull()
            Me(Me.tableParticipantBenefitRestriction.CommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ParticipantCounselingPointRow
        Inherits Global.System.Data.DataRow
        
        Private tableParticipantCounselingPoint As ParticipantCounselingPointDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipantCounselingPoint = CType(Me.Table,ParticipantCounselingPointDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantCounselingPoint.IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantCounselingPoint.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNE_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantCounselingPoint.CNE_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantCounselingPoint.CNE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NECP_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantCounselingPoint.NECP_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantCounselingPoint.NECP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantCounselingPoint.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantCounselingPoint.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableParticipantCounselingPoint.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantCounselingPoint.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompletedNtrEdRow() As CompletedNtrEdRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CompletedNtrEd_ParticipantCounselingPoint")),CompletedNtrEdRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CompletedNtrEd_ParticipantCounselingPoint"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ParticipantHearingRow
        Inherits Global.System.Data.DataRow
        
        Private tableParticipantHearing As ParticipantHearingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipantHearing = CType(Me.Table,ParticipantHearingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantHearing.IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantHearing.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantHearing.Part_IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid("00000000-0000-0000-0000-000000000000")
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantHearing.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableParticipantHearing.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableParticipantHearing.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HearingTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantHearing.HearingTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HearingTypeCd' in table 'ParticipantHearing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantHearing.HearingTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutcomeTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantHearing.OutcomeTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutcomeTypeCd' in table 'ParticipantHearing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantHearing.OutcomeTypeCdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
