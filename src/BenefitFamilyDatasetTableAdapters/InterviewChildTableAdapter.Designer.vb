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
    Public Class InterviewChildTableAdapter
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
            tableMapping.DataSetTable = "InterviewChild"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Part_ID", "Part_ID")
            tableMapping.ColumnMappings.Add("BFActionCd", "BFActionCd")
            tableMapping.ColumnMappings.Add("BFTermWeekNr", "BFTermWeekNr")
            tableMapping.ColumnMappings.Add("BFTermRsnCd", "BFTermRsnCd")
            tableMapping.ColumnMappings.Add("BFEverIn", "BFEverIn")
            tableMapping.ColumnMappings.Add("NutritionPracticesTextbox1", "NutritionPracticesTextbox1")
            tableMapping.ColumnMappings.Add("NutritionPracticesTextbox2", "NutritionPracticesTextbox2")
            tableMapping.ColumnMappings.Add("HealthMedicalTextbox1", "HealthMedicalTextbox1")
            tableMapping.ColumnMappings.Add("MedicalConditionIn", "MedicalConditionIn")
            tableMapping.ColumnMappings.Add("MomCurrentWeightLBS", "MomCurrentWeightLBS")
            tableMapping.ColumnMappings.Add("MomHeightInches", "MomHeightInches")
            tableMapping.ColumnMappings.Add("DadWeightLBS", "DadWeightLBS")
            tableMapping.ColumnMappings.Add("DadHeightInches", "DadHeightInches")
            tableMapping.ColumnMappings.Add("ShotRecordDiscussIn", "ShotRecordDiscussIn")
            tableMapping.ColumnMappings.Add("ShotRecordViewIn", "ShotRecordViewIn")
            tableMapping.ColumnMappings.Add("DtaPNr", "DtaPNr")
            tableMapping.ColumnMappings.Add("OralHealthTextbox1", "OralHealthTextbox1")
            tableMapping.ColumnMappings.Add("LifeStyleTextbox1", "LifeStyleTextbox1")
            tableMapping.ColumnMappings.Add("TVHourNr", "TVHourNr")
            tableMapping.ColumnMappings.Add("HouseholdSmokeIn", "HouseholdSmokeIn")
            tableMapping.ColumnMappings.Add("SocialEnvironmentTextbox1", "SocialEnvironmentTextbox1")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("ModifyStfpID", "ModifyStfpID")
            tableMapping.ColumnMappings.Add("ModifyDt", "ModifyDt")
            tableMapping.ColumnMappings.Add("RecordedDt", "RecordedDt")
            tableMapping.ColumnMappings.Add("DentistIn", "DentistIn")
            tableMapping.ColumnMappings.Add("HealthCareProviderIn", "HealthCareProviderIn")
            tableMapping.ColumnMappings.Add("HealthCareProvider", "HealthCareProvider")
            tableMapping.ColumnMappings.Add("OtherIntroducedWeekNr", "OtherIntroducedWeekNr")
            tableMapping.ColumnMappings.Add("OtherIntroducedRegWeekNr", "OtherIntroducedRegWeekNr")
            tableMapping.ColumnMappings.Add("FormulaIntroducedWeekNr", "FormulaIntroducedWeekNr")
            tableMapping.ColumnMappings.Add("NoHCPIn", "NoHCPIn")
            tableMapping.ColumnMappings.Add("FromBF", "FromBF")
            tableMapping.ColumnMappings.Add("BreastMilkOtherCd", "BreastMilkOtherCd")
            tableMapping.ColumnMappings.Add("BreastMilkOtherIn", "BreastMilkOtherIn")
            tableMapping.ColumnMappings.Add("VitaminsIn", "VitaminsIn")
            tableMapping.ColumnMappings.Add("OtherFoodIntroducedWeekNr", "OtherFoodIntroducedWeekNr")
            tableMapping.ColumnMappings.Add("FormulaAmountCd", "FormulaAmountCd")
            tableMapping.ColumnMappings.Add("FormulaIntroducedRegWeekNr", "FormulaIntroducedRegWeekNr")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [InterviewChild] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [InterviewChild] ([ID], [Part_ID], [BFActionCd], [BFTermWeekNr], [BF"& _ 
                "TermRsnCd], [BFEverIn], [NutritionPracticesTextbox1], [NutritionPracticesTextbox"& _ 
                "2], [HealthMedicalTextbox1], [MedicalConditionIn], [MomCurrentWeightLBS], [MomHe"& _ 
                "ightInches], [DadWeightLBS], [DadHeightInches], [ShotRecordDiscussIn], [ShotReco"& _ 
                "rdViewIn], [DtaPNr], [OralHealthTextbox1], [LifeStyleTextbox1], [TVHourNr], [Hou"& _ 
                "seholdSmokeIn], [SocialEnvironmentTextbox1], [InsertStfpID], [InsertDt], [ModifyS"& _ 
                "tfpID], [ModifyDt], [RecordedDt], [DentistIn], [HealthCareProviderIn], [HealthCa"& _ 
                "reProvider], [OtherIntroducedWeekNr], [OtherIntroducedRegWeekNr], [FormulaIntrod"& _ 
                "ucedWeekNr], [NoHCPIn], [FromBF], [BreastMilkOtherCd], [BreastMilkOtherIn], [Vit"& _ 
                "aminsIn], [OtherFoodIntroducedWeekNr], [FormulaAmountCd], [FormulaIntroducedRegW"& _ 
                "eekNr]) VALUES (@ID, @Part_ID, @BFActionCd, @BFTermWeekNr, @BFTermRsnCd, @BFEver"& _ 
                "In, @NutritionPracticesTextbox1, @NutritionPracticesTextbox2, @HealthMedicalText"& _ 
                "box1, @MedicalConditionIn, @MomCurrentWeightLBS, @MomHeightInches, @DadWeightLBS"& _ 
                ", @DadHeightInches, @ShotRecordDiscussIn, @ShotRecordViewIn, @DtaPNr, @OralHealthT"& _ 
                "extbox1, @LifeStyleTextbox1, @TVHourNr, @HouseholdSmokeIn, @SocialEnvironmentTex"& _ 
                "tbox1, @InsertStfpID, @InsertDt, @ModifyStfpID, @ModifyDt, @RecordedDt, @DentistI"& _ 
                "n, @HealthCareProviderIn, @HealthCareProvider, @OtherIntroducedWeekNr, @OtherInt"& _ 
                "roducedRegWeekNr, @FormulaIntroducedWeekNr, @NoHCPIn, @FromBF, @BreastMilkOtherC"& _ 
                "d, @BreastMilkOtherIn, @VitaminsIn, @OtherFoodIntroducedWeekNr, @FormulaAmountCd"& _ 
                ", @FormulaIntroducedRegWeekNr)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Part_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Part_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFActionCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFActionCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFTermWeekNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFTermWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFTermRsnCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFTermRsnCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFEverIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFEverIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalConditionIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalConditionIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MomCurrentWeightLBS", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MomCurrentWeightLBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MomHeightInches", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MomHeightInches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DadWeightLBS", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DadWeightLBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DadHeightInches", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DadHeightInches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShotRecordDiscussIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShotRecordDiscussIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShotRecordViewIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShotRecordViewIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaPNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaPNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OralHealthTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OralHealthTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LifeStyleTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LifeStyleTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TVHourNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TVHourNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseholdSmokeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseholdSmokeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SocialEnvironmentTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SocialEnvironmentTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DentistIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DentistIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProviderIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProviderIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProvider", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProvider", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherIntroducedWeekNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherIntroducedWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherIntroducedRegWeekNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherIntroducedRegWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormulaIntroducedWeekNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormulaIntroducedWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoHCPIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHCPIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FromBF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FromBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BreastMilkOtherCd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BreastMilkOtherCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BreastMilkOtherIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BreastMilkOtherIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VitaminsIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VitaminsIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherFoodIntroducedWeekNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherFoodIntroducedWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormulaAmountCd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormulaAmountCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormulaIntroducedRegWeekNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormulaIntroducedRegWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [InterviewChild] SET [ID] = @ID, [Part_ID] = @Part_ID, [BFActionCd] = @BFA"& _ 
                "ctionCd, [BFTermWeekNr] = @BFTermWeekNr, [BFTermRsnCd] = @BFTermRsnCd, [BFEverIn]"& _ 
                " = @BFEverIn, [NutritionPracticesTextbox1] = @NutritionPracticesTextbox1, [Nutri"& _ 
                "tionPracticesTextbox2] = @NutritionPracticesTextbox2, [HealthMedicalTextbox1] = "& _ 
                "@HealthMedicalTextbox1, [MedicalConditionIn] = @MedicalConditionIn, [MomCurrentW"& _ 
                "eightLBS] = @MomCurrentWeightLBS, [MomHeightInches] = @MomHeightInches, [DadWeig"& _ 
                "htLBS] = @DadWeightLBS, [DadHeightInches] = @DadHeightInches, [ShotRecordDiscuss"& _ 
                "In] = @ShotRecordDiscussIn, [ShotRecordViewIn] = @ShotRecordViewIn, [DtaPNr] = @"& _ 
                "DtaPNr, [OralHealthTextbox1] = @OralHealthTextbox1, [LifeStyleTextbox1] = @LifeS"& _ 
                "tyleTextbox1, [TVHourNr] = @TVHourNr, [HouseholdSmokeIn] = @HouseholdSmokeIn, [S"& _ 
                "ocialEnvironmentTextbox1] = @SocialEnvironmentTextbox1, [InsertStfpID] = @Insert"& _ 
                "StfpID, [InsertDt] = @InsertDt, [ModifyStfpID] = @ModifyStfpID, [ModifyDt] = @Mo"& _ 
                "difyDt, [RecordedDt] = @RecordedDt, [DentistIn] = @DentistIn, [HealthCareProvider"& _ 
                "In] = @HealthCareProviderIn, [HealthCareProvider] = @HealthCareProvider, [OtherI"& _ 
                "ntroducedWeekNr] = @OtherIntroducedWeekNr, [OtherIntroducedRegWeekNr] = @OtherIn"& _ 
                "troducedRegWeekNr, [FormulaIntroducedWeekNr] = @FormulaIntroducedWeekNr, [NoHCPI"& _ 
                "n] = @NoHCPIn, [FromBF] = @FromBF, [BreastMilkOtherCd] = @BreastMilkOtherCd, [Br"& _ 
                "eastMilkOtherIn] = @BreastMilkOtherIn, [VitaminsIn] = @VitaminsIn, [OtherFoodInt"& _ 
                "roducedWeekNr] = @OtherFoodIntroducedWeekNr, [FormulaAmountCd] = @FormulaAmountC"& _ 
                "d, [FormulaIntroducedRegWeekNr] = @FormulaIntroducedRegWeekNr WHERE (([ID] = @Or"& _ 
                "iginal_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Part_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Part_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFActionCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFActionCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFTermWeekNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFTermWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFTermRsnCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFTermRsnCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFEverIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFEverIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NutritionPracticesTextbox2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NutritionPracticesTextbox2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthMedicalTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthMedicalTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedicalConditionIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedicalConditionIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MomCurrentWeightLBS", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MomCurrentWeightLBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MomHeightInches", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MomHeightInches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DadWeightLBS", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DadWeightLBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DadHeightInches", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DadHeightInches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShotRecordDiscussIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShotRecordDiscussIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShotRecordViewIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShotRecordViewIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaPNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaPNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OralHealthTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OralHealthTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LifeStyleTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LifeStyleTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TVHourNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TVHourNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseholdSmokeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseholdSmokeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SocialEnvironmentTextbox1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SocialEnvironmentTextbox1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecordedDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecordedDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DentistIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DentistIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProviderIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProviderIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HealthCareProvider", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HealthCareProvider", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherIntroducedWeekNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherIntroducedWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherIntroducedRegWeekNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherIntroducedRegWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormulaIntroducedWeekNr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormulaIntroducedWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoHCPIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHCPIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FromBF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FromBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BreastMilkOtherCd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BreastMilkOtherCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BreastMilkOtherIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BreastMilkOtherIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VitaminsIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VitaminsIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherFoodIntroducedWeekNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherFoodIntroducedWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormulaAmountCd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormulaAmountCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormulaIntroducedRegWeekNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormulaIntroducedRegWeekNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        ID, Part_ID, BFActionCd, BFTermWeekNr, BFTermRsnCd, BFEverIn, Nutri"& _ 
                "tionPracticesTextbox1, NutritionPracticesTextbox2, HealthMedicalTextbox1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         MedicalConditionIn, MomCurrentWeightLBS, MomHeightInches,"& _ 
                " DadWeightLBS, DadHeightInches, ShotRecordDiscussIn, ShotRecordViewIn, DtaPNr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         OralHealthTextbox1, LifeStyleTextbox1, TVHourNr, HouseholdSmokeIn, SocialEnvironme"& _ 
                "ntTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, RecordedDt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         DentistIn, HealthCareProviderIn, HealthCareProvider, OtherIntroducedWeekNr, OtherIn"& _ 
                "troducedRegWeekNr, FormulaIntroducedWeekNr, NoHCPIn, FromBF, BreastMilkOtherCd, B"& _ 
                "reastMilkOtherIn, VitaminsIn, OtherFoodIntroducedWeekNr, FormulaAmountCd, Formula"& _ 
                "IntroducedRegWeekNr"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            InterviewChild"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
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
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.usp_GetInterviewChildData"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFam_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BenefitFamilyDataset.InterviewChildDataTable, ByVal BFam_ID As System.Guid) As Integer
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FilteredFill(ByVal dataTable As BenefitFamilyDataset.InterviewChildDataTable, ByVal BFam_ID As Global.System.Nullable(Of System.Guid)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (BFam_ID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(BFam_ID.Value,System.Guid)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal dataTable As BenefitFamilyDataset.InterviewChildDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BenefitFamilyDataset) As Integer
            Return Me.Adapter.Update(dataSet, "InterviewChild")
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
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal Part_ID As System.Guid, ByVal BFActionCd As String, ByVal BFTermWeekNr As Global.System.Nullable(Of Short), ByVal BFTermRsnCd As String, ByVal BFEverIn As Global.System.Nullable(Of Boolean), ByVal NutritionPracticesTextbox1 As String, ByVal NutritionPracticesTextbox2 As String, ByVal HealthMedicalTextbox1 As String, ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean), ByVal MomCurrentWeightLBS As Global.System.Nullable(Of Short), ByVal MomHeightInches As Global.System.Nullable(Of Byte), ByVal DadWeightLBS As Global.System.Nullable(Of Short), ByVal DadHeightInches As Global.System.Nullable(Of Byte), ByVal ShotRecordDiscussIn As Global.System.Nullable(Of Boolean), ByVal ShotRecordViewIn As Global.System.Nullable(Of Boolean), ByVal DtaPNr As Global.System.Nullable(Of Byte), ByVal OralHealthTextbox1 As String, ByVal LifeStyleTextbox1 As String, ByVal TVHourNr As Global.System.Nullable(Of Byte), ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean), ByVal SocialEnvironmentTextbox1 As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal RecordedDt As Global.System.DateTimeOffset, ByVal DentistIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProvider As String, ByVal OtherIntroducedWeekNr As Global.System.Nullable(Of Short), ByVal OtherIntroducedRegWeekNr As Global.System.Nullable(Of Short), ByVal FormulaIntroducedWeekNr As Global.System.Nullable(Of Short), ByVal NoHCPIn As Global.System.Nullable(Of Boolean), ByVal FromBF As Global.System.Nullable(Of Boolean), ByVal BreastMilkOtherCd As String, ByVal BreastMilkOtherIn As Global.System.Nullable(Of Boolean), ByVal VitaminsIn As Global.System.Nullable(Of Boolean), ByVal OtherFoodIntroducedWeekNr As Global.System.Nullable(Of Byte), ByVal FormulaAmountCd As String, ByVal FormulaIntroducedRegWeekNr As Global.System.Nullable(Of Byte)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Part_ID,System.Guid)
            If (BFActionCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(BFActionCd,String)
            End If
            If (BFTermWeekNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BFTermWeekNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (BFTermRsnCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BFTermRsnCd,String)
            End If
            If (BFEverIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(BFEverIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (NutritionPracticesTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(NutritionPracticesTextbox1,String)
            End If
            If (NutritionPracticesTextbox2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(NutritionPracticesTextbox2,String)
            End If
            If (HealthMedicalTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(HealthMedicalTextbox1,String)
            End If
            If (MedicalConditionIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MedicalConditionIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MomCurrentWeightLBS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MomCurrentWeightLBS.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MomHeightInches.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MomHeightInches.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DadWeightLBS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DadWeightLBS.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DadHeightInches.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DadHeightInches.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ShotRecordDiscussIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ShotRecordDiscussIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ShotRecordViewIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ShotRecordViewIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DtaPNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DtaPNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (OralHealthTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(OralHealthTextbox1,String)
            End If
            If (LifeStyleTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(LifeStyleTextbox1,String)
            End If
            If (TVHourNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(TVHourNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (HouseholdSmokeIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(HouseholdSmokeIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SocialEnvironmentTextbox1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SocialEnvironmentTextbox1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(ModifyDt,Date)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(RecordedDt,Global.System.DateTimeOffset)
            If (DentistIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DentistIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (HealthCareProviderIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(HealthCareProviderIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (HealthCareProvider Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(HealthCareProvider,String)
            End If
            If (OtherIntroducedWeekNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(OtherIntroducedWeekNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (OtherIntroducedRegWeekNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(OtherIntroducedRegWeekNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FormulaIntroducedWeekNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(FormulaIntroducedWeekNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NoHCPIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(NoHCPIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FromBF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(FromBF.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BreastMilkOtherCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(BreastMilkOtherCd,String)
            End If
            If (BreastMilkOtherIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BreastMilkOtherIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (VitaminsIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(VitaminsIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (OtherFoodIntroducedWeekNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(OtherFoodIntroducedWeekNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (FormulaAmountCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(FormulaAmountCd,String)
            End If
            If (FormulaIntroducedRegWeekNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(FormulaIntroducedRegWeekNr.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal Part_ID As System.Guid, ByVal BFActionCd As String, ByVal BFTermWeekNr As Global.System.Nullable(Of Short), ByVal BFTermRsnCd As String, ByVal BFEverIn As Global.System.Nullable(Of Boolean), ByVal NutritionPracticesTextbox1 As String, ByVal NutritionPracticesTextbox2 As String, ByVal HealthMedicalTextbox1 As String, ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean), ByVal MomCurrentWeightLBS As Global.System.Nullable(Of Short), ByVal MomHeightInches As Global.System.Nullable(Of Byte), ByVal DadWeightLBS As Global.System.Nullable(Of Short), ByVal DadHeightInches As Global.System.Nullable(Of Byte), ByVal ShotRecordDiscussIn As Global.System.Nullable(Of Boolean), ByVal ShotRecordViewIn As Global.System.Nullable(Of Boolean), ByVal DtaPNr As Global.System.Nullable(Of Byte), ByVal OralHealthTextbox1 As String, ByVal LifeStyleTextbox1 As String, ByVal TVHourNr As Global.System.Nullable(Of Byte), ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean), ByVal SocialEnvironmentTextbox1 As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal RecordedDt As Global.System.DateTimeOffset, ByVal DentistIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProvider As String, ByVal OtherIntroducedWeekNr As Global.System.Nullable(Of Short), ByVal OtherIntroducedRegWeekNr As Global.System.Nullable(Of Short), ByVal FormulaIntroducedWeekNr As Global.System.Nullable(Of Short), ByVal NoHCPIn As Global.System.Nullable(Of Boolean), ByVal FromBF As Global.System.Nullable(Of Boolean), ByVal BreastMilkOtherCd As String, ByVal BreastMilkOtherIn As Global.System.Nullable(Of Boolean), ByVal VitaminsIn As Global.System.Nullable(Of Boolean), ByVal OtherFoodIntroducedWeekNr As Global.System.Nullable(Of Byte), ByVal FormulaAmountCd As String, ByVal FormulaIntroducedRegWeekNr As Global.System.Nullable(Of Byte), ByVal Original_ID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Part_ID,System.Guid)
            If (BFActionCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(BFActionCd,String)
            End If
            If (BFTermWeekNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BFTermWeekNr.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (BFTermRsnCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BFTermRsnCd,String)
            End If
            If (BFEverIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(BFEverIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (NutritionPracticesTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(NutritionPracticesTextbox1,String)
            End If
            If (NutritionPracticesTextbox2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(NutritionPracticesTextbox2,String)
            End If
            If (HealthMedicalTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(HealthMedicalTextbox1,String)
            End If
            If (MedicalConditionIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MedicalConditionIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MomCurrentWeightLBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MomCurrentWeightLBS.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MomHeightInches.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MomHeightInches.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DadWeightLBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DadWeightLBS.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DadHeightInches.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DadHeightInches.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ShotRecordDiscussIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ShotRecordDiscussIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ShotRecordViewIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ShotRecordViewIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DtaPNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DtaPNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (OralHealthTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(OralHealthTextbox1,String)
            End If
            If (LifeStyleTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(LifeStyleTextbox1,String)
            End If
            If (TVHourNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(TVHourNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (HouseholdSmokeIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(HouseholdSmokeIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SocialEnvironmentTextbox1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(SocialEnvironmentTextbox1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ModifyDt,Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(RecordedDt,Global.System.DateTimeOffset)
            If (DentistIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DentistIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (HealthCareProviderIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(HealthCareProviderIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (HealthCareProvider Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(HealthCareProvider,String)
            End If
            If (OtherIntroducedWeekNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(OtherIntroducedWeekNr.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (OtherIntroducedRegWeekNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(OtherIntroducedRegWeekNr.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FormulaIntroducedWeekNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(FormulaIntroducedWeekNr.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NoHCPIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(NoHCPIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FromBF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(FromBF.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BreastMilkOtherCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(BreastMilkOtherCd,String)
            End If
            If (BreastMilkOtherIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(BreastMilkOtherIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (VitaminsIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(VitaminsIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (OtherFoodIntroducedWeekNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(OtherFoodIntroducedWeekNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (FormulaAmountCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(FormulaAmountCd,String)
            End If
            If (FormulaIntroducedRegWeekNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(FormulaIntroducedRegWeekNr.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_ID,System.Guid)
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
        Public Overloads Overridable Function Update(ByVal Part_ID As System.Guid, ByVal BFActionCd As String, ByVal BFTermWeekNr As Global.System.Nullable(Of Short), ByVal BFTermRsnCd As String, ByVal BFEverIn As Global.System.Nullable(Of Boolean), ByVal NutritionPracticesTextbox1 As String, ByVal NutritionPracticesTextbox2 As String, ByVal HealthMedicalTextbox1 As String, ByVal MedicalConditionIn As Global.System.Nullable(Of Boolean), ByVal MomCurrentWeightLBS As Global.System.Nullable(Of Short), ByVal MomHeightInches As Global.System.Nullable(Of Byte), ByVal DadWeightLBS As Global.System.Nullable(Of Short), ByVal DadHeightInches As Global.System.Nullable(Of Byte), ByVal ShotRecordDiscussIn As Global.System.Nullable(Of Boolean), ByVal ShotRecordViewIn As Global.System.Nullable(Of Boolean), ByVal DtaPNr As Global.System.Nullable(Of Byte), ByVal OralHealthTextbox1 As String, ByVal LifeStyleTextbox1 As String, ByVal TVHourNr As Global.System.Nullable(Of Byte), ByVal HouseholdSmokeIn As Global.System.Nullable(Of Boolean), ByVal SocialEnvironmentTextbox1 As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal RecordedDt As Global.System.DateTimeOffset, ByVal DentistIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProviderIn As Global.System.Nullable(Of Boolean), ByVal HealthCareProvider As String, ByVal OtherIntroducedWeekNr As Global.System.Nullable(Of Short), ByVal OtherIntroducedRegWeekNr As Global.System.Nullable(Of Short), ByVal FormulaIntroducedWeekNr As Global.System.Nullable(Of Short), ByVal NoHCPIn As Global.System.Nullable(Of Boolean), ByVal FromBF As Global.System.Nullable(Of Boolean), ByVal BreastMilkOtherCd As String, ByVal BreastMilkOtherIn As Global.System.Nullable(Of Boolean), ByVal VitaminsIn As Global.System.Nullable(Of Boolean), ByVal OtherFoodIntroducedWeekNr As Global.System.Nullable(Of Byte), ByVal FormulaAmountCd As String, ByVal FormulaIntroducedRegWeekNr As Global.System.Nullable(Of Byte), ByVal Original_ID As System.Guid) As Integer
            Return Me.Update(Original_ID, Part_ID, BFActionCd, BFTermWeekNr, BFTermRsnCd, BFEverIn, NutritionPracticesTextbox1, NutritionPracticesTextbox2, HealthMedicalTextbox1, MedicalConditionIn, MomCurrentWeightLBS, MomHeightInches, DadWeightLBS, DadHeightInches, ShotRecordDiscussIn, ShotRecordViewIn, DtaPNr, OralHealthTextbox1, LifeStyleTextbox1, TVHourNr, HouseholdSmokeIn, SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, RecordedDt, DentistIn, HealthCareProviderIn, HealthCareProvider, OtherIntroducedWeekNr, OtherIntroducedRegWeekNr, FormulaIntroducedWeekNr, NoHCPIn, FromBF, BreastMilkOtherCd, BreastMilkOtherIn, VitaminsIn, OtherFoodIntroducedWeekNr, FormulaAmountCd, FormulaIntroducedRegWeekNr, Original_ID)
        End Function
    End Class
    
End Namespace
