' Moves rows between the IncomeFamily database table and the typed IncomeFamily data table of
' BenefitFamilyDataset over SqlClient. The adapter, the connection and the one-entry array of
' query commands are each built on first access. Every command shares the connection built from
' the WICConnectionString setting, so assigning Connection has to re-point all of them. Fill runs
' the select filtered by BFam_ID, which also computes a CardNr column from the EBT card tables,
' and the row-based Update overloads let the SqlDataAdapter pick the insert, update or delete
' command from each row's state. Insert, Delete and the value-based Update overloads set
' parameters by position on those same commands and run them directly, opening the connection only
' for the call when it was closed.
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
    Public Class IncomeFamilyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The SqlDataAdapter that holds the table mapping and the insert, update and delete
        ''' commands. It stays Nothing until the Adapter property first runs InitAdapter, and Fill
        ''' later attaches the select command to it.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Connection shared by every command here. It is created from settings on first use of
        ''' Connection unless a caller assigns one first.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Array of query commands with one entry: index 0 is the select by BFam_ID that Fill uses.
        ''' InitCommandCollection builds it on first access.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading. The constructor sets it to
        ''' True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Each Fill replaces rows by default instead of appending them. Callers that load
            ' several families into one table must set ClearBeforeFill to False first.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first caller to touch Adapter (Fill, an Update overload, Insert, Delete or
                ' the Connection setter) triggers InitAdapter, which reads Connection and may
                ' create it.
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
                ' When no connection has been assigned, one is built from the WICConnectionString
                ' application setting. The same instance is returned on every later call.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter is touched. If the adapter has not been built
                ' yet, InitAdapter reads Connection and so picks up this new value instead of
                ' creating a default connection from settings.
                Me._connection = value
                ' Each SqlCommand keeps its own Connection reference, so the adapter's commands
                ' are re-pointed one by one. Without this, Insert, Update and Delete would keep
                ' using the previous connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection here also builds the select command if needed.
                ' Re-pointing index 0 also changes the adapter's SelectCommand once Fill has run,
                ' because Fill assigns that same object to it.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Only entries that exist are re-pointed; an empty slot is skipped rather than
                    ' dereferenced.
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
                ' The array is created once and then reused, so a parameter value set by one Fill
                ' stays on the command until the next Fill overwrites it.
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
            ' Builds the adapter used to save changes. It adds a table mapping so query results
            ' land in the IncomeFamily data table, then a delete, an insert and an update command,
            ' each bound to the shared connection.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' SqlDataAdapter gives the first result set the default source name "Table", so this
            ' mapping routes that result to IncomeFamily with every column kept under its own
            ' name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "IncomeFamily"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("BFam_ID", "BFam_ID")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("InsertStfpId", "InsertStfpId")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            ' CardNr is mapped so Fill can load it, but the insert and update commands below never
            ' write it. Its value comes only from the subquery in the select command.
            tableMapping.ColumnMappings.Add("CardNr", "CardNr")
            tableMapping.ColumnMappings.Add("EconomicUnitNr", "EconomicUnitNr")
            tableMapping.ColumnMappings.Add("TransferAvailDtTm", "TransferAvailDtTm")
            tableMapping.ColumnMappings.Add("TransferFirstUseDt", "TransferFirstUseDt")
            tableMapping.ColumnMappings.Add("TransferLastUseDt", "TransferLastUseDt")
            tableMapping.ColumnMappings.Add("EffectiveDt", "EffectiveDt")
            tableMapping.ColumnMappings.Add("EndDt", "EndDt")
            tableMapping.ColumnMappings.Add("ModifyStfpID", "ModifyStfpID")
            tableMapping.ColumnMappings.Add("ModifyDt", "ModifyDt")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Delete matches on the key alone, with no check of other columns, so a row changed in
            ' the database since it was loaded is still deleted.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [IncomeFamily] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' This parameter binds to the Original row version. If a loaded row's ID was edited
            ' before deletion, the key read at load time is sent, so the row that was actually
            ' loaded is removed. Size 0 lets the provider infer the length from the value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Every stored column except CardNr is written, ID included, so the caller or the data
            ' row must supply the key GUID. The command does not generate one.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [IncomeFamily] ([ID], [BFam_ID], [Description], [InsertStfpId], [Inse"& _ 
                "rtDt], [EconomicUnitNr], [TransferAvailDtTm], [TransferFirstUseDt], [TransferLas"& _ 
                "tUseDt], [EffectiveDt], [EndDt], [ModifyStfpID], [ModifyDt]) VALUES (@ID, @BFam_"& _ 
                "ID, @Description, @InsertStfpId, @InsertDt, @EconomicUnitNr, @TransferAvailDtTm,"& _ 
                " @TransferFirstUseDt, @TransferLastUseDt, @EffectiveDt, @EndDt, @ModifyStfpID, @"& _ 
                "ModifyDt)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the same order as the column list. Insert sets them by
            ' index, 0 through 12, so reordering these lines changes which value reaches which
            ' column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFam_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EconomicUnitNr", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EconomicUnitNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The transfer, effective and end columns use DateTimeOffset, which keeps the offset.
            ' InsertDt and ModifyDt use DateTime, which has no offset.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransferAvailDtTm", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferAvailDtTm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransferFirstUseDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferFirstUseDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransferLastUseDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferLastUseDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The update also rewrites ID, so a key changed in the data table is stored, while the
            ' WHERE clause finds the row by the key it had when loaded. Like delete, it compares
            ' only the key, so for the other columns the last writer's values are kept.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [IncomeFamily] SET [ID] = @ID, [BFam_ID] = @BFam_ID, [Description] = @Desc"& _ 
                "ription, [InsertStfpId] = @InsertStfpId, [InsertDt] = @InsertDt, [EconomicUnitNr]"& _ 
                " = @EconomicUnitNr, [TransferAvailDtTm] = @TransferAvailDtTm, [TransferFirstUseD"& _ 
                "t] = @TransferFirstUseDt, [TransferLastUseDt] = @TransferLastUseDt, [EffectiveDt]"& _ 
                " = @EffectiveDt, [EndDt] = @EndDt, [ModifyStfpID] = @ModifyStfpID, [ModifyDt] = "& _ 
                "@ModifyDt WHERE (([ID] = @Original_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 12 carry current values in the same order as the SET list, and index 13
            ' is the original key. The value-based Update overload sets them by this exact order.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFam_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EconomicUnitNr", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EconomicUnitNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransferAvailDtTm", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferAvailDtTm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransferFirstUseDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferFirstUseDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransferLastUseDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferLastUseDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' This parameter binds to the Original version of ID, while @ID at index 0 reads the
            ' Current version. For a row whose key was never edited, both hold the same GUID.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is only created and given its string here. Insert, Update and Delete
            ' open it per call, and SqlDataAdapter opens and closes it around Fill and row saves
            ' when it finds it closed.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read once, when the connection is created. A later change
            ' to the setting does not affect an instance that already exists.
            Me._connection.ConnectionString = My.MySettings.Default.WICConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 0 gives an array of exactly one command.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' The select command takes the connection from Connection, so it follows any
            ' connection assigned before this first access. Later assignments reach it through the
            ' loop in the Connection setter.
            Me._commandCollection(0).Connection = Me.Connection
            ' Loads every income family of one benefit family. CardNr is a correlated subquery
            ' that looks at cards linked to this family through IncF_ID and having at least one
            ' transaction with one of the listed type codes. It returns the card number of the
            ' latest such transaction, with each time shifted to UTC first so that offsets do not
            ' skew the order, and it is NULL when no such card exists. Rows without an EndDt come
            ' first, then ended rows, each group sorted by Description. For example, open rows B
            ' and C with an ended row A come back as B, C, A.
            Me._commandCollection(0).CommandText = "SELECT        ID, BFam_ID, Description, InsertStfpId, InsertDt,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        TOP (1) EBTCard.CardNr"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            EBTCard INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                         EBTCardTransaction ON EBTCard.ID = EBTCardTransaction.EBTC_ID AND EBTCardTransac"& _ 
                "tion.EBTTransactionTypeCd IN ('SETP', 'HOTC', 'REPL', "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                                                         'REIN')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (EBTCard.IncF_ID = IncomeFamily.ID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               ORDER BY CAST(SWITCHOFFSET(EBTCardTransaction.TransactionD"& _ 
                "t, '+00:00') AS DATETIME2) DESC) AS 'CardNr', EconomicUnitNr, TransferAvailDtTm,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TransferFirstUseDt, TransferLastUseDt, Ef"& _ 
                "fectiveDt, EndDt, ModifyStfpID, ModifyDt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            IncomeFa"& _ 
                "mily"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (BFam_ID = @BFam_ID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY "& _ 
                "CASE WHEN EndDt IS NULL THEN 0 ELSE 1 END, Description"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Size 16 is the byte length of a GUID. Fill overwrites the value on every call before
            ' running the query.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFam_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "BFam_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BenefitFamilyDataset.IncomeFamilyDataTable, ByVal BFam_ID As System.Guid) As Integer
            ' The select command is attached here on each call rather than when the adapter is
            ' built. The save commands do not need it because each one is set explicitly.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(BFam_ID,System.Guid)
            ' When ClearBeforeFill is False, existing rows stay and the newly read rows are added
            ' alongside them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows the adapter added to or refreshed in the table. With
            ' clearing on, 0 means the benefit family has no income family rows and the table is
            ' left empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BenefitFamilyDataset.IncomeFamilyDataTable) As Integer
            ' For each row, the adapter runs the insert, update or delete command matching its
            ' RowState and accepts the change on success. Unchanged rows are skipped, and the
            ' result counts the rows saved.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BenefitFamilyDataset) As Integer
            ' Saves only the IncomeFamily table of the data set and leaves its other tables
            ' untouched.
            Return Me.Adapter.Update(dataSet, "IncomeFamily")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it goes through the same per-row
            ' handling as the array overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' An empty array saves nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As System.Guid) As Integer
            ' The value stays on the shared delete command after the call until the next Delete or
            ' row-based save overwrites it.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            ' The prior state is recorded so the method closes only a connection it opened itself.
            ' For example, if a caller opened Connection to run several deletes, it stays open
            ' afterwards. A connection that was closed is opened and then closed again, even if
            ' the command throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags value, so the Open bit is tested with a bitwise And.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows removed: 1 when a row with that ID existed, 0 when
                ' none did. A missing row raises no exception.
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
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal BFam_ID As System.Guid, ByVal Description As String, ByVal InsertStfpId As System.Guid, ByVal InsertDt As Date, ByVal EconomicUnitNr As Long, ByVal TransferAvailDtTm As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal TransferFirstUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal TransferLastUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EffectiveDt As Global.System.DateTimeOffset, ByVal EndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date) As Integer
            ' Values are written into the shared insert command by position, matching the order in
            ' InitAdapter: 0 is ID and 12 is ModifyDt.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(BFam_ID,System.Guid)
            ' Description is the only reference-type argument, and a null one is rejected before
            ' any database work. The GUID, date and number arguments cannot be null, so only the
            ' nullable offsets below need a DBNull branch.
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Description,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(InsertStfpId,System.Guid)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(EconomicUnitNr,Long)
            ' A missing TransferAvailDtTm is sent as DBNull so the column is stored as NULL.
            ' TransferFirstUseDt, TransferLastUseDt and EndDt follow the same pattern, while
            ' EffectiveDt is always required.
            If (TransferAvailDtTm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(TransferAvailDtTm.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TransferFirstUseDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(TransferFirstUseDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (TransferLastUseDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TransferLastUseDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(EffectiveDt,Global.System.DateTimeOffset)
            If (EndDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(EndDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(ModifyDt,Date)
            ' Uses the same handling as Delete: open the connection only if needed, and close it
            ' only if it was closed before the call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows inserted. A database error arrives as an exception
                ' from this call, and the Finally block still restores the connection's earlier
                ' state.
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
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal BFam_ID As System.Guid, ByVal Description As String, ByVal InsertStfpId As System.Guid, ByVal InsertDt As Date, ByVal EconomicUnitNr As Long, ByVal TransferAvailDtTm As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal TransferFirstUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal TransferLastUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EffectiveDt As Global.System.DateTimeOffset, ByVal EndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal Original_ID As System.Guid) As Integer
            ' Sets all fourteen parameters by position. Index 0 is the new ID and index 13 is the
            ' key used in WHERE, so passing different values moves the row to a new key.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(BFam_ID,System.Guid)
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Description,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(InsertStfpId,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(EconomicUnitNr,Long)
            If (TransferAvailDtTm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TransferAvailDtTm.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TransferFirstUseDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TransferFirstUseDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (TransferLastUseDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TransferLastUseDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EffectiveDt,Global.System.DateTimeOffset)
            If (EndDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(EndDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ModifyDt,Date)
            ' Original_ID selects the row to change. If no row has that ID, nothing is updated and
            ' the method returns 0.
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ID,System.Guid)
            ' Uses the same connection handling as Delete and Insert: open only when needed, and
            ' close only if the connection was closed before the call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows changed, which is 1 when the key matched.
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
        Public Overloads Overridable Function Update(ByVal BFam_ID As System.Guid, ByVal Description As String, ByVal InsertStfpId As System.Guid, ByVal InsertDt As Date, ByVal EconomicUnitNr As Long, ByVal TransferAvailDtTm As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal TransferFirstUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal TransferLastUseDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EffectiveDt As Global.System.DateTimeOffset, ByVal EndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal Original_ID As System.Guid) As Integer
            ' Passes Original_ID both as the new ID and as the WHERE key, so this overload never
            ' changes a row's ID. For example, a call with Original_ID k writes ID = k in the row
            ' whose ID is already k.
            Return Me.Update(Original_ID, BFam_ID, Description, InsertStfpId, InsertDt, EconomicUnitNr, TransferAvailDtTm, TransferFirstUseDt, TransferLastUseDt, EffectiveDt, EndDt, ModifyStfpID, ModifyDt, Original_ID)
        End Function
    End Class
    
End Namespace
