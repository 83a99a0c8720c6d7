Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IncomeFamilyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenefitFamilyRow() As BenefitFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BenefitFamily_IncomeFamily")),BenefitFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BenefitFamily_IncomeFamily"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCardNrNull() As Boolean
            Return Me.IsNull(Me.tableIncomeFamily.CardNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCardNrNull()
            Me(Me.tableIncomeFamily.CardNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTransferAvailDtTmNull() As Boolean
            Return Me.IsNull(Me.tableIncomeFamily.TransferAvailDtTmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTransferAvailDtTmNull()
            Me(Me.tableIncomeFamily.TransferAvailDtTmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTransferFirstUseDtNull() As Boolean
            Return Me.IsNull(Me.tableIncomeFamily.TransferFirstUseDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTransferFirstUseDtNull()
            Me(Me.tableIncomeFamily.TransferFirstUseDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTransferLastUseDtNull() As Boolean
            Return Me.IsNull(Me.tableIncomeFamily.TransferLastUseDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTransferLastUseDtNull()
            Me(Me.tableIncomeFamily.TransferLastUseDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndDtNull() As Boolean
            Return Me.IsNull(Me.tableIncomeFamily.EndDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndDtNull()
            Me(Me.tableIncomeFamily.EndDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetIncomeDetermRows() As IncomeDetermRow()
            If (Me.Table.ChildRelations("IncFamily_IncomeDeterm_FK1") Is Nothing) Then
                Return New IncomeDetermRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("IncFamily_IncomeDeterm_FK1")),IncomeDetermRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTCardRows() As EBTCardRow()
            If (Me.Table.ChildRelations("FK_EBTCard_EBTIncomeFamily") Is Nothing) Then
                Return New EBTCardRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTCard_EBTIncomeFamily")),EBTCardRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEUIssuanceRemovedRows() As EUIssuanceRemovedRow()
            If (Me.Table.ChildRelations("FK_EUIssuanceRemoved_IncomeFamily") Is Nothing) Then
                Return New EUIssuanceRemovedRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EUIssuanceRemoved_IncomeFamily")),EUIssuanceRemovedRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTUndistributedFoodRows() As EBTUndistributedFoodRow()
            If (Me.Table.ChildRelations("FK_IncomeFamily_EBTUndistributedFood") Is Nothing) Then
                Return New EBTUndistributedFoodRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_IncomeFamily_EBTUndistributedFood")),EBTUndistributedFoodRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetParticipantIncFamilyRows() As ParticipantIncFamilyRow()
            If (Me.Table.ChildRelations("FK_ParticipantIncFamily_IncFamily") Is Nothing) Then
                Return New ParticipantIncFamilyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ParticipantIncFamily_IncFamily")),ParticipantIncFamilyRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class IncomeDetermRow
        Inherits Global.System.Data.DataRow
        
        Private tableIncomeDeterm As IncomeDetermDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIncomeDeterm = CType(Me.Table,IncomeDetermDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableIncomeDeterm.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableIncomeDeterm.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HouseholdSizeNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDeterm.HouseholdSizeNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HouseholdSizeNr' in table 'IncomeDeterm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDeterm.HouseholdSizeNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalYearlyIncomeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDeterm.TotalYearlyIncomeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalYearlyIncomeAmt' in table 'IncomeDeterm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDeterm.TotalYearlyIncomeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncF_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableIncomeDeterm.IncF_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableIncomeDeterm.IncF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SI_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDeterm.SI_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI_ID' in table 'IncomeDeterm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDeterm.SI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableIncomeDeterm.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableIncomeDeterm.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableIncomeDeterm.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableIncomeDeterm.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableIncomeDeterm.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableIncomeDeterm.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableIncomeDeterm.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableIncomeDeterm.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AffidavitReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDeterm.AffidavitReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AffidavitReasonCd' in table 'IncomeDeterm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDeterm.AffidavitReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableIncomeDeterm.RecordedDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableIncomeDeterm.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetermPeriodCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDeterm.DetermPeriodCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetermPeriodCd' in table 'IncomeDeterm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDeterm.DetermPeriodCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetermPeriodAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDeterm.DetermPeriodAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetermPeriodAmt' in table 'IncomeDeterm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDeterm.DetermPeriodAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeFamilyRow() As IncomeFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IncFamily_IncomeDeterm_FK1")),IncomeFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("IncFamily_IncomeDeterm_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SignatureImageRow() As SignatureImageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_IncomeDeterm_SignatureImage")),SignatureImageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_IncomeDeterm_SignatureImage"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHouseholdSizeNrNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDeterm.HouseholdSizeNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHouseholdSizeNrNull()
            Me(Me.tableIncomeDeterm.HouseholdSizeNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalYearlyIncomeAmtNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDeterm.TotalYearlyIncomeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalYearlyIncomeAmtNull()
            Me(Me.tableIncomeDeterm.TotalYearlyIncomeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSI_IDNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDeterm.SI_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSI_IDNull()
            Me(Me.tableIncomeDeterm.SI_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAffidavitReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDeterm.AffidavitReasonCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAffidavitReasonCdNull()
            Me(Me.tableIncomeDeterm.AffidavitReasonCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDetermPeriodCdNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDeterm.DetermPeriodCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDetermPeriodCdNull()
            Me(Me.tableIncomeDeterm.DetermPeriodCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDetermPeriodAmtNull() As Boolean
            Return Me.IsNull(Me.tableIncomeDeterm.DetermPeriodAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDetermPeriodAmtNull()
            Me(Me.tableIncomeDeterm.DetermPeriodAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetIncomeDetermDetailRows() As IncomeDetermDetailRow()
            If (Me.Table.ChildRelations("FK_IncomeDetermDetail_IncomeDeterm") Is Nothing) Then
                Return New IncomeDetermDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_IncomeDetermDetail_IncomeDeterm")),IncomeDetermDetailRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAdjunctEligibilityRows() As AdjunctEligibilityRow()
            If (Me.Table.ChildRelations("FK_AdjunctEligibility_IncomeDeterm") Is Nothing) Then
                Return New AdjunctEligibilityRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AdjunctEligibility_IncomeDeterm")),AdjunctEligibilityRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IncomeDetermDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableIncomeDetermDetail As IncomeDetermDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIncomeDetermDetail = CType(Me.Table,IncomeDetermDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableIncomeDetermDetail.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncD_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableIncomeDetermDetail.IncD_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.IncD_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeSourceCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDetermDetail.IncomeSourceCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncomeSourceCd' in table 'IncomeDetermDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.IncomeSourceCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDetermDetail.IncomeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncomeAmt' in table 'IncomeDetermDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.IncomeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetermMethodCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDetermDetail.DetermMethodCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetermMethodCd' in table 'IncomeDetermDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.DetermMethodCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetermPeriodCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDetermDetail.DetermPeriodCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetermPeriodCd' in table 'IncomeDetermDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.DetermPeriodCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncomeDetermDetail.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'IncomeDetermDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableIncomeDetermDetail.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableIncomeDetermDetail.InsertStfpIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
