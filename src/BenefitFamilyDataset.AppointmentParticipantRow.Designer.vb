Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FMCheckBookDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableFMCheckBookDetail.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedemptionDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBookDetail.RedemptionDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedemptionDt' in table 'FMCheckBookDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.RedemptionDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankExtractDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBookDetail.BankExtractDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankExtractDt' in table 'FMCheckBookDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.BankExtractDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankRejectDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFMCheckBookDetail.BankRejectDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankRejectDt' in table 'FMCheckBookDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFMCheckBookDetail.BankRejectDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FMCheckBookRow() As FMCheckBookRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FMCheckBookDetail_FMCheckBook")),FMCheckBookRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FMCheckBookDetail_FMCheckBook"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRedemptionAmNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBookDetail.RedemptionAmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRedemptionAmNull()
            Me(Me.tableFMCheckBookDetail.RedemptionAmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankRejectCdNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBookDetail.BankRejectCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankRejectCdNull()
            Me(Me.tableFMCheckBookDetail.BankRejectCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankRejectAmtNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBookDetail.BankRejectAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankRejectAmtNull()
            Me(Me.tableFMCheckBookDetail.BankRejectAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFMVendorIDNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBookDetail.FMVendorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFMVendorIDNull()
            Me(Me.tableFMCheckBookDetail.FMVendorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRedemptionDtNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBookDetail.RedemptionDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRedemptionDtNull()
            Me(Me.tableFMCheckBookDetail.RedemptionDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankExtractDtNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBookDetail.BankExtractDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankExtractDtNull()
            Me(Me.tableFMCheckBookDetail.BankExtractDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankRejectDtNull() As Boolean
            Return Me.IsNull(Me.tableFMCheckBookDetail.BankRejectDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankRejectDtNull()
            Me(Me.tableFMCheckBookDetail.BankRejectDtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AppointmentParticipantRow
        Inherits Global.System.Data.DataRow
        
        Private tableAppointmentParticipant As AppointmentParticipantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAppointmentParticipant = CType(Me.Table,AppointmentParticipantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipant.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipant.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APT_Id() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipant.APT_IdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipant.APT_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipant.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipant.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppointmentTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipant.AppointmentTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentTypeCd' in table 'AppointmentParticipant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipant.AppointmentTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppointmentStatusCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipant.AppointmentStatusCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentStatusCd' in table 'AppointmentParticipant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipant.AppointmentStatusCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExceedProcStandardIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipant.ExceedProcStandardInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExceedProcStandardIn' in table 'AppointmentParticipant' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipant.ExceedProcStandardInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipant.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipant.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableAppointmentParticipant.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableAppointmentParticipant.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableAppointmentParticipant.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableAppointmentParticipant.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipant.ModifyStfpIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipant.ModifyStfpIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppointmentRow() As AppointmentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AppointmentParticipant_Appointment")),AppointmentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AppointmentParticipant_Appointment"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AppointmentHistoryReadOnlyRow() As AppointmentHistoryReadOnlyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AppointmentParticipant_Appointment1")),AppointmentHistoryReadOnlyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AppointmentParticipant_Appointment1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AppointmentParticipant_Participant")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AppointmentParticipant_Participant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAppointmentTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipant.AppointmentTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAppointmentTypeCdNull()
            Me(Me.tableAppointmentParticipant.AppointmentTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAppointmentStatusCdNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipant.AppointmentStatusCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAppointmentStatusCdNull()
            Me(Me.tableAppointmentParticipant.AppointmentStatusCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExceedProcStandardInNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipant.ExceedProcStandardInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExceedProcStandardInNull()
            Me(Me.tableAppointmentParticipant.ExceedProcStandardInColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EBTAdjustmentTransactionRow
        Inherits Global.System.Data.DataRow
        
        Private tableEBTAdjustmentTransaction As EBTAdjustmentTransactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEBTAdjustmentTransaction = CType(Me.Table,EBTAdjustmentTransactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEBTAdjustmentTransaction.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTC_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.EBTC_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTC_ID' in table 'EBTAdjustmentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.EBTC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEBTAdjustmentTransaction.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTAdjustmentTransaction.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.TransTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTypeCd' in table 'EBTAdjustmentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.TransTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.TransactionDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionDt' in table 'EBTAdjustmentTransaction' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.TransactionDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SendDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.SendDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendDt' in table 'EBTAdjustmentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.SendDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SendFileNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.SendFileNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendFileNm' in table 'EBTAdjustmentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.SendFileNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReadCardContentsXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.ReadCardContentsXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReadCardContentsXML' in table 'EBTAdjustmentTransaction' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.ReadCardContentsXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManAdjReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.ManAdjReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManAdjReasonCd' in table 'EBTAdjustmentTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.ManAdjReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManAdjReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTAdjustmentTransaction.ManAdjReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManAdjReason' in table 'EBTAdjustmentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.ManAdjReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UniqueNr() As Integer
            Get
                Return CType(Me(Me.tableEBTAdjustmentTransaction.UniqueNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEBTAdjustmentTransaction.UniqueNrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
