Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MedicalDocumentationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDt() As System.DateTimeOffset
            Get
                Dim ret As Object = Me(Me.tableMedicalDocumentation.EffectiveDtColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableMedicalDocumentation.EffectiveDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpclForRenewDt() As System.DateTimeOffset
            Get
                Try 
                    Dim ret As Object = Me(Me.tableMedicalDocumentation.SpclForRenewDtColumn)
                    If ret Is Nothing Then
                        Dim status As Global.System.DateTimeOffset
                        status = Nothing
                        Return status
                    Else
                        Return CType(ret,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpclForRenewDt' in table 'MedicalDocumentation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicalDocumentation.SpclForRenewDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRXRow() As ParticipantRXRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MedicalDocumentation_ParticipantRx")),ParticipantRXRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MedicalDocumentation_ParticipantRx"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentationIDNrNull() As Boolean
            Return Me.IsNull(Me.tableMedicalDocumentation.DocumentationIDNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentationIDNrNull()
            Me(Me.tableMedicalDocumentation.DocumentationIDNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMedicalDiagCdNull() As Boolean
            Return Me.IsNull(Me.tableMedicalDocumentation.MedicalDiagCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMedicalDiagCdNull()
            Me(Me.tableMedicalDocumentation.MedicalDiagCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMedicalDetailNull() As Boolean
            Return Me.IsNull(Me.tableMedicalDocumentation.MedicalDetailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMedicalDetailNull()
            Me(Me.tableMedicalDocumentation.MedicalDetailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsApprovedByNmNull() As Boolean
            Return Me.IsNull(Me.tableMedicalDocumentation.ApprovedByNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetApprovedByNmNull()
            Me(Me.tableMedicalDocumentation.ApprovedByNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrescribingAuthNmNull() As Boolean
            Return Me.IsNull(Me.tableMedicalDocumentation.PrescribingAuthNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrescribingAuthNmNull()
            Me(Me.tableMedicalDocumentation.PrescribingAuthNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSpclForRenewDtNull() As Boolean
            Return Me.IsNull(Me.tableMedicalDocumentation.SpclForRenewDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSpclForRenewDtNull()
            Me(Me.tableMedicalDocumentation.SpclForRenewDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantRxProdContainerRows() As ParticipantRxProdContainerRow()
            If (Me.Table.ChildRelations("FK_ParticipantRxProdContainer_MedicalDocumentation") Is Nothing) Then
                Return New ParticipantRxProdContainerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantRxProdContainer_MedicalDocumentation")),ParticipantRxProdContainerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class StateFIRow
        Inherits Global.System.Data.DataRow
        
        Private tableStateFI As StateFIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStateFI = CType(Me.Table,StateFIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableStateFI.IDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableStateFI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportingFINr() As Integer
            Get
                Return CType(Me(Me.tableStateFI.ReportingFINrColumn),Integer)
            End Get
            Set
                Me(Me.tableStateFI.ReportingFINrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableStateFI.InsertStfpIDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableStateFI.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableStateFI.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableStateFI.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetSFIContentsRows() As SFIContentsRow()
            If (Me.Table.ChildRelations("FK_SFIContents_StateFI") Is Nothing) Then
                Return New SFIContentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SFIContents_StateFI")),SFIContentsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantEBTIssuanceRows() As ParticipantEBTIssuanceRow()
            If (Me.Table.ChildRelations("FK_ParticipantEBTIssuance_StateFI") Is Nothing) Then
                Return New ParticipantEBTIssuanceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantEBTIssuance_StateFI")),ParticipantEBTIssuanceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFIRows() As FIRow()
            If (Me.Table.ChildRelations("FK_StateFI_FI") Is Nothing) Then
                Return New FIRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_StateFI_FI")),FIRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetSRxContentsRows() As SRxContentsRow()
            If (Me.Table.ChildRelations("FK_SRxContents_StateFI") Is Nothing) Then
                Return New SRxContentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SRxContents_StateFI")),SRxContentsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEUIssuanceRemovedRows() As EUIssuanceRemovedRow()
            If (Me.Table.ChildRelations("FK_EUIssuanceRemoved_StateFI") Is Nothing) Then
                Return New EUIssuanceRemovedRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EUIssuanceRemoved_StateFI")),EUIssuanceRemovedRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SFIContentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSFIContents As SFIContentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSFIContents = CType(Me.Table,SFIContentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableSFIContents.IDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSFIContents.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCon_ID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableSFIContents.PCon_IDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSFIContents.PCon_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SFI_ID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableSFIContents.SFI_IDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSFIContents.SFI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableSFIContents.InsertStfpIDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSFIContents.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableSFIContents.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableSFIContents.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQt() As Decimal
            Get
                Return CType(Me(Me.tableSFIContents.ItemQtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSFIContents.ItemQtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateFIRow() As StateFIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SFIContents_StateFI")),StateFIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SFIContents_StateFI"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AnthroRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnthro As AnthroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnthro = CType(Me.Table,AnthroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableAnthro.IDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAnthro.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableAnthro.Part_IDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAnthro.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HeightInches() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.HeightInchesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeightInches' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.HeightInchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightLBS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.WeightLBSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightLBS' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.WeightLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CircumferenceInches() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.CircumferenceInchesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CircumferenceInches' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.CircumferenceInchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthMeasureIn() As Boolean
            Get
                Return CType(Me(Me.tableAnthro.BirthMeasureInColumn),Boolean)
            End Get
            Set
                Me(Me.tableAnthro.BirthMeasureInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InaccurateHeightRsnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.InaccurateHeightRsnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InaccurateHeightRsnCd' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.InaccurateHeightRsnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InaccurateWeightRsnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.InaccurateWeightRsnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InaccurateWeightRsnCd' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.InaccurateWeightRsnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthMeasureUnknIn() As Boolean
            Get
                Return CType(Me(Me.tableAnthro.BirthMeasureUnknInColumn),Boolean)
            End Get
            Set
                Me(Me.tableAnthro.BirthMeasureUnknInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrematureIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.PrematureInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrematureIn' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.PrematureInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LGAIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.LGAInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LGAIn' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.LGAInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InadequateWeightGainIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.InadequateWeightGainInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InadequateWeightGainIn' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.InadequateWeightGainInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcessiveWeightGainIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.ExcessiveWeightGainInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcessiveWeightGainIn' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.ExcessiveWeightGainInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableAnthro.InsertStfpIDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAnthro.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableAnthro.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableAnthro.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim ret As Object = Me(Me.tableAnthro.ModifyStfpIDColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableAnthro.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableAnthro.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableAnthro.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As System.DateTimeOffset
            Get
                Dim ret As Object = Me(Me.tableAnthro.RecordedDtColumn)
                If (ret Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(ret,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableAnthro.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CollectedDt() As System.DateTimeOffset
            Get
                Try 
                    Dim ret As Object = Me(Me.tableAnthro.CollectedDtColumn)
                    If ret Is Nothing Then
                        Dim status As Global.System.DateTimeOffset
                        status = Nothing
                        Return status
                    Else
                        Return CType(ret,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedDt' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.CollectedDtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
