Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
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
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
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
        Dim cln As DispatcherDS = CType(MyBase.Clone,DispatcherDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
        Me.tableJobs = CType(MyBase.Tables("Jobs"),JobsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobs) Is Nothing) Then
                Me.tableJobs.InitVars
            End If
        End If
        Me.tableTypes = CType(MyBase.Tables("Types"),TypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypes) Is Nothing) Then
                Me.tableTypes.InitVars
            End If
        End If
        Me.tableVehicles = CType(MyBase.Tables("Vehicles"),VehiclesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicles) Is Nothing) Then
                Me.tableVehicles.InitVars
            End If
        End If
        Me.tableClients = CType(MyBase.Tables("Clients"),ClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClients) Is Nothing) Then
                Me.tableClients.InitVars
            End If
        End If
        Me.tableZones = CType(MyBase.Tables("Zones"),ZonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZones) Is Nothing) Then
                Me.tableZones.InitVars
            End If
        End If
        Me.tableCity = CType(MyBase.Tables("City"),CityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCity) Is Nothing) Then
                Me.tableCity.InitVars
            End If
        End If
        Me.tableList1 = CType(MyBase.Tables("List1"),List1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList1) Is Nothing) Then
                Me.tableList1.InitVars
            End If
        End If
        Me.tableList2 = CType(MyBase.Tables("List2"),List2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList2) Is Nothing) Then
                Me.tableList2.InitVars
            End If
        End If
        Me.tableList3 = CType(MyBase.Tables("List3"),List3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList3) Is Nothing) Then
                Me.tableList3.InitVars
            End If
        End If
        Me.tableList4 = CType(MyBase.Tables("List4"),List4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList4) Is Nothing) Then
                Me.tableList4.InitVars
            End If
        End If
        Me.tableList5 = CType(MyBase.Tables("List5"),List5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList5) Is Nothing) Then
                Me.tableList5.InitVars
            End If
        End If
        Me.tableList6 = CType(MyBase.Tables("List6"),List6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList6) Is Nothing) Then
                Me.tableList6.InitVars
            End If
        End If
        Me.tableList7 = CType(MyBase.Tables("List7"),List7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList7) Is Nothing) Then
                Me.tableList7.InitVars
            End If
        End If
        Me.tableList8 = CType(MyBase.Tables("List8"),List8DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList8) Is Nothing) Then
                Me.tableList8.InitVars
            End If
        End If
        Me.tableList9 = CType(MyBase.Tables("List9"),List9DataTable)
        If (initTable = true) Then
            If (Not (Me.tableList9) Is Nothing) Then
                Me.tableList9.InitVars
            End If
        End If
        Me.tableSuburb = CType(MyBase.Tables("Suburb"),SuburbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuburb) Is Nothing) Then
                Me.tableSuburb.InitVars
            End If
        End If
        Me.tableMemos = CType(MyBase.Tables("Memos"),MemosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemos) Is Nothing) Then
                Me.tableMemos.InitVars
            End If
        End If
        Me.tableRecurrencePattern = CType(MyBase.Tables("RecurrencePattern"),RecurrencePatternDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecurrencePattern) Is Nothing) Then
                Me.tableRecurrencePattern.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableOptions = CType(MyBase.Tables("Options"),OptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOptions) Is Nothing) Then
                Me.tableOptions.InitVars
            End If
        End If
        Me.tableArchivedJobs = CType(MyBase.Tables("ArchivedJobs"),ArchivedJobsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArchivedJobs) Is Nothing) Then
                Me.tableArchivedJobs.InitVars
            End If
        End If
        Me.tableArchivedStatusHistory = CType(MyBase.Tables("ArchivedStatusHistory"),ArchivedStatusHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArchivedStatusHistory) Is Nothing) Then
                Me.tableArchivedStatusHistory.InitVars
            End If
        End If
        Me.tableRecurringJobs = CType(MyBase.Tables("RecurringJobs"),RecurringJobsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecurringJobs) Is Nothing) Then
                Me.tableRecurringJobs.InitVars
            End If
        End If
        Me.tableJobsStatusLinked = CType(MyBase.Tables("JobsStatusLinked"),JobsStatusLinkedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobsStatusLinked) Is Nothing) Then
                Me.tableJobsStatusLinked.InitVars
            End If
        End If
        Me.tableFormatStyles = CType(MyBase.Tables("FormatStyles"),FormatStylesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormatStyles) Is Nothing) Then
                Me.tableFormatStyles.InitVars
            End If
        End If
        Me.tableStatusHistory = CType(MyBase.Tables("StatusHistory"),StatusHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusHistory) Is Nothing) Then
                Me.tableStatusHistory.InitVars
            End If
        End If
        Me.tableBroadcastGroups = CType(MyBase.Tables("BroadcastGroups"),BroadcastGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBroadcastGroups) Is Nothing) Then
                Me.tableBroadcastGroups.InitVars
            End If
        End If
        Me.tablePrice = CType(MyBase.Tables("Price"),PriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrice) Is Nothing) Then
                Me.tablePrice.InitVars
            End If
        End If
        Me.tableWarnings = CType(MyBase.Tables("Warnings"),WarningsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWarnings) Is Nothing) Then
                Me.tableWarnings.InitVars
            End If
        End If
        Me.tableClientRating = CType(MyBase.Tables("ClientRating"),ClientRatingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientRating) Is Nothing) Then
                Me.tableClientRating.InitVars
            End If
        End If
        Me.tableClientStatus = CType(MyBase.Tables("ClientStatus"),ClientStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientStatus) Is Nothing) Then
                Me.tableClientStatus.InitVars
            End If
        End If
        Me.tableCreditRating = CType(MyBase.Tables("CreditRating"),CreditRatingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreditRating) Is Nothing) Then
                Me.tableCreditRating.InitVars
            End If
        End If
        Me.tableJobStatus = CType(MyBase.Tables("JobStatus"),JobStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobStatus) Is Nothing) Then
                Me.tableJobStatus.InitVars
            End If
        End If
        Me.tableLorrinixProperties = CType(MyBase.Tables("LorrinixProperties"),LorrinixPropertiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorrinixProperties) Is Nothing) Then
                Me.tableLorrinixProperties.InitVars
            End If
        End If
        Me.tableLorrinixObjects = CType(MyBase.Tables("LorrinixObjects"),LorrinixObjectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorrinixObjects) Is Nothing) Then
                Me.tableLorrinixObjects.InitVars
            End If
        End If
        Me.tableDispatchCentre = CType(MyBase.Tables("DispatchCentre"),DispatchCentreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDispatchCentre) Is Nothing) Then
                Me.tableDispatchCentre.InitVars
            End If
        End If
        Me.tableLock = CType(MyBase.Tables("Lock"),LockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLock) Is Nothing) Then
                Me.tableLock.InitVars
            End If
        End If
        Me.tableEngineType = CType(MyBase.Tables("EngineType"),EngineTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEngineType) Is Nothing) Then
                Me.tableEngineType.InitVars
            End If
        End If
        Me.relationrel_ArchivedJobsStatus = Me.Relations("rel_ArchivedJobsStatus")
        Me.relationrel_RecurringJobsPattern = Me.Relations("rel_RecurringJobsPattern")
        Me.relationrel_JobsStatus = Me.Relations("rel_JobsStatus")
        Me.relationrel_ClientsPrice = Me.Relations("rel_ClientsPrice")
        Me.relationrel_TypesPrice = Me.Relations("rel_TypesPrice")
        Me.relationClientsDispatchCentre = Me.Relations("ClientsDispatchCentre")
        Me.relationJobsDispatchCentre = Me.Relations("JobsDispatchCentre")
        Me.relationrel_BroadcastGroupLock = Me.Relations("rel_BroadcastGroupLock")
        Me.relationUsersDispatchCentre = Me.Relations("UsersDispatchCentre")
        Me.relationDispatchCentreLock = Me.Relations("DispatchCentreLock")
        Me.relationRecurringJobsDispatchCentre = Me.Relations("RecurringJobsDispatchCentre")
        Me.relationArchivedJobsDispatchCentre = Me.Relations("ArchivedJobsDispatchCentre")
    End Sub
    
End Class
