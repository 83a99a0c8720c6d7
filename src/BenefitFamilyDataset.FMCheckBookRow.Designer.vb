Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EBTCardTransactionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTransactionDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.TransactionDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTransactionDtNull()
            Me(Me.tableEBTCardTransaction.TransactionDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSendDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.SendDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSendDtNull()
            Me(Me.tableEBTCardTransaction.SendDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSendFileNmNull() As Boolean
            Return Me.IsNull(Me.tableEBTCardTransaction.SendFileNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSendFileNmNull()
            Me(Me.tableEBTCardTransaction.SendFileNmColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EBTIssuedFoodRow
        Inherits Global.System.Data.DataRow
        
        Private tableEBTIssuedFood As EBTIssuedFoodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEBTIssuedFood = CType(Me.Table,EBTIssuedFoodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEBTIssuedFood.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTIssuedFood.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTI_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEBTIssuedFood.EBTI_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTIssuedFood.EBTI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCon_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEBTIssuedFood.PCon_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCon_ID' in table 'EBTIssuedFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTIssuedFood.PCon_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUseDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableEBTIssuedFood.LastUseDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableEBTIssuedFood.LastUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DirectShipIn() As Boolean
            Get
                Return CType(Me(Me.tableEBTIssuedFood.DirectShipInColumn),Boolean)
            End Get
            Set
                Me(Me.tableEBTIssuedFood.DirectShipInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEBTIssuedFood.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTIssuedFood.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTIssuedFood.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTIssuedFood.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Return CType(Me(Me.tableEBTIssuedFood.QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableEBTIssuedFood.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstUseDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableEBTIssuedFood.FirstUseDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableEBTIssuedFood.FirstUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTIssuanceRow() As EBTIssuanceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTIssuedFood_EBTIssuance")),EBTIssuanceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTIssuedFood_EBTIssuance"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPCon_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTIssuedFood.PCon_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPCon_IDNull()
            Me(Me.tableEBTIssuedFood.PCon_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FMCheckBookRow
        Inherits Global.System.Data.DataRow
        
        Private tableFMCheckBook As FMCheckBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFMCheckBook = CType(Me.Table,FMCheckBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFMCheckBook.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFMCheckBook.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFMCheckBook.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFMCheckBook.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FMGS_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFMCheckBook.FMGS_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFMCheckBook.FMGS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclinedIn() As Boolean
            Get
                Return CType(Me(Me.tableFMCheckBook.DeclinedInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFMCheckBook.DeclinedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclinedRsnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBook.DeclinedRsnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclinedRsnCd' in table 'FMCheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBook.DeclinedRsnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstCheckNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBook.FirstCheckNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstCheckNr' in table 'FMCheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBook.FirstCheckNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastCheckNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBook.LastCheckNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastCheckNr' in table 'FMCheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBook.LastCheckNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBook.TotalAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmt' in table 'FMCheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBook.TotalAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DBSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBook.DBSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBSource' in table 'FMCheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBook.DBSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFMCheckBook.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFMCheckBook.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableFMCheckBook.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableFMCheckBook.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFMCheckBook.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFMCheckBook.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableFMCheckBook.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableFMCheckBook.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableFMCheckBook.RecordedDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableFMCheckBook.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FMCheckBook_Participant")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FMCheckBook_Participant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDeclinedRsnCdNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBook.DeclinedRsnCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDeclinedRsnCdNull()
            Me(Me.tableFMCheckBook.DeclinedRsnCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFirstCheckNrNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBook.FirstCheckNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFirstCheckNrNull()
            Me(Me.tableFMCheckBook.FirstCheckNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastCheckNrNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBook.LastCheckNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastCheckNrNull()
            Me(Me.tableFMCheckBook.LastCheckNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalAmtNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBook.TotalAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalAmtNull()
            Me(Me.tableFMCheckBook.TotalAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDBSourceNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBook.DBSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDBSourceNull()
            Me(Me.tableFMCheckBook.DBSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetFMCheckBookDetailRows() As FMCheckBookDetailRow()
            If (Me.Table.ChildRelations("FK_FMCheckBookDetail_FMCheckBook") Is Nothing) Then
                Return New FMCheckBookDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FMCheckBookDetail_FMCheckBook")),FMCheckBookDetailRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FMCheckBookDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableFMCheckBookDetail As FMCheckBookDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFMCheckBookDetail = CType(Me.Table,FMCheckBookDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FMCB_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.FMCB_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.FMCB_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckNr() As Integer
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.CheckNrColumn),Integer)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.CheckNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedemptionAm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBookDetail.RedemptionAmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedemptionAm' in table 'FMCheckBookDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.RedemptionAmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankExtractIn() As Boolean
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.BankExtractInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.BankExtractInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankExtractCtr() As Short
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.BankExtractCtrColumn),Short)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.BankExtractCtrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankRejectCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBookDetail.BankRejectCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankRejectCd' in table 'FMCheckBookDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.BankRejectCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankRejectAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBookDetail.BankRejectAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankRejectAmt' in table 'FMCheckBookDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.BankRejectAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FMVendorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBookDetail.FMVendorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FMVendorID' in table 'FMCheckBookDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.FMVendorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LostStolenIn() As Boolean
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.LostStolenInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.LostStolenInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoidIn() As Boolean
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.VoidInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.VoidInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.InsertStfpIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
