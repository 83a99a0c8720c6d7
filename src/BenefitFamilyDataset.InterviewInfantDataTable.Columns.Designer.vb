Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewInfantDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewInfantRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Part_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_ID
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
        Public ReadOnly Property BFActionCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFActionCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFTermWeekNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFTermWeekNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFTermRsnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFTermRsnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFEverInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFEverIn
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
        Public ReadOnly Property HealthMedicalTextbox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthMedicalTextbox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MedicalConditionInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalConditionIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MomPrePregWeightLBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomPrePregWeightLBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MomCurrentWeightLBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomCurrentWeightLBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MomHeightInchesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomHeightInches
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DadWeightLBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDadWeightLBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DadHeightInchesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDadHeightInches
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShotRecordDiscussInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotRecordDiscussIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShotRecordViewInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotRecordViewIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtaPNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtaPNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OralHealthTextbox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOralHealthTextbox1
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
        Public ReadOnly Property HouseholdSmokeInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouseholdSmokeIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MomOnWICInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomOnWICIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MomEligibleWICInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomEligibleWICIn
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
        Public ReadOnly Property RecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BreastMilkOtherCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreastMilkOtherCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FormulaAmountCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormulaAmountCd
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
        Public ReadOnly Property LifeStyleTextBox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeStyleTextBox2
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
        Public ReadOnly Property FromBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BreastMilkOtherInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreastMilkOtherIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VitaminsInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminsIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherIntroducedWeekNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherIntroducedWeekNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FormulaIntroducedWeekNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormulaIntroducedWeekNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherIntroducedRegWeekNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherIntroducedRegWeekNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FormulaIntroducedRegWeekNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormulaIntroducedRegWeekNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFoodIntroducedWeekNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFoodIntroducedWeekNr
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InterviewInfantRow
            Get
                Return CType(Me.Rows(index),InterviewInfantRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewInfantRowChanging As InterviewInfantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewInfantRowChanged As InterviewInfantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewInfantRowDeleting As InterviewInfantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewInfantRowDeleted As InterviewInfantRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddInterviewInfantRow(ByVal row As InterviewInfantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInterviewInfantRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentParticipantRowByFK_InterviewInfant_Participant As ParticipantRow,  _
                    ByVal NutritionPracticesTextbox2 As String,  _
                    ByVal BFActionCd As String,  _
                    ByVal BFTermWeekNr As Short,  _
                    ByVal BFTermRsnCd As String,  _
                    ByVal BFEverIn As Boolean,  _
                    ByVal NutritionPracticesTextbox1 As String,  _
                    ByVal HealthMedicalTextbox1 As String,  _
                    ByVal MedicalConditionIn As Boolean,  _
                    ByVal MomPrePregWeightLBS As Short,  _
                    ByVal MomCurrentWeightLBS As Short,  _
                    ByVal MomHeightInches As Byte,  _
                    ByVal DadWeightLBS As Short,  _
                    ByVal DadHeightInches As Byte,  _
                    ByVal ShotRecordDiscussIn As Boolean,  _
                    ByVal ShotRecordViewIn As Boolean,  _
                    ByVal DtaPNr As Byte,  _
                    ByVal OralHealthTextbox1 As String,  _
                    ByVal LifeStyleTextbox1 As String,  _
                    ByVal HouseholdSmokeIn As Boolean,  _
                    ByVal MomOnWICIn As Boolean,  _
                    ByVal MomEligibleWICIn As Boolean,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal RecordedDt As System.DateTimeOffset,  _
                    ByVal BreastMilkOtherCd As String,  _
                    ByVal FormulaAmountCd As String,  _
                    ByVal HealthCareProviderIn As Boolean,  _
                    ByVal HealthCareProvider As String,  _
                    ByVal LifeStyleTextBox2 As String,  _
                    ByVal NoHCPIn As Boolean,  _
                    ByVal FromBF As Boolean,  _
                    ByVal BreastMilkOtherIn As Boolean,  _
                    ByVal VitaminsIn As Boolean,  _
                    ByVal OtherIntroducedWeekNr As Short,  _
                    ByVal FormulaIntroducedWeekNr As Short,  _
                    ByVal OtherIntroducedRegWeekNr As Short,  _
                    ByVal FormulaIntroducedRegWeekNr As Short,  _
                    ByVal OtherFoodIntroducedWeekNr As Short,  _
                    ByVal NutritionPracticesTextbox3 As String,  _
                    ByVal NutritionPracticesTextbox4 As String) As InterviewInfantRow
            Dim rowInterviewInfantRow As InterviewInfantRow = CType(Me.NewRow,InterviewInfantRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, NutritionPracticesTextbox2, BFActionCd, BFTermWeekNr, BFTermRsnCd, BFEverIn, NutritionPracticesTextbox1, HealthMedicalTextbox1, MedicalConditionIn, MomPrePregWeightLBS, MomCurrentWeightLBS, MomHeightInches, DadWeightLBS, DadHeightInches, ShotRecordDiscussIn, ShotRecordViewIn, DtaPNr, OralHealthTextbox1, LifeStyleTextbox1, HouseholdSmokeIn, MomOnWICIn, MomEligibleWICIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, RecordedDt, BreastMilkOtherCd, FormulaAmountCd, HealthCareProviderIn, HealthCareProvider, LifeStyleTextBox2, NoHCPIn, FromBF, BreastMilkOtherIn, VitaminsIn, OtherIntroducedWeekNr, FormulaIntroducedWeekNr, OtherIntroducedRegWeekNr, FormulaIntroducedRegWeekNr, OtherFoodIntroducedWeekNr, NutritionPracticesTextbox3, NutritionPracticesTextbox4}
            If (Not (parentParticipantRowByFK_InterviewInfant_Participant) Is Nothing) Then
                columnValuesArray(1) = parentParticipantRowByFK_InterviewInfant_Participant(0)
            End If
            rowInterviewInfantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInterviewInfantRow)
            Return rowInterviewInfantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As InterviewInfantRow
            Return CType(Me.Rows.Find(New Object() {ID}),InterviewInfantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InterviewInfantDataTable = CType(MyBase.Clone,InterviewInfantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InterviewInfantDataTable()
        End Function
        
    End Class
    
End Class
