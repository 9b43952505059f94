Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.Xml.Serialization.XmlRootAttribute("DispatcherDS"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Private tableJobs As JobsDataTable

    Private tableTypes As TypesDataTable

    Private tableVehicles As VehiclesDataTable

    Private tableClients As ClientsDataTable

    Private tableZones As ZonesDataTable

    Private tableCity As CityDataTable

    Private tableList1 As List1DataTable

    Private tableList2 As List2DataTable

    Private tableList3 As List3DataTable

    Private tableList4 As List4DataTable

    Private tableList5 As List5DataTable

    Private tableList6 As List6DataTable

    Private tableList7 As List7DataTable

    Private tableList8 As List8DataTable

    Private tableList9 As List9DataTable

    Private tableSuburb As SuburbDataTable

    Private tableMemos As MemosDataTable

    Private tableRecurrencePattern As RecurrencePatternDataTable

    Private tableUsers As UsersDataTable

    Private tableOptions As OptionsDataTable

    Private tableArchivedJobs As ArchivedJobsDataTable

    Private tableArchivedStatusHistory As ArchivedStatusHistoryDataTable

    Private tableRecurringJobs As RecurringJobsDataTable

    Private tableJobsStatusLinked As JobsStatusLinkedDataTable

    Private tableFormatStyles As FormatStylesDataTable

    Private tableStatusHistory As StatusHistoryDataTable

    Private tableBroadcastGroups As BroadcastGroupsDataTable

    Private tablePrice As PriceDataTable

    Private tableWarnings As WarningsDataTable

    Private tableClientRating As ClientRatingDataTable

    Private tableClientStatus As ClientStatusDataTable

    Private tableCreditRating As CreditRatingDataTable

    Private tableJobStatus As JobStatusDataTable

    Private tableLorrinixProperties As LorrinixPropertiesDataTable

    Private tableLorrinixObjects As LorrinixObjectsDataTable

    Private tableDispatchCentre As DispatchCentreDataTable

    Private tableLock As LockDataTable

    Private tableEngineType As EngineTypeDataTable

    Private relationrel_ArchivedJobsStatus As Global.System.Data.DataRelation

    Private relationrel_RecurringJobsPattern As Global.System.Data.DataRelation

    Private relationrel_JobsStatus As Global.System.Data.DataRelation

    Private relationrel_ClientsPrice As Global.System.Data.DataRelation

    Private relationrel_TypesPrice As Global.System.Data.DataRelation

    Private relationClientsDispatchCentre As Global.System.Data.DataRelation

    Private relationJobsDispatchCentre As Global.System.Data.DataRelation

    Private relationrel_BroadcastGroupLock As Global.System.Data.DataRelation

    Private relationUsersDispatchCentre As Global.System.Data.DataRelation

    Private relationDispatchCentreLock As Global.System.Data.DataRelation

    Private relationRecurringJobsDispatchCentre As Global.System.Data.DataRelation

    Private relationArchivedJobsDispatchCentre As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Jobs")) Is Nothing) Then
                MyBase.Tables.Add(New JobsDataTable(ds.Tables("Jobs")))
            End If
            If (Not (ds.Tables("Types")) Is Nothing) Then
                MyBase.Tables.Add(New TypesDataTable(ds.Tables("Types")))
            End If
            If (Not (ds.Tables("Vehicles")) Is Nothing) Then
                MyBase.Tables.Add(New VehiclesDataTable(ds.Tables("Vehicles")))
            End If
            If (Not (ds.Tables("Clients")) Is Nothing) Then
                MyBase.Tables.Add(New ClientsDataTable(ds.Tables("Clients")))
            End If
            If (Not (ds.Tables("Zones")) Is Nothing) Then
                MyBase.Tables.Add(New ZonesDataTable(ds.Tables("Zones")))
            End If
            If (Not (ds.Tables("City")) Is Nothing) Then
                MyBase.Tables.Add(New CityDataTable(ds.Tables("City")))
            End If
            If (Not (ds.Tables("List1")) Is Nothing) Then
                MyBase.Tables.Add(New List1DataTable(ds.Tables("List1")))
            End If
            If (Not (ds.Tables("List2")) Is Nothing) Then
                MyBase.Tables.Add(New List2DataTable(ds.Tables("List2")))
            End If
            If (Not (ds.Tables("List3")) Is Nothing) Then
                MyBase.Tables.Add(New List3DataTable(ds.Tables("List3")))
            End If
            If (Not (ds.Tables("List4")) Is Nothing) Then
                MyBase.Tables.Add(New List4DataTable(ds.Tables("List4")))
            End If
            If (Not (ds.Tables("List5")) Is Nothing) Then
                MyBase.Tables.Add(New List5DataTable(ds.Tables("List5")))
            End If
            If (Not (ds.Tables("List6")) Is Nothing) Then
                MyBase.Tables.Add(New List6DataTable(ds.Tables("List6")))
            End If
            If (Not (ds.Tables("List7")) Is Nothing) Then
                MyBase.Tables.Add(New List7DataTable(ds.Tables("List7")))
            End If
            If (Not (ds.Tables("List8")) Is Nothing) Then
                MyBase.Tables.Add(New List8DataTable(ds.Tables("List8")))
            End If
            If (Not (ds.Tables("List9")) Is Nothing) Then
                MyBase.Tables.Add(New List9DataTable(ds.Tables("List9")))
            End If
            If (Not (ds.Tables("Suburb")) Is Nothing) Then
                MyBase.Tables.Add(New SuburbDataTable(ds.Tables("Suburb")))
            End If
            If (Not (ds.Tables("Memos")) Is Nothing) Then
                MyBase.Tables.Add(New MemosDataTable(ds.Tables("Memos")))
            End If
            If (Not (ds.Tables("RecurrencePattern")) Is Nothing) Then
                MyBase.Tables.Add(New RecurrencePatternDataTable(ds.Tables("RecurrencePattern")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Options")) Is Nothing) Then
                MyBase.Tables.Add(New OptionsDataTable(ds.Tables("Options")))
            End If
            If (Not (ds.Tables("ArchivedJobs")) Is Nothing) Then
                MyBase.Tables.Add(New ArchivedJobsDataTable(ds.Tables("ArchivedJobs")))
            End If
            If (Not (ds.Tables("ArchivedStatusHistory")) Is Nothing) Then
                MyBase.Tables.Add(New ArchivedStatusHistoryDataTable(ds.Tables("ArchivedStatusHistory")))
            End If
            If (Not (ds.Tables("RecurringJobs")) Is Nothing) Then
                MyBase.Tables.Add(New RecurringJobsDataTable(ds.Tables("RecurringJobs")))
            End If
            If (Not (ds.Tables("JobsStatusLinked")) Is Nothing) Then
                MyBase.Tables.Add(New JobsStatusLinkedDataTable(ds.Tables("JobsStatusLinked")))
            End If
            If (Not (ds.Tables("FormatStyles")) Is Nothing) Then
                MyBase.Tables.Add(New FormatStylesDataTable(ds.Tables("FormatStyles")))
            End If
            If (Not (ds.Tables("StatusHistory")) Is Nothing) Then
                MyBase.Tables.Add(New StatusHistoryDataTable(ds.Tables("StatusHistory")))
            End If
            If (Not (ds.Tables("BroadcastGroups")) Is Nothing) Then
                MyBase.Tables.Add(New BroadcastGroupsDataTable(ds.Tables("BroadcastGroups")))
            End If
            If (Not (ds.Tables("Price")) Is Nothing) Then
                MyBase.Tables.Add(New PriceDataTable(ds.Tables("Price")))
            End If
            If (Not (ds.Tables("Warnings")) Is Nothing) Then
                MyBase.Tables.Add(New WarningsDataTable(ds.Tables("Warnings")))
            End If
            If (Not (ds.Tables("ClientRating")) Is Nothing) Then
                MyBase.Tables.Add(New ClientRatingDataTable(ds.Tables("ClientRating")))
            End If
            If (Not (ds.Tables("ClientStatus")) Is Nothing) Then
                MyBase.Tables.Add(New ClientStatusDataTable(ds.Tables("ClientStatus")))
            End If
            If (Not (ds.Tables("CreditRating")) Is Nothing) Then
                MyBase.Tables.Add(New CreditRatingDataTable(ds.Tables("CreditRating")))
            End If
            If (Not (ds.Tables("JobStatus")) Is Nothing) Then
                MyBase.Tables.Add(New JobStatusDataTable(ds.Tables("JobStatus")))
            End If
            If (Not (ds.Tables("LorrinixProperties")) Is Nothing) Then
                MyBase.Tables.Add(New LorrinixPropertiesDataTable(ds.Tables("LorrinixProperties")))
            End If
            If (Not (ds.Tables("LorrinixObjects")) Is Nothing) Then
                MyBase.Tables.Add(New LorrinixObjectsDataTable(ds.Tables("LorrinixObjects")))
            End If
            If (Not (ds.Tables("DispatchCentre")) Is Nothing) Then
                MyBase.Tables.Add(New DispatchCentreDataTable(ds.Tables("DispatchCentre")))
            End If
            If (Not (ds.Tables("Lock")) Is Nothing) Then
                MyBase.Tables.Add(New LockDataTable(ds.Tables("Lock")))
            End If
            If (Not (ds.Tables("EngineType")) Is Nothing) Then
                MyBase.Tables.Add(New EngineTypeDataTable(ds.Tables("EngineType")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Jobs() As JobsDataTable
        Get
            Return Me.tableJobs
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Types() As TypesDataTable
        Get
            Return Me.tableTypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Vehicles() As VehiclesDataTable
        Get
            Return Me.tableVehicles
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Clients() As ClientsDataTable
        Get
            Return Me.tableClients
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Zones() As ZonesDataTable
        Get
            Return Me.tableZones
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property City() As CityDataTable
        Get
            Return Me.tableCity
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List1() As List1DataTable
        Get
            Return Me.tableList1
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List2() As List2DataTable
        Get
            Return Me.tableList2
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List3() As List3DataTable
        Get
            Return Me.tableList3
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List4() As List4DataTable
        Get
            Return Me.tableList4
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List5() As List5DataTable
        Get
            Return Me.tableList5
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List6() As List6DataTable
        Get
            Return Me.tableList6
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List7() As List7DataTable
        Get
            Return Me.tableList7
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List8() As List8DataTable
        Get
            Return Me.tableList8
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property List9() As List9DataTable
        Get
            Return Me.tableList9
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Suburb() As SuburbDataTable
        Get
            Return Me.tableSuburb
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Memos() As MemosDataTable
        Get
            Return Me.tableMemos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RecurrencePattern() As RecurrencePatternDataTable
        Get
            Return Me.tableRecurrencePattern
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Options() As OptionsDataTable
        Get
            Return Me.tableOptions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ArchivedJobs() As ArchivedJobsDataTable
        Get
            Return Me.tableArchivedJobs
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ArchivedStatusHistory() As ArchivedStatusHistoryDataTable
        Get
            Return Me.tableArchivedStatusHistory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RecurringJobs() As RecurringJobsDataTable
        Get
            Return Me.tableRecurringJobs
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property JobsStatusLinked() As JobsStatusLinkedDataTable
        Get
            Return Me.tableJobsStatusLinked
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FormatStyles() As FormatStylesDataTable
        Get
            Return Me.tableFormatStyles
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property StatusHistory() As StatusHistoryDataTable
        Get
            Return Me.tableStatusHistory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BroadcastGroups() As BroadcastGroupsDataTable
        Get
            Return Me.tableBroadcastGroups
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Price() As PriceDataTable
        Get
            Return Me.tablePrice
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Warnings() As WarningsDataTable
        Get
            Return Me.tableWarnings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ClientRating() As ClientRatingDataTable
        Get
            Return Me.tableClientRating
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ClientStatus() As ClientStatusDataTable
        Get
            Return Me.tableClientStatus
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CreditRating() As CreditRatingDataTable
        Get
            Return Me.tableCreditRating
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property JobStatus() As JobStatusDataTable
        Get
            Return Me.tableJobStatus
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LorrinixProperties() As LorrinixPropertiesDataTable
        Get
            Return Me.tableLorrinixProperties
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LorrinixObjects() As LorrinixObjectsDataTable
        Get
            Return Me.tableLorrinixObjects
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DispatchCentre() As DispatchCentreDataTable
        Get
            Return Me.tableDispatchCentre
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Lock() As LockDataTable
        Get
            Return Me.tableLock
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False), _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EngineType() As EngineTypeDataTable
        Get
            Return Me.tableEngineType
        End Get
    End Property

End Class
