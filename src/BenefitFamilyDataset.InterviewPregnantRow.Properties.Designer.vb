Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewPPBFRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCigarettesPerDayDuringNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.CigarettesPerDayDuringNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCigarettesPerDayDuringNrNull()
            Me(Me.tableInterviewPPBF.CigarettesPerDayDuringNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCigarettesPerDayNowNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.CigarettesPerDayNowNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCigarettesPerDayNowNrNull()
            Me(Me.tableInterviewPPBF.CigarettesPerDayNowNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHouseholdSmokeInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.HouseholdSmokeInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHouseholdSmokeInNull()
            Me(Me.tableInterviewPPBF.HouseholdSmokeInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDrinksPerWeekBeforeNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.DrinksPerWeekBeforeNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDrinksPerWeekBeforeNrNull()
            Me(Me.tableInterviewPPBF.DrinksPerWeekBeforeNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDrinksPerWeekDuringNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.DrinksPerWeekDuringNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDrinksPerWeekDuringNrNull()
            Me(Me.tableInterviewPPBF.DrinksPerWeekDuringNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDrinkingNowInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.DrinkingNowInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDrinkingNowInNull()
            Me(Me.tableInterviewPPBF.DrinkingNowInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDrinksPerWeekNowNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.DrinksPerWeekNowNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDrinksPerWeekNowNrNull()
            Me(Me.tableInterviewPPBF.DrinksPerWeekNowNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLifeStyleTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.LifeStyleTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLifeStyleTextbox1Null()
            Me(Me.tableInterviewPPBF.LifeStyleTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSocialEnvironmentTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.SocialEnvironmentTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSocialEnvironmentTextbox1Null()
            Me(Me.tableInterviewPPBF.SocialEnvironmentTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParticipantTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.ParticipantTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParticipantTypeCdNull()
            Me(Me.tableInterviewPPBF.ParticipantTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthCareProviderInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.HealthCareProviderInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthCareProviderInNull()
            Me(Me.tableInterviewPPBF.HealthCareProviderInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthCareProviderNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.HealthCareProviderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthCareProviderNull()
            Me(Me.tableInterviewPPBF.HealthCareProviderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoHCPInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.NoHCPInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoHCPInNull()
            Me(Me.tableInterviewPPBF.NoHCPInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDrinksPerDayNowNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.DrinksPerDayNowNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDrinksPerDayNowNrNull()
            Me(Me.tableInterviewPPBF.DrinksPerDayNowNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBingeDrinkingInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.BingeDrinkingInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBingeDrinkingInNull()
            Me(Me.tableInterviewPPBF.BingeDrinkingInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTobaccoUseInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.TobaccoUseInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTobaccoUseInNull()
            Me(Me.tableInterviewPPBF.TobaccoUseInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetPPBFInterviewRiskRows() As PPBFInterviewRiskRow()
            If (Me.Table.ChildRelations("FK_PPBFInterviewRisk_PPBFInterview") Is Nothing) Then
                Return New PPBFInterviewRiskRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PPBFInterviewRisk_PPBFInterview")),PPBFInterviewRiskRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InterviewPregnantRow
        Inherits Global.System.Data.DataRow
        
        Private tableInterviewPregnant As InterviewPregnantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInterviewPregnant = CType(Me.Table,InterviewPregnantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInterviewPregnant.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInterviewPregnant.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInterviewPregnant.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInterviewPregnant.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthMedicalTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.HealthMedicalTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthMedicalTextbox1' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.HealthMedicalTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstPregnancyIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.FirstPregnancyInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstPregnancyIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.FirstPregnancyInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreviousPregnancyNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.PreviousPregnancyNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousPregnancyNr' in table 'InterviewPregnant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.PreviousPregnancyNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreviousLiveBirthNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.PreviousLiveBirthNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousLiveBirthNr' in table 'InterviewPregnant' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.PreviousLiveBirthNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pregnancy20WeekNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.Pregnancy20WeekNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregnancy20WeekNr' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.Pregnancy20WeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PregnancyFeelingCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.PregnancyFeelingCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PregnancyFeelingCd' in table 'InterviewPregnant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.PregnancyFeelingCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeelingNoAnswerCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.FeelingNoAnswerCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeelingNoAnswerCd' in table 'InterviewPregnant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.FeelingNoAnswerCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrenatalCareBeganIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.PrenatalCareBeganInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrenatalCareBeganIn' in table 'InterviewPregnant' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.PrenatalCareBeganInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CareAfter13WeekIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.CareAfter13WeekInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareAfter13WeekIn' in table 'InterviewPregnant' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.CareAfter13WeekInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicalConditionIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.MedicalConditionInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalConditionIn' in table 'InterviewPregnant' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.MedicalConditionInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthMedicalTextbox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.HealthMedicalTextbox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthMedicalTextbox2' in table 'InterviewPregnant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.HealthMedicalTextbox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.NutritionPracticesTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox1' in table 'InterviewPregnant' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.NutritionPracticesTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VitaminBeforeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.VitaminBeforeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VitaminBeforeCd' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.VitaminBeforeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VitaminNowCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.VitaminNowCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VitaminNowCd' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.VitaminNowCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HerbNowCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.HerbNowCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HerbNowCd' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.HerbNowCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NutritionPracticesTextbox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.NutritionPracticesTextbox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NutritionPracticesTextbox2' in table 'InterviewPregnant' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.NutritionPracticesTextbox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CigarettesPerDayBeforeNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.CigarettesPerDayBeforeNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CigarettesPerDayBeforeNr' in table 'InterviewPregnant' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.CigarettesPerDayBeforeNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CigarettesPerDayNowNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.CigarettesPerDayNowNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CigarettesPerDayNowNr' in table 'InterviewPregnant' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.CigarettesPerDayNowNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HouseholdSmokeIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.HouseholdSmokeInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HouseholdSmokeIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.HouseholdSmokeInColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
