Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewPPBFDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewPPBFRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreviousPregnancyNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousPregnancyNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreviousLiveBirthNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousLiveBirthNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pregnancy20WeekNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregnancy20WeekNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplicationsInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplicationsIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HealthMedicalTextbox3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthMedicalTextbox3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NutritionPracticesTextbox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNutritionPracticesTextbox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NutritionPracticesTextbox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNutritionPracticesTextbox2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NutritionPracticesTextbox3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNutritionPracticesTextbox3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NutritionPracticesTextbox4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNutritionPracticesTextbox4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CigarettesPerDayBeforeNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCigarettesPerDayBeforeNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CigarettesPerDayDuringNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCigarettesPerDayDuringNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CigarettesPerDayNowNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCigarettesPerDayNowNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HouseholdSmokeInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouseholdSmokeIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrinksPerWeekBeforeNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrinksPerWeekBeforeNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrinksPerWeekDuringNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrinksPerWeekDuringNr
            End Get
        End Property
        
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
        Public ReadOnly Property ParticipantTypeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticipantTypeCd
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
        Public ReadOnly Property DrinksPerDayNowNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrinksPerDayNowNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BingeDrinkingInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBingeDrinkingIn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InterviewPPBFRow
            Get
                Return CType(Me.Rows(index),InterviewPPBFRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddInterviewPPBFRow(ByVal row As InterviewPPBFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInterviewPPBFRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentParticipantRowByFK_InterviewPPBF_Participant As ParticipantRow,  _
                    ByVal BFSupportTextbox1 As String,  _
                    ByVal BFSupportTextbox2 As String,  _
                    ByVal BFSupportTextbox3 As String,  _
                    ByVal WorkIn As Boolean,  _
                    ByVal BFSupportTextbox4 As String,  _
                    ByVal HealthMedicalTextbox1 As String,  _
                    ByVal BFPCInterestIn As Boolean,  _
                    ByVal HealthMedicalTextbox2 As String,  _
                    ByVal MedicalConditionIn As Boolean,  _
                    ByVal FirstPregnancyIn As Boolean,  _
                    ByVal PreviousPregnancyNr As Byte,  _
                    ByVal PreviousLiveBirthNr As Byte,  _
                    ByVal Pregnancy20WeekNr As Byte,  _
                    ByVal ComplicationsIn As Boolean,  _
                    ByVal HealthMedicalTextbox3 As String,  _
                    ByVal NutritionPracticesTextbox1 As String,  _
                    ByVal NutritionPracticesTextbox2 As String,  _
                    ByVal NutritionPracticesTextbox3 As String,  _
                    ByVal NutritionPracticesTextbox4 As String,  _
                    ByVal CigarettesPerDayBeforeNr As Byte,  _
                    ByVal CigarettesPerDayDuringNr As Byte,  _
                    ByVal CigarettesPerDayNowNr As Byte,  _
                    ByVal HouseholdSmokeIn As Boolean,  _
                    ByVal DrinksPerWeekBeforeNr As Byte,  _
                    ByVal DrinksPerWeekDuringNr As Byte,  _
                    ByVal DrinkingNowIn As Boolean,  _
                    ByVal DrinksPerWeekNowNr As Byte,  _
                    ByVal LifeStyleTextbox1 As String,  _
                    ByVal SocialEnvironmentTextbox1 As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ParticipantTypeCd As String,  _
                    ByVal RecordedDt As System.DateTimeOffset,  _
                    ByVal HealthCareProviderIn As Boolean,  _
                    ByVal HealthCareProvider As String,  _
                    ByVal NoHCPIn As Boolean,  _
                    ByVal DrinksPerDayNowNr As Byte,  _
                    ByVal BingeDrinkingIn As Boolean,  _
                    ByVal TobaccoUseIn As Boolean) As InterviewPPBFRow
            Dim rowInterviewPPBFRow As InterviewPPBFRow = CType(Me.NewRow,InterviewPPBFRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, BFSupportTextbox1, BFSupportTextbox2, BFSupportTextbox3, WorkIn, BFSupportTextbox4, HealthMedicalTextbox1, BFPCInterestIn, HealthMedicalTextbox2, MedicalConditionIn, FirstPregnancyIn, PreviousPregnancyNr, PreviousLiveBirthNr, Pregnancy20WeekNr, ComplicationsIn, HealthMedicalTextbox3, NutritionPracticesTextbox1, NutritionPracticesTextbox2, NutritionPracticesTextbox3, NutritionPracticesTextbox4, CigarettesPerDayBeforeNr, CigarettesPerDayDuringNr, CigarettesPerDayNowNr, HouseholdSmokeIn, DrinksPerWeekBeforeNr, DrinksPerWeekDuringNr, DrinkingNowIn, DrinksPerWeekNowNr, LifeStyleTextbox1, SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ParticipantTypeCd, RecordedDt, HealthCareProviderIn, HealthCareProvider, NoHCPIn, DrinksPerDayNowNr, BingeDrinkingIn, TobaccoUseIn}
            If (Not (parentParticipantRowByFK_InterviewPPBF_Participant) Is Nothing) Then
                columnValuesArray(1) = parentParticipantRowByFK_InterviewPPBF_Participant(0)
            End If
            rowInterviewPPBFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInterviewPPBFRow)
            Return rowInterviewPPBFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As InterviewPPBFRow
            Return CType(Me.Rows.Find(New Object() {ID}),InterviewPPBFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InterviewPPBFDataTable = CType(MyBase.Clone,InterviewPPBFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InterviewPPBFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnBFSupportTextbox1 = MyBase.Columns("BFSupportTextbox1")
            Me.columnBFSupportTextbox2 = MyBase.Columns("BFSupportTextbox2")
            Me.columnBFSupportTextbox3 = MyBase.Columns("BFSupportTextbox3")
            Me.columnWorkIn = MyBase.Columns("WorkIn")
            Me.columnBFSupportTextbox4 = MyBase.Columns("BFSupportTextbox4")
            Me.columnHealthMedicalTextbox1 = MyBase.Columns("HealthMedicalTextbox1")
            Me.columnBFPCInterestIn = MyBase.Columns("BFPCInterestIn")
            Me.columnHealthMedicalTextbox2 = MyBase.Columns("HealthMedicalTextbox2")
            Me.columnMedicalConditionIn = MyBase.Columns("MedicalConditionIn")
            Me.columnFirstPregnancyIn = MyBase.Columns("FirstPregnancyIn")
            Me.columnPreviousPregnancyNr = MyBase.Columns("PreviousPregnancyNr")
            Me.columnPreviousLiveBirthNr = MyBase.Columns("PreviousLiveBirthNr")
            Me.columnPregnancy20WeekNr = MyBase.Columns("Pregnancy20WeekNr")
            Me.columnComplicationsIn = MyBase.Columns("ComplicationsIn")
            Me.columnHealthMedicalTextbox3 = MyBase.Columns("HealthMedicalTextbox3")
            Me.columnNutritionPracticesTextbox1 = MyBase.Columns("NutritionPracticesTextbox1")
            Me.columnNutritionPracticesTextbox2 = MyBase.Columns("NutritionPracticesTextbox2")
            Me.columnNutritionPracticesTextbox3 = MyBase.Columns("NutritionPracticesTextbox3")
            Me.columnNutritionPracticesTextbox4 = MyBase.Columns("NutritionPracticesTextbox4")
            Me.columnCigarettesPerDayBeforeNr = MyBase.Columns("CigarettesPerDayBeforeNr")
            Me.columnCigarettesPerDayDuringNr = MyBase.Columns("CigarettesPerDayDuringNr")
            Me.columnCigarettesPerDayNowNr = MyBase.Columns("CigarettesPerDayNowNr")
            Me.columnHouseholdSmokeIn = MyBase.Columns("HouseholdSmokeIn")
            Me.columnDrinksPerWeekBeforeNr = MyBase.Columns("DrinksPerWeekBeforeNr")
            Me.columnDrinksPerWeekDuringNr = MyBase.Columns("DrinksPerWeekDuringNr")
            Me.columnDrinkingNowIn = MyBase.Columns("DrinkingNowIn")
            Me.columnDrinksPerWeekNowNr = MyBase.Columns("DrinksPerWeekNowNr")
            Me.columnLifeStyleTextbox1 = MyBase.Columns("LifeStyleTextbox1")
            Me.columnSocialEnvironmentTextbox1 = MyBase.Columns("SocialEnvironmentTextbox1")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnParticipantTypeCd = MyBase.Columns("ParticipantTypeCd")
            Me.columnRecordedDt = MyBase.Columns("RecordedDt")
            Me.columnHealthCareProviderIn = MyBase.Columns("HealthCareProviderIn")
            Me.columnHealthCareProvider = MyBase.Columns("HealthCareProvider")
            Me.columnNoHCPIn = MyBase.Columns("NoHCPIn")
            Me.columnDrinksPerDayNowNr = MyBase.Columns("DrinksPerDayNowNr")
            Me.columnBingeDrinkingIn = MyBase.Columns("BingeDrinkingIn")
            Me.columnTobaccoUseIn = MyBase.Columns("TobaccoUseIn")
        End Sub
        
    End Class
    
End Class
