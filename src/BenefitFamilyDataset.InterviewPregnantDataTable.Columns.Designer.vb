Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterviewPPBFDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewPPBFRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnBFSupportTextbox1 = New Global.System.Data.DataColumn("BFSupportTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFSupportTextbox1)
            Me.columnBFSupportTextbox2 = New Global.System.Data.DataColumn("BFSupportTextbox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFSupportTextbox2)
            Me.columnBFSupportTextbox3 = New Global.System.Data.DataColumn("BFSupportTextbox3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFSupportTextbox3)
            Me.columnWorkIn = New Global.System.Data.DataColumn("WorkIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkIn)
            Me.columnBFSupportTextbox4 = New Global.System.Data.DataColumn("BFSupportTextbox4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFSupportTextbox4)
            Me.columnHealthMedicalTextbox1 = New Global.System.Data.DataColumn("HealthMedicalTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthMedicalTextbox1)
            Me.columnBFPCInterestIn = New Global.System.Data.DataColumn("BFPCInterestIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFPCInterestIn)
            Me.columnHealthMedicalTextbox2 = New Global.System.Data.DataColumn("HealthMedicalTextbox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthMedicalTextbox2)
            Me.columnMedicalConditionIn = New Global.System.Data.DataColumn("MedicalConditionIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalConditionIn)
            Me.columnFirstPregnancyIn = New Global.System.Data.DataColumn("FirstPregnancyIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstPregnancyIn)
            Me.columnPreviousPregnancyNr = New Global.System.Data.DataColumn("PreviousPregnancyNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousPregnancyNr)
            Me.columnPreviousLiveBirthNr = New Global.System.Data.DataColumn("PreviousLiveBirthNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousLiveBirthNr)
            Me.columnPregnancy20WeekNr = New Global.System.Data.DataColumn("Pregnancy20WeekNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregnancy20WeekNr)
            Me.columnComplicationsIn = New Global.System.Data.DataColumn("ComplicationsIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplicationsIn)
            Me.columnHealthMedicalTextbox3 = New Global.System.Data.DataColumn("HealthMedicalTextbox3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthMedicalTextbox3)
            Me.columnNutritionPracticesTextbox1 = New Global.System.Data.DataColumn("NutritionPracticesTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox1)
            Me.columnNutritionPracticesTextbox2 = New Global.System.Data.DataColumn("NutritionPracticesTextbox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox2)
            Me.columnNutritionPracticesTextbox3 = New Global.System.Data.DataColumn("NutritionPracticesTextbox3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox3)
            Me.columnNutritionPracticesTextbox4 = New Global.System.Data.DataColumn("NutritionPracticesTextbox4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionPracticesTextbox4)
            Me.columnCigarettesPerDayBeforeNr = New Global.System.Data.DataColumn("CigarettesPerDayBeforeNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCigarettesPerDayBeforeNr)
            Me.columnCigarettesPerDayDuringNr = New Global.System.Data.DataColumn("CigarettesPerDayDuringNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCigarettesPerDayDuringNr)
            Me.columnCigarettesPerDayNowNr = New Global.System.Data.DataColumn("CigarettesPerDayNowNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCigarettesPerDayNowNr)
            Me.columnHouseholdSmokeIn = New Global.System.Data.DataColumn("HouseholdSmokeIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseholdSmokeIn)
            Me.columnDrinksPerWeekBeforeNr = New Global.System.Data.DataColumn("DrinksPerWeekBeforeNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrinksPerWeekBeforeNr)
            Me.columnDrinksPerWeekDuringNr = New Global.System.Data.DataColumn("DrinksPerWeekDuringNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrinksPerWeekDuringNr)
            Me.columnDrinkingNowIn = New Global.System.Data.DataColumn("DrinkingNowIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrinkingNowIn)
            Me.columnDrinksPerWeekNowNr = New Global.System.Data.DataColumn("DrinksPerWeekNowNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrinksPerWeekNowNr)
            Me.columnLifeStyleTextbox1 = New Global.System.Data.DataColumn("LifeStyleTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeStyleTextbox1)
            Me.columnSocialEnvironmentTextbox1 = New Global.System.Data.DataColumn("SocialEnvironmentTextbox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialEnvironmentTextbox1)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnParticipantTypeCd = New Global.System.Data.DataColumn("ParticipantTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticipantTypeCd)
            Me.columnRecordedDt = New Global.System.Data.DataColumn("RecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordedDt)
            Me.columnHealthCareProviderIn = New Global.System.Data.DataColumn("HealthCareProviderIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCareProviderIn)
            Me.columnHealthCareProvider = New Global.System.Data.DataColumn("HealthCareProvider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCareProvider)
            Me.columnNoHCPIn = New Global.System.Data.DataColumn("NoHCPIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoHCPIn)
            Me.columnDrinksPerDayNowNr = New Global.System.Data.DataColumn("DrinksPerDayNowNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrinksPerDayNowNr)
            Me.columnBingeDrinkingIn = New Global.System.Data.DataColumn("BingeDrinkingIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBingeDrinkingIn)
            Me.columnTobaccoUseIn = New Global.System.Data.DataColumn("TobaccoUseIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTobaccoUseIn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnPart_ID.AllowDBNull = false
            Me.columnBFSupportTextbox1.MaxLength = 500
            Me.columnBFSupportTextbox2.MaxLength = 500
            Me.columnBFSupportTextbox3.MaxLength = 500
            Me.columnBFSupportTextbox4.MaxLength = 500
            Me.columnHealthMedicalTextbox1.MaxLength = 500
            Me.columnHealthMedicalTextbox2.MaxLength = 500
            Me.columnHealthMedicalTextbox3.MaxLength = 500
            Me.columnNutritionPracticesTextbox1.MaxLength = 500
            Me.columnNutritionPracticesTextbox2.MaxLength = 500
            Me.columnNutritionPracticesTextbox3.MaxLength = 500
            Me.columnNutritionPracticesTextbox4.MaxLength = 500
            Me.columnLifeStyleTextbox1.MaxLength = 500
            Me.columnSocialEnvironmentTextbox1.MaxLength = 500
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnParticipantTypeCd.MaxLength = 4
            Me.columnRecordedDt.AllowDBNull = false
            Me.columnHealthCareProvider.MaxLength = 65
            Me.Namespace = "http://tempuri.org/BenefitFamilyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewInterviewPPBFRow() As InterviewPPBFRow
            Return CType(Me.NewRow,InterviewPPBFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterviewPPBFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterviewPPBFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InterviewPPBFRowChangedEvent) Is Nothing) Then
                RaiseEvent InterviewPPBFRowChanged(Me, New InterviewPPBFRowChangeEvent(CType(e.Row,InterviewPPBFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InterviewPPBFRowChangingEvent) Is Nothing) Then
                RaiseEvent InterviewPPBFRowChanging(Me, New InterviewPPBFRowChangeEvent(CType(e.Row,InterviewPPBFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InterviewPPBFRowDeletedEvent) Is Nothing) Then
                RaiseEvent InterviewPPBFRowDeleted(Me, New InterviewPPBFRowChangeEvent(CType(e.Row,InterviewPPBFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InterviewPPBFRowDeletingEvent) Is Nothing) Then
                RaiseEvent InterviewPPBFRowDeleting(Me, New InterviewPPBFRowChangeEvent(CType(e.Row,InterviewPPBFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInterviewPPBFRow(ByVal row As InterviewPPBFRow)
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
            attribute2.FixedValue = "InterviewPPBFDataTable"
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
    Partial Public Class InterviewPregnantDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterviewPregnantRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPart_ID As Global.System.Data.DataColumn
        
        Private columnHealthMedicalTextbox1 As Global.System.Data.DataColumn
        
        Private columnFirstPregnancyIn As Global.System.Data.DataColumn
        
        Private columnPreviousPregnancyNr As Global.System.Data.DataColumn
        
        Private columnPreviousLiveBirthNr As Global.System.Data.DataColumn
        
        Private columnPregnancy20WeekNr As Global.System.Data.DataColumn
        
        Private columnPregnancyFeelingCd As Global.System.Data.DataColumn
        
        Private columnFeelingNoAnswerCd As Global.System.Data.DataColumn
        
        Private columnPrenatalCareBeganIn As Global.System.Data.DataColumn
        
        Private columnCareAfter13WeekIn As Global.System.Data.DataColumn
        
        Private columnMedicalConditionIn As Global.System.Data.DataColumn
        
        Private columnHealthMedicalTextbox2 As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox1 As Global.System.Data.DataColumn
        
        Private columnVitaminBeforeCd As Global.System.Data.DataColumn
        
        Private columnVitaminNowCd As Global.System.Data.DataColumn
        
        Private columnHerbNowCd As Global.System.Data.DataColumn
        
        Private columnNutritionPracticesTextbox2 As Global.System.Data.DataColumn
        
        Private columnCigarettesPerDayBeforeNr As Global.System.Data.DataColumn
        
        Private columnCigarettesPerDayNowNr As Global.System.Data.DataColumn
        
        Private columnHouseholdSmokeIn As Global.System.Data.DataColumn
        
        Private columnDrinksPerWeekBeforeNr As Global.System.Data.DataColumn
        
        Private columnDrinkingNowIn As Global.System.Data.DataColumn
        
        Private columnDrinksPerWeekNowNr As Global.System.Data.DataColumn
        
        Private columnLifeStyleTextbox1 As Global.System.Data.DataColumn
        
        Private columnBFPreparationTextbox1 As Global.System.Data.DataColumn
        
        Private columnBFInterestIn As Global.System.Data.DataColumn
        
        Private columnBFPreviousIn As Global.System.Data.DataColumn
        
        Private columnBFMonthNr As Global.System.Data.DataColumn
        
        Private columnBFTermReasonCd As Global.System.Data.DataColumn
        
        Private columnBFPreparationTextbox2 As Global.System.Data.DataColumn
        
        Private columnBFPCInterestIn As Global.System.Data.DataColumn
        
        Private columnSocialEnvironmentTextbox1 As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnLastPregnancyEndDt As Global.System.Data.DataColumn
        
        Private columnExclusiveBFIn As Global.System.Data.DataColumn
        
        Private columnRecordedDt As Global.System.Data.DataColumn
        
        Private columnHealthCareProviderIn As Global.System.Data.DataColumn
        
        Private columnHealthCareProvider As Global.System.Data.DataColumn
        
        Private columnNoHCPIn As Global.System.Data.DataColumn
        
        Private columnBFPreparationTextbox3 As Global.System.Data.DataColumn
        
        Private columnTobaccoUseIn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InterviewPregnant"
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
        Public ReadOnly Property HealthMedicalTextbox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthMedicalTextbox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FirstPregnancyInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstPregnancyIn
            End Get
        End Property
        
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
        Public ReadOnly Property PregnancyFeelingCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregnancyFeelingCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeelingNoAnswerCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeelingNoAnswerCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrenatalCareBeganInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrenatalCareBeganIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CareAfter13WeekInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareAfter13WeekIn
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
        Public ReadOnly Property HealthMedicalTextbox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthMedicalTextbox2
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
        Public ReadOnly Property VitaminBeforeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminBeforeCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VitaminNowCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminNowCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HerbNowCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHerbNowCd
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
        Public ReadOnly Property CigarettesPerDayBeforeNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCigarettesPerDayBeforeNr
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewPregnantRowChanging As InterviewPregnantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewPregnantRowChanged As InterviewPregnantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewPregnantRowDeleting As InterviewPregnantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event InterviewPregnantRowDeleted As InterviewPregnantRowChangeEventHandler
        
    End Class
    
End Class
