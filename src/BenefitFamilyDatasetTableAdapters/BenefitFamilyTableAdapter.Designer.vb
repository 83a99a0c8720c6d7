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
    Public Class BenefitFamilyTableAdapter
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
            tableMapping.DataSetTable = "BenefitFamily"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("FFFamilyID", "FFFamilyID")
            tableMapping.ColumnMappings.Add("HomePhoneAreaCd", "HomePhoneAreaCd")
            tableMapping.ColumnMappings.Add("HomePhoneNr", "HomePhoneNr")
            tableMapping.ColumnMappings.Add("EmailAddress", "EmailAddress")
            tableMapping.ColumnMappings.Add("DoNotCallIn", "DoNotCallIn")
            tableMapping.ColumnMappings.Add("DoNotMailIn", "DoNotMailIn")
            tableMapping.ColumnMappings.Add("AltPhoneAreaCd", "AltPhoneAreaCd")
            tableMapping.ColumnMappings.Add("AltPhoneNr", "AltPhoneNr")
            tableMapping.ColumnMappings.Add("AltPhoneOwnerCd", "AltPhoneOwnerCd")
            tableMapping.ColumnMappings.Add("InvestigatorCd", "InvestigatorCd")
            tableMapping.ColumnMappings.Add("OutputLanguageCd", "OutputLanguageCd")
            tableMapping.ColumnMappings.Add("MotherEducationCd", "MotherEducationCd")
            tableMapping.ColumnMappings.Add("SpokenLanguageCd", "SpokenLanguageCd")
            tableMapping.ColumnMappings.Add("Educator_ID", "Educator_ID")
            tableMapping.ColumnMappings.Add("BFPC_ID", "BFPC_ID")
            tableMapping.ColumnMappings.Add("NeedInterpreterIn", "NeedInterpreterIn")
            tableMapping.ColumnMappings.Add("RefOrg_ID", "RefOrg_ID")
            tableMapping.ColumnMappings.Add("ReferralOther", "ReferralOther")
            tableMapping.ColumnMappings.Add("PreferredAppointmentTimeCd", "PreferredAppointmentTimeCd")
            tableMapping.ColumnMappings.Add("PreferredAppointmentDayCd", "PreferredAppointmentDayCd")
            tableMapping.ColumnMappings.Add("PreferredStaffPerson", "PreferredStaffPerson")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("ModifyStfpID", "ModifyStfpID")
            tableMapping.ColumnMappings.Add("ModifyDt", "ModifyDt")
            tableMapping.ColumnMappings.Add("ReferredToWICCd", "ReferredToWICCd")
            tableMapping.ColumnMappings.Add("OrganizationTypeCd", "OrganizationTypeCd")
            tableMapping.ColumnMappings.Add("HomePhoneTypeIn", "HomePhoneTypeIn")
            tableMapping.ColumnMappings.Add("DoNotTextHomeIn", "DoNotTextHomeIn")
            tableMapping.ColumnMappings.Add("AltPhoneTypeIn", "AltPhoneTypeIn")
            tableMapping.ColumnMappings.Add("DoNotCallAlternateIn", "DoNotCallAlternateIn")
            tableMapping.ColumnMappings.Add("DoNotTextAlternateIn", "DoNotTextAlternateIn")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BenefitFamily] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BenefitFamily] ([ID], [FFFamilyID], [HomePhoneAreaCd], [HomePhoneNr]"& _ 
                ", [EmailAddress], [DoNotCallIn], [DoNotMailIn], [AltPhoneAreaCd], [AltPhoneNr], "& _ 
                "[AltPhoneOwnerCd], [InvestigatorCd], [OutputLanguageCd], [MotherEducationCd], [S"& _ 
                "poken"& _ 
                "LanguageCd], [Educator_ID], [BFPC_ID], [NeedInterpreterIn], [RefOrg_ID], [Referra"& _ 
                "lOther"& _ 
                "], [PreferredAppointmentTimeCd], [PreferredAppointmentDayCd], [PreferredStaffPer"& _ 
                "son], [InsertStfpID], [InsertDt], [ModifyStfpID], [ModifyDt], [ReferredToWICCd],"& _ 
                " [OrganizationTypeCd], [HomePhoneTypeIn], [DoNotTextHomeIn], [AltPhoneTypeIn], ["& _ 
                "DoNotCallAlternateIn], [DoNotTextAlternateIn]) VALUES (@ID, @FFFamilyID, @HomePh"& _ 
                "oneAreaCd, @HomePhoneNr, @EmailAddress, @DoNotCallIn, @DoNotMailIn, @AltPhoneAre"& _ 
                "aCd, @AltPhoneNr, @AltPhoneOwnerCd, @InvestigatorCd, @OutputLanguageCd, @MotherE"& _ 
                "ducationCd, @SpokenLanguageCd, @Educator_ID, @BFPC_ID, @NeedInterpreterIn, @RefO"& _ 
                "rg_ID, @ReferralOther, @PreferredAppointmentTimeCd, @PreferredAppointmentDayCd, "& _ 
                "@PreferredStaffPerson, @InsertStfpID, @InsertDt, @ModifyStfpID, @ModifyDt, @Refe"& _ 
                "rredToWICCd, @OrganizationTypeCd, @HomePhoneTypeIn, @DoNotTextHomeIn, @AltPhoneT"& _ 
                "ypeIn, @DoNotCallAlternateIn, @DoNotTextAlternateIn)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FFFamilyID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FFFamilyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhoneAreaCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhoneAreaCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhoneNr", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhoneNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailAddress", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotCallIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotCallIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotMailIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotMailIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltPhoneAreaCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltPhoneAreaCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltPhoneNr", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltPhoneNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltPhoneOwnerCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltPhoneOwnerCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvestigatorCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestigatorCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutputLanguageCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutputLanguageCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MotherEducationCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MotherEducationCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SpokenLanguageCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpokenLanguageCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Educator_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Educator_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPC_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPC_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NeedInterpreterIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NeedInterpreterIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefOrg_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefOrg_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferralOther", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferralOther", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreferredAppointmentTimeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreferredAppointmentTimeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreferredAppointmentDayCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreferredAppointmentDayCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreferredStaffPerson", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreferredStaffPerson", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferredToWICCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferredToWICCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrganizationTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrganizationTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhoneTypeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhoneTypeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotTextHomeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotTextHomeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltPhoneTypeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltPhoneTypeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotCallAlternateIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotCallAlternateIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotTextAlternateIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotTextAlternateIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BenefitFamily] SET [ID] = @ID, [FFFamilyID] = @FFFamilyID, [HomePhoneAreaC"& _ 
                "d] = @HomePhoneAreaCd, [HomePhoneNr] = @HomePhoneNr, [EmailAddress] = @EmailAddr"& _ 
                "ess, [DoNotCallIn] = @DoNotCallIn, [DoNotMailIn] = @DoNotMailIn, [AltPhoneAreaCd"& _ 
                "] = @AltPhoneAreaCd, [AltPhoneNr] = @AltPhoneNr, [AltPhoneOwnerCd] = @AltPhoneOw"& _ 
                "nerCd, [InvestigatorCd] = @InvestigatorCd, [OutputLanguageCd] = @OutputLanguageC"& _ 
                "d, [MotherEducationCd] = @MotherEducationCd, [SpokenLanguageCd] = @SpokenLanguag"& _ 
                "eCd, [Educator_ID] = @Educator_ID, [BFPC_ID] = @BFPC_ID, [NeedInterpreterIn] = @"& _ 
                "NeedInterpreterIn, [RefOrg_ID] = @RefOrg_ID, [ReferralOther] = @ReferralOther, ["& _ 
                "PreferredAppointmentTimeCd] = @PreferredAppointmentTimeCd, [PreferredAppointment"& _ 
                "DayCd] = @PreferredAppointmentDayCd, [PreferredStaffPerson] = @PreferredStaffPer"& _ 
                "son, [InsertStfpID] = @InsertStfpID, [InsertDt] = @InsertDt, [ModifyStfpID] = @Mo"& _ 
                "difyStfpID, [ModifyDt] = @ModifyDt, [ReferredToWICCd] = @ReferredToWICCd, [Organ"& _ 
                "izationTypeCd] = @OrganizationTypeCd, [HomePhoneTypeIn] = @HomePhoneTypeIn, [DoNo"& _ 
                "tTextHomeIn] = @DoNotTextHomeIn, [AltPhoneTypeIn] = @AltPhoneTypeIn, [DoNotCallA"& _ 
                "lternateIn] = @DoNotCallAlternateIn, [DoNotTextAlternateIn] = @DoNotTextAlternat"& _ 
                "eIn WHERE (([ID] = @Original_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FFFamilyID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FFFamilyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhoneAreaCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhoneAreaCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhoneNr", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhoneNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailAddress", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotCallIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotCallIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotMailIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotMailIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltPhoneAreaCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltPhoneAreaCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltPhoneNr", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltPhoneNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltPhoneOwnerCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltPhoneOwnerCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvestigatorCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestigatorCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutputLanguageCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutputLanguageCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MotherEducationCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MotherEducationCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SpokenLanguageCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpokenLanguageCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Educator_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Educator_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFPC_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFPC_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NeedInterpreterIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NeedInterpreterIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefOrg_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefOrg_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferralOther", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferralOther", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreferredAppointmentTimeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreferredAppointmentTimeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreferredAppointmentDayCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreferredAppointmentDayCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreferredStaffPerson", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreferredStaffPerson", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferredToWICCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferredToWICCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrganizationTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrganizationTypeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhoneTypeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhoneTypeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotTextHomeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotTextHomeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltPhoneTypeIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltPhoneTypeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotCallAlternateIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotCallAlternateIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DoNotTextAlternateIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DoNotTextAlternateIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        ID, FFFamilyID, HomePhoneAreaCd, HomePhoneNr, EmailAddress, DoNotCa"& _ 
                "llIn, DoNotMailIn, AltPhoneAreaCd, AltPhoneNr, AltPhoneOwnerCd, InvestigatorCd, "& _ 
                vbCrLf &"  "&"                       OutputLanguageCd, MotherEducationCd, SpokenLanguageCd, Educ"& _ 
                "ator_ID, BFPC_ID, NeedInterpreterIn, RefOrg_ID, ReferralOther, PreferredAppointm"& _ 
                "entTimeCd, "&vbCrLf &"  "&"                       PreferredAppointmentDayCd, PreferredStaffPerson,"& _ 
                " InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ReferredToWICCd, OrganizationTyp"& _ 
                "eCd,HomePhoneTypeIn,DoNotTextHomeIn,AltPhoneTypeIn,DoNotCallAlternateIn,DoNotTex"& _ 
                "tAlternateIn"&vbCrLf &"FROM            BenefitFamily"&vbCrLf &"WHERE        (ID = @Id)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Id", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AltPhoneAreaCd, AltPhoneNr, AltPhoneOwnerCd, BFPC_ID, DoNotCallIn, DoNotM"& _ 
                "ailIn, Educator_ID, EmailAddress, FFFamilyID, HomePhoneAreaCd, HomePhoneNr, ID, "& _ 
                "InsertDt, InsertStfpID, InvestigatorCd, ModifyDt, ModifyStfpID, MotherEducationC"& _ 
                "d, NeedInterpreterIn, OrganizationTypeCd, OutputLanguageCd, PreferredAppointment"& _ 
                "DayCd, PreferredAppointmentTimeCd, PreferredStaffPerson, RefOrg_ID, ReferralOthe"& _ 
                "r, ReferredToWICCd, SpokenLanguageCd, HomePhoneTypeIn, DoNotTextHomeIn, AltPhoneT"& _ 
                "ypeIn, DoNotCallAlternateIn, DoNotTextAlternateIn FROM BenefitFamily WHERE (FFFamilyID = @FFF"& _ 
                "amilyID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FFFamilyID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "FFFamilyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BenefitFamilyDataset.BenefitFamilyDataTable, ByVal Id As System.Guid) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Id,System.Guid)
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
        Public Overloads Overridable Function FillByFFFamilyId(ByVal dataTable As BenefitFamilyDataset.BenefitFamilyDataTable, ByVal FFFamilyID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(FFFamilyID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BenefitFamilyDataset.BenefitFamilyDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BenefitFamilyDataset) As Integer
            Return Me.Adapter.Update(dataSet, "BenefitFamily")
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
                    ByVal FFFamilyID As Integer,  _
                    ByVal HomePhoneAreaCd As String,  _
                    ByVal HomePhoneNr As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal DoNotCallIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotMailIn As Global.System.Nullable(Of Boolean),  _
                    ByVal AltPhoneAreaCd As String,  _
                    ByVal AltPhoneNr As String,  _
                    ByVal AltPhoneOwnerCd As String,  _
                    ByVal InvestigatorCd As String,  _
                    ByVal OutputLanguageCd As String,  _
                    ByVal MotherEducationCd As String,  _
                    ByVal SpokenLanguageCd As String,  _
                    ByVal Educator_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal BFPC_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal NeedInterpreterIn As Boolean,  _
                    ByVal RefOrg_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal ReferralOther As String,  _
                    ByVal PreferredAppointmentTimeCd As String,  _
                    ByVal PreferredAppointmentDayCd As String,  _
                    ByVal PreferredStaffPerson As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ReferredToWICCd As String,  _
                    ByVal OrganizationTypeCd As String,  _
                    ByVal HomePhoneTypeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotTextHomeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal AltPhoneTypeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotCallAlternateIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotTextAlternateIn As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(FFFamilyID,Integer)
            If (HomePhoneAreaCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HomePhoneAreaCd,String)
            End If
            If (HomePhoneNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(HomePhoneNr,String)
            End If
            If (EmailAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EmailAddress,String)
            End If
            If (DoNotCallIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DoNotCallIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DoNotMailIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DoNotMailIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (AltPhoneAreaCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AltPhoneAreaCd,String)
            End If
            If (AltPhoneNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AltPhoneNr,String)
            End If
            If (AltPhoneOwnerCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AltPhoneOwnerCd,String)
            End If
            If (InvestigatorCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(InvestigatorCd,String)
            End If
            If (OutputLanguageCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(OutputLanguageCd,String)
            End If
            If (MotherEducationCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MotherEducationCd,String)
            End If
            If (SpokenLanguageCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SpokenLanguageCd,String)
            End If
            If (Educator_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Educator_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (BFPC_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(BFPC_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(NeedInterpreterIn,Boolean)
            If (RefOrg_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(RefOrg_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ReferralOther Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ReferralOther,String)
            End If
            If (PreferredAppointmentTimeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PreferredAppointmentTimeCd,String)
            End If
            If (PreferredAppointmentDayCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PreferredAppointmentDayCd,String)
            End If
            If (PreferredStaffPerson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PreferredStaffPerson,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(ModifyDt,Date)
            If (ReferredToWICCd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReferredToWICCd")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ReferredToWICCd,String)
            End If
            If (OrganizationTypeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(OrganizationTypeCd,String)
            End If
            If (HomePhoneTypeIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(HomePhoneTypeIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DoNotTextHomeIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DoNotTextHomeIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (AltPhoneTypeIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(AltPhoneTypeIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DoNotCallAlternateIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DoNotCallAlternateIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DoNotTextAlternateIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DoNotTextAlternateIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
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
                    ByVal FFFamilyID As Integer,  _
                    ByVal HomePhoneAreaCd As String,  _
                    ByVal HomePhoneNr As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal DoNotCallIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotMailIn As Global.System.Nullable(Of Boolean),  _
                    ByVal AltPhoneAreaCd As String,  _
                    ByVal AltPhoneNr As String,  _
                    ByVal AltPhoneOwnerCd As String,  _
                    ByVal InvestigatorCd As String,  _
                    ByVal OutputLanguageCd As String,  _
                    ByVal MotherEducationCd As String,  _
                    ByVal SpokenLanguageCd As String,  _
                    ByVal Educator_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal BFPC_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal NeedInterpreterIn As Boolean,  _
                    ByVal RefOrg_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal ReferralOther As String,  _
                    ByVal PreferredAppointmentTimeCd As String,  _
                    ByVal PreferredAppointmentDayCd As String,  _
                    ByVal PreferredStaffPerson As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ReferredToWICCd As String,  _
                    ByVal OrganizationTypeCd As String,  _
                    ByVal HomePhoneTypeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotTextHomeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal AltPhoneTypeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotCallAlternateIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotTextAlternateIn As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FFFamilyID,Integer)
            If (HomePhoneAreaCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(HomePhoneAreaCd,String)
            End If
            If (HomePhoneNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(HomePhoneNr,String)
            End If
            If (EmailAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EmailAddress,String)
            End If
            If (DoNotCallIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DoNotCallIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DoNotMailIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DoNotMailIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (AltPhoneAreaCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AltPhoneAreaCd,String)
            End If
            If (AltPhoneNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AltPhoneNr,String)
            End If
            If (AltPhoneOwnerCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AltPhoneOwnerCd,String)
            End If
            If (InvestigatorCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(InvestigatorCd,String)
            End If
            If (OutputLanguageCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(OutputLanguageCd,String)
            End If
            If (MotherEducationCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MotherEducationCd,String)
            End If
            If (SpokenLanguageCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SpokenLanguageCd,String)
            End If
            If (Educator_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Educator_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (BFPC_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(BFPC_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(NeedInterpreterIn,Boolean)
            If (RefOrg_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(RefOrg_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ReferralOther Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ReferralOther,String)
            End If
            If (PreferredAppointmentTimeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PreferredAppointmentTimeCd,String)
            End If
            If (PreferredAppointmentDayCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PreferredAppointmentDayCd,String)
            End If
            If (PreferredStaffPerson Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PreferredStaffPerson,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ModifyDt,Date)
            If (ReferredToWICCd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReferredToWICCd")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ReferredToWICCd,String)
            End If
            If (OrganizationTypeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(OrganizationTypeCd,String)
            End If
            If (HomePhoneTypeIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(HomePhoneTypeIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DoNotTextHomeIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DoNotTextHomeIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (AltPhoneTypeIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(AltPhoneTypeIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DoNotCallAlternateIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DoNotCallAlternateIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DoNotTextAlternateIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DoNotTextAlternateIn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_ID,System.Guid)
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
                    ByVal FFFamilyID As Integer,  _
                    ByVal HomePhoneAreaCd As String,  _
                    ByVal HomePhoneNr As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal DoNotCallIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotMailIn As Global.System.Nullable(Of Boolean),  _
                    ByVal AltPhoneAreaCd As String,  _
                    ByVal AltPhoneNr As String,  _
                    ByVal AltPhoneOwnerCd As String,  _
                    ByVal InvestigatorCd As String,  _
                    ByVal OutputLanguageCd As String,  _
                    ByVal MotherEducationCd As String,  _
                    ByVal SpokenLanguageCd As String,  _
                    ByVal Educator_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal BFPC_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal NeedInterpreterIn As Boolean,  _
                    ByVal RefOrg_ID As Global.System.Nullable(Of System.Guid),  _
                    ByVal ReferralOther As String,  _
                    ByVal PreferredAppointmentTimeCd As String,  _
                    ByVal PreferredAppointmentDayCd As String,  _
                    ByVal PreferredStaffPerson As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ReferredToWICCd As String,  _
                    ByVal OrganizationTypeCd As String,  _
                    ByVal HomePhoneTypeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotTextHomeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal AltPhoneTypeIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotCallAlternateIn As Global.System.Nullable(Of Boolean),  _
                    ByVal DoNotTextAlternateIn As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ID As System.Guid) As Integer
            Return Me.Update(Original_ID, FFFamilyID, HomePhoneAreaCd, HomePhoneNr, EmailAddress, DoNotCallIn, DoNotMailIn, AltPhoneAreaCd, AltPhoneNr, AltPhoneOwnerCd, InvestigatorCd, OutputLanguageCd, MotherEducationCd, SpokenLanguageCd, Educator_ID, BFPC_ID, NeedInterpreterIn, RefOrg_ID, ReferralOther, PreferredAppointmentTimeCd, PreferredAppointmentDayCd, PreferredStaffPerson, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ReferredToWICCd, OrganizationTypeCd, HomePhoneTypeIn, DoNotTextHomeIn, AltPhoneTypeIn, DoNotCallAlternateIn, DoNotTextAlternateIn, Original_ID)
        End Function
    End Class
    
End Namespace
