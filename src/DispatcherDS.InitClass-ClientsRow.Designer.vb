Option Strict Off
Option Explicit On


Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DispatcherDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DispatcherDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableJobs = New JobsDataTable()
        MyBase.Tables.Add(Me.tableJobs)
        Me.tableTypes = New TypesDataTable()
        MyBase.Tables.Add(Me.tableTypes)
        Me.tableVehicles = New VehiclesDataTable()
        MyBase.Tables.Add(Me.tableVehicles)
        Me.tableClients = New ClientsDataTable()
        MyBase.Tables.Add(Me.tableClients)
        Me.tableZones = New ZonesDataTable()
        MyBase.Tables.Add(Me.tableZones)
        Me.tableCity = New CityDataTable()
        MyBase.Tables.Add(Me.tableCity)
        Me.tableList1 = New List1DataTable()
        MyBase.Tables.Add(Me.tableList1)
        Me.tableList2 = New List2DataTable()
        MyBase.Tables.Add(Me.tableList2)
        Me.tableList3 = New List3DataTable()
        MyBase.Tables.Add(Me.tableList3)
        Me.tableList4 = New List4DataTable()
        MyBase.Tables.Add(Me.tableList4)
        Me.tableList5 = New List5DataTable()
        MyBase.Tables.Add(Me.tableList5)
        Me.tableList6 = New List6DataTable()
        MyBase.Tables.Add(Me.tableList6)
        Me.tableList7 = New List7DataTable()
        MyBase.Tables.Add(Me.tableList7)
        Me.tableList8 = New List8DataTable()
        MyBase.Tables.Add(Me.tableList8)
        Me.tableList9 = New List9DataTable()
        MyBase.Tables.Add(Me.tableList9)
        Me.tableSuburb = New SuburbDataTable()
        MyBase.Tables.Add(Me.tableSuburb)
        Me.tableMemos = New MemosDataTable()
        MyBase.Tables.Add(Me.tableMemos)
        Me.tableRecurrencePattern = New RecurrencePatternDataTable()
        MyBase.Tables.Add(Me.tableRecurrencePattern)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableOptions = New OptionsDataTable()
        MyBase.Tables.Add(Me.tableOptions)
        Me.tableArchivedJobs = New ArchivedJobsDataTable()
        MyBase.Tables.Add(Me.tableArchivedJobs)
        Me.tableArchivedStatusHistory = New ArchivedStatusHistoryDataTable()
        MyBase.Tables.Add(Me.tableArchivedStatusHistory)
        Me.tableRecurringJobs = New RecurringJobsDataTable()
        MyBase.Tables.Add(Me.tableRecurringJobs)
        Me.tableJobsStatusLinked = New JobsStatusLinkedDataTable()
        MyBase.Tables.Add(Me.tableJobsStatusLinked)
        Me.tableFormatStyles = New FormatStylesDataTable()
        MyBase.Tables.Add(Me.tableFormatStyles)
        Me.tableStatusHistory = New StatusHistoryDataTable()
        MyBase.Tables.Add(Me.tableStatusHistory)
        Me.tableBroadcastGroups = New BroadcastGroupsDataTable()
        MyBase.Tables.Add(Me.tableBroadcastGroups)
        Me.tablePrice = New PriceDataTable()
        MyBase.Tables.Add(Me.tablePrice)
        Me.tableWarnings = New WarningsDataTable()
        MyBase.Tables.Add(Me.tableWarnings)
        Me.tableClientRating = New ClientRatingDataTable()
        MyBase.Tables.Add(Me.tableClientRating)
        Me.tableClientStatus = New ClientStatusDataTable()
        MyBase.Tables.Add(Me.tableClientStatus)
        Me.tableCreditRating = New CreditRatingDataTable()
        MyBase.Tables.Add(Me.tableCreditRating)
        Me.tableJobStatus = New JobStatusDataTable()
        MyBase.Tables.Add(Me.tableJobStatus)
        Me.tableLorrinixProperties = New LorrinixPropertiesDataTable()
        MyBase.Tables.Add(Me.tableLorrinixProperties)
        Me.tableLorrinixObjects = New LorrinixObjectsDataTable()
        MyBase.Tables.Add(Me.tableLorrinixObjects)
        Me.tableDispatchCentre = New DispatchCentreDataTable()
        MyBase.Tables.Add(Me.tableDispatchCentre)
        Me.tableLock = New LockDataTable()
        MyBase.Tables.Add(Me.tableLock)
        Me.tableEngineType = New EngineTypeDataTable()
        MyBase.Tables.Add(Me.tableEngineType)
        Me.relationrel_ArchivedJobsStatus = New Global.System.Data.DataRelation("rel_ArchivedJobsStatus", New Global.System.Data.DataColumn() {Me.tableArchivedJobs.jobJobRIDColumn}, New Global.System.Data.DataColumn() {Me.tableArchivedStatusHistory.sthJobRIDColumn}, false)
        Me.Relations.Add(Me.relationrel_ArchivedJobsStatus)
        Me.relationrel_RecurringJobsPattern = New Global.System.Data.DataRelation("rel_RecurringJobsPattern", New Global.System.Data.DataColumn() {Me.tableRecurringJobs.jobJobRIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecurrencePattern.repJobRIDColumn}, false)
        Me.Relations.Add(Me.relationrel_RecurringJobsPattern)
        Me.relationrel_JobsStatus = New Global.System.Data.DataRelation("rel_JobsStatus", New Global.System.Data.DataColumn() {Me.tableJobs.jobJobRIDColumn}, New Global.System.Data.DataColumn() {Me.tableStatusHistory.sthJobRIDColumn}, false)
        Me.Relations.Add(Me.relationrel_JobsStatus)
        Me.relationrel_ClientsPrice = New Global.System.Data.DataRelation("rel_ClientsPrice", New Global.System.Data.DataColumn() {Me.tableClients.cliClientRIDColumn}, New Global.System.Data.DataColumn() {Me.tablePrice.prcClientRIDColumn}, false)
        Me.Relations.Add(Me.relationrel_ClientsPrice)
        Me.relationrel_TypesPrice = New Global.System.Data.DataRelation("rel_TypesPrice", New Global.System.Data.DataColumn() {Me.tableTypes.typTypeRIDColumn}, New Global.System.Data.DataColumn() {Me.tablePrice.prcTypeRIDColumn}, false)
        Me.Relations.Add(Me.relationrel_TypesPrice)
        Me.relationClientsDispatchCentre = New Global.System.Data.DataRelation("ClientsDispatchCentre", New Global.System.Data.DataColumn() {Me.tableDispatchCentre.dcrRIDColumn}, New Global.System.Data.DataColumn() {Me.tableClients.cliDispatchCentreRIDColumn}, false)
        Me.Relations.Add(Me.relationClientsDispatchCentre)
        Me.relationJobsDispatchCentre = New Global.System.Data.DataRelation("JobsDispatchCentre", New Global.System.Data.DataColumn() {Me.tableDispatchCentre.dcrRIDColumn}, New Global.System.Data.DataColumn() {Me.tableJobs.jobDispatchCentreRIDColumn}, false)
        Me.Relations.Add(Me.relationJobsDispatchCentre)
        Me.relationrel_BroadcastGroupLock = New Global.System.Data.DataRelation("rel_BroadcastGroupLock", New Global.System.Data.DataColumn() {Me.tableBroadcastGroups.bcgRIDColumn}, New Global.System.Data.DataColumn() {Me.tableLock.locNoneBcgRIDColumn}, false)
        Me.Relations.Add(Me.relationrel_BroadcastGroupLock)
        Me.relationUsersDispatchCentre = New Global.System.Data.DataRelation("UsersDispatchCentre", New Global.System.Data.DataColumn() {Me.tableDispatchCentre.dcrRIDColumn}, New Global.System.Data.DataColumn() {Me.tableUsers.usrDispatchCentreRIDColumn}, false)
        Me.Relations.Add(Me.relationUsersDispatchCentre)
        Me.relationDispatchCentreLock = New Global.System.Data.DataRelation("DispatchCentreLock", New Global.System.Data.DataColumn() {Me.tableDispatchCentre.dcrRIDColumn}, New Global.System.Data.DataColumn() {Me.tableLock.locDispatchCentreRIDColumn}, false)
        Me.Relations.Add(Me.relationDispatchCentreLock)
        Me.relationRecurringJobsDispatchCentre = New Global.System.Data.DataRelation("RecurringJobsDispatchCentre", New Global.System.Data.DataColumn() {Me.tableDispatchCentre.dcrRIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecurringJobs.jobDispatchCentreRIDColumn}, false)
        Me.Relations.Add(Me.relationRecurringJobsDispatchCentre)
        Me.relationArchivedJobsDispatchCentre = New Global.System.Data.DataRelation("ArchivedJobsDispatchCentre", New Global.System.Data.DataColumn() {Me.tableDispatchCentre.dcrRIDColumn}, New Global.System.Data.DataColumn() {Me.tableArchivedJobs.jobDispatchCentreRIDColumn}, false)
        Me.Relations.Add(Me.relationArchivedJobsDispatchCentre)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJobs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClients() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList8() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList9() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSuburb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMemos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRecurrencePattern() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOptions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeArchivedJobs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeArchivedStatusHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRecurringJobs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJobsStatusLinked() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFormatStyles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStatusHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBroadcastGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWarnings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClientRating() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClientStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCreditRating() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJobStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLorrinixProperties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLorrinixObjects() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDispatchCentre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEngineType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DispatcherDS = New DispatcherDS()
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
    
    Partial Public Class ClientsRow
        Inherits Global.System.Data.DataRow
        
        Private tableClients As ClientsDataTable
        
        Friend Sub SyncClientRecordData(ByVal client as DispatchGateClient)
            Try
                Me.BeginEdit()
                With client
                    
                    If (.cliAccountNumber IsNot Nothing) Then
                        Me.cliAccountNumber = .cliAccountNumber
                    Else
                        Me.cliAccountNumber = String.Empty
                    End If
                    If (.cliClientRating IsNot Nothing) Then
                        Me.cliClientRating = .cliClientRating
                    Else
                        Me.cliClientRating = String.Empty
                    End If
                    If (.cliClientStatus IsNot Nothing) Then
                        Me.cliClientStatus = .cliClientStatus
                    Else
                        Me.cliClientStatus = String.Empty
                    End If
                    If (.cliCompany IsNot Nothing) Then
                        Me.cliCompany = .cliCompany
                    Else
                        Me.cliCompany = String.Empty
                    End If
                    If (.cliContact IsNot Nothing) Then
                        Me.cliContact = .cliContact
                    Else
                        Me.cliContact = String.Empty
                    End If
                    If (.cliContactFax IsNot Nothing) Then
                        Me.cliContactFax = .cliContactFax
                    Else
                        Me.cliContactFax = String.Empty
                    End If
                    If (.cliContactMobile IsNot Nothing) Then
                        Me.cliContactMobile = .cliContactMobile
                    Else
                        Me.cliContactMobile = String.Empty
                    End If
                    If (.cliContactTel IsNot Nothing) Then
                        Me.cliContactTel = .cliContactTel
                    Else
                        Me.cliContactTel = String.Empty
                    End If
                    If (.cliCountry1 IsNot Nothing) Then
                        Me.cliCountry1 = .cliCountry1
                    Else
                        Me.cliCountry1 = String.Empty
                    End If
                    If (.cliCountry2 IsNot Nothing) Then
                        Me.cliCountry2 = .cliCountry2
                    Else
                        Me.cliCountry2 = String.Empty
                    End If
                    If (.cliCreditRating IsNot Nothing) Then
                        Me.cliCreditRating = .cliCreditRating
                    Else
                        Me.cliCreditRating = String.Empty
                    End If
                    
                    Me.cliCurrency1 = .cliCurrency1
                    Me.cliCurrency2 = .cliCurrency2
                    Me.cliCurrency3 = .cliCurrency3
                    If (.cliCustomID IsNot Nothing) Then
                        Me.cliCustomID = .cliCustomID
                    Else
                        Me.cliCustomID = String.Empty
                    End If
                    
                    If (.cliDate1.HasValue) Then
                        Me.cliDate1 = DateStripMilliseconds(CDate(.cliDate1))
                    Else
                        Me.SetcliDate1Null()
                    End If
                    
                    If (.cliDate2.HasValue) Then
                        Me.cliDate2 = DateStripMilliseconds(CDate(.cliDate2))
                    Else
                        Me.SetcliDate2Null()
                    End If
                    
                    If (.cliDate3.HasValue) Then
                        Me.cliDate3 = DateStripMilliseconds(CDate(.cliDate3))
                    Else
                        Me.SetcliDate3Null()
                    End If
                    
                    If (.cliDefaultVehicle IsNot Nothing) Then
                        Me.cliDefaultVehicle = .cliDefaultVehicle
                    Else
                        Me.cliDefaultVehicle = String.Empty
                    End If
                    If (.cliDefaultVehicle2 IsNot Nothing) Then
                        Me.cliDefaultVehicle2 = .cliDefaultVehicle2
                    Else
                        Me.cliDefaultVehicle2 = String.Empty
                    End If
                    If (.cliEmail IsNot Nothing) Then
                        Me.cliEmail = .cliEmail
                    Else
                        Me.cliEmail = String.Empty
                    End If
                    If (.cliInvoiceAddress1 IsNot Nothing) Then
                        Me.cliInvoiceAddress1 = .cliInvoiceAddress1
                    Else
                        Me.cliInvoiceAddress1 = String.Empty
                    End If
                    If (.cliInvoiceAddress2 IsNot Nothing) Then
                        Me.cliInvoiceAddress2 = .cliInvoiceAddress2
                    Else
                        Me.cliInvoiceAddress2 = String.Empty
                    End If
                    If (.cliInvoiceCity IsNot Nothing) Then
                        Me.cliInvoiceCity = .cliInvoiceCity
                    Else
                        Me.cliInvoiceCity = String.Empty
                    End If
                    If (.cliLastInvoiceNumber IsNot Nothing) Then
                        Me.cliLastInvoiceNumber = .cliLastInvoiceNumber
                    Else
                        Me.cliLastInvoiceNumber = String.Empty
                    End If
                    If (.cliMemo IsNot Nothing) Then
                        Me.cliMemo = .cliMemo
                    Else
                        Me.cliMemo = String.Empty
                    End If
                    If (.cliPhysicalAddress1 IsNot Nothing) Then
                        Me.cliPhysicalAddress1 = .cliPhysicalAddress1
                    Else
                        Me.cliPhysicalAddress1 = String.Empty
                    End If
                    If (.cliPhysicalAddress2 IsNot Nothing) Then
                        Me.cliPhysicalAddress2 = .cliPhysicalAddress2
                    Else
                        Me.cliPhysicalAddress2 = String.Empty
                    End If
                    If (.cliPhysicalCity IsNot Nothing) Then
                        Me.cliPhysicalCity = .cliPhysicalCity
                    Else
                        Me.cliPhysicalCity = String.Empty
                    End If
                    If (.cliPostCode1 IsNot Nothing) Then
                        Me.cliPostCode1 = .cliPostCode1
                    Else
                        Me.cliPostCode1 = String.Empty
                    End If
                    If (.cliPostCode2 IsNot Nothing) Then
                        Me.cliPostCode2 = .cliPostCode2
                    Else
                        Me.cliPostCode2 = String.Empty
                    End If
                    
                    Me.cliSendEmail = .cliSendEmail
                    Me.cliSpecialRate1 = .cliSpecialRate1
                    Me.cliSpecialRate2 = .cliSpecialRate2
                    Me.cliSpecialRate3 = .cliSpecialRate3
                    If (.cliState1 IsNot Nothing) Then
                        Me.cliState1 = .cliState1
                    Else
                        Me.cliState1 = String.Empty
                    End If
                    If (.cliState2 IsNot Nothing) Then
                        Me.cliState2 = .cliState2
                    Else
                        Me.cliState2 = String.Empty
                    End If
                    If (.cliSuburb1 IsNot Nothing) Then
                        Me.cliSuburb1 = .cliSuburb1
                    Else
                        Me.cliSuburb1 = String.Empty
                    End If
                    If (.cliSuburb2 IsNot Nothing) Then
                        Me.cliSuburb2 = .cliSuburb2
                    Else
                        Me.cliSuburb2 = String.Empty
                    End If
                    If (.cliText1 IsNot Nothing) Then
                        Me.cliText1 = .cliText1
                    Else
                        Me.cliText1 = String.Empty
                    End If
                    If (.cliText2 IsNot Nothing) Then
                        Me.cliText2 = .cliText2
                    Else
                        Me.cliText2 = String.Empty
                    End If
                    If (.cliText3 IsNot Nothing) Then
                        Me.cliText3 = .cliText3
                    Else
                        Me.cliText3 = String.Empty
                    End If
                    
                    Me.cliYesNo1 = .cliYesNo1
                    Me.cliYesNo2 = .cliYesNo2
                    Me.cliYesNo3 = .cliYesNo3
                    
                    Me.cliZonRID = .cliZonRID
                    Me.cliDispatchCentreRID = .cliDispatchCentreRID
                    
                End With
                Me.EndEdit()
            Catch ex As Exception
                Me.CancelEdit()
                LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                Throw
            End Try
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClients = CType(Me.Table,ClientsDataTable)
        End Sub
        
    End Class
    
End Class
