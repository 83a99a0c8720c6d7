Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewInfantDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewInfantRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnNutritionPracticesTextbox2 = MyBase.Columns("NutritionPracticesTextbox2")
            Me.columnBFActionCd = MyBase.Columns("BFActionCd")
            Me.columnBFTermWeekNr = MyBase.Columns("BFTermWeekNr")
            Me.columnBFTermRsnCd = MyBase.Columns("BFTermRsnCd")
            Me.columnBFEverIn = MyBase.Columns("BFEverIn")
            Me.columnNutritionPracticesTextbox1 = MyBase.Columns("NutritionPracticesTextbox1")
            Me.columnHealthMedicalTextbox1 = MyBase.Columns("HealthMedicalTextbox1")
            Me.columnMedicalConditionIn = MyBase.Columns("MedicalConditionIn")
            Me.columnMomPrePregWeightLBS = MyBase.Columns("MomPrePregWeightLBS")
            Me.columnMomCurrentWeightLBS = MyBase.Columns("MomCurrentWeightLBS")
            Me.columnMomHeightInches = MyBase.Columns("MomHeightInches")
            Me.columnDadWeightLBS = MyBase.Columns("DadWeightLBS")
            Me.columnDadHeightInches = MyBase.Columns("DadHeightInches")
            Me.columnShotRecordDiscussIn = MyBase.Columns("ShotRecordDiscussIn")
            Me.columnShotRecordViewIn = MyBase.Columns("ShotRecordViewIn")
            Me.columnDtaPNr = MyBase.Columns("DtaPNr")
            Me.columnOralHealthTextbox1 = MyBase.Columns("OralHealthTextbox1")
            Me.columnLifeStyleTextbox1 = MyBase.Columns("LifeStyleTextbox1")
            Me.columnHouseholdSmokeIn = MyBase.Columns("HouseholdSmokeIn")
            Me.columnMomOnWICIn = MyBase.Columns("MomOnWICIn")
            Me.columnMomEligibleWICIn = MyBase.Columns("MomEligibleWICIn")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnRecordedDt = MyBase.Columns("RecordedDt")
            Me.columnBreastMilkOtherCd = MyBase.Columns("BreastMilkOtherCd")
            Me.columnFormulaAmountCd = MyBase.Columns("FormulaAmountCd")
            Me.columnHealthCareProviderIn = MyBase.Columns("HealthCareProviderIn")
            Me.columnHealthCareProvider = MyBase.Columns("HealthCareProvider")
            Me.columnLifeStyleTextBox2 = MyBase.Columns("LifeStyleTextBox2")
            Me.columnNoHCPIn = MyBase.Columns("NoHCPIn")
            Me.columnFromBF = MyBase.Columns("FromBF")
            Me.columnBreastMilkOtherIn = MyBase.Columns("BreastMilkOtherIn")
            Me.columnVitaminsIn = MyBase.Columns("VitaminsIn")
            Me.columnOtherIntroducedWeekNr = MyBase.Columns("OtherIntroducedWeekNr")
            Me.columnFormulaIntroducedWeekNr = MyBase.Columns("FormulaIntroducedWeekNr")
            Me.columnOtherIntroducedRegWeekNr = MyBase.Columns("OtherIntroducedRegWeekNr")
            Me.columnFormulaIntroducedRegWeekNr = MyBase.Columns("FormulaIntroducedRegWeekNr")
            Me.columnOtherFoodIntroducedWeekNr = MyBase.Columns("OtherFoodIntroducedWeekNr")
            Me.columnNutritionPracticesTextbox3 = MyBase.Columns("NutritionPracticesTextbox3")
            Me.columnNutritionPracticesTextbox4 = MyBase.Columns("NutritionPracticesTextbox4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnNutritionPracticesTextbox2 = New Global.System.Data.DataColumn("NutritionPracticesTextbox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox2)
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
            Me.columnHealthMedicalTextbox1 = New Global.System.Data.DataColumn("HealthMedicalTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthMedicalTextbox1)
            Me.columnMedicalConditionIn = New Global.System.Data.DataColumn("MedicalConditionIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalConditionIn)
            Me.columnMomPrePregWeightLBS = New Global.System.Data.DataColumn("MomPrePregWeightLBS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomPrePregWeightLBS)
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
            Me.columnHouseholdSmokeIn = New Global.System.Data.DataColumn("HouseholdSmokeIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseholdSmokeIn)
            Me.columnMomOnWICIn = New Global.System.Data.DataColumn("MomOnWICIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomOnWICIn)
            Me.columnMomEligibleWICIn = New Global.System.Data.DataColumn("MomEligibleWICIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomEligibleWICIn)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnRecordedDt = New Global.System.Data.DataColumn("RecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordedDt)
            Me.columnBreastMilkOtherCd = New Global.System.Data.DataColumn("BreastMilkOtherCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreastMilkOtherCd)
            Me.columnFormulaAmountCd = New Global.System.Data.DataColumn("FormulaAmountCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaAmountCd)
            Me.columnHealthCareProviderIn = New Global.System.Data.DataColumn("HealthCareProviderIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCareProviderIn)
            Me.columnHealthCareProvider = New Global.System.Data.DataColumn("HealthCareProvider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCareProvider)
            Me.columnLifeStyleTextBox2 = New Global.System.Data.DataColumn("LifeStyleTextBox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeStyleTextBox2)
            Me.columnNoHCPIn = New Global.System.Data.DataColumn("NoHCPIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoHCPIn)
            Me.columnFromBF = New Global.System.Data.DataColumn("FromBF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromBF)
            Me.columnBreastMilkOtherIn = New Global.System.Data.DataColumn("BreastMilkOtherIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreastMilkOtherIn)
            Me.columnVitaminsIn = New Global.System.Data.DataColumn("VitaminsIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitaminsIn)
            Me.columnOtherIntroducedWeekNr = New Global.System.Data.DataColumn("OtherIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherIntroducedWeekNr)
            Me.columnFormulaIntroducedWeekNr = New Global.System.Data.DataColumn("FormulaIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIntroducedWeekNr)
            Me.columnOtherIntroducedRegWeekNr = New Global.System.Data.DataColumn("OtherIntroducedRegWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherIntroducedRegWeekNr)
            Me.columnFormulaIntroducedRegWeekNr = New Global.System.Data.DataColumn("FormulaIntroducedRegWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIntroducedRegWeekNr)
            Me.columnOtherFoodIntroducedWeekNr = New Global.System.Data.DataColumn("OtherFoodIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFoodIntroducedWeekNr)
            Me.columnNutritionPracticesTextbox3 = New Global.System.Data.DataColumn("NutritionPracticesTextbox3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox3)
            Me.columnNutritionPracticesTextbox4 = New Global.System.Data.DataColumn("NutritionPracticesTextbox4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnPart_ID.AllowDBNull = false
            Me.columnNutritionPracticesTextbox2.MaxLength = 500
            Me.columnBFActionCd.MaxLength = 4
            Me.columnBFTermRsnCd.MaxLength = 4
            Me.columnNutritionPracticesTextbox1.MaxLength = 500
            Me.columnHealthMedicalTextbox1.MaxLength = 500
            Me.columnOralHealthTextbox1.MaxLength = 500
            Me.columnLifeStyleTextbox1.MaxLength = 500
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnRecordedDt.AllowDBNull = false
            Me.columnBreastMilkOtherCd.MaxLength = 4
            Me.columnFormulaAmountCd.MaxLength = 4
            Me.columnHealthCareProvider.MaxLength = 65
            Me.columnLifeStyleTextBox2.MaxLength = 500
            Me.columnNutritionPracticesTextbox3.MaxLength = 8000
            Me.columnNutritionPracticesTextbox4.MaxLength = 8000
            Me.Namespace = "http://tempuri.org/BenefitFamilyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewInterviewInfantRow() As InterviewInfantRow
            Return CType(Me.NewRow,InterviewInfantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterviewInfantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterviewInfantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InterviewInfantRowChangedEvent) Is Nothing) Then
                RaiseEvent InterviewInfantRowChanged(Me, New InterviewInfantRowChangeEvent(CType(e.Row,InterviewInfantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InterviewInfantRowChangingEvent) Is Nothing) Then
                RaiseEvent InterviewInfantRowChanging(Me, New InterviewInfantRowChangeEvent(CType(e.Row,InterviewInfantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InterviewInfantRowDeletedEvent) Is Nothing) Then
                RaiseEvent InterviewInfantRowDeleted(Me, New InterviewInfantRowChangeEvent(CType(e.Row,InterviewInfantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InterviewInfantRowDeletingEvent) Is Nothing) Then
                RaiseEvent InterviewInfantRowDeleting(Me, New InterviewInfantRowChangeEvent(CType(e.Row,InterviewInfantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInterviewInfantRow(ByVal row As InterviewInfantRow)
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
            attribute2.FixedValue = "InterviewInfantDataTable"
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
        
        Private Sub InterviewInfantDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.FormulaIntroducedWeekNrColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InterviewPPBFDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewPPBFRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPart_ID As Global.System.Data.DataColumn
        
        Private columnBFSupportTextbox1 As Global.System.Data.DataColumn
        
        Private columnBFSupportTextbox2 As Global.System.Data.DataColumn
        
        Private columnBFSupportTextbox3 As Global.System.Data.DataColumn
        
        Private columnWorkIn As Global.System.Data.DataColumn
        
        Private columnBFSupportTextbox4 As Global.System.Data.DataColumn
        
        Private columnHealthMedicalTextbox1 As Global.System.Data.DataColumn
        
        Private columnBFPCInterestIn As Global.System.Data.DataColumn
        
        Private columnHealthMedicalTextbox2 As Global.System.Data.DataColumn
        
        Private columnMedicalConditionIn As Global.System.Data.DataColumn
        
        Private columnFirstPregnancyIn As Global.System.Data.DataColumn
        
        Private columnPreviousPregnancyNr As Global.System.Data.DataColumn
        
        Private columnPreviousLiveBirthNr As Global.System.Data.DataColumn
        
        Private columnPregnancy20WeekNr As Global.System.Data.DataColumn
        
        Private columnComplicationsIn As Global.System.Data.DataColumn
        
        Private columnHealthMedicalTextbox3 As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox1 As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox2 As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox3 As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox4 As Global.System.Data.DataColumn
        
        Private columnCigarettesPerDayBeforeNr As Global.System.Data.DataColumn
        
        Private columnCigarettesPerDayDuringNr As Global.System.Data.DataColumn
        
        Private columnCigarettesPerDayNowNr As Global.System.Data.DataColumn
        
        Private columnHouseholdSmokeIn As Global.System.Data.DataColumn
        
        Private columnDrinksPerWeekBeforeNr As Global.System.Data.DataColumn
        
        Private columnDrinksPerWeekDuringNr As Global.System.Data.DataColumn
        
        Private columnDrinkingNowIn As Global.System.Data.DataColumn
        
        Private columnDrinksPerWeekNowNr As Global.System.Data.DataColumn
        
        Private columnLifeStyleTextbox1 As Global.System.Data.DataColumn
        
        Private columnSocialEnvironmentTextbox1 As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnParticipantTypeCd As Global.System.Data.DataColumn
        
        Private columnRecordedDt As Global.System.Data.DataColumn
        
        Private columnHealthCareProviderIn As Global.System.Data.DataColumn
        
        Private columnHealthCareProvider As Global.System.Data.DataColumn
        
        Private columnNoHCPIn As Global.System.Data.DataColumn
        
        Private columnDrinksPerDayNowNr As Global.System.Data.DataColumn
        
        Private columnBingeDrinkingIn As Global.System.Data.DataColumn
        
        Private columnTobaccoUseIn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InterviewPPBF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property BFSupportTextbox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFSupportTextbox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFSupportTextbox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFSupportTextbox2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFSupportTextbox3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFSupportTextbox3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WorkInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFSupportTextbox4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFSupportTextbox4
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
        Public ReadOnly Property BFPCInterestInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPCInterestIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HealthMedicalTextbox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthMedicalTextbox2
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
        Public ReadOnly Property FirstPregnancyInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstPregnancyIn
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewPPBFRowChanging As InterviewPPBFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewPPBFRowChanged As InterviewPPBFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewPPBFRowDeleting As InterviewPPBFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewPPBFRowDeleted As InterviewPPBFRowChangeEventHandler
        
    End Class
    
End Class
