Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PregnancyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActualBabyNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePregnancy.ActualBabyNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualBabyNr' in table 'Pregnancy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePregnancy.ActualBabyNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Participant_Pregnancy")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Participant_Pregnancy"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrepregnancyWtLBNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.PrepregnancyWtLBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrepregnancyWtLBNull()
            Me(Me.tablePregnancy.PrepregnancyWtLBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeightGainNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.WeightGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeightGainNull()
            Me(Me.tablePregnancy.WeightGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoLiveBirthInNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.NoLiveBirthInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoLiveBirthInNull()
            Me(Me.tablePregnancy.NoLiveBirthInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastMenstrualPeriodNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.LastMenstrualPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastMenstrualPeriodNull()
            Me(Me.tablePregnancy.LastMenstrualPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpectedDeliveryDtNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.ExpectedDeliveryDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpectedDeliveryDtNull()
            Me(Me.tablePregnancy.ExpectedDeliveryDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsActualDeliveryDtNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.ActualDeliveryDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetActualDeliveryDtNull()
            Me(Me.tablePregnancy.ActualDeliveryDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFPCNextContactDtNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.BFPCNextContactDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFPCNextContactDtNull()
            Me(Me.tablePregnancy.BFPCNextContactDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFPCExitDtNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.BFPCExitDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFPCExitDtNull()
            Me(Me.tablePregnancy.BFPCExitDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpectedBabyNrNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.ExpectedBabyNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpectedBabyNrNull()
            Me(Me.tablePregnancy.ExpectedBabyNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsActualBabyNrNull() As Boolean
            Return Me.IsNull(Me.tablePregnancy.ActualBabyNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetActualBabyNrNull()
            Me(Me.tablePregnancy.ActualBabyNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBFPCContactRows() As BFPCContactRow()
            If (Me.Table.ChildRelations("FK_Pregnancy_BFPCContact") Is Nothing) Then
                Return New BFPCContactRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Pregnancy_BFPCContact")),BFPCContactRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBreastPumpRows() As BreastPumpRow()
            If (Me.Table.ChildRelations("Pregnancy_BreastPump") Is Nothing) Then
                Return New BreastPumpRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Pregnancy_BreastPump")),BreastPumpRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetInfantBornRows() As InfantBornRow()
            If (Me.Table.ChildRelations("Pregnancy_InfantBorn") Is Nothing) Then
                Return New InfantBornRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Pregnancy_InfantBorn")),InfantBornRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BFPCContactRow
        Inherits Global.System.Data.DataRow
        
        Private tableBFPCContact As BFPCContactDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBFPCContact = CType(Me.Table,BFPCContactDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableBFPCContact.IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableBFPCContact.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Preg_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableBFPCContact.Preg_IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableBFPCContact.Preg_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactTypeCd() As String
            Get
                Return CType(Me(Me.tableBFPCContact.ContactTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableBFPCContact.ContactTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPC_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableBFPCContact.BFPC_IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableBFPCContact.BFPC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableBFPCContact.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableBFPCContact.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableBFPCContact.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableBFPCContact.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableBFPCContact.ModifyStfpIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableBFPCContact.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableBFPCContact.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableBFPCContact.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableBFPCContact.RecordedDtColumn)
                If (value Is Nothing) Then
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableBFPCContact.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactDt() As Global.System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableBFPCContact.ContactDtColumn)
                If (value Is Nothing) Then
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableBFPCContact.ContactDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableBFPCContact.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'BFPCContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBFPCContact.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PregnancyRow() As PregnancyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Pregnancy_BFPCContact")),PregnancyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Pregnancy_BFPCContact"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableBFPCContact.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableBFPCContact.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBFPCDocumentationRows() As BFPCDocumentationRow()
            If (Me.Table.ChildRelations("BFPCContact_BFPCDocumentation") Is Nothing) Then
                Return New BFPCDocumentationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BFPCContact_BFPCDocumentation")),BFPCDocumentationRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ParticipantWaitlistRow
        Inherits Global.System.Data.DataRow
        
        Private tableParticipantWaitlist As ParticipantWaitlistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipantWaitlist = CType(Me.Table,ParticipantWaitlistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantWaitlist.IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantWaitlist.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantWaitlist.Part_IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantWaitlist.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpectedPriorityNr() As Byte
            Get
                Return CType(Me(Me.tableParticipantWaitlist.ExpectedPriorityNrColumn),Byte)
            End Get
            Set
                Me(Me.tableParticipantWaitlist.ExpectedPriorityNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantWaitlist.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantWaitlist.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableParticipantWaitlist.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantWaitlist.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantWaitlist.ModifyStfpIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantWaitlist.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableParticipantWaitlist.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantWaitlist.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDt() As Global.System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableParticipantWaitlist.EffectiveDtColumn)
                If (value Is Nothing) Then
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableParticipantWaitlist.EffectiveDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Participant_ParticipantWaitlist")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Participant_ParticipantWaitlist"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ApplicationRow
        Inherits Global.System.Data.DataRow
        
        Private tableApplication As ApplicationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApplication = CType(Me.Table,ApplicationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableApplication.IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableApplication.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableApplication.Part_IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableApplication.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOCLastCertBegDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableApplication.VOCLastCertBegDtColumn)
                    If (value Is Nothing) Then
                        Dim emptyReturn As Global.System.DateTimeOffset
                        emptyReturn = New Global.System.DateTimeOffset()
                        Return emptyReturn
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOCLastCertBegDt' in table 'Application' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApplication.VOCLastCertBegDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOCLastCertEndDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableApplication.VOCLastCertEndDtColumn)
                    If (value Is Nothing) Then
                        Dim emptyReturn As Global.System.DateTimeOffset
                        emptyReturn = New Global.System.DateTimeOffset()
                        Return emptyReturn
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOCLastCertEndDt' in table 'Application' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApplication.VOCLastCertEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOCBenefitStartDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableApplication.VOCBenefitStartDtColumn)
                    If (value Is Nothing) Then
                        Dim emptyReturn As Global.System.DateTimeOffset
                        emptyReturn = New Global.System.DateTimeOffset()
                        Return emptyReturn
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOCBenefitStartDt' in table 'Application' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApplication.VOCBenefitStartDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOCBenefitEndDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableApplication.VOCBenefitEndDtColumn)
                    If (value Is Nothing) Then
                        Dim emptyReturn As Global.System.DateTimeOffset
                        emptyReturn = New Global.System.DateTimeOffset()
                        Return emptyReturn
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOCBenefitEndDt' in table 'Application' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApplication.VOCBenefitEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationTypeCd() As String
            Get
                Return CType(Me(Me.tableApplication.ApplicationTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableApplication.ApplicationTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableApplication.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableApplication.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableApplication.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableApplication.InsertDtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
