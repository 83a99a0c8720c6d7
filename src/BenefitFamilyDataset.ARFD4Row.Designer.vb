Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARFD4Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTCI_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.EBTCI_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTCI_ID' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.EBTCI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClaimedAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFD4.ClaimedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFD4.ClaimedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFD4.DiscountAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFD4.DiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaidAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFD4.PaidAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFD4.PaidAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecSeqNr() As Integer
            Get
                Return CType(Me(Me.tableARFD4.RecSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableARFD4.RecSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Terminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.TerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD4.InsertStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableARFD4.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableARFD4.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableARFD4.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FFVendorID() As Integer
            Get
                Return CType(Me(Me.tableARFD4.FFVendorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableARFD4.FFVendorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreName() As String
            Get
                Return CType(Me(Me.tableARFD4.StoreNameColumn),String)
            End Get
            Set
                Me(Me.tableARFD4.StoreNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransmissionDtTime() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableARFD4.TransmissionDtTimeColumn),System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableARFD4.TransmissionDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalTxnDtTime() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableARFD4.LocalTxnDtTimeColumn),System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableARFD4.LocalTxnDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MRCCd() As String
            Get
                Return CType(Me(Me.tableARFD4.MRCCdColumn),String)
            End Get
            Set
                Me(Me.tableARFD4.MRCCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.POSCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSCC' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.POSCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TraceNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.TraceNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TraceNr' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.TraceNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTCardRow() As EBTCardRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTCard_ARFD4")),EBTCardRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTCard_ARFD4"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEBTC_IDNull() As Boolean
            Return Me.IsNull(Me.tableARFD4.EBTC_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEBTC_IDNull()
            Me(Me.tableARFD4.EBTC_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEBTCI_IDNull() As Boolean
            Return Me.IsNull(Me.tableARFD4.EBTCI_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEBTCI_IDNull()
            Me(Me.tableARFD4.EBTCI_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableARFD4.TerminalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTerminalNull()
            Me(Me.tableARFD4.TerminalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPOSCCNull() As Boolean
            Return Me.IsNull(Me.tableARFD4.POSCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPOSCCNull()
            Me(Me.tableARFD4.POSCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTraceNrNull() As Boolean
            Return Me.IsNull(Me.tableARFD4.TraceNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTraceNrNull()
            Me(Me.tableARFD4.TraceNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetARFE2Rows() As ARFE2Row()
            If (Me.Table.ChildRelations("FK_ARFE2_ARFD4") Is Nothing) Then
                Return New ARFE2Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ARFE2_ARFD4")),ARFE2Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EBTRemoteIssuedFoodRow
        Inherits Global.System.Data.DataRow
        
        Private tableEBTRemoteIssuedFood As EBTRemoteIssuedFoodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEBTRemoteIssuedFood = CType(Me.Table,EBTRemoteIssuedFoodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTRI_ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.EBTRI_IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.EBTRI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordTypeCd() As String
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.RecordTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.RecordTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCon_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEBTRemoteIssuedFood.PCon_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCon_ID' in table 'EBTRemoteIssuedFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.PCon_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DirectShipIn() As Boolean
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.DirectShipInColumn),Boolean)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.DirectShipInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.InsertStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstUseDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.FirstUseDtColumn),System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.FirstUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUseDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableEBTRemoteIssuedFood.LastUseDtColumn),System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuedFood.LastUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTRemoteIssuanceRow() As EBTRemoteIssuanceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTRemoteIssuedFood_EBTRemoteIssuance")),EBTRemoteIssuanceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTRemoteIssuedFood_EBTRemoteIssuance"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPCon_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTRemoteIssuedFood.PCon_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPCon_IDNull()
            Me(Me.tableEBTRemoteIssuedFood.PCon_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ResidencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableResidency As ResidencyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResidency = CType(Me.Table,ResidencyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableResidency.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableResidency.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFam_ID() As System.Guid
            Get
                Return CType(Me(Me.tableResidency.BFam_IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableResidency.BFam_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProofOfAddressCd() As String
            Get
                Return CType(Me(Me.tableResidency.ProofOfAddressCdColumn),String)
            End Get
            Set
                Me(Me.tableResidency.ProofOfAddressCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AffidavitReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableResidency.AffidavitReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AffidavitReasonCd' in table 'Residency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResidency.AffidavitReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SI_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableResidency.SI_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI_ID' in table 'Residency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResidency.SI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableResidency.InsertStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableResidency.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableResidency.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableResidency.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableResidency.ModifyStfpIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableResidency.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableResidency.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableResidency.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableResidency.RecordedDtColumn),System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableResidency.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenefitFamilyRow() As BenefitFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Residency_BenefitFam")),BenefitFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Residency_BenefitFam"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SignatureImageRow() As SignatureImageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Residency_SignatureImage")),SignatureImageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Residency_SignatureImage"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAffidavitReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableResidency.AffidavitReasonCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAffidavitReasonCdNull()
            Me(Me.tableResidency.AffidavitReasonCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSI_IDNull() As Boolean
            Return Me.IsNull(Me.tableResidency.SI_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSI_IDNull()
            Me(Me.tableResidency.SI_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EBTRemoteIssuanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableEBTRemoteIssuance As EBTRemoteIssuanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEBTRemoteIssuance = CType(Me.Table,EBTRemoteIssuanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTRemoteIssuance.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTC_ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTRemoteIssuance.EBTC_IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.EBTC_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
