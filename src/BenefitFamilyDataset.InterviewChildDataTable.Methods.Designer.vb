Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewChildDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewChildRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewChildRowDeleted As InterviewChildRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddInterviewChildRow(ByVal row As InterviewChildRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInterviewChildRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentParticipantRowByFK_InterviewChild_Participant As ParticipantRow,  _
                    ByVal BFActionCd As String,  _
                    ByVal BFTermWeekNr As Short,  _
                    ByVal BFTermRsnCd As String,  _
                    ByVal BFEverIn As Boolean,  _
                    ByVal NutritionPracticesTextbox1 As String,  _
                    ByVal NutritionPracticesTextbox2 As String,  _
                    ByVal HealthMedicalTextbox1 As String,  _
                    ByVal MedicalConditionIn As Boolean,  _
                    ByVal MomCurrentWeightLBS As Short,  _
                    ByVal MomHeightInches As Byte,  _
                    ByVal DadWeightLBS As Short,  _
                    ByVal DadHeightInches As Byte,  _
                    ByVal ShotRecordDiscussIn As Boolean,  _
                    ByVal ShotRecordViewIn As Boolean,  _
                    ByVal DtaPNr As Byte,  _
                    ByVal OralHealthTextbox1 As String,  _
                    ByVal LifeStyleTextbox1 As String,  _
                    ByVal TVHourNr As Byte,  _
                    ByVal HouseholdSmokeIn As Boolean,  _
                    ByVal SocialEnvironmentTextbox1 As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal RecordedDt As System.DateTimeOffset,  _
                    ByVal DentistIn As Boolean,  _
                    ByVal HealthCareProviderIn As Boolean,  _
                    ByVal HealthCareProvider As String,  _
                    ByVal OtherIntroducedWeekNr As Short,  _
                    ByVal OtherIntroducedRegWeekNr As Short,  _
                    ByVal FormulaIntroducedWeekNr As Short,  _
                    ByVal NoHCPIn As Boolean,  _
                    ByVal FromBF As Boolean,  _
                    ByVal BreastMilkOtherCd As String,  _
                    ByVal BreastMilkOtherIn As Boolean,  _
                    ByVal VitaminsIn As Boolean,  _
                    ByVal OtherFoodIntroducedWeekNr As Short,  _
                    ByVal FormulaAmountCd As String,  _
                    ByVal FormulaIntroducedRegWeekNr As Short) As InterviewChildRow
            Dim rowInterviewChildRow As InterviewChildRow = CType(Me.NewRow,InterviewChildRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, BFActionCd, BFTermWeekNr, BFTermRsnCd, BFEverIn, NutritionPracticesTextbox1, NutritionPracticesTextbox2, HealthMedicalTextbox1, MedicalConditionIn, MomCurrentWeightLBS, MomHeightInches, DadWeightLBS, DadHeightInches, ShotRecordDiscussIn, ShotRecordViewIn, DtaPNr, OralHealthTextbox1, LifeStyleTextbox1, TVHourNr, HouseholdSmokeIn, SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, RecordedDt, DentistIn, HealthCareProviderIn, HealthCareProvider, OtherIntroducedWeekNr, OtherIntroducedRegWeekNr, FormulaIntroducedWeekNr, NoHCPIn, FromBF, BreastMilkOtherCd, BreastMilkOtherIn, VitaminsIn, OtherFoodIntroducedWeekNr, FormulaAmountCd, FormulaIntroducedRegWeekNr}
            If (Not (parentParticipantRowByFK_InterviewChild_Participant) Is Nothing) Then
                columnValuesArray(1) = parentParticipantRowByFK_InterviewChild_Participant(0)
            End If
            rowInterviewChildRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInterviewChildRow)
            Return rowInterviewChildRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As InterviewChildRow
            Return CType(Me.Rows.Find(New Object() {ID}),InterviewChildRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InterviewChildDataTable = CType(MyBase.Clone,InterviewChildDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InterviewChildDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnBFActionCd = MyBase.Columns("BFActionCd")
            Me.columnBFTermWeekNr = MyBase.Columns("BFTermWeekNr")
            Me.columnBFTermRsnCd = MyBase.Columns("BFTermRsnCd")
            Me.columnBFEverIn = MyBase.Columns("BFEverIn")
            Me.columnNutritionPracticesTextbox1 = MyBase.Columns("NutritionPracticesTextbox1")
            Me.columnNutritionPracticesTextbox2 = MyBase.Columns("NutritionPracticesTextbox2")
            Me.columnHealthMedicalTextbox1 = MyBase.Columns("HealthMedicalTextbox1")
            Me.columnMedicalConditionIn = MyBase.Columns("MedicalConditionIn")
            Me.columnMomCurrentWeightLBS = MyBase.Columns("MomCurrentWeightLBS")
            Me.columnMomHeightInches = MyBase.Columns("MomHeightInches")
            Me.columnDadWeightLBS = MyBase.Columns("DadWeightLBS")
            Me.columnDadHeightInches = MyBase.Columns("DadHeightInches")
            Me.columnShotRecordDiscussIn = MyBase.Columns("ShotRecordDiscussIn")
            Me.columnShotRecordViewIn = MyBase.Columns("ShotRecordViewIn")
            Me.columnDtaPNr = MyBase.Columns("DtaPNr")
            Me.columnOralHealthTextbox1 = MyBase.Columns("OralHealthTextbox1")
            Me.columnLifeStyleTextbox1 = MyBase.Columns("LifeStyleTextbox1")
            Me.columnTVHourNr = MyBase.Columns("TVHourNr")
            Me.columnHouseholdSmokeIn = MyBase.Columns("HouseholdSmokeIn")
            Me.columnSocialEnvironmentTextbox1 = MyBase.Columns("SocialEnvironmentTextbox1")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnRecordedDt = MyBase.Columns("RecordedDt")
            Me.columnDentistIn = MyBase.Columns("DentistIn")
            Me.columnHealthCareProviderIn = MyBase.Columns("HealthCareProviderIn")
            Me.columnHealthCareProvider = MyBase.Columns("HealthCareProvider")
            Me.columnOtherIntroducedWeekNr = MyBase.Columns("OtherIntroducedWeekNr")
            Me.columnOtherIntroducedRegWeekNr = MyBase.Columns("OtherIntroducedRegWeekNr")
            Me.columnFormulaIntroducedWeekNr = MyBase.Columns("FormulaIntroducedWeekNr")
            Me.columnNoHCPIn = MyBase.Columns("NoHCPIn")
            Me.columnFromBF = MyBase.Columns("FromBF")
            Me.columnBreastMilkOtherCd = MyBase.Columns("BreastMilkOtherCd")
            Me.columnBreastMilkOtherIn = MyBase.Columns("BreastMilkOtherIn")
            Me.columnVitaminsIn = MyBase.Columns("VitaminsIn")
            Me.columnOtherFoodIntroducedWeekNr = MyBase.Columns("OtherFoodIntroducedWeekNr")
            Me.columnFormulaAmountCd = MyBase.Columns("FormulaAmountCd")
            Me.columnFormulaIntroducedRegWeekNr = MyBase.Columns("FormulaIntroducedRegWeekNr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnBFActionCd = New Global.System.Data.DataColumn("BFActionCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFActionCd)
            Me.columnBFTermWeekNr = New Global.System.Data.DataColumn("BFTermWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFTermWeekNr)
            Me.columnBFTermRsnCd = New Global.System.Data.DataColumn("BFTermRsnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFTermRsnCd)
            Me.columnBFEverIn = New Global.System.Data.DataColumn("BFEverIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFEverIn)
            Me.columnNutritionPracticesTextbox1 = New Global.System.Data.DataColumn("NutritionPracticesTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox1)
            Me.columnNutritionPracticesTextbox2 = New Global.System.Data.DataColumn("NutritionPracticesTextbox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox2)
            Me.columnHealthMedicalTextbox1 = New Global.System.Data.DataColumn("HealthMedicalTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthMedicalTextbox1)
            Me.columnMedicalConditionIn = New Global.System.Data.DataColumn("MedicalConditionIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalConditionIn)
            Me.columnMomCurrentWeightLBS = New Global.System.Data.DataColumn("MomCurrentWeightLBS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomCurrentWeightLBS)
            Me.columnMomHeightInches = New Global.System.Data.DataColumn("MomHeightInches", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomHeightInches)
            Me.columnDadWeightLBS = New Global.System.Data.DataColumn("DadWeightLBS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDadWeightLBS)
            Me.columnDadHeightInches = New Global.System.Data.DataColumn("DadHeightInches", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDadHeightInches)
            Me.columnShotRecordDiscussIn = New Global.System.Data.DataColumn("ShotRecordDiscussIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotRecordDiscussIn)
            Me.columnShotRecordViewIn = New Global.System.Data.DataColumn("ShotRecordViewIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotRecordViewIn)
            Me.columnDtaPNr = New Global.System.Data.DataColumn("DtaPNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaPNr)
            Me.columnOralHealthTextbox1 = New Global.System.Data.DataColumn("OralHealthTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOralHealthTextbox1)
            Me.columnLifeStyleTextbox1 = New Global.System.Data.DataColumn("LifeStyleTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeStyleTextbox1)
            Me.columnTVHourNr = New Global.System.Data.DataColumn("TVHourNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTVHourNr)
            Me.columnHouseholdSmokeIn = New Global.System.Data.DataColumn("HouseholdSmokeIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseholdSmokeIn)
            Me.columnSocialEnvironmentTextbox1 = New Global.System.Data.DataColumn("SocialEnvironmentTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialEnvironmentTextbox1)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnRecordedDt = New Global.System.Data.DataColumn("RecordedDt", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordedDt)
            Me.columnDentistIn = New Global.System.Data.DataColumn("DentistIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDentistIn)
            Me.columnHealthCareProviderIn = New Global.System.Data.DataColumn("HealthCareProviderIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCareProviderIn)
            Me.columnHealthCareProvider = New Global.System.Data.DataColumn("HealthCareProvider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCareProvider)
            Me.columnOtherIntroducedWeekNr = New Global.System.Data.DataColumn("OtherIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherIntroducedWeekNr)
            Me.columnOtherIntroducedRegWeekNr = New Global.System.Data.DataColumn("OtherIntroducedRegWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherIntroducedRegWeekNr)
            Me.columnFormulaIntroducedWeekNr = New Global.System.Data.DataColumn("FormulaIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIntroducedWeekNr)
            Me.columnNoHCPIn = New Global.System.Data.DataColumn("NoHCPIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoHCPIn)
            Me.columnFromBF = New Global.System.Data.DataColumn("FromBF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromBF)
            Me.columnBreastMilkOtherCd = New Global.System.Data.DataColumn("BreastMilkOtherCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreastMilkOtherCd)
            Me.columnBreastMilkOtherIn = New Global.System.Data.DataColumn("BreastMilkOtherIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreastMilkOtherIn)
            Me.columnVitaminsIn = New Global.System.Data.DataColumn("VitaminsIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitaminsIn)
            Me.columnOtherFoodIntroducedWeekNr = New Global.System.Data.DataColumn("OtherFoodIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFoodIntroducedWeekNr)
            Me.columnFormulaAmountCd = New Global.System.Data.DataColumn("FormulaAmountCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaAmountCd)
            Me.columnFormulaIntroducedRegWeekNr = New Global.System.Data.DataColumn("FormulaIntroducedRegWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIntroducedRegWeekNr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnPart_ID.AllowDBNull = false
            Me.columnBFActionCd.MaxLength = 4
            Me.columnBFTermRsnCd.MaxLength = 4
            Me.columnNutritionPracticesTextbox1.MaxLength = 500
            Me.columnNutritionPracticesTextbox2.MaxLength = 500
            Me.columnHealthMedicalTextbox1.MaxLength = 500
            Me.columnOralHealthTextbox1.MaxLength = 500
            Me.columnLifeStyleTextbox1.MaxLength = 500
            Me.columnSocialEnvironmentTextbox1.MaxLength = 500
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnRecordedDt.AllowDBNull = false
            Me.columnHealthCareProvider.MaxLength = 65
            Me.columnBreastMilkOtherCd.MaxLength = 8000
            Me.columnFormulaAmountCd.MaxLength = 8000
            Me.Namespace = "http://tempuri.org/BenefitFamilyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewInterviewChildRow() As InterviewChildRow
            Return CType(Me.NewRow,InterviewChildRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterviewChildRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterviewChildRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InterviewChildRowChangedEvent) Is Nothing) Then
                RaiseEvent InterviewChildRowChanged(Me, New InterviewChildRowChangeEvent(CType(e.Row,InterviewChildRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InterviewChildRowChangingEvent) Is Nothing) Then
                RaiseEvent InterviewChildRowChanging(Me, New InterviewChildRowChangeEvent(CType(e.Row,InterviewChildRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InterviewChildRowDeletedEvent) Is Nothing) Then
                RaiseEvent InterviewChildRowDeleted(Me, New InterviewChildRowChangeEvent(CType(e.Row,InterviewChildRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InterviewChildRowDeletingEvent) Is Nothing) Then
                RaiseEvent InterviewChildRowDeleting(Me, New InterviewChildRowChangeEvent(CType(e.Row,InterviewChildRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInterviewChildRow(ByVal row As InterviewChildRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BenefitFamilyDataset = New BenefitFamilyDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InterviewChildDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InterviewInfantDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewInfantRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPart_ID As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox2 As Global.System.Data.DataColumn
        
        Private columnBFActionCd As Global.System.Data.DataColumn
        
        Private columnBFTermWeekNr As Global.System.Data.DataColumn
        
        Private columnBFTermRsnCd As Global.System.Data.DataColumn
        
        Private columnBFEverIn As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox1 As Global.System.Data.DataColumn
        
        Private columnHealthMedicalTextbox1 As Global.System.Data.DataColumn
        
        Private columnMedicalConditionIn As Global.System.Data.DataColumn
        
        Private columnMomPrePregWeightLBS As Global.System.Data.DataColumn
        
        Private columnMomCurrentWeightLBS As Global.System.Data.DataColumn
        
        Private columnMomHeightInches As Global.System.Data.DataColumn
        
        Private columnDadWeightLBS As Global.System.Data.DataColumn
        
        Private columnDadHeightInches As Global.System.Data.DataColumn
        
        Private columnShotRecordDiscussIn As Global.System.Data.DataColumn
        
        Private columnShotRecordViewIn As Global.System.Data.DataColumn
        
        Private columnDtaPNr As Global.System.Data.DataColumn
        
        Private columnOralHealthTextbox1 As Global.System.Data.DataColumn
        
        Private columnLifeStyleTextbox1 As Global.System.Data.DataColumn
        
        Private columnHouseholdSmokeIn As Global.System.Data.DataColumn
        
        Private columnMomOnWICIn As Global.System.Data.DataColumn
        
        Private columnMomEligibleWICIn As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnRecordedDt As Global.System.Data.DataColumn
        
        Private columnBreastMilkOtherCd As Global.System.Data.DataColumn
        
        Private columnFormulaAmountCd As Global.System.Data.DataColumn
        
        Private columnHealthCareProviderIn As Global.System.Data.DataColumn
        
        Private columnHealthCareProvider As Global.System.Data.DataColumn
        
        Private columnLifeStyleTextBox2 As Global.System.Data.DataColumn
        
        Private columnNoHCPIn As Global.System.Data.DataColumn
        
        Private columnFromBF As Global.System.Data.DataColumn
        
        Private columnBreastMilkOtherIn As Global.System.Data.DataColumn
        
        Private columnVitaminsIn As Global.System.Data.DataColumn
        
        Private columnOtherIntroducedWeekNr As Global.System.Data.DataColumn
        
        Private columnFormulaIntroducedWeekNr As Global.System.Data.DataColumn
        
        Private columnOtherIntroducedRegWeekNr As Global.System.Data.DataColumn
        
        Private columnFormulaIntroducedRegWeekNr As Global.System.Data.DataColumn
        
        Private columnOtherFoodIntroducedWeekNr As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox3 As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InterviewInfant"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
