Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AppointmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of AppointmentRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WalkInInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWalkInIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExceedProcStandardInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExceedProcStandardIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcStandardReasonCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcStandardReasonCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxStudentNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxStudentNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdatedMaxStudentNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdatedMaxStudentNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverBookReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverBookReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AppointmentStatusCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppointmentStatusCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RescheduledReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRescheduledReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Stfp_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStfp_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Org_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrg_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NEClass_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEClass_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoDialResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoDialResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoDialPhoneNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoDialPhoneNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoDialResponseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoDialResponse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoDialFileDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoDialFileDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AppointmentRow
            Get
                Return CType(Me.Rows(index),AppointmentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AppointmentRowChanging As AppointmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AppointmentRowChanged As AppointmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AppointmentRowDeleting As AppointmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AppointmentRowDeleted As AppointmentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAppointmentRow(ByVal row As AppointmentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAppointmentRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentBenefitFamilyRowByFK_Appointment_BenefitFamily1 As BenefitFamilyRow,  _
                    ByVal Resource_ID As String,  _
                    ByVal Cln_ID As System.Guid,  _
                    ByVal AppointmentTypeCd As String,  _
                    ByVal WICAppointmentTypeCd As String,  _
                    ByVal Subject As String,  _
                    ByVal OverBookAllowIn As Boolean,  _
                    ByVal WalkInIn As Boolean,  _
                    ByVal ExceedProcStandardIn As Boolean,  _
                    ByVal ProcStandardReasonCd As String,  _
                    ByVal Note As String,  _
                    ByVal MaxStudentNr As Integer,  _
                    ByVal UpdatedMaxStudentNr As Integer,  _
                    ByVal OverBookReason As String,  _
                    ByVal AppointmentStatusCd As String,  _
                    ByVal RescheduledReason As String,  _
                    ByVal Stfp_ID As System.Guid,  _
                    ByVal Org_ID As System.Guid,  _
                    ByVal NEClass_ID As System.Guid,  _
                    ByVal AutoDialResult As String,  _
                    ByVal AutoDialPhoneNr As String,  _
                    ByVal AutoDialResponse As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal StartTime As System.DateTimeOffset,  _
                    ByVal EndTime As System.DateTimeOffset,  _
                    ByVal AutoDialFileDt As System.DateTimeOffset,  _
                    ByVal ModifyDt As Date) As AppointmentRow
            Dim rowAppointmentRow As AppointmentRow = CType(Me.NewRow,AppointmentRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Resource_ID, Cln_ID, AppointmentTypeCd, WICAppointmentTypeCd, Subject, OverBookAllowIn, WalkInIn, ExceedProcStandardIn, ProcStandardReasonCd, Note, MaxStudentNr, UpdatedMaxStudentNr, OverBookReason, AppointmentStatusCd, RescheduledReason, Stfp_ID, Org_ID, NEClass_ID, AutoDialResult, AutoDialPhoneNr, AutoDialResponse, InsertStfpID, InsertDt, ModifyStfpID, StartTime, EndTime, AutoDialFileDt, ModifyDt}
            If (Not (parentBenefitFamilyRowByFK_Appointment_BenefitFamily1) Is Nothing) Then
                columnValuesArray(1) = parentBenefitFamilyRowByFK_Appointment_BenefitFamily1(0)
            End If
            rowAppointmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAppointmentRow)
            Return rowAppointmentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As AppointmentRow
            Return CType(Me.Rows.Find(New Object() {ID}),AppointmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AppointmentDataTable = CType(MyBase.Clone,AppointmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AppointmentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBFam_ID = MyBase.Columns("BFam_ID")
            Me.columnResource_ID = MyBase.Columns("Resource_ID")
            Me.columnCln_ID = MyBase.Columns("Cln_ID")
            Me.columnAppointmentTypeCd = MyBase.Columns("AppointmentTypeCd")
            Me.columnWICAppointmentTypeCd = MyBase.Columns("WICAppointmentTypeCd")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnOverBookAllowIn = MyBase.Columns("OverBookAllowIn")
            Me.columnWalkInIn = MyBase.Columns("WalkInIn")
            Me.columnExceedProcStandardIn = MyBase.Columns("ExceedProcStandardIn")
            Me.columnProcStandardReasonCd = MyBase.Columns("ProcStandardReasonCd")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnMaxStudentNr = MyBase.Columns("MaxStudentNr")
            Me.columnUpdatedMaxStudentNr = MyBase.Columns("UpdatedMaxStudentNr")
            Me.columnOverBookReason = MyBase.Columns("OverBookReason")
            Me.columnAppointmentStatusCd = MyBase.Columns("AppointmentStatusCd")
            Me.columnRescheduledReason = MyBase.Columns("RescheduledReason")
            Me.columnStfp_ID = MyBase.Columns("Stfp_ID")
            Me.columnOrg_ID = MyBase.Columns("Org_ID")
            Me.columnNEClass_ID = MyBase.Columns("NEClass_ID")
            Me.columnAutoDialResult = MyBase.Columns("AutoDialResult")
            Me.columnAutoDialPhoneNr = MyBase.Columns("AutoDialPhoneNr")
            Me.columnAutoDialResponse = MyBase.Columns("AutoDialResponse")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEndTime = MyBase.Columns("EndTime")
            Me.columnAutoDialFileDt = MyBase.Columns("AutoDialFileDt")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBFam_ID = New Global.System.Data.DataColumn("BFam_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFam_ID)
            Me.columnResource_ID = New Global.System.Data.DataColumn("Resource_ID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResource_ID)
            Me.columnCln_ID = New Global.System.Data.DataColumn("Cln_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCln_ID)
            Me.columnAppointmentTypeCd = New Global.System.Data.DataColumn("AppointmentTypeCd", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppointmentTypeCd)
            Me.columnWICAppointmentTypeCd = New Global.System.Data.DataColumn("WICAppointmentTypeCd", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWICAppointmentTypeCd)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnOverBookAllowIn = New Global.System.Data.DataColumn("OverBookAllowIn", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverBookAllowIn)
            Me.columnWalkInIn = New Global.System.Data.DataColumn("WalkInIn", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWalkInIn)
            Me.columnExceedProcStandardIn = New Global.System.Data.DataColumn("ExceedProcStandardIn", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExceedProcStandardIn)
            Me.columnProcStandardReasonCd = New Global.System.Data.DataColumn("ProcStandardReasonCd", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcStandardReasonCd)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnMaxStudentNr = New Global.System.Data.DataColumn("MaxStudentNr", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxStudentNr)
            Me.columnUpdatedMaxStudentNr = New Global.System.Data.DataColumn("UpdatedMaxStudentNr", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedMaxStudentNr)
            Me.columnOverBookReason = New Global.System.Data.DataColumn("OverBookReason", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverBookReason)
            Me.columnAppointmentStatusCd = New Global.System.Data.DataColumn("AppointmentStatusCd", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppointmentStatusCd)
            Me.columnRescheduledReason = New Global.System.Data.DataColumn("RescheduledReason", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRescheduledReason)
            Me.columnStfp_ID = New Global.System.Data.DataColumn("Stfp_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStfp_ID)
            Me.columnOrg_ID = New Global.System.Data.DataColumn("Org_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrg_ID)
            Me.columnNEClass_ID = New Global.System.Data.DataColumn("NEClass_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEClass_ID)
            Me.columnAutoDialResult = New Global.System.Data.DataColumn("AutoDialResult", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDialResult)
            Me.columnAutoDialPhoneNr = New Global.System.Data.DataColumn("AutoDialPhoneNr", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDialPhoneNr)
            Me.columnAutoDialResponse = New Global.System.Data.DataColumn("AutoDialResponse", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDialResponse)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTime)
            Me.columnAutoDialFileDt = New Global.System.Data.DataColumn("AutoDialFileDt", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDialFileDt)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnResource_ID.MaxLength = 2147483647
            Me.columnCln_ID.AllowDBNull = false
            Me.columnAppointmentTypeCd.AllowDBNull = false
            Me.columnAppointmentTypeCd.MaxLength = 4
            Me.columnWICAppointmentTypeCd.MaxLength = 4
            Me.columnSubject.MaxLength = 200
            Me.columnOverBookAllowIn.AllowDBNull = false
            Me.columnWalkInIn.AllowDBNull = false
            Me.columnExceedProcStandardIn.AllowDBNull = false
            Me.columnProcStandardReasonCd.MaxLength = 4
            Me.columnNote.MaxLength = 2147483647
            Me.columnOverBookReason.MaxLength = 60
            Me.columnAppointmentStatusCd.MaxLength = 4
            Me.columnRescheduledReason.MaxLength = 30
            Me.columnAutoDialResult.MaxLength = 10
            Me.columnAutoDialPhoneNr.MaxLength = 10
            Me.columnAutoDialResponse.MaxLength = 12
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnStartTime.AllowDBNull = false
            Me.columnEndTime.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAppointmentRow() As AppointmentRow
            Return CType(Me.NewRow,AppointmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AppointmentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AppointmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AppointmentRowChangedEvent) Is Nothing) Then
                RaiseEvent AppointmentRowChanged(Me, New AppointmentRowChangeEvent(CType(e.Row,AppointmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AppointmentRowChangingEvent) Is Nothing) Then
                RaiseEvent AppointmentRowChanging(Me, New AppointmentRowChangeEvent(CType(e.Row,AppointmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AppointmentRowDeletedEvent) Is Nothing) Then
                RaiseEvent AppointmentRowDeleted(Me, New AppointmentRowChangeEvent(CType(e.Row,AppointmentRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
