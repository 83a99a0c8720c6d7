Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewPregnantDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewPregnantRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrinkingNowInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrinkingNowIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrinksPerWeekNowNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrinksPerWeekNowNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LifeStyleTextbox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeStyleTextbox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFPreparationTextbox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPreparationTextbox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFInterestInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFInterestIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFPreviousInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPreviousIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFMonthNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFMonthNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFTermReasonCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFTermReasonCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFPreparationTextbox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPreparationTextbox2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFPCInterestInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPCInterestIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SocialEnvironmentTextbox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialEnvironmentTextbox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastPregnancyEndDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPregnancyEndDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExclusiveBFInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExclusiveBFIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HealthCareProviderInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCareProviderIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HealthCareProviderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCareProvider
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoHCPInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoHCPIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFPreparationTextbox3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPreparationTextbox3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TobaccoUseInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTobaccoUseIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InterviewPregnantRow
            Get
                Return CType(Me.Rows(index),InterviewPregnantRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddInterviewPregnantRow(ByVal row As InterviewPregnantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInterviewPregnantRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentParticipantRowByFK_InterviewPregnant_Participant As ParticipantRow,  _
                    ByVal HealthMedicalTextbox1 As String,  _
                    ByVal FirstPregnancyIn As Boolean,  _
                    ByVal PreviousPregnancyNr As Byte,  _
                    ByVal PreviousLiveBirthNr As Byte,  _
                    ByVal Pregnancy20WeekNr As Byte,  _
                    ByVal PregnancyFeelingCd As String,  _
                    ByVal FeelingNoAnswerCd As String,  _
                    ByVal PrenatalCareBeganIn As Boolean,  _
                    ByVal CareAfter13WeekIn As Boolean,  _
                    ByVal MedicalConditionIn As Boolean,  _
                    ByVal HealthMedicalTextbox2 As String,  _
                    ByVal NutritionPracticesTextbox1 As String,  _
                    ByVal VitaminBeforeCd As String,  _
                    ByVal VitaminNowCd As String,  _
                    ByVal HerbNowCd As String,  _
                    ByVal NutritionPracticesTextbox2 As String,  _
                    ByVal CigarettesPerDayBeforeNr As Byte,  _
                    ByVal CigarettesPerDayNowNr As Byte,  _
                    ByVal HouseholdSmokeIn As Boolean,  _
                    ByVal DrinksPerWeekBeforeNr As Byte,  _
                    ByVal DrinkingNowIn As Boolean,  _
                    ByVal DrinksPerWeekNowNr As Byte,  _
                    ByVal LifeStyleTextbox1 As String,  _
                    ByVal BFPreparationTextbox1 As String,  _
                    ByVal BFInterestIn As Boolean,  _
                    ByVal BFPreviousIn As Boolean,  _
                    ByVal BFMonthNr As Byte,  _
                    ByVal BFTermReasonCd As String,  _
                    ByVal BFPreparationTextbox2 As String,  _
                    ByVal BFPCInterestIn As Boolean,  _
                    ByVal SocialEnvironmentTextbox1 As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal LastPregnancyEndDt As System.DateTimeOffset,  _
                    ByVal ExclusiveBFIn As Boolean,  _
                    ByVal RecordedDt As System.DateTimeOffset,  _
                    ByVal HealthCareProviderIn As Boolean,  _
                    ByVal HealthCareProvider As String,  _
                    ByVal NoHCPIn As Boolean,  _
                    ByVal BFPreparationTextbox3 As String,  _
                    ByVal TobaccoUseIn As Boolean) As InterviewPregnantRow
            Dim rowInterviewPregnantRow As InterviewPregnantRow = CType(Me.NewRow,InterviewPregnantRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, HealthMedicalTextbox1, FirstPregnancyIn, PreviousPregnancyNr, PreviousLiveBirthNr, Pregnancy20WeekNr, PregnancyFeelingCd, FeelingNoAnswerCd, PrenatalCareBeganIn, CareAfter13WeekIn, MedicalConditionIn, HealthMedicalTextbox2, NutritionPracticesTextbox1, VitaminBeforeCd, VitaminNowCd, HerbNowCd, NutritionPracticesTextbox2, CigarettesPerDayBeforeNr, CigarettesPerDayNowNr, HouseholdSmokeIn, DrinksPerWeekBeforeNr, DrinkingNowIn, DrinksPerWeekNowNr, LifeStyleTextbox1, BFPreparationTextbox1, BFInterestIn, BFPreviousIn, BFMonthNr, BFTermReasonCd, BFPreparationTextbox2, BFPCInterestIn, SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, LastPregnancyEndDt, ExclusiveBFIn, RecordedDt, HealthCareProviderIn, HealthCareProvider, NoHCPIn, BFPreparationTextbox3, TobaccoUseIn}
            If (Not (parentParticipantRowByFK_InterviewPregnant_Participant) Is Nothing) Then
                columnValuesArray(1) = parentParticipantRowByFK_InterviewPregnant_Participant(0)
            End If
            rowInterviewPregnantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInterviewPregnantRow)
            Return rowInterviewPregnantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As InterviewPregnantRow
            Return CType(Me.Rows.Find(New Object() {ID}),InterviewPregnantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InterviewPregnantDataTable = CType(MyBase.Clone,InterviewPregnantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InterviewPregnantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnPart_ID = Me.Columns("Part_ID")
            Me.columnHealthMedicalTextbox1 = Me.Columns("HealthMedicalTextbox1")
            Me.columnFirstPregnancyIn = Me.Columns("FirstPregnancyIn")
            Me.columnPreviousPregnancyNr = Me.Columns("PreviousPregnancyNr")
            Me.columnPreviousLiveBirthNr = Me.Columns("PreviousLiveBirthNr")
            Me.columnPregnancy20WeekNr = Me.Columns("Pregnancy20WeekNr")
            Me.columnPregnancyFeelingCd = Me.Columns("PregnancyFeelingCd")
            Me.columnFeelingNoAnswerCd = Me.Columns("FeelingNoAnswerCd")
            Me.columnPrenatalCareBeganIn = Me.Columns("PrenatalCareBeganIn")
            Me.columnCareAfter13WeekIn = Me.Columns("CareAfter13WeekIn")
            Me.columnMedicalConditionIn = Me.Columns("MedicalConditionIn")
            Me.columnHealthMedicalTextbox2 = Me.Columns("HealthMedicalTextbox2")
            Me.columnNutritionPracticesTextbox1 = Me.Columns("NutritionPracticesTextbox1")
            Me.columnVitaminBeforeCd = Me.Columns("VitaminBeforeCd")
            Me.columnVitaminNowCd = Me.Columns("VitaminNowCd")
            Me.columnHerbNowCd = Me.Columns("HerbNowCd")
            Me.columnNutritionPracticesTextbox2 = Me.Columns("NutritionPracticesTextbox2")
            Me.columnCigarettesPerDayBeforeNr = Me.Columns("CigarettesPerDayBeforeNr")
            Me.columnCigarettesPerDayNowNr = Me.Columns("CigarettesPerDayNowNr")
            Me.columnHouseholdSmokeIn = Me.Columns("HouseholdSmokeIn")
            Me.columnDrinksPerWeekBeforeNr = Me.Columns("DrinksPerWeekBeforeNr")
            Me.columnDrinkingNowIn = Me.Columns("DrinkingNowIn")
            Me.columnDrinksPerWeekNowNr = Me.Columns("DrinksPerWeekNowNr")
            Me.columnLifeStyleTextbox1 = Me.Columns("LifeStyleTextbox1")
            Me.columnBFPreparationTextbox1 = Me.Columns("BFPreparationTextbox1")
            Me.columnBFInterestIn = Me.Columns("BFInterestIn")
            Me.columnBFPreviousIn = Me.Columns("BFPreviousIn")
            Me.columnBFMonthNr = Me.Columns("BFMonthNr")
            Me.columnBFTermReasonCd = Me.Columns("BFTermReasonCd")
            Me.columnBFPreparationTextbox2 = Me.Columns("BFPreparationTextbox2")
            Me.columnBFPCInterestIn = Me.Columns("BFPCInterestIn")
            Me.columnSocialEnvironmentTextbox1 = Me.Columns("SocialEnvironmentTextbox1")
            Me.columnInsertStfpID = Me.Columns("InsertStfpID")
            Me.columnInsertDt = Me.Columns("InsertDt")
            Me.columnModifyStfpID = Me.Columns("ModifyStfpID")
            Me.columnModifyDt = Me.Columns("ModifyDt")
            Me.columnLastPregnancyEndDt = Me.Columns("LastPregnancyEndDt")
            Me.columnExclusiveBFIn = Me.Columns("ExclusiveBFIn")
            Me.columnRecordedDt = Me.Columns("RecordedDt")
            Me.columnHealthCareProviderIn = Me.Columns("HealthCareProviderIn")
            Me.columnHealthCareProvider = Me.Columns("HealthCareProvider")
            Me.columnNoHCPIn = Me.Columns("NoHCPIn")
            Me.columnBFPreparationTextbox3 = Me.Columns("BFPreparationTextbox3")
            Me.columnTobaccoUseIn = Me.Columns("TobaccoUseIn")
        End Sub
        
    End Class
    
End Class
