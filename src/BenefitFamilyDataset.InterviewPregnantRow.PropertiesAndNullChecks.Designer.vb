Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewPregnantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrinksPerWeekBeforeNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.DrinksPerWeekBeforeNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrinksPerWeekBeforeNr' in table 'InterviewPregnant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.DrinksPerWeekBeforeNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrinkingNowIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.DrinkingNowInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrinkingNowIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.DrinkingNowInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrinksPerWeekNowNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.DrinksPerWeekNowNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrinksPerWeekNowNr' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.DrinksPerWeekNowNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LifeStyleTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.LifeStyleTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LifeStyleTextbox1' in table 'InterviewPregnant' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.LifeStyleTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPreparationTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.BFPreparationTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFPreparationTextbox1' in table 'InterviewPregnant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.BFPreparationTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFInterestIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.BFInterestInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFInterestIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.BFInterestInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPreviousIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.BFPreviousInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFPreviousIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.BFPreviousInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFMonthNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.BFMonthNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFMonthNr' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.BFMonthNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFTermReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.BFTermReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFTermReasonCd' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.BFTermReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPreparationTextbox2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.BFPreparationTextbox2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFPreparationTextbox2' in table 'InterviewPregnant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.BFPreparationTextbox2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPCInterestIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.BFPCInterestInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFPCInterestIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.BFPCInterestInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SocialEnvironmentTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.SocialEnvironmentTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialEnvironmentTextbox1' in table 'InterviewPregnant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.SocialEnvironmentTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim v As Object = Me(Me.tableInterviewPregnant.InsertStfpIDColumn)
                If (v Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(v,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInterviewPregnant.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableInterviewPregnant.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableInterviewPregnant.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim v As Object = Me(Me.tableInterviewPregnant.ModifyStfpIDColumn)
                If (v Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(v,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInterviewPregnant.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableInterviewPregnant.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableInterviewPregnant.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastPregnancyEndDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.LastPregnancyEndDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastPregnancyEndDt' in table 'InterviewPregnant' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.LastPregnancyEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExclusiveBFIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.ExclusiveBFInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExclusiveBFIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.ExclusiveBFInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableInterviewPregnant.RecordedDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableInterviewPregnant.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthCareProviderIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.HealthCareProviderInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCareProviderIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.HealthCareProviderInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthCareProvider() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.HealthCareProviderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCareProvider' in table 'InterviewPregnant' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.HealthCareProviderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoHCPIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.NoHCPInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoHCPIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.NoHCPInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFPreparationTextbox3() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.BFPreparationTextbox3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFPreparationTextbox3' in table 'InterviewPregnant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.BFPreparationTextbox3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TobaccoUseIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPregnant.TobaccoUseInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TobaccoUseIn' in table 'InterviewPregnant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPregnant.TobaccoUseInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InterviewPregnant_Participant")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InterviewPregnant_Participant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthMedicalTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.HealthMedicalTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthMedicalTextbox1Null()
            Me(Me.tableInterviewPregnant.HealthMedicalTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFirstPregnancyInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.FirstPregnancyInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFirstPregnancyInNull()
            Me(Me.tableInterviewPregnant.FirstPregnancyInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreviousPregnancyNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.PreviousPregnancyNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreviousPregnancyNrNull()
            Me(Me.tableInterviewPregnant.PreviousPregnancyNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreviousLiveBirthNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.PreviousLiveBirthNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreviousLiveBirthNrNull()
            Me(Me.tableInterviewPregnant.PreviousLiveBirthNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPregnancy20WeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.Pregnancy20WeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPregnancy20WeekNrNull()
            Me(Me.tableInterviewPregnant.Pregnancy20WeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPregnancyFeelingCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.PregnancyFeelingCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPregnancyFeelingCdNull()
            Me(Me.tableInterviewPregnant.PregnancyFeelingCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFeelingNoAnswerCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.FeelingNoAnswerCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFeelingNoAnswerCdNull()
            Me(Me.tableInterviewPregnant.FeelingNoAnswerCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrenatalCareBeganInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.PrenatalCareBeganInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrenatalCareBeganInNull()
            Me(Me.tableInterviewPregnant.PrenatalCareBeganInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCareAfter13WeekInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.CareAfter13WeekInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCareAfter13WeekInNull()
            Me(Me.tableInterviewPregnant.CareAfter13WeekInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMedicalConditionInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.MedicalConditionInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMedicalConditionInNull()
            Me(Me.tableInterviewPregnant.MedicalConditionInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthMedicalTextbox2Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.HealthMedicalTextbox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthMedicalTextbox2Null()
            Me(Me.tableInterviewPregnant.HealthMedicalTextbox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.NutritionPracticesTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox1Null()
            Me(Me.tableInterviewPregnant.NutritionPracticesTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVitaminBeforeCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.VitaminBeforeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVitaminBeforeCdNull()
            Me(Me.tableInterviewPregnant.VitaminBeforeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVitaminNowCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.VitaminNowCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVitaminNowCdNull()
            Me(Me.tableInterviewPregnant.VitaminNowCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHerbNowCdNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.HerbNowCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHerbNowCdNull()
            Me(Me.tableInterviewPregnant.HerbNowCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox2Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPregnant.NutritionPracticesTextbox2Column)
        End Function
        
    End Class
    
End Class
