Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SFI_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFI.SFI_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFI.SFI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Vend_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableFI.Vend_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vend_ID' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableFI.Part_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Part_ID' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stfp_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFI.Stfp_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFI.Stfp_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedemptionAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFI.RedemptionAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedemptionAmt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.RedemptionAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NotToExceedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFI.NotToExceedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotToExceedAmt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.NotToExceedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgPriceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFI.AvgPriceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgPriceAmt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.AvgPriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoidReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFI.VoidReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoidReasonCd' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.VoidReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReissuedFIIn() As Boolean
            Get
                Return CType(Me(Me.tableFI.ReissuedFIInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFI.ReissuedFIInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceBuyIn() As Boolean
            Get
                Return CType(Me(Me.tableFI.ComplianceBuyInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFI.ComplianceBuyInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankExtractIn() As Boolean
            Get
                Return CType(Me(Me.tableFI.BankExtractInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFI.BankExtractInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankExtractCtr() As Short
            Get
                Return CType(Me(Me.tableFI.BankExtractCtrColumn),Short)
            End Get
            Set
                Me(Me.tableFI.BankExtractCtrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalFINr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFI.OriginalFINrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalFINr' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.OriginalFINrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailedIn() As Boolean
            Get
                Return CType(Me(Me.tableFI.MailedInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFI.MailedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankRejectCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFI.BankRejectCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankRejectCd' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.BankRejectCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankRejectAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFI.BankRejectAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankRejectAmt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.BankRejectAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DBSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableFI.DBSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBSource' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.DBSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReissuedToVendorIn() As Boolean
            Get
                Return CType(Me(Me.tableFI.ReissuedToVendorInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFI.ReissuedToVendorInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckMailedRsnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFI.CheckMailedRsnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckMailedRsnCd' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.CheckMailedRsnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FISeqNr() As Byte
            Get
                Return CType(Me(Me.tableFI.FISeqNrColumn),Byte)
            End Get
            Set
                Me(Me.tableFI.FISeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationOverrideCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFI.ProrationOverrideCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationOverrideCd' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.ProrationOverrideCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFI.ProrationCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationCd' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.ProrationCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFI.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFI.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableFI.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableFI.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DirectShipIn() As Boolean
            Get
                Return CType(Me(Me.tableFI.DirectShipInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFI.DirectShipInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRX_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableFI.PRX_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRX_ID' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.PRX_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashValueVoucherIn() As Boolean
            Get
                Return CType(Me(Me.tableFI.CashValueVoucherInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFI.CashValueVoucherInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.CreateDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.CreateDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpirationDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.ExpirationDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpirationDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.ExpirationDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstUseDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.FirstUseDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstUseDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.FirstUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUseDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.LastUseDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUseDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.LastUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedemptionDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.RedemptionDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedemptionDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.RedemptionDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoidDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.VoidDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoidDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.VoidDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankExtractDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.BankExtractDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankExtractDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.BankExtractDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankRejectDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.BankRejectDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankRejectDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.BankRejectDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankPayRequestDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.BankPayRequestDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankPayRequestDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.BankPayRequestDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateProcDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableFI.RebateProcDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateProcDt' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.RebateProcDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationReissueOverrideCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFI.ProrationReissueOverrideCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationReissueOverrideCd' in table 'FI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFI.ProrationReissueOverrideCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FI_Participant_FI")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FI_Participant_FI"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRXRow() As ParticipantRXRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FI_ParticipantRx")),ParticipantRXRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FI_ParticipantRx"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateFIRow() As StateFIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_StateFI_FI")),StateFIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_StateFI_FI"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVend_IDNull() As Boolean
            Return Me.IsNull(Me.tableFI.Vend_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVend_IDNull()
            Me(Me.tableFI.Vend_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
