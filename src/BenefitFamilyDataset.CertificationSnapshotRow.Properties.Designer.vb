Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnthroRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeeksGestationNr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.WeeksGestationNrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeeksGestationNr' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.WeeksGestationNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiagnosedWeeksGestationNr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnthro.DiagnosedWeeksGestationNrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnosedWeeksGestationNr' in table 'Anthro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnthro.DiagnosedWeeksGestationNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Participant_Anthro")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Participant_Anthro"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHeightInchesNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.HeightInchesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHeightInchesNull()
            Me(Me.tableAnthro.HeightInchesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeightLBSNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.WeightLBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeightLBSNull()
            Me(Me.tableAnthro.WeightLBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCircumferenceInchesNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.CircumferenceInchesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCircumferenceInchesNull()
            Me(Me.tableAnthro.CircumferenceInchesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInaccurateHeightRsnCdNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.InaccurateHeightRsnCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInaccurateHeightRsnCdNull()
            Me(Me.tableAnthro.InaccurateHeightRsnCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInaccurateWeightRsnCdNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.InaccurateWeightRsnCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInaccurateWeightRsnCdNull()
            Me(Me.tableAnthro.InaccurateWeightRsnCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrematureInNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.PrematureInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrematureInNull()
            Me(Me.tableAnthro.PrematureInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLGAInNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.LGAInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLGAInNull()
            Me(Me.tableAnthro.LGAInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInadequateWeightGainInNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.InadequateWeightGainInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInadequateWeightGainInNull()
            Me(Me.tableAnthro.InadequateWeightGainInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExcessiveWeightGainInNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.ExcessiveWeightGainInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExcessiveWeightGainInNull()
            Me(Me.tableAnthro.ExcessiveWeightGainInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCollectedDtNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.CollectedDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCollectedDtNull()
            Me(Me.tableAnthro.CollectedDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeeksGestationNrNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.WeeksGestationNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeeksGestationNrNull()
            Me(Me.tableAnthro.WeeksGestationNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDiagnosedWeeksGestationNrNull() As Boolean
            Return Me.IsNull(Me.tableAnthro.DiagnosedWeeksGestationNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDiagnosedWeeksGestationNrNull()
            Me(Me.tableAnthro.DiagnosedWeeksGestationNrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class CertificationSnapshotRow
        Inherits Global.System.Data.DataRow
        
        Private tableCertificationSnapshot As CertificationSnapshotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCertificationSnapshot = CType(Me.Table,CertificationSnapshotDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCertificationSnapshot.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FMem_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.FMem_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FMem_ID' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.FMem_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnthCollectedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.AnthCollectedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnthCollectedDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.AnthCollectedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HeightInches() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.HeightInchesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeightInches' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.HeightInchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthHeightInches() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.BirthHeightInchesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthHeightInches' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BirthHeightInchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthWeightLBS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.BirthWeightLBSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthWeightLBS' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BirthWeightLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnthRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.AnthRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnthRecordedDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.AnthRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightLBS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.WeightLBSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightLBS' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.WeightLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnthStfpID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.AnthStfpIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnthStfpID' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.AnthStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ApplicationDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplicationDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ApplicationDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ApplicationTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplicationTypeCd' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ApplicationTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOCLastCertBegDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.VOCLastCertBegDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOCLastCertBegDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.VOCLastCertBegDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOCLastCertEndDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.VOCLastCertEndDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOCLastCertEndDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.VOCLastCertEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CollectionDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CollectionDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectionDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CollectionDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hematocrit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.HematocritColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hematocrit' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.HematocritColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hemoglobin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.HemoglobinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hemoglobin' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.HemoglobinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoTestPerformedCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.NoTestPerformedCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoTestPerformedCd' in table 'CertificationSnapshot' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.NoTestPerformedCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BWStfpID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.BWStfpIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BWStfpID' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BWStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BWRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.BWRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BWRecordedDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BWRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFEverIn() As Boolean
            Get
                Return CType(Me(Me.tableCertificationSnapshot.BFEverInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BFEverInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFNowIn() As Boolean
            Get
                Return CType(Me(Me.tableCertificationSnapshot.BFNowInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BFNowInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFActionCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.BFActionCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFActionCd' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BFActionCdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
