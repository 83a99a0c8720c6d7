' Holds scanned-document records in memory as a DataSet with one typed table named
' ScannedDocument, whose rows expose each of its twelve columns as a typed property. The InitClass
' methods build the schema for a fresh instance. The InitVars methods re-point the cached table
' and column fields whenever the schema arrives from elsewhere: binary or XML deserialization,
' ReadXmlSerializable, Clone, or removal of a table. Every typed accessor reads through those
' cached fields, so any path that replaces tables or columns must end with InitVars before typed
' members are used. The table turns the base row events into typed events carrying a
' ScannedDocumentRowChangeEvent, and FillScannedDocument loads rows for a given Guid through a
' table adapter.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ScannedDocumentDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ScannedDocumentDataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the ScannedDocument table, which every typed member of the dataset reads
    ''' through. InitClass sets it for a new instance, and InitVars re-reads it by name otherwise.
    ''' It is Nothing when the loaded schema has no table of that name.
    ''' </summary>
    Private tableScannedDocument As ScannedDocumentDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, and
    ''' InitClass sets the same value again. Clone copies it by hand because the field is private to
    ''' this class.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema through InitClass inside BeginInit/EndInit, then listens for table and
    ''' relation collection changes. The handlers are attached after InitClass, so adding the table
    ''' there never reaches SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from SerializationInfo, with the False passed to the base constructor
    ''' leaving schema construction to the code below. Binary payloads already carry their tables,
    ''' so only the typed fields are re-linked. Otherwise the schema string is rebuilt first,
    ''' GetSerializationData then loads the rows into it, and the change handlers are attached last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' InitVars(False) re-reads only the table field, because the table's own serialization
        ' constructor has already run its InitVars. The Return skips the whole XML schema path.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is read as a string under the key XmlSchema before the mode is checked,
        ' so both branches below use it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the XSD goes into a scratch DataSet first. The typed table made from
        ' it copies only names and settings and starts with no columns. The Merge with
        ' MissingSchemaAction.Add then brings in the columns, constraints and any other tables,
        ' and InitVars binds the column fields to what the merge added.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The Nothing check lets a payload without that table load; in that case no typed
            ' table is created and the field stays Nothing.
            If (Not (ds.Tables("ScannedDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ScannedDocumentDataTable(ds.Tables("ScannedDocument")))
            End If
            ' Dataset-level settings are copied from the scratch DataSet, because this constructor
            ' never runs InitClass to set them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With ExcludeSchema the XSD is read straight into this instance instead of through a
            ' scratch DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists, because the serialized data is read into
        ' the tables and columns built above.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up. Its value is only as current as
    ''' the last InitClass or InitVars call, and it can be Nothing after loading a schema that lacks
    ''' the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScannedDocument() As ScannedDocumentDataTable
        Get
            Return Me.tableScannedDocument
        End Get
    End Property
    
    ''' <summary>
    ''' The value lives in this class's own field. The deserialization constructor and
    ''' ReadXmlSerializable decide how to read incoming data through the base
    ''' DetermineSchemaSerializationMode, not through this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property only to add designer attributes that hide it from designer
    ''' serialization; it returns the same collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Like Tables, this is the base relation collection hidden from designer serialization;
    ''' InitClass defines no relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema the same way the public constructor does, for the base class to call.
    ''' Unlike the constructor, it attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type without rows. InitVars
    ''' then points the typed fields at the clone's own table. The serialization mode is copied
    ''' because it sits in a private field the base cannot see.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ScannedDocumentDataset = CType(MyBase.Clone,ScannedDocumentDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the Tables collection out of serialized designer output; InitClass
    ''' recreates the table instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule for Relations, which InitClass never fills.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this dataset from XML when it is used through IXmlSerializable. With an inline schema,
    ''' Reset clears the current tables and relations. The same scratch-DataSet, typed-table and
    ''' Merge sequence as the deserialization constructor then rebuilds the schema; here ds.ReadXml
    ''' also loads rows, so the Merge copies data too. Without an inline schema the XML is read
    ''' directly into the current tables. Both branches end with InitVars to re-bind the typed
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' Merge matches tables by name, so adding the typed table first makes the merged
            ' columns and rows land in a ScannedDocumentDataTable instead of a plain DataTable.
            If (Not (ds.Tables("ScannedDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ScannedDocumentDataTable(ds.Tables("ScannedDocument")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the XSD for the current schema by writing it into a memory stream and parsing it
    ''' back. The Position reset to 0 is needed because writing leaves the stream at its end, where
    ''' the reader would find no content. Both Nothing arguments take defaults: the writer's default
    ''' encoding, and no validation callback, so a schema error surfaces as an exception.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which also re-binds the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name and casts it. The field becomes Nothing when no such table
    ''' exists, and the cast throws if a table of that name is a plain DataTable rather than a
    ''' ScannedDocumentDataTable. Passing False skips the table's own InitVars, for callers whose
    ''' columns are already bound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableScannedDocument = CType(MyBase.Tables("ScannedDocument"),ScannedDocumentDataTable)
        If (initTable = true) Then
            ' The Nothing check lets this run after the table has been removed, as it does when
            ' SchemaChanged calls it.
            If (Not (Me.tableScannedDocument) Is Nothing) Then
                Me.tableScannedDocument.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset identity (name, empty prefix and namespace), turns constraint checking on
    ''' and adds a freshly built typed table. Only the public constructor and
    ''' InitializeDerivedDataSet call it; the deserialization and XML paths take their schema from
    ''' the incoming data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ScannedDocumentDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ScannedDocumentDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableScannedDocument = New ScannedDocumentDataTable()
        MyBase.Tables.Add(Me.tableScannedDocument)
    End Sub
    
    ''' <summary>
    ''' Follows the ShouldSerialize-plus-property-name convention, so designers never persist the
    ''' ScannedDocument property; InitClass recreates the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeScannedDocument() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Re-reads the typed table field whenever a table or relation is removed, so ScannedDocument
    ''' returns Nothing rather than a table no longer in this dataset. Additions are ignored here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by the XmlSchemaProviderAttribute on the dataset, so XML serialization calls it to
    ''' describe this type. It returns a complex type whose content is a wildcard in the dataset
    ''' namespace. As a side effect it adds the dataset XSD to xs, unless the comparison below
    ''' matches an existing schema for the same target namespace. A fresh dataset is created only to
    ''' get that namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ScannedDocumentDataset = New ScannedDocumentDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Entered only when xs already holds a schema for the namespace. Each candidate is written
        ' to s2 and compared with s1, first by length and then byte by byte.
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
                    ' Different lengths skip the byte loop. With equal lengths the loop stops at
                    ' the first differing byte, leaving s1 short of its end. For two 100-byte
                    ' schemas that differ at offset 40, s1 stops at position 41 and that candidate
                    ' is rejected.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, and the type is returned
                        ' without adding dsSchema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed whether the check returns early, runs out of candidates
                ' or throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no candidate passed the comparison.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '<summary>Fill's the Dataset's scanned document, given the Biop Family's identifier</summary>
    Public Sub FillScannedDocument(ByVal id As System.Guid)
        ' Each call makes its own adapter, then closes the adapter's connection and disposes the
        ' adapter after Fill returns or throws.
        Dim scannedDocumentTA As New ScannedDocumentDatasetTableAdapters.ScannedDocumentTableAdapter

        ' Rows go into the table through the ScannedDocument property, so that table must exist in
        ' this dataset. The adapter decides which rows match id, and any exception from Fill still
        ' reaches the caller.
        Try
            scannedDocumentTA.Fill(ScannedDocument, id)
        Finally
            scannedDocumentTA.Connection.Close()
            scannedDocumentTA.Dispose()
        End Try
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ScannedDocumentDataTable
        Inherits Global.System.Data.TypedTableBase(Of ScannedDocumentRow)
        
        ''' <summary>
        ''' Each column field is a direct reference into Columns. InitClass fills these fields for a
        ''' new table, and InitVars fills them when the columns came from a merge, clone or
        ''' deserialization. The Column properties and all row accessors read through them, so a
        ''' stale field points at a column the table no longer holds.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBFam_ID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnScannedDtTm As Global.System.Data.DataColumn
        
        Private columnDocumentImage As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnVend_ID As Global.System.Data.DataColumn
        
        Private columnPart_ID As Global.System.Data.DataColumn
        
        Private columnFileExtension As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name that the dataset's InitVars looks up, then builds the columns and
        ''' constraint through InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ScannedDocument"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only identity and settings from a schema-only table, not its columns or rows; the
        ''' columns arrive later through the dataset's Merge. CaseSensitive, Locale and Namespace
        ''' are copied only when the source table differs from its dataset; otherwise this table
        ''' follows whatever dataset it joins. The source must belong to a DataSet, since its
        ''' DataSet property is dereferenced.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data, and InitVars
        ''' then binds the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Column properties return the cached fields, so each gives Nothing if InitVars ran
        ''' against a table missing that column name.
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
        Public ReadOnly Property BFam_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFam_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScannedDtTmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScannedDtTm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentImage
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
        Public ReadOnly Property Vend_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVend_ID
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
        Public ReadOnly Property FileExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileExtension
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count, so rows marked Deleted but not yet accepted are counted too.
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
        ''' Indexes Rows directly, so an index outside 0 to Count-1 throws from the row collection.
        ''' The cast holds because NewRowFromBuilder makes every row of this table a
        ''' ScannedDocumentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ScannedDocumentRow
            Get
                Return CType(Me.Rows(index),ScannedDocumentRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On... overrides below after the base handling.
        ''' Each carries the row and its DataRowAction in a ScannedDocumentRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ScannedDocumentRowChanging As ScannedDocumentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ScannedDocumentRowChanged As ScannedDocumentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ScannedDocumentRowDeleting As ScannedDocumentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ScannedDocumentRowDeleted As ScannedDocumentRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row, normally one from NewScannedDocumentRow. The row collection rejects a
        ''' row that already belongs to a table, and constraints such as the unique ID are checked
        ''' on add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddScannedDocumentRow(ByVal row As ScannedDocumentRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row and sets all twelve values at once through ItemArray, whose order must
        ''' match the column order in InitClass. Reordering columns there would shift values into
        ''' the wrong columns or fail type conversion. The Guid parameters are value types, so
        ''' BFam_ID, Vend_ID and Part_ID cannot be stored as DBNull through this overload; call the
        ''' Set...Null methods afterwards. A duplicate ID makes Rows.Add throw, leaving the row
        ''' unattached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddScannedDocumentRow(ByVal ID As System.Guid, ByVal BFam_ID As System.Guid, ByVal Description As String, ByVal ScannedDtTm As Global.System.DateTimeOffset, ByVal DocumentImage() As Byte, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal Vend_ID As System.Guid, ByVal Part_ID As System.Guid, ByVal FileExtension As String) As ScannedDocumentRow
            Dim rowScannedDocumentRow As ScannedDocumentRow = CType(Me.NewRow,ScannedDocumentRow)
            Dim columnValuesArray() As Object = New Object() {ID, BFam_ID, Description, ScannedDtTm, DocumentImage, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, Vend_ID, Part_ID, FileExtension}
            rowScannedDocumentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowScannedDocumentRow)
            Return rowScannedDocumentRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key that Constraint1 sets up in InitClass, so the lookup is by ID and
        ''' returns Nothing when no row has that value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As ScannedDocumentRow
            Return CType(Me.Rows.Find(New Object() {ID}),ScannedDocumentRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance obtained from CreateInstance. InitVars
        ''' then binds the column fields to the clone's columns, which are different objects from
        ''' this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ScannedDocumentDataTable = CType(MyBase.Clone,ScannedDocumentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that copy this table, such as Clone, create a
        ''' ScannedDocumentDataTable instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ScannedDocumentDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. Columns gives Nothing for a name it lacks, so
        ''' renaming a column in the schema breaks the matching typed property without any error
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBFam_ID = MyBase.Columns("BFam_ID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnScannedDtTm = MyBase.Columns("ScannedDtTm")
            Me.columnDocumentImage = MyBase.Columns("DocumentImage")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnVend_ID = MyBase.Columns("Vend_ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnFileExtension = MyBase.Columns("FileExtension")
        End Sub
        
        ''' <summary>
        ''' Defines the schema for a new table. The add order fixes the column ordinals that
        ''' AddScannedDocumentRow relies on. Constraint1 makes ID the primary key, which FindByID
        ''' needs. Only ID, Description, ScannedDtTm and the four Insert and Modify columns reject
        ''' DBNull. BFam_ID, DocumentImage, Vend_ID, Part_ID and FileExtension allow it, which is
        ''' why the row has Is...Null and Set...Null methods for exactly those five.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBFam_ID = New Global.System.Data.DataColumn("BFam_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFam_ID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnScannedDtTm = New Global.System.Data.DataColumn("ScannedDtTm", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScannedDtTm)
            Me.columnDocumentImage = New Global.System.Data.DataColumn("DocumentImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentImage)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnVend_ID = New Global.System.Data.DataColumn("Vend_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVend_ID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnFileExtension = New Global.System.Data.DataColumn("FileExtension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileExtension)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDescription.AllowDBNull = false
            ' Assigning a Description longer than 50 characters throws.
            Me.columnDescription.MaxLength = 50
            Me.columnScannedDtTm.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            ' FileExtension holds at most 4 characters: "pdf" and ".pdf" fit, while ".docx" at 5
            ' characters is rejected on assignment.
            Me.columnFileExtension.MaxLength = 4
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not in Rows until
        ''' AddScannedDocumentRow is called, and its non-null columns must be set before then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewScannedDocumentRow() As ScannedDocumentRow
            Return CType(Me.NewRow,ScannedDocumentRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow and row loading call this, which makes every row in this table a
        ''' ScannedDocumentRow and lets the casts elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ScannedDocumentRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base row machinery which element type it creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ScannedDocumentRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, then the typed event. RaiseEvent already does nothing when
        ''' there are no handlers; checking the backing field only avoids building the event object
        ''' in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ScannedDocumentRowChangedEvent) Is Nothing) Then
                RaiseEvent ScannedDocumentRowChanged(Me, New ScannedDocumentRowChangeEvent(CType(e.Row,ScannedDocumentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing fires before the change is committed, so an exception thrown by a handler stops
        ''' the add or edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ScannedDocumentRowChangingEvent) Is Nothing) Then
                RaiseEvent ScannedDocumentRowChanging(Me, New ScannedDocumentRowChangeEvent(CType(e.Row,ScannedDocumentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row is marked deleted, so a handler reading current values
        ''' through the typed properties gets an exception from the deleted row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ScannedDocumentRowDeletedEvent) Is Nothing) Then
                RaiseEvent ScannedDocumentRowDeleted(Me, New ScannedDocumentRowChangeEvent(CType(e.Row,ScannedDocumentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting fires before the delete takes effect, while the row's current values can still
        ''' be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ScannedDocumentRowDeletingEvent) Is Nothing) Then
                RaiseEvent ScannedDocumentRowDeleting(Me, New ScannedDocumentRowChangeEvent(CType(e.Row,ScannedDocumentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending delete is left for a later adapter update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveScannedDocumentRow(ByVal row As ScannedDocumentRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Table-level counterpart of GetTypedDataSetSchema, named by the
        ''' XmlSchemaProviderAttribute on this class. The returned type allows any number of XML
        ''' Schema namespace elements, processed laxly, followed by one diffgram element. It also
        ''' carries fixed attributes naming the dataset namespace and this table type. The dataset
        ''' XSD is added to xs under the same length-then-bytes check as in the dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ScannedDocumentDataset = New ScannedDocumentDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value XmlSchemaParticle uses for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, makes exactly one diffgram
            ' element required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ScannedDocumentDataTable"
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
                            
                            ' As in the dataset version, a stop at the first differing byte leaves
                            ' s1 before its end and rejects that candidate.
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
            ' Added only when no schema already in the namespace passed the comparison above.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ScannedDocumentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed access to one ScannedDocument row. The owning table is cached once in the
        ''' constructor, and every property reads or writes through that table's column fields. The
        ''' row therefore depends on the table having run InitClass or InitVars.
        ''' </summary>
        Private tableScannedDocument As ScannedDocumentDataTable
        
        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder; the cast of Me.Table holds because
        ''' that builder belongs to a ScannedDocumentDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableScannedDocument = CType(Me.Table,ScannedDocumentDataTable)
        End Sub
        
        ''' <summary>
        ''' ID has no DBNull handling. The column never accepts DBNull once the row is in the table,
        ''' but a row fresh from NewScannedDocumentRow has no ID until one is set. Reading it then
        ''' fails in the cast with a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableScannedDocument.IDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableScannedDocument.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BFam_ID allows DBNull. Reading a DBNull makes the cast throw InvalidCastException, which
        ''' is rethrown as a StrongTypingException naming the column, so check IsBFam_IDNull first.
        ''' The Guid setter cannot store DBNull; SetBFam_IDNull does that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFam_ID() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableScannedDocument.BFam_IDColumn)
                    If (value Is Nothing) Then
                        Return New System.Guid()
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFam_ID' in table 'ScannedDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScannedDocument.BFam_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain cast with no DBNull wrapping, since the column disallows DBNull. Assigning a
        ''' string over 50 characters throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableScannedDocument.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableScannedDocument.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required DateTimeOffset column read like ID; only an unset detached row fails the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScannedDtTm() As Global.System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableScannedDocument.ScannedDtTmColumn)
                If (value Is Nothing) Then
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableScannedDocument.ScannedDtTmColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable binary column: a DBNull value becomes a StrongTypingException, so call
        ''' IsDocumentImageNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableScannedDocument.DocumentImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentImage' in table 'ScannedDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScannedDocument.DocumentImageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Guid column read like ID, without DBNull wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableScannedDocument.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableScannedDocument.InsertStfpIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Date column, so a direct cast is used; only an unset detached row would fail
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableScannedDocument.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableScannedDocument.InsertDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same required-Guid pattern as InsertStfpID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableScannedDocument.ModifyStfpIDColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableScannedDocument.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Date column, read like InsertDt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableScannedDocument.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableScannedDocument.ModifyDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Guid read like BFam_ID; DBNull surfaces as a StrongTypingException, so test
        ''' IsVend_IDNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableScannedDocument.Vend_IDColumn)
                    If (value Is Nothing) Then
                        Return New System.Guid()
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vend_ID' in table 'ScannedDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScannedDocument.Vend_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Guid with the same pattern; test IsPart_IDNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableScannedDocument.Part_IDColumn)
                    If (value Is Nothing) Then
                        Return New System.Guid()
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Part_ID' in table 'ScannedDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScannedDocument.Part_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string column. DBNull becomes a StrongTypingException rather than Nothing, so
        ''' callers expecting Nothing must check IsFileExtensionNull first. Values over 4 characters
        ''' are rejected on set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileExtension() As String
            Get
                Try 
                    Return CType(Me(Me.tableScannedDocument.FileExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileExtension' in table 'ScannedDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScannedDocument.FileExtensionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull compares the stored value with DBNull, which makes this the way to test BFam_ID
        ''' before its getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFam_IDNull() As Boolean
            Return Me.IsNull(Me.tableScannedDocument.BFam_IDColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Storing it is the only way to clear BFam_ID, since the
        ''' Guid setter always supplies a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFam_IDNull()
            Me(Me.tableScannedDocument.BFam_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading DocumentImage, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentImageNull() As Boolean
            Return Me.IsNull(Me.tableScannedDocument.DocumentImageColumn)
        End Function
        
        ''' <summary>
        ''' Clears the image by storing DBNull, which the column allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentImageNull()
            Me(Me.tableScannedDocument.DocumentImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading Vend_ID, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVend_IDNull() As Boolean
            Return Me.IsNull(Me.tableScannedDocument.Vend_IDColumn)
        End Function
        
        ''' <summary>
        ''' Clears Vend_ID, which the Guid setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVend_IDNull()
            Me(Me.tableScannedDocument.Vend_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading Part_ID, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPart_IDNull() As Boolean
            Return Me.IsNull(Me.tableScannedDocument.Part_IDColumn)
        End Function
        
        ''' <summary>
        ''' Clears Part_ID, which the Guid setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPart_IDNull()
            Me(Me.tableScannedDocument.Part_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading FileExtension, whose getter throws on DBNull rather than returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileExtensionNull() As Boolean
            Return Me.IsNull(Me.tableScannedDocument.FileExtensionColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull so the row reports no extension; IsFileExtensionNull then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileExtensionNull()
            Me(Me.tableScannedDocument.FileExtensionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ScannedDocumentRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for the four typed row events: the affected row and the DataRowAction from
        ''' the base event, both fixed at construction.
        ''' </summary>
        Private eventRow As ScannedDocumentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ScannedDocumentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected row, typed. The table casts the base event's row, which NewRowFromBuilder
        ''' guarantees is a ScannedDocumentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ScannedDocumentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Values such as Add, Change or Delete pass straight through from the base
        ''' DataRowChangeEventArgs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ScannedDocumentRowChangeEventHandler(ByVal sender As Object, ByVal e As ScannedDocumentRowChangeEvent)
End Class
