Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CertificationSnapshotRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PTypRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.PTypRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTypRecordedDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.PTypRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PhysicallySeenCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.PhysicallySeenCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicallySeenCd' in table 'CertificationSnapshot' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.PhysicallySeenCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProofOfAdjunctEligCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ProofOfAdjunctEligCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProofOfAdjunctEligCd' in table 'CertificationSnapshot' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ProofOfAdjunctEligCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProofOfIdentityCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ProofOfIdentityCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProofOfIdentityCd' in table 'CertificationSnapshot' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ProofOfIdentityCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDStfpID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.IDStfpIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDStfpID' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.IDStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EligRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.EligRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EligRecordedDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.EligRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TANFIn() As Boolean
            Get
                Return CType(Me(Me.tableCertificationSnapshot.TANFInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.TANFInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActualDeliveryDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ActualDeliveryDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualDeliveryDt' in table 'CertificationSnapshot' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ActualDeliveryDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PregEffectiveDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.PregEffectiveDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PregEffectiveDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.PregEffectiveDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpectedDeliveryDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ExpectedDeliveryDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpectedDeliveryDt' in table 'CertificationSnapshot' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ExpectedDeliveryDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrepregnancyWtLB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.PrepregnancyWtLBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrepregnancyWtLB' in table 'CertificationSnapshot' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.PrepregnancyWtLBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PregnancyWeightGain() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.PregnancyWeightGainColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PregnancyWeightGain' in table 'CertificationSnapshot' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.PregnancyWeightGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.RiskRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskRecordedDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.RiskRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Risks() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.RisksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Risks' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.RisksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HighRiskIn() As Boolean
            Get
                Return CType(Me(Me.tableCertificationSnapshot.HighRiskInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.HighRiskInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Priority() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.PriorityColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Races() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.RacesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Races' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.RacesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModelRxName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ModelRxNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModelRxName' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ModelRxNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableCertificationSnapshot.InsertStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableCertificationSnapshot.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResidencyRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ResidencyRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResidencyRecordedDt' in table 'CertificationSnapshot' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ResidencyRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.BFRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFRecordedDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BFRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMenstrualPeriod() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.LastMenstrualPeriodColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMenstrualPeriod' in table 'CertificationSnapshot' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.LastMenstrualPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BirthDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.BirthDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.BirthDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GestationalAgeAdjustmentWeek() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.GestationalAgeAdjustmentWeekColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GestationalAgeAdjustmentWeek' in table 'CertificationSnapshot"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.GestationalAgeAdjustmentWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFMem_IDNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.FMem_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFMem_IDNull()
            Me(Me.tableCertificationSnapshot.FMem_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAnthCollectedDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.AnthCollectedDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAnthCollectedDtNull()
            Me(Me.tableCertificationSnapshot.AnthCollectedDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHeightInchesNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.HeightInchesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHeightInchesNull()
            Me(Me.tableCertificationSnapshot.HeightInchesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBirthHeightInchesNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.BirthHeightInchesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBirthHeightInchesNull()
            Me(Me.tableCertificationSnapshot.BirthHeightInchesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBirthWeightLBSNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.BirthWeightLBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBirthWeightLBSNull()
            Me(Me.tableCertificationSnapshot.BirthWeightLBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAnthRecordedDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.AnthRecordedDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAnthRecordedDtNull()
            Me(Me.tableCertificationSnapshot.AnthRecordedDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeightLBSNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.WeightLBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeightLBSNull()
            Me(Me.tableCertificationSnapshot.WeightLBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAnthStfpIDNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.AnthStfpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAnthStfpIDNull()
            Me(Me.tableCertificationSnapshot.AnthStfpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsApplicationDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.ApplicationDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetApplicationDtNull()
            Me(Me.tableCertificationSnapshot.ApplicationDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsApplicationTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.ApplicationTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetApplicationTypeCdNull()
            Me(Me.tableCertificationSnapshot.ApplicationTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVOCLastCertBegDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.VOCLastCertBegDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVOCLastCertBegDtNull()
            Me(Me.tableCertificationSnapshot.VOCLastCertBegDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVOCLastCertEndDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.VOCLastCertEndDtColumn)
        End Function
        
    End Class
    
End Class
