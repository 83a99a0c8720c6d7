Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewChildRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthCareProviderNull()
            Me(Me.tableInterviewChild.HealthCareProviderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherIntroducedWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.OtherIntroducedWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherIntroducedWeekNrNull()
            Me(Me.tableInterviewChild.OtherIntroducedWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherIntroducedRegWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.OtherIntroducedRegWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherIntroducedRegWeekNrNull()
            Me(Me.tableInterviewChild.OtherIntroducedRegWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormulaIntroducedWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.FormulaIntroducedWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormulaIntroducedWeekNrNull()
            Me(Me.tableInterviewChild.FormulaIntroducedWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoHCPInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.NoHCPInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoHCPInNull()
            Me(Me.tableInterviewChild.NoHCPInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFromBFNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.FromBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFromBFNull()
            Me(Me.tableInterviewChild.FromBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBreastMilkOtherCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.BreastMilkOtherCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBreastMilkOtherCdNull()
            Me(Me.tableInterviewChild.BreastMilkOtherCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBreastMilkOtherInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.BreastMilkOtherInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBreastMilkOtherInNull()
            Me(Me.tableInterviewChild.BreastMilkOtherInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVitaminsInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.VitaminsInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVitaminsInNull()
            Me(Me.tableInterviewChild.VitaminsInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherFoodIntroducedWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.OtherFoodIntroducedWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherFoodIntroducedWeekNrNull()
            Me(Me.tableInterviewChild.OtherFoodIntroducedWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormulaAmountCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.FormulaAmountCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormulaAmountCdNull()
            Me(Me.tableInterviewChild.FormulaAmountCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormulaIntroducedRegWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewChild.FormulaIntroducedRegWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormulaIntroducedRegWeekNrNull()
            Me(Me.tableInterviewChild.FormulaIntroducedRegWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetChildInterviewRiskRows() As ChildInterviewRiskRow()
            If (Me.Table.ChildRelations("FK_ChildInterviewRisk_ChildInterview") Is Nothing) Then
                Return New ChildInterviewRiskRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ChildInterviewRisk_ChildInterview")),ChildInterviewRiskRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InterviewInfantRow
        Inherits Global.System.Data.DataRow
        
        Private tableInterviewInfant As InterviewInfantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInterviewInfant = CType(Me.Table,InterviewInfantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim d = CType(Me(Me.tableInterviewInfant.IDColumn),Object)
                If (d Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(d,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInterviewInfant.IDColumn) = CType(value,System.Guid)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Dim d = CType(Me(Me.tableInterviewInfant.Part_IDColumn),Object)
                If (d Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(d,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInterviewInfant.Part_IDColumn) = CType(value,System.Guid)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.NutritionPracticesTextbox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox2' in table 'InterviewInfant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.NutritionPracticesTextbox2Column) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFActionCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.BFActionCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFActionCd' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.BFActionCdColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFTermWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.BFTermWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFTermWeekNr' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.BFTermWeekNrColumn) = CType(value,Short)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFTermRsnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.BFTermRsnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFTermRsnCd' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.BFTermRsnCdColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFEverIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.BFEverInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFEverIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.BFEverInColumn) = CType(value,Boolean)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.NutritionPracticesTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox1' in table 'InterviewInfant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.NutritionPracticesTextbox1Column) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthMedicalTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.HealthMedicalTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthMedicalTextbox1' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.HealthMedicalTextbox1Column) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicalConditionIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.MedicalConditionInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalConditionIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.MedicalConditionInColumn) = CType(value,Boolean)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MomPrePregWeightLBS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.MomPrePregWeightLBSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomPrePregWeightLBS' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.MomPrePregWeightLBSColumn) = CType(value,Short)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MomCurrentWeightLBS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.MomCurrentWeightLBSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomCurrentWeightLBS' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.MomCurrentWeightLBSColumn) = CType(value,Short)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MomHeightInches() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.MomHeightInchesColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomHeightInches' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.MomHeightInchesColumn) = CType(value,Byte)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DadWeightLBS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.DadWeightLBSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DadWeightLBS' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.DadWeightLBSColumn) = CType(value,Short)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DadHeightInches() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.DadHeightInchesColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DadHeightInches' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.DadHeightInchesColumn) = CType(value,Byte)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShotRecordDiscussIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.ShotRecordDiscussInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShotRecordDiscussIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.ShotRecordDiscussInColumn) = CType(value,Boolean)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShotRecordViewIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.ShotRecordViewInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShotRecordViewIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.ShotRecordViewInColumn) = CType(value,Boolean)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtaPNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.DtaPNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtaPNr' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.DtaPNrColumn) = CType(value,Byte)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OralHealthTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.OralHealthTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OralHealthTextbox1' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.OralHealthTextbox1Column) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LifeStyleTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.LifeStyleTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LifeStyleTextbox1' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.LifeStyleTextbox1Column) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HouseholdSmokeIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.HouseholdSmokeInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HouseholdSmokeIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.HouseholdSmokeInColumn) = CType(value,Boolean)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MomOnWICIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.MomOnWICInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomOnWICIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.MomOnWICInColumn) = CType(value,Boolean)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MomEligibleWICIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewInfant.MomEligibleWICInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomEligibleWICIn' in table 'InterviewInfant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewInfant.MomEligibleWICInColumn) = CType(value,Boolean)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim d = CType(Me(Me.tableInterviewInfant.InsertStfpIDColumn),Object)
                If (d Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(d,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInterviewInfant.InsertStfpIDColumn) = CType(value,System.Guid)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableInterviewInfant.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableInterviewInfant.InsertDtColumn) = CType(value,Date)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim d = CType(Me(Me.tableInterviewInfant.ModifyStfpIDColumn),Object)
                If (d Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(d,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInterviewInfant.ModifyStfpIDColumn) = CType(value,System.Guid)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableInterviewInfant.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableInterviewInfant.ModifyDtColumn) = CType(value,Date)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Dim d = CType(Me(Me.tableInterviewInfant.RecordedDtColumn),Object)
                If (d Is Nothing) Then
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(d,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableInterviewInfant.RecordedDtColumn) = CType(value,System.DateTimeOffset)
            End Set
        End Property
        
    End Class
    
End Class
