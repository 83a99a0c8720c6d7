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
    Public Class InterviewPregnantTableAdapter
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
            tableMapping.DataSetTable = "InterviewPregnant"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Part_ID", "Part_ID")
            tableMapping.ColumnMappings.Add("HealthMedicalTextbox1", "HealthMedicalTextbox1")
            tableMapping.ColumnMappings.Add("FirstPregnancyIn", "FirstPregnancyIn")
            tableMapping.ColumnMappings.Add("PreviousPregnancyNr", "PreviousPregnancyNr")
            tableMapping.ColumnMappings.Add("PreviousLiveBirthNr", "PreviousLiveBirthNr")
            tableMapping.ColumnMappings.Add("Pregnancy20WeekNr", "Pregnancy20WeekNr")
            tableMapping.ColumnMappings.Add("PregnancyFeelingCd", "PregnancyFeelingCd")
            tableMapping.ColumnMappings.Add("FeelingNoAnswerCd", "FeelingNoAnswerCd")
            tableMapping.ColumnMappings.Add("PrenatalCareBeganIn", "PrenatalCareBeganIn")
            tableMapping.ColumnMappings.Add("CareAfter13WeekIn", "CareAfter13WeekIn")
            tableMapping.ColumnMappings.Add("MedicalConditionIn", "MedicalConditionIn")
            tableMapping.ColumnMappings.Add("HealthMedicalTextbox2", "HealthMedicalTextbox2")
            tableMapping.ColumnMappings.Add("NutritionPracticesTextbox1", "NutritionPracticesTextbox1")
            tableMapping.ColumnMappings.Add("VitaminBeforeCd", "VitaminBeforeCd")
            tableMapping.ColumnMappings.Add("VitaminNowCd", "VitaminNowCd")
            tableMapping.ColumnMappings.Add("HerbNowCd", "HerbNowCd")
            tableMapping.ColumnMappings.Add("NutritionPracticesTextbox2", "NutritionPracticesTextbox2")
            tableMapping.ColumnMappings.Add("CigarettesPerDayBeforeNr", "CigarettesPerDayBeforeNr")
            tableMapping.ColumnMappings.Add("CigarettesPerDayNowNr", "CigarettesPerDayNowNr")
            tableMapping.ColumnMappings.Add("HouseholdSmokeIn", "HouseholdSmokeIn")
            tableMapping.ColumnMappings.Add("DrinksPerWeekBeforeNr", "DrinksPerWeekBeforeNr")
            tableMapping.ColumnMappings.Add("DrinkingNowIn", "DrinkingNowIn")
            tableMapping.ColumnMappings.Add("DrinksPerWeekNowNr", "DrinksPerWeekNowNr")
            tableMapping.ColumnMappings.Add("LifeStyleTextbox1", "LifeStyleTextbox1")
            tableMapping.ColumnMappings.Add("BFPreparationTextbox1", "BFPreparationTextbox1")
            tableMapping.ColumnMappings.Add("BFInterestIn", "BFInterestIn")
            tableMapping.ColumnMappings.Add("BFPreviousIn", "BFPreviousIn")
            tableMapping.ColumnMappings.Add("BFMonthNr", "BFMonthNr")
            tableMapping.ColumnMappings.Add("BFTermReasonCd", "BFTermReasonCd")
            tableMapping.ColumnMappings.Add("BFPreparationTextbox2", "BFPreparationTextbox2")
            tableMapping.ColumnMappings.Add("BFPCInterestIn", "BFPCInterestIn")
            tableMapping.ColumnMappings.Add("SocialEnvironmentTextbox1", "SocialEnvironmentTextbox1")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("ModifyStfpID", "ModifyStfpID")
            tableMapping.ColumnMappings.Add("ModifyDt", "ModifyDt")
            tableMapping.ColumnMappings.Add("LastPregnancyEndDt", "LastPregnancyEndDt")
            tableMapping.ColumnMappings.Add("ExclusiveBFIn", "ExclusiveBFIn")
            tableMapping.ColumnMappings.Add("RecordedDt", "RecordedDt")
            tableMapping.ColumnMappings.Add("HealthCareProviderIn", "HealthCareProviderIn")
            tableMapping.ColumnMappings.Add("HealthCareProvider", "HealthCareProvider")
            tableMapping.ColumnMappings.Add("NoHCPIn", "NoHCPIn")
            tableMapping.ColumnMappings.Add("BFPreparationTextbox3", "BFPreparationTextbox3")
            tableMapping.ColumnMappings.Add("TobaccoUseIn", "TobaccoUseIn")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [InterviewPregnant] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [InterviewPregnant] ([ID], [Part_ID], [HealthMedicalTextbox1], [Firs"& _ 
                "tPregnancyIn], [PreviousPregnancyNr], [PreviousLiveBirthNr], [Pregnancy20WeekNr]"& _ 
                ", [LastPregnancyEndDt], [PregnancyFeelingCd], [FeelingNoAnswerCd], [PrenatalCare"& _ 
                "BeganIn], [CareAfter13WeekIn], [MedicalConditionIn], [HealthMedicalTextbox2], [N"& _ 
                "utritionPracticesTextbox1], [VitaminBeforeCd], [VitaminNowCd], [HerbNowCd], [Nut"& _ 
                "ritionPracticesTextbox2], [CigarettesPerDayBeforeNr], [CigarettesPerDayNowNr], ["& _ 
                "TobaccoUseIn], [HouseholdSmokeIn], [DrinksPerWeekBeforeNr], [DrinkingNowIn], [Dr"& _ 
                "inksPerWeekNowNr], [LifeStyleTextbox1], [BFPreparationTextbox1], [BFInterestIn],"& _ 
                " [BFPreviousIn], [BFMonthNr], [BFTermReasonCd], [BFPreparationTextbox2], [BFPCInt"& _ 
                "erestIn], [SocialEnvironmentTextbox1], [InsertStfpID], [InsertDt], [ModifyStfpID]"& _ 
                ", [ModifyDt], [ExclusiveBFIn], [RecordedDt], [HealthCareProviderIn], [HealthCare"& _ 
                "Provider], [NoHCPIn], [BFPreparationTextbox3]) VALUES (@ID, @Part_ID, @HealthMed"& _ 
                "icalTextbox1, @FirstPregnancyIn, @PreviousPregnancyNr, @PreviousLiveBirthNr, @Pr"& _ 
                "egnancy20WeekNr, @LastPregnancyEndDt, @PregnancyFeelingCd, @FeelingNoAnswerCd, @"& _ 
                "PrenatalCareBeganIn, @CareAfter13WeekIn, @MedicalConditionIn, @HealthMedicalText"& _ 
                "box2, @NutritionPracticesTextbox1, @VitaminBeforeCd, @VitaminNowCd, @HerbNowCd, "& _ 
                "@NutritionPracticesTextbox2, @CigarettesPerDayBeforeNr, @CigarettesPerDayNowNr, "& _ 
                "@TobaccoUseIn, @HouseholdSmokeIn, @DrinksPerWeekBeforeNr, @DrinkingNowIn, @Drink"& _ 
                "sPerWeekNowNr, @LifeStyleTextbox1, @BFPreparationTextbox1, @BFInterestIn, @BFPre"& _ 
                "viousIn, @BFMonthNr, @BFTermReasonCd, @BFPreparationTextbox2, @BFPCInterestIn, @"& _ 
                "SocialEnvironmentTextbox1, @InsertStfpID, @InsertDt, @ModifyStfpID, @ModifyDt, @"& _ 
                "ExclusiveBFIn, @RecordedDt, @HealthCareProviderIn, @HealthCareProvider, @NoHCPIn"& _ 
                ", @BFPreparationTextbox3)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Part_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Part_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstPregnancyIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstPregnancyIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousPregnancyNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousPregnancyNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousLiveBirthNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousLiveBirthNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregnancy20WeekNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregnancy20WeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastPregnancyEndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastPregnancyEndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PregnancyFeelingCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PregnancyFeelingCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FeelingNoAnswerCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FeelingNoAnswerCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrenatalCareBeganIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrenatalCareBeganIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CareAfter13WeekIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CareAfter13WeekIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalConditionIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalConditionIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VitaminBeforeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VitaminBeforeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VitaminNowCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VitaminNowCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HerbNowCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HerbNowCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayBeforeNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayBeforeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TobaccoUseIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TobaccoUseIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseholdSmokeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseholdSmokeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekBeforeNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekBeforeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinkingNowIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinkingNowIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LifeStyleTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LifeStyleTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPreparationTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPreparationTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFInterestIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFInterestIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPreviousIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPreviousIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFMonthNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFMonthNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFTermReasonCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFTermReasonCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPreparationTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPreparationTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPCInterestIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPCInterestIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SocialEnvironmentTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SocialEnvironmentTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExclusiveBFIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExclusiveBFIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProviderIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProviderIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProvider", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProvider", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoHCPIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHCPIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPreparationTextbox3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPreparationTextbox3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [InterviewPregnant] SET [ID] = @ID, [Part_ID] = @Part_ID, [HealthMedicalTe"& _ 
                "xtbox1] = @HealthMedicalTextbox1, [FirstPregnancyIn] = @FirstPregnancyIn, [Previ"& _ 
                "ousPregnancyNr] = @PreviousPregnancyNr, [PreviousLiveBirthNr] = @PreviousLiveBir"& _ 
                "thNr, [Pregnancy20WeekNr] = @Pregnancy20WeekNr, [LastPregnancyEndDt] = @LastPreg"& _ 
                "nancyEndDt, [PregnancyFeelingCd] = @PregnancyFeelingCd, [FeelingNoAnswerCd] = @F"& _ 
                "eelingNoAnswerCd, [PrenatalCareBeganIn] = @PrenatalCareBeganIn, [CareAfter13Week"& _ 
                "In] = @CareAfter13WeekIn, [MedicalConditionIn] = @MedicalConditionIn, [HealthMed"& _ 
                "icalTextbox2] = @HealthMedicalTextbox2, [NutritionPracticesTextbox1] = @Nutritio"& _ 
                "nPracticesTextbox1, [VitaminBeforeCd] = @VitaminBeforeCd, [VitaminNowCd] = @Vita"& _ 
                "minNowCd, [HerbNowCd] = @HerbNowCd, [NutritionPracticesTextbox2] = @NutritionPra"& _ 
                "cticesTextbox2, [CigarettesPerDayBeforeNr] = @CigarettesPerDayBeforeNr, [Cigaret"& _ 
                "tesPerDayNowNr] = @CigarettesPerDayNowNr, [TobaccoUseIn] = @TobaccoUseIn, [House"& _ 
                "holdSmokeIn] = @HouseholdSmokeIn, [DrinksPerWeekBeforeNr] = @DrinksPerWeekBefore"& _ 
                "Nr, [DrinkingNowIn] = @DrinkingNowIn, [DrinksPerWeekNowNr] = @DrinksPerWeekNowNr"& _ 
                ", [LifeStyleTextbox1] = @LifeStyleTextbox1, [BFPreparationTextbox1] = @BFPrepara"& _ 
                "tionTextbox1, [BFInterestIn] = @BFInterestIn, [BFPreviousIn] = @BFPreviousIn, [B"& _ 
                "FMonthNr] = @BFMonthNr, [BFTermReasonCd] = @BFTermReasonCd, [BFPreparationTextbo"& _ 
                "x2] = @BFPreparationTextbox2, [BFPCInterestIn] = @BFPCInterestIn, [SocialEnviron"& _ 
                "mentTextbox1] = @SocialEnvironmentTextbox1, [InsertStfpID] = @InsertStfpID, [Ins"& _ 
                "ertDt] = @InsertDt, [ModifyStfpID] = @ModifyStfpID, [ModifyDt] = @ModifyDt, [Exc"& _ 
                "lusiveBFIn] = @ExclusiveBFIn, [RecordedDt] = @RecordedDt, [HealthCareProviderIn]"& _ 
                " = @HealthCareProviderIn, [HealthCareProvider] = @HealthCareProvider, [NoHCPIn] "& _ 
                "= @NoHCPIn, [BFPreparationTextbox3] = @BFPreparationTextbox3 WHERE (([ID] = @Ori"& _ 
                "ginal_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Part_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Part_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstPregnancyIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstPregnancyIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousPregnancyNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousPregnancyNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousLiveBirthNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousLiveBirthNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregnancy20WeekNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregnancy20WeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastPregnancyEndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastPregnancyEndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PregnancyFeelingCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PregnancyFeelingCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FeelingNoAnswerCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FeelingNoAnswerCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrenatalCareBeganIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrenatalCareBeganIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CareAfter13WeekIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CareAfter13WeekIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalConditionIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalConditionIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VitaminBeforeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VitaminBeforeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VitaminNowCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VitaminNowCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HerbNowCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HerbNowCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayBeforeNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayBeforeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CigarettesPerDayNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CigarettesPerDayNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TobaccoUseIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TobaccoUseIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseholdSmokeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseholdSmokeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekBeforeNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekBeforeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinkingNowIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinkingNowIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrinksPerWeekNowNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrinksPerWeekNowNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LifeStyleTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LifeStyleTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPreparationTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPreparationTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFInterestIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFInterestIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPreviousIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPreviousIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFMonthNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFMonthNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFTermReasonCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFTermReasonCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPreparationTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPreparationTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPCInterestIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPCInterestIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SocialEnvironmentTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SocialEnvironmentTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExclusiveBFIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExclusiveBFIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProviderIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProviderIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProvider", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProvider", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoHCPIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHCPIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPreparationTextbox3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPreparationTextbox3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        ID, Part_ID, HealthMedicalTextbox1, FirstPregnancyIn, PreviousPregnancyNr, PreviousLiveBirthNr, Pregnancy20WeekNr, LastPregnancyEndDt, PregnancyFeelingCd, FeelingNoAnswerCd, PrenatalCareBeganIn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CareAfter13WeekIn, MedicalConditionIn, HealthMedicalTextbox2, NutritionPracticesTextbox1, VitaminBeforeCd, VitaminNowCd, HerbNowCd, NutritionPracticesTextbox2, CigarettesPerDayBeforeNr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CigarettesPerDayNowNr, TobaccoUseIn, HouseholdSmokeIn, DrinksPerWeekBeforeNr, DrinkingNowIn, DrinksPerWeekNowNr, LifeStyleTextbox1, BFPreparationTextbox1, BFInterestIn, BFPreviousIn, BFMonthNr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         BFTermReasonCd, BFPreparationTextbox2, BFPCInterestIn, SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ExclusiveBFIn, RecordedDt, HealthCareProviderIn, HealthCareProvider, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         NoHCPIn, BFPreparationTextbox3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            InterviewPregnant"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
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
        Public Overloads Overridable Function Fill(ByVal dataTable As BenefitFamilyDataset.InterviewPregnantDataTable, ByVal BFam_ID As System.Guid) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As BenefitFamilyDataset.InterviewPregnantDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BenefitFamilyDataset) As Integer
            Return Me.Adapter.Update(dataSet, "InterviewPregnant")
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
        Public Overloads Overridable Function Insert( _
                    ByVal ID As System.Guid,  _
                    ByVal Part_ID As System.Guid,  _
                    ByVal HealthMedicalTextbox1 As String,  _
                    ByVal FirstPregnancyIn As Global.System.Nullable(Of Boolean),  _
                    ByVal PreviousPregnancyNr As Global.System.Nullable(Of Byte),  _
                    ByVal PreviousLiveBirthNr As Global.System.Nullable(Of Byte),  _
                    ByVal Pregnancy20WeekNr As Global.System.Nullable(Of Byte),  _
                    ByVal LastPregnancyEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset),  _
                    ByVal PregnancyFeelingCd As String,  _
                    ByVal FeelingNoAnswerCd As String,  _
                    ByVal PrenatalCareBeganIn As Global.System.Nullable(Of Boolean),  _
                    ByVal CareAfter13WeekIn As Global.System.Nullable(Of Boolean),  _
                    ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HealthMedicalTextbox2 As String,  _
                    ByVal NutritionPracticesTextbox1 As String,  _
                    ByVal VitaminBeforeCd As String,  _
                    ByVal VitaminNowCd As String,  _
                    ByVal HerbNowCd As String,  _
                    ByVal NutritionPracticesTextbox2 As String,  _
                    ByVal CigarettesPerDayBeforeNr As Global.System.Nullable(Of Byte),  _
                    ByVal CigarettesPerDayNowNr As Global.System.Nullable(Of Byte),  _
                    ByVal TobaccoUseIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DrinksPerWeekBeforeNr As Global.System.Nullable(Of Byte),  _
                    ByVal DrinkingNowIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DrinksPerWeekNowNr As Global.System.Nullable(Of Byte),  _
                    ByVal LifeStyleTextbox1 As String,  _
                    ByVal BFPreparationTextbox1 As String,  _
                    ByVal BFInterestIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFPreviousIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFMonthNr As Global.System.Nullable(Of Byte),  _
                    ByVal BFTermReasonCd As String,  _
                    ByVal BFPreparationTextbox2 As String,  _
                    ByVal BFPCInterestIn As Global.System.Nullable(Of Boolean),  _
                    ByVal SocialEnvironmentTextbox1 As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ExclusiveBFIn As Global.System.Nullable(Of Boolean),  _
                    ByVal RecordedDt As Global.System.DateTimeOffset,  _
                    ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HealthCareProvider As String,  _
                    ByVal NoHCPIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFPreparationTextbox3 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Part_ID,System.Guid)
            If (HealthMedicalTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HealthMedicalTextbox1,String)
            End If
            If (FirstPregnancyIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(FirstPregnancyIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PreviousPregnancyNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PreviousPregnancyNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PreviousLiveBirthNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PreviousLiveBirthNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Pregnancy20WeekNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Pregnancy20WeekNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LastPregnancyEndDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LastPregnancyEndDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PregnancyFeelingCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PregnancyFeelingCd,String)
            End If
            If (FeelingNoAnswerCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FeelingNoAnswerCd,String)
            End If
            If (PrenatalCareBeganIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PrenatalCareBeganIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CareAfter13WeekIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CareAfter13WeekIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MedicalConditionIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MedicalConditionIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (HealthMedicalTextbox2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(HealthMedicalTextbox2,String)
            End If
            If (NutritionPracticesTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(NutritionPracticesTextbox1,String)
            End If
            If (VitaminBeforeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(VitaminBeforeCd,String)
            End If
            If (VitaminNowCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(VitaminNowCd,String)
            End If
            If (HerbNowCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(HerbNowCd,String)
            End If
            If (NutritionPracticesTextbox2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(NutritionPracticesTextbox2,String)
            End If
            If (CigarettesPerDayBeforeNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CigarettesPerDayBeforeNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CigarettesPerDayNowNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CigarettesPerDayNowNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (TobaccoUseIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TobaccoUseIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (HouseholdSmokeIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(HouseholdSmokeIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekBeforeNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DrinksPerWeekBeforeNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DrinkingNowIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DrinkingNowIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekNowNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DrinksPerWeekNowNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (LifeStyleTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(LifeStyleTextbox1,String)
            End If
            If (BFPreparationTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(BFPreparationTextbox1,String)
            End If
            If (BFInterestIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BFInterestIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BFPreviousIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(BFPreviousIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BFMonthNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BFMonthNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BFTermReasonCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BFTermReasonCd,String)
            End If
            If (BFPreparationTextbox2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(BFPreparationTextbox2,String)
            End If
            If (BFPCInterestIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(BFPCInterestIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SocialEnvironmentTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SocialEnvironmentTextbox1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(ModifyDt,Date)
            If (ExclusiveBFIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ExclusiveBFIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(RecordedDt,Global.System.DateTimeOffset)
            If (HealthCareProviderIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(HealthCareProviderIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (HealthCareProvider Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(HealthCareProvider,String)
            End If
            If (NoHCPIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(NoHCPIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (BFPreparationTextbox3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(BFPreparationTextbox3,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal ID As System.Guid,  _
                    ByVal Part_ID As System.Guid,  _
                    ByVal HealthMedicalTextbox1 As String,  _
                    ByVal FirstPregnancyIn As Global.System.Nullable(Of Boolean),  _
                    ByVal PreviousPregnancyNr As Global.System.Nullable(Of Byte),  _
                    ByVal PreviousLiveBirthNr As Global.System.Nullable(Of Byte),  _
                    ByVal Pregnancy20WeekNr As Global.System.Nullable(Of Byte),  _
                    ByVal LastPregnancyEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset),  _
                    ByVal PregnancyFeelingCd As String,  _
                    ByVal FeelingNoAnswerCd As String,  _
                    ByVal PrenatalCareBeganIn As Global.System.Nullable(Of Boolean),  _
                    ByVal CareAfter13WeekIn As Global.System.Nullable(Of Boolean),  _
                    ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HealthMedicalTextbox2 As String,  _
                    ByVal NutritionPracticesTextbox1 As String,  _
                    ByVal VitaminBeforeCd As String,  _
                    ByVal VitaminNowCd As String,  _
                    ByVal HerbNowCd As String,  _
                    ByVal NutritionPracticesTextbox2 As String,  _
                    ByVal CigarettesPerDayBeforeNr As Global.System.Nullable(Of Byte),  _
                    ByVal CigarettesPerDayNowNr As Global.System.Nullable(Of Byte),  _
                    ByVal TobaccoUseIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DrinksPerWeekBeforeNr As Global.System.Nullable(Of Byte),  _
                    ByVal DrinkingNowIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DrinksPerWeekNowNr As Global.System.Nullable(Of Byte),  _
                    ByVal LifeStyleTextbox1 As String,  _
                    ByVal BFPreparationTextbox1 As String,  _
                    ByVal BFInterestIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFPreviousIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFMonthNr As Global.System.Nullable(Of Byte),  _
                    ByVal BFTermReasonCd As String,  _
                    ByVal BFPreparationTextbox2 As String,  _
                    ByVal BFPCInterestIn As Global.System.Nullable(Of Boolean),  _
                    ByVal SocialEnvironmentTextbox1 As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ExclusiveBFIn As Global.System.Nullable(Of Boolean),  _
                    ByVal RecordedDt As Global.System.DateTimeOffset,  _
                    ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HealthCareProvider As String,  _
                    ByVal NoHCPIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFPreparationTextbox3 As String,  _
                    ByVal Original_ID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Part_ID,System.Guid)
            If (HealthMedicalTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(HealthMedicalTextbox1,String)
            End If
            If (FirstPregnancyIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FirstPregnancyIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PreviousPregnancyNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PreviousPregnancyNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PreviousLiveBirthNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PreviousLiveBirthNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Pregnancy20WeekNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Pregnancy20WeekNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LastPregnancyEndDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LastPregnancyEndDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PregnancyFeelingCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PregnancyFeelingCd,String)
            End If
            If (FeelingNoAnswerCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FeelingNoAnswerCd,String)
            End If
            If (PrenatalCareBeganIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PrenatalCareBeganIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CareAfter13WeekIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CareAfter13WeekIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MedicalConditionIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MedicalConditionIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (HealthMedicalTextbox2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(HealthMedicalTextbox2,String)
            End If
            If (NutritionPracticesTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(NutritionPracticesTextbox1,String)
            End If
            If (VitaminBeforeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(VitaminBeforeCd,String)
            End If
            If (VitaminNowCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(VitaminNowCd,String)
            End If
            If (HerbNowCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(HerbNowCd,String)
            End If
            If (NutritionPracticesTextbox2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(NutritionPracticesTextbox2,String)
            End If
            If (CigarettesPerDayBeforeNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CigarettesPerDayBeforeNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CigarettesPerDayNowNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CigarettesPerDayNowNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (TobaccoUseIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TobaccoUseIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (HouseholdSmokeIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(HouseholdSmokeIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekBeforeNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DrinksPerWeekBeforeNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DrinkingNowIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DrinkingNowIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DrinksPerWeekNowNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DrinksPerWeekNowNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (LifeStyleTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(LifeStyleTextbox1,String)
            End If
            If (BFPreparationTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(BFPreparationTextbox1,String)
            End If
            If (BFInterestIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BFInterestIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BFPreviousIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(BFPreviousIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BFMonthNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(BFMonthNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BFTermReasonCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BFTermReasonCd,String)
            End If
            If (BFPreparationTextbox2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(BFPreparationTextbox2,String)
            End If
            If (BFPCInterestIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(BFPCInterestIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SocialEnvironmentTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(SocialEnvironmentTextbox1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ModifyDt,Date)
            If (ExclusiveBFIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ExclusiveBFIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(RecordedDt,Global.System.DateTimeOffset)
            If (HealthCareProviderIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(HealthCareProviderIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (HealthCareProvider Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(HealthCareProvider,String)
            End If
            If (NoHCPIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(NoHCPIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (BFPreparationTextbox3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(BFPreparationTextbox3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_ID,System.Guid)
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
        Public Overloads Overridable Function Update( _
                    ByVal Part_ID As System.Guid,  _
                    ByVal HealthMedicalTextbox1 As String,  _
                    ByVal FirstPregnancyIn As Global.System.Nullable(Of Boolean),  _
                    ByVal PreviousPregnancyNr As Global.System.Nullable(Of Byte),  _
                    ByVal PreviousLiveBirthNr As Global.System.Nullable(Of Byte),  _
                    ByVal Pregnancy20WeekNr As Global.System.Nullable(Of Byte),  _
                    ByVal LastPregnancyEndDt As Global.System.Nullable(Of Global.System.DateTimeOffset),  _
                    ByVal PregnancyFeelingCd As String,  _
                    ByVal FeelingNoAnswerCd As String,  _
                    ByVal PrenatalCareBeganIn As Global.System.Nullable(Of Boolean),  _
                    ByVal CareAfter13WeekIn As Global.System.Nullable(Of Boolean),  _
                    ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HealthMedicalTextbox2 As String,  _
                    ByVal NutritionPracticesTextbox1 As String,  _
                    ByVal VitaminBeforeCd As String,  _
                    ByVal VitaminNowCd As String,  _
                    ByVal HerbNowCd As String,  _
                    ByVal NutritionPracticesTextbox2 As String,  _
                    ByVal CigarettesPerDayBeforeNr As Global.System.Nullable(Of Byte),  _
                    ByVal CigarettesPerDayNowNr As Global.System.Nullable(Of Byte),  _
                    ByVal TobaccoUseIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DrinksPerWeekBeforeNr As Global.System.Nullable(Of Byte),  _
                    ByVal DrinkingNowIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DrinksPerWeekNowNr As Global.System.Nullable(Of Byte),  _
                    ByVal LifeStyleTextbox1 As String,  _
                    ByVal BFPreparationTextbox1 As String,  _
                    ByVal BFInterestIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFPreviousIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFMonthNr As Global.System.Nullable(Of Byte),  _
                    ByVal BFTermReasonCd As String,  _
                    ByVal BFPreparationTextbox2 As String,  _
                    ByVal BFPCInterestIn As Global.System.Nullable(Of Boolean),  _
                    ByVal SocialEnvironmentTextbox1 As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ExclusiveBFIn As Global.System.Nullable(Of Boolean),  _
                    ByVal RecordedDt As Global.System.DateTimeOffset,  _
                    ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean),  _
                    ByVal HealthCareProvider As String,  _
                    ByVal NoHCPIn As Global.System.Nullable(Of Boolean),  _
                    ByVal BFPreparationTextbox3 As String,  _
                    ByVal Original_ID As System.Guid) As Integer
            Return Me.Update(Original_ID, Part_ID, HealthMedicalTextbox1, FirstPregnancyIn, PreviousPregnancyNr, PreviousLiveBirthNr, Pregnancy20WeekNr, LastPregnancyEndDt, PregnancyFeelingCd, FeelingNoAnswerCd, PrenatalCareBeganIn, CareAfter13WeekIn, MedicalConditionIn, HealthMedicalTextbox2, NutritionPracticesTextbox1, VitaminBeforeCd, VitaminNowCd, HerbNowCd, NutritionPracticesTextbox2, CigarettesPerDayBeforeNr, CigarettesPerDayNowNr, TobaccoUseIn, HouseholdSmokeIn, DrinksPerWeekBeforeNr, DrinkingNowIn, DrinksPerWeekNowNr, LifeStyleTextbox1, BFPreparationTextbox1, BFInterestIn, BFPreviousIn, BFMonthNr, BFTermReasonCd, BFPreparationTextbox2, BFPCInterestIn, SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ExclusiveBFIn, RecordedDt, HealthCareProviderIn, HealthCareProvider, NoHCPIn, BFPreparationTextbox3, Original_ID)
        End Function
    End Class
    
End Namespace
