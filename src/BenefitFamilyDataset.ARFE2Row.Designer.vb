Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AppointmentHistoryReadOnlyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoDialResultNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.AutoDialResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoDialResultNull()
            Me(Me.tableAppointmentHistoryReadOnly.AutoDialResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoDialPhoneNrNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.AutoDialPhoneNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoDialPhoneNrNull()
            Me(Me.tableAppointmentHistoryReadOnly.AutoDialPhoneNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoDialResponseNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.AutoDialResponseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoDialResponseNull()
            Me(Me.tableAppointmentHistoryReadOnly.AutoDialResponseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWICAppointmentTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.WICAppointmentTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWICAppointmentTypeCdNull()
            Me(Me.tableAppointmentHistoryReadOnly.WICAppointmentTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoDialFileDtNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.AutoDialFileDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoDialFileDtNull()
            Me(Me.tableAppointmentHistoryReadOnly.AutoDialFileDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAppointmentParticipantAppointmentTypeCdNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentHistoryReadOnly.AppointmentParticipantAppointmentTypeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAppointmentParticipantAppointmentTypeCdNull()
            Me(Me.tableAppointmentHistoryReadOnly.AppointmentParticipantAppointmentTypeCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAppointmentParticipantRows() As AppointmentParticipantRow()
            If (Me.Table.ChildRelations("FK_AppointmentParticipant_Appointment1") Is Nothing) Then
                Return New AppointmentParticipantRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AppointmentParticipant_Appointment1")),AppointmentParticipantRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FIFoodItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableFIFoodItem As FIFoodItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFIFoodItem = CType(Me.Table,FIFoodItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SRX_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableFIFoodItem.SRX_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRX_ID' in table 'FIFoodItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIFoodItem.SRX_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoodCategoryID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFIFoodItem.FoodCategoryIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFIFoodItem.FoodCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoryNr() As Byte
            Get
                Return CType(Me(Me.tableFIFoodItem.CategoryNrColumn),Byte)
            End Get
            Set
                Me(Me.tableFIFoodItem.CategoryNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoryName() As String
            Get
                Return CType(Me(Me.tableFIFoodItem.CategoryNameColumn),String)
            End Get
            Set
                Me(Me.tableFIFoodItem.CategoryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubcategoryNr() As Short
            Get
                Return CType(Me(Me.tableFIFoodItem.SubcategoryNrColumn),Short)
            End Get
            Set
                Me(Me.tableFIFoodItem.SubcategoryNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubCategoryName() As String
            Get
                Return CType(Me(Me.tableFIFoodItem.SubCategoryNameColumn),String)
            End Get
            Set
                Me(Me.tableFIFoodItem.SubCategoryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UOMCd() As String
            Get
                Return CType(Me(Me.tableFIFoodItem.UOMCdColumn),String)
            End Get
            Set
                Me(Me.tableFIFoodItem.UOMCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFIFoodItem.ContainerIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFIFoodItem.ContainerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIDc() As String
            Get
                Return CType(Me(Me.tableFIFoodItem.FIDcColumn),String)
            End Get
            Set
                Me(Me.tableFIFoodItem.FIDcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DirectShipCandidateIn() As Boolean
            Get
                Return CType(Me(Me.tableFIFoodItem.DirectShipCandidateInColumn),Boolean)
            End Get
            Set
                Me(Me.tableFIFoodItem.DirectShipCandidateInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerSizeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIFoodItem.ContainerSizeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerSizeCd' in table 'FIFoodItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIFoodItem.ContainerSizeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableFIFoodItem.StatusColumn),String)
            End Get
            Set
                Me(Me.tableFIFoodItem.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SFI_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFIFoodItem.SFI_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFIFoodItem.SFI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FISeqNr() As Byte
            Get
                Return CType(Me(Me.tableFIFoodItem.FISeqNrColumn),Byte)
            End Get
            Set
                Me(Me.tableFIFoodItem.FISeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQt() As Decimal
            Get
                Return CType(Me(Me.tableFIFoodItem.ItemQtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFIFoodItem.ItemQtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSRX_IDNull() As Boolean
            Return Me.IsNull(Me.tableFIFoodItem.SRX_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSRX_IDNull()
            Me(Me.tableFIFoodItem.SRX_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContainerSizeCdNull() As Boolean
            Return Me.IsNull(Me.tableFIFoodItem.ContainerSizeCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContainerSizeCdNull()
            Me(Me.tableFIFoodItem.ContainerSizeCdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ARFE2Row
        Inherits Global.System.Data.DataRow
        
        Private tableARFE2 As ARFE2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARFE2 = CType(Me.Table,ARFE2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableARFE2.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFE2.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARFD4_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableARFE2.ARFD4_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFE2.ARFD4_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoryNr() As Byte
            Get
                Return CType(Me(Me.tableARFE2.CategoryNrColumn),Byte)
            End Get
            Set
                Me(Me.tableARFE2.CategoryNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubCategoryNr() As Short
            Get
                Return CType(Me(Me.tableARFE2.SubCategoryNrColumn),Short)
            End Get
            Set
                Me(Me.tableARFE2.SubCategoryNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchasedUnits() As Decimal
            Get
                Return CType(Me(Me.tableARFE2.PurchasedUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFE2.PurchasedUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DP_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.DP_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DP_ID' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.DP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DPI_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.DPI_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPI_ID' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.DPI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClaimedAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFE2.ClaimedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFE2.ClaimedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaidAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFE2.PaidAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFE2.PaidAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MRCCd() As String
            Get
                Return CType(Me(Me.tableARFE2.MRCCdColumn),String)
            End Get
            Set
                Me(Me.tableARFE2.MRCCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrigAddSeqNr() As Short
            Get
                Return CType(Me(Me.tableARFE2.OrigAddSeqNrColumn),Short)
            End Get
            Set
                Me(Me.tableARFE2.OrigAddSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.ItemDiscountAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscountAmt' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.ItemDiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPCPLULength() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.UPCPLULengthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPCPLULength' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.UPCPLULengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableARFE2.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFE2.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableARFE2.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableARFE2.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARFD4Row() As ARFD4Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ARFE2_ARFD4")),ARFD4Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ARFE2_ARFD4"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDP_IDNull() As Boolean
            Return Me.IsNull(Me.tableARFE2.DP_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDP_IDNull()
            Me(Me.tableARFE2.DP_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDPI_IDNull() As Boolean
            Return Me.IsNull(Me.tableARFE2.DPI_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDPI_IDNull()
            Me(Me.tableARFE2.DPI_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemDiscountAmtNull() As Boolean
            Return Me.IsNull(Me.tableARFE2.ItemDiscountAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemDiscountAmtNull()
            Me(Me.tableARFE2.ItemDiscountAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUPCPLULengthNull() As Boolean
            Return Me.IsNull(Me.tableARFE2.UPCPLULengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUPCPLULengthNull()
            Me(Me.tableARFE2.UPCPLULengthColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ARFD4Row
        Inherits Global.System.Data.DataRow
        
        Private tableARFD4 As ARFD4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARFD4 = CType(Me.Table,ARFD4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableARFD4.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD4.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARF_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableARFD4.ARF_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD4.ARF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTC_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.EBTC_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTC_ID' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.EBTC_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
