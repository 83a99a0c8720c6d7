Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewInfantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthCareProviderInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.HealthCareProviderInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthCareProviderInNull()
            Me(Me.tableInterviewInfant.HealthCareProviderInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthCareProviderNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.HealthCareProviderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthCareProviderNull()
            Me(Me.tableInterviewInfant.HealthCareProviderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLifeStyleTextBox2Null() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.LifeStyleTextBox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLifeStyleTextBox2Null()
            Me(Me.tableInterviewInfant.LifeStyleTextBox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoHCPInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.NoHCPInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoHCPInNull()
            Me(Me.tableInterviewInfant.NoHCPInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFromBFNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.FromBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFromBFNull()
            Me(Me.tableInterviewInfant.FromBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBreastMilkOtherInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.BreastMilkOtherInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBreastMilkOtherInNull()
            Me(Me.tableInterviewInfant.BreastMilkOtherInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVitaminsInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.VitaminsInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVitaminsInNull()
            Me(Me.tableInterviewInfant.VitaminsInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherIntroducedWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.OtherIntroducedWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherIntroducedWeekNrNull()
            Me(Me.tableInterviewInfant.OtherIntroducedWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormulaIntroducedWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.FormulaIntroducedWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormulaIntroducedWeekNrNull()
            Me(Me.tableInterviewInfant.FormulaIntroducedWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherIntroducedRegWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.OtherIntroducedRegWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherIntroducedRegWeekNrNull()
            Me(Me.tableInterviewInfant.OtherIntroducedRegWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFormulaIntroducedRegWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.FormulaIntroducedRegWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFormulaIntroducedRegWeekNrNull()
            Me(Me.tableInterviewInfant.FormulaIntroducedRegWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherFoodIntroducedWeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.OtherFoodIntroducedWeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherFoodIntroducedWeekNrNull()
            Me(Me.tableInterviewInfant.OtherFoodIntroducedWeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox3Null() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.NutritionPracticesTextbox3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox3Null()
            Me(Me.tableInterviewInfant.NutritionPracticesTextbox3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox4Null() As Boolean
            Return Me.IsNull(Me.tableInterviewInfant.NutritionPracticesTextbox4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox4Null()
            Me(Me.tableInterviewInfant.NutritionPracticesTextbox4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetInfantInterviewRiskRows() As InfantInterviewRiskRow()
            If (Me.Table.ChildRelations("FK_InfantInterviewRisk_InfantInterview") Is Nothing) Then
                Return New InfantInterviewRiskRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_InfantInterviewRisk_InfantInterview")),InfantInterviewRiskRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InterviewPPBFRow
        Inherits Global.System.Data.DataRow
        
        Private tableInterviewPPBF As InterviewPPBFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInterviewPPBF = CType(Me.Table,InterviewPPBFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableInterviewPPBF.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInterviewPPBF.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As System.Guid
            Get
                Return CType(Me(Me.tableInterviewPPBF.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInterviewPPBF.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFSupportTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.BFSupportTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFSupportTextbox1' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.BFSupportTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFSupportTextbox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.BFSupportTextbox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFSupportTextbox2' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.BFSupportTextbox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFSupportTextbox3() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.BFSupportTextbox3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFSupportTextbox3' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.BFSupportTextbox3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WorkIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.WorkInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.WorkInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFSupportTextbox4() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.BFSupportTextbox4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFSupportTextbox4' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.BFSupportTextbox4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthMedicalTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.HealthMedicalTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthMedicalTextbox1' in table 'InterviewPPBF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.HealthMedicalTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPCInterestIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.BFPCInterestInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFPCInterestIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.BFPCInterestInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthMedicalTextbox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.HealthMedicalTextbox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthMedicalTextbox2' in table 'InterviewPPBF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.HealthMedicalTextbox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicalConditionIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.MedicalConditionInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalConditionIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.MedicalConditionInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstPregnancyIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.FirstPregnancyInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstPregnancyIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.FirstPregnancyInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreviousPregnancyNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.PreviousPregnancyNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousPregnancyNr' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.PreviousPregnancyNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreviousLiveBirthNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.PreviousLiveBirthNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousLiveBirthNr' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.PreviousLiveBirthNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pregnancy20WeekNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.Pregnancy20WeekNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregnancy20WeekNr' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.Pregnancy20WeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplicationsIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.ComplicationsInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComplicationsIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.ComplicationsInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthMedicalTextbox3() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.HealthMedicalTextbox3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthMedicalTextbox3' in table 'InterviewPPBF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.HealthMedicalTextbox3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.NutritionPracticesTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox1' in table 'InterviewPPBF' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.NutritionPracticesTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.NutritionPracticesTextbox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox2' in table 'InterviewPPBF' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.NutritionPracticesTextbox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox3() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.NutritionPracticesTextbox3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox3' in table 'InterviewPPBF' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.NutritionPracticesTextbox3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox4() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.NutritionPracticesTextbox4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox4' in table 'InterviewPPBF' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.NutritionPracticesTextbox4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CigarettesPerDayBeforeNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.CigarettesPerDayBeforeNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CigarettesPerDayBeforeNr' in table 'InterviewPPBF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.CigarettesPerDayBeforeNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CigarettesPerDayDuringNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.CigarettesPerDayDuringNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CigarettesPerDayDuringNr' in table 'InterviewPPBF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.CigarettesPerDayDuringNrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
