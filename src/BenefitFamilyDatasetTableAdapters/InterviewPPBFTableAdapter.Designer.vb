Option Strict Off
Option Explicit On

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
    Public Class InterviewPPBFTableAdapter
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
            tableMapping.DataSetTable = "InterviewPPBF"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Part_ID", "Part_ID")
            tableMapping.ColumnMappings.Add("BFSupportTextbox1", "BFSupportTextbox1")
            tableMapping.ColumnMappings.Add("BFSupportTextbox2", "BFSupportTextbox2")
            tableMapping.ColumnMappings.Add("BFSupportTextbox3", "BFSupportTextbox3")
            tableMapping.ColumnMappings.Add("WorkIn", "WorkIn")
            tableMapping.ColumnMappings.Add("BFSupportTextbox4", "BFSupportTextbox4")
            tableMapping.ColumnMappings.Add("HealthMedicalTextbox1", "HealthMedicalTextbox1")
            tableMapping.ColumnMappings.Add("BFPCInterestIn", "BFPCInterestIn")
            tableMapping.ColumnMappings.Add("HealthMedicalTextbox2", "HealthMedicalTextbox2")
            tableMapping.ColumnMappings.Add("MedicalConditionIn", "MedicalConditionIn")
            tableMapping.ColumnMappings.Add("FirstPregnancyIn", "FirstPregnancyIn")
            tableMapping.ColumnMappings.Add("PreviousPregnancyNr", "PreviousPregnancyNr")
            tableMapping.ColumnMappings.Add("PreviousLiveBirthNr", "PreviousLiveBirthNr")
            tableMapping.ColumnMappings.Add("Pregnancy20WeekNr", "Pregnancy20WeekNr")
            tableMapping.ColumnMappings.Add("ComplicationsIn", "ComplicationsIn")
            tableMapping.ColumnMappings.Add("HealthMedicalTextbox3", "HealthMedicalTextbox3")
            tableMapping.ColumnMappings.Add("NutritionPracticesTextbox1", "NutritionPracticesTextbox1")
            tableMapping.ColumnMappings.Add("NutritionPracticesTextbox2", "NutritionPracticesTextbox2")
            tableMapping.ColumnMappings.Add("NutritionPracticesTextbox3", "NutritionPracticesTextbox3")
            tableMapping.ColumnMappings.Add("NutritionPracticesTextbox4", "NutritionPracticesTextbox4")
            tableMapping.ColumnMappings.Add("CigarettesPerDayBeforeNr", "CigarettesPerDayBeforeNr")
            tableMapping.ColumnMappings.Add("CigarettesPerDayDuringNr", "CigarettesPerDayDuringNr")
            tableMapping.ColumnMappings.Add("CigarettesPerDayNowNr", "CigarettesPerDayNowNr")
            tableMapping.ColumnMappings.Add("HouseholdSmokeIn", "HouseholdSmokeIn")
            tableMapping.ColumnMappings.Add("DrinksPerWeekBeforeNr", "DrinksPerWeekBeforeNr")
            tableMapping.ColumnMappings.Add("DrinksPerWeekDuringNr", "DrinksPerWeekDuringNr")
            tableMapping.ColumnMappings.Add("DrinkingNowIn", "DrinkingNowIn")
            tableMapping.ColumnMappings.Add("DrinksPerWeekNowNr", "DrinksPerWeekNowNr")
            tableMapping.ColumnMappings.Add("LifeStyleTextbox1", "LifeStyleTextbox1")
            tableMapping.ColumnMappings.Add("SocialEnvironmentTextbox1", "SocialEnvironmentTextbox1")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("ModifyStfpID", "ModifyStfpID")
            tableMapping.ColumnMappings.Add("ModifyDt", "ModifyDt")
            tableMapping.ColumnMappings.Add("ParticipantTypeCd", "ParticipantTypeCd")
            tableMapping.ColumnMappings.Add("RecordedDt", "RecordedDt")
            tableMapping.ColumnMappings.Add("HealthCareProviderIn", "HealthCareProviderIn")
            tableMapping.ColumnMappings.Add("HealthCareProvider", "HealthCareProvider")
            tableMapping.ColumnMappings.Add("NoHCPIn", "NoHCPIn")
            tableMapping.ColumnMappings.Add("DrinksPerDayNowNr", "DrinksPerDayNowNr")
            tableMapping.ColumnMappings.Add("BingeDrinkingIn", "BingeDrinkingIn")
            tableMapping.ColumnMappings.Add("TobaccoUseIn", "TobaccoUseIn")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [InterviewPPBF] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [InterviewPPBF] ([ID], [Part_ID], [BFSupportTextbox1], [BFSupportText"& _ 
                "box2], [BFSupportTextbox3], [WorkIn], [BFSupportTextbox4], [HealthMedicalTextbox1"& _ 
                "], [BFPCInterestIn], [HealthMedicalTextbox2], [MedicalConditionIn], [FirstPregnan"& _ 
                "cyIn], [PreviousPregnancyNr], [PreviousLiveBirthNr], [Pregnancy20WeekNr], [Compli"& _ 
                "cationsIn], [HealthMedicalTextbox3], [NutritionPracticesTextbox1], [NutritionPrac"& _ 
                "ticesTextbox2], [NutritionPracticesTextbox3], [NutritionPracticesTextbox4], [Toba"& _ 
                "ccoUseIn], [CigarettesPerDayBeforeNr], [CigarettesPerDayDuringNr], [CigarettesPe"& _ 
                "rDayNowNr], [HouseholdSmokeIn], [DrinksPerWeekBeforeNr], [DrinksPerWeekDuringNr]"& _ 
                ", [DrinkingNowIn], [DrinksPerWeekNowNr], [LifeStyleTextbox1], [SocialEnvironmentT"& _ 
                "extbox1], [InsertStfpID], [InsertDt], [ModifyStfpID], [ModifyDt], [ParticipantTyp"& _ 
                "eCd], [RecordedDt], [HealthCareProviderIn], [HealthCareProvider], [NoHCPIn], [Dri"& _ 
                "nksPerDayNowNr], [BingeDrinkingIn]) VALUES (@ID, @Part_ID, @BFSupportTextbox1, @"& _ 
                "BFSupportTextbox2, @BFSupportTextbox3, @WorkIn, @BFSupportTextbox4, @HealthMedica"& _ 
                "lTextbox1, @BFPCInterestIn, @HealthMedicalTextbox2, @MedicalConditionIn, @FirstPr"& _ 
                "egnancyIn, @PreviousPregnancyNr, @PreviousLiveBirthNr, @Pregnancy20WeekNr, @Compl"& _ 
                "icationsIn, @HealthMedicalTextbox3, @NutritionPracticesTextbox1, @NutritionPracti"& _ 
                "cesTextbox2, @NutritionPracticesTextbox3, @NutritionPracticesTextbox4, @TobaccoUs"& _ 
                "eIn, @CigarettesPerDayBeforeNr, @CigarettesPerDayDuringNr, @CigarettesPerDayNowNr"& _ 
                ", @HouseholdSmokeIn, @DrinksPerWeekBeforeNr, @DrinksPerWeekDuringNr, @DrinkingNow"& _ 
                "In, @DrinksPerWeekNowNr, @LifeStyleTextbox1, @SocialEnvironmentTextbox1, @InsertS"& _ 
                "tfpID, @InsertDt, @ModifyStfpID, @ModifyDt, @ParticipantTypeCd, @RecordedDt, @Hea"& _ 
                "lthCareProviderIn, @HealthCareProvider, @NoHCPIn, @DrinksPerDayNowNr, @BingeDrink"& _ 
                "ingIn)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Part_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Part_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFSupportTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFSupportTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFSupportTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFSupportTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFSupportTextbox3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFSupportTextbox3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WorkIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFSupportTextbox4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFSupportTextbox4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPCInterestIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPCInterestIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalConditionIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalConditionIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstPregnancyIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstPregnancyIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousPregnancyNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousPregnancyNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousLiveBirthNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousLiveBirthNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregnancy20WeekNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregnancy20WeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplicationsIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplicationsIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TobaccoUseIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TobaccoUseIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayBeforeNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayBeforeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayDuringNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayDuringNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseholdSmokeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseholdSmokeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekBeforeNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekBeforeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekDuringNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekDuringNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinkingNowIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinkingNowIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LifeStyleTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LifeStyleTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SocialEnvironmentTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SocialEnvironmentTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParticipantTypeCd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParticipantTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProviderIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProviderIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProvider", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProvider", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoHCPIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHCPIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerDayNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerDayNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BingeDrinkingIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BingeDrinkingIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [InterviewPPBF] SET [ID] = @ID, [Part_ID] = @Part_ID, [BFSupportTextbox1]"& _ 
                " = @BFSupportTextbox1, [BFSupportTextbox2] = @BFSupportTextbox2, [BFSupportTextbo"& _ 
                "x3] = @BFSupportTextbox3, [WorkIn] = @WorkIn, [BFSupportTextbox4] = @BFSupportTex"& _ 
                "tbox4, [HealthMedicalTextbox1] = @HealthMedicalTextbox1, [BFPCInterestIn] = @BFPC"& _ 
                "InterestIn, [HealthMedicalTextbox2] = @HealthMedicalTextbox2, [MedicalConditionIn"& _ 
                "] = @MedicalConditionIn, [FirstPregnancyIn] = @FirstPregnancyIn, [PreviousPregnan"& _ 
                "cyNr] = @PreviousPregnancyNr, [PreviousLiveBirthNr] = @PreviousLiveBirthNr, [Preg"& _ 
                "nancy20WeekNr] = @Pregnancy20WeekNr, [ComplicationsIn] = @ComplicationsIn, [Healt"& _ 
                "hMedicalTextbox3] = @HealthMedicalTextbox3, [NutritionPracticesTextbox1] = @Nutri"& _ 
                "tionPracticesTextbox1, [NutritionPracticesTextbox2] = @NutritionPracticesTextbox2"& _ 
                ", [NutritionPracticesTextbox3] = @NutritionPracticesTextbox3, [NutritionPractices"& _ 
                "Textbox4] = @NutritionPracticesTextbox4, [TobaccoUseIn] = @TobaccoUseIn, [Cigaret"& _ 
                "tesPerDayBeforeNr] = @CigarettesPerDayBeforeNr, [CigarettesPerDayDuringNr] = @Cig"& _ 
                "arettesPerDayDuringNr, [CigarettesPerDayNowNr] = @CigarettesPerDayNowNr, [Househo"& _ 
                "ldSmokeIn] = @HouseholdSmokeIn, [DrinksPerWeekBeforeNr] = @DrinksPerWeekBeforeNr,"& _ 
                " [DrinksPerWeekDuringNr] = @DrinksPerWeekDuringNr, [DrinkingNowIn] = @DrinkingNow"& _ 
                "In, [DrinksPerWeekNowNr] = @DrinksPerWeekNowNr, [LifeStyleTextbox1] = @LifeStyleT"& _ 
                "extbox1, [SocialEnvironmentTextbox1] = @SocialEnvironmentTextbox1, [InsertStfpID]"& _ 
                " = @InsertStfpID, [InsertDt] = @InsertDt, [ModifyStfpID] = @ModifyStfpID, [ModifyD"& _ 
                "t] = @ModifyDt, [ParticipantTypeCd] = @ParticipantTypeCd, [RecordedDt] = @Recorde"& _ 
                "dDt, [HealthCareProviderIn] = @HealthCareProviderIn, [HealthCareProvider] = @Healt"& _ 
                "hCareProvider, [NoHCPIn] = @NoHCPIn, [DrinksPerDayNowNr] = @DrinksPerDayNowNr, [B"& _ 
                "ingeDrinkingIn] = @BingeDrinkingIn WHERE (([ID] = @Original_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Part_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Part_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFSupportTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFSupportTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFSupportTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFSupportTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFSupportTextbox3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFSupportTextbox3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WorkIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFSupportTextbox4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFSupportTextbox4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPCInterestIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPCInterestIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalConditionIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalConditionIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstPregnancyIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstPregnancyIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousPregnancyNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousPregnancyNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousLiveBirthNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousLiveBirthNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregnancy20WeekNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregnancy20WeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplicationsIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplicationsIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TobaccoUseIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TobaccoUseIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayBeforeNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayBeforeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayDuringNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayDuringNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseholdSmokeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseholdSmokeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekBeforeNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekBeforeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekDuringNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekDuringNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinkingNowIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinkingNowIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LifeStyleTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LifeStyleTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SocialEnvironmentTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SocialEnvironmentTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParticipantTypeCd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParticipantTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProviderIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProviderIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProvider", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProvider", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoHCPIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHCPIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerDayNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerDayNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BingeDrinkingIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BingeDrinkingIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ID, Part_ID, BFSupportTextbox1, BFSupportTextbox2, BFSupportTextbox3, WorkIn, BFSupportTextbox4, HealthMedicalTextbox1, BFPCInterestIn, HealthMedicalTextbox2, MedicalConditionIn, FirstPregnancyIn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PreviousPregnancyNr, PreviousLiveBirthNr, Pregnancy20WeekNr, ComplicationsIn, HealthMedicalTextbox3, NutritionPracticesTextbox1, NutritionPracticesTextbox2, NutritionPracticesTextbox3, NutritionPracticesTextbox4, TobaccoUseIn,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CigarettesPerDayBeforeNr, CigarettesPerDayDuringNr, CigarettesPerDayNowNr, HouseholdSmokeIn, DrinksPerWeekBeforeNr, DrinksPerWeekDuringNr, DrinkingNowIn, DrinksPerWeekNowNr, LifeStyleTextbox1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ParticipantTypeCd, RecordedDt, HealthCareProviderIn, HealthCareProvider, NoHCPIn, DrinksPerDayNowNr, BingeDrinkingIn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            InterviewPPBF"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (Part_ID IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Participant"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (FMem_ID IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                             (SELECT        ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                               FROM            FamilyMember"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                               WHERE        (BFam_ID = @BFam_ID)))))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY RecordedDt DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFam_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BenefitFamilyDataset.InterviewPPBFDataTable, ByVal BFam_ID As System.Guid) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(BFam_ID,System.Guid)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BenefitFamilyDataset.InterviewPPBFDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BenefitFamilyDataset) As Integer
            Return Me.Adapter.Update(dataSet, "InterviewPPBF")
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
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal Part_ID As System.Guid, ByVal BFSupportTextbox1 As String, ByVal BFSupportTextbox2 As String, ByVal BFSupportTextbox3 As String, ByVal WorkIn As Global.System.Nullable(Of Boolean), ByVal BFSupportTextbox4 As String, ByVal HealthMedicalTextbox1 As String, ByVal BFPCInterestIn As Global.System.Nullable(Of Boolean), ByVal HealthMedicalTextbox2 As String, ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean), ByVal FirstPregnancyIn As Global.System.Nullable(Of Boolean), ByVal PreviousPregnancyNr As Global.System.Nullable(Of Byte), ByVal PreviousLiveBirthNr As Global.System.Nullable(Of Byte), ByVal Pregnancy20WeekNr As Global.System.Nullable(Of Byte), ByVal ComplicationsIn As Global.System.Nullable(Of Boolean), ByVal HealthMedicalTextbox3 As String, ByVal NutritionPracticesTextbox1 As String, ByVal NutritionPracticesTextbox2 As String, ByVal NutritionPracticesTextbox3 As String, ByVal NutritionPracticesTextbox4 As String, ByVal TobaccoUseIn As Global.System.Nullable(Of Boolean), ByVal CigarettesPerDayBeforeNr As Global.System.Nullable(Of Byte), ByVal CigarettesPerDayDuringNr As Global.System.Nullable(Of Byte), ByVal CigarettesPerDayNowNr As Global.System.Nullable(Of Byte), ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerWeekBeforeNr As Global.System.Nullable(Of Byte), ByVal DrinksPerWeekDuringNr As Global.System.Nullable(Of Byte), ByVal DrinkingNowIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerWeekNowNr As Global.System.Nullable(Of Byte), ByVal LifeStyleTextbox1 As String, ByVal SocialEnvironmentTextbox1 As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal ParticipantTypeCd As String, ByVal RecordedDt As System.DateTimeOffset, ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProvider As String, ByVal NoHCPIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerDayNowNr As Global.System.Nullable(Of Byte), ByVal BingeDrinkingIn As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Part_ID,System.Guid)
            If (BFSupportTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(BFSupportTextbox1,String)
            End If
            If (BFSupportTextbox2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BFSupportTextbox2,String)
            End If
            If (BFSupportTextbox3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BFSupportTextbox3,String)
            End If
            If (WorkIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(WorkIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (BFSupportTextbox4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(BFSupportTextbox4,String)
            End If
            If (HealthMedicalTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(HealthMedicalTextbox1,String)
            End If
            If (BFPCInterestIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(BFPCInterestIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (HealthMedicalTextbox2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(HealthMedicalTextbox2,String)
            End If
            If (MedicalConditionIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MedicalConditionIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (FirstPregnancyIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(FirstPregnancyIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PreviousPregnancyNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PreviousPregnancyNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (PreviousLiveBirthNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PreviousLiveBirthNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Pregnancy20WeekNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Pregnancy20WeekNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ComplicationsIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ComplicationsIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (HealthMedicalTextbox3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(HealthMedicalTextbox3,String)
            End If
            If (NutritionPracticesTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(NutritionPracticesTextbox1,String)
            End If
            If (NutritionPracticesTextbox2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(NutritionPracticesTextbox2,String)
            End If
            If (NutritionPracticesTextbox3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(NutritionPracticesTextbox3,String)
            End If
            If (NutritionPracticesTextbox4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(NutritionPracticesTextbox4,String)
            End If
            If (TobaccoUseIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TobaccoUseIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CigarettesPerDayBeforeNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CigarettesPerDayBeforeNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CigarettesPerDayDuringNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CigarettesPerDayDuringNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CigarettesPerDayNowNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CigarettesPerDayNowNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (HouseholdSmokeIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(HouseholdSmokeIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekBeforeNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DrinksPerWeekBeforeNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekDuringNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DrinksPerWeekDuringNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DrinkingNowIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DrinkingNowIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekNowNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DrinksPerWeekNowNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (LifeStyleTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(LifeStyleTextbox1,String)
            End If
            If (SocialEnvironmentTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SocialEnvironmentTextbox1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(ModifyDt,Date)
            If (ParticipantTypeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ParticipantTypeCd,String)
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(RecordedDt,System.DateTimeOffset)
            If (HealthCareProviderIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(HealthCareProviderIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (HealthCareProvider Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(HealthCareProvider,String)
            End If
            If (NoHCPIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(NoHCPIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerDayNowNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DrinksPerDayNowNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (BingeDrinkingIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(BingeDrinkingIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal Part_ID As System.Guid, ByVal BFSupportTextbox1 As String, ByVal BFSupportTextbox2 As String, ByVal BFSupportTextbox3 As String, ByVal WorkIn As Global.System.Nullable(Of Boolean), ByVal BFSupportTextbox4 As String, ByVal HealthMedicalTextbox1 As String, ByVal BFPCInterestIn As Global.System.Nullable(Of Boolean), ByVal HealthMedicalTextbox2 As String, ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean), ByVal FirstPregnancyIn As Global.System.Nullable(Of Boolean), ByVal PreviousPregnancyNr As Global.System.Nullable(Of Byte), ByVal PreviousLiveBirthNr As Global.System.Nullable(Of Byte), ByVal Pregnancy20WeekNr As Global.System.Nullable(Of Byte), ByVal ComplicationsIn As Global.System.Nullable(Of Boolean), ByVal HealthMedicalTextbox3 As String, ByVal NutritionPracticesTextbox1 As String, ByVal NutritionPracticesTextbox2 As String, ByVal NutritionPracticesTextbox3 As String, ByVal NutritionPracticesTextbox4 As String, ByVal TobaccoUseIn As Global.System.Nullable(Of Boolean), ByVal CigarettesPerDayBeforeNr As Global.System.Nullable(Of Byte), ByVal CigarettesPerDayDuringNr As Global.System.Nullable(Of Byte), ByVal CigarettesPerDayNowNr As Global.System.Nullable(Of Byte), ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerWeekBeforeNr As Global.System.Nullable(Of Byte), ByVal DrinksPerWeekDuringNr As Global.System.Nullable(Of Byte), ByVal DrinkingNowIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerWeekNowNr As Global.System.Nullable(Of Byte), ByVal LifeStyleTextbox1 As String, ByVal SocialEnvironmentTextbox1 As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal ParticipantTypeCd As String, ByVal RecordedDt As System.DateTimeOffset, ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProvider As String, ByVal NoHCPIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerDayNowNr As Global.System.Nullable(Of Byte), ByVal BingeDrinkingIn As Global.System.Nullable(Of Boolean), ByVal Original_ID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Part_ID,System.Guid)
            If (BFSupportTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(BFSupportTextbox1,String)
            End If
            If (BFSupportTextbox2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BFSupportTextbox2,String)
            End If
            If (BFSupportTextbox3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BFSupportTextbox3,String)
            End If
            If (WorkIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(WorkIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (BFSupportTextbox4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(BFSupportTextbox4,String)
            End If
            If (HealthMedicalTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(HealthMedicalTextbox1,String)
            End If
            If (BFPCInterestIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(BFPCInterestIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (HealthMedicalTextbox2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(HealthMedicalTextbox2,String)
            End If
            If (MedicalConditionIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MedicalConditionIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (FirstPregnancyIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(FirstPregnancyIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PreviousPregnancyNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PreviousPregnancyNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (PreviousLiveBirthNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PreviousLiveBirthNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Pregnancy20WeekNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Pregnancy20WeekNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ComplicationsIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ComplicationsIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (HealthMedicalTextbox3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(HealthMedicalTextbox3,String)
            End If
            If (NutritionPracticesTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(NutritionPracticesTextbox1,String)
            End If
            If (NutritionPracticesTextbox2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(NutritionPracticesTextbox2,String)
            End If
            If (NutritionPracticesTextbox3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(NutritionPracticesTextbox3,String)
            End If
            If (NutritionPracticesTextbox4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NutritionPracticesTextbox4,String)
            End If
            If (TobaccoUseIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TobaccoUseIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CigarettesPerDayBeforeNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CigarettesPerDayBeforeNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CigarettesPerDayDuringNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CigarettesPerDayDuringNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CigarettesPerDayNowNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CigarettesPerDayNowNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (HouseholdSmokeIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(HouseholdSmokeIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekBeforeNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DrinksPerWeekBeforeNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekDuringNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DrinksPerWeekDuringNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DrinkingNowIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DrinkingNowIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekNowNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DrinksPerWeekNowNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (LifeStyleTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(LifeStyleTextbox1,String)
            End If
            If (SocialEnvironmentTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SocialEnvironmentTextbox1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ModifyDt,Date)
            If (ParticipantTypeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ParticipantTypeCd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(RecordedDt,System.DateTimeOffset)
            If (HealthCareProviderIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(HealthCareProviderIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (HealthCareProvider Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(HealthCareProvider,String)
            End If
            If (NoHCPIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(NoHCPIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerDayNowNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DrinksPerDayNowNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (BingeDrinkingIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(BingeDrinkingIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_ID,System.Guid)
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
        Public Overloads Overridable Function Update(ByVal Part_ID As System.Guid, ByVal BFSupportTextbox1 As String, ByVal BFSupportTextbox2 As String, ByVal BFSupportTextbox3 As String, ByVal WorkIn As Global.System.Nullable(Of Boolean), ByVal BFSupportTextbox4 As String, ByVal HealthMedicalTextbox1 As String, ByVal BFPCInterestIn As Global.System.Nullable(Of Boolean), ByVal HealthMedicalTextbox2 As String, ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean), ByVal FirstPregnancyIn As Global.System.Nullable(Of Boolean), ByVal PreviousPregnancyNr As Global.System.Nullable(Of Byte), ByVal PreviousLiveBirthNr As Global.System.Nullable(Of Byte), ByVal Pregnancy20WeekNr As Global.System.Nullable(Of Byte), ByVal ComplicationsIn As Global.System.Nullable(Of Boolean), ByVal HealthMedicalTextbox3 As String, ByVal NutritionPracticesTextbox1 As String, ByVal NutritionPracticesTextbox2 As String, ByVal NutritionPracticesTextbox3 As String, ByVal NutritionPracticesTextbox4 As String, ByVal TobaccoUseIn As Global.System.Nullable(Of Boolean), ByVal CigarettesPerDayBeforeNr As Global.System.Nullable(Of Byte), ByVal CigarettesPerDayDuringNr As Global.System.Nullable(Of Byte), ByVal CigarettesPerDayNowNr As Global.System.Nullable(Of Byte), ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerWeekBeforeNr As Global.System.Nullable(Of Byte), ByVal DrinksPerWeekDuringNr As Global.System.Nullable(Of Byte), ByVal DrinkingNowIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerWeekNowNr As Global.System.Nullable(Of Byte), ByVal LifeStyleTextbox1 As String, ByVal SocialEnvironmentTextbox1 As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal ParticipantTypeCd As String, ByVal RecordedDt As System.DateTimeOffset, ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProvider As String, ByVal NoHCPIn As Global.System.Nullable(Of Boolean), ByVal DrinksPerDayNowNr As Global.System.Nullable(Of Byte), ByVal BingeDrinkingIn As Global.System.Nullable(Of Boolean), ByVal Original_ID As System.Guid) As Integer
            Return Me.Update(Original_ID, Part_ID, BFSupportTextbox1, BFSupportTextbox2, BFSupportTextbox3, WorkIn, BFSupportTextbox4, HealthMedicalTextbox1, BFPCInterestIn, HealthMedicalTextbox2, MedicalConditionIn, FirstPregnancyIn, PreviousPregnancyNr, PreviousLiveBirthNr, Pregnancy20WeekNr, ComplicationsIn, HealthMedicalTextbox3, NutritionPracticesTextbox1, NutritionPracticesTextbox2, NutritionPracticesTextbox3, NutritionPracticesTextbox4, TobaccoUseIn, CigarettesPerDayBeforeNr, CigarettesPerDayDuringNr, CigarettesPerDayNowNr, HouseholdSmokeIn, DrinksPerWeekBeforeNr, DrinksPerWeekDuringNr, DrinkingNowIn, DrinksPerWeekNowNr, LifeStyleTextbox1, SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ParticipantTypeCd, RecordedDt, HealthCareProviderIn, HealthCareProvider, NoHCPIn, DrinksPerDayNowNr, BingeDrinkingIn, Original_ID)
        End Function
    End Class
    
End Namespace
