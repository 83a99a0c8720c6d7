Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FIDataTable
        Inherits Global.System.Data.TypedTableBase(Of FIRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFI_Nr As Global.System.Data.DataColumn
        
        Private columnCln_ID As Global.System.Data.DataColumn
        
        Private columnSFI_ID As Global.System.Data.DataColumn
        
        Private columnVend_ID As Global.System.Data.DataColumn
        
        Private columnPart_ID As Global.System.Data.DataColumn
        
        Private columnStfp_ID As Global.System.Data.DataColumn
        
        Private columnRedemptionAmt As Global.System.Data.DataColumn
        
        Private columnNotToExceedAmt As Global.System.Data.DataColumn
        
        Private columnAvgPriceAmt As Global.System.Data.DataColumn
        
        Private columnVoidReasonCd As Global.System.Data.DataColumn
        
        Private columnReissuedFIIn As Global.System.Data.DataColumn
        
        Private columnComplianceBuyIn As Global.System.Data.DataColumn
        
        Private columnBankExtractIn As Global.System.Data.DataColumn
        
        Private columnBankExtractCtr As Global.System.Data.DataColumn
        
        Private columnOriginalFINr As Global.System.Data.DataColumn
        
        Private columnMailedIn As Global.System.Data.DataColumn
        
        Private columnBankRejectCd As Global.System.Data.DataColumn
        
        Private columnBankRejectAmt As Global.System.Data.DataColumn
        
        Private columnDBSource As Global.System.Data.DataColumn
        
        Private columnReissuedToVendorIn As Global.System.Data.DataColumn
        
        Private columnCheckMailedRsnCd As Global.System.Data.DataColumn
        
        Private columnFISeqNr As Global.System.Data.DataColumn
        
        Private columnProrationOverrideCd As Global.System.Data.DataColumn
        
        Private columnProrationCd As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnDirectShipIn As Global.System.Data.DataColumn
        
        Private columnPRX_ID As Global.System.Data.DataColumn
        
        Private columnCashValueVoucherIn As Global.System.Data.DataColumn
        
        Private columnCreateDt As Global.System.Data.DataColumn
        
        Private columnExpirationDt As Global.System.Data.DataColumn
        
        Private columnFirstUseDt As Global.System.Data.DataColumn
        
        Private columnLastUseDt As Global.System.Data.DataColumn
        
        Private columnRedemptionDt As Global.System.Data.DataColumn
        
        Private columnVoidDt As Global.System.Data.DataColumn
        
        Private columnBankExtractDt As Global.System.Data.DataColumn
        
        Private columnBankRejectDt As Global.System.Data.DataColumn
        
        Private columnBankPayRequestDt As Global.System.Data.DataColumn
        
        Private columnRebateProcDt As Global.System.Data.DataColumn
        
        Private columnProrationReissueOverrideCd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFI_Nr = MyBase.Columns("FI_Nr")
            Me.columnCln_ID = MyBase.Columns("Cln_ID")
            Me.columnSFI_ID = MyBase.Columns("SFI_ID")
            Me.columnVend_ID = MyBase.Columns("Vend_ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnStfp_ID = MyBase.Columns("Stfp_ID")
            Me.columnRedemptionAmt = MyBase.Columns("RedemptionAmt")
            Me.columnNotToExceedAmt = MyBase.Columns("NotToExceedAmt")
            Me.columnAvgPriceAmt = MyBase.Columns("AvgPriceAmt")
            Me.columnVoidReasonCd = MyBase.Columns("VoidReasonCd")
            Me.columnReissuedFIIn = MyBase.Columns("ReissuedFIIn")
            Me.columnComplianceBuyIn = MyBase.Columns("ComplianceBuyIn")
            Me.columnBankExtractIn = MyBase.Columns("BankExtractIn")
            Me.columnBankExtractCtr = MyBase.Columns("BankExtractCtr")
            Me.columnOriginalFINr = MyBase.Columns("OriginalFINr")
            Me.columnMailedIn = MyBase.Columns("MailedIn")
            Me.columnBankRejectCd = MyBase.Columns("BankRejectCd")
            Me.columnBankRejectAmt = MyBase.Columns("BankRejectAmt")
            Me.columnDBSource = MyBase.Columns("DBSource")
            Me.columnReissuedToVendorIn = MyBase.Columns("ReissuedToVendorIn")
            Me.columnCheckMailedRsnCd = MyBase.Columns("CheckMailedRsnCd")
            Me.columnFISeqNr = MyBase.Columns("FISeqNr")
            Me.columnProrationOverrideCd = MyBase.Columns("ProrationOverrideCd")
            Me.columnProrationCd = MyBase.Columns("ProrationCd")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnDirectShipIn = MyBase.Columns("DirectShipIn")
            Me.columnPRX_ID = MyBase.Columns("PRX_ID")
            Me.columnCashValueVoucherIn = MyBase.Columns("CashValueVoucherIn")
            Me.columnCreateDt = MyBase.Columns("CreateDt")
            Me.columnExpirationDt = MyBase.Columns("ExpirationDt")
            Me.columnFirstUseDt = MyBase.Columns("FirstUseDt")
            Me.columnLastUseDt = MyBase.Columns("LastUseDt")
            Me.columnRedemptionDt = MyBase.Columns("RedemptionDt")
            Me.columnVoidDt = MyBase.Columns("VoidDt")
            Me.columnBankExtractDt = MyBase.Columns("BankExtractDt")
            Me.columnBankRejectDt = MyBase.Columns("BankRejectDt")
            Me.columnBankPayRequestDt = MyBase.Columns("BankPayRequestDt")
            Me.columnRebateProcDt = MyBase.Columns("RebateProcDt")
            Me.columnProrationReissueOverrideCd = MyBase.Columns("ProrationReissueOverrideCd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFI_Nr = New Global.System.Data.DataColumn("FI_Nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFI_Nr)
            Me.columnCln_ID = New Global.System.Data.DataColumn("Cln_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCln_ID)
            Me.columnSFI_ID = New Global.System.Data.DataColumn("SFI_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFI_ID)
            Me.columnVend_ID = New Global.System.Data.DataColumn("Vend_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVend_ID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnStfp_ID = New Global.System.Data.DataColumn("Stfp_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStfp_ID)
            Me.columnRedemptionAmt = New Global.System.Data.DataColumn("RedemptionAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedemptionAmt)
            Me.columnNotToExceedAmt = New Global.System.Data.DataColumn("NotToExceedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotToExceedAmt)
            Me.columnAvgPriceAmt = New Global.System.Data.DataColumn("AvgPriceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgPriceAmt)
            Me.columnVoidReasonCd = New Global.System.Data.DataColumn("VoidReasonCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoidReasonCd)
            Me.columnReissuedFIIn = New Global.System.Data.DataColumn("ReissuedFIIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReissuedFIIn)
            Me.columnComplianceBuyIn = New Global.System.Data.DataColumn("ComplianceBuyIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceBuyIn)
            Me.columnBankExtractIn = New Global.System.Data.DataColumn("BankExtractIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankExtractIn)
            Me.columnBankExtractCtr = New Global.System.Data.DataColumn("BankExtractCtr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankExtractCtr)
            Me.columnOriginalFINr = New Global.System.Data.DataColumn("OriginalFINr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalFINr)
            Me.columnMailedIn = New Global.System.Data.DataColumn("MailedIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailedIn)
            Me.columnBankRejectCd = New Global.System.Data.DataColumn("BankRejectCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankRejectCd)
            Me.columnBankRejectAmt = New Global.System.Data.DataColumn("BankRejectAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankRejectAmt)
            Me.columnDBSource = New Global.System.Data.DataColumn("DBSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBSource)
            Me.columnReissuedToVendorIn = New Global.System.Data.DataColumn("ReissuedToVendorIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReissuedToVendorIn)
            Me.columnCheckMailedRsnCd = New Global.System.Data.DataColumn("CheckMailedRsnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckMailedRsnCd)
            Me.columnFISeqNr = New Global.System.Data.DataColumn("FISeqNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFISeqNr)
            Me.columnProrationOverrideCd = New Global.System.Data.DataColumn("ProrationOverrideCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrationOverrideCd)
            Me.columnProrationCd = New Global.System.Data.DataColumn("ProrationCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrationCd)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnDirectShipIn = New Global.System.Data.DataColumn("DirectShipIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectShipIn)
            Me.columnPRX_ID = New Global.System.Data.DataColumn("PRX_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRX_ID)
            Me.columnCashValueVoucherIn = New Global.System.Data.DataColumn("CashValueVoucherIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashValueVoucherIn)
            Me.columnCreateDt = New Global.System.Data.DataColumn("CreateDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDt)
            Me.columnExpirationDt = New Global.System.Data.DataColumn("ExpirationDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpirationDt)
            Me.columnFirstUseDt = New Global.System.Data.DataColumn("FirstUseDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstUseDt)
            Me.columnLastUseDt = New Global.System.Data.DataColumn("LastUseDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUseDt)
            Me.columnRedemptionDt = New Global.System.Data.DataColumn("RedemptionDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedemptionDt)
            Me.columnVoidDt = New Global.System.Data.DataColumn("VoidDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoidDt)
            Me.columnBankExtractDt = New Global.System.Data.DataColumn("BankExtractDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankExtractDt)
            Me.columnBankRejectDt = New Global.System.Data.DataColumn("BankRejectDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankRejectDt)
            Me.columnBankPayRequestDt = New Global.System.Data.DataColumn("BankPayRequestDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankPayRequestDt)
            Me.columnRebateProcDt = New Global.System.Data.DataColumn("RebateProcDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateProcDt)
            Me.columnProrationReissueOverrideCd = New Global.System.Data.DataColumn("ProrationReissueOverrideCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrationReissueOverrideCd)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnFI_Nr.AllowDBNull = false
            Me.columnFI_Nr.MaxLength = 10
            Me.columnCln_ID.AllowDBNull = false
            Me.columnSFI_ID.AllowDBNull = false
            Me.columnStfp_ID.AllowDBNull = false
            Me.columnVoidReasonCd.MaxLength = 4
            Me.columnReissuedFIIn.AllowDBNull = false
            Me.columnComplianceBuyIn.AllowDBNull = false
            Me.columnBankExtractIn.AllowDBNull = false
            Me.columnBankExtractCtr.AllowDBNull = false
            Me.columnOriginalFINr.MaxLength = 10
            Me.columnMailedIn.AllowDBNull = false
            Me.columnBankRejectCd.MaxLength = 4
            Me.columnDBSource.MaxLength = 255
            Me.columnReissuedToVendorIn.AllowDBNull = false
            Me.columnCheckMailedRsnCd.MaxLength = 4
            Me.columnFISeqNr.AllowDBNull = false
            Me.columnProrationOverrideCd.MaxLength = 4
            Me.columnProrationCd.MaxLength = 4
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnDirectShipIn.AllowDBNull = false
            Me.columnCashValueVoucherIn.AllowDBNull = false
            Me.columnProrationReissueOverrideCd.MaxLength = 4
            Me.Namespace = "http://tempuri.org/BenefitFamilyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFIRow() As FIRow
            Return CType(Me.NewRow,FIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FIRowChangedEvent) Is Nothing) Then
                RaiseEvent FIRowChanged(Me, New FIRowChangeEvent(CType(e.Row,FIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FIRowChangingEvent) Is Nothing) Then
                RaiseEvent FIRowChanging(Me, New FIRowChangeEvent(CType(e.Row,FIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FIRowDeletedEvent) Is Nothing) Then
                RaiseEvent FIRowDeleted(Me, New FIRowChangeEvent(CType(e.Row,FIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FIRowDeletingEvent) Is Nothing) Then
                RaiseEvent FIRowDeleting(Me, New FIRowChangeEvent(CType(e.Row,FIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFIRow(ByVal row As FIRow)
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
            attribute2.FixedValue = "FIDataTable"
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
    Partial Public Class PregnancyDataTable
        Inherits Global.System.Data.TypedTableBase(Of PregnancyRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPart_ID As Global.System.Data.DataColumn
        
        Private columnPrepregnancyWtLB As Global.System.Data.DataColumn
        
        Private columnWeightGain As Global.System.Data.DataColumn
        
        Private columnMultifetalIn As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnNoLiveBirthIn As Global.System.Data.DataColumn
        
        Private columnEffectiveDt As Global.System.Data.DataColumn
        
        Private columnLastMenstrualPeriod As Global.System.Data.DataColumn
        
        Private columnExpectedDeliveryDt As Global.System.Data.DataColumn
        
        Private columnActualDeliveryDt As Global.System.Data.DataColumn
        
        Private columnBFPCNextContactDt As Global.System.Data.DataColumn
        
        Private columnBFPCExitDt As Global.System.Data.DataColumn
        
        Private columnExpectedBabyNr As Global.System.Data.DataColumn
        
        Private columnActualBabyNr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pregnancy"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Part_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrepregnancyWtLBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrepregnancyWtLB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeightGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MultifetalInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultifetalIn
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
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoLiveBirthInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoLiveBirthIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMenstrualPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMenstrualPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpectedDeliveryDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpectedDeliveryDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActualDeliveryDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualDeliveryDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFPCNextContactDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPCNextContactDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFPCExitDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFPCExitDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpectedBabyNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpectedBabyNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActualBabyNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualBabyNr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PregnancyRow
            Get
                Return CType(Me.Rows(index),PregnancyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PregnancyRowChanging As PregnancyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PregnancyRowChanged As PregnancyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PregnancyRowDeleting As PregnancyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PregnancyRowDeleted As PregnancyRowChangeEventHandler
        
    End Class
    
End Class
