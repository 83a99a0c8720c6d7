Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BreastfeedingDataTable
        Inherits Global.System.Data.TypedTableBase(Of BreastfeedingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFTermWeekNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFTermWeekNr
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As BreastfeedingRow
            Get
                Return CType(Me.Rows(index),BreastfeedingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BreastfeedingRowChanging As BreastfeedingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BreastfeedingRowChanged As BreastfeedingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BreastfeedingRowDeleting As BreastfeedingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BreastfeedingRowDeleted As BreastfeedingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBreastfeedingRow(ByVal row As BreastfeedingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBreastfeedingRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentParticipantRowByFK_Participant_Breastfeeding As ParticipantRow,  _
                    ByVal RecordedDt As System.DateTimeOffset,  _
                    ByVal FromBF As Boolean,  _
                    ByVal BreastMilkOtherCd As String,  _
                    ByVal BreastMilkOtherIn As Boolean,  _
                    ByVal FormulaAmountCd As String,  _
                    ByVal OtherIntroducedWeekNr As Short,  _
                    ByVal OtherFoodIntroducedWeekNr As Short,  _
                    ByVal OtherIntroducedRegWeekNr As Short,  _
                    ByVal FormulaIntroducedWeekNr As Short,  _
                    ByVal FormulaIntroducedRegWeekNr As Short,  _
                    ByVal BFTermRsnCd As String,  _
                    ByVal BFActionCd As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal BFTermWeekNr As Short) As BreastfeedingRow
            Dim rowBreastfeedingRow As BreastfeedingRow = CType(Me.NewRow,BreastfeedingRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, RecordedDt, FromBF, BreastMilkOtherCd, BreastMilkOtherIn, FormulaAmountCd, OtherIntroducedWeekNr, OtherFoodIntroducedWeekNr, OtherIntroducedRegWeekNr, FormulaIntroducedWeekNr, FormulaIntroducedRegWeekNr, BFTermRsnCd, BFActionCd, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, BFTermWeekNr}
            If (Not (parentParticipantRowByFK_Participant_Breastfeeding) Is Nothing) Then
                columnValuesArray(1) = parentParticipantRowByFK_Participant_Breastfeeding(0)
            End If
            rowBreastfeedingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBreastfeedingRow)
            Return rowBreastfeedingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BreastfeedingDataTable = CType(MyBase.Clone,BreastfeedingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BreastfeedingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnRecordedDt = MyBase.Columns("RecordedDt")
            Me.columnFromBF = MyBase.Columns("FromBF")
            Me.columnBreastMilkOtherCd = MyBase.Columns("BreastMilkOtherCd")
            Me.columnBreastMilkOtherIn = MyBase.Columns("BreastMilkOtherIn")
            Me.columnFormulaAmountCd = MyBase.Columns("FormulaAmountCd")
            Me.columnOtherIntroducedWeekNr = MyBase.Columns("OtherIntroducedWeekNr")
            Me.columnOtherFoodIntroducedWeekNr = MyBase.Columns("OtherFoodIntroducedWeekNr")
            Me.columnOtherIntroducedRegWeekNr = MyBase.Columns("OtherIntroducedRegWeekNr")
            Me.columnFormulaIntroducedWeekNr = MyBase.Columns("FormulaIntroducedWeekNr")
            Me.columnFormulaIntroducedRegWeekNr = MyBase.Columns("FormulaIntroducedRegWeekNr")
            Me.columnBFTermRsnCd = MyBase.Columns("BFTermRsnCd")
            Me.columnBFActionCd = MyBase.Columns("BFActionCd")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnBFTermWeekNr = MyBase.Columns("BFTermWeekNr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnRecordedDt = New Global.System.Data.DataColumn("RecordedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordedDt)
            Me.columnFromBF = New Global.System.Data.DataColumn("FromBF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromBF)
            Me.columnBreastMilkOtherCd = New Global.System.Data.DataColumn("BreastMilkOtherCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreastMilkOtherCd)
            Me.columnBreastMilkOtherIn = New Global.System.Data.DataColumn("BreastMilkOtherIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreastMilkOtherIn)
            Me.columnFormulaAmountCd = New Global.System.Data.DataColumn("FormulaAmountCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaAmountCd)
            Me.columnOtherIntroducedWeekNr = New Global.System.Data.DataColumn("OtherIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherIntroducedWeekNr)
            Me.columnOtherFoodIntroducedWeekNr = New Global.System.Data.DataColumn("OtherFoodIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFoodIntroducedWeekNr)
            Me.columnOtherIntroducedRegWeekNr = New Global.System.Data.DataColumn("OtherIntroducedRegWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherIntroducedRegWeekNr)
            Me.columnFormulaIntroducedWeekNr = New Global.System.Data.DataColumn("FormulaIntroducedWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIntroducedWeekNr)
            Me.columnFormulaIntroducedRegWeekNr = New Global.System.Data.DataColumn("FormulaIntroducedRegWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIntroducedRegWeekNr)
            Me.columnBFTermRsnCd = New Global.System.Data.DataColumn("BFTermRsnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFTermRsnCd)
            Me.columnBFActionCd = New Global.System.Data.DataColumn("BFActionCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFActionCd)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnBFTermWeekNr = New Global.System.Data.DataColumn("BFTermWeekNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFTermWeekNr)
            Me.columnID.AllowDBNull = false
            Me.columnPart_ID.AllowDBNull = false
            Me.columnRecordedDt.AllowDBNull = false
            Me.columnBreastMilkOtherCd.MaxLength = 4
            Me.columnFormulaAmountCd.MaxLength = 4
            Me.columnBFTermRsnCd.MaxLength = 4
            Me.columnBFActionCd.MaxLength = 4
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.Namespace = "http://tempuri.org/BenefitFamilyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBreastfeedingRow() As BreastfeedingRow
            Return CType(Me.NewRow,BreastfeedingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BreastfeedingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BreastfeedingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BreastfeedingRowChangedEvent) Is Nothing) Then
                RaiseEvent BreastfeedingRowChanged(Me, New BreastfeedingRowChangeEvent(CType(e.Row,BreastfeedingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BreastfeedingRowChangingEvent) Is Nothing) Then
                RaiseEvent BreastfeedingRowChanging(Me, New BreastfeedingRowChangeEvent(CType(e.Row,BreastfeedingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BreastfeedingRowDeletedEvent) Is Nothing) Then
                RaiseEvent BreastfeedingRowDeleted(Me, New BreastfeedingRowChangeEvent(CType(e.Row,BreastfeedingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BreastfeedingRowDeletingEvent) Is Nothing) Then
                RaiseEvent BreastfeedingRowDeleting(Me, New BreastfeedingRowChangeEvent(CType(e.Row,BreastfeedingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBreastfeedingRow(ByVal row As BreastfeedingRow)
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
            attribute2.FixedValue = "BreastfeedingDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BenefitFamilyRow
        Inherits Global.System.Data.DataRow
        
        Private tableBenefitFamily As BenefitFamilyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBenefitFamily = CType(Me.Table,BenefitFamilyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableBenefitFamily.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBenefitFamily.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FFFamilyID() As Integer
            Get
                Return CType(Me(Me.tableBenefitFamily.FFFamilyIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBenefitFamily.FFFamilyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HomePhoneAreaCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.HomePhoneAreaCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhoneAreaCd' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.HomePhoneAreaCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HomePhoneNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.HomePhoneNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhoneNr' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.HomePhoneNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailAddress' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DoNotCallIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBenefitFamily.DoNotCallInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoNotCallIn' in table 'BenefitFamily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefitFamily.DoNotCallInColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
