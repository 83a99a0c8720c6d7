Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AppointmentHistoryReadOnlyDataTable
        Inherits Global.System.Data.TypedTableBase(Of AppointmentHistoryReadOnlyRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AppointmentHistoryReadOnlyRowChanging As AppointmentHistoryReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AppointmentHistoryReadOnlyRowChanged As AppointmentHistoryReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AppointmentHistoryReadOnlyRowDeleting As AppointmentHistoryReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AppointmentHistoryReadOnlyRowDeleted As AppointmentHistoryReadOnlyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAppointmentHistoryReadOnlyRow(ByVal row As AppointmentHistoryReadOnlyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAppointmentHistoryReadOnlyRow( _
                    ByVal ID As System.Guid,  _
                    ByVal FFMemberID As Integer,  _
                    ByVal FirstName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal LastName As String,  _
                    ByVal LastNameSuffix As String,  _
                    ByVal ParticipantTypeCd As String,  _
                    ByVal AppointmentTypeCd As String,  _
                    ByVal AppointmentStatusCd As String,  _
                    ByVal RescheduledReason As String,  _
                    ByVal DisplayText As String,  _
                    ByVal Cln_ID As System.Guid,  _
                    ByVal AutoDialResult As String,  _
                    ByVal AutoDialPhoneNr As String,  _
                    ByVal AutoDialResponse As String,  _
                    ByVal parentBenefitFamilyRowByFK_Appointment_BenefitFamily As BenefitFamilyRow,  _
                    ByVal Part_ID As System.Guid,  _
                    ByVal WICAppointmentTypeCd As String,  _
                    ByVal StartTime As System.DateTimeOffset,  _
                    ByVal AutoDialFileDt As System.DateTimeOffset,  _
                    ByVal AppointmentParticipantAppointmentTypeCd As String,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date) As AppointmentHistoryReadOnlyRow
            Dim rowAppointmentHistoryReadOnlyRow As AppointmentHistoryReadOnlyRow = CType(Me.NewRow,AppointmentHistoryReadOnlyRow)
            Dim columnValuesArray() As Object = New Object() {ID, FFMemberID, FirstName, MiddleName, LastName, LastNameSuffix, ParticipantTypeCd, AppointmentTypeCd, AppointmentStatusCd, RescheduledReason, DisplayText, Cln_ID, AutoDialResult, AutoDialPhoneNr, AutoDialResponse, Nothing, Part_ID, WICAppointmentTypeCd, StartTime, AutoDialFileDt, AppointmentParticipantAppointmentTypeCd, ModifyStfpID, ModifyDt}
            If (Not (parentBenefitFamilyRowByFK_Appointment_BenefitFamily) Is Nothing) Then
                columnValuesArray(15) = parentBenefitFamilyRowByFK_Appointment_BenefitFamily(0)
            End If
            rowAppointmentHistoryReadOnlyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAppointmentHistoryReadOnlyRow)
            Return rowAppointmentHistoryReadOnlyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AppointmentHistoryReadOnlyDataTable = CType(MyBase.Clone,AppointmentHistoryReadOnlyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AppointmentHistoryReadOnlyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFFMemberID = MyBase.Columns("FFMemberID")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnLastNameSuffix = MyBase.Columns("LastNameSuffix")
            Me.columnParticipantTypeCd = MyBase.Columns("ParticipantTypeCd")
            Me.columnAppointmentTypeCd = MyBase.Columns("AppointmentTypeCd")
            Me.columnAppointmentStatusCd = MyBase.Columns("AppointmentStatusCd")
            Me.columnRescheduledReason = MyBase.Columns("RescheduledReason")
            Me.columnDisplayText = MyBase.Columns("DisplayText")
            Me.columnCln_ID = MyBase.Columns("Cln_ID")
            Me.columnAutoDialResult = MyBase.Columns("AutoDialResult")
            Me.columnAutoDialPhoneNr = MyBase.Columns("AutoDialPhoneNr")
            Me.columnAutoDialResponse = MyBase.Columns("AutoDialResponse")
            Me.columnBFam_ID = MyBase.Columns("BFam_ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnWICAppointmentTypeCd = MyBase.Columns("WICAppointmentTypeCd")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnAutoDialFileDt = MyBase.Columns("AutoDialFileDt")
            Me.columnAppointmentParticipantAppointmentTypeCd = MyBase.Columns("AppointmentParticipantAppointmentTypeCd")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFFMemberID = New Global.System.Data.DataColumn("FFMemberID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFMemberID)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnLastNameSuffix = New Global.System.Data.DataColumn("LastNameSuffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastNameSuffix)
            Me.columnParticipantTypeCd = New Global.System.Data.DataColumn("ParticipantTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticipantTypeCd)
            Me.columnAppointmentTypeCd = New Global.System.Data.DataColumn("AppointmentTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppointmentTypeCd)
            Me.columnAppointmentStatusCd = New Global.System.Data.DataColumn("AppointmentStatusCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppointmentStatusCd)
            Me.columnRescheduledReason = New Global.System.Data.DataColumn("RescheduledReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRescheduledReason)
            Me.columnDisplayText = New Global.System.Data.DataColumn("DisplayText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayText)
            Me.columnCln_ID = New Global.System.Data.DataColumn("Cln_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCln_ID)
            Me.columnAutoDialResult = New Global.System.Data.DataColumn("AutoDialResult", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDialResult)
            Me.columnAutoDialPhoneNr = New Global.System.Data.DataColumn("AutoDialPhoneNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDialPhoneNr)
            Me.columnAutoDialResponse = New Global.System.Data.DataColumn("AutoDialResponse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDialResponse)
            Me.columnBFam_ID = New Global.System.Data.DataColumn("BFam_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFam_ID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnWICAppointmentTypeCd = New Global.System.Data.DataColumn("WICAppointmentTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWICAppointmentTypeCd)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnAutoDialFileDt = New Global.System.Data.DataColumn("AutoDialFileDt", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDialFileDt)
            Me.columnAppointmentParticipantAppointmentTypeCd = New Global.System.Data.DataColumn("AppointmentParticipantAppointmentTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppointmentParticipantAppointmentTypeCd)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnID.AllowDBNull = false
            Me.columnFFMemberID.AllowDBNull = false
            Me.columnFirstName.AllowDBNull = false
            Me.columnFirstName.MaxLength = 30
            Me.columnMiddleName.MaxLength = 30
            Me.columnLastName.AllowDBNull = false
            Me.columnLastName.MaxLength = 30
            Me.columnLastNameSuffix.MaxLength = 4
            Me.columnParticipantTypeCd.ReadOnly = true
            Me.columnParticipantTypeCd.MaxLength = 4
            Me.columnAppointmentTypeCd.AllowDBNull = false
            Me.columnAppointmentTypeCd.MaxLength = 4
            Me.columnAppointmentStatusCd.MaxLength = 4
            Me.columnRescheduledReason.MaxLength = 30
            Me.columnDisplayText.MaxLength = 50
            Me.columnCln_ID.AllowDBNull = false
            Me.columnAutoDialResult.MaxLength = 10
            Me.columnAutoDialPhoneNr.MaxLength = 10
            Me.columnAutoDialResponse.MaxLength = 12
            Me.columnBFam_ID.AllowDBNull = false
            Me.columnPart_ID.AllowDBNull = false
            Me.columnWICAppointmentTypeCd.MaxLength = 4
            Me.columnStartTime.AllowDBNull = false
            Me.columnAppointmentParticipantAppointmentTypeCd.MaxLength = 4
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAppointmentHistoryReadOnlyRow() As AppointmentHistoryReadOnlyRow
            Return CType(Me.NewRow,AppointmentHistoryReadOnlyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AppointmentHistoryReadOnlyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AppointmentHistoryReadOnlyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AppointmentHistoryReadOnlyRowChanged(Me, New AppointmentHistoryReadOnlyRowChangeEvent(CType(e.Row,AppointmentHistoryReadOnlyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AppointmentHistoryReadOnlyRowChanging(Me, New AppointmentHistoryReadOnlyRowChangeEvent(CType(e.Row,AppointmentHistoryReadOnlyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AppointmentHistoryReadOnlyRowDeleted(Me, New AppointmentHistoryReadOnlyRowChangeEvent(CType(e.Row,AppointmentHistoryReadOnlyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AppointmentHistoryReadOnlyRowDeleting(Me, New AppointmentHistoryReadOnlyRowChangeEvent(CType(e.Row,AppointmentHistoryReadOnlyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAppointmentHistoryReadOnlyRow(ByVal row As AppointmentHistoryReadOnlyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BenefitFamilyDataset = New BenefitFamilyDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AppointmentHistoryReadOnlyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FIFoodItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of FIFoodItemRow)
        
        Private columnSRX_ID As Global.System.Data.DataColumn
        
        Private columnFoodCategoryID As Global.System.Data.DataColumn
        
        Private columnCategoryNr As Global.System.Data.DataColumn
        
        Private columnCategoryName As Global.System.Data.DataColumn
        
        Private columnSubcategoryNr As Global.System.Data.DataColumn
        
        Private columnSubCategoryName As Global.System.Data.DataColumn
        
        Private columnUOMCd As Global.System.Data.DataColumn
        
        Private columnContainerID As Global.System.Data.DataColumn
        
        Private columnFIDc As Global.System.Data.DataColumn
        
        Private columnDirectShipCandidateIn As Global.System.Data.DataColumn
        
        Private columnContainerSizeCd As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnSFI_ID As Global.System.Data.DataColumn
        
        Private columnFISeqNr As Global.System.Data.DataColumn
        
        Private columnItemQt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FIFoodItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
