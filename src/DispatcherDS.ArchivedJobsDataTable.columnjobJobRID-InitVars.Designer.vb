Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivedJobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArchivedJobsRow)
        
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
