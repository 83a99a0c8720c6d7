' Defines parts of two strongly typed tables inside BenefitFamilyDataset: one for participant
' sanctions and one for proxy endorser approvals. The sanction table builds its eleven columns and
' their constraints in InitClass. After a clone it rebinds its column fields by name in InitVars.
' NewRowFromBuilder makes every row it creates a ParticipantSanctionRow, so NewRow and the Add
' overloads return typed rows. Base row change and delete notifications are passed on as typed
' events carrying the row and the action. GetTypedTableSchema gives the XML schema type for the
' table and adds the dataset schema to the caller's set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParticipantSanctionDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParticipantSanctionRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change to a row is committed. Handlers get the typed
        ''' row and the DataRowAction, and they fire only after the base DataTable's own RowChanging
        ''' event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParticipantSanctionRowChanging As ParticipantSanctionRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change to a row has been applied. The base RowChanged
        ''' event has already fired by then.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParticipantSanctionRowChanged As ParticipantSanctionRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row being deleted can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParticipantSanctionRowDeleting As ParticipantSanctionRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base table has marked the row as deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParticipantSanctionRowDeleted As ParticipantSanctionRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be a detached row from this table, such as one from
        ''' NewParticipantSanctionRow. Rows.Add rejects a row owned by another table, a duplicate
        ''' ID, or a null in any column marked AllowDBNull false.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddParticipantSanctionRow(ByVal row As ParticipantSanctionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The foreign key values come from parent rows, not raw Guids. Part_ID takes column 0 of
        ''' the participant row and SI_ID takes column 0 of the signature image row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddParticipantSanctionRow(ByVal ID As System.Guid, ByVal parentParticipantRowByParticipant_ParticipantSanction As ParticipantRow, ByVal SanctionTypeCd As String, ByVal ClaimRequestedIn As Boolean, ByVal parentSignatureImageRowByFK_ParticipantSanction_SignatureImage As SignatureImageRow, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal StartDt As System.DateTimeOffset, ByVal EndDt As System.DateTimeOffset) As ParticipantSanctionRow
            Dim rowParticipantSanctionRow As ParticipantSanctionRow = CType(Me.NewRow,ParticipantSanctionRow)
            ' The array positions must match the column order in InitClass: ID is 0, Part_ID is 1,
            ' SanctionTypeCd is 2, ClaimRequestedIn is 3, SI_ID is 4, and so on up to EndDt at 10.
            ' Reordering the columns in one place but not the other silently puts values in the
            ' wrong columns.
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, SanctionTypeCd, ClaimRequestedIn, Nothing, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, StartDt, EndDt}
            ' A Nothing participant leaves slot 1 empty, and the ItemArray assignment turns that
            ' into DBNull. Part_ID disallows nulls, so the row is rejected when Rows.Add runs.
            If (Not (parentParticipantRowByParticipant_ParticipantSanction) Is Nothing) Then
                columnValuesArray(1) = parentParticipantRowByParticipant_ParticipantSanction(0)
            End If
            ' A Nothing signature image leaves SI_ID null, which is allowed because SI_ID is the
            ' one column never marked AllowDBNull false.
            If (Not (parentSignatureImageRowByFK_ParticipantSanction_SignatureImage) Is Nothing) Then
                columnValuesArray(4) = parentSignatureImageRowByFK_ParticipantSanction_SignatureImage(0)
            End If
            ' ItemArray writes all eleven values in one step. Type conversion and the MaxLength
            ' check on SanctionTypeCd happen here, before the row joins the table.
            rowParticipantSanctionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParticipantSanctionRow)
            Return rowParticipantSanctionRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key that Constraint1 sets on ID. It returns Nothing when
        ''' no row has that Guid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As ParticipantSanctionRow
            Return CType(Me.Rows.Find(New Object() {ID}),ParticipantSanctionRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, and InitVars then points the typed column fields at
        ''' the clone's own columns. Without that step, the column properties of the clone would not
        ''' refer to its columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParticipantSanctionDataTable = CType(MyBase.Clone,ParticipantSanctionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy use this method to create the new table. Returning the typed
        ''' class is what makes the CType in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParticipantSanctionDataTable()
        End Function
        
        ''' <summary>
        ''' Each field is found by column name. A column renamed in InitClass but not here leaves
        ''' its field Nothing, because a name lookup with no match returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnSanctionTypeCd = MyBase.Columns("SanctionTypeCd")
            Me.columnClaimRequestedIn = MyBase.Columns("ClaimRequestedIn")
            Me.columnSI_ID = MyBase.Columns("SI_ID")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnStartDt = MyBase.Columns("StartDt")
            Me.columnEndDt = MyBase.Columns("EndDt")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch. The order in which columns are added fixes their
        ''' ItemArray positions, which the Add overload depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnSanctionTypeCd = New Global.System.Data.DataColumn("SanctionTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanctionTypeCd)
            Me.columnClaimRequestedIn = New Global.System.Data.DataColumn("ClaimRequestedIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimRequestedIn)
            Me.columnSI_ID = New Global.System.Data.DataColumn("SI_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_ID)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnStartDt = New Global.System.Data.DataColumn("StartDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDt)
            Me.columnEndDt = New Global.System.Data.DataColumn("EndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDt)
            ' The final True makes ID the primary key, which is what lets FindByID call Rows.Find.
            ' A second row with the same ID raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Every column except SI_ID is non-null, so a row built from NewParticipantSanctionRow
            ' needs all of them set before it is added.
            Me.columnPart_ID.AllowDBNull = false
            Me.columnSanctionTypeCd.AllowDBNull = false
            ' Assigning a SanctionTypeCd longer than four characters throws an ArgumentException
            ' instead of truncating the value.
            Me.columnSanctionTypeCd.MaxLength = 4
            Me.columnClaimRequestedIn.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnStartDt.AllowDBNull = false
            Me.columnEndDt.AllowDBNull = false
            ' This namespace is written when the table is serialized as XML, and
            ' GetTypedTableSchema reads it back from a new dataset instance.
            Me.Namespace = "http://tempuri.org/BenefitFamilyDataset.xsd"
        End Sub
        
        ''' <summary>
        ''' The row comes back detached, with its columns still DBNull. It only joins the table when
        ''' it is passed to AddParticipantSanctionRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewParticipantSanctionRow() As ParticipantSanctionRow
            Return CType(Me.NewRow,ParticipantSanctionRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method, which is why the casts in NewParticipantSanctionRow
        ''' and the Add overload always succeed for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParticipantSanctionRow(builder)
        End Function
        
        ''' <summary>
        ''' The base DataTable uses this type when it creates row arrays, for example from Select,
        ''' so they hold ParticipantSanctionRow elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParticipantSanctionRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers see the change before
        ''' typed ones. No event object is created when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ParticipantSanctionRowChangedEvent) Is Nothing) Then
                RaiseEvent ParticipantSanctionRowChanged(Me, New ParticipantSanctionRowChangeEvent(CType(e.Row,ParticipantSanctionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ParticipantSanctionRowChangingEvent) Is Nothing) Then
                RaiseEvent ParticipantSanctionRowChanging(Me, New ParticipantSanctionRowChangeEvent(CType(e.Row,ParticipantSanctionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' e.Action is Delete here. The row's values can only be read through the Original version,
        ''' because its current values are gone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ParticipantSanctionRowDeletedEvent) Is Nothing) Then
                RaiseEvent ParticipantSanctionRowDeleted(Me, New ParticipantSanctionRowChangeEvent(CType(e.Row,ParticipantSanctionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ParticipantSanctionRowDeletingEvent) Is Nothing) Then
                RaiseEvent ParticipantSanctionRowDeleting(Me, New ParticipantSanctionRowChangeEvent(CType(e.Row,ParticipantSanctionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely instead of leaving it in the
        ''' Deleted state. A data adapter update therefore has no deletion to send for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveParticipantSanctionRow(ByVal row As ParticipantSanctionRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table. It is a sequence of
        ''' any number of XML Schema elements followed by one diffgram element, plus fixed
        ''' attributes naming the dataset namespace and the table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This dataset is created only to read its namespace and serializable schema. No data
            ' is loaded into it.
            Dim ds As BenefitFamilyDataset = New BenefitFamilyDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how MaxOccurs is set to unbounded in the XmlSchema object model.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 means the diffgram element is required after the optional schema
            ' elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ParticipantSanctionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is compared
            ' byte for byte against this dataset's schema, so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate is written
                    ' into s2, which is cleared with SetLength(0) before every write so the buffer
                    ' can be reused.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different serialized length are skipped without any byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte moves both streams forward together, and the loop stops at
                            ' the end of s1 or on the first unequal byte. For two 100-byte streams
                            ' that differ at byte 40, the loop ends at position 40, which is not
                            ' 100, so the search moves to the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A candidate that passes the check counts as already registered.
                                ' The type is returned without adding the schema again.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when the namespace is missing from the set or when no
            ' candidate passed the byte check, so the dataset schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProxyEndorserApprovalDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProxyEndorserApprovalRow)
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the columns and constraints are set up
        ''' as a single initialization of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProxyEndorserApproval"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table and builds no columns.
        ''' table.DataSet must not be Nothing, because every comparison reads the dataset's values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' dataset's values. A table that was left at the dataset defaults keeps following the
            ' dataset. Locales are compared through their ToString names.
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
        
        ''' <summary>
        ''' Deserialization constructor: the base restores the columns from info, and InitVars then
        ''' binds the typed column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These column properties let callers refer to columns as objects instead of name strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FMem_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMem_ID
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
        Public ReadOnly Property MemberTypeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberTypeCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BeginDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDt
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same value as Rows.Count. Browsable(false) hides it from designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index must be between 0 and Count minus 1. An index outside that range makes the
        ''' Rows indexer throw an IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProxyEndorserApprovalRow
            Get
                Return CType(Me.Rows(index),ProxyEndorserApprovalRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed counterpart of RowChanging for this table. Handlers get the typed row and the
        ''' pending action before the change is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProxyEndorserApprovalRowChanging As ProxyEndorserApprovalRowChangeEventHandler
        
    End Class
    
End Class
