'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EBTCardDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class EBTCardDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableEBTCard As EBTCardDataTable
    
    Private tableEBTCardTransaction As EBTCardTransactionDataTable
    
    Private tableEBTAdjustmentTransaction As EBTAdjustmentTransactionDataTable
    
    Private tableEBTAdjustmentFood As EBTAdjustmentFoodDataTable
    
    Private tableEBTIssuance As EBTIssuanceDataTable
    
    Private tableEBTIssuedFood As EBTIssuedFoodDataTable
    
    Private tableARFD4 As ARFD4DataTable
    
    Private tableARFE2 As ARFE2DataTable
    
    Private tableEBTUniqueIssuance As EBTUniqueIssuanceDataTable
    
    Private relationFK_EBTCardTransaction_EBTCard As Global.System.Data.DataRelation
    
    Private relationFK_EBTAdjustmentFood_EBTAdjustmentTransaction As Global.System.Data.DataRelation
    
    Private relationFK_EBTAdjustmentTransaction_EBTCard As Global.System.Data.DataRelation
    
    Private relationFK_EBTIssuedFood_EBTIssuance As Global.System.Data.DataRelation
    
    Private relationFK_EBTUniqueIssuance_EBTIssuance As Global.System.Data.DataRelation
    
    Private relationFK_EBTIssuance_EBTCard As Global.System.Data.DataRelation
    
    Private relationFK_ARFE2_ARFD4 As Global.System.Data.DataRelation
    
    Private relationFK_EBTCard_ARFD4 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New

        Me.BeginInit

        Me.InitClass

        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler

        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler

        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)

        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)

            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1

            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1

            Return
        End If

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()

            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))

            If (Not (ds.Tables("EBTCard")) Is Nothing) Then
                MyBase.Tables.Add(New EBTCardDataTable(ds.Tables("EBTCard")))
            End If

            If (Not (ds.Tables("EBTCardTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New EBTCardTransactionDataTable(ds.Tables("EBTCardTransaction")))
            End If

            If (Not (ds.Tables("EBTAdjustmentTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New EBTAdjustmentTransactionDataTable(ds.Tables("EBTAdjustmentTransaction")))
            End If

            If (Not (ds.Tables("EBTAdjustmentFood")) Is Nothing) Then
                MyBase.Tables.Add(New EBTAdjustmentFoodDataTable(ds.Tables("EBTAdjustmentFood")))
            End If

            If (Not (ds.Tables("EBTIssuance")) Is Nothing) Then
                MyBase.Tables.Add(New EBTIssuanceDataTable(ds.Tables("EBTIssuance")))
            End If

            If (Not (ds.Tables("EBTIssuedFood")) Is Nothing) Then
                MyBase.Tables.Add(New EBTIssuedFoodDataTable(ds.Tables("EBTIssuedFood")))
            End If

            If (Not (ds.Tables("ARFD4")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD4DataTable(ds.Tables("ARFD4")))
            End If

            If (Not (ds.Tables("ARFE2")) Is Nothing) Then
                MyBase.Tables.Add(New ARFE2DataTable(ds.Tables("ARFE2")))
            End If

            If (Not (ds.Tables("EBTUniqueIssuance")) Is Nothing) Then
                MyBase.Tables.Add(New EBTUniqueIssuanceDataTable(ds.Tables("EBTUniqueIssuance")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If

        Me.GetSerializationData(info, context)

        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler

        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EBTCard() As EBTCardDataTable
        Get
            Return Me.tableEBTCard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EBTCardTransaction() As EBTCardTransactionDataTable
        Get
            Return Me.tableEBTCardTransaction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EBTAdjustmentTransaction() As EBTAdjustmentTransactionDataTable
        Get
            Return Me.tableEBTAdjustmentTransaction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EBTAdjustmentFood() As EBTAdjustmentFoodDataTable
        Get
            Return Me.tableEBTAdjustmentFood
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EBTIssuance() As EBTIssuanceDataTable
        Get
            Return Me.tableEBTIssuance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EBTIssuedFood() As EBTIssuedFoodDataTable
        Get
            Return Me.tableEBTIssuedFood
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ARFD4() As ARFD4DataTable
        Get
            Return Me.tableARFD4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ARFE2() As ARFE2DataTable
        Get
            Return Me.tableARFE2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EBTUniqueIssuance() As EBTUniqueIssuanceDataTable
        Get
            Return Me.tableEBTUniqueIssuance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EBTCardDataSet = CType(MyBase.Clone,EBTCardDataSet)

        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode

        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("EBTCard")) Is Nothing) Then
                MyBase.Tables.Add(New EBTCardDataTable(ds.Tables("EBTCard")))
            End If
            If (Not (ds.Tables("EBTCardTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New EBTCardTransactionDataTable(ds.Tables("EBTCardTransaction")))
            End If
            If (Not (ds.Tables("EBTAdjustmentTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New EBTAdjustmentTransactionDataTable(ds.Tables("EBTAdjustmentTransaction")))
            End If
            If (Not (ds.Tables("EBTAdjustmentFood")) Is Nothing) Then
                MyBase.Tables.Add(New EBTAdjustmentFoodDataTable(ds.Tables("EBTAdjustmentFood")))
            End If
            If (Not (ds.Tables("EBTIssuance")) Is Nothing) Then
                MyBase.Tables.Add(New EBTIssuanceDataTable(ds.Tables("EBTIssuance")))
            End If
            If (Not (ds.Tables("EBTIssuedFood")) Is Nothing) Then
                MyBase.Tables.Add(New EBTIssuedFoodDataTable(ds.Tables("EBTIssuedFood")))
            End If
            If (Not (ds.Tables("ARFD4")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD4DataTable(ds.Tables("ARFD4")))
            End If
            If (Not (ds.Tables("ARFE2")) Is Nothing) Then
                MyBase.Tables.Add(New ARFE2DataTable(ds.Tables("ARFE2")))
            End If
            If (Not (ds.Tables("EBTUniqueIssuance")) Is Nothing) Then
                MyBase.Tables.Add(New EBTUniqueIssuanceDataTable(ds.Tables("EBTUniqueIssuance")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEBTCard = CType(MyBase.Tables("EBTCard"),EBTCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTCard) Is Nothing) Then
                Me.tableEBTCard.InitVars
            End If
        End If
        Me.tableEBTCardTransaction = CType(MyBase.Tables("EBTCardTransaction"),EBTCardTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTCardTransaction) Is Nothing) Then
                Me.tableEBTCardTransaction.InitVars
            End If
        End If
        Me.tableEBTAdjustmentTransaction = CType(MyBase.Tables("EBTAdjustmentTransaction"),EBTAdjustmentTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTAdjustmentTransaction) Is Nothing) Then
                Me.tableEBTAdjustmentTransaction.InitVars
            End If
        End If
        Me.tableEBTAdjustmentFood = CType(MyBase.Tables("EBTAdjustmentFood"),EBTAdjustmentFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTAdjustmentFood) Is Nothing) Then
                Me.tableEBTAdjustmentFood.InitVars
            End If
        End If
        Me.tableEBTIssuance = CType(MyBase.Tables("EBTIssuance"),EBTIssuanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTIssuance) Is Nothing) Then
                Me.tableEBTIssuance.InitVars
            End If
        End If
        Me.tableEBTIssuedFood = CType(MyBase.Tables("EBTIssuedFood"),EBTIssuedFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTIssuedFood) Is Nothing) Then
                Me.tableEBTIssuedFood.InitVars
            End If
        End If
        Me.tableARFD4 = CType(MyBase.Tables("ARFD4"),ARFD4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableARFD4) Is Nothing) Then
                Me.tableARFD4.InitVars
            End If
        End If
        Me.tableARFE2 = CType(MyBase.Tables("ARFE2"),ARFE2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableARFE2) Is Nothing) Then
                Me.tableARFE2.InitVars
            End If
        End If
        Me.tableEBTUniqueIssuance = CType(MyBase.Tables("EBTUniqueIssuance"),EBTUniqueIssuanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEBTUniqueIssuance) Is Nothing) Then
                Me.tableEBTUniqueIssuance.InitVars
            End If
        End If
        Me.relationFK_EBTCardTransaction_EBTCard = Me.Relations("FK_EBTCardTransaction_EBTCard")
        Me.relationFK_EBTAdjustmentFood_EBTAdjustmentTransaction = Me.Relations("FK_EBTAdjustmentFood_EBTAdjustmentTransaction")
        Me.relationFK_EBTAdjustmentTransaction_EBTCard = Me.Relations("FK_EBTAdjustmentTransaction_EBTCard")
        Me.relationFK_EBTIssuedFood_EBTIssuance = Me.Relations("FK_EBTIssuedFood_EBTIssuance")
        Me.relationFK_EBTUniqueIssuance_EBTIssuance = Me.Relations("FK_EBTUniqueIssuance_EBTIssuance")
        Me.relationFK_EBTIssuance_EBTCard = Me.Relations("FK_EBTIssuance_EBTCard")
        Me.relationFK_ARFE2_ARFD4 = Me.Relations("FK_ARFE2_ARFD4")
        Me.relationFK_EBTCard_ARFD4 = Me.Relations("FK_EBTCard_ARFD4")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "EBTCardDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EBTCardDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEBTCard = New EBTCardDataTable()
        MyBase.Tables.Add(Me.tableEBTCard)
        Me.tableEBTCardTransaction = New EBTCardTransactionDataTable()
        MyBase.Tables.Add(Me.tableEBTCardTransaction)
        Me.tableEBTAdjustmentTransaction = New EBTAdjustmentTransactionDataTable()
        MyBase.Tables.Add(Me.tableEBTAdjustmentTransaction)
        Me.tableEBTAdjustmentFood = New EBTAdjustmentFoodDataTable()
        MyBase.Tables.Add(Me.tableEBTAdjustmentFood)
        Me.tableEBTIssuance = New EBTIssuanceDataTable()
        MyBase.Tables.Add(Me.tableEBTIssuance)
        Me.tableEBTIssuedFood = New EBTIssuedFoodDataTable()
        MyBase.Tables.Add(Me.tableEBTIssuedFood)
        Me.tableARFD4 = New ARFD4DataTable()
        MyBase.Tables.Add(Me.tableARFD4)
        Me.tableARFE2 = New ARFE2DataTable()
        MyBase.Tables.Add(Me.tableARFE2)
        Me.tableEBTUniqueIssuance = New EBTUniqueIssuanceDataTable()
        MyBase.Tables.Add(Me.tableEBTUniqueIssuance)
        Me.relationFK_EBTCardTransaction_EBTCard = New Global.System.Data.DataRelation("FK_EBTCardTransaction_EBTCard", New Global.System.Data.DataColumn() {Me.tableEBTCard.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEBTCardTransaction.EBTC_IDColumn}, false)
        Me.relationFK_EBTCardTransaction_EBTCard.Nested = true
        Me.Relations.Add(Me.relationFK_EBTCardTransaction_EBTCard)
        Me.relationFK_EBTAdjustmentFood_EBTAdjustmentTransaction = New Global.System.Data.DataRelation("FK_EBTAdjustmentFood_EBTAdjustmentTransaction", New Global.System.Data.DataColumn() {Me.tableEBTAdjustmentTransaction.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEBTAdjustmentFood.EBTA_IDColumn}, false)
        Me.relationFK_EBTAdjustmentFood_EBTAdjustmentTransaction.Nested = true
        Me.Relations.Add(Me.relationFK_EBTAdjustmentFood_EBTAdjustmentTransaction)
        Me.relationFK_EBTAdjustmentTransaction_EBTCard = New Global.System.Data.DataRelation("FK_EBTAdjustmentTransaction_EBTCard", New Global.System.Data.DataColumn() {Me.tableEBTCard.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEBTAdjustmentTransaction.EBTC_IDColumn}, false)
        Me.relationFK_EBTAdjustmentTransaction_EBTCard.Nested = true
        Me.Relations.Add(Me.relationFK_EBTAdjustmentTransaction_EBTCard)
        Me.relationFK_EBTIssuedFood_EBTIssuance = New Global.System.Data.DataRelation("FK_EBTIssuedFood_EBTIssuance", New Global.System.Data.DataColumn() {Me.tableEBTIssuance.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEBTIssuedFood.EBTI_IDColumn}, false)
        Me.relationFK_EBTIssuedFood_EBTIssuance.Nested = true
        Me.Relations.Add(Me.relationFK_EBTIssuedFood_EBTIssuance)
        Me.relationFK_EBTUniqueIssuance_EBTIssuance = New Global.System.Data.DataRelation("FK_EBTUniqueIssuance_EBTIssuance", New Global.System.Data.DataColumn() {Me.tableEBTIssuance.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEBTUniqueIssuance.EBTI_IDColumn}, false)
        Me.relationFK_EBTUniqueIssuance_EBTIssuance.Nested = true
        Me.Relations.Add(Me.relationFK_EBTUniqueIssuance_EBTIssuance)
        Me.relationFK_EBTIssuance_EBTCard = New Global.System.Data.DataRelation("FK_EBTIssuance_EBTCard", New Global.System.Data.DataColumn() {Me.tableEBTCard.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEBTIssuance.EBTC_IDColumn}, false)
        Me.relationFK_EBTIssuance_EBTCard.Nested = true
        Me.Relations.Add(Me.relationFK_EBTIssuance_EBTCard)
        Me.relationFK_ARFE2_ARFD4 = New Global.System.Data.DataRelation("FK_ARFE2_ARFD4", New Global.System.Data.DataColumn() {Me.tableARFD4.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFE2.ARFD4_IDColumn}, false)
        Me.relationFK_ARFE2_ARFD4.Nested = true
        Me.Relations.Add(Me.relationFK_ARFE2_ARFD4)
        Me.relationFK_EBTCard_ARFD4 = New Global.System.Data.DataRelation("FK_EBTCard_ARFD4", New Global.System.Data.DataColumn() {Me.tableEBTCard.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFD4.EBTC_IDColumn}, false)
        Me.relationFK_EBTCard_ARFD4.Nested = true
        Me.Relations.Add(Me.relationFK_EBTCard_ARFD4)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeEBTCard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeEBTCardTransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeEBTAdjustmentTransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeEBTAdjustmentFood() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeEBTIssuance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeEBTIssuedFood() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeARFD4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeARFE2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeEBTUniqueIssuance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EBTCardDataSet = New EBTCardDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
