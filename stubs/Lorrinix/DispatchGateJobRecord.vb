' Stand-in for the maker's Lorrinix.dispatchGateJob DispatchGateJobRecord: one job as the job engine
' reads and writes it. Every column of the Dispatcher Jobs table is a read/write property of the same
' name (types as the program's typed DataSet has them, date columns Nullable(Of Date), text columns
' empty strings when new or read from NULL, as the program calls .ToString on them), so it binds to
' grids, serialises to XML (<DispatchGateJobRecord><jobXxx>..</jobXxx></DispatchGateJobRecord>) and
' can be set by reflection; plus the few non-column members the program uses.
Imports System.Xml.Serialization

Namespace Global.Lorrinix.dispatchGateJob

    Public Class DispatchGateJobRecord

        Public Property jobJobRID As Integer
        Public Property jobJobNumber As Integer
        Public Property jobClientRef As String = String.Empty
        Public Property jobFromClient As String = String.Empty
        Public Property jobToClient As String = String.Empty
        Public Property jobPaymentBy As String = String.Empty
        Public Property jobCost As Decimal
        Public Property jobVehicle As String = String.Empty
        Public Property jobType As String = String.Empty
        Public Property jobNotes As String = String.Empty
        Public Property jobRep As String = String.Empty
        Public Property jobSusRID As Integer
        Public Property jobZonRID As Integer
        Public Property jobDTScheduledTime As Nullable(Of Date)
        Public Property jobDTNewJob As Nullable(Of Date)
        Public Property jobDTPendingDispatch As Nullable(Of Date)
        Public Property jobDTJobReceived As Nullable(Of Date)
        Public Property jobDTJobStarted As Nullable(Of Date)
        Public Property jobDTJobComplete As Nullable(Of Date)
        Public Property jobDTJobClosed As Nullable(Of Date)
        Public Property jobDTLatestStatus As Nullable(Of Date)
        Public Property jobGroup As String = String.Empty
        Public Property jobText1 As String = String.Empty
        Public Property jobText2 As String = String.Empty
        Public Property jobText3 As String = String.Empty
        Public Property jobText4 As String = String.Empty
        Public Property jobText5 As String = String.Empty
        Public Property jobText6 As String = String.Empty
        Public Property jobText7 As String = String.Empty
        Public Property jobText8 As String = String.Empty
        Public Property jobText9 As String = String.Empty
        Public Property jobYesNo1 As Boolean
        Public Property jobYesNo2 As Boolean
        Public Property jobYesNo3 As Boolean
        Public Property jobYesNo4 As Boolean
        Public Property jobYesNo5 As Boolean
        Public Property jobYesNo6 As Boolean
        Public Property jobNumericLong1 As Integer
        Public Property jobNumericLong2 As Integer
        Public Property jobNumericLong3 As Integer
        Public Property jobNumericLong4 As Integer
        Public Property jobNumericLong5 As Integer
        Public Property jobNumericLong6 As Integer
        Public Property jobNumericLong7 As Integer
        Public Property jobNumericLong8 As Integer
        Public Property jobNumericLong9 As Integer
        Public Property jobNumericSng1 As Single
        Public Property jobNumericSng2 As Single
        Public Property jobNumericSng3 As Single
        Public Property jobNumericSng4 As Single
        Public Property jobNumericSng5 As Single
        Public Property jobNumericSng6 As Single
        Public Property jobNumericSng7 As Single
        Public Property jobNumericSng8 As Single
        Public Property jobNumericSng9 As Single
        Public Property jobCurrency1 As Decimal
        Public Property jobCurrency2 As Decimal
        Public Property jobCurrency3 As Decimal
        Public Property jobCurrency4 As Decimal
        Public Property jobCurrency5 As Decimal
        Public Property jobCurrency6 As Decimal
        Public Property jobDate1 As Nullable(Of Date)
        Public Property jobDate2 As Nullable(Of Date)
        Public Property jobDate3 As Nullable(Of Date)
        Public Property jobDateTime1 As Nullable(Of Date)
        Public Property jobDateTime2 As Nullable(Of Date)
        Public Property jobDateTime3 As Nullable(Of Date)
        Public Property jobMemo1 As String = String.Empty
        Public Property jobProducts As String = String.Empty
        Public Property jobToContactName As String = String.Empty
        Public Property jobToContactTel As String = String.Empty
        Public Property jobToContactMob As String = String.Empty
        Public Property jobAccountNumber As String = String.Empty
        Public Property jobCustomID As String = String.Empty
        Public Property jobLog As String = String.Empty
        Public Property jobAccAction As Short
        Public Property jobPS As String = String.Empty
        Public Property jobPO As String = String.Empty
        Public Property jobTenantName As String = String.Empty
        Public Property jobTenantPhone As String = String.Empty
        Public Property jobDTDispatch As Nullable(Of Date)
        Public Property jobDTRequired As Nullable(Of Date)
        Public Property jobToAddressLine1 As String = String.Empty
        Public Property jobToAddressLine2 As String = String.Empty
        Public Property jobToSuburb As String = String.Empty
        Public Property jobToCity As String = String.Empty
        Public Property jobSiteAddress As String = String.Empty
        Public Property jobInvoiceRef As String = String.Empty
        Public Property jobEmailStatus As Short
        Public Property jobResponseTime As String = String.Empty
        Public Property jobDTJobAccepted As Nullable(Of Date)
        Public Property jobFromAddressLine1 As String = String.Empty
        Public Property jobFromAddressLine2 As String = String.Empty
        Public Property jobFromSuburb As String = String.Empty
        Public Property jobFromCity As String = String.Empty
        Public Property jobFromContactName As String = String.Empty
        Public Property jobFromContactTel As String = String.Empty
        Public Property jobFromContactMob As String = String.Empty
        Public Property jobList1 As String = String.Empty
        Public Property jobList2 As String = String.Empty
        Public Property jobList3 As String = String.Empty
        Public Property jobList4 As String = String.Empty
        Public Property jobList5 As String = String.Empty
        Public Property jobList6 As String = String.Empty
        Public Property jobList7 As String = String.Empty
        Public Property jobList8 As String = String.Empty
        Public Property jobList9 As String = String.Empty
        Public Property jobDTEndTime As Nullable(Of Date)
        Public Property jobClientRID As Integer
        Public Property jobExportStatus As Integer
        Public Property jobVehicleOrder As Integer
        Public Property jobEmailAddress As String = String.Empty
        Public Property jobToPostCode As String = String.Empty
        Public Property jobToState As String = String.Empty
        Public Property jobToCountry As String = String.Empty
        Public Property jobFromPostCode As String = String.Empty
        Public Property jobFromState As String = String.Empty
        Public Property jobFromCountry As String = String.Empty
        Public Property jobDispatchCentreRID As Integer

        ''' <summary>When False, CreateNewJob refuses a job that has neither a client RID nor a paying client.</summary>
        Public Property AllowBlankClient As Boolean

        ''' <summary>Job length in minutes; when above 0, CreateNewJob sets jobDTEndTime = jobDTRequired + Duration.</summary>
        <XmlIgnore()>
        Public Property Duration As Integer

        ''' <summary>True from CreateNewJob until the job is saved by UpdateJob.</summary>
        <XmlIgnore()>
        Public Property IsNewRecord As Boolean
            Get
                Return m_IsNewRecord
            End Get
            Friend Set(value As Boolean)
                m_IsNewRecord = value
            End Set
        End Property
        Private m_IsNewRecord As Boolean

        ''' <summary>The from address on one line, blank parts left out.</summary>
        <XmlIgnore()>
        Public ReadOnly Property FromAddress As String
            Get
                Return JoinAddress(jobFromAddressLine1, jobFromAddressLine2, jobFromSuburb, jobFromCity, jobFromState, jobFromPostCode, jobFromCountry)
            End Get
        End Property

        ''' <summary>The to address on one line, blank parts left out.</summary>
        <XmlIgnore()>
        Public ReadOnly Property ToAddress As String
            Get
                Return JoinAddress(jobToAddressLine1, jobToAddressLine2, jobToSuburb, jobToCity, jobToState, jobToPostCode, jobToCountry)
            End Get
        End Property

        Private Shared Function JoinAddress(ParamArray parts() As String) As String
            Return String.Join(" ", parts.Where(Function(p) Not String.IsNullOrWhiteSpace(p)).Select(Function(p) p.Trim()))
        End Function

        ''' <summary>Makes the record (often a copy of another job) a fresh job: no RID or number,
        ''' status New now, status times, response time and export state cleared, a sent e-mail back
        ''' to "send". Client, addresses and the other details stay.</summary>
        Public Sub SetNewJobDefaults()
            jobJobRID = 0
            jobJobNumber = 0
            jobSusRID = CInt(Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.NewJob)
            Dim n As Date = Date.Now
            jobDTNewJob = n.AddTicks(-(n.Ticks Mod TimeSpan.TicksPerSecond))
            jobDTLatestStatus = jobDTNewJob
            jobDTPendingDispatch = Nothing
            jobDTJobReceived = Nothing
            jobDTJobAccepted = Nothing
            jobDTJobStarted = Nothing
            jobDTJobComplete = Nothing
            jobDTJobClosed = Nothing
            jobResponseTime = String.Empty
            jobExportStatus = 0
            If jobEmailStatus = 2S Then jobEmailStatus = 1S
            m_IsNewRecord = False
        End Sub

    End Class

End Namespace
