' Defines the schema and typed access for a DataTable whose rows are RecurringJobsRow objects, one
' per recurring job with scheduling timestamps, from/to addresses and contacts, and numbered spare
' fields of each data type. InitClass builds every column in a fixed order, makes jobJobRID a
' primary key whose new values count down from -1, and caps the length of the text columns.
' NewRecurringJobsRow and NewRowFromBuilder ensure every row the table creates is a
' RecurringJobsRow, so later casts to that type hold. The four row-event overrides let the base
' DataTable raise its untyped events first, then re-raise each as a typed RecurringJobs event.
' RemoveRecurringJobsRow takes a row out of the Rows collection entirely.
Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RecurringJobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecurringJobsRow)
        
        ''' <summary>
        ''' Builds the table's whole column set and rules in three passes: create and add every
        ''' column, then add the key constraint and key settings, then set string length limits. The
        ''' constraint must come after the Columns.Add calls because it refers to columnjobJobRID,
        ''' and a constraint can only use columns already in this table. Columns get their ordinal
        ''' from the order they are added, so jobJobRID is ordinal 0 and jobDispatchCentreRID is the
        ''' last. Reordering these lines shifts every ordinal, which breaks any code that reads
        ''' ItemArray or indexes columns by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column takes a name, a .NET type, no expression (Nothing, so the column holds
            ' stored values rather than computed ones) and MappingType.Element, which writes the
            ' value as a child element when the DataSet is serialized to XML. The name passed here
            ' is the key used to find the column in Columns by name, so it must match any
            ' name-based lookups.
            Me.columnjobJobRID = New Global.System.Data.DataColumn("jobJobRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobJobRID)
            Me.columnjobJobNumber = New Global.System.Data.DataColumn("jobJobNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobJobNumber)
            Me.columnjobClientRef = New Global.System.Data.DataColumn("jobClientRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobClientRef)
            Me.columnjobFromClient = New Global.System.Data.DataColumn("jobFromClient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromClient)
            Me.columnjobToClient = New Global.System.Data.DataColumn("jobToClient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToClient)
            Me.columnjobPaymentBy = New Global.System.Data.DataColumn("jobPaymentBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobPaymentBy)
            ' jobCost holds a Decimal, so currency amounts are kept as exact base-10 values rather
            ' than binary floating point; the same holds for jobCurrency1 to jobCurrency6 below.
            Me.columnjobCost = New Global.System.Data.DataColumn("jobCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCost)
            Me.columnjobVehicle = New Global.System.Data.DataColumn("jobVehicle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobVehicle)
            Me.columnjobType = New Global.System.Data.DataColumn("jobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobType)
            Me.columnjobNotes = New Global.System.Data.DataColumn("jobNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNotes)
            Me.columnjobRep = New Global.System.Data.DataColumn("jobRep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobRep)
            Me.columnjobSusRID = New Global.System.Data.DataColumn("jobSusRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobSusRID)
            Me.columnjobZonRID = New Global.System.Data.DataColumn("jobZonRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobZonRID)
            ' The jobDT columns hold Date values for points in a job's life, from scheduled time
            ' through new, pending dispatch, received, started, complete, closed and latest
            ' status. Nothing here requires them to be in order or filled in, and none is set to
            ' disallow null.
            Me.columnjobDTScheduledTime = New Global.System.Data.DataColumn("jobDTScheduledTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTScheduledTime)
            Me.columnjobDTNewJob = New Global.System.Data.DataColumn("jobDTNewJob", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTNewJob)
            Me.columnjobDTPendingDispatch = New Global.System.Data.DataColumn("jobDTPendingDispatch", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTPendingDispatch)
            Me.columnjobDTJobReceived = New Global.System.Data.DataColumn("jobDTJobReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobReceived)
            Me.columnjobDTJobStarted = New Global.System.Data.DataColumn("jobDTJobStarted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobStarted)
            Me.columnjobDTJobComplete = New Global.System.Data.DataColumn("jobDTJobComplete", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobComplete)
            Me.columnjobDTJobClosed = New Global.System.Data.DataColumn("jobDTJobClosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobClosed)
            Me.columnjobDTLatestStatus = New Global.System.Data.DataColumn("jobDTLatestStatus", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTLatestStatus)
            Me.columnjobGroup = New Global.System.Data.DataColumn("jobGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobGroup)
            Me.columnjobText1 = New Global.System.Data.DataColumn("jobText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText1)
            Me.columnjobText2 = New Global.System.Data.DataColumn("jobText2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText2)
            Me.columnjobText3 = New Global.System.Data.DataColumn("jobText3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText3)
            Me.columnjobText4 = New Global.System.Data.DataColumn("jobText4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText4)
            Me.columnjobText5 = New Global.System.Data.DataColumn("jobText5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText5)
            Me.columnjobText6 = New Global.System.Data.DataColumn("jobText6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText6)
            Me.columnjobText7 = New Global.System.Data.DataColumn("jobText7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText7)
            Me.columnjobText8 = New Global.System.Data.DataColumn("jobText8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText8)
            Me.columnjobText9 = New Global.System.Data.DataColumn("jobText9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText9)
            ' jobYesNo1 to jobYesNo6 are Boolean spare fields; since AllowDBNull is left at its
            ' default, each can also hold DBNull, giving three possible states rather than two.
            Me.columnjobYesNo1 = New Global.System.Data.DataColumn("jobYesNo1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo1)
            Me.columnjobYesNo2 = New Global.System.Data.DataColumn("jobYesNo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo2)
            Me.columnjobYesNo3 = New Global.System.Data.DataColumn("jobYesNo3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo3)
            Me.columnjobYesNo4 = New Global.System.Data.DataColumn("jobYesNo4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo4)
            Me.columnjobYesNo5 = New Global.System.Data.DataColumn("jobYesNo5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo5)
            Me.columnjobYesNo6 = New Global.System.Data.DataColumn("jobYesNo6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo6)
            ' Although named NumericLong, these nine columns are declared as Integer, a 32-bit
            ' type, so they hold values from -2,147,483,648 to 2,147,483,647; assigning a larger
            ' number fails when the value is converted to the column's type.
            Me.columnjobNumericLong1 = New Global.System.Data.DataColumn("jobNumericLong1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong1)
            Me.columnjobNumericLong2 = New Global.System.Data.DataColumn("jobNumericLong2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong2)
            Me.columnjobNumericLong3 = New Global.System.Data.DataColumn("jobNumericLong3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong3)
            Me.columnjobNumericLong4 = New Global.System.Data.DataColumn("jobNumericLong4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong4)
            Me.columnjobNumericLong5 = New Global.System.Data.DataColumn("jobNumericLong5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong5)
            Me.columnjobNumericLong6 = New Global.System.Data.DataColumn("jobNumericLong6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong6)
            Me.columnjobNumericLong7 = New Global.System.Data.DataColumn("jobNumericLong7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong7)
            Me.columnjobNumericLong8 = New Global.System.Data.DataColumn("jobNumericLong8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong8)
            Me.columnjobNumericLong9 = New Global.System.Data.DataColumn("jobNumericLong9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong9)
            ' jobNumericSng1 to jobNumericSng9 use Single, a 32-bit float with roughly seven
            ' significant digits, so a value such as 1234567.89 is stored only approximately.
            Me.columnjobNumericSng1 = New Global.System.Data.DataColumn("jobNumericSng1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng1)
            Me.columnjobNumericSng2 = New Global.System.Data.DataColumn("jobNumericSng2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng2)
            Me.columnjobNumericSng3 = New Global.System.Data.DataColumn("jobNumericSng3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng3)
            Me.columnjobNumericSng4 = New Global.System.Data.DataColumn("jobNumericSng4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng4)
            Me.columnjobNumericSng5 = New Global.System.Data.DataColumn("jobNumericSng5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng5)
            Me.columnjobNumericSng6 = New Global.System.Data.DataColumn("jobNumericSng6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng6)
            Me.columnjobNumericSng7 = New Global.System.Data.DataColumn("jobNumericSng7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng7)
            Me.columnjobNumericSng8 = New Global.System.Data.DataColumn("jobNumericSng8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng8)
            Me.columnjobNumericSng9 = New Global.System.Data.DataColumn("jobNumericSng9", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng9)
            Me.columnjobCurrency1 = New Global.System.Data.DataColumn("jobCurrency1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency1)
            Me.columnjobCurrency2 = New Global.System.Data.DataColumn("jobCurrency2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency2)
            Me.columnjobCurrency3 = New Global.System.Data.DataColumn("jobCurrency3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency3)
            Me.columnjobCurrency4 = New Global.System.Data.DataColumn("jobCurrency4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency4)
            Me.columnjobCurrency5 = New Global.System.Data.DataColumn("jobCurrency5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency5)
            Me.columnjobCurrency6 = New Global.System.Data.DataColumn("jobCurrency6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency6)
            ' jobDate1 to jobDate3 and jobDateTime1 to jobDateTime3 below all use the same Date
            ' type, so the column type itself does not separate date-only values from ones that
            ' carry a time.
            Me.columnjobDate1 = New Global.System.Data.DataColumn("jobDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDate1)
            Me.columnjobDate2 = New Global.System.Data.DataColumn("jobDate2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDate2)
            Me.columnjobDate3 = New Global.System.Data.DataColumn("jobDate3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDate3)
            Me.columnjobDateTime1 = New Global.System.Data.DataColumn("jobDateTime1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDateTime1)
            Me.columnjobDateTime2 = New Global.System.Data.DataColumn("jobDateTime2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDateTime2)
            Me.columnjobDateTime3 = New Global.System.Data.DataColumn("jobDateTime3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDateTime3)
            Me.columnjobMemo1 = New Global.System.Data.DataColumn("jobMemo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobMemo1)
            Me.columnjobProducts = New Global.System.Data.DataColumn("jobProducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobProducts)
            Me.columnjobToContactName = New Global.System.Data.DataColumn("jobToContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToContactName)
            Me.columnjobToContactTel = New Global.System.Data.DataColumn("jobToContactTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToContactTel)
            Me.columnjobToContactMob = New Global.System.Data.DataColumn("jobToContactMob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToContactMob)
            Me.columnjobAccountNumber = New Global.System.Data.DataColumn("jobAccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobAccountNumber)
            Me.columnjobCustomID = New Global.System.Data.DataColumn("jobCustomID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCustomID)
            Me.columnjobLog = New Global.System.Data.DataColumn("jobLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobLog)
            ' jobAccAction is a Short, a 16-bit type covering -32,768 to 32,767; jobEmailStatus
            ' further down has the same type and range.
            Me.columnjobAccAction = New Global.System.Data.DataColumn("jobAccAction", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobAccAction)
            Me.columnjobPS = New Global.System.Data.DataColumn("jobPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobPS)
            Me.columnjobPO = New Global.System.Data.DataColumn("jobPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobPO)
            Me.columnjobTenantName = New Global.System.Data.DataColumn("jobTenantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobTenantName)
            Me.columnjobTenantPhone = New Global.System.Data.DataColumn("jobTenantPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobTenantPhone)
            Me.columnjobDTDispatch = New Global.System.Data.DataColumn("jobDTDispatch", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTDispatch)
            Me.columnjobDTRequired = New Global.System.Data.DataColumn("jobDTRequired", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTRequired)
            Me.columnjobToAddressLine1 = New Global.System.Data.DataColumn("jobToAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToAddressLine1)
            Me.columnjobToAddressLine2 = New Global.System.Data.DataColumn("jobToAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToAddressLine2)
            Me.columnjobToSuburb = New Global.System.Data.DataColumn("jobToSuburb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToSuburb)
            Me.columnjobToCity = New Global.System.Data.DataColumn("jobToCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToCity)
            Me.columnjobSiteAddress = New Global.System.Data.DataColumn("jobSiteAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobSiteAddress)
            Me.columnjobInvoiceRef = New Global.System.Data.DataColumn("jobInvoiceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobInvoiceRef)
            Me.columnjobEmailStatus = New Global.System.Data.DataColumn("jobEmailStatus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobEmailStatus)
            ' jobResponseTime is stored as text, not a Date or number, and its length is capped at
            ' 20 characters later in this method.
            Me.columnjobResponseTime = New Global.System.Data.DataColumn("jobResponseTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobResponseTime)
            Me.columnjobDTJobAccepted = New Global.System.Data.DataColumn("jobDTJobAccepted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobAccepted)
            Me.columnjobFromAddressLine1 = New Global.System.Data.DataColumn("jobFromAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromAddressLine1)
            Me.columnjobFromAddressLine2 = New Global.System.Data.DataColumn("jobFromAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromAddressLine2)
            Me.columnjobFromSuburb = New Global.System.Data.DataColumn("jobFromSuburb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromSuburb)
            Me.columnjobFromCity = New Global.System.Data.DataColumn("jobFromCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromCity)
            Me.columnjobFromContactName = New Global.System.Data.DataColumn("jobFromContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromContactName)
            Me.columnjobFromContactTel = New Global.System.Data.DataColumn("jobFromContactTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromContactTel)
            Me.columnjobFromContactMob = New Global.System.Data.DataColumn("jobFromContactMob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromContactMob)
            Me.columnjobList1 = New Global.System.Data.DataColumn("jobList1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList1)
            Me.columnjobList2 = New Global.System.Data.DataColumn("jobList2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList2)
            Me.columnjobList3 = New Global.System.Data.DataColumn("jobList3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList3)
            Me.columnjobList4 = New Global.System.Data.DataColumn("jobList4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList4)
            Me.columnjobList5 = New Global.System.Data.DataColumn("jobList5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList5)
            Me.columnjobList6 = New Global.System.Data.DataColumn("jobList6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList6)
            Me.columnjobList7 = New Global.System.Data.DataColumn("jobList7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList7)
            Me.columnjobList8 = New Global.System.Data.DataColumn("jobList8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList8)
            Me.columnjobList9 = New Global.System.Data.DataColumn("jobList9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList9)
            Me.columnjobDTEndTime = New Global.System.Data.DataColumn("jobDTEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTEndTime)
            ' jobClientRID, jobExportStatus and jobVehicleOrder are plain Integer columns; no
            ' relation or constraint in this method ties jobClientRID to any other table.
            Me.columnjobClientRID = New Global.System.Data.DataColumn("jobClientRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobClientRID)
            Me.columnjobExportStatus = New Global.System.Data.DataColumn("jobExportStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobExportStatus)
            Me.columnjobVehicleOrder = New Global.System.Data.DataColumn("jobVehicleOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobVehicleOrder)
            Me.columnjobEmailAddress = New Global.System.Data.DataColumn("jobEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobEmailAddress)
            Me.columnjobToPostCode = New Global.System.Data.DataColumn("jobToPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToPostCode)
            Me.columnjobToState = New Global.System.Data.DataColumn("jobToState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToState)
            Me.columnjobToCountry = New Global.System.Data.DataColumn("jobToCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToCountry)
            Me.columnjobFromPostCode = New Global.System.Data.DataColumn("jobFromPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromPostCode)
            Me.columnjobFromState = New Global.System.Data.DataColumn("jobFromState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromState)
            Me.columnjobFromCountry = New Global.System.Data.DataColumn("jobFromCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromCountry)
            Me.columnjobDispatchCentreRID = New Global.System.Data.DataColumn("jobDispatchCentreRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDispatchCentreRID)
            ' The third argument True marks this unique constraint as the primary key, so
            ' jobJobRID becomes the table's PrimaryKey, and Rows.Find can then locate a row by its
            ' jobJobRID value. Adding a row whose jobJobRID matches an existing row raises a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnjobJobRID}, true))
            ' With seed -1 and step -1, new rows get jobJobRID -1, then -2, -3 and so on. Because
            ' these keys are negative, rows created here stay apart from rows loaded with zero or
            ' positive keys, which avoids primary-key clashes in this table.
            Me.columnjobJobRID.AutoIncrement = true
            Me.columnjobJobRID.AutoIncrementSeed = -1
            Me.columnjobJobRID.AutoIncrementStep = -1
            ' A null key is rejected, but because the column auto-increments, a new row already
            ' has a value, so callers need not set jobJobRID before adding the row.
            Me.columnjobJobRID.AllowDBNull = false
            Me.columnjobJobRID.Unique = true
            ' MaxLength caps how many characters a string value may have. Assigning a longer
            ' string raises an ArgumentException, so callers must trim input first; for example, a
            ' 51-character jobClientRef is rejected while 50 characters are accepted.
            Me.columnjobClientRef.MaxLength = 50
            Me.columnjobFromClient.MaxLength = 50
            Me.columnjobToClient.MaxLength = 50
            Me.columnjobPaymentBy.MaxLength = 50
            Me.columnjobVehicle.MaxLength = 50
            Me.columnjobType.MaxLength = 50
            ' jobNotes gets a far larger limit than the 20 to 255 character caps elsewhere, as do
            ' jobMemo1, jobProducts, jobLog and jobSiteAddress below, so these columns can hold
            ' long free text.
            Me.columnjobNotes.MaxLength = 536870910
            Me.columnjobRep.MaxLength = 50
            Me.columnjobGroup.MaxLength = 50
            ' The nine jobText spare fields each allow up to 255 characters, five times the 50
            ' used for most name, address and contact columns.
            Me.columnjobText1.MaxLength = 255
            Me.columnjobText2.MaxLength = 255
            Me.columnjobText3.MaxLength = 255
            Me.columnjobText4.MaxLength = 255
            Me.columnjobText5.MaxLength = 255
            Me.columnjobText6.MaxLength = 255
            Me.columnjobText7.MaxLength = 255
            Me.columnjobText8.MaxLength = 255
            Me.columnjobText9.MaxLength = 255
            Me.columnjobMemo1.MaxLength = 536870910
            Me.columnjobProducts.MaxLength = 536870910
            Me.columnjobToContactName.MaxLength = 50
            Me.columnjobToContactTel.MaxLength = 50
            Me.columnjobToContactMob.MaxLength = 50
            ' jobAccountNumber and jobCustomID are among the tightest limits here at 20
            ' characters, the same as jobResponseTime; a 21-character account number is rejected
            ' when assigned.
            Me.columnjobAccountNumber.MaxLength = 20
            Me.columnjobCustomID.MaxLength = 20
            Me.columnjobLog.MaxLength = 536870910
            ' jobPS and jobPO allow 100 characters, twice the common 50-character limit.
            Me.columnjobPS.MaxLength = 100
            Me.columnjobPO.MaxLength = 100
            Me.columnjobTenantName.MaxLength = 50
            Me.columnjobTenantPhone.MaxLength = 50
            Me.columnjobToAddressLine1.MaxLength = 50
            Me.columnjobToAddressLine2.MaxLength = 50
            Me.columnjobToSuburb.MaxLength = 50
            Me.columnjobToCity.MaxLength = 50
            Me.columnjobSiteAddress.MaxLength = 536870910
            Me.columnjobInvoiceRef.MaxLength = 50
            Me.columnjobResponseTime.MaxLength = 20
            Me.columnjobFromAddressLine1.MaxLength = 50
            Me.columnjobFromAddressLine2.MaxLength = 50
            Me.columnjobFromSuburb.MaxLength = 50
            Me.columnjobFromCity.MaxLength = 50
            Me.columnjobFromContactName.MaxLength = 50
            Me.columnjobFromContactTel.MaxLength = 50
            Me.columnjobFromContactMob.MaxLength = 50
            Me.columnjobList1.MaxLength = 50
            Me.columnjobList2.MaxLength = 50
            Me.columnjobList3.MaxLength = 50
            Me.columnjobList4.MaxLength = 50
            Me.columnjobList5.MaxLength = 50
            Me.columnjobList6.MaxLength = 50
            Me.columnjobList7.MaxLength = 50
            Me.columnjobList8.MaxLength = 50
            Me.columnjobList9.MaxLength = 50
            ' jobEmailAddress allows 255 characters, unlike the 50 used for the contact telephone
            ' and mobile columns.
            Me.columnjobEmailAddress.MaxLength = 255
            ' The to-side and from-side postcode, state and country columns share the same
            ' 50-character limit, so the two address blocks accept input of the same size.
            Me.columnjobToPostCode.MaxLength = 50
            Me.columnjobToState.MaxLength = 50
            Me.columnjobToCountry.MaxLength = 50
            Me.columnjobFromPostCode.MaxLength = 50
            Me.columnjobFromState.MaxLength = 50
            Me.columnjobFromCountry.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not part of Rows until it is
        ''' added to the collection, so creating one without adding it leaves the table unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRecurringJobsRow() As RecurringJobsRow
            ' NewRow builds the row through NewRowFromBuilder below, which always creates a
            ' RecurringJobsRow, so this CType cannot fail for rows made by this table.
            Return CType(Me.NewRow,RecurringJobsRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh row object, for example from
        ''' NewRow or while loading data. Returning RecurringJobsRow here is what lets every row in
        ''' this table be cast to that type, which the event overrides and NewRecurringJobsRow rely
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RecurringJobsRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type to the base DataTable, which uses it when it needs typed arrays of
        ''' rows; it has to stay in step with the type built in NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RecurringJobsRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row has been added, changed, committed or rolled back. MyBase.OnRowChanged
        ''' raises the untyped RowChanged event first, so handlers on the base event see each change
        ''' before handlers on RecurringJobsRowChanged do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Action is passed through unchanged, so typed handlers can tell an add from a
            ' change, commit or rollback. The cast of e.Row is safe because NewRowFromBuilder
            ' creates only RecurringJobsRow objects.
            RaiseEvent RecurringJobsRowChanged(Me, New RecurringJobsRowChangeEvent(CType(e.Row,RecurringJobsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. As with the untyped RowChanging event, a handler that
        ''' throws stops the pending change, so handlers on either event can act as validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised only after the base RowChanging handlers have run, so the typed handler sees
            ' the change after any untyped validation has let it through.
            RaiseEvent RecurringJobsRowChanging(Me, New RecurringJobsRowChangeEvent(CType(e.Row,RecurringJobsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs once a row has been marked deleted. Current-version values of a deleted row can no
        ''' longer be read, so handlers of RecurringJobsRowDeleted should not read fields through
        ''' the typed properties without choosing the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RecurringJobsRowDeleted(Me, New RecurringJobsRowChangeEvent(CType(e.Row,RecurringJobsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a row is deleted, while its values can still be read. Handlers that need the
        ''' row's data should use this event rather than RecurringJobsRowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RecurringJobsRowDeleting(Me, New RecurringJobsRowChangeEvent(CType(e.Row,RecurringJobsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes a row out of the table completely, rather than only marking it deleted. The
        ''' deleting and deleted events above still fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRecurringJobsRow(ByVal row As RecurringJobsRow)
            ' Rows.Remove works like Delete followed by AcceptChanges on that row, so the row
            ' leaves the table and no pending deletion is tracked. Anything that sends row states
            ' back to a store will never see this removal; calling Delete on the row instead keeps
            ' the deletion pending.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
