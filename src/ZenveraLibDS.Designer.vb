Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZenveraLibDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet
    
    Private tableacardaGridOptions As zenveraGridOptionsDataTable
    
    Private tableacardaGridProperties As zenveraGridPropertiesDataTable
    
    Private tableacardaImportExportDef As zenveraImportExportDefDataTable
    
    Private tableacardaFieldLabels As zenveraFieldLabelsDataTable
    
    Private tableacardaCustomLabels As zenveraCustomLabelsDataTable
    
    Private tableacardaFieldSource As zenveraFieldSourceDataTable
    
    Private tableacardaSupportTables As zenveraSupportTablesDataTable
    
    Private tableacardaGridReports As zenveraGridReportsDataTable
    
    Private tableLorrinixProperties As LorrinixPropertiesDataTable
    
    Private tableacardaReports As zenveraReportsDataTable
    
    Private tableacardaReportSelection As zenveraReportSelectionDataTable
    
    Private tableacardaReportSortOrder As zenveraReportSortOrderDataTable
    
    Private relationacardaReports_zenveraReportSelection As Global.System.Data.DataRelation
    
    Private relationFK_zenveraReports_zenveraReportSortOrder As Global.System.Data.DataRelation
    
    Private relationFieldLabelsRelationship As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("zenveraGridOptions")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraGridOptionsDataTable(ds.Tables("zenveraGridOptions")))
            End If
            If (Not (ds.Tables("zenveraGridProperties")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraGridPropertiesDataTable(ds.Tables("zenveraGridProperties")))
            End If
            If (Not (ds.Tables("zenveraImportExportDef")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraImportExportDefDataTable(ds.Tables("zenveraImportExportDef")))
            End If
            If (Not (ds.Tables("zenveraFieldLabels")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraFieldLabelsDataTable(ds.Tables("zenveraFieldLabels")))
            End If
            If (Not (ds.Tables("zenveraCustomLabels")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraCustomLabelsDataTable(ds.Tables("zenveraCustomLabels")))
            End If
            If (Not (ds.Tables("zenveraFieldSource")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraFieldSourceDataTable(ds.Tables("zenveraFieldSource")))
            End If
            If (Not (ds.Tables("zenveraSupportTables")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraSupportTablesDataTable(ds.Tables("zenveraSupportTables")))
            End If
            If (Not (ds.Tables("zenveraGridReports")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraGridReportsDataTable(ds.Tables("zenveraGridReports")))
            End If
            If (Not (ds.Tables("LorrinixProperties")) Is Nothing) Then
                MyBase.Tables.Add(New LorrinixPropertiesDataTable(ds.Tables("LorrinixProperties")))
            End If
            If (Not (ds.Tables("zenveraReports")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraReportsDataTable(ds.Tables("zenveraReports")))
            End If
            If (Not (ds.Tables("zenveraReportSelection")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraReportSelectionDataTable(ds.Tables("zenveraReportSelection")))
            End If
            If (Not (ds.Tables("zenveraReportSortOrder")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraReportSortOrderDataTable(ds.Tables("zenveraReportSortOrder")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraGridOptions() As zenveraGridOptionsDataTable
        Get
            Return Me.tableacardaGridOptions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraGridProperties() As zenveraGridPropertiesDataTable
        Get
            Return Me.tableacardaGridProperties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraImportExportDef() As zenveraImportExportDefDataTable
        Get
            Return Me.tableacardaImportExportDef
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraFieldLabels() As zenveraFieldLabelsDataTable
        Get
            Return Me.tableacardaFieldLabels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraCustomLabels() As zenveraCustomLabelsDataTable
        Get
            Return Me.tableacardaCustomLabels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraFieldSource() As zenveraFieldSourceDataTable
        Get
            Return Me.tableacardaFieldSource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraSupportTables() As zenveraSupportTablesDataTable
        Get
            Return Me.tableacardaSupportTables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraGridReports() As zenveraGridReportsDataTable
        Get
            Return Me.tableacardaGridReports
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorrinixProperties() As LorrinixPropertiesDataTable
        Get
            Return Me.tableLorrinixProperties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraReports() As zenveraReportsDataTable
        Get
            Return Me.tableacardaReports
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraReportSelection() As zenveraReportSelectionDataTable
        Get
            Return Me.tableacardaReportSelection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zenveraReportSortOrder() As zenveraReportSortOrderDataTable
        Get
            Return Me.tableacardaReportSortOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ZenveraLibDS = CType(MyBase.Clone,ZenveraLibDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("zenveraGridOptions")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraGridOptionsDataTable(ds.Tables("zenveraGridOptions")))
            End If
            If (Not (ds.Tables("zenveraGridProperties")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraGridPropertiesDataTable(ds.Tables("zenveraGridProperties")))
            End If
            If (Not (ds.Tables("zenveraImportExportDef")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraImportExportDefDataTable(ds.Tables("zenveraImportExportDef")))
            End If
            If (Not (ds.Tables("zenveraFieldLabels")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraFieldLabelsDataTable(ds.Tables("zenveraFieldLabels")))
            End If
            If (Not (ds.Tables("zenveraCustomLabels")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraCustomLabelsDataTable(ds.Tables("zenveraCustomLabels")))
            End If
            If (Not (ds.Tables("zenveraFieldSource")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraFieldSourceDataTable(ds.Tables("zenveraFieldSource")))
            End If
            If (Not (ds.Tables("zenveraSupportTables")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraSupportTablesDataTable(ds.Tables("zenveraSupportTables")))
            End If
            If (Not (ds.Tables("zenveraGridReports")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraGridReportsDataTable(ds.Tables("zenveraGridReports")))
            End If
            If (Not (ds.Tables("LorrinixProperties")) Is Nothing) Then
                MyBase.Tables.Add(New LorrinixPropertiesDataTable(ds.Tables("LorrinixProperties")))
            End If
            If (Not (ds.Tables("zenveraReports")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraReportsDataTable(ds.Tables("zenveraReports")))
            End If
            If (Not (ds.Tables("zenveraReportSelection")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraReportSelectionDataTable(ds.Tables("zenveraReportSelection")))
            End If
            If (Not (ds.Tables("zenveraReportSortOrder")) Is Nothing) Then
                MyBase.Tables.Add(New zenveraReportSortOrderDataTable(ds.Tables("zenveraReportSortOrder")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableacardaGridOptions = CType(MyBase.Tables("zenveraGridOptions"),zenveraGridOptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaGridOptions) Is Nothing) Then
                Me.tableacardaGridOptions.InitVars
            End If
        End If
        Me.tableacardaGridProperties = CType(MyBase.Tables("zenveraGridProperties"),zenveraGridPropertiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaGridProperties) Is Nothing) Then
                Me.tableacardaGridProperties.InitVars
            End If
        End If
        Me.tableacardaImportExportDef = CType(MyBase.Tables("zenveraImportExportDef"),zenveraImportExportDefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaImportExportDef) Is Nothing) Then
                Me.tableacardaImportExportDef.InitVars
            End If
        End If
        Me.tableacardaFieldLabels = CType(MyBase.Tables("zenveraFieldLabels"),zenveraFieldLabelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaFieldLabels) Is Nothing) Then
                Me.tableacardaFieldLabels.InitVars
            End If
        End If
        Me.tableacardaCustomLabels = CType(MyBase.Tables("zenveraCustomLabels"),zenveraCustomLabelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaCustomLabels) Is Nothing) Then
                Me.tableacardaCustomLabels.InitVars
            End If
        End If
        Me.tableacardaFieldSource = CType(MyBase.Tables("zenveraFieldSource"),zenveraFieldSourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaFieldSource) Is Nothing) Then
                Me.tableacardaFieldSource.InitVars
            End If
        End If
        Me.tableacardaSupportTables = CType(MyBase.Tables("zenveraSupportTables"),zenveraSupportTablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaSupportTables) Is Nothing) Then
                Me.tableacardaSupportTables.InitVars
            End If
        End If
        Me.tableacardaGridReports = CType(MyBase.Tables("zenveraGridReports"),zenveraGridReportsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaGridReports) Is Nothing) Then
                Me.tableacardaGridReports.InitVars
            End If
        End If
        Me.tableLorrinixProperties = CType(MyBase.Tables("LorrinixProperties"),LorrinixPropertiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorrinixProperties) Is Nothing) Then
                Me.tableLorrinixProperties.InitVars
            End If
        End If
        Me.tableacardaReports = CType(MyBase.Tables("zenveraReports"),zenveraReportsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaReports) Is Nothing) Then
                Me.tableacardaReports.InitVars
            End If
        End If
        Me.tableacardaReportSelection = CType(MyBase.Tables("zenveraReportSelection"),zenveraReportSelectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaReportSelection) Is Nothing) Then
                Me.tableacardaReportSelection.InitVars
            End If
        End If
        Me.tableacardaReportSortOrder = CType(MyBase.Tables("zenveraReportSortOrder"),zenveraReportSortOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacardaReportSortOrder) Is Nothing) Then
                Me.tableacardaReportSortOrder.InitVars
            End If
        End If
        Me.relationacardaReports_zenveraReportSelection = Me.Relations("zenveraReports_zenveraReportSelection")
        Me.relationFK_zenveraReports_zenveraReportSortOrder = Me.Relations("FK_zenveraReports_zenveraReportSortOrder")
        Me.relationFieldLabelsRelationship = Me.Relations("FieldLabelsRelationship")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZenveraLibDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ZenveraLibDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableacardaGridOptions = New zenveraGridOptionsDataTable()
        MyBase.Tables.Add(Me.tableacardaGridOptions)
        Me.tableacardaGridProperties = New zenveraGridPropertiesDataTable()
        MyBase.Tables.Add(Me.tableacardaGridProperties)
        Me.tableacardaImportExportDef = New zenveraImportExportDefDataTable()
        MyBase.Tables.Add(Me.tableacardaImportExportDef)
        Me.tableacardaFieldLabels = New zenveraFieldLabelsDataTable()
        MyBase.Tables.Add(Me.tableacardaFieldLabels)
        Me.tableacardaCustomLabels = New zenveraCustomLabelsDataTable()
        MyBase.Tables.Add(Me.tableacardaCustomLabels)
        Me.tableacardaFieldSource = New zenveraFieldSourceDataTable()
        MyBase.Tables.Add(Me.tableacardaFieldSource)
        Me.tableacardaSupportTables = New zenveraSupportTablesDataTable()
        MyBase.Tables.Add(Me.tableacardaSupportTables)
        Me.tableacardaGridReports = New zenveraGridReportsDataTable()
        MyBase.Tables.Add(Me.tableacardaGridReports)
        Me.tableLorrinixProperties = New LorrinixPropertiesDataTable()
        MyBase.Tables.Add(Me.tableLorrinixProperties)
        Me.tableacardaReports = New zenveraReportsDataTable()
        MyBase.Tables.Add(Me.tableacardaReports)
        Me.tableacardaReportSelection = New zenveraReportSelectionDataTable()
        MyBase.Tables.Add(Me.tableacardaReportSelection)
        Me.tableacardaReportSortOrder = New zenveraReportSortOrderDataTable()
        MyBase.Tables.Add(Me.tableacardaReportSortOrder)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("zenveraReports_zenveraReportSelection", New Global.System.Data.DataColumn() {Me.tableacardaReports.rptReportNumberColumn}, New Global.System.Data.DataColumn() {Me.tableacardaReportSelection.rpsReportNumberColumn})
        Me.tableacardaReportSelection.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_zenveraReports_zenveraReportSortOrder", New Global.System.Data.DataColumn() {Me.tableacardaReports.rptReportNumberColumn}, New Global.System.Data.DataColumn() {Me.tableacardaReportSortOrder.rpoReportNumberColumn})
        Me.tableacardaReportSortOrder.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationacardaReports_zenveraReportSelection = New Global.System.Data.DataRelation("zenveraReports_zenveraReportSelection", New Global.System.Data.DataColumn() {Me.tableacardaReports.rptReportNumberColumn}, New Global.System.Data.DataColumn() {Me.tableacardaReportSelection.rpsReportNumberColumn}, false)
        Me.Relations.Add(Me.relationacardaReports_zenveraReportSelection)
        Me.relationFK_zenveraReports_zenveraReportSortOrder = New Global.System.Data.DataRelation("FK_zenveraReports_zenveraReportSortOrder", New Global.System.Data.DataColumn() {Me.tableacardaReports.rptReportNumberColumn}, New Global.System.Data.DataColumn() {Me.tableacardaReportSortOrder.rpoReportNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_zenveraReports_zenveraReportSortOrder)
        Me.relationFieldLabelsRelationship = New Global.System.Data.DataRelation("FieldLabelsRelationship", New Global.System.Data.DataColumn() {Me.tableacardaFieldSource.fsrFieldIDColumn}, New Global.System.Data.DataColumn() {Me.tableacardaFieldLabels.flbFieldIDColumn}, false)
        Me.Relations.Add(Me.relationFieldLabelsRelationship)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaGridOptions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaGridProperties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaImportExportDef() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaFieldLabels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaCustomLabels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaFieldSource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaSupportTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaGridReports() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLorrinixProperties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaReports() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaReportSelection() As Boolean
        Return false
    End Function
    
End Class
