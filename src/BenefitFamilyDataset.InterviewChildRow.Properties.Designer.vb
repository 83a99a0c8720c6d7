Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CertificationSnapshotRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProofOfIdentityCdNull()
            Me(Me.tableCertificationSnapshot.ProofOfIdentityCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDStfpIDNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.IDStfpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDStfpIDNull()
            Me(Me.tableCertificationSnapshot.IDStfpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEligRecordedDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.EligRecordedDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEligRecordedDtNull()
            Me(Me.tableCertificationSnapshot.EligRecordedDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsActualDeliveryDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.ActualDeliveryDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetActualDeliveryDtNull()
            Me(Me.tableCertificationSnapshot.ActualDeliveryDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPregEffectiveDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.PregEffectiveDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPregEffectiveDtNull()
            Me(Me.tableCertificationSnapshot.PregEffectiveDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpectedDeliveryDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.ExpectedDeliveryDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpectedDeliveryDtNull()
            Me(Me.tableCertificationSnapshot.ExpectedDeliveryDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrepregnancyWtLBNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.PrepregnancyWtLBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrepregnancyWtLBNull()
            Me(Me.tableCertificationSnapshot.PrepregnancyWtLBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPregnancyWeightGainNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.PregnancyWeightGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPregnancyWeightGainNull()
            Me(Me.tableCertificationSnapshot.PregnancyWeightGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskRecordedDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.RiskRecordedDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskRecordedDtNull()
            Me(Me.tableCertificationSnapshot.RiskRecordedDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRisksNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.RisksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRisksNull()
            Me(Me.tableCertificationSnapshot.RisksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriorityNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.PriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriorityNull()
            Me(Me.tableCertificationSnapshot.PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRacesNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.RacesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRacesNull()
            Me(Me.tableCertificationSnapshot.RacesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModelRxNameNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.ModelRxNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModelRxNameNull()
            Me(Me.tableCertificationSnapshot.ModelRxNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsResidencyRecordedDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.ResidencyRecordedDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetResidencyRecordedDtNull()
            Me(Me.tableCertificationSnapshot.ResidencyRecordedDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFRecordedDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.BFRecordedDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFRecordedDtNull()
            Me(Me.tableCertificationSnapshot.BFRecordedDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastMenstrualPeriodNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.LastMenstrualPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastMenstrualPeriodNull()
            Me(Me.tableCertificationSnapshot.LastMenstrualPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBirthDtNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.BirthDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBirthDtNull()
            Me(Me.tableCertificationSnapshot.BirthDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGestationalAgeAdjustmentWeekNull() As Boolean
            Return Me.IsNull(Me.tableCertificationSnapshot.GestationalAgeAdjustmentWeekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGestationalAgeAdjustmentWeekNull()
            Me(Me.tableCertificationSnapshot.GestationalAgeAdjustmentWeekColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InterviewChildRow
        Inherits Global.System.Data.DataRow
        
        Private tableInterviewChild As InterviewChildDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInterviewChild = CType(Me.Table,InterviewChildDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInterviewChild.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInterviewChild.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInterviewChild.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInterviewChild.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFActionCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.BFActionCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFActionCd' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.BFActionCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFTermWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.BFTermWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFTermWeekNr' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.BFTermWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFTermRsnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.BFTermRsnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFTermRsnCd' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.BFTermRsnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFEverIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.BFEverInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFEverIn' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.BFEverInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.NutritionPracticesTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox1' in table 'InterviewChild' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.NutritionPracticesTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.NutritionPracticesTextbox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox2' in table 'InterviewChild' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.NutritionPracticesTextbox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthMedicalTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.HealthMedicalTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthMedicalTextbox1' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.HealthMedicalTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicalConditionIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.MedicalConditionInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalConditionIn' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.MedicalConditionInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MomCurrentWeightLBS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.MomCurrentWeightLBSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomCurrentWeightLBS' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.MomCurrentWeightLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MomHeightInches() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.MomHeightInchesColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomHeightInches' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.MomHeightInchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DadWeightLBS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.DadWeightLBSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DadWeightLBS' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.DadWeightLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DadHeightInches() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.DadHeightInchesColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DadHeightInches' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.DadHeightInchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShotRecordDiscussIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.ShotRecordDiscussInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShotRecordDiscussIn' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.ShotRecordDiscussInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShotRecordViewIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.ShotRecordViewInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShotRecordViewIn' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.ShotRecordViewInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtaPNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.DtaPNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtaPNr' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.DtaPNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OralHealthTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.OralHealthTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OralHealthTextbox1' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.OralHealthTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LifeStyleTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.LifeStyleTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LifeStyleTextbox1' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.LifeStyleTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TVHourNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.TVHourNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TVHourNr' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.TVHourNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HouseholdSmokeIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.HouseholdSmokeInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HouseholdSmokeIn' in table 'InterviewChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.HouseholdSmokeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SocialEnvironmentTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewChild.SocialEnvironmentTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialEnvironmentTextbox1' in table 'InterviewChild' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewChild.SocialEnvironmentTextbox1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
