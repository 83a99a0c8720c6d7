Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EBTIssuanceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTC_ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTIssuance.EBTC_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTIssuance.EBTC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssueDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableEBTIssuance.IssueDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableEBTIssuance.IssueDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationOverrideCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.ProrationOverrideCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationOverrideCd' in table 'EBTIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.ProrationOverrideCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTIssuance.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTIssuance.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTIssuance.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTIssuance.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTMailedReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.EBTMailedReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTMailedReasonCd' in table 'EBTIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.EBTMailedReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OfflineLoadIn() As Boolean
            Get
                Return CType(Me(Me.tableEBTIssuance.OfflineLoadInColumn),Boolean)
            End Get
            Set
                Me(Me.tableEBTIssuance.OfflineLoadInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTIssueTypeCd() As String
            Get
                Return CType(Me(Me.tableEBTIssuance.EBTIssueTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableEBTIssuance.EBTIssueTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationReissueOverrideCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.ProrationReissueOverrideCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationReissueOverrideCd' in table 'EBTIssuance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.ProrationReissueOverrideCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SendDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.SendDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendDt' in table 'EBTIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.SendDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SendFileNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.SendFileNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendFileNm' in table 'EBTIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.SendFileNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReadCardContentsXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuance.ReadCardContentsXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReadCardContentsXML' in table 'EBTIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuance.ReadCardContentsXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTCardRow() As EBTCardRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTIssuance_EBTCard")),EBTCardRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTIssuance_EBTCard"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProrationOverrideCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTIssuance.ProrationOverrideCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProrationOverrideCdNull()
            Me(Me.tableEBTIssuance.ProrationOverrideCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEBTMailedReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTIssuance.EBTMailedReasonCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEBTMailedReasonCdNull()
            Me(Me.tableEBTIssuance.EBTMailedReasonCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProrationReissueOverrideCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTIssuance.ProrationReissueOverrideCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProrationReissueOverrideCdNull()
            Me(Me.tableEBTIssuance.ProrationReissueOverrideCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSendDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTIssuance.SendDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSendDtNull()
            Me(Me.tableEBTIssuance.SendDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSendFileNmNull() As Boolean
            Return Me.IsNull(Me.tableEBTIssuance.SendFileNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSendFileNmNull()
            Me(Me.tableEBTIssuance.SendFileNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReadCardContentsXMLNull() As Boolean
            Return Me.IsNull(Me.tableEBTIssuance.ReadCardContentsXMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReadCardContentsXMLNull()
            Me(Me.tableEBTIssuance.ReadCardContentsXMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTIssuedFoodRows() As EBTIssuedFoodRow()
            If (Me.Table.ChildRelations("FK_EBTIssuedFood_EBTIssuance") Is Nothing) Then
                Return New EBTIssuedFoodRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTIssuedFood_EBTIssuance")),EBTIssuedFoodRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTUniqueIssuanceRows() As EBTUniqueIssuanceRow()
            If (Me.Table.ChildRelations("FK_EBTUniqueIssuance_EBTIssuance") Is Nothing) Then
                Return New EBTUniqueIssuanceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTUniqueIssuance_EBTIssuance")),EBTUniqueIssuanceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EBTCardTransactionRow
        Inherits Global.System.Data.DataRow
        
        Private tableEBTCardTransaction As EBTCardTransactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEBTCardTransaction = CType(Me.Table,EBTCardTransactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTCardTransaction.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTCardTransaction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTC_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEBTCardTransaction.EBTC_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTC_ID' in table 'EBTCardTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTCardTransaction.EBTC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTTransactionTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTCardTransaction.EBTTransactionTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTTransactionTypeCd' in table 'EBTCardTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTCardTransaction.EBTTransactionTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HotCardReasonCd() As String
            Get
                If Me.IsHotCardReasonCdNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEBTCardTransaction.HotCardReasonCdColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEBTCardTransaction.HotCardReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LA_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEBTCardTransaction.LA_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LA_ID' in table 'EBTCardTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTCardTransaction.LA_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cln_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEBTCardTransaction.Cln_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cln_ID' in table 'EBTCardTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTCardTransaction.Cln_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTCardTransaction.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTCardTransaction.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTCardTransaction.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTCardTransaction.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTCardTransaction.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTCardTransaction.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableEBTCardTransaction.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTCardTransaction.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HotCardEffectiveDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableEBTCardTransaction.HotCardEffectiveDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotCardEffectiveDt' in table 'EBTCardTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTCardTransaction.HotCardEffectiveDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableEBTCardTransaction.TransactionDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionDt' in table 'EBTCardTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTCardTransaction.TransactionDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SendDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableEBTCardTransaction.SendDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendDt' in table 'EBTCardTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTCardTransaction.SendDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SendFileNm() As String
            Get
                If Me.IsSendFileNmNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEBTCardTransaction.SendFileNmColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEBTCardTransaction.SendFileNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTCardRow() As EBTCardRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTCardTransaction_EBTCard")),EBTCardRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTCardTransaction_EBTCard"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEBTC_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.EBTC_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEBTC_IDNull()
            Me(Me.tableEBTCardTransaction.EBTC_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEBTTransactionTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.EBTTransactionTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEBTTransactionTypeCdNull()
            Me(Me.tableEBTCardTransaction.EBTTransactionTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHotCardReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.HotCardReasonCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHotCardReasonCdNull()
            Me(Me.tableEBTCardTransaction.HotCardReasonCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLA_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.LA_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLA_IDNull()
            Me(Me.tableEBTCardTransaction.LA_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCln_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.Cln_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCln_IDNull()
            Me(Me.tableEBTCardTransaction.Cln_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHotCardEffectiveDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.HotCardEffectiveDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHotCardEffectiveDtNull()
            Me(Me.tableEBTCardTransaction.HotCardEffectiveDtColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
