Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewPPBFRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CigarettesPerDayNowNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.CigarettesPerDayNowNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CigarettesPerDayNowNr' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.CigarettesPerDayNowNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HouseholdSmokeIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.HouseholdSmokeInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HouseholdSmokeIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.HouseholdSmokeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrinksPerWeekBeforeNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.DrinksPerWeekBeforeNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrinksPerWeekBeforeNr' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.DrinksPerWeekBeforeNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrinksPerWeekDuringNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.DrinksPerWeekDuringNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrinksPerWeekDuringNr' in table 'InterviewPPBF' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.DrinksPerWeekDuringNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrinkingNowIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.DrinkingNowInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrinkingNowIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.DrinkingNowInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrinksPerWeekNowNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.DrinksPerWeekNowNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrinksPerWeekNowNr' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.DrinksPerWeekNowNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LifeStyleTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.LifeStyleTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LifeStyleTextbox1' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.LifeStyleTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SocialEnvironmentTextbox1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.SocialEnvironmentTextbox1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialEnvironmentTextbox1' in table 'InterviewPPBF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.SocialEnvironmentTextbox1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim r As Object = Me(Me.tableInterviewPPBF.InsertStfpIDColumn)
                If (r Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(r,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInterviewPPBF.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableInterviewPPBF.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableInterviewPPBF.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim r As Object = Me(Me.tableInterviewPPBF.ModifyStfpIDColumn)
                If (r Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(r,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableInterviewPPBF.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableInterviewPPBF.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableInterviewPPBF.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.ParticipantTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticipantTypeCd' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.ParticipantTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Dim r As Object = Me(Me.tableInterviewPPBF.RecordedDtColumn)
                If (r Is Nothing) Then
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(r,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableInterviewPPBF.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthCareProviderIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.HealthCareProviderInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCareProviderIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.HealthCareProviderInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HealthCareProvider() As String
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.HealthCareProviderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCareProvider' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.HealthCareProviderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoHCPIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.NoHCPInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoHCPIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.NoHCPInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrinksPerDayNowNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.DrinksPerDayNowNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrinksPerDayNowNr' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.DrinksPerDayNowNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BingeDrinkingIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.BingeDrinkingInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BingeDrinkingIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.BingeDrinkingInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TobaccoUseIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInterviewPPBF.TobaccoUseInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TobaccoUseIn' in table 'InterviewPPBF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterviewPPBF.TobaccoUseInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InterviewPPBF_Participant")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InterviewPPBF_Participant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFSupportTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.BFSupportTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFSupportTextbox1Null()
            Me(Me.tableInterviewPPBF.BFSupportTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFSupportTextbox2Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.BFSupportTextbox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFSupportTextbox2Null()
            Me(Me.tableInterviewPPBF.BFSupportTextbox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFSupportTextbox3Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.BFSupportTextbox3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFSupportTextbox3Null()
            Me(Me.tableInterviewPPBF.BFSupportTextbox3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWorkInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.WorkInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWorkInNull()
            Me(Me.tableInterviewPPBF.WorkInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFSupportTextbox4Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.BFSupportTextbox4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFSupportTextbox4Null()
            Me(Me.tableInterviewPPBF.BFSupportTextbox4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthMedicalTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.HealthMedicalTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthMedicalTextbox1Null()
            Me(Me.tableInterviewPPBF.HealthMedicalTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFPCInterestInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.BFPCInterestInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFPCInterestInNull()
            Me(Me.tableInterviewPPBF.BFPCInterestInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthMedicalTextbox2Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.HealthMedicalTextbox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthMedicalTextbox2Null()
            Me(Me.tableInterviewPPBF.HealthMedicalTextbox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMedicalConditionInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.MedicalConditionInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMedicalConditionInNull()
            Me(Me.tableInterviewPPBF.MedicalConditionInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFirstPregnancyInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.FirstPregnancyInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFirstPregnancyInNull()
            Me(Me.tableInterviewPPBF.FirstPregnancyInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreviousPregnancyNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.PreviousPregnancyNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreviousPregnancyNrNull()
            Me(Me.tableInterviewPPBF.PreviousPregnancyNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreviousLiveBirthNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.PreviousLiveBirthNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreviousLiveBirthNrNull()
            Me(Me.tableInterviewPPBF.PreviousLiveBirthNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPregnancy20WeekNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.Pregnancy20WeekNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPregnancy20WeekNrNull()
            Me(Me.tableInterviewPPBF.Pregnancy20WeekNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsComplicationsInNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.ComplicationsInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetComplicationsInNull()
            Me(Me.tableInterviewPPBF.ComplicationsInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHealthMedicalTextbox3Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.HealthMedicalTextbox3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHealthMedicalTextbox3Null()
            Me(Me.tableInterviewPPBF.HealthMedicalTextbox3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox1Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.NutritionPracticesTextbox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox1Null()
            Me(Me.tableInterviewPPBF.NutritionPracticesTextbox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox2Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.NutritionPracticesTextbox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox2Null()
            Me(Me.tableInterviewPPBF.NutritionPracticesTextbox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox3Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.NutritionPracticesTextbox3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox3Null()
            Me(Me.tableInterviewPPBF.NutritionPracticesTextbox3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNutritionPracticesTextbox4Null() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.NutritionPracticesTextbox4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNutritionPracticesTextbox4Null()
            Me(Me.tableInterviewPPBF.NutritionPracticesTextbox4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCigarettesPerDayBeforeNrNull() As Boolean
            Return Me.IsNull(Me.tableInterviewPPBF.CigarettesPerDayBeforeNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCigarettesPerDayBeforeNrNull()
            Me(Me.tableInterviewPPBF.CigarettesPerDayBeforeNrColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
