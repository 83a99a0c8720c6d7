Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParticipantRXRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LockUseofPkgIn() As Boolean
            Get
                Return CType(Me(Me.tableParticipantRX.LockUseofPkgInColumn),Boolean)
            End Get
            Set
                Me(Me.tableParticipantRX.LockUseofPkgInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantRX.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantRX.InsertStfpIDColumn)
                If value Is Nothing Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantRX.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableParticipantRX.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantRX.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantRX.ModifyStfpIDColumn)
                If value Is Nothing Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantRX.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableParticipantRX.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantRX.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SRx1_ID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableParticipantRX.SRx1_IDColumn)
                    If value Is Nothing Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRx1_ID' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.SRx1_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SRX2_ID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableParticipantRX.SRX2_IDColumn)
                    If value Is Nothing Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRX2_ID' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.SRX2_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SelfReportingIn() As Boolean
            Get
                Return CType(Me(Me.tableParticipantRX.SelfReportingInColumn),Boolean)
            End Get
            Set
                Me(Me.tableParticipantRX.SelfReportingInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SelfReportingDetail() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantRX.SelfReportingDetailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SelfReportingDetail' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.SelfReportingDetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TailoredStfpID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableParticipantRX.TailoredStfpIDColumn)
                    If value Is Nothing Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TailoredStfpID' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.TailoredStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveEndDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableParticipantRX.EffectiveEndDtColumn)
                    If value Is Nothing Then
                        Return New Global.System.DateTimeOffset()
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveEndDt' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.EffectiveEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveBegDt() As Global.System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableParticipantRX.EffectiveBegDtColumn)
                If value Is Nothing Then
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableParticipantRX.EffectiveBegDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TailoredDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableParticipantRX.TailoredDtColumn)
                    If value Is Nothing Then
                        Return New Global.System.DateTimeOffset()
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TailoredDt' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.TailoredDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParticipantRX.CreateDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDt' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.CreateDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateStfpId() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableParticipantRX.CreateStfpIdColumn)
                    If value Is Nothing Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateStfpId' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.CreateStfpIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParticipantRX.UpdateDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateDt' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.UpdateDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateStfpId() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableParticipantRX.UpdateStfpIdColumn)
                    If value Is Nothing Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateStfpId' in table 'ParticipantRX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantRX.UpdateStfpIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Participant_ParticipantRX")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Participant_ParticipantRX"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateRxRowByFK_StateRx_ParticipantRX() As StateRxRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_StateRx_ParticipantRX")),StateRxRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_StateRx_ParticipantRX"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateRxRowByFK_StateRx1_ParticipantRX() As StateRxRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_StateRx1_ParticipantRX")),StateRxRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_StateRx1_ParticipantRX"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateRxRowByFK_StateRx2_ParticipantRX() As StateRxRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_StateRx2_ParticipantRX")),StateRxRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_StateRx2_ParticipantRX"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPPro_IDNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.PPro_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPPro_IDNull()
            Me(Me.tableParticipantRX.PPro_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommentNull()
            Me(Me.tableParticipantRX.CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSRx1_IDNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.SRx1_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSRx1_IDNull()
            Me(Me.tableParticipantRX.SRx1_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSRX2_IDNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.SRX2_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSRX2_IDNull()
            Me(Me.tableParticipantRX.SRX2_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSelfReportingDetailNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.SelfReportingDetailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSelfReportingDetailNull()
            Me(Me.tableParticipantRX.SelfReportingDetailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTailoredStfpIDNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.TailoredStfpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTailoredStfpIDNull()
            Me(Me.tableParticipantRX.TailoredStfpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEffectiveEndDtNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.EffectiveEndDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEffectiveEndDtNull()
            Me(Me.tableParticipantRX.EffectiveEndDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTailoredDtNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.TailoredDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTailoredDtNull()
            Me(Me.tableParticipantRX.TailoredDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDtNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.CreateDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDtNull()
            Me(Me.tableParticipantRX.CreateDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateStfpIdNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.CreateStfpIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateStfpIdNull()
            Me(Me.tableParticipantRX.CreateStfpIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpdateDtNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.UpdateDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpdateDtNull()
            Me(Me.tableParticipantRX.UpdateDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpdateStfpIdNull() As Boolean
            Return Me.IsNull(Me.tableParticipantRX.UpdateStfpIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpdateStfpIdNull()
            Me(Me.tableParticipantRX.UpdateStfpIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetMedicalDocumentationRows() As MedicalDocumentationRow()
            If (Me.Table.ChildRelations("FK_MedicalDocumentation_ParticipantRx") Is Nothing) Then
                Return New MedicalDocumentationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MedicalDocumentation_ParticipantRx")),MedicalDocumentationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantRxProdContainerRows() As ParticipantRxProdContainerRow()
            If (Me.Table.ChildRelations("FK_ParticipantRxProdContainer_ParticipantRx") Is Nothing) Then
                Return New ParticipantRxProdContainerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantRxProdContainer_ParticipantRx")),ParticipantRxProdContainerRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFIRows() As FIRow()
            If (Me.Table.ChildRelations("FK_FI_ParticipantRx") Is Nothing) Then
                Return New FIRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FI_ParticipantRx")),FIRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantEBTIssuanceRows() As ParticipantEBTIssuanceRow()
            If (Me.Table.ChildRelations("FK_ParticipantEBTIssuance_ParticipantRx") Is Nothing) Then
                Return New ParticipantEBTIssuanceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantEBTIssuance_ParticipantRx")),ParticipantEBTIssuanceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEUIssuanceRemovedRows() As EUIssuanceRemovedRow()
            If (Me.Table.ChildRelations("FK_EUIssuanceRemoved_ParticipantRx") Is Nothing) Then
                Return New EUIssuanceRemovedRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EUIssuanceRemoved_ParticipantRx")),EUIssuanceRemovedRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ParticipantSanctionRow
        Inherits Global.System.Data.DataRow
        
        Private tableParticipantSanction As ParticipantSanctionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipantSanction = CType(Me.Table,ParticipantSanctionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantSanction.IDColumn)
                If value Is Nothing Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantSanction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableParticipantSanction.Part_IDColumn)
                If value Is Nothing Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantSanction.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SanctionTypeCd() As String
            Get
                Return CType(Me(Me.tableParticipantSanction.SanctionTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableParticipantSanction.SanctionTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClaimRequestedIn() As Boolean
            Get
                Return CType(Me(Me.tableParticipantSanction.ClaimRequestedInColumn),Boolean)
            End Get
            Set
                Me(Me.tableParticipantSanction.ClaimRequestedInColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
