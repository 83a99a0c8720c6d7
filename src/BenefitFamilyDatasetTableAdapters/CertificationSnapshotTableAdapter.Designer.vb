Namespace BenefitFamilyDatasetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CertificationSnapshotTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CertificationSnapshot"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("FMem_ID", "FMem_ID")
            tableMapping.ColumnMappings.Add("HeightInches", "HeightInches")
            tableMapping.ColumnMappings.Add("BirthHeightInches", "BirthHeightInches")
            tableMapping.ColumnMappings.Add("BirthWeightLBS", "BirthWeightLBS")
            tableMapping.ColumnMappings.Add("WeightLBS", "WeightLBS")
            tableMapping.ColumnMappings.Add("AnthStfpID", "AnthStfpID")
            tableMapping.ColumnMappings.Add("ApplicationTypeCd", "ApplicationTypeCd")
            tableMapping.ColumnMappings.Add("Hematocrit", "Hematocrit")
            tableMapping.ColumnMappings.Add("Hemoglobin", "Hemoglobin")
            tableMapping.ColumnMappings.Add("NoTestPerformedCd", "NoTestPerformedCd")
            tableMapping.ColumnMappings.Add("BWStfpID", "BWStfpID")
            tableMapping.ColumnMappings.Add("BFEverIn", "BFEverIn")
            tableMapping.ColumnMappings.Add("BFNowIn", "BFNowIn")
            tableMapping.ColumnMappings.Add("BFActionCd", "BFActionCd")
            tableMapping.ColumnMappings.Add("CertStfpID", "CertStfpID")
            tableMapping.ColumnMappings.Add("CertTypeCd", "CertTypeCd")
            tableMapping.ColumnMappings.Add("CertificationCategoryCd", "CertificationCategoryCd")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("CountyNm", "CountyNm")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("StreetAddrLine1", "StreetAddrLine1")
            tableMapping.ColumnMappings.Add("ZipCode", "ZipCode")
            tableMapping.ColumnMappings.Add("FFMemberID", "FFMemberID")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("PGFirstName", "PGFirstName")
            tableMapping.ColumnMappings.Add("PGLastName", "PGLastName")
            tableMapping.ColumnMappings.Add("IncomeFamilyDesc", "IncomeFamilyDesc")
            tableMapping.ColumnMappings.Add("TotalYearlyIncomeAmt", "TotalYearlyIncomeAmt")
            tableMapping.ColumnMappings.Add("HouseholdSizeNr", "HouseholdSizeNr")
            tableMapping.ColumnMappings.Add("ProofOfAddressCd", "ProofOfAddressCd")
            tableMapping.ColumnMappings.Add("ProofOfIncCd", "ProofOfIncCd")
            tableMapping.ColumnMappings.Add("IncStfpID", "IncStfpID")
            tableMapping.ColumnMappings.Add("ApplyIn", "ApplyIn")
            tableMapping.ColumnMappings.Add("RegisterIn", "RegisterIn")
            tableMapping.ColumnMappings.Add("FIIssuanceCd", "FIIssuanceCd")
            tableMapping.ColumnMappings.Add("HispanicIn", "HispanicIn")
            tableMapping.ColumnMappings.Add("SexCd", "SexCd")
            tableMapping.ColumnMappings.Add("FoodStampIn", "FoodStampIn")
            tableMapping.ColumnMappings.Add("MedicalAssistanceIn", "MedicalAssistanceIn")
            tableMapping.ColumnMappings.Add("MedicalAssistanceID", "MedicalAssistanceID")
            tableMapping.ColumnMappings.Add("EligStfpID", "EligStfpID")
            tableMapping.ColumnMappings.Add("ParticipantTypeCd", "ParticipantTypeCd")
            tableMapping.ColumnMappings.Add("PhysicallySeenCd", "PhysicallySeenCd")
            tableMapping.ColumnMappings.Add("ProofOfAdjunctEligCd", "ProofOfAdjunctEligCd")
            tableMapping.ColumnMappings.Add("ProofOfIdentityCd", "ProofOfIdentityCd")
            tableMapping.ColumnMappings.Add("IDStfpID", "IDStfpID")
            tableMapping.ColumnMappings.Add("TANFIn", "TANFIn")
            tableMapping.ColumnMappings.Add("PrepregnancyWtLB", "PrepregnancyWtLB")
            tableMapping.ColumnMappings.Add("PregnancyWeightGain", "PregnancyWeightGain")
            tableMapping.ColumnMappings.Add("Risks", "Risks")
            tableMapping.ColumnMappings.Add("HighRiskIn", "HighRiskIn")
            tableMapping.ColumnMappings.Add("Priority", "Priority")
            tableMapping.ColumnMappings.Add("Races", "Races")
            tableMapping.ColumnMappings.Add("ModelRxName", "ModelRxName")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("BFRecordedDt", "BFRecordedDt")
            tableMapping.ColumnMappings.Add("AnthCollectedDt", "AnthCollectedDt")
            tableMapping.ColumnMappings.Add("AnthRecordedDt", "AnthRecordedDt")
            tableMapping.ColumnMappings.Add("ApplicationDt", "ApplicationDt")
            tableMapping.ColumnMappings.Add("VOCLastCertBegDt", "VOCLastCertBegDt")
            tableMapping.ColumnMappings.Add("VOCLastCertEndDt", "VOCLastCertEndDt")
            tableMapping.ColumnMappings.Add("CollectionDt", "CollectionDt")
            tableMapping.ColumnMappings.Add("BWRecordedDt", "BWRecordedDt")
            tableMapping.ColumnMappings.Add("CategoricalEligibilityEndDt", "CategoricalEligibilityEndDt")
            tableMapping.ColumnMappings.Add("CertificationStartDt", "CertificationStartDt")
            tableMapping.ColumnMappings.Add("FAddEffectiveDt", "FAddEffectiveDt")
            tableMapping.ColumnMappings.Add("ResidencyRecordedDt", "ResidencyRecordedDt")
            tableMapping.ColumnMappings.Add("IncDetailRecordedDt", "IncDetailRecordedDt")
            tableMapping.ColumnMappings.Add("MVRecordedDt", "MVRecordedDt")
            tableMapping.ColumnMappings.Add("PTypRecordedDt", "PTypRecordedDt")
            tableMapping.ColumnMappings.Add("EligRecordedDt", "EligRecordedDt")
            tableMapping.ColumnMappings.Add("ActualDeliveryDt", "ActualDeliveryDt")
            tableMapping.ColumnMappings.Add("PregEffectiveDt", "PregEffectiveDt")
            tableMapping.ColumnMappings.Add("ExpectedDeliveryDt", "ExpectedDeliveryDt")
            tableMapping.ColumnMappings.Add("RiskRecordedDt", "RiskRecordedDt")
            tableMapping.ColumnMappings.Add("CertificationEndDt", "CertificationEndDt")
            tableMapping.ColumnMappings.Add("LastMenstrualPeriod", "LastMenstrualPeriod")
            tableMapping.ColumnMappings.Add("BirthDt", "BirthDt")
            tableMapping.ColumnMappings.Add("GestationalAgeAdjustmentWeek", "GestationalAgeAdjustmentWeek")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [CertificationSnapshot] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [CertificationSnapshot] ([ID], [FMem_ID], [HeightInches], [BirthHeigh"& _ 
                "tInches], [BirthWeightLBS], [GestationalAgeAdjustmentWeek], [WeightLBS], [AnthSt"& _ 
                "fpID], [ApplicationTypeCd], [Hematocrit], [Hemoglobin], [NoTestPerformedCd], [BW"& _ 
                "StfpID], [BFRecordedDt], [BFEverIn], [BFNowIn], [BFActionCd], [CertStfpID], [Cer"& _ 
                "tTypeCd], [CertificationCategoryCd], [City], [CountyNm], [State], [StreetAddrLin"& _ 
                "e1], [ZipCode], [FFMemberID], [FirstName], [LastName], [PGFirstName], [PGLastNam"& _ 
                "e], [IncomeFamilyDesc], [TotalYearlyIncomeAmt], [HouseholdSizeNr], [ProofOfAddre"& _ 
                "ssCd], [ProofOfIncCd], [IncStfpID], [ApplyIn], [RegisterIn], [FIIssuanceCd], [Hi"& _ 
                "spanicIn], [SexCd], [FoodStampIn], [MedicalAssistanceIn], [MedicalAssistanceID],"& _ 
                " [EligStfpID], [ParticipantTypeCd], [PhysicallySeenCd], [ProofOfAdjunctEligCd], ["& _ 
                "ProofOfIdentityCd], [IDStfpID], [TANFIn], [PrepregnancyWtLB], [PregnancyWeightGa"& _ 
                "in], [Risks], [HighRiskIn], [Priority], [Races], [ModelRxName], [InsertStfpID], ["& _ 
                "InsertDt], [AnthCollectedDt], [AnthRecordedDt], [ApplicationDt], [VOCLastCertBeg"& _ 
                "Dt], [VOCLastCertEndDt], [CollectionDt], [BWRecordedDt], [CategoricalEligibility"& _ 
                "EndDt], [CertificationStartDt], [FAddEffectiveDt], [ResidencyRecordedDt], [IncDet"& _ 
                "ailRecordedDt], [MVRecordedDt], [PTypRecordedDt], [EligRecordedDt], [ActualDeliv"& _ 
                "eryDt], [PregEffectiveDt], [ExpectedDeliveryDt], [RiskRecordedDt], [Certificatio"& _ 
                "nEndDt], [LastMenstrualPeriod], [BirthDt]) VALUES (@ID, @FMem_ID, @HeightInches,"& _ 
                " @BirthHeightInches, @BirthWeightLBS, @GestationalAgeAdjustmentWeek, @WeightLBS,"& _ 
                " @AnthStfpID, @ApplicationTypeCd, @Hematocrit, @Hemoglobin, @NoTestPerformedCd, @"& _ 
                "BWStfpID, @BFRecordedDt, @BFEverIn, @BFNowIn, @BFActionCd, @CertStfpID, @CertType"& _ 
                "Cd, @CertificationCategoryCd, @City, @CountyNm, @State, @StreetAddrLine1, @ZipCo"& _ 
                "de, @FFMemberID, @FirstName, @LastName, @PGFirstName, @PGLastName, @IncomeFamily"& _ 
                "Desc, @TotalYearlyIncomeAmt, @HouseholdSizeNr, @ProofOfAddressCd, @ProofOfIncCd,"& _ 
                " @IncStfpID, @ApplyIn, @RegisterIn, @FIIssuanceCd, @HispanicIn, @SexCd, @FoodStam"& _ 
                "pIn, @MedicalAssistanceIn, @MedicalAssistanceID, @EligStfpID, @ParticipantTypeCd"& _ 
                ", @PhysicallySeenCd, @ProofOfAdjunctEligCd, @ProofOfIdentityCd, @IDStfpID, @TANF"& _ 
                "In, @PrepregnancyWtLB, @PregnancyWeightGain, @Risks, @HighRiskIn, @Priority, @Ra"& _ 
                "ces, @ModelRxName, @InsertStfpID, @InsertDt, @AnthCollectedDt, @AnthRecordedDt, "& _ 
                "@ApplicationDt, @VOCLastCertBegDt, @VOCLastCertEndDt, @CollectionDt, @BWRecordedD"& _ 
                "t, @CategoricalEligibilityEndDt, @CertificationStartDt, @FAddEffectiveDt, @Resid"& _ 
                "encyRecordedDt, @IncDetailRecordedDt, @MVRecordedDt, @PTypRecordedDt, @EligRecor"& _ 
                "dedDt, @ActualDeliveryDt, @PregEffectiveDt, @ExpectedDeliveryDt, @RiskRecordedDt"& _ 
                ", @CertificationEndDt, @LastMenstrualPeriod, @BirthDt)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FMem_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FMem_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HeightInches", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 3, "HeightInches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BirthHeightInches", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 3, "BirthHeightInches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BirthWeightLBS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 4, "BirthWeightLBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GestationalAgeAdjustmentWeek", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 1, "GestationalAgeAdjustmentWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WeightLBS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 4, "WeightLBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnthStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnthStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApplicationTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApplicationTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hematocrit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 3, "Hematocrit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hemoglobin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 3, "Hemoglobin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoTestPerformedCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoTestPerformedCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BWStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BWStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFEverIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFEverIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFNowIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFNowIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFActionCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFActionCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificationCategoryCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificationCategoryCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@City", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CountyNm", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CountyNm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@State", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StreetAddrLine1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StreetAddrLine1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZipCode", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZipCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FFMemberID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FFMemberID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PGFirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PGFirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PGLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PGLastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncomeFamilyDesc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncomeFamilyDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalYearlyIncomeAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 2, "TotalYearlyIncomeAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseholdSizeNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseholdSizeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProofOfAddressCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProofOfAddressCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProofOfIncCd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProofOfIncCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApplyIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApplyIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegisterIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FIIssuanceCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FIIssuanceCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HispanicIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HispanicIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SexCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SexCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FoodStampIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FoodStampIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalAssistanceIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalAssistanceIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalAssistanceID", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalAssistanceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EligStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EligStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParticipantTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParticipantTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PhysicallySeenCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PhysicallySeenCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProofOfAdjunctEligCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProofOfAdjunctEligCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProofOfIdentityCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProofOfIdentityCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TANFIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TANFIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrepregnancyWtLB", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 4, "PrepregnancyWtLB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PregnancyWeightGain", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 4, "PregnancyWeightGain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Risks", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Risks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HighRiskIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HighRiskIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Priority", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Priority", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Races", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Races", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModelRxName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModelRxName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnthCollectedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnthCollectedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnthRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnthRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApplicationDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApplicationDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VOCLastCertBegDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VOCLastCertBegDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VOCLastCertEndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VOCLastCertEndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CollectionDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CollectionDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BWRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BWRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoricalEligibilityEndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoricalEligibilityEndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificationStartDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificationStartDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FAddEffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FAddEffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResidencyRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResidencyRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncDetailRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncDetailRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MVRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PTypRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PTypRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EligRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EligRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActualDeliveryDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActualDeliveryDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PregEffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PregEffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpectedDeliveryDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpectedDeliveryDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RiskRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RiskRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificationEndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificationEndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastMenstrualPeriod", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastMenstrualPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BirthDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BirthDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [CertificationSnapshot] SET [ID] = @ID, [FMem_ID] = @FMem_ID, [HeightInch"& _ 
                "es] = @HeightInches, [BirthHeightInches] = @BirthHeightInches, [BirthWeightLBS] "& _ 
                "= @BirthWeightLBS, [GestationalAgeAdjustmentWeek] = @GestationalAgeAdjustmentWee"& _ 
                "k, [WeightLBS] = @WeightLBS, [AnthStfpID] = @AnthStfpID, [ApplicationTypeCd] = @A"& _ 
                "pplicationTypeCd, [Hematocrit] = @Hematocrit, [Hemoglobin] = @Hemoglobin, [NoTest"& _ 
                "PerformedCd] = @NoTestPerformedCd, [BWStfpID] = @BWStfpID, [BFRecordedDt] = @BFR"& _ 
                "ecordedDt, [BFEverIn] = @BFEverIn, [BFNowIn] = @BFNowIn, [BFActionCd] = @BFActio"& _ 
                "nCd, [CertStfpID] = @CertStfpID, [CertTypeCd] = @CertTypeCd, [CertificationCatego"& _ 
                "ryCd] = @CertificationCategoryCd, [City] = @City, [CountyNm] = @CountyNm, [State"& _ 
                "] = @State, [StreetAddrLine1] = @StreetAddrLine1, [ZipCode] = @ZipCode, [FFMembe"& _ 
                "rID] = @FFMemberID, [FirstName] = @FirstName, [LastName] = @LastName, [PGFirstNa"& _ 
                "me] = @PGFirstName, [PGLastName] = @PGLastName, [IncomeFamilyDesc] = @IncomeFami"& _ 
                "lyDesc, [TotalYearlyIncomeAmt] = @TotalYearlyIncomeAmt, [HouseholdSizeNr] = @Hou"& _ 
                "seholdSizeNr, [ProofOfAddressCd] = @ProofOfAddressCd, [ProofOfIncCd] = @ProofOfI"& _ 
                "ncCd, [IncStfpID] = @IncStfpID, [ApplyIn] = @ApplyIn, [RegisterIn] = @RegisterIn,"& _ 
                " [FIIssuanceCd] = @FIIssuanceCd, [HispanicIn] = @HispanicIn, [SexCd] = @SexCd, [F"& _ 
                "oodStampIn] = @FoodStampIn, [MedicalAssistanceIn] = @MedicalAssistanceIn, [Medica"& _ 
                "lAssistanceID] = @MedicalAssistanceID, [EligStfpID] = @EligStfpID, [ParticipantT"& _ 
                "ypeCd] = @ParticipantTypeCd, [PhysicallySeenCd] = @PhysicallySeenCd, [ProofOfAdj"& _ 
                "unctEligCd] = @ProofOfAdjunctEligCd, [ProofOfIdentityCd] = @ProofOfIdentityCd, ["& _ 
                "IDStfpID] = @IDStfpID, [TANFIn] = @TANFIn, [PrepregnancyWtLB] = @PrepregnancyWtL"& _ 
                "B, [PregnancyWeightGain] = @PregnancyWeightGain, [Risks] = @Risks, [HighRiskIn] ="& _ 
                " @HighRiskIn, [Priority] = @Priority, [Races] = @Races, [ModelRxName] = @ModelRx"& _ 
                "Name, [InsertStfpID] = @InsertStfpID, [InsertDt] = @InsertDt, [AnthCollectedDt] "& _ 
                "= @AnthCollectedDt, [AnthRecordedDt] = @AnthRecordedDt, [ApplicationDt] = @Appli"& _ 
                "cationDt, [VOCLastCertBegDt] = @VOCLastCertBegDt, [VOCLastCertEndDt] = @VOCLastCe"& _ 
                "rtEndDt, [CollectionDt] = @CollectionDt, [BWRecordedDt] = @BWRecordedDt, [Categor"& _ 
                "icalEligibilityEndDt] = @CategoricalEligibilityEndDt, [CertificationStartDt] = @C"& _ 
                "ertificationStartDt, [FAddEffectiveDt] = @FAddEffectiveDt, [ResidencyRecordedDt] "& _ 
                "= @ResidencyRecordedDt, [IncDetailRecordedDt] = @IncDetailRecordedDt, [MVRecorded"& _ 
                "Dt] = @MVRecordedDt, [PTypRecordedDt] = @PTypRecordedDt, [EligRecordedDt] = @Elig"& _ 
                "RecordedDt, [ActualDeliveryDt] = @ActualDeliveryDt, [PregEffectiveDt] = @PregEffe"& _ 
                "ctiveDt, [ExpectedDeliveryDt] = @ExpectedDeliveryDt, [RiskRecordedDt] = @RiskReco"& _ 
                "rdedDt, [CertificationEndDt] = @CertificationEndDt, [LastMenstrualPeriod] = @Last"& _ 
                "MenstrualPeriod, [BirthDt] = @BirthDt WHERE (([ID] = @Original_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FMem_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FMem_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HeightInches", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 3, "HeightInches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BirthHeightInches", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 3, "BirthHeightInches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BirthWeightLBS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 4, "BirthWeightLBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GestationalAgeAdjustmentWeek", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 1, "GestationalAgeAdjustmentWeek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WeightLBS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 4, "WeightLBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnthStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnthStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApplicationTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApplicationTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hematocrit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 3, "Hematocrit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hemoglobin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 3, "Hemoglobin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoTestPerformedCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoTestPerformedCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BWStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BWStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFEverIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFEverIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFNowIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFNowIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFActionCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFActionCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificationCategoryCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificationCategoryCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@City", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CountyNm", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CountyNm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@State", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StreetAddrLine1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StreetAddrLine1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZipCode", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZipCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FFMemberID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FFMemberID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PGFirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PGFirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PGLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PGLastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncomeFamilyDesc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncomeFamilyDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalYearlyIncomeAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 2, "TotalYearlyIncomeAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseholdSizeNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseholdSizeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProofOfAddressCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProofOfAddressCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProofOfIncCd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProofOfIncCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApplyIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApplyIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegisterIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FIIssuanceCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FIIssuanceCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HispanicIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HispanicIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SexCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SexCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FoodStampIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FoodStampIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalAssistanceIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalAssistanceIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalAssistanceID", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalAssistanceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EligStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EligStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParticipantTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParticipantTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PhysicallySeenCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PhysicallySeenCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProofOfAdjunctEligCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProofOfAdjunctEligCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProofOfIdentityCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProofOfIdentityCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TANFIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TANFIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrepregnancyWtLB", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 4, "PrepregnancyWtLB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PregnancyWeightGain", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 4, "PregnancyWeightGain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Risks", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Risks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HighRiskIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HighRiskIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Priority", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Priority", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Races", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Races", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModelRxName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModelRxName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnthCollectedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnthCollectedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnthRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnthRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApplicationDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApplicationDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VOCLastCertBegDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VOCLastCertBegDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VOCLastCertEndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VOCLastCertEndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CollectionDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CollectionDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BWRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BWRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoricalEligibilityEndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoricalEligibilityEndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificationStartDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificationStartDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FAddEffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FAddEffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResidencyRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResidencyRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncDetailRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncDetailRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MVRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PTypRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PTypRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EligRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EligRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActualDeliveryDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActualDeliveryDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PregEffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PregEffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpectedDeliveryDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpectedDeliveryDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RiskRecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RiskRecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificationEndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificationEndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastMenstrualPeriod", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastMenstrualPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BirthDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BirthDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.WICConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ID, FMem_ID, HeightInches, BirthHeightInches, BirthWeightLBS, Gest"& _ 
                "ationalAgeAdjustmentWeek, WeightLBS, AnthStfpID, ApplicationTypeCd, Hematocrit, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Hemoglobin, NoTestPerformedCd, BWStfpID, BFRecordedDt, B"& _ 
                "FEverIn, BFNowIn, BFActionCd, CertStfpID, CertTypeCd, CertificationCategoryCd, Ci"& _ 
                "ty, CountyNm, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         State, StreetAddrLine1, ZipC"& _ 
                "ode, FFMemberID, FirstName, LastName, PGFirstName, PGLastName, IncomeFamilyDesc, "& _ 
                "TotalYearlyIncomeAmt, HouseholdSizeNr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         ProofOfAddressCd, ProofOfInc"& _ 
                "Cd, IncStfpID, ApplyIn, RegisterIn, FIIssuanceCd, HispanicIn, SexCd, FoodStampIn,"& _ 
                " MedicalAssistanceIn, MedicalAssistanceID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         EligStfpID,"& _ 
                " ParticipantTypeCd, PhysicallySeenCd, ProofOfAdjunctEligCd, ProofOfIdentityCd, ID"& _ 
                "StfpID, TANFIn, PrepregnancyWtLB, PregnancyWeightGain, Risks, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         H"& _ 
                "ighRiskIn, Priority, Races, ModelRxName, InsertStfpID, InsertDt, AnthCollectedDt"& _ 
                ", AnthRecordedDt, ApplicationDt, VOCLastCertBegDt, VOCLastCertEndDt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "   CollectionDt, BWRecordedDt, CategoricalEligibilityEndDt, CertificationStartDt,"& _ 
                " FAddEffectiveDt, ResidencyRecordedDt, IncDetailRecordedDt, MVRecordedDt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         "& _ 
                "                PTypRecordedDt, EligRecordedDt, ActualDeliveryDt, PregEffectiveDt,"& _ 
                " ExpectedDeliveryDt, RiskRecordedDt, CertificationEndDt, LastMenstrualPeriod, Bi"& _ 
                "rthDt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            CertificationSnapshot" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (FM"& _ 
                "em_ID = @Id)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Id", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "FMem_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.usp_GetCertificationSnapshots"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ids", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BenefitFamilyDataset.CertificationSnapshotDataTable, ByVal Id As Global.System.Nullable(Of System.Guid)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Id.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Id.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByIds(ByVal dataTable As BenefitFamilyDataset.CertificationSnapshotDataTable, ByVal Ids As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Ids Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Ids,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BenefitFamilyDataset.CertificationSnapshotDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BenefitFamilyDataset) As Integer
            Return Me.Adapter.Update(dataSet, "CertificationSnapshot")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal FMem_ID As Global.System.Nullable(Of System.Guid), ByVal HeightInches As Global.System.Nullable(Of Decimal), ByVal BirthHeightInches As Global.System.Nullable(Of Decimal), ByVal BirthWeightLBS As Global.System.Nullable(Of Decimal), ByVal GestationalAgeAdjustmentWeek As Global.System.Nullable(Of Decimal), ByVal WeightLBS As Global.System.Nullable(Of Decimal), ByVal AnthStfpID As Global.System.Nullable(Of System.Guid), ByVal ApplicationTypeCd As String, ByVal Hematocrit As Global.System.Nullable(Of Decimal), ByVal Hemoglobin As Global.System.Nullable(Of Decimal), ByVal NoTestPerformedCd As String, ByVal BWStfpID As Global.System.Nullable(Of System.Guid), ByVal BFRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BFEverIn As Boolean, ByVal BFNowIn As Boolean, ByVal BFActionCd As String, ByVal CertStfpID As Global.System.Nullable(Of System.Guid), ByVal CertTypeCd As String, ByVal CertificationCategoryCd As String, ByVal City As String, ByVal CountyNm As String, ByVal State As String, ByVal StreetAddrLine1 As String, ByVal ZipCode As String, ByVal FFMemberID As Global.System.Nullable(Of Integer), ByVal FirstName As String, ByVal LastName As String, ByVal PGFirstName As String, ByVal PGLastName As String, ByVal IncomeFamilyDesc As String, ByVal TotalYearlyIncomeAmt As Global.System.Nullable(Of Decimal), ByVal HouseholdSizeNr As Global.System.Nullable(Of Short), ByVal ProofOfAddressCd As String, ByVal ProofOfIncCd As String, ByVal IncStfpID As Global.System.Nullable(Of System.Guid), ByVal ApplyIn As Global.System.Nullable(Of Boolean), ByVal RegisterIn As Boolean, ByVal FIIssuanceCd As String, ByVal HispanicIn As Global.System.Nullable(Of Boolean), ByVal SexCd As String, ByVal FoodStampIn As Boolean, ByVal MedicalAssistanceIn As Boolean, ByVal MedicalAssistanceID As String, ByVal EligStfpID As Global.System.Nullable(Of System.Guid), ByVal ParticipantTypeCd As String, ByVal PhysicallySeenCd As String, ByVal ProofOfAdjunctEligCd As String, ByVal ProofOfIdentityCd As String, ByVal IDStfpID As Global.System.Nullable(Of System.Guid), ByVal TANFIn As Boolean, ByVal PrepregnancyWtLB As Global.System.Nullable(Of Decimal), ByVal PregnancyWeightGain As Global.System.Nullable(Of Decimal), ByVal Risks As String, ByVal HighRiskIn As Boolean, ByVal Priority As Global.System.Nullable(Of Byte), ByVal Races As String, ByVal ModelRxName As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal AnthCollectedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal AnthRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ApplicationDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VOCLastCertBegDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VOCLastCertEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CollectionDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BWRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CategoricalEligibilityEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CertificationStartDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal FAddEffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ResidencyRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal IncDetailRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal MVRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal PTypRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EligRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ActualDeliveryDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal PregEffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ExpectedDeliveryDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RiskRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CertificationEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal LastMenstrualPeriod As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BirthDt As Global.System.Nullable(Of Global.System.DateTimeOffset)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (FMem_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FMem_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (HeightInches.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HeightInches.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (BirthHeightInches.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BirthHeightInches.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (BirthWeightLBS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BirthWeightLBS.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (GestationalAgeAdjustmentWeek.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(GestationalAgeAdjustmentWeek.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WeightLBS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(WeightLBS.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (AnthStfpID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AnthStfpID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ApplicationTypeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ApplicationTypeCd,String)
            End If
            If (Hematocrit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Hematocrit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Hemoglobin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Hemoglobin.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (NoTestPerformedCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(NoTestPerformedCd,String)
            End If
            If (BWStfpID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BWStfpID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (BFRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(BFRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(BFEverIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(BFNowIn,Boolean)
            If (BFActionCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(BFActionCd,String)
            End If
            If (CertStfpID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CertStfpID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CertTypeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CertTypeCd,String)
            End If
            If (CertificationCategoryCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CertificationCategoryCd,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(City,String)
            End If
            If (CountyNm Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CountyNm,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(State,String)
            End If
            If (StreetAddrLine1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(StreetAddrLine1,String)
            End If
            If (ZipCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ZipCode,String)
            End If
            If (FFMemberID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(FFMemberID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(LastName,String)
            End If
            If (PGFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PGFirstName,String)
            End If
            If (PGLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PGLastName,String)
            End If
            If (IncomeFamilyDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(IncomeFamilyDesc,String)
            End If
            If (TotalYearlyIncomeAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(TotalYearlyIncomeAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (HouseholdSizeNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(HouseholdSizeNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ProofOfAddressCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ProofOfAddressCd,String)
            End If
            If (ProofOfIncCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ProofOfIncCd,String)
            End If
            If (IncStfpID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(IncStfpID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ApplyIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ApplyIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(RegisterIn,Boolean)
            If (FIIssuanceCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FIIssuanceCd,String)
            End If
            If (HispanicIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(HispanicIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SexCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(SexCd,String)
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(FoodStampIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(MedicalAssistanceIn,Boolean)
            If (MedicalAssistanceID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MedicalAssistanceID,String)
            End If
            If (EligStfpID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(EligStfpID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ParticipantTypeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ParticipantTypeCd,String)
            End If
            If (PhysicallySeenCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PhysicallySeenCd,String)
            End If
            If (ProofOfAdjunctEligCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ProofOfAdjunctEligCd,String)
            End If
            If (ProofOfIdentityCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ProofOfIdentityCd,String)
            End If
            If (IDStfpID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(IDStfpID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(TANFIn,Boolean)
            If (PrepregnancyWtLB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PrepregnancyWtLB.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PregnancyWeightGain.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PregnancyWeightGain.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Risks Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Risks,String)
            End If
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(HighRiskIn,Boolean)
            If (Priority.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Priority.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Races Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Races,String)
            End If
            If (ModelRxName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ModelRxName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(InsertDt,Date)
            If (AnthCollectedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(AnthCollectedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (AnthRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(AnthRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ApplicationDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ApplicationDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (VOCLastCertBegDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(VOCLastCertBegDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (VOCLastCertEndDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(VOCLastCertEndDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (CollectionDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(CollectionDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (BWRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(BWRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (CategoricalEligibilityEndDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(CategoricalEligibilityEndDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (CertificationStartDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(CertificationStartDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (FAddEffectiveDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(FAddEffectiveDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ResidencyRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ResidencyRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (IncDetailRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(IncDetailRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (MVRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(MVRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PTypRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(PTypRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (EligRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(EligRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (ActualDeliveryDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(ActualDeliveryDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (PregEffectiveDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(PregEffectiveDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ExpectedDeliveryDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(ExpectedDeliveryDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (RiskRecordedDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(RiskRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (CertificationEndDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(CertificationEndDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (LastMenstrualPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(LastMenstrualPeriod.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (BirthDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(BirthDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal FMem_ID As Global.System.Nullable(Of System.Guid), ByVal HeightInches As Global.System.Nullable(Of Decimal), ByVal BirthHeightInches As Global.System.Nullable(Of Decimal), ByVal BirthWeightLBS As Global.System.Nullable(Of Decimal), ByVal GestationalAgeAdjustmentWeek As Global.System.Nullable(Of Decimal), ByVal WeightLBS As Global.System.Nullable(Of Decimal), ByVal AnthStfpID As Global.System.Nullable(Of System.Guid), ByVal ApplicationTypeCd As String, ByVal Hematocrit As Global.System.Nullable(Of Decimal), ByVal Hemoglobin As Global.System.Nullable(Of Decimal), ByVal NoTestPerformedCd As String, ByVal BWStfpID As Global.System.Nullable(Of System.Guid), ByVal BFRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BFEverIn As Boolean, ByVal BFNowIn As Boolean, ByVal BFActionCd As String, ByVal CertStfpID As Global.System.Nullable(Of System.Guid), ByVal CertTypeCd As String, ByVal CertificationCategoryCd As String, ByVal City As String, ByVal CountyNm As String, ByVal State As String, ByVal StreetAddrLine1 As String, ByVal ZipCode As String, ByVal FFMemberID As Global.System.Nullable(Of Integer), ByVal FirstName As String, ByVal LastName As String, ByVal PGFirstName As String, ByVal PGLastName As String, ByVal IncomeFamilyDesc As String, ByVal TotalYearlyIncomeAmt As Global.System.Nullable(Of Decimal), ByVal HouseholdSizeNr As Global.System.Nullable(Of Short), ByVal ProofOfAddressCd As String, ByVal ProofOfIncCd As String, ByVal IncStfpID As Global.System.Nullable(Of System.Guid), ByVal ApplyIn As Global.System.Nullable(Of Boolean), ByVal RegisterIn As Boolean, ByVal FIIssuanceCd As String, ByVal HispanicIn As Global.System.Nullable(Of Boolean), ByVal SexCd As String, ByVal FoodStampIn As Boolean, ByVal MedicalAssistanceIn As Boolean, ByVal MedicalAssistanceID As String, ByVal EligStfpID As Global.System.Nullable(Of System.Guid), ByVal ParticipantTypeCd As String, ByVal PhysicallySeenCd As String, ByVal ProofOfAdjunctEligCd As String, ByVal ProofOfIdentityCd As String, ByVal IDStfpID As Global.System.Nullable(Of System.Guid), ByVal TANFIn As Boolean, ByVal PrepregnancyWtLB As Global.System.Nullable(Of Decimal), ByVal PregnancyWeightGain As Global.System.Nullable(Of Decimal), ByVal Risks As String, ByVal HighRiskIn As Boolean, ByVal Priority As Global.System.Nullable(Of Byte), ByVal Races As String, ByVal ModelRxName As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal AnthCollectedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal AnthRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ApplicationDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VOCLastCertBegDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VOCLastCertEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CollectionDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BWRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CategoricalEligibilityEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CertificationStartDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal FAddEffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ResidencyRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal IncDetailRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal MVRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal PTypRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EligRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ActualDeliveryDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal PregEffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ExpectedDeliveryDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RiskRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CertificationEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal LastMenstrualPeriod As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BirthDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal Original_ID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (FMem_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FMem_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (HeightInches.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(HeightInches.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (BirthHeightInches.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BirthHeightInches.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (BirthWeightLBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BirthWeightLBS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (GestationalAgeAdjustmentWeek.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(GestationalAgeAdjustmentWeek.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WeightLBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(WeightLBS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (AnthStfpID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AnthStfpID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ApplicationTypeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ApplicationTypeCd,String)
            End If
            If (Hematocrit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Hematocrit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Hemoglobin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Hemoglobin.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (NoTestPerformedCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(NoTestPerformedCd,String)
            End If
            If (BWStfpID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(BWStfpID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (BFRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(BFRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(BFEverIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(BFNowIn,Boolean)
            If (BFActionCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(BFActionCd,String)
            End If
            If (CertStfpID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CertStfpID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CertTypeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CertTypeCd,String)
            End If
            If (CertificationCategoryCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CertificationCategoryCd,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(City,String)
            End If
            If (CountyNm Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CountyNm,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(State,String)
            End If
            If (StreetAddrLine1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(StreetAddrLine1,String)
            End If
            If (ZipCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ZipCode,String)
            End If
            If (FFMemberID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(FFMemberID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(LastName,String)
            End If
            If (PGFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PGFirstName,String)
            End If
            If (PGLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PGLastName,String)
            End If
            If (IncomeFamilyDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(IncomeFamilyDesc,String)
            End If
            If (TotalYearlyIncomeAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TotalYearlyIncomeAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (HouseholdSizeNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(HouseholdSizeNr.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ProofOfAddressCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ProofOfAddressCd,String)
            End If
            If (ProofOfIncCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ProofOfIncCd,String)
            End If
            If (IncStfpID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(IncStfpID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ApplyIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ApplyIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(RegisterIn,Boolean)
            If (FIIssuanceCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(FIIssuanceCd,String)
            End If
            If (HispanicIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(HispanicIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SexCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(SexCd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(FoodStampIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(MedicalAssistanceIn,Boolean)
            If (MedicalAssistanceID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(MedicalAssistanceID,String)
            End If
            If (EligStfpID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(EligStfpID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ParticipantTypeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ParticipantTypeCd,String)
            End If
            If (PhysicallySeenCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(PhysicallySeenCd,String)
            End If
            If (ProofOfAdjunctEligCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ProofOfAdjunctEligCd,String)
            End If
            If (ProofOfIdentityCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(ProofOfIdentityCd,String)
            End If
            If (IDStfpID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(IDStfpID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(TANFIn,Boolean)
            If (PrepregnancyWtLB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PrepregnancyWtLB.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PregnancyWeightGain.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PregnancyWeightGain.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Risks Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Risks,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(HighRiskIn,Boolean)
            If (Priority.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Priority.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Races Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Races,String)
            End If
            If (ModelRxName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ModelRxName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(InsertDt,Date)
            If (AnthCollectedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(AnthCollectedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (AnthRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(AnthRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ApplicationDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ApplicationDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (VOCLastCertBegDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(VOCLastCertBegDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (VOCLastCertEndDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(VOCLastCertEndDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (CollectionDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(CollectionDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (BWRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(BWRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (CategoricalEligibilityEndDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(CategoricalEligibilityEndDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (CertificationStartDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(CertificationStartDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (FAddEffectiveDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(FAddEffectiveDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ResidencyRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(ResidencyRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (IncDetailRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(IncDetailRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (MVRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(MVRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PTypRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PTypRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (EligRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(EligRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (ActualDeliveryDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(ActualDeliveryDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (PregEffectiveDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(PregEffectiveDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ExpectedDeliveryDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(ExpectedDeliveryDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (RiskRecordedDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(RiskRecordedDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (CertificationEndDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(CertificationEndDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (LastMenstrualPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(LastMenstrualPeriod.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (BirthDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(BirthDt.Value,System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_ID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FMem_ID As Global.System.Nullable(Of System.Guid), ByVal HeightInches As Global.System.Nullable(Of Decimal), ByVal BirthHeightInches As Global.System.Nullable(Of Decimal), ByVal BirthWeightLBS As Global.System.Nullable(Of Decimal), ByVal GestationalAgeAdjustmentWeek As Global.System.Nullable(Of Decimal), ByVal WeightLBS As Global.System.Nullable(Of Decimal), ByVal AnthStfpID As Global.System.Nullable(Of System.Guid), ByVal ApplicationTypeCd As String, ByVal Hematocrit As Global.System.Nullable(Of Decimal), ByVal Hemoglobin As Global.System.Nullable(Of Decimal), ByVal NoTestPerformedCd As String, ByVal BWStfpID As Global.System.Nullable(Of System.Guid), ByVal BFRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BFEverIn As Boolean, ByVal BFNowIn As Boolean, ByVal BFActionCd As String, ByVal CertStfpID As Global.System.Nullable(Of System.Guid), ByVal CertTypeCd As String, ByVal CertificationCategoryCd As String, ByVal City As String, ByVal CountyNm As String, ByVal State As String, ByVal StreetAddrLine1 As String, ByVal ZipCode As String, ByVal FFMemberID As Global.System.Nullable(Of Integer), ByVal FirstName As String, ByVal LastName As String, ByVal PGFirstName As String, ByVal PGLastName As String, ByVal IncomeFamilyDesc As String, ByVal TotalYearlyIncomeAmt As Global.System.Nullable(Of Decimal), ByVal HouseholdSizeNr As Global.System.Nullable(Of Short), ByVal ProofOfAddressCd As String, ByVal ProofOfIncCd As String, ByVal IncStfpID As Global.System.Nullable(Of System.Guid), ByVal ApplyIn As Global.System.Nullable(Of Boolean), ByVal RegisterIn As Boolean, ByVal FIIssuanceCd As String, ByVal HispanicIn As Global.System.Nullable(Of Boolean), ByVal SexCd As String, ByVal FoodStampIn As Boolean, ByVal MedicalAssistanceIn As Boolean, ByVal MedicalAssistanceID As String, ByVal EligStfpID As Global.System.Nullable(Of System.Guid), ByVal ParticipantTypeCd As String, ByVal PhysicallySeenCd As String, ByVal ProofOfAdjunctEligCd As String, ByVal ProofOfIdentityCd As String, ByVal IDStfpID As Global.System.Nullable(Of System.Guid), ByVal TANFIn As Boolean, ByVal PrepregnancyWtLB As Global.System.Nullable(Of Decimal), ByVal PregnancyWeightGain As Global.System.Nullable(Of Decimal), ByVal Risks As String, ByVal HighRiskIn As Boolean, ByVal Priority As Global.System.Nullable(Of Byte), ByVal Races As String, ByVal ModelRxName As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal AnthCollectedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal AnthRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ApplicationDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VOCLastCertBegDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VOCLastCertEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CollectionDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BWRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CategoricalEligibilityEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CertificationStartDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal FAddEffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ResidencyRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal IncDetailRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal MVRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal PTypRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EligRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ActualDeliveryDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal PregEffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ExpectedDeliveryDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RiskRecordedDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal CertificationEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal LastMenstrualPeriod As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BirthDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal Original_ID As System.Guid) As Integer
            Return Me.Update(Original_ID, FMem_ID, HeightInches, BirthHeightInches, BirthWeightLBS, GestationalAgeAdjustmentWeek, WeightLBS, AnthStfpID, ApplicationTypeCd, Hematocrit, Hemoglobin, NoTestPerformedCd, BWStfpID, BFRecordedDt, BFEverIn, BFNowIn, BFActionCd, CertStfpID, CertTypeCd, CertificationCategoryCd, City, CountyNm, State, StreetAddrLine1, ZipCode, FFMemberID, FirstName, LastName, PGFirstName, PGLastName, IncomeFamilyDesc, TotalYearlyIncomeAmt, HouseholdSizeNr, ProofOfAddressCd, ProofOfIncCd, IncStfpID, ApplyIn, RegisterIn, FIIssuanceCd, HispanicIn, SexCd, FoodStampIn, MedicalAssistanceIn, MedicalAssistanceID, EligStfpID, ParticipantTypeCd, PhysicallySeenCd, ProofOfAdjunctEligCd, ProofOfIdentityCd, IDStfpID, TANFIn, PrepregnancyWtLB, PregnancyWeightGain, Risks, HighRiskIn, Priority, Races, ModelRxName, InsertStfpID, InsertDt, AnthCollectedDt, AnthRecordedDt, ApplicationDt, VOCLastCertBegDt, VOCLastCertEndDt, CollectionDt, BWRecordedDt, CategoricalEligibilityEndDt, CertificationStartDt, FAddEffectiveDt, ResidencyRecordedDt, IncDetailRecordedDt, MVRecordedDt, PTypRecordedDt, EligRecordedDt, ActualDeliveryDt, PregEffectiveDt, ExpectedDeliveryDt, RiskRecordedDt, CertificationEndDt, LastMenstrualPeriod, BirthDt, Original_ID)
        End Function
    End Class
    
End Namespace
