Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnthroDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnthroRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AnthroRowDeleting As AnthroRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AnthroRowDeleted As AnthroRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAnthroRow(ByVal row As AnthroRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAnthroRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentParticipantRowByFK_Participant_Anthro As ParticipantRow,  _
                    ByVal HeightInches As Decimal,  _
                    ByVal WeightLBS As Decimal,  _
                    ByVal CircumferenceInches As Decimal,  _
                    ByVal BirthMeasureIn As Boolean,  _
                    ByVal InaccurateHeightRsnCd As String,  _
                    ByVal InaccurateWeightRsnCd As String,  _
                    ByVal BirthMeasureUnknIn As Boolean,  _
                    ByVal PrematureIn As Boolean,  _
                    ByVal LGAIn As Boolean,  _
                    ByVal InadequateWeightGainIn As Boolean,  _
                    ByVal ExcessiveWeightGainIn As Boolean,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal RecordedDt As System.DateTimeOffset,  _
                    ByVal CollectedDt As System.DateTimeOffset,  _
                    ByVal WeeksGestationNr As Decimal,  _
                    ByVal DiagnosedWeeksGestationNr As Decimal) As AnthroRow
            Dim rowAnthroRow As AnthroRow = CType(Me.NewRow,AnthroRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, HeightInches, WeightLBS, CircumferenceInches, BirthMeasureIn, InaccurateHeightRsnCd, InaccurateWeightRsnCd, BirthMeasureUnknIn, PrematureIn, LGAIn, InadequateWeightGainIn, ExcessiveWeightGainIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, RecordedDt, CollectedDt, WeeksGestationNr, DiagnosedWeeksGestationNr}
            If (Not (parentParticipantRowByFK_Participant_Anthro) Is Nothing) Then
                columnValuesArray(1) = parentParticipantRowByFK_Participant_Anthro(0)
            End If
            rowAnthroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnthroRow)
            Return rowAnthroRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As AnthroRow
            Return CType(Me.Rows.Find(New Object() {ID}),AnthroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnthroDataTable = CType(MyBase.Clone,AnthroDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnthroDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnHeightInches = MyBase.Columns("HeightInches")
            Me.columnWeightLBS = MyBase.Columns("WeightLBS")
            Me.columnCircumferenceInches = MyBase.Columns("CircumferenceInches")
            Me.columnBirthMeasureIn = MyBase.Columns("BirthMeasureIn")
            Me.columnInaccurateHeightRsnCd = MyBase.Columns("InaccurateHeightRsnCd")
            Me.columnInaccurateWeightRsnCd = MyBase.Columns("InaccurateWeightRsnCd")
            Me.columnBirthMeasureUnknIn = MyBase.Columns("BirthMeasureUnknIn")
            Me.columnPrematureIn = MyBase.Columns("PrematureIn")
            Me.columnLGAIn = MyBase.Columns("LGAIn")
            Me.columnInadequateWeightGainIn = MyBase.Columns("InadequateWeightGainIn")
            Me.columnExcessiveWeightGainIn = MyBase.Columns("ExcessiveWeightGainIn")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnRecordedDt = MyBase.Columns("RecordedDt")
            Me.columnCollectedDt = MyBase.Columns("CollectedDt")
            Me.columnWeeksGestationNr = MyBase.Columns("WeeksGestationNr")
            Me.columnDiagnosedWeeksGestationNr = MyBase.Columns("DiagnosedWeeksGestationNr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnHeightInches = New Global.System.Data.DataColumn("HeightInches", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeightInches)
            Me.columnWeightLBS = New Global.System.Data.DataColumn("WeightLBS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightLBS)
            Me.columnCircumferenceInches = New Global.System.Data.DataColumn("CircumferenceInches", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCircumferenceInches)
            Me.columnBirthMeasureIn = New Global.System.Data.DataColumn("BirthMeasureIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthMeasureIn)
            Me.columnInaccurateHeightRsnCd = New Global.System.Data.DataColumn("InaccurateHeightRsnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInaccurateHeightRsnCd)
            Me.columnInaccurateWeightRsnCd = New Global.System.Data.DataColumn("InaccurateWeightRsnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInaccurateWeightRsnCd)
            Me.columnBirthMeasureUnknIn = New Global.System.Data.DataColumn("BirthMeasureUnknIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthMeasureUnknIn)
            Me.columnPrematureIn = New Global.System.Data.DataColumn("PrematureIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrematureIn)
            Me.columnLGAIn = New Global.System.Data.DataColumn("LGAIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLGAIn)
            Me.columnInadequateWeightGainIn = New Global.System.Data.DataColumn("InadequateWeightGainIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInadequateWeightGainIn)
            Me.columnExcessiveWeightGainIn = New Global.System.Data.DataColumn("ExcessiveWeightGainIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcessiveWeightGainIn)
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
            Me.columnCollectedDt = New Global.System.Data.DataColumn("CollectedDt", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectedDt)
            Me.columnWeeksGestationNr = New Global.System.Data.DataColumn("WeeksGestationNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeeksGestationNr)
            Me.columnDiagnosedWeeksGestationNr = New Global.System.Data.DataColumn("DiagnosedWeeksGestationNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnosedWeeksGestationNr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnPart_ID.AllowDBNull = false
            Me.columnBirthMeasureIn.AllowDBNull = false
            Me.columnInaccurateHeightRsnCd.MaxLength = 4
            Me.columnInaccurateWeightRsnCd.MaxLength = 4
            Me.columnBirthMeasureUnknIn.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnRecordedDt.AllowDBNull = false
            Me.Namespace = "http://tempuri.org/BenefitFamilyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAnthroRow() As AnthroRow
            Return CType(Me.NewRow,AnthroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnthroRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnthroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AnthroRowChangedEvent) Is Nothing) Then
                RaiseEvent AnthroRowChanged(Me, New AnthroRowChangeEvent(CType(e.Row,AnthroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnthroRowChangingEvent) Is Nothing) Then
                RaiseEvent AnthroRowChanging(Me, New AnthroRowChangeEvent(CType(e.Row,AnthroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnthroRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnthroRowDeleted(Me, New AnthroRowChangeEvent(CType(e.Row,AnthroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnthroRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnthroRowDeleting(Me, New AnthroRowChangeEvent(CType(e.Row,AnthroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAnthroRow(ByVal row As AnthroRow)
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
            attribute2.FixedValue = "AnthroDataTable"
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
    Partial Public Class CertificationSnapshotDataTable
        Inherits Global.System.Data.TypedTableBase(Of CertificationSnapshotRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFMem_ID As Global.System.Data.DataColumn
        
        Private columnAnthCollectedDt As Global.System.Data.DataColumn
        
        Private columnHeightInches As Global.System.Data.DataColumn
        
        Private columnBirthHeightInches As Global.System.Data.DataColumn
        
        Private columnBirthWeightLBS As Global.System.Data.DataColumn
        
        Private columnAnthRecordedDt As Global.System.Data.DataColumn
        
        Private columnWeightLBS As Global.System.Data.DataColumn
        
        Private columnAnthStfpID As Global.System.Data.DataColumn
        
        Private columnApplicationDt As Global.System.Data.DataColumn
        
        Private columnApplicationTypeCd As Global.System.Data.DataColumn
        
        Private columnVOCLastCertBegDt As Global.System.Data.DataColumn
        
        Private columnVOCLastCertEndDt As Global.System.Data.DataColumn
        
        Private columnCollectionDt As Global.System.Data.DataColumn
        
        Private columnHematocrit As Global.System.Data.DataColumn
        
        Private columnHemoglobin As Global.System.Data.DataColumn
        
        Private columnNoTestPerformedCd As Global.System.Data.DataColumn
        
        Private columnBWStfpID As Global.System.Data.DataColumn
        
        Private columnBWRecordedDt As Global.System.Data.DataColumn
        
        Private columnBFEverIn As Global.System.Data.DataColumn
        
        Private columnBFNowIn As Global.System.Data.DataColumn
        
        Private columnBFActionCd As Global.System.Data.DataColumn
        
        Private columnCategoricalEligibilityEndDt As Global.System.Data.DataColumn
        
        Private columnCertificationEndDt As Global.System.Data.DataColumn
        
        Private columnCertStfpID As Global.System.Data.DataColumn
        
        Private columnCertificationStartDt As Global.System.Data.DataColumn
        
        Private columnCertTypeCd As Global.System.Data.DataColumn
        
        Private columnCertificationCategoryCd As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnCountyNm As Global.System.Data.DataColumn
        
        Private columnFAddEffectiveDt As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnStreetAddrLine1 As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnFFMemberID As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnPGFirstName As Global.System.Data.DataColumn
        
        Private columnPGLastName As Global.System.Data.DataColumn
        
        Private columnIncomeFamilyDesc As Global.System.Data.DataColumn
        
        Private columnTotalYearlyIncomeAmt As Global.System.Data.DataColumn
        
        Private columnHouseholdSizeNr As Global.System.Data.DataColumn
        
        Private columnProofOfAddressCd As Global.System.Data.DataColumn
        
        Private columnIncDetailRecordedDt As Global.System.Data.DataColumn
        
        Private columnProofOfIncCd As Global.System.Data.DataColumn
        
        Private columnIncStfpID As Global.System.Data.DataColumn
        
        Private columnApplyIn As Global.System.Data.DataColumn
        
        Private columnRegisterIn As Global.System.Data.DataColumn
        
        Private columnMVRecordedDt As Global.System.Data.DataColumn
        
        Private columnFIIssuanceCd As Global.System.Data.DataColumn
        
        Private columnHispanicIn As Global.System.Data.DataColumn
        
        Private columnSexCd As Global.System.Data.DataColumn
        
        Private columnFoodStampIn As Global.System.Data.DataColumn
        
        Private columnMedicalAssistanceIn As Global.System.Data.DataColumn
        
        Private columnMedicalAssistanceID As Global.System.Data.DataColumn
        
        Private columnEligStfpID As Global.System.Data.DataColumn
        
        Private columnParticipantTypeCd As Global.System.Data.DataColumn
        
        Private columnPTypRecordedDt As Global.System.Data.DataColumn
        
        Private columnPhysicallySeenCd As Global.System.Data.DataColumn
        
        Private columnProofOfAdjunctEligCd As Global.System.Data.DataColumn
        
        Private columnProofOfIdentityCd As Global.System.Data.DataColumn
        
        Private columnIDStfpID As Global.System.Data.DataColumn
        
        Private columnEligRecordedDt As Global.System.Data.DataColumn
        
        Private columnTANFIn As Global.System.Data.DataColumn
        
        Private columnActualDeliveryDt As Global.System.Data.DataColumn
        
        Private columnPregEffectiveDt As Global.System.Data.DataColumn
        
        Private columnExpectedDeliveryDt As Global.System.Data.DataColumn
        
        Private columnPrepregnancyWtLB As Global.System.Data.DataColumn
        
        Private columnPregnancyWeightGain As Global.System.Data.DataColumn
        
        Private columnRiskRecordedDt As Global.System.Data.DataColumn
        
        Private columnRisks As Global.System.Data.DataColumn
        
        Private columnHighRiskIn As Global.System.Data.DataColumn
        
        Private columnPriority As Global.System.Data.DataColumn
        
        Private columnRaces As Global.System.Data.DataColumn
        
        Private columnModelRxName As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnResidencyRecordedDt As Global.System.Data.DataColumn
        
        Private columnBFRecordedDt As Global.System.Data.DataColumn
        
        Private columnLastMenstrualPeriod As Global.System.Data.DataColumn
        
        Private columnBirthDt As Global.System.Data.DataColumn
        
        Private columnGestationalAgeAdjustmentWeek As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CertificationSnapshot"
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
        Public ReadOnly Property FMem_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMem_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnthCollectedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnthCollectedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HeightInchesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeightInches
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BirthHeightInchesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthHeightInches
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BirthWeightLBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthWeightLBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnthRecordedDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnthRecordedDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeightLBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightLBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnthStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnthStfpID
            End Get
        End Property
        
    End Class
    
End Class
