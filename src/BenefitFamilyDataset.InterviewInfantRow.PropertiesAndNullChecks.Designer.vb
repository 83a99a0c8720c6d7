Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewInfantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreastMilkOtherCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.BreastMilkOtherCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreastMilkOtherCd' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.BreastMilkOtherCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormulaAmountCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.FormulaAmountCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormulaAmountCd' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.FormulaAmountCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthCareProviderIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.HealthCareProviderInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCareProviderIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.HealthCareProviderInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthCareProvider() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.HealthCareProviderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCareProvider' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.HealthCareProviderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LifeStyleTextBox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.LifeStyleTextBox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LifeStyleTextBox2' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.LifeStyleTextBox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoHCPIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.NoHCPInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoHCPIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.NoHCPInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FromBF() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.FromBFColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromBF' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.FromBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreastMilkOtherIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.BreastMilkOtherInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreastMilkOtherIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.BreastMilkOtherInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VitaminsIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.VitaminsInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VitaminsIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.VitaminsInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherIntroducedWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.OtherIntroducedWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherIntroducedWeekNr' in table 'InterviewInfant' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.OtherIntroducedWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormulaIntroducedWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.FormulaIntroducedWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormulaIntroducedWeekNr' in table 'InterviewInfant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.FormulaIntroducedWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherIntroducedRegWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.OtherIntroducedRegWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherIntroducedRegWeekNr' in table 'InterviewInfant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.OtherIntroducedRegWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormulaIntroducedRegWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.FormulaIntroducedRegWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormulaIntroducedRegWeekNr' in table 'InterviewInfant' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.FormulaIntroducedRegWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFoodIntroducedWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.OtherFoodIntroducedWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherFoodIntroducedWeekNr' in table 'InterviewInfant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.OtherFoodIntroducedWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox3() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.NutritionPracticesTextbox3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox3' in table 'InterviewInfant' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.NutritionPracticesTextbox3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox4() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.NutritionPracticesTextbox4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox4' in table 'InterviewInfant' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.NutritionPracticesTextbox4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InterviewInfant_Participant")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InterviewInfant_Participant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox2Null() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.NutritionPracticesTextbox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox2Null()
            Me(Me.tableInterviewInfant.NutritionPracticesTextbox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFActionCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.BFActionCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFActionCdNull()
            Me(Me.tableInterviewInfant.BFActionCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFTermWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.BFTermWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFTermWeekNrNull()
            Me(Me.tableInterviewInfant.BFTermWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFTermRsnCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.BFTermRsnCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFTermRsnCdNull()
            Me(Me.tableInterviewInfant.BFTermRsnCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFEverInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.BFEverInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFEverInNull()
            Me(Me.tableInterviewInfant.BFEverInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.NutritionPracticesTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox1Null()
            Me(Me.tableInterviewInfant.NutritionPracticesTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthMedicalTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.HealthMedicalTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthMedicalTextbox1Null()
            Me(Me.tableInterviewInfant.HealthMedicalTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMedicalConditionInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.MedicalConditionInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMedicalConditionInNull()
            Me(Me.tableInterviewInfant.MedicalConditionInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMomPrePregWeightLBSNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.MomPrePregWeightLBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMomPrePregWeightLBSNull()
            Me(Me.tableInterviewInfant.MomPrePregWeightLBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMomCurrentWeightLBSNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.MomCurrentWeightLBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMomCurrentWeightLBSNull()
            Me(Me.tableInterviewInfant.MomCurrentWeightLBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMomHeightInchesNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.MomHeightInchesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMomHeightInchesNull()
            Me(Me.tableInterviewInfant.MomHeightInchesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDadWeightLBSNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.DadWeightLBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDadWeightLBSNull()
            Me(Me.tableInterviewInfant.DadWeightLBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDadHeightInchesNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.DadHeightInchesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDadHeightInchesNull()
            Me(Me.tableInterviewInfant.DadHeightInchesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShotRecordDiscussInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.ShotRecordDiscussInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShotRecordDiscussInNull()
            Me(Me.tableInterviewInfant.ShotRecordDiscussInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShotRecordViewInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.ShotRecordViewInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShotRecordViewInNull()
            Me(Me.tableInterviewInfant.ShotRecordViewInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDtaPNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.DtaPNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDtaPNrNull()
            Me(Me.tableInterviewInfant.DtaPNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOralHealthTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.OralHealthTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOralHealthTextbox1Null()
            Me(Me.tableInterviewInfant.OralHealthTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLifeStyleTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.LifeStyleTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLifeStyleTextbox1Null()
            Me(Me.tableInterviewInfant.LifeStyleTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHouseholdSmokeInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.HouseholdSmokeInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHouseholdSmokeInNull()
            Me(Me.tableInterviewInfant.HouseholdSmokeInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMomOnWICInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.MomOnWICInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMomOnWICInNull()
            Me(Me.tableInterviewInfant.MomOnWICInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMomEligibleWICInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.MomEligibleWICInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMomEligibleWICInNull()
            Me(Me.tableInterviewInfant.MomEligibleWICInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBreastMilkOtherCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.BreastMilkOtherCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBreastMilkOtherCdNull()
            Me(Me.tableInterviewInfant.BreastMilkOtherCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormulaAmountCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.FormulaAmountCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormulaAmountCdNull()
            Me(Me.tableInterviewInfant.FormulaAmountCdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
