Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsStatusLinkedDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobsStatusLinkedRow)
        
        Private columnjobJobRID As Global.System.Data.DataColumn
        
        Private columnjobJobNumber As Global.System.Data.DataColumn
        
        Private columnjobClientRef As Global.System.Data.DataColumn
        
        Private columnjobFromClient As Global.System.Data.DataColumn
        
        Private columnjobToClient As Global.System.Data.DataColumn
        
        Private columnjobPaymentBy As Global.System.Data.DataColumn
        
        Private columnjobCost As Global.System.Data.DataColumn
        
        Private columnjobVehicle As Global.System.Data.DataColumn
        
        Private columnjobType As Global.System.Data.DataColumn
        
        Private columnjobNotes As Global.System.Data.DataColumn
        
        Private columnjobRep As Global.System.Data.DataColumn
        
        Private columnjobSusRID As Global.System.Data.DataColumn
        
        Private columnjobZonRID As Global.System.Data.DataColumn
        
        Private columnjobDTScheduledTime As Global.System.Data.DataColumn
        
        Private columnjobDTNewJob As Global.System.Data.DataColumn
        
        Private columnjobDTPendingDispatch As Global.System.Data.DataColumn
        
        Private columnjobDTJobReceived As Global.System.Data.DataColumn
        
        Private columnjobDTJobStarted As Global.System.Data.DataColumn
        
        Private columnjobDTJobComplete As Global.System.Data.DataColumn
        
        Private columnjobDTJobClosed As Global.System.Data.DataColumn
        
        Private columnjobDTLatestStatus As Global.System.Data.DataColumn
        
        Private columnjobGroup As Global.System.Data.DataColumn
        
        Private columnjobText1 As Global.System.Data.DataColumn
        
        Private columnjobText2 As Global.System.Data.DataColumn
        
        Private columnjobText3 As Global.System.Data.DataColumn
        
        Private columnjobText4 As Global.System.Data.DataColumn
        
        Private columnjobText5 As Global.System.Data.DataColumn
        
        Private columnjobText6 As Global.System.Data.DataColumn
        
        Private columnjobText7 As Global.System.Data.DataColumn
        
        Private columnjobText8 As Global.System.Data.DataColumn
        
        Private columnjobText9 As Global.System.Data.DataColumn
        
        Private columnjobYesNo1 As Global.System.Data.DataColumn
        
        Private columnjobYesNo2 As Global.System.Data.DataColumn
        
        Private columnjobYesNo3 As Global.System.Data.DataColumn
        
        Private columnjobYesNo4 As Global.System.Data.DataColumn
        
        Private columnjobYesNo5 As Global.System.Data.DataColumn
        
        Private columnjobYesNo6 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong1 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong2 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong3 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong4 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong5 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong6 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong7 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong8 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong9 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng1 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng2 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng3 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng4 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng5 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng6 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng7 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng8 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng9 As Global.System.Data.DataColumn
        
        Private columnjobCurrency1 As Global.System.Data.DataColumn
        
        Private columnjobCurrency2 As Global.System.Data.DataColumn
        
        Private columnjobCurrency3 As Global.System.Data.DataColumn
        
        Private columnjobCurrency4 As Global.System.Data.DataColumn
        
        Private columnjobCurrency5 As Global.System.Data.DataColumn
        
        Private columnjobCurrency6 As Global.System.Data.DataColumn
        
        Private columnjobDate1 As Global.System.Data.DataColumn
        
        Private columnjobDate2 As Global.System.Data.DataColumn
        
        Private columnjobDate3 As Global.System.Data.DataColumn
        
        Private columnjobDateTime1 As Global.System.Data.DataColumn
        
        Private columnjobDateTime2 As Global.System.Data.DataColumn
        
        Private columnjobDateTime3 As Global.System.Data.DataColumn
        
        Private columnjobMemo1 As Global.System.Data.DataColumn
        
        Private columnjobProducts As Global.System.Data.DataColumn
        
        Private columnjobToContactName As Global.System.Data.DataColumn
        
        Private columnjobToContactTel As Global.System.Data.DataColumn
        
        Private columnjobToContactMob As Global.System.Data.DataColumn
        
        Private columnjobAccountNumber As Global.System.Data.DataColumn
        
        Private columnjobCustomID As Global.System.Data.DataColumn
        
        Private columnjobLog As Global.System.Data.DataColumn
        
        Private columnjobAccAction As Global.System.Data.DataColumn
        
        Private columnjobPS As Global.System.Data.DataColumn
        
        Private columnjobPO As Global.System.Data.DataColumn
        
        Private columnjobTenantName As Global.System.Data.DataColumn
        
        Private columnjobTenantPhone As Global.System.Data.DataColumn
        
        Private columnjobDTDispatch As Global.System.Data.DataColumn
        
        Private columnjobDTRequired As Global.System.Data.DataColumn
        
        Private columnjobToAddressLine1 As Global.System.Data.DataColumn
        
        Private columnjobToAddressLine2 As Global.System.Data.DataColumn
        
        Private columnjobToSuburb As Global.System.Data.DataColumn
        
        Private columnjobToCity As Global.System.Data.DataColumn
        
        Private columnjobSiteAddress As Global.System.Data.DataColumn
        
        Private columnjobInvoiceRef As Global.System.Data.DataColumn
        
        Private columnjobEmailStatus As Global.System.Data.DataColumn
        
        Private columnjobResponseTime As Global.System.Data.DataColumn
        
        Private columnjobDTJobAccepted As Global.System.Data.DataColumn
        
        Private columnjobFromAddressLine1 As Global.System.Data.DataColumn
        
        Private columnjobFromAddressLine2 As Global.System.Data.DataColumn
        
        Private columnjobFromSuburb As Global.System.Data.DataColumn
        
        Private columnjobFromCity As Global.System.Data.DataColumn
        
        Private columnjobFromContactName As Global.System.Data.DataColumn
        
        Private columnjobFromContactTel As Global.System.Data.DataColumn
        
        Private columnjobFromContactMob As Global.System.Data.DataColumn
        
        Private columnjobList1 As Global.System.Data.DataColumn
        
        Private columnjobList2 As Global.System.Data.DataColumn
        
        Private columnjobList3 As Global.System.Data.DataColumn
        
        Private columnjobList4 As Global.System.Data.DataColumn
        
        Private columnjobList5 As Global.System.Data.DataColumn
        
        Private columnjobList6 As Global.System.Data.DataColumn
        
        Private columnjobList7 As Global.System.Data.DataColumn
        
        Private columnjobList8 As Global.System.Data.DataColumn
        
        Private columnjobList9 As Global.System.Data.DataColumn
        
        Private columnjobDTEndTime As Global.System.Data.DataColumn
        
        Private columnjobClientRID As Global.System.Data.DataColumn
        
        Private columnjobExportStatus As Global.System.Data.DataColumn
        
        Private columnsusRID As Global.System.Data.DataColumn
        
        Private columnsusDisplayName As Global.System.Data.DataColumn
        
        Private columnsusOfficialName As Global.System.Data.DataColumn
        
        Private columnsusGP1 As Global.System.Data.DataColumn
        
        Private columnsusGP2 As Global.System.Data.DataColumn
        
        Private columnsusShowInList As Global.System.Data.DataColumn
        
        Private columnsusStatusOrder As Global.System.Data.DataColumn
        
        Private columnsusGP3 As Global.System.Data.DataColumn
        
        Private columnjobVehicleOrder As Global.System.Data.DataColumn
        
        Private columnjobEmailAddress As Global.System.Data.DataColumn
        
        Private columnjobToPostCode As Global.System.Data.DataColumn
        
        Private columnjobToState As Global.System.Data.DataColumn
        
        Private columnjobToCountry As Global.System.Data.DataColumn
        
        Private columnjobFromPostCode As Global.System.Data.DataColumn
        
        Private columnjobFromState As Global.System.Data.DataColumn
        
        Private columnjobFromCountry As Global.System.Data.DataColumn
        
        Private columnjobDispatchCentreRID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddJobsStatusLinkedRow( _
                    ByVal jobJobNumber As Integer,  _
                    ByVal jobClientRef As String,  _
                    ByVal jobFromClient As String,  _
                    ByVal jobToClient As String,  _
                    ByVal jobPaymentBy As String,  _
                    ByVal jobCost As Decimal,  _
                    ByVal jobVehicle As String,  _
                    ByVal jobType As String,  _
                    ByVal jobNotes As String,  _
                    ByVal jobRep As String,  _
                    ByVal jobSusRID As Integer,  _
                    ByVal jobZonRID As Integer,  _
                    ByVal jobDTScheduledTime As Date,  _
                    ByVal jobDTNewJob As Date,  _
                    ByVal jobDTPendingDispatch As Date,  _
                    ByVal jobDTJobReceived As Date,  _
                    ByVal jobDTJobStarted As Date,  _
                    ByVal jobDTJobComplete As Date,  _
                    ByVal jobDTJobClosed As Date,  _
                    ByVal jobDTLatestStatus As Date,  _
                    ByVal jobGroup As String,  _
                    ByVal jobText1 As String,  _
                    ByVal jobText2 As String,  _
                    ByVal jobText3 As String,  _
                    ByVal jobText4 As String,  _
                    ByVal jobText5 As String,  _
                    ByVal jobText6 As String,  _
                    ByVal jobText7 As String,  _
                    ByVal jobText8 As String,  _
                    ByVal jobText9 As String,  _
                    ByVal jobYesNo1 As Boolean,  _
                    ByVal jobYesNo2 As Boolean,  _
                    ByVal jobYesNo3 As Boolean,  _
                    ByVal jobYesNo4 As Boolean,  _
                    ByVal jobYesNo5 As Boolean,  _
                    ByVal jobYesNo6 As Boolean,  _
                    ByVal jobNumericLong1 As Integer,  _
                    ByVal jobNumericLong2 As Integer,  _
                    ByVal jobNumericLong3 As Integer,  _
                    ByVal jobNumericLong4 As Integer,  _
                    ByVal jobNumericLong5 As Integer,  _
                    ByVal jobNumericLong6 As Integer,  _
                    ByVal jobNumericLong7 As Integer,  _
                    ByVal jobNumericLong8 As Integer,  _
                    ByVal jobNumericLong9 As Integer,  _
                    ByVal jobNumericSng1 As Single,  _
                    ByVal jobNumericSng2 As Single,  _
                    ByVal jobNumericSng3 As Single,  _
                    ByVal jobNumericSng4 As Single,  _
                    ByVal jobNumericSng5 As Single,  _
                    ByVal jobNumericSng6 As Single,  _
                    ByVal jobNumericSng7 As Single,  _
                    ByVal jobNumericSng8 As Single,  _
                    ByVal jobNumericSng9 As Single,  _
                    ByVal jobCurrency1 As Decimal,  _
                    ByVal jobCurrency2 As Decimal,  _
                    ByVal jobCurrency3 As Decimal,  _
                    ByVal jobCurrency4 As Decimal,  _
                    ByVal jobCurrency5 As Decimal,  _
                    ByVal jobCurrency6 As Decimal,  _
                    ByVal jobDate1 As Date,  _
                    ByVal jobDate2 As Date,  _
                    ByVal jobDate3 As Date,  _
                    ByVal jobDateTime1 As Date,  _
                    ByVal jobDateTime2 As Date,  _
                    ByVal jobDateTime3 As Date,  _
                    ByVal jobMemo1 As String,  _
                    ByVal jobProducts As String,  _
                    ByVal jobToContactName As String,  _
                    ByVal jobToContactTel As String,  _
                    ByVal jobToContactMob As String,  _
                    ByVal jobAccountNumber As String,  _
                    ByVal jobCustomID As String,  _
                    ByVal jobLog As String,  _
                    ByVal jobAccAction As Short,  _
                    ByVal jobPS As String,  _
                    ByVal jobPO As String,  _
                    ByVal jobTenantName As String,  _
                    ByVal jobTenantPhone As String,  _
                    ByVal jobDTDispatch As Date,  _
                    ByVal jobDTRequired As Date,  _
                    ByVal jobToAddressLine1 As String,  _
                    ByVal jobToAddressLine2 As String,  _
                    ByVal jobToSuburb As String,  _
                    ByVal jobToCity As String,  _
                    ByVal jobSiteAddress As String,  _
                    ByVal jobInvoiceRef As String,  _
                    ByVal jobEmailStatus As Short,  _
                    ByVal jobResponseTime As String,  _
                    ByVal jobDTJobAccepted As Date,  _
                    ByVal jobFromAddressLine1 As String,  _
                    ByVal jobFromAddressLine2 As String,  _
                    ByVal jobFromSuburb As String,  _
                    ByVal jobFromCity As String,  _
                    ByVal jobFromContactName As String,  _
                    ByVal jobFromContactTel As String,  _
                    ByVal jobFromContactMob As String,  _
                    ByVal jobList1 As String,  _
                    ByVal jobList2 As String,  _
                    ByVal jobList3 As String,  _
                    ByVal jobList4 As String,  _
                    ByVal jobList5 As String,  _
                    ByVal jobList6 As String,  _
                    ByVal jobList7 As String,  _
                    ByVal jobList8 As String,  _
                    ByVal jobList9 As String,  _
                    ByVal jobDTEndTime As Date,  _
                    ByVal jobClientRID As Integer,  _
                    ByVal jobExportStatus As Integer,  _
                    ByVal susRID As Integer,  _
                    ByVal susDisplayName As String,  _
                    ByVal susOfficialName As String,  _
                    ByVal susGP1 As Boolean,  _
                    ByVal susGP2 As Boolean,  _
                    ByVal susShowInList As Boolean,  _
                    ByVal susStatusOrder As Integer,  _
                    ByVal susGP3 As Boolean,  _
                    ByVal jobVehicleOrder As Integer,  _
                    ByVal jobEmailAddress As String,  _
                    ByVal jobToPostCode As String,  _
                    ByVal jobToState As String,  _
                    ByVal jobToCountry As String,  _
                    ByVal jobFromPostCode As String,  _
                    ByVal jobFromState As String,  _
                    ByVal jobFromCountry As String,  _
                    ByVal jobDispatchCentreRID As Integer) As JobsStatusLinkedRow
            Dim rowJobsStatusLinkedRow As JobsStatusLinkedRow = CType(Me.NewRow,JobsStatusLinkedRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, jobJobNumber, jobClientRef, jobFromClient, jobToClient, jobPaymentBy, jobCost, jobVehicle, jobType, jobNotes, jobRep, jobSusRID, jobZonRID, jobDTScheduledTime, jobDTNewJob, jobDTPendingDispatch, jobDTJobReceived, jobDTJobStarted, jobDTJobComplete, jobDTJobClosed, jobDTLatestStatus, jobGroup, jobText1, jobText2, jobText3, jobText4, jobText5, jobText6, jobText7, jobText8, jobText9, jobYesNo1, jobYesNo2, jobYesNo3, jobYesNo4, jobYesNo5, jobYesNo6, jobNumericLong1, jobNumericLong2, jobNumericLong3, jobNumericLong4, jobNumericLong5, jobNumericLong6, jobNumericLong7, jobNumericLong8, jobNumericLong9, jobNumericSng1, jobNumericSng2, jobNumericSng3, jobNumericSng4, jobNumericSng5, jobNumericSng6, jobNumericSng7, jobNumericSng8, jobNumericSng9, jobCurrency1, jobCurrency2, jobCurrency3, jobCurrency4, jobCurrency5, jobCurrency6, jobDate1, jobDate2, jobDate3, jobDateTime1, jobDateTime2, jobDateTime3, jobMemo1, jobProducts, jobToContactName, jobToContactTel, jobToContactMob, jobAccountNumber, jobCustomID, jobLog, jobAccAction, jobPS, jobPO, jobTenantName, jobTenantPhone, jobDTDispatch, jobDTRequired, jobToAddressLine1, jobToAddressLine2, jobToSuburb, jobToCity, jobSiteAddress, jobInvoiceRef, jobEmailStatus, jobResponseTime, jobDTJobAccepted, jobFromAddressLine1, jobFromAddressLine2, jobFromSuburb, jobFromCity, jobFromContactName, jobFromContactTel, jobFromContactMob, jobList1, jobList2, jobList3, jobList4, jobList5, jobList6, jobList7, jobList8, jobList9, jobDTEndTime, jobClientRID, jobExportStatus, susRID, susDisplayName, susOfficialName, susGP1, susGP2, susShowInList, susStatusOrder, susGP3, jobVehicleOrder, jobEmailAddress, jobToPostCode, jobToState, jobToCountry, jobFromPostCode, jobFromState, jobFromCountry, jobDispatchCentreRID}
            rowJobsStatusLinkedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJobsStatusLinkedRow)
            Return rowJobsStatusLinkedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByjobJobRID(ByVal jobJobRID As Integer) As JobsStatusLinkedRow
            Return CType(Me.Rows.Find(New Object() {jobJobRID}),JobsStatusLinkedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JobsStatusLinkedDataTable = CType(MyBase.Clone,JobsStatusLinkedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JobsStatusLinkedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnjobJobRID = MyBase.Columns("jobJobRID")
            Me.columnjobJobNumber = MyBase.Columns("jobJobNumber")
            Me.columnjobClientRef = MyBase.Columns("jobClientRef")
            Me.columnjobFromClient = MyBase.Columns("jobFromClient")
            Me.columnjobToClient = MyBase.Columns("jobToClient")
            Me.columnjobPaymentBy = MyBase.Columns("jobPaymentBy")
            Me.columnjobCost = MyBase.Columns("jobCost")
            Me.columnjobVehicle = MyBase.Columns("jobVehicle")
            Me.columnjobType = MyBase.Columns("jobType")
            Me.columnjobNotes = MyBase.Columns("jobNotes")
            Me.columnjobRep = MyBase.Columns("jobRep")
            Me.columnjobSusRID = MyBase.Columns("jobSusRID")
            Me.columnjobZonRID = MyBase.Columns("jobZonRID")
            Me.columnjobDTScheduledTime = MyBase.Columns("jobDTScheduledTime")
            Me.columnjobDTNewJob = MyBase.Columns("jobDTNewJob")
            Me.columnjobDTPendingDispatch = MyBase.Columns("jobDTPendingDispatch")
            Me.columnjobDTJobReceived = MyBase.Columns("jobDTJobReceived")
            Me.columnjobDTJobStarted = MyBase.Columns("jobDTJobStarted")
            Me.columnjobDTJobComplete = MyBase.Columns("jobDTJobComplete")
            Me.columnjobDTJobClosed = MyBase.Columns("jobDTJobClosed")
            Me.columnjobDTLatestStatus = MyBase.Columns("jobDTLatestStatus")
            Me.columnjobGroup = MyBase.Columns("jobGroup")
            Me.columnjobText1 = MyBase.Columns("jobText1")
            Me.columnjobText2 = MyBase.Columns("jobText2")
            Me.columnjobText3 = MyBase.Columns("jobText3")
            Me.columnjobText4 = MyBase.Columns("jobText4")
            Me.columnjobText5 = MyBase.Columns("jobText5")
            Me.columnjobText6 = MyBase.Columns("jobText6")
            Me.columnjobText7 = MyBase.Columns("jobText7")
            Me.columnjobText8 = MyBase.Columns("jobText8")
            Me.columnjobText9 = MyBase.Columns("jobText9")
            Me.columnjobYesNo1 = MyBase.Columns("jobYesNo1")
            Me.columnjobYesNo2 = MyBase.Columns("jobYesNo2")
            Me.columnjobYesNo3 = MyBase.Columns("jobYesNo3")
            Me.columnjobYesNo4 = MyBase.Columns("jobYesNo4")
            Me.columnjobYesNo5 = MyBase.Columns("jobYesNo5")
            Me.columnjobYesNo6 = MyBase.Columns("jobYesNo6")
            Me.columnjobNumericLong1 = MyBase.Columns("jobNumericLong1")
            Me.columnjobNumericLong2 = MyBase.Columns("jobNumericLong2")
            Me.columnjobNumericLong3 = MyBase.Columns("jobNumericLong3")
            Me.columnjobNumericLong4 = MyBase.Columns("jobNumericLong4")
            Me.columnjobNumericLong5 = MyBase.Columns("jobNumericLong5")
            Me.columnjobNumericLong6 = MyBase.Columns("jobNumericLong6")
            Me.columnjobNumericLong7 = MyBase.Columns("jobNumericLong7")
            Me.columnjobNumericLong8 = MyBase.Columns("jobNumericLong8")
            Me.columnjobNumericLong9 = MyBase.Columns("jobNumericLong9")
            Me.columnjobNumericSng1 = MyBase.Columns("jobNumericSng1")
            Me.columnjobNumericSng2 = MyBase.Columns("jobNumericSng2")
            Me.columnjobNumericSng3 = MyBase.Columns("jobNumericSng3")
            Me.columnjobNumericSng4 = MyBase.Columns("jobNumericSng4")
            Me.columnjobNumericSng5 = MyBase.Columns("jobNumericSng5")
            Me.columnjobNumericSng6 = MyBase.Columns("jobNumericSng6")
            Me.columnjobNumericSng7 = MyBase.Columns("jobNumericSng7")
            Me.columnjobNumericSng8 = MyBase.Columns("jobNumericSng8")
            Me.columnjobNumericSng9 = MyBase.Columns("jobNumericSng9")
            Me.columnjobCurrency1 = MyBase.Columns("jobCurrency1")
            Me.columnjobCurrency2 = MyBase.Columns("jobCurrency2")
            Me.columnjobCurrency3 = MyBase.Columns("jobCurrency3")
            Me.columnjobCurrency4 = MyBase.Columns("jobCurrency4")
            Me.columnjobCurrency5 = MyBase.Columns("jobCurrency5")
            Me.columnjobCurrency6 = MyBase.Columns("jobCurrency6")
            Me.columnjobDate1 = MyBase.Columns("jobDate1")
            Me.columnjobDate2 = MyBase.Columns("jobDate2")
            Me.columnjobDate3 = MyBase.Columns("jobDate3")
            Me.columnjobDateTime1 = MyBase.Columns("jobDateTime1")
            Me.columnjobDateTime2 = MyBase.Columns("jobDateTime2")
            Me.columnjobDateTime3 = MyBase.Columns("jobDateTime3")
            Me.columnjobMemo1 = MyBase.Columns("jobMemo1")
            Me.columnjobProducts = MyBase.Columns("jobProducts")
            Me.columnjobToContactName = MyBase.Columns("jobToContactName")
            Me.columnjobToContactTel = MyBase.Columns("jobToContactTel")
            Me.columnjobToContactMob = MyBase.Columns("jobToContactMob")
            Me.columnjobAccountNumber = MyBase.Columns("jobAccountNumber")
            Me.columnjobCustomID = MyBase.Columns("jobCustomID")
            Me.columnjobLog = MyBase.Columns("jobLog")
            Me.columnjobAccAction = MyBase.Columns("jobAccAction")
            Me.columnjobPS = MyBase.Columns("jobPS")
            Me.columnjobPO = MyBase.Columns("jobPO")
            Me.columnjobTenantName = MyBase.Columns("jobTenantName")
            Me.columnjobTenantPhone = MyBase.Columns("jobTenantPhone")
            Me.columnjobDTDispatch = MyBase.Columns("jobDTDispatch")
            Me.columnjobDTRequired = MyBase.Columns("jobDTRequired")
            Me.columnjobToAddressLine1 = MyBase.Columns("jobToAddressLine1")
            Me.columnjobToAddressLine2 = MyBase.Columns("jobToAddressLine2")
            Me.columnjobToSuburb = MyBase.Columns("jobToSuburb")
            Me.columnjobToCity = MyBase.Columns("jobToCity")
            Me.columnjobSiteAddress = MyBase.Columns("jobSiteAddress")
            Me.columnjobInvoiceRef = MyBase.Columns("jobInvoiceRef")
            Me.columnjobEmailStatus = MyBase.Columns("jobEmailStatus")
            Me.columnjobResponseTime = MyBase.Columns("jobResponseTime")
            Me.columnjobDTJobAccepted = MyBase.Columns("jobDTJobAccepted")
            Me.columnjobFromAddressLine1 = MyBase.Columns("jobFromAddressLine1")
            Me.columnjobFromAddressLine2 = MyBase.Columns("jobFromAddressLine2")
            Me.columnjobFromSuburb = MyBase.Columns("jobFromSuburb")
            Me.columnjobFromCity = MyBase.Columns("jobFromCity")
            Me.columnjobFromContactName = MyBase.Columns("jobFromContactName")
            Me.columnjobFromContactTel = MyBase.Columns("jobFromContactTel")
            Me.columnjobFromContactMob = MyBase.Columns("jobFromContactMob")
            Me.columnjobList1 = MyBase.Columns("jobList1")
            Me.columnjobList2 = MyBase.Columns("jobList2")
            Me.columnjobList3 = MyBase.Columns("jobList3")
            Me.columnjobList4 = MyBase.Columns("jobList4")
            Me.columnjobList5 = MyBase.Columns("jobList5")
            Me.columnjobList6 = MyBase.Columns("jobList6")
            Me.columnjobList7 = MyBase.Columns("jobList7")
            Me.columnjobList8 = MyBase.Columns("jobList8")
            Me.columnjobList9 = MyBase.Columns("jobList9")
            Me.columnjobDTEndTime = MyBase.Columns("jobDTEndTime")
            Me.columnjobClientRID = MyBase.Columns("jobClientRID")
            Me.columnjobExportStatus = MyBase.Columns("jobExportStatus")
            Me.columnsusRID = MyBase.Columns("susRID")
            Me.columnsusDisplayName = MyBase.Columns("susDisplayName")
            Me.columnsusOfficialName = MyBase.Columns("susOfficialName")
            Me.columnsusGP1 = MyBase.Columns("susGP1")
            Me.columnsusGP2 = MyBase.Columns("susGP2")
            Me.columnsusShowInList = MyBase.Columns("susShowInList")
            Me.columnsusStatusOrder = MyBase.Columns("susStatusOrder")
            Me.columnsusGP3 = MyBase.Columns("susGP3")
            Me.columnjobVehicleOrder = MyBase.Columns("jobVehicleOrder")
            Me.columnjobEmailAddress = MyBase.Columns("jobEmailAddress")
            Me.columnjobToPostCode = MyBase.Columns("jobToPostCode")
            Me.columnjobToState = MyBase.Columns("jobToState")
            Me.columnjobToCountry = MyBase.Columns("jobToCountry")
            Me.columnjobFromPostCode = MyBase.Columns("jobFromPostCode")
            Me.columnjobFromState = MyBase.Columns("jobFromState")
            Me.columnjobFromCountry = MyBase.Columns("jobFromCountry")
            Me.columnjobDispatchCentreRID = MyBase.Columns("jobDispatchCentreRID")
        End Sub
        
    End Class
    
End Class
