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
    Public Class FITableAdapter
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
            tableMapping.DataSetTable = "FI"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("FI_Nr", "FI_Nr")
            tableMapping.ColumnMappings.Add("Cln_ID", "Cln_ID")
            tableMapping.ColumnMappings.Add("SFI_ID", "SFI_ID")
            tableMapping.ColumnMappings.Add("Vend_ID", "Vend_ID")
            tableMapping.ColumnMappings.Add("Part_ID", "Part_ID")
            tableMapping.ColumnMappings.Add("Stfp_ID", "Stfp_ID")
            tableMapping.ColumnMappings.Add("RedemptionAmt", "RedemptionAmt")
            tableMapping.ColumnMappings.Add("NotToExceedAmt", "NotToExceedAmt")
            tableMapping.ColumnMappings.Add("AvgPriceAmt", "AvgPriceAmt")
            tableMapping.ColumnMappings.Add("VoidReasonCd", "VoidReasonCd")
            tableMapping.ColumnMappings.Add("ReissuedFIIn", "ReissuedFIIn")
            tableMapping.ColumnMappings.Add("ComplianceBuyIn", "ComplianceBuyIn")
            tableMapping.ColumnMappings.Add("BankExtractIn", "BankExtractIn")
            tableMapping.ColumnMappings.Add("BankExtractCtr", "BankExtractCtr")
            tableMapping.ColumnMappings.Add("OriginalFINr", "OriginalFINr")
            tableMapping.ColumnMappings.Add("MailedIn", "MailedIn")
            tableMapping.ColumnMappings.Add("BankRejectCd", "BankRejectCd")
            tableMapping.ColumnMappings.Add("BankRejectAmt", "BankRejectAmt")
            tableMapping.ColumnMappings.Add("DBSource", "DBSource")
            tableMapping.ColumnMappings.Add("ReissuedToVendorIn", "ReissuedToVendorIn")
            tableMapping.ColumnMappings.Add("CheckMailedRsnCd", "CheckMailedRsnCd")
            tableMapping.ColumnMappings.Add("FISeqNr", "FISeqNr")
            tableMapping.ColumnMappings.Add("ProrationOverrideCd", "ProrationOverrideCd")
            tableMapping.ColumnMappings.Add("ProrationCd", "ProrationCd")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("DirectShipIn", "DirectShipIn")
            tableMapping.ColumnMappings.Add("PRX_ID", "PRX_ID")
            tableMapping.ColumnMappings.Add("CashValueVoucherIn", "CashValueVoucherIn")
            tableMapping.ColumnMappings.Add("CreateDt", "CreateDt")
            tableMapping.ColumnMappings.Add("ExpirationDt", "ExpirationDt")
            tableMapping.ColumnMappings.Add("FirstUseDt", "FirstUseDt")
            tableMapping.ColumnMappings.Add("LastUseDt", "LastUseDt")
            tableMapping.ColumnMappings.Add("RedemptionDt", "RedemptionDt")
            tableMapping.ColumnMappings.Add("VoidDt", "VoidDt")
            tableMapping.ColumnMappings.Add("BankExtractDt", "BankExtractDt")
            tableMapping.ColumnMappings.Add("BankRejectDt", "BankRejectDt")
            tableMapping.ColumnMappings.Add("BankPayRequestDt", "BankPayRequestDt")
            tableMapping.ColumnMappings.Add("RebateProcDt", "RebateProcDt")
            tableMapping.ColumnMappings.Add("ProrationReissueOverrideCd", "ProrationReissueOverrideCd")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FI] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FI] ([ID], [FI_Nr], [Cln_ID], [SFI_ID], [Vend_ID], [Part_ID], [Stfp_"& _ 
                "ID], [RedemptionAmt], [NotToExceedAmt], [AvgPriceAmt], [VoidReasonCd], [Reissued"& _ 
                "FIIn], [ComplianceBuyIn], [BankExtractIn], [BankExtractCtr], [OriginalFINr], [Ma"& _ 
                "iledIn], [BankRejectCd], [BankRejectAmt], [DBSource], [ReissuedToVendorIn], [Che"& _ 
                "ckMailedRsnCd], [FISeqNr], [PRX_ID], [ProrationOverrideCd], [ProrationCd], [Inse"& _ 
                "rtStfpID], [InsertDt], [DirectShipIn], [CashValueVoucherIn], [CreateDt], [Expira"& _ 
                "tionDt], [FirstUseDt], [LastUseDt], [RedemptionDt], [VoidDt], [BankExtractDt], ["& _ 
                "BankRejectDt], [BankPayRequestDt], [RebateProcDt], [ProrationReissueOverrideCd])"& _ 
                " VALUES (@ID, @FI_Nr, @Cln_ID, @SFI_ID, @Vend_ID, @Part_ID, @Stfp_ID, @Redemptio"& _ 
                "nAmt, @NotToExceedAmt, @AvgPriceAmt, @VoidReasonCd, @ReissuedFIIn, @ComplianceBu"& _ 
                "yIn, @BankExtractIn, @BankExtractCtr, @OriginalFINr, @MailedIn, @BankRejectCd, @"& _ 
                "BankRejectAmt, @DBSource, @ReissuedToVendorIn, @CheckMailedRsnCd, @FISeqNr, @PRX"& _ 
                "_ID, @ProrationOverrideCd, @ProrationCd, @InsertStfpID, @InsertDt, @DirectShipIn"& _ 
                ", @CashValueVoucherIn, @CreateDt, @ExpirationDt, @FirstUseDt, @LastUseDt, @Redem"& _ 
                "ptionDt, @VoidDt, @BankExtractDt, @BankRejectDt, @BankPayRequestDt, @RebateProcD"& _ 
                "t, @ProrationReissueOverrideCd)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FI_Nr", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FI_Nr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cln_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SFI_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SFI_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vend_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vend_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Part_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Part_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stfp_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stfp_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RedemptionAmt", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 2, "RedemptionAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotToExceedAmt", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 2, "NotToExceedAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvgPriceAmt", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 2, "AvgPriceAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoidReasonCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoidReasonCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReissuedFIIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReissuedFIIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplianceBuyIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplianceBuyIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankExtractIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankExtractIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankExtractCtr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankExtractCtr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OriginalFINr", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalFINr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MailedIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MailedIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankRejectCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRejectCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankRejectAmt", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 2, "BankRejectAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DBSource", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DBSource", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReissuedToVendorIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReissuedToVendorIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckMailedRsnCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckMailedRsnCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FISeqNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FISeqNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRX_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRX_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProrationOverrideCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProrationOverrideCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProrationCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProrationCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectShipIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectShipIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashValueVoucherIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashValueVoucherIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpirationDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpirationDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstUseDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstUseDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUseDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUseDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RedemptionDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RedemptionDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoidDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoidDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankExtractDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankExtractDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankRejectDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRejectDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankPayRequestDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankPayRequestDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RebateProcDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RebateProcDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProrationReissueOverrideCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProrationReissueOverrideCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FI] SET [ID] = @ID, [FI_Nr] = @FI_Nr, [Cln_ID] = @Cln_ID, [SFI_ID] = @SFI"& _ 
                "_ID, [Vend_ID] = @Vend_ID, [Part_ID] = @Part_ID, [Stfp_ID] = @Stfp_ID, [Redempti"& _ 
                "onAmt] = @RedemptionAmt, [NotToExceedAmt] = @NotToExceedAmt, [AvgPriceAmt] = @Av"& _ 
                "gPriceAmt, [VoidReasonCd] = @VoidReasonCd, [ReissuedFIIn] = @ReissuedFIIn, [Compl"& _ 
                "ianceBuyIn] = @ComplianceBuyIn, [BankExtractIn] = @BankExtractIn, [BankExtractCt"& _ 
                "r] = @BankExtractCtr, [OriginalFINr] = @OriginalFINr, [MailedIn] = @MailedIn, [B"& _ 
                "ankRejectCd] = @BankRejectCd, [BankRejectAmt] = @BankRejectAmt, [DBSource] = @DB"& _ 
                "Source, [ReissuedToVendorIn] = @ReissuedToVendorIn, [CheckMailedRsnCd] = @CheckM"& _ 
                "ailedRsnCd, [FISeqNr] = @FISeqNr, [PRX_ID] = @PRX_ID, [ProrationOverrideCd] = @P"& _ 
                "rorationOverrideCd, [ProrationCd] = @ProrationCd, [InsertStfpID] = @InsertStfpID,"& _ 
                " [InsertDt] = @InsertDt, [DirectShipIn] = @DirectShipIn, [CashValueVoucherIn] = "& _ 
                "@CashValueVoucherIn, [CreateDt] = @CreateDt, [ExpirationDt] = @ExpirationDt, [Fi"& _ 
                "rstUseDt] = @FirstUseDt, [LastUseDt] = @LastUseDt, [RedemptionDt] = @RedemptionD"& _ 
                "t, [VoidDt] = @VoidDt, [BankExtractDt] = @BankExtractDt, [BankRejectDt] = @BankRe"& _ 
                "jectDt, [BankPayRequestDt] = @BankPayRequestDt, [RebateProcDt] = @RebateProcDt, ["& _ 
                "ProrationReissueOverrideCd] = @ProrationReissueOverrideCd WHERE (([ID] = @Origina"& _ 
                "l_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FI_Nr", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FI_Nr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cln_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SFI_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SFI_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vend_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vend_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Part_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Part_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stfp_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stfp_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RedemptionAmt", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 2, "RedemptionAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotToExceedAmt", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 2, "NotToExceedAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvgPriceAmt", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 2, "AvgPriceAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoidReasonCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoidReasonCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReissuedFIIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReissuedFIIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplianceBuyIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplianceBuyIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankExtractIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankExtractIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankExtractCtr", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankExtractCtr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OriginalFINr", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OriginalFINr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MailedIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MailedIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankRejectCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRejectCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankRejectAmt", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 2, "BankRejectAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DBSource", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DBSource", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReissuedToVendorIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReissuedToVendorIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckMailedRsnCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckMailedRsnCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FISeqNr", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FISeqNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRX_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRX_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProrationOverrideCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProrationOverrideCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProrationCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProrationCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectShipIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectShipIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashValueVoucherIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashValueVoucherIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpirationDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpirationDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstUseDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstUseDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUseDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUseDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RedemptionDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RedemptionDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoidDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoidDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankExtractDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankExtractDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankRejectDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRejectDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankPayRequestDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankPayRequestDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RebateProcDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RebateProcDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProrationReissueOverrideCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProrationReissueOverrideCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        ID, FI_Nr, Cln_ID, SFI_ID, Vend_ID, Part_ID, Stfp_ID, RedemptionAmt, No"& _ 
                "tToExceedAmt, AvgPriceAmt, VoidReasonCd, ReissuedFIIn, ComplianceBuyIn, BankExtr"& _ 
                "actIn, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         BankExtractCtr, OriginalFINr, Mail"& _ 
                "edIn, BankRejectCd, BankRejectAmt, DBSource, ReissuedToVendorIn, CheckMailedRsnC"& _ 
                "d, FISeqNr, PRX_ID, ProrationOverrideCd, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Pro"& _ 
                "rationCd, InsertStfpID, InsertDt, DirectShipIn, CashValueVoucherIn, CreateDt, Exp"& _ 
                "irationDt, FirstUseDt, LastUseDt, RedemptionDt, VoidDt, BankExtractDt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "& _ 
                "                     BankRejectDt, BankPayRequestDt, RebateProcDt, ProrationR"& _ 
                "eissueOverrideCd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            FI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (Part"& _ 
                "_ID IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             (SELECT        ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       "& _ 
                "                        FROM            Participant" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                               WHERE        (FMem_"& _ 
                "ID IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                             (SELECT        ID"& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                               FROM            FamilyMember"& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                               WHERE        (BFam_ID = @BFam_ID)))))"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFam_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BenefitFamilyDataset.FIDataTable, ByVal BFam_ID As Global.System.Guid) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As BenefitFamilyDataset.FIDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BenefitFamilyDataset) As Integer
            Return Me.Adapter.Update(dataSet, "FI")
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
        Public Overloads Overridable Function Delete(ByVal Original_ID As Global.System.Guid) As Integer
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
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Guid, ByVal FI_Nr As String, ByVal Cln_ID As Global.System.Guid, ByVal SFI_ID As Global.System.Guid, ByVal Vend_ID As Global.System.Nullable(Of Global.System.Guid), ByVal Part_ID As Global.System.Nullable(Of Global.System.Guid), ByVal Stfp_ID As Global.System.Guid, ByVal RedemptionAmt As Global.System.Nullable(Of Decimal), ByVal NotToExceedAmt As Global.System.Nullable(Of Decimal), ByVal AvgPriceAmt As Global.System.Nullable(Of Decimal), ByVal VoidReasonCd As String, ByVal ReissuedFIIn As Boolean, ByVal ComplianceBuyIn As Boolean, ByVal BankExtractIn As Boolean, ByVal BankExtractCtr As Short, ByVal OriginalFINr As String, ByVal MailedIn As Boolean, ByVal BankRejectCd As String, ByVal BankRejectAmt As Global.System.Nullable(Of Decimal), ByVal DBSource As String, ByVal ReissuedToVendorIn As Boolean, ByVal CheckMailedRsnCd As String, ByVal FISeqNr As Byte, ByVal PRX_ID As Global.System.Nullable(Of Global.System.Guid), ByVal ProrationOverrideCd As String, ByVal ProrationCd As String, ByVal InsertStfpID As Global.System.Guid, ByVal InsertDt As Date, ByVal DirectShipIn As Boolean, ByVal CashValueVoucherIn As Boolean, ByVal CreateDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ExpirationDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal FirstUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal LastUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RedemptionDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VoidDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankExtractDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankRejectDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankPayRequestDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RebateProcDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ProrationReissueOverrideCd As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (FI_Nr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FI_Nr")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FI_Nr,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cln_ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(SFI_ID,System.Guid)
            If (Vend_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Vend_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Part_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Part_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Stfp_ID,System.Guid)
            If (RedemptionAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(RedemptionAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (NotToExceedAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NotToExceedAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AvgPriceAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AvgPriceAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (VoidReasonCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(VoidReasonCd,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(ReissuedFIIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(ComplianceBuyIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(BankExtractIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(BankExtractCtr,Short)
            If (OriginalFINr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(OriginalFINr,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(MailedIn,Boolean)
            If (BankRejectCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(BankRejectCd,String)
            End If
            If (BankRejectAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(BankRejectAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DBSource Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DBSource,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(ReissuedToVendorIn,Boolean)
            If (CheckMailedRsnCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CheckMailedRsnCd,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(FISeqNr,Byte)
            If (PRX_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PRX_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ProrationOverrideCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ProrationOverrideCd,String)
            End If
            If (ProrationCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ProrationCd,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(DirectShipIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(CashValueVoucherIn,Boolean)
            If (CreateDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CreateDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ExpirationDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ExpirationDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FirstUseDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(FirstUseDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (LastUseDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(LastUseDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (RedemptionDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(RedemptionDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (VoidDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(VoidDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BankExtractDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BankExtractDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BankRejectDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BankRejectDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BankPayRequestDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BankPayRequestDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (RebateProcDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(RebateProcDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ProrationReissueOverrideCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ProrationReissueOverrideCd,String)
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
        Public Overloads Overridable Function Update(ByVal ID As Global.System.Guid, ByVal FI_Nr As String, ByVal Cln_ID As Global.System.Guid, ByVal SFI_ID As Global.System.Guid, ByVal Vend_ID As Global.System.Nullable(Of Global.System.Guid), ByVal Part_ID As Global.System.Nullable(Of Global.System.Guid), ByVal Stfp_ID As Global.System.Guid, ByVal RedemptionAmt As Global.System.Nullable(Of Decimal), ByVal NotToExceedAmt As Global.System.Nullable(Of Decimal), ByVal AvgPriceAmt As Global.System.Nullable(Of Decimal), ByVal VoidReasonCd As String, ByVal ReissuedFIIn As Boolean, ByVal ComplianceBuyIn As Boolean, ByVal BankExtractIn As Boolean, ByVal BankExtractCtr As Short, ByVal OriginalFINr As String, ByVal MailedIn As Boolean, ByVal BankRejectCd As String, ByVal BankRejectAmt As Global.System.Nullable(Of Decimal), ByVal DBSource As String, ByVal ReissuedToVendorIn As Boolean, ByVal CheckMailedRsnCd As String, ByVal FISeqNr As Byte, ByVal PRX_ID As Global.System.Nullable(Of Global.System.Guid), ByVal ProrationOverrideCd As String, ByVal ProrationCd As String, ByVal InsertStfpID As Global.System.Guid, ByVal InsertDt As Date, ByVal DirectShipIn As Boolean, ByVal CashValueVoucherIn As Boolean, ByVal CreateDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ExpirationDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal FirstUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal LastUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RedemptionDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VoidDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankExtractDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankRejectDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankPayRequestDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RebateProcDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ProrationReissueOverrideCd As String, ByVal Original_ID As Global.System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (FI_Nr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FI_Nr")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FI_Nr,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cln_ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SFI_ID,System.Guid)
            If (Vend_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Vend_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Part_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Part_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Stfp_ID,System.Guid)
            If (RedemptionAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(RedemptionAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (NotToExceedAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NotToExceedAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AvgPriceAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AvgPriceAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (VoidReasonCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(VoidReasonCd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ReissuedFIIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ComplianceBuyIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(BankExtractIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(BankExtractCtr,Short)
            If (OriginalFINr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(OriginalFINr,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MailedIn,Boolean)
            If (BankRejectCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(BankRejectCd,String)
            End If
            If (BankRejectAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(BankRejectAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DBSource Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DBSource,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ReissuedToVendorIn,Boolean)
            If (CheckMailedRsnCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CheckMailedRsnCd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(FISeqNr,Byte)
            If (PRX_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PRX_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ProrationOverrideCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ProrationOverrideCd,String)
            End If
            If (ProrationCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ProrationCd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DirectShipIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CashValueVoucherIn,Boolean)
            If (CreateDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CreateDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ExpirationDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ExpirationDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FirstUseDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(FirstUseDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (LastUseDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(LastUseDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (RedemptionDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(RedemptionDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (VoidDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(VoidDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BankExtractDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(BankExtractDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BankRejectDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(BankRejectDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BankPayRequestDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(BankPayRequestDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (RebateProcDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(RebateProcDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ProrationReissueOverrideCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ProrationReissueOverrideCd,String)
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
        Public Overloads Overridable Function Update(ByVal FI_Nr As String, ByVal Cln_ID As Global.System.Guid, ByVal SFI_ID As Global.System.Guid, ByVal Vend_ID As Global.System.Nullable(Of Global.System.Guid), ByVal Part_ID As Global.System.Nullable(Of Global.System.Guid), ByVal Stfp_ID As Global.System.Guid, ByVal RedemptionAmt As Global.System.Nullable(Of Decimal), ByVal NotToExceedAmt As Global.System.Nullable(Of Decimal), ByVal AvgPriceAmt As Global.System.Nullable(Of Decimal), ByVal VoidReasonCd As String, ByVal ReissuedFIIn As Boolean, ByVal ComplianceBuyIn As Boolean, ByVal BankExtractIn As Boolean, ByVal BankExtractCtr As Short, ByVal OriginalFINr As String, ByVal MailedIn As Boolean, ByVal BankRejectCd As String, ByVal BankRejectAmt As Global.System.Nullable(Of Decimal), ByVal DBSource As String, ByVal ReissuedToVendorIn As Boolean, ByVal CheckMailedRsnCd As String, ByVal FISeqNr As Byte, ByVal PRX_ID As Global.System.Nullable(Of Global.System.Guid), ByVal ProrationOverrideCd As String, ByVal ProrationCd As String, ByVal InsertStfpID As Global.System.Guid, ByVal InsertDt As Date, ByVal DirectShipIn As Boolean, ByVal CashValueVoucherIn As Boolean, ByVal CreateDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ExpirationDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal FirstUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal LastUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RedemptionDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal VoidDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankExtractDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankRejectDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal BankPayRequestDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal RebateProcDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ProrationReissueOverrideCd As String, ByVal Original_ID As Global.System.Guid) As Integer
            Return Me.Update(Original_ID, FI_Nr, Cln_ID, SFI_ID, Vend_ID, Part_ID, Stfp_ID, RedemptionAmt, NotToExceedAmt, AvgPriceAmt, VoidReasonCd, ReissuedFIIn, ComplianceBuyIn, BankExtractIn, BankExtractCtr, OriginalFINr, MailedIn, BankRejectCd, BankRejectAmt, DBSource, ReissuedToVendorIn, CheckMailedRsnCd, FISeqNr, PRX_ID, ProrationOverrideCd, ProrationCd, InsertStfpID, InsertDt, DirectShipIn, CashValueVoucherIn, CreateDt, ExpirationDt, FirstUseDt, LastUseDt, RedemptionDt, VoidDt, BankExtractDt, BankRejectDt, BankPayRequestDt, RebateProcDt, ProrationReissueOverrideCd, Original_ID)
        End Function
    End Class
    
End Namespace
