Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliCurrency2Null()
            Me(Me.tableClients.cliCurrency2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliCurrency3Null() As Boolean
            Return Me.IsNull(Me.tableClients.cliCurrency3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliCurrency3Null()
            Me(Me.tableClients.cliCurrency3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliDate1Null() As Boolean
            Return Me.IsNull(Me.tableClients.cliDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliDate1Null()
            Me(Me.tableClients.cliDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliDate2Null() As Boolean
            Return Me.IsNull(Me.tableClients.cliDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliDate2Null()
            Me(Me.tableClients.cliDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliDate3Null() As Boolean
            Return Me.IsNull(Me.tableClients.cliDate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliDate3Null()
            Me(Me.tableClients.cliDate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliCustomIDNull() As Boolean
            Return Me.IsNull(Me.tableClients.cliCustomIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliCustomIDNull()
            Me(Me.tableClients.cliCustomIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliDefaultVehicleNull() As Boolean
            Return Me.IsNull(Me.tableClients.cliDefaultVehicleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliDefaultVehicleNull()
            Me(Me.tableClients.cliDefaultVehicleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliSuburb1Null() As Boolean
            Return Me.IsNull(Me.tableClients.cliSuburb1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliSuburb1Null()
            Me(Me.tableClients.cliSuburb1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliSuburb2Null() As Boolean
            Return Me.IsNull(Me.tableClients.cliSuburb2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliSuburb2Null()
            Me(Me.tableClients.cliSuburb2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliDefaultVehicle2Null() As Boolean
            Return Me.IsNull(Me.tableClients.cliDefaultVehicle2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliDefaultVehicle2Null()
            Me(Me.tableClients.cliDefaultVehicle2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliSendEmailNull() As Boolean
            Return Me.IsNull(Me.tableClients.cliSendEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliSendEmailNull()
            Me(Me.tableClients.cliSendEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliEmailNull() As Boolean
            Return Me.IsNull(Me.tableClients.cliEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliEmailNull()
            Me(Me.tableClients.cliEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscliDispatchCentreRIDNull() As Boolean
            Return Me.IsNull(Me.tableClients.cliDispatchCentreRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcliDispatchCentreRIDNull()
            Me(Me.tableClients.cliDispatchCentreRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPriceRows() As PriceRow()
            If (Me.Table.ChildRelations("rel_ClientsPrice") Is Nothing) Then
                Return New PriceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("rel_ClientsPrice")),PriceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RecurringJobsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRecurringJobs As RecurringJobsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecurringJobs = CType(Me.Table,RecurringJobsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobJobRID() As Integer
            Get
                Return CType(Me(Me.tableRecurringJobs.jobJobRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecurringJobs.jobJobRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobJobNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobJobNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobJobNumber' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobJobNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobClientRef' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromClient' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToClient' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPaymentBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobPaymentByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPaymentBy' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobPaymentByColumn) = value
            End Set
        End Property
        
        Friend Sub SyncJobRecordData(ByVal jobDetail As DispatchGateJobRecord)
            Try
                With jobDetail
                    Me.jobAccAction = .jobAccAction
                    
                    If (Not (.jobAccountNumber) Is Nothing) Then
                        Me.jobAccountNumber = .jobAccountNumber
                    Else
                        Me.jobAccountNumber = String.Empty
                    End If
                    
                    If (Not (.jobClientRef) Is Nothing) Then
                        Me.jobClientRef = .jobClientRef
                    Else
                        Me.jobClientRef = String.Empty
                    End If
                    
                    Me.jobClientRID = .jobClientRID
                    Me.jobCost = .jobCost
                    Me.jobCurrency1 = .jobCurrency1
                    Me.jobCurrency2 = .jobCurrency2
                    Me.jobCurrency3 = .jobCurrency3
                    Me.jobCurrency4 = .jobCurrency4
                    Me.jobCurrency5 = .jobCurrency5
                    Me.jobCurrency6 = .jobCurrency6
                    
                    If (Not (.jobCustomID) Is Nothing) Then
                        Me.jobCustomID = .jobCustomID
                    Else
                        Me.jobCustomID = String.Empty
                    End If
                    
                    If .jobDate1.HasValue Then
                        Me.jobDate1 = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDate1))
                    Else
                        Me.SetjobDate1Null()
                    End If
                    
                    If .jobDate2.HasValue Then
                        Me.jobDate2 = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDate2))
                    Else
                        Me.SetjobDate2Null()
                    End If
                    
                    If .jobDate3.HasValue Then
                        Me.jobDate3 = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDate3))
                    Else
                        Me.SetjobDate3Null()
                    End If
                    
                    If .jobDateTime1.HasValue Then
                        Me.jobDateTime1 = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDateTime1))
                    Else
                        Me.SetjobDateTime1Null()
                    End If
                    
                    If .jobDateTime2.HasValue Then
                        Me.jobDateTime2 = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDateTime2))
                    Else
                        Me.SetjobDateTime2Null()
                    End If
                    
                    If .jobDateTime3.HasValue Then
                        Me.jobDateTime3 = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDateTime3))
                    Else
                        Me.SetjobDateTime3Null()
                    End If
                    
                    If .jobDTDispatch.HasValue Then
                        Me.jobDTDispatch = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTDispatch))
                    Else
                        Me.SetjobDTDispatchNull()
                    End If
                    
                    If .jobDTEndTime.HasValue Then
                        Me.jobDTEndTime = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTEndTime))
                    Else
                        Me.SetjobDTEndTimeNull()
                    End If
                    
                    If .jobDTJobAccepted.HasValue Then
                        Me.jobDTJobAccepted = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTJobAccepted))
                    Else
                        Me.SetjobDTJobAcceptedNull()
                    End If
                    
                    If .jobDTJobClosed.HasValue Then
                        Me.jobDTJobClosed = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTJobClosed))
                    Else
                        Me.SetjobDTJobClosedNull()
                    End If
                    
                    If .jobDTJobComplete.HasValue Then
                        Me.jobDTJobComplete = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTJobComplete))
                    Else
                        Me.SetjobDTJobCompleteNull()
                    End If
                    
                    If .jobDTJobReceived.HasValue Then
                        Me.jobDTJobReceived = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTJobReceived))
                    Else
                        Me.SetjobDTJobReceivedNull()
                    End If
                    
                    If .jobDTJobStarted.HasValue Then
                        Me.jobDTJobStarted = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTJobStarted))
                    Else
                        Me.SetjobDTJobStartedNull()
                    End If
                    
                    If .jobDTLatestStatus.HasValue Then
                        Me.jobDTLatestStatus = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTLatestStatus))
                    Else
                        Me.SetjobDTLatestStatusNull()
                    End If
                    
                    If .jobDTNewJob.HasValue Then
                        Me.jobDTNewJob = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTNewJob))
                    Else
                        Me.SetjobDTNewJobNull()
                    End If
                    
                    If .jobDTPendingDispatch.HasValue Then
                        Me.jobDTPendingDispatch = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTPendingDispatch))
                    Else
                        Me.SetjobDTPendingDispatchNull()
                    End If
                    
                    If .jobDTRequired.HasValue Then
                        Me.jobDTRequired = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTRequired))
                    Else
                        Me.SetjobDTRequiredNull()
                    End If
                    
                    If .jobDTScheduledTime.HasValue Then
                        Me.jobDTScheduledTime = modDispatchGateUtilities.DateStripMilliseconds(CDate(.jobDTScheduledTime))
                    Else
                        Me.SetjobDTScheduledTimeNull()
                    End If
                    
                    Me.jobEmailStatus = .jobEmailStatus
                    Me.jobExportStatus = .jobExportStatus
                    
                    If (Not (.jobFromAddressLine1) Is Nothing) Then
                        Me.jobFromAddressLine1 = .jobFromAddressLine1
                    Else
                        Me.jobFromAddressLine1 = String.Empty
                    End If
                    
                    If (Not (.jobFromAddressLine2) Is Nothing) Then
                        Me.jobFromAddressLine2 = .jobFromAddressLine2
                    Else
                        Me.jobFromAddressLine2 = String.Empty
                    End If
                    
                    If (Not (.jobFromCity) Is Nothing) Then
                        Me.jobFromCity = .jobFromCity
                    Else
                        Me.jobFromCity = String.Empty
                    End If
                    
                    If (Not (.jobFromClient) Is Nothing) Then
                        Me.jobFromClient = .jobFromClient
                    Else
                        Me.jobFromClient = String.Empty
                    End If
                    
                    If (Not (.jobFromContactMob) Is Nothing) Then
                        Me.jobFromContactMob = .jobFromContactMob
                    Else
                        Me.jobFromContactMob = String.Empty
                    End If
                    
                    If (Not (.jobFromContactName) Is Nothing) Then
                        Me.jobFromContactName = .jobFromContactName
                    Else
                        Me.jobFromContactName = String.Empty
                    End If
                    
                    If (Not (.jobFromContactTel) Is Nothing) Then
                        Me.jobFromContactTel = .jobFromContactTel
                    Else
                        Me.jobFromContactTel = String.Empty
                    End If
                    
                    If (Not (.jobFromSuburb) Is Nothing) Then
                        Me.jobFromSuburb = .jobFromSuburb
                    Else
                        Me.jobFromSuburb = String.Empty
                    End If
                    
                    If (Not (.jobGroup) Is Nothing) Then
                        Me.jobGroup = .jobGroup
                    Else
                        Me.jobGroup = String.Empty
                    End If
                    
                    If (Not (.jobInvoiceRef) Is Nothing) Then
                        Me.jobInvoiceRef = .jobInvoiceRef
                    Else
                        Me.jobInvoiceRef = String.Empty
                    End If
                    
                    Me.jobJobNumber = .jobJobNumber
                    
                    If (Not (.jobList1) Is Nothing) Then
                        Me.jobList1 = .jobList1
                    Else
                        Me.jobList1 = String.Empty
                    End If
                    
                    If (Not (.jobList2) Is Nothing) Then
                        Me.jobList2 = .jobList2
                    Else
                        Me.jobList2 = String.Empty
                    End If
                    
                    If (Not (.jobList3) Is Nothing) Then
                        Me.jobList3 = .jobList3
                    Else
                        Me.jobList3 = String.Empty
                    End If
                    
                    If (Not (.jobList4) Is Nothing) Then
                        Me.jobList4 = .jobList4
                    Else
                        Me.jobList4 = String.Empty
                    End If
                    
                    If (Not (.jobList5) Is Nothing) Then
                        Me.jobList5 = .jobList5
                    Else
                        Me.jobList5 = String.Empty
                    End If
                    
                    If (Not (.jobList6) Is Nothing) Then
                        Me.jobList6 = .jobList6
                    Else
                        Me.jobList6 = String.Empty
                    End If
                    
                    If (Not (.jobList7) Is Nothing) Then
                        Me.jobList7 = .jobList7
                    Else
                        Me.jobList7 = String.Empty
                    End If
                    
                    If (Not (.jobList8) Is Nothing) Then
                        Me.jobList8 = .jobList8
                    Else
                        Me.jobList8 = String.Empty
                    End If
                    
                    If (Not (.jobList9) Is Nothing) Then
                        Me.jobList9 = .jobList9
                    Else
                        Me.jobList9 = String.Empty
                    End If
                    
                    If (Not (.jobLog) Is Nothing) Then
                        Me.jobLog = .jobLog
                    Else
                        Me.jobLog = String.Empty
                    End If
                    
                    If (Not (.jobMemo1) Is Nothing) Then
                        Me.jobMemo1 = .jobMemo1
                    Else
                        Me.jobMemo1 = String.Empty
                    End If
                    
                    If (Not (.jobNotes) Is Nothing) Then
                        Me.jobNotes = .jobNotes
                    Else
                        Me.jobNotes = String.Empty
                    End If
                    
                    Me.jobNumericLong1 = .jobNumericLong1
                    Me.jobNumericLong2 = .jobNumericLong2
                    Me.jobNumericLong3 = .jobNumericLong3
                    Me.jobNumericLong4 = .jobNumericLong4
                    Me.jobNumericLong5 = .jobNumericLong5
                    Me.jobNumericLong6 = .jobNumericLong6
                    Me.jobNumericLong7 = .jobNumericLong7
                    Me.jobNumericLong8 = .jobNumericLong8
                    Me.jobNumericLong9 = .jobNumericLong9
                    Me.jobNumericSng1 = .jobNumericSng1
                    Me.jobNumericSng2 = .jobNumericSng2
                    Me.jobNumericSng3 = .jobNumericSng3
                    Me.jobNumericSng4 = .jobNumericSng4
                    Me.jobNumericSng5 = .jobNumericSng5
                    Me.jobNumericSng6 = .jobNumericSng6
                    Me.jobNumericSng7 = .jobNumericSng7
                    Me.jobNumericSng8 = .jobNumericSng8
                    Me.jobNumericSng9 = .jobNumericSng9
                    
                    If (Not (.jobPaymentBy) Is Nothing) Then
                        Me.jobPaymentBy = .jobPaymentBy
                    Else
                        Me.jobPaymentBy = String.Empty
                    End If
                    
                    If (Not (.jobPO) Is Nothing) Then
                        Me.jobPO = .jobPO
                    Else
                        Me.jobPO = String.Empty
                    End If
                    
                    If (Not (.jobProducts) Is Nothing) Then
                        Me.jobProducts = .jobProducts
                    Else
                        Me.jobProducts = String.Empty
                    End If
                    
                    If (Not (.jobPS) Is Nothing) Then
                        Me.jobPS = .jobPS
                    Else
                        Me.jobPS = String.Empty
                    End If
                    
                    If (Not (.jobRep) Is Nothing) Then
                        Me.jobRep = .jobRep
                    Else
                        Me.jobRep = String.Empty
                    End If
                    
                    If (Not (.jobResponseTime) Is Nothing) Then
                        Me.jobResponseTime = .jobResponseTime
                    Else
                        Me.jobResponseTime = String.Empty
                    End If
                    
                    If (Not (.jobSiteAddress) Is Nothing) Then
                        Me.jobSiteAddress = .jobSiteAddress
                    Else
                        Me.jobSiteAddress = String.Empty
                    End If
                    
                    Me.jobSusRID = .jobSusRID
                    
                    If (Not (.jobTenantName) Is Nothing) Then
                        Me.jobTenantName = .jobTenantName
                    Else
                        Me.jobTenantName = String.Empty
                    End If
                    
                    If (Not (.jobTenantPhone) Is Nothing) Then
                        Me.jobTenantPhone = .jobTenantPhone
                    Else
                        Me.jobTenantPhone = String.Empty
                    End If
                    
                    If (Not (.jobText1) Is Nothing) Then
                        Me.jobText1 = .jobText1
                    Else
                        Me.jobText1 = String.Empty
                    End If
                    
                    If (Not (.jobText2) Is Nothing) Then
                        Me.jobText2 = .jobText2
                    Else
                        Me.jobText2 = String.Empty
                    End If
                    
                    If (Not (.jobText3) Is Nothing) Then
                        Me.jobText3 = .jobText3
                    Else
                        Me.jobText3 = String.Empty
                    End If
                    
                    If (Not (.jobText4) Is Nothing) Then
                        Me.jobText4 = .jobText4
                    Else
                        Me.jobText4 = String.Empty
                    End If
                    
                    If (Not (.jobText5) Is Nothing) Then
                        Me.jobText5 = .jobText5
                    Else
                        Me.jobText5 = String.Empty
                    End If
                    
                    If (Not (.jobText6) Is Nothing) Then
                        Me.jobText6 = .jobText6
                    Else
                        Me.jobText6 = String.Empty
                    End If
                    
                    If (Not (.jobText7) Is Nothing) Then
                        Me.jobText7 = .jobText7
                    Else
                        Me.jobText7 = String.Empty
                    End If
                    
                    If (Not (.jobText8) Is Nothing) Then
                        Me.jobText8 = .jobText8
                    Else
                        Me.jobText8 = String.Empty
                    End If
                    
                    If (Not (.jobText9) Is Nothing) Then
                        Me.jobText9 = .jobText9
                    Else
                        Me.jobText9 = String.Empty
                    End If
                    
                    If (Not (.jobToAddressLine1) Is Nothing) Then
                        Me.jobToAddressLine1 = .jobToAddressLine1
                    Else
                        Me.jobToAddressLine1 = String.Empty
                    End If
                    
                    If (Not (.jobToAddressLine2) Is Nothing) Then
                        Me.jobToAddressLine2 = .jobToAddressLine2
                    Else
                        Me.jobToAddressLine2 = String.Empty
                    End If
                    
                    If (Not (.jobToCity) Is Nothing) Then
                        Me.jobToCity = .jobToCity
                    Else
                        Me.jobToCity = String.Empty
                    End If
                    
                    If (Not (.jobToClient) Is Nothing) Then
                        Me.jobToClient = .jobToClient
                    Else
                        Me.jobToClient = String.Empty
                    End If
                    
                    If (Not (.jobToContactMob) Is Nothing) Then
                        Me.jobToContactMob = .jobToContactMob
                    Else
                        Me.jobToContactMob = String.Empty
                    End If
                    
                    If (Not (.jobToContactName) Is Nothing) Then
                        Me.jobToContactName = .jobToContactName
                    Else
                        Me.jobToContactName = String.Empty
                    End If
                    
                    If (Not (.jobToContactTel) Is Nothing) Then
                        Me.jobToContactTel = .jobToContactTel
                    Else
                        Me.jobToContactTel = String.Empty
                    End If
                    
                    If (Not (.jobToSuburb) Is Nothing) Then
                        Me.jobToSuburb = .jobToSuburb
                    Else
                        Me.jobToSuburb = String.Empty
                    End If
                    
                    If (Not (.jobType) Is Nothing) Then
                        Me.jobType = .jobType
                    Else
                        Me.jobType = String.Empty
                    End If
                    
                    If (Not (.jobVehicle) Is Nothing) Then
                        Me.jobVehicle = .jobVehicle
                    Else
                        Me.jobVehicle = String.Empty
                    End If
                    
                    Me.jobYesNo1 = .jobYesNo1
                    Me.jobYesNo2 = .jobYesNo2
                    Me.jobYesNo3 = .jobYesNo3
                    Me.jobYesNo4 = .jobYesNo4
                    Me.jobYesNo5 = .jobYesNo5
                    Me.jobYesNo6 = .jobYesNo6
                    Me.jobZonRID = .jobZonRID
                    
                    Me.jobVehicleOrder = .jobVehicleOrder
                    
                    If (Not (.jobEmailAddress) Is Nothing) Then
                        Me.jobEmailAddress = .jobEmailAddress
                    Else
                        Me.jobEmailAddress = String.Empty
                    End If
                    
                    If (Not (.jobToPostCode) Is Nothing) Then
                        Me.jobToPostCode = .jobToPostCode
                    Else
                        Me.jobToPostCode = String.Empty
                    End If
                    
                    If (Not (.jobToState) Is Nothing) Then
                        Me.jobToState = .jobToState
                    Else
                        Me.jobToState = String.Empty
                    End If
                    
                    If (Not (.jobToCountry) Is Nothing) Then
                        Me.jobToCountry = .jobToCountry
                    Else
                        Me.jobToCountry = String.Empty
                    End If
                    
                    If (Not (.jobFromPostCode) Is Nothing) Then
                        Me.jobFromPostCode = .jobFromPostCode
                    Else
                        Me.jobFromPostCode = String.Empty
                    End If
                    
                    If (Not (.jobFromState) Is Nothing) Then
                        Me.jobFromState = .jobFromState
                    Else
                        Me.jobFromState = String.Empty
                    End If
                    
                    If (Not (.jobFromCountry) Is Nothing) Then
                        Me.jobFromCountry = .jobFromCountry
                    Else
                        Me.jobFromCountry = String.Empty
                    End If
                    
                    Me.jobDispatchCentreRID = .jobDispatchCentreRID
                End With

            Catch ex As Exception
                LogException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                Throw
            End Try
        End Sub
    End Class
    
End Class
