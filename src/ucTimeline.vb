' Shows jobs on a Janus timeline next to a month calendar, with a one-row GridEX editor for the
' selected job. Load reads the shared user settings to build the styles, display options, groups
' and grid. Every reload fills the same typed table dt, which the timeline is bound to, so edits
' from dragging, the grid and the Delete key all meet in that table and reach the database through
' the table adapter. Selecting a bar loads its job into jobRecords through IDJ, and grid edits are
' copied back into the bar's row. Bar colours are tracked through each item's Tag, currentItem and
' currentItemColor, and allItemsChanging must be set around bulk reloads so that ItemChanged
' ignores them.
Imports System.Text
Imports Lorrinix.dispatchGate.DispatcherDSTableAdapters
Imports Janus.Windows.GridEX
Imports Janus.Windows.TimeLine
Imports System.Reflection


Public Class ucTimeline

#Region "Events and Variables"

    ''' <summary>
    ''' Raised only by the close toolbar button. The control does nothing else to close itself, so
    ''' the hosting form must handle this event.
    ''' </summary>
    Friend Event CloseClick As EventHandler

#End Region

#Region "Constructor and Load"

    ''' <summary>
    ''' Logs creation after InitializeComponent has run, so Me.Name holds the name the designer
    ''' assigned.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LogMessage("Creating Timeline user control ({0}_New)", Me.Name.ToString)

    End Sub

    ''' <summary>
    ''' The order matters. SetTimelineDisplayOptions binds the data and calls RetrieveFields, and
    ''' only then can CreateTimelineGroups look fields up by name; CreateJobRecordGrid binds the
    ''' still-empty jobRecords. allItemsChanging stays True for the whole sequence so that
    ''' ItemChanged events raised while items are built skip the rounding, saving and grid reload.
    ''' </summary>
    Private Sub ucTimeline_Load(sender As Object, e As EventArgs) Handles Me.Load

        LogMessage("Loading Timeline user control ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        allItemsChanging = True

        SetCalendarBoldedDates()

        SetItemStyles()

        SetTimelineDisplayOptions()

        CreateTimelineGroups()

        CreateJobRecordGrid()

        allItemsChanging = False

    End Sub

#End Region

#Region "Calendar"

    ''' <summary>
    ''' Only raises CloseClick; whatever hosts the control decides what closing means.
    ''' </summary>
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click

        RaiseEvent CloseClick(Me, New EventArgs)

    End Sub

    ''' <summary>
    ''' The calendar's visible range has changed, so the bolded required dates are queried again for
    ''' the new range.
    ''' </summary>
    Private Sub calDateSelector_DatesChanged(sender As Object, e As EventArgs) Handles calDateSelector.DatesChanged

        SetCalendarBoldedDates()

    End Sub

    ''' <summary>
    ''' Calendar and timeline keep each other in step: picking a day here moves the timeline's first
    ''' date, and tmlTimeline_FirstDateChanged copies that date back to the calendar.
    ''' </summary>
    Private Sub calDateSelector_SelectionChanged(sender As Object, e As EventArgs) Handles calDateSelector.SelectionChanged

        tmlTimeline.FirstDate = calDateSelector.CurrentDate

    End Sub

    ''' <summary>
    ''' Builds the filter shared by every timeline and calendar query. For example, an
    ''' ExcludedStatus of "5,7" yields "(susGP1 &lt;&gt; 0 OR susGP2 &lt;&gt; 0) AND (NOT susRID IN
    ''' (5,7))". The setting is inserted as it stands, so it must already be a comma-separated list
    ''' of numbers.
    ''' </summary>
    Private Function GetSqlWhere() As String

        If String.IsNullOrEmpty(SharedUserSettings.Timeline.ExcludedStatus) Then

            Return String.Format("(susGP1 <> 0 OR susGP2 <> 0)")

        Else

            Return String.Format("(susGP1 <> 0 OR susGP2 <> 0) AND (NOT susRID IN ({0}))", SharedUserSettings.Timeline.ExcludedStatus)

        End If

    End Function

    ''' <summary>
    ''' Collects each distinct day in the calendar's visible range that has at least one job
    ''' required on it and passes through GetSqlWhere, then bolds those days on both the side
    ''' calendar and the timeline's drop-down calendar.
    ''' </summary>
    Private Sub SetCalendarBoldedDates()

        LogMessage("{1} - {2} ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString,
                                   calDateSelector.DatesRange.Start.ToString,
                                   calDateSelector.DatesRange.End.ToString)

        Dim boldedDates As New List(Of Date)

        Dim sb As New System.Text.StringBuilder

        ' A DatabaseType of 1 uses CAST AS DATE to group by day; any other value uses FORMAT. Both
        ' queries return a single RequiredDate column.
        If SharedUserSettings.DatabaseType.Equals(1) Then

            sb.AppendFormat("SELECT CAST(jobDTRequired AS DATE) AS 'RequiredDate' FROM Jobs")
            sb.AppendFormat(" INNER JOIN JobStatus ON Jobs.jobSusRID = JobStatus.susRID")
            ' Both bounds are strict comparisons, but the range is widened to 00:00:00 on the
            ' first day and 23:59:59 on the last, so jobs on the boundary days are still included.
            ' SqlDateDelimiter is placed on both sides of each literal.
            sb.AppendFormat(" WHERE jobDTRequired > {0}{1}{0} AND jobDTRequired < {0}{2}{0} AND ({3}) GROUP BY CAST(jobDTRequired AS DATE)",
                                SqlDateDelimiter,
                                calDateSelector.DatesRange.Start.ToString("yyyy-MM-dd 00:00:00"),
                                calDateSelector.DatesRange.End.ToString("yyyy-MM-dd 23:59:59"),
                                GetSqlWhere())

        Else
            sb.AppendFormat("SELECT FORMAT(jobDTRequired,'yyyy-mm-dd') AS RequiredDate FROM Jobs")
            sb.AppendFormat(" INNER JOIN JobStatus ON Jobs.jobSusRID = JobStatus.susRID")
            sb.AppendFormat(" WHERE jobDTRequired > {0}{1}{0} AND jobDTRequired < {0}{2}{0} AND ({3}) GROUP BY FORMAT(jobDTRequired,'yyyy-mm-dd')",
                               SqlDateDelimiter,
                               calDateSelector.DatesRange.Start.ToString("yyyy-MM-dd 00:00:00"),
                               calDateSelector.DatesRange.End.ToString("yyyy-MM-dd 23:59:59"),
                               GetSqlWhere())

        End If

        ' The column is declared as Date before Fill runs, so the rows arrive as Date values
        ' whichever SQL branch produced them, and the loop below can read them with CDate.
        Dim dt As New DataTable
        dt.Columns.Add("RequiredDate", GetType(Date))

        Using conn As New OleDb.OleDbConnection(DispatcherConn.ConnectionString)

            Using cmd As New OleDb.OleDbCommand(sb.ToString, conn)

                Using da As New OleDb.OleDbDataAdapter(cmd)

                    ' Counts failed attempts across retries and is passed to HandledException so
                    ' it can see how many attempts have failed so far.
                    Dim dbErrorCount As Integer

                    dt.Clear()

' Failed attempts jump back here, so a retry reopens the connection and runs the same command and
' adapter again.
RetryCommand:
                    Try

                        conn.Open()

                        da.Fill(dt)

                        conn.Close()

                        For Each r As DataRow In dt.Rows

                            boldedDates.Add(CDate(r.Item(0)))

                        Next

                    Catch ex As Exception

                        ' The connection is closed before any retry, because the next attempt
                        ' calls Open again.
                        If Not conn.State = ConnectionState.Closed Then conn.Close()

                        dbErrorCount += 1

                        ' When HandledException returns False, the method goes on with whatever
                        ' dates were collected, possibly none, and the calendars are still updated
                        ' below.
                        If HandledException(ex, MethodBase.GetCurrentMethod().Name.ToString, dbErrorCount) Then

                            GoTo RetryCommand

                        End If

                    End Try

                End Using

            End Using

        End Using

        ' ToArray is called once for each calendar, so the two controls do not share one array
        ' instance.
        calDateSelector.BoldedDates = boldedDates.ToArray
        tmlTimeline.DropDownCalendar.BoldedDates = boldedDates.ToArray

    End Sub

#End Region

#Region "Timeline"

    ''' <summary>
    ''' Builds one format condition for each row of the FormatStyles table, keyed by fmsStyleName
    ''' with ARGB back and fore colours and a bold flag. Elsewhere these conditions are only looked
    ''' up by key: ColorCodeItems reads their colours by name, so the stored style names need to
    ''' include the keys it asks for.
    ''' </summary>
    Private Sub SetItemStyles()

        Try

            Using ta As New FormatStylesTableAdapter

                ta.Connection = DispatcherConn

                Dim dt As New DispatcherDS.FormatStylesDataTable

                ta.Fill(dt)

                ' An empty styles table falls back to the built-in defaults.
                If dt.Rows.Count > 0 Then

                    For Each dr As DispatcherDS.FormatStylesRow In dt

                        Dim fsc As New TimeLineFormatCondition

                        fsc.Key = dr.fmsStyleName
                        fsc.FormatStyle.BackColor = Color.FromArgb(dr.fmsBackColorA, dr.fmsBackColorR, dr.fmsBackColorG, dr.fmsBackColorB)
                        fsc.FormatStyle.ForeColor = Color.FromArgb(dr.fmsForeColorA, dr.fmsForeColorR, dr.fmsForeColorG, dr.fmsForeColorB)

                        If dr.fmsFontBold Then
                            fsc.FormatStyle.FontBold = Janus.Windows.TimeLine.TriState.True
                        Else
                            fsc.FormatStyle.FontBold = Janus.Windows.TimeLine.TriState.False
                        End If

                        ' Every condition gets the same filter, jobSUSRid equal to 1, so only the
                        ' key and colours tell the conditions apart.
                        fsc.FilterCondition = New TimeLineFilterCondition(New TimeLineField("jobSUSRid"),
                                                                             Janus.Windows.TimeLine.ConditionOperator.Equal,
                                                                             1)
                        tmlTimeline.FormatConditions.Add(fsc)

                    Next

                Else

                    SetItemStylesDefault()

                End If

            End Using

        Catch ex As Exception

            ' A failure partway through the loop still ends in the defaults. SetItemStylesDefault
            ' clears FormatConditions first, so any half-built set is dropped.
            LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            SetItemStylesDefault()

        End Try

    End Sub

    ''' <summary>
    ''' Fills FormatConditions with a fixed set of keyed styles whose names match those that
    ''' ColorCodeItems looks up. It clears the collection first, so it can run after a partly failed
    ''' SetItemStyles without creating duplicate keys.
    ''' </summary>
    Private Sub SetItemStylesDefault()

        LogMessage("No database format styles returned setting up default styles ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        Try

            tmlTimeline.FormatConditions.Clear()
            ' The five-number overload sets only the ARGB back colour; the fore colour's alpha,
            ' red, green and blue all default to zero and bold defaults to False.
            AddFormatCondition("NewJob", 255, 255, 255, 255)
            AddFormatCondition("Dispatch", 255, 255, 255, 204)
            AddFormatCondition("Dispatching", 255, 255, 255, 102)
            AddFormatCondition("WaitingOnDevice", 255, 51, 204, 255)
            AddFormatCondition("Received", 255, 255, 204, 102)
            AddFormatCondition("Accepted", 255, 153, 204, 102)
            AddFormatCondition("Started", 255, 0, 255, 102)
            AddFormatCondition("Stalled", 255, 153, 204, 255)
            AddFormatCondition("Complete", 255, 255, 255, 255)
            AddFormatCondition("Closed", 255, 0, 204, 204)
            AddFormatCondition("User1", 255, 240, 240, 240)
            AddFormatCondition("User2", 255, 224, 224, 224)
            AddFormatCondition("User3", 255, 208, 208, 208)
            AddFormatCondition("User4", 255, 192, 192, 192)
            AddFormatCondition("User5", 255, 176, 176, 176)
            AddFormatCondition("NoShow", 255, 0, 153, 153)
            AddFormatCondition("Cancelled", 255, 102, 153, 153)
            AddFormatCondition("Recall", 255, 153, 204, 204)
            AddFormatCondition("Recalling", 255, 0, 255, 255)
            AddFormatCondition("NoDebtor", 255, 204, 204, 255)
            ' With the nine-number overload the fore colour is also given; here it is opaque white
            ' on an opaque black back colour.
            AddFormatCondition("Deleted", 255, 0, 0, 0, 255, 255, 255, 255)

            ' The last argument turns bold on, for this key and the two warning styles that
            ' follow.
            AddFormatCondition("RedWhiteBold", 255, 255, 0, 0, 255, 255, 255, 255, Janus.Windows.TimeLine.TriState.True)
            AddFormatCondition("Warning1", 255, 204, 0, 0, 255, 255, 255, 255, Janus.Windows.TimeLine.TriState.True)
            AddFormatCondition("Warning2", 255, 255, 51, 0, 255, 255, 255, 255, Janus.Windows.TimeLine.TriState.True)
            AddFormatCondition("Warning3", 255, 255, 153, 0, 255, 255, 255, 255)
            AddFormatCondition("Warning4", 255, 255, 204, 51)

        Catch ex As Exception

            LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the timeline settings onto the control and then binds it to the job table. The member
    ''' names and data source are set before RetrieveFields, so the timeline's field list is built
    ''' from the bound columns that CreateTimelineGroups later looks up.
    ''' </summary>
    Private Sub SetTimelineDisplayOptions()

        ' Cached for SetTimelineToolTip, which appends this column's value to each bar's text
        ' unless it is empty or "None".
        itemTextField = SharedUserSettings.Timeline.ItemTextField

        calDateSelector.CurrentDate = Date.Today

        With tmlTimeline

            ' The single-argument TimeSpan constructor reads the stored setting as a number of
            ' ticks.
            .WorkStartTime = New TimeSpan(SharedUserSettings.Timeline.WorkStartTime)
            .WorkEndTime = New TimeSpan(SharedUserSettings.Timeline.WorkEndTime)

            ' The settings hold enum member names as text. Enum.Parse throws on a name the enum
            ' does not define, and nothing here catches that, so the exception leaves Load.
            .WorkWeek = [Enum].Parse(GetType(Janus.Windows.TimeLine.DayOfWeek), SharedUserSettings.Timeline.WorkWeek)
            .FirstDayOfWeek = [Enum].Parse(GetType(Janus.Windows.TimeLine.DayOfWeek), SharedUserSettings.Timeline.FirstDayOfWeek)

            .BottomTier.Count = SharedUserSettings.Timeline.BottomTierCount
            .IntervalSize = SharedUserSettings.Timeline.IntervalSize
            .BottomTier.CustomFormat = SharedUserSettings.Timeline.BottomTierCustomFormat

            .ItemLayoutMode = [Enum].Parse(GetType(Janus.Windows.TimeLine.ItemLayoutMode), SharedUserSettings.Timeline.ItemLayoutMode)

            .HighlightCurrentTime = SharedUserSettings.Timeline.HighlightCurrentTime

            ' StartTimeMember and EndTimeMember must name columns of the job table, because they
            ' are applied before DataSource is assigned.
            .StartTimeMember = SharedUserSettings.Timeline.StartTimeMember
            .EndTimeMember = SharedUserSettings.Timeline.EndTimeMember

            .DataSource = LoadData()

            ' Builds tmlTimeline.Fields from the data source; CreateGroup depends on those fields
            ' existing.
            .RetrieveFields()

        End With

    End Sub

    ''' <summary>
    ''' The one table instance shared by the whole control. Every FillByWhere call refills it in
    ''' place, so the timeline, which stays bound to it, sees new data after a Refetch. WithEvents
    ''' lets dt_JobsStatusLinkedRowChanged watch it for edits.
    ''' </summary>
    Private WithEvents dt As New DispatcherDS.JobsStatusLinkedDataTable
    ''' <summary>
    ''' Refills the shared dt with jobs that match GetSqlWhere and returns that same instance.
    ''' Callers other than SetTimelineDisplayOptions ignore the return value and rely on the binding
    ''' instead.
    ''' </summary>
    Private Function LoadData()

        LogMessage("Loading data with WHERE [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, GetSqlWhere())

        Using ta As New JobsStatusLinkedTableAdapter

            ta.Connection = DispatcherConn

            ta.FillByWhere(dt, GetSqlWhere(), MethodBase.GetCurrentMethod().Name.ToString)

            ' Returning from inside Using still disposes the adapter; the table itself lives on in
            ' the field.
            Return dt

        End Using

    End Function

    ''' <summary>
    ''' Rebuilds the timeline grouping from the four group settings. It clears first, so calling it
    ''' again after the Group By dialog replaces the groups rather than adding to them. Groups are
    ''' added in setting order, so group 1 is the outermost level.
    ''' </summary>
    Private Sub CreateTimelineGroups()

        tmlTimeline.Groups.Clear()

        With SharedUserSettings.Timeline

            ' "None" marks an unused grouping slot, and that slot is skipped; a later slot can
            ' still add a group.
            If Not .TimelineGroup1.DataMember.Equals("None") Then

                tmlTimeline.Groups.Add(CreateGroup(.TimelineGroup1.DataMember, .TimelineGroup1.SortOrder))

            End If

            If Not .TimelineGroup2.DataMember.Equals("None") Then

                tmlTimeline.Groups.Add(CreateGroup(.TimelineGroup2.DataMember, .TimelineGroup2.SortOrder))

            End If

            If Not .TimelineGroup3.DataMember.Equals("None") Then

                tmlTimeline.Groups.Add(CreateGroup(.TimelineGroup3.DataMember, .TimelineGroup3.SortOrder))

            End If

            If Not .TimelineGroup4.DataMember.Equals("None") Then

                tmlTimeline.Groups.Add(CreateGroup(.TimelineGroup4.DataMember, .TimelineGroup4.SortOrder))

            End If

        End With

    End Sub

    ''' <summary>
    ''' Creates a group on the named timeline field, sorted by the stored setting and bucketed by
    ''' day.
    ''' </summary>
    Private Function CreateGroup(dataMember As String, groupSortOrder As Integer) As TimeLineGroup

        ' The integer sort order is converted to its digits, which Enum.Parse accepts as a numeric
        ' value. dataMember must be a field that RetrieveFields found.
        Dim g As New TimeLineGroup(tmlTimeline.Fields(dataMember), [Enum].Parse(GetType(Janus.Windows.TimeLine.SortOrder), groupSortOrder))

        g.GroupInterval = Janus.Windows.TimeLine.GroupInterval.Day

        Return g

    End Function

    ''' <summary>
    ''' Copies the back and fore colours of the format condition that matches the row's job status
    ''' onto the item's own format style; the bar style is left alone. Items without a typed job row
    ''' are skipped, and any exception, such as from a missing condition key, is logged rather than
    ''' raised.
    ''' </summary>
    Private Sub ColorCodeItems(item As TimeLineItem)

        Try

            If item IsNot Nothing Then

                If item.DataRow IsNot Nothing Then

                    Dim r As DispatcherDS.JobsStatusLinkedRow = TryCast(item.DataRow.row, DispatcherDS.JobsStatusLinkedRow)

                    If r IsNot Nothing Then

                        With item

                            ' jobSusRID is parsed as a number. A value that the enum does not name
                            ' still parses, matches no Case, and ends up with the white-on-black
                            ' default.
                            Select Case [Enum].Parse(GetType(DispatchGateEnums.JobStatus), r.jobSusRID)
                                Case DispatchGateEnums.JobStatus.NewJob
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("NewJob").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("NewJob").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Dispatch
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Dispatch").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Dispatch").FormatStyle.ForeColor
                                ' Declined and Failed, like Recalled below, share the RedWhiteBold
                                ' style rather than having keys of their own.
                                Case DispatchGateEnums.JobStatus.Declined, DispatchGateEnums.JobStatus.Failed
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("RedWhiteBold").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("RedWhiteBold").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Received
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Received").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Received").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Accepted
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Accepted").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Accepted").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Started
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Started").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Started").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Recall
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Recall").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Recall").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Recalled
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("RedWhiteBold").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("RedWhiteBold").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Complete
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Complete").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Complete").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.NoShow
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("NoShow").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("NoShow").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Closed
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Closed").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Closed").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Cancelled
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Cancelled").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Cancelled").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Stalled
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Stalled").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Stalled").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Deleted
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Deleted").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Deleted").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.WaitingOnDevice
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("WaitingOnDevice").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("WaitingOnDevice").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Dispatching
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Dispatching").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Dispatching").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.UserDefined1
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("User1").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("User1").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.UserDefined2
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("User2").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("User2").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.UserDefined3
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("User3").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("User3").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.UserDefined4
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("User4").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("User4").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.UserDefined5
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("User5").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("User5").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.Recalling
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("Recalling").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("Recalling").FormatStyle.ForeColor
                                Case DispatchGateEnums.JobStatus.NoDebtor
                                    .FormatStyle.BackColor = tmlTimeline.FormatConditions("NoDebtor").FormatStyle.BackColor
                                    .FormatStyle.ForeColor = tmlTimeline.FormatConditions("NoDebtor").FormatStyle.ForeColor
                                ' Reached for any status value that has no Case above.
                                Case Else
                                    .FormatStyle.BackColor = Color.White
                                    .FormatStyle.ForeColor = Color.Black
                            End Select

                        End With

                    End If

                End If

            End If

        Catch ex As Exception

            LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Shorthand for a back colour only: the fore colour is all zeros and the font is not bold.
    ''' </summary>
    Private Sub AddFormatCondition(key As String, bA As Integer, bR As Integer, bG As Integer, bB As Integer)

        AddFormatCondition(key, bA, bR, bG, bB, 0, 0, 0, 0, Janus.Windows.TimeLine.TriState.False)

    End Sub

    ''' <summary>
    ''' Shorthand for explicit back and fore colours without bold.
    ''' </summary>
    Private Sub AddFormatCondition(key As String, bA As Integer, bR As Integer, bG As Integer, bB As Integer, fA As Integer, fR As Integer, fG As Integer, fB As Integer)

        AddFormatCondition(key, bA, bR, bG, bB, fA, fR, fG, fB, Janus.Windows.TimeLine.TriState.False)

    End Sub

    ''' <summary>
    ''' Adds one keyed condition to tmlTimeline.FormatConditions. A failure, for example when
    ''' FromArgb rejects a component outside 0 to 255, is logged and that single style is skipped.
    ''' </summary>
    Private Sub AddFormatCondition(key As String, bA As Integer, bR As Integer, bG As Integer, bB As Integer, fA As Integer, fR As Integer, fG As Integer, fB As Integer, isBold As Janus.Windows.TimeLine.TriState)

        Try

            Dim fsc As New TimeLineFormatCondition

            ' The same jobSUSRid equal to 1 filter that SetItemStyles uses, so both paths build
            ' conditions of the same shape.
            fsc.FilterCondition = New TimeLineFilterCondition(New TimeLineField("jobSUSRid"),
                                                                 Janus.Windows.TimeLine.ConditionOperator.Equal,
                                                                 1)
            fsc.Key = key
            fsc.FormatStyle.BackColor = Color.FromArgb(bA, bR, bG, bB)
            fsc.FormatStyle.ForeColor = Color.FromArgb(fA, fR, fG, fB)
            fsc.FormatStyle.FontBold = isBold

            tmlTimeline.FormatConditions.Add(fsc)

        Catch ex As Exception

            LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Callers that hold an item with an assigned Index use this overload; only ItemRead bypasses
    ''' the index test.
    ''' </summary>
    Private Sub SetTimelineToolTip(item As TimeLineItem)

        SetTimelineToolTip(item, False)

    End Sub

    ''' <summary>
    ''' Rebuilds a bar's visible text and tooltip from its typed job row, gives non-editable
    ''' statuses a navy bar and Tag, and then reapplies the status colours. Any failure is only
    ''' logged, so a bad row leaves its item with partial text.
    ''' </summary>
    Private Sub SetTimelineToolTip(item As TimeLineItem, ignoreIndex As Boolean)

        Try

            ' Item indexes start at 0, so the first item is included too.
            If ignoreIndex = True Or item.Index >= 0 Then

                Dim dr As DispatcherDS.JobsStatusLinkedRow = TryCast(item.DataRow.row, DispatcherDS.JobsStatusLinkedRow)

                If dr IsNot Nothing Then

                    Dim textFieldValue As String = String.Empty

                    ' For example, with itemTextField set to jobVehicle and the vehicle value V7,
                    ' textFieldValue becomes " : V7".
                    If Not String.IsNullOrEmpty(itemTextField) AndAlso Not itemTextField.Equals("None") Then

                        textFieldValue = String.Format(" : {0}", dr.Item(itemTextField))

                    End If

                    ' Job number 1042 with that suffix gives "1042 : V7"; Trim drops trailing
                    ' spaces when the suffix is empty.
                    item.Text = String.Format("{0}{1}", dr.jobJobNumber, textFieldValue).Trim

                    Dim sb As New StringBuilder

                    sb.AppendFormat("Job Number: {0}", dr.jobJobNumber)
                    sb.AppendLine()
                    sb.AppendFormat("Start Time: {0}", item.StartTime)
                    sb.AppendLine()
                    sb.AppendFormat("End Time: {0}", item.EndTime)
                    sb.AppendLine()
                    ' Shows whole minutes; CInt rounds, so a 90.5-minute duration prints as 90.
                    sb.AppendFormat("Duration: {0}", CInt(item.Duration.TotalMinutes))
                    sb.AppendLine()
                    sb.AppendFormat("Vehicle: {0}", dr.jobVehicle)
                    sb.AppendLine()
                    ' StatusDisplayNameHashtable is keyed by the parsed enum value, not by the raw
                    ' number.
                    sb.AppendFormat("Status: {0}", StatusDisplayNameHashtable.Item([Enum].Parse(GetType(DispatchGateEnums.JobStatus), dr.jobSusRID)))

                    item.ToolTipText = sb.ToString

                    ' Only these four statuses keep the bar's default colour and a Nothing Tag.
                    ' They are the same four that LoadJobRecordGrid leaves editable in the grid,
                    ' and they are also the statuses that ItemDrag checks against EditableStatus.
                    Select Case CType([Enum].Parse(GetType(DispatchGateEnums.JobStatus), dr.jobSusRID), DispatchGateEnums.JobStatus)
                        Case DispatchGateEnums.JobStatus.NewJob, DispatchGateEnums.JobStatus.Declined, DispatchGateEnums.JobStatus.Failed, DispatchGateEnums.JobStatus.Recalled
                            ' leave as is

                        Case Else
                            ' Tag stores the bar colour to return to when the item is later
                            ' deselected; the selection handlers read it back into
                            ' currentItemColor.
                            item.Tag = Color.Navy
                            item.ItemBarFomatStyle.BackColor = Color.Navy

                    End Select

                    ' Runs last, so the status colours are applied after the text, tooltip and
                    ' navy bar.
                    ColorCodeItems(item)

                End If

            End If

        Catch ex As Exception

            LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Double-clicking empty timeline space starts a new job whose required time and grouping
    ''' fields are taken from the spot that was clicked.
    ''' </summary>
    Private Sub tmlTimeline_DoubleClick(sender As Object, e As EventArgs) Handles tmlTimeline.DoubleClick

        Dim tml As TimeLine = TryCast(sender, TimeLine)

        If tml IsNot Nothing Then

            Dim hitTestResult As TimeLineArea = tml.HitTest

            ' Double-clicks on an existing item are ignored here.
            If Not hitTestResult.Equals(TimeLineArea.Item) Then

                Dim nvp As New List(Of KeyValuePair(Of String, Object))
                Dim dtd As Date? = tmlTimeline.GetDateTimeAt()

                ' A future time is rounded down to the ten-minute mark, so 14:37:25 becomes
                ' 14:30:00. Seconds are trimmed only when rounding happens, so 14:30:25 is kept as
                ' it is.
                If dtd.HasValue AndAlso dtd > Date.Now Then

                    Dim remainder As Integer = dtd.Value.Minute Mod 10

                    If remainder > 0 Then

                        dtd = dtd.Value.AddMinutes(0 - remainder).AddSeconds(0 - dtd.Value.Second)

                    End If

                Else

                    ' Clicking at a past time, or where no time can be read, uses the current time
                    ' instead.
                    dtd = Date.Now

                End If

                nvp.Add(New KeyValuePair(Of String, Object)("jobDTRequired", dtd))

                Dim grInitial As TimeLineGroupRow = Nothing

                ' Walks from the innermost group row out to the root, pairing each group's field
                ' name with that row's value, so the new job inherits every grouping value, such
                ' as a vehicle.
                grInitial = tml.GetGroupRowAt
                While grInitial IsNot Nothing

                    nvp.Add(New KeyValuePair(Of String, Object)(grInitial.Group.Field.DataMember, (grInitial.Value)))
                    grInitial = grInitial.ParentRow
                End While

                ' The list always carries jobDTRequired first, followed by one entry for each
                ' enclosing group row.
                CreateNewJob(nvp)

            End If

        End If

    End Sub

    ''' <summary>
    ''' While a bar is being dragged, its start and end are rebuilt with seconds set to zero, so
    ''' 09:15:42 becomes 09:15:00. A tooltip shows the proposed times from the event arguments.
    ''' </summary>
    Private Sub tmlTimeline_DraggingItem(sender As Object, e As DraggingItemEventArgs) Handles tmlTimeline.DraggingItem

        Try
            e.Item.StartTime = CDate(e.Item.StartTime.Date & " " & e.Item.StartTime.Hour & ":" & e.Item.StartTime.Minute & ":00")
            e.Item.EndTime = CDate(e.Item.EndTime.Date & " " & e.Item.EndTime.Hour & ":" & e.Item.EndTime.Minute & ":00")

        Catch ex As Exception

            LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

        ' Keeps the drag tooltip visible for half a second.
        ttpTimeline.AutoPopDelay = 500

        Dim sb As New StringBuilder()
        sb.AppendFormat("Start {0}", e.StartTime.ToString())
        sb.AppendLine()
        sb.AppendFormat("End {0}", e.EndTime.ToString())
        ttpTimeline.SetToolTip(tmlTimeline, sb.ToString)

    End Sub

    ''' <summary>
    ''' Lets a bar be dragged only when its status number appears in the comma-separated
    ''' EditableStatus setting. For example, "1,3,4" allows status 3 and blocks status 2. Items
    ''' without a typed job row are left to the control's default.
    ''' </summary>
    Private Sub tmlTimeline_ItemDrag(sender As Object, e As Janus.Windows.TimeLine.ItemDragEventArgs) Handles tmlTimeline.ItemDrag

        Dim dr As DispatcherDS.JobsStatusLinkedRow = TryCast(e.Item.DataRow.row, DispatcherDS.JobsStatusLinkedRow)

        If dr IsNot Nothing Then

            Dim rowStatus As Integer

            ' A null status leaves rowStatus at 0, so such a row is draggable only if 0 is in the
            ' list.
            If Not dr.IsjobSusRIDNull Then rowStatus = dr.jobSusRID

            ' Dragging is allowed only when the job's status RID is one of the numbers listed in the
            ' EditableStatus setting.
            If Array.IndexOf(SharedUserSettings.Timeline.EditableStatus.Split(","c), rowStatus.ToString) >= 0 Then

                e.Cancel = False

            Else

                e.Cancel = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Keeps the calendar on the timeline's first date after the timeline scrolls, the other half
    ''' of the calendar sync.
    ''' </summary>
    Private Sub tmlTimeline_FirstDateChanged(sender As Object, e As EventArgs) Handles tmlTimeline.FirstDateChanged

        calDateSelector.CurrentDate = tmlTimeline.FirstDate

    End Sub

    ''' <summary>
    ''' After the user moves or resizes a bar, this trims the seconds, marks the item red, refreshes
    ''' its text, saves the table, and loads the job into the grid. While allItemsChanging is True,
    ''' or for items whose Index is negative, nothing happens.
    ''' </summary>
    Private Sub tmlTimeline_ItemChanged(sender As Object, e As ItemChangeEventArgs) Handles tmlTimeline.ItemChanged

        If allItemsChanging = False Then

            If e.Item.Index >= 0 Then

                Try
                    e.Item.StartTime = CDate(e.Item.StartTime.Date & " " & e.Item.StartTime.Hour & ":" & e.Item.StartTime.Minute & ":00")

                    ' An end that has fallen before the start is rebuilt from the start plus the
                    ' minutes component of the item's duration instead of being trimmed.
                    If e.Item.EndTime < e.Item.StartTime Then

                        e.Item.EndTime = DateAdd(DateInterval.Minute, e.Item.Duration.Minutes, e.Item.StartTime)

                    Else

                        e.Item.EndTime = CDate(e.Item.EndTime.Date & " " & e.Item.EndTime.Hour & ":" & e.Item.EndTime.Minute & ":00")

                    End If

                Catch ex As Exception

                    LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

                End Try

                ' Red marks an unsaved edit. UpdateDataChanges then writes the change and clears
                ' the current item's Tag again, and LoadJobRecordGrid finally paints the bar
                ' yellow as the selected item.
                e.Item.Tag = Color.Red
                currentItemColor = e.Item.Tag
                SetTimelineToolTip(e.Item)
                UpdateDataChanges()

                LoadJobRecordGrid(e.Item)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Runs as each item is read from the data source. It passes True so the text and colours are
    ''' set before any Index test would pass.
    ''' </summary>
    Private Sub tmlTimeline_ItemRead(sender As Object, e As ItemEventArgs) Handles tmlTimeline.ItemRead

        If e.Item IsNot Nothing Then

            SetTimelineToolTip(e.Item, True)

        End If

    End Sub

    ''' <summary>
    ''' Delete on a selected bar asks for confirmation and then marks the job Deleted, records a
    ''' status history entry, saves, and refills the table. Jobs are never removed from the table
    ''' here, and any other key is ignored.
    ''' </summary>
    Private Sub tmlTimeline_KeyDown(sender As Object, e As KeyEventArgs) Handles tmlTimeline.KeyDown

        If e.KeyCode = Keys.Delete Then

            Dim hitTestResult As TimeLineArea = tmlTimeline.HitTest

            Select Case hitTestResult

                ' Pressing Delete over blank space only shows a notice.
                Case TimeLineArea.Blank
                    MessageBox.Show("No item is selected to delete.",
                                    ProductTitle,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)
                Case TimeLineArea.Item

                    Dim item As TimeLineItem = tmlTimeline.GetItemAt

                    If item IsNot Nothing Then

                        If MessageBox.Show("Do you want to delete Job Number " & item.GetValue("jobJobNumber"),
                                        ProductTitle,
                                        MessageBoxButtons.YesNo,
                                        MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                            Dim dr As DispatcherDS.JobsStatusLinkedRow = TryCast(item.DataRow.row, DispatcherDS.JobsStatusLinkedRow)

                            If dr IsNot Nothing Then

                                ' One timestamp is used both for the row's latest-status time and
                                ' for the history entry, so the two match.
                                Dim dt As Date = ICU.DateNow
                                Dim nuss As DispatchGateEnums.JobStatus = [Enum].Parse(GetType(DispatchGateEnums.JobStatus), dr.jobSusRID)
                                Dim jrid As Integer = dr.jobJobRID
                                Dim jn As Integer = dr.jobJobNumber

                                ' Marks the job Deleted rather than removing its row. A job that
                                ' is already Deleted is only logged, with no second history entry.
                                If nuss.Equals(DispatchGateEnums.JobStatus.Deleted) = False Then

                                    dr.jobSusRID = DispatchGateEnums.JobStatus.Deleted
                                    dr.jobDTLatestStatus = dt

                                    ' The row change and the history insert are separate steps;
                                    ' the row itself is written by the adapter Update below.
                                    DataManager.Instance.InsertStatusHistory(jrid, jn, DispatchGateEnums.JobStatus.Deleted, dt, ICU.FormatEx("{0} user updated status", 255, LoggedInUser.Name))

                                    LogMessage("Deleted job number [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, jn)

                                Else

                                    LogMessage("Status not changed as job number [{1}] already Deleted ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, jn)

                                End If

                            End If

                            ' Runs after any confirmed Delete, even when the item had no typed
                            ' row.
                            Using ta As New JobsStatusLinkedTableAdapter

                                ta.Connection = DispatcherConn

                                ta.Update(dt)

                                ta.FillByWhere(dt, GetSqlWhere(), MethodBase.GetCurrentMethod().Name.ToString)

                                ' The grid is emptied because the deleted job's record may still
                                ' be shown, and the restore colour falls back to blue.
                                jobRecords.Clear()

                                gexJobRecord.Refetch()

                                currentItemColor = Drawing.Color.Blue

                            End Using

                        End If

                    End If

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Creates the shared tooltip the first time a bar is pressed, when none exists yet, and sets
    ''' its first text to that bar's start time. Later presses leave the tooltip alone; DraggingItem
    ''' updates its text.
    ''' </summary>
    Private Sub tmlTimeline_MouseDown(sender As Object, e As MouseEventArgs) Handles tmlTimeline.MouseDown

        Dim item As TimeLineItem = tmlTimeline.GetItemAt(e.X, e.Y)

        If item IsNot Nothing Then

            If ttpTimeline Is Nothing Then

                ttpTimeline = New System.Windows.Forms.ToolTip()
                ttpTimeline.AutomaticDelay = 0
                ttpTimeline.SetToolTip(tmlTimeline, CStr(item.StartTime))

            End If

        End If

    End Sub

    ''' <summary>
    ''' Handles selection by hit test. A click on blank space clears the grid and restores the
    ''' previous bar's colour. A click on an item restores the previous bar, gives the new one its
    ''' stored colour, and then loads it into the grid, which turns it yellow.
    ''' </summary>
    Private Sub tmlTimeline_SelectedItemsChanged(sender As Object, e As EventArgs) Handles tmlTimeline.SelectedItemsChanged

        Try

            Dim tml As TimeLine = TryCast(sender, TimeLine)

            If tml IsNot Nothing AndAlso tml.IsDisposed = False Then

                Dim hitTestResult As TimeLineArea = tml.HitTest

                Select Case hitTestResult

                    ' Clearing SelectedItems means that no bar stays highlighted once the grid is
                    ' empty.
                    Case TimeLineArea.Blank

                        jobRecords.Clear()
                        gexJobRecord.Refetch()

                        ' Puts back the colour the previous bar had before it turned yellow.
                        If currentItem IsNot Nothing Then

                            currentItem.ItemBarFomatStyle.BackColor = currentItemColor

                        End If

                        currentItem = Nothing
                        tml.SelectedItems.Clear()

                    Case TimeLineArea.Item

                        ' The previous bar gets its status colours again and its bar colour from
                        ' its Tag, which is blue when no Tag is set.
                        If currentItem IsNot Nothing Then

                            ColorCodeItems(currentItem)

                            If currentItem.Tag IsNot Nothing Then

                                currentItemColor = CType(currentItem.Tag, Color)

                            Else

                                currentItemColor = Drawing.Color.Blue

                            End If

                            currentItem.ItemBarFomatStyle.BackColor = currentItemColor

                        End If

                        Dim item As TimeLineItem = tmlTimeline.GetItemAt

                        ' The fore colour is forced to black, and currentItemColor is set from
                        ' this item's Tag. LoadJobRecordGrid then makes this item currentItem, so
                        ' the colour is ready for when it is deselected.
                        If item IsNot Nothing Then

                            item.FormatStyle.ForeColor = Color.Black

                            If item.Tag IsNot Nothing Then

                                currentItemColor = CType(item.Tag, Color)

                            Else

                                currentItemColor = Drawing.Color.Blue

                            End If

                            item.ItemBarFomatStyle.BackColor = currentItemColor

                        End If

                        ' Called even when no item is under the cursor; LoadJobRecordGrid then
                        ' just empties the grid.
                        LoadJobRecordGrid(item)

                End Select

            End If

        Catch ex As Exception

            LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

#End Region

#Region "Job Record Grid"

    ''' <summary>
    ''' The item whose job is shown in the grid and which is painted yellow. SetRequiredDateAndTime,
    ''' CalculateEndDate, CalculateDurationTime and UpdateTimeineItem write through it, so it must
    ''' be set while the grid holds a record.
    ''' </summary>
    Private currentItem As TimeLineItem = Nothing
    ''' <summary>
    ''' The bar colour to put back when currentItem loses the selection. It is taken from the item's
    ''' Tag: red for unsaved edits, navy for non-editable statuses, and blue by default.
    ''' </summary>
    Private currentItemColor As Color = Color.Blue
    ''' <summary>
    ''' Name of the job column whose value is appended to each bar's text; "None" or empty means
    ''' only the job number is shown.
    ''' </summary>
    Private itemTextField As String = "None"
    ''' <summary>
    ''' True while Load or Save rebuilds items, so that ItemChanged skips work that would otherwise
    ''' save and reload during the rebuild.
    ''' </summary>
    Private allItemsChanging As Boolean

    ''' <summary>
    ''' Creates a job with defaults plus the given field values, then opens the job record form for
    ''' it and refreshes the timeline if the form is not cancelled. Any previous selection is
    ''' un-highlighted first, and the special trial limit can stop the whole process before anything
    ''' is created.
    ''' </summary>
    Private Sub CreateNewJob(fieldValues As List(Of KeyValuePair(Of String, Object)))

        ' Restores the previous bar from its Tag, or to blue, because the grid is about to show a
        ' different job.
        If currentItem IsNot Nothing Then

            If currentItem.Tag IsNot Nothing Then

                currentItemColor = CType(currentItem.Tag, Color)

            Else

                currentItemColor = Drawing.Color.Blue

            End If

            currentItem.ItemBarFomatStyle.BackColor = currentItemColor

        End If

        tmlTimeline.SelectedItems.Clear()

        LogMessage("User is about to create a new job  ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        ' In special trial mode the job count limit is checked before anything is created; the
        ' method returns without creating a job.
        If IsSpecialTrialMode AndAlso DataManager.Instance.IsSpecialTrialLimitExceeded Then

            MessageBox.Show("The special trial version of " & ProductTitle & " only allows a total of 30 jobs in the database at one time." & ICU.NewLine & "Please delete existing jobs to continue adding jobs.",
                            ProductTitle,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)

            LogMessage(LogSeverity.Critical, "Special Trial Mode number of jobs in the database exceeded 30 no new jobs can be added ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            Exit Sub

        End If

        Dim dgr As New DispatchGateJobRecord

        ' Defaults are applied first, so the values passed in below override them.
        dgr.SetNewJobDefaults()
        dgr.AllowBlankClient = True

        If Options.optUseDispatchCentre = True Then

            dgr.jobDispatchCentreRID = LoggedInUser.DispatchCentreID

        End If

        ' Each key is matched by reflection to a writable property of the record. For example, a
        ' jobDTRequired entry sets that property, and a group field with no matching property is
        ' skipped without error.
        For Each kvp As KeyValuePair(Of String, Object) In fieldValues

            LogMessage("Setting field [{1}] value [{2}]({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, kvp.Key, kvp.Value.ToString)

            Dim pi As PropertyInfo = dgr.GetType.GetProperty(kvp.Key)

            If pi IsNot Nothing AndAlso pi.CanWrite Then

                pi.SetValue(dgr, kvp.Value, Nothing)

            End If

        Next

        ' The reply's Result decides the next step, and IDJ.Log is written between dotted lines
        ' either way.
        Dim reply As DGJobReply = IDJ.CreateNewJob(dgr)

        modLogging.LogMessage(LogSeverity.DottedLine, "")
        LogMessage("Create job log ({0}){2}{1}",
                   MethodBase.GetCurrentMethod().Name.ToString,
                   IDJ.Log,
                   vbNewLine)
        modLogging.LogMessage(LogSeverity.DottedLine, "")

        Select Case reply.Result

            Case DGJobResult.Success

                LogMessage("New job created successfully RID [{1}] job number [{2}] about to display job record form ({0})", MethodBase.GetCurrentMethod().Name.ToString, dgr.jobJobRID, dgr.jobJobNumber)

                ' The form receives the same record object, whose jobJobRID is used afterwards to
                ' find the new row.
                Using jrf As New frmJobRecord(dgr)

                    ' Any result other than Cancel counts as saved and triggers the refresh.
                    If jrf.ShowDialog <> DialogResult.Cancel Then

                        RefreshTimelineAfterEdit(dgr.jobJobRID)

                    End If

                    jrf.Dispose()

                End Using

            Case Else

                LogMessage("New job failed with result [" & reply.Result.ToString & "] description [" & reply.Description & "] (" & Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
                MessageBox.Show("Create New Job failed with error: " & ICU.NewLine & """" & reply.Description & """" & ICU.NewLine(2) & "Please try again or correct the issue shown above.",
                            ProductTitle,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)

        End Select

    End Sub

    ''' <summary>
    ''' Refills the shared table, finds the given job's row by its jobJobRID key, makes its bar the
    ''' current item with fresh text and grid contents, and then redraws the timeline. A job that
    ''' the SQL filter hides is only logged.
    ''' </summary>
    Private Sub RefreshTimelineAfterEdit(newJobRID As Integer)

        Using ta As New JobsStatusLinkedTableAdapter

            ta.Connection = DispatcherConn

            ta.FillByWhere(dt, GetSqlWhere(), MethodBase.GetCurrentMethod().Name.ToString)

        End Using

        ' FindByjobJobRID is the typed table's key lookup, so it returns Nothing when the filter
        ' excluded the job.
        Dim dr As DataRow = dt.FindByjobJobRID(newJobRID)

        If dr IsNot Nothing Then

            currentItem = tmlTimeline.GetItem(dr)

            SetTimelineToolTip(currentItem)

            LoadJobRecordGrid(currentItem)

        Else

            LogMessage(LogSeverity.Critical, "No Item Data was returned for Job RID {1} display not refreshed ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, newJobRID)

        End If

        ' Redraws the timeline whether or not the row was found.
        tmlTimeline.Refetch()

    End Sub

    ''' <summary>
    ''' Shows one item's job in the grid. It empties jobRecords, paints the item yellow, makes it
    ''' currentItem, fills missing times on its row, and loads the full record through IDJ by job
    ''' number. It then enables or greys out the grid depending on the record's status. Errors are
    ''' logged, not raised.
    ''' </summary>
    Private Sub LoadJobRecordGrid(item As TimeLineItem)

        Try

            jobRecords.Clear()

            If item IsNot Nothing Then

                If currentItem IsNot Nothing Then

                    If currentItem.Tag IsNot Nothing Then

                        currentItemColor = CType(currentItem.Tag, Color)

                    Else

                        currentItemColor = Drawing.Color.Blue

                    End If

                End If

                ' Yellow marks the selected bar. The colour to restore later was already saved
                ' into currentItemColor by the caller.
                item.ItemBarFomatStyle.BackColor = Color.Yellow
                currentItem = item

                If item.DataRow IsNot Nothing Then

                    Dim dr As DispatcherDS.JobsStatusLinkedRow = TryCast(item.DataRow.row, DispatcherDS.JobsStatusLinkedRow)

                    If dr IsNot Nothing Then

                        ' A missing required time is filled from the job's creation time, and a
                        ' missing end time from that plus optJobDuration minutes; for example, a
                        ' required time of 10:00 with a duration of 60 gives 11:00. These writes
                        ' change the row, so the table's RowChanged handler marks the bar red and
                        ' flags unsaved data.
                        If dr.IsjobDTRequiredNull Then

                            dr.jobDTRequired = dr.jobDTNewJob

                        End If

                        If dr.IsjobDTEndTimeNull Then

                            dr.jobDTEndTime = dr.jobDTRequired.AddMinutes(Options.optJobDuration)

                        End If

                        ' jobRecords holds at most this one record, because it is cleared at the
                        ' start of every load.
                        currentRecord = IDJ.GetJob(dr.jobJobNumber)

                        jobRecords.Add(currentRecord)

                    End If

                End If

            End If

            gexJobRecord.Refetch()

            ' The status is read from currentRecord, which after an empty load still holds the
            ' previously loaded record.
            Select Case [Enum].Parse(GetType(DispatchGateEnums.JobStatus), currentRecord.jobSusRID)

                ' These four statuses keep the grid editable; every other status greys the grid
                ' out and disables it.
                Case DispatchGateEnums.JobStatus.NewJob, DispatchGateEnums.JobStatus.Declined, DispatchGateEnums.JobStatus.Failed, DispatchGateEnums.JobStatus.Recalled

                    ' A grid greyed out by an earlier load is rebuilt through CreateJobRecordGrid
                    ' and then enabled again; a grid that is already editable is left as it is.
                    If jobRecordDisabled Then

                        CreateJobRecordGrid()

                        gexJobRecord.Enabled = True
                        jobRecordDisabled = False

                    End If

                Case Else

                    ' Every column's cell background turns WhiteSmoke as a visual cue that the
                    ' record is read-only.
                    For i As Integer = 0 To gexJobRecord.RootTable.Columns.Count - 1

                        gexJobRecord.RootTable.Columns(i).CellStyle.BackColor = Color.WhiteSmoke

                    Next

                    gexJobRecord.Enabled = False
                    jobRecordDisabled = True

            End Select

        Catch ex As Exception

            LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

#Region "Data Manipulation"

    ''' <summary>
    ''' True after LoadJobRecordGrid has greyed out the grid, so the next editable record knows to
    ''' rebuild it.
    ''' </summary>
    Private jobRecordDisabled As Boolean
    ''' <summary>
    ''' The record last fetched through IDJ. UpdateSiteAddress and gexJobRecord_Leave read it, and
    ''' it stays set after the grid is emptied.
    ''' </summary>
    Private currentRecord As DispatchGateJobRecord = Nothing
    ''' <summary>
    ''' The grid's data source, holding either nothing or the single selected job. Grid edits go
    ''' into this object, and CalculateResponseTime writes to its first entry directly.
    ''' </summary>
    Private jobRecords As New System.Collections.ObjectModel.Collection(Of DispatchGateJobRecord)

    ''' <summary>
    ''' Set when the user clicks the button of a nullable date column, and read once in
    ''' EndCustomEdit to store Nothing instead of the picker's value.
    ''' </summary>
    Private allowSetDateToNull As Boolean
    ''' <summary>
    ''' The key of the column whose button was last clicked; ShowClients compares it with the
    ''' warnings search field.
    ''' </summary>
    Private buttonClickColKey As String = String.Empty

#End Region

#Region "DataGrid Settings"

    ''' <summary>
    ''' Binds the grid to jobRecords, applies DoGridOptions, and then shows the five
    ''' timeline-related columns in a fixed order from 0 to 4. Those column keys must exist after
    ''' DoGridOptions has run.
    ''' </summary>
    Private Sub CreateJobRecordGrid()

        With gexJobRecord

            .DataSource = jobRecords

            DoGridOptions(gexJobRecord)

            .RootTable.Columns("jobJobNumber").Visible = True
            .RootTable.Columns("jobDTRequired").Visible = True
            .RootTable.Columns("jobDTEndTime").Visible = True
            .RootTable.Columns("Duration").Visible = True
            .RootTable.Columns("jobVehicle").Visible = True

            .RootTable.Columns("jobJobNumber").Position = 0
            .RootTable.Columns("jobDTRequired").Position = 1
            .RootTable.Columns("jobDTEndTime").Position = 2
            .RootTable.Columns("Duration").Position = 3
            .RootTable.Columns("jobVehicle").Position = 4

        End With

    End Sub

    ''' <summary>
    ''' A single date-and-time editor shared by every custom-edit date cell, so InitCustomEdit
    ''' reconfigures it each time an edit starts.
    ''' </summary>
    Private dtPicker As New ucDateTimeEditor

    ''' <summary>
    ''' Shows grid data errors to the user and logs them.
    ''' </summary>
    Private Sub gexJobRecord_Error(sender As Object, e As Janus.Windows.GridEX.ErrorEventArgs) Handles gexJobRecord.Error

        MessageBox.Show(e.ErrorMessage, "Job Record", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        LogException(e.Exception, Reflection.MethodBase.GetCurrentMethod().Name.ToString)

    End Sub

    ''' <summary>
    ''' An emptied lead time or duration becomes 0, so later CInt and minute calculations on those
    ''' cells always get a number.
    ''' </summary>
    Private Sub gexJobRecord_UpdatingCell(sender As Object, e As UpdatingCellEventArgs) Handles gexJobRecord.UpdatingCell

        Select Case e.Column.Key

            Case "leadtime", "duration"

                If e.Value Is Nothing Then e.Value = 0

        End Select

    End Sub

    ''' <summary>
    ''' Keeps related cells consistent after an edit. Split date and time cells are merged into the
    ''' full DateTime and back again, lead time and dispatch time follow each other, duration and
    ''' end time follow each other, addresses feed the site address, and job type changes the cost
    ''' and response time. Some of these edits also update the timeline row.
    ''' </summary>
    Private Sub gexJobRecord_CellUpdated(sender As Object, e As ColumnActionEventArgs) Handles gexJobRecord.CellUpdated

        Select Case e.Column.Key

            ' Editing the separate date or time cell rebuilds jobDTRequired, and the end time then
            ' moves to keep the duration.
            Case "requiredtime", "requireddate"

                SetRequiredDate()
                CalculateEndDate()

            ' Editing the full required time pushes it back into the split cells and the timeline
            ' row before the end time is recalculated.
            Case "jobDTRequired"

                SetRequiredDateAndTime()
                CalculateEndDate()

            ' Dispatch time has the same split and merge pair but no end time or timeline write.
            Case "dispatchtime", "dispatchdate"

                SetDispatchDate()

            Case "jobDTDispatch"

                SetDispatchDateAndTime()

            ' A new lead time moves jobDTDispatch back from the required time.
            Case "leadtime"

                ' need some special handling here to keep leadtime in sync with jobDTDispatch

                CalculateLeadTime()

            ' An edited end time recomputes the duration; an edited duration recomputes the end
            ' time.
            Case "jobDTEndTime"
                CalculateDurationTime()
            Case "duration"
                CalculateEndDate()
            Case "jobDTNewJob", "jobDTJobStarted"

                ' need to calculate job response time in case date response dt has been modified

                CalculateResponseTime()

            ' A change to the "to" or "from" address may rewrite the site address, depending on
            ' optFullAddress.
            Case "jobToClient", "jobToAddressLine1", "jobToAddressLine2", "jobToSuburb", "jobToCity", "jobToPostCode"

                UpdateSiteAddress("to")

            Case "jobFromClient", "jobFromAddressLine1", "jobFromAddressLine2", "jobFromSuburb", "jobFromCity", "jobFromPostCode"

                UpdateSiteAddress("from")

            ' Reads the job type once and passes it to both cost lookup and response-time
            ' scheduling, then copies it onto the timeline row so the bar text reflects the
            ' change.
            Case "jobType", "jobPaymentBy"

                Dim currentJobType As String = gexJobRecord.GetValue("jobType")

                LookUpCost(currentJobType)

                CalculateJobResponseTime(currentJobType)

                UpdateTimeineItem("jobType")

            Case "jobVehicle"

                UpdateTimeineItem("jobVehicle")

        End Select

        ' When warnings are enabled, editing the configured search field looks up warning text for
        ' that field's value.
        If Options.optUseWarnings Then

            If e.Column.Key.Equals(Options.WarningsSearchFieldName) Then

                GetAndSetWarningsText(Options.WarningsSearchFieldName, Options.WarningsTargetFieldName, Options.optWarningsSearchPrecision)

            End If

        End If

        ' A word-wrapped column is redrawn after an edit.
        If e.Column.WordWrap Then

            gexJobRecord.Refresh()

        End If

    End Sub

    ''' <summary>
    ''' Column buttons do one of several things. On client columns they open the client picker. On
    ''' split required or dispatch cells they clear the full DateTime. On other date columns they
    ''' arm allowSetDateToNull, so the next custom edit stores Nothing; jobDTRequired and
    ''' jobDTEndTime are excluded from clearing.
    ''' </summary>
    Private Sub gexJobRecord_ColumnButtonClick(sender As Object, e As ColumnActionEventArgs) Handles gexJobRecord.ColumnButtonClick

        buttonClickColKey = e.Column.Key
        Dim existing As String

        Select Case e.Column.Key

            Case "jobPaymentBy", "jobFromClient", "jobToClient"

                existing = gexJobRecord.GetValue(e.Column.Key)

                ShowClients(e.Column.Key, existing)

            ' Clearing jobDTRequired and committing with UpdateData fires CellUpdated, which
            ' rebuilds the value through SetRequiredDate or SetRequiredDateAndTime.
            Case "requireddate", "requiredtime"

                gexJobRecord.EditMode = EditMode.EditOn
                gexJobRecord.SetValue("jobDTRequired", Nothing)
                gexJobRecord.UpdateData()

            Case "dispatchdate", "dispatchtime"

                gexJobRecord.EditMode = EditMode.EditOn
                gexJobRecord.SetValue("jobDTDispatch", Nothing)
                gexJobRecord.UpdateData()

            ' These two dates must never be cleared, so their buttons disarm the flag instead.
            Case "jobDTRequired", "jobDTEndTime"

                allowSetDateToNull = False

            ' Only DateTime columns arm the clear; buttons on other kinds of columns do nothing.
            Case Else

                If e.Column.DataTypeCode = TypeCode.DateTime Then

                    allowSetDateToNull = True
                    gexJobRecord.EditMode = EditMode.EditOn

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Finishes an edit in the shared picker. Either it stores Nothing once, when a column button
    ''' armed that, or it stores the picker's date with seconds removed. A cancelled edit changes
    ''' nothing.
    ''' </summary>
    Private Sub gexJobRecord_EndCustomEdit(sender As Object, e As EndCustomEditEventArgs) Handles gexJobRecord.EndCustomEdit

        If e.CancelUpdate = False Then

            ' The flag is reset immediately, so only the one edit after the button click clears
            ' the date.
            If allowSetDateToNull Then

                e.Value = Nothing
                gexJobRecord.SetValue(e.Column.Key, Nothing)
                allowSetDateToNull = False

            Else

                ' The picker's value is used whenever the incoming value is empty or differs from
                ' it, and it passes through DateStripSeconds before being stored.
                If e.Value Is Nothing OrElse Not e.Value.Equals(dtPicker.DatePicker.Value) Then

                    e.Value = DateStripSeconds(dtPicker.DatePicker.Value)

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Prepares the shared picker for the cell being edited. It uses the cell's value when there is
    ''' one, and otherwise the current time without seconds. The time part is hidden for jobDate1,
    ''' jobDate2 and jobDate3.
    ''' </summary>
    Private Sub gexJobRecord_InitCustomEdit(sender As Object, e As InitCustomEditEventArgs) Handles gexJobRecord.InitCustomEdit

        With dtPicker

            ' DBNull is checked separately because database cells arrive as DBNull rather than
            ' Nothing.
            If e.Value IsNot Nothing AndAlso Not TypeOf (e.Value) Is DBNull Then

                .DatePicker.Value = CDate(e.Value)

                .TimePicker.Enabled = True

                ' jobDate1 to jobDate3 are edited as dates only, so their time picker is hidden
                ' though still enabled.
                .TimePicker.Visible = Not (e.Column.Key.Equals("jobDate1") Or e.Column.Key.Equals("jobDate2") Or e.Column.Key.Equals("jobDate3"))

                .TimePicker.Value = CDate(e.Value)

            Else

                Dim dt As Date = ICU.DateNow
                .DatePicker.Value = dt.AddSeconds(0 - dt.Second)

                .TimePicker.Enabled = True
                .TimePicker.Visible = Not (e.Column.Key.Equals("jobDate1") Or e.Column.Key.Equals("jobDate2") Or e.Column.Key.Equals("jobDate3"))
                ' The date-only columns get ICU.DateToday for the time part; all other columns get
                ' the current time without seconds.
                .TimePicker.Value = IIf(Not (e.Column.Key.Equals("jobDate1") Or e.Column.Key.Equals("jobDate2") Or e.Column.Key.Equals("jobDate3")),
                                       dt.AddSeconds(0 - dt.Second),
                                       ICU.DateToday)

            End If

        End With

        e.EditControl = dtPicker

    End Sub

    ''' <summary>
    ''' The lead time and duration cells take only digits and control keys such as Backspace, so
    ''' those cells hold whole minutes.
    ''' </summary>
    Private Sub gexJobRecord_KeyPress(sender As Object, e As KeyPressEventArgs) Handles gexJobRecord.KeyPress

        Dim gx As GridEX = TryCast(sender, GridEX)

        If gx IsNot Nothing Then

            Select Case gx.CurrentColumn.Key

                Case "leadtime", "duration"

                    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Fills the grid's unbound helper cells as each record row loads. Split date and time copies,
    ''' lead time, duration and optional response time are all derived from the bound DateTime
    ''' columns, and each calculation falls back to 0 when a value is missing, reversed or too
    ''' large.
    ''' </summary>
    Private Sub gexJobRecord_LoadingRow(sender As Object, e As RowLoadEventArgs) Handles gexJobRecord.LoadingRow

        If e.Row.RowType = RowType.Record Then

            ' Both split cells receive the full DateTime; the grid columns presumably format them
            ' as a date and a time.
            e.Row.Cells("requiredtime").Value = e.Row.Cells("jobDTRequired").Value
            e.Row.Cells("requireddate").Value = e.Row.Cells("jobDTRequired").Value
            e.Row.Cells("dispatchtime").Value = e.Row.Cells("jobDTDispatch").Value
            e.Row.Cells("dispatchdate").Value = e.Row.Cells("jobDTDispatch").Value

            Dim dr As Date? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTRequired").Value)
            Dim dn As Date? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTDispatch").Value)
            Dim du As Date? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTEndTime").Value)

            ' Lead time is the number of minutes from dispatch to required time. For example,
            ' dispatch at 09:15 and required at 10:00 gives 45. When dispatch is not earlier than
            ' the required time, or either is missing, the lead time is 0.
            If dr.HasValue AndAlso dn.HasValue Then

                If dr.Value > dn.Value Then

                    Try

                        ' CInt overflows when the difference in minutes exceeds the Integer range;
                        ' that case is logged and the cell is set to 0.
                        e.Row.Cells("leadtime").Value = CInt(dr.Value.Subtract(dn.Value).TotalMinutes)

                    Catch ex As OverflowException

                        LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                        e.Row.Cells("leadtime").Value = 0

                    End Try

                Else

                    e.Row.Cells("leadtime").Value = 0

                End If

            Else

                e.Row.Cells("leadtime").Value = 0

            End If

            ' Duration is the number of minutes from required time to end time; for example, 10:00
            ' to 11:30 gives 90. A missing or earlier end time gives 0.
            If du.HasValue AndAlso dr.HasValue Then

                If du.Value > dr.Value Then

                    Try

                        e.Row.Cells("duration").Value = CInt(du.Value.Subtract(dr.Value).TotalMinutes)

                    Catch ex As OverflowException

                        LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                        e.Row.Cells("duration").Value = 0

                    End Try

                Else

                    e.Row.Cells("duration").Value = 0

                End If

            Else

                e.Row.Cells("duration").Value = 0

            End If

            ' Response time runs from job creation to job start. An unstarted job counts up to
            ' now, and a job without a creation time shows a zero TimeSpan, written as "00:00:00".
            If Options.optCalcJobResponseTime Then

                Dim dt1 As Date? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTNewJob").Value)
                Dim dt2 As Date? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTJobStarted").Value)

                If dt1.HasValue Then

                    If Not dt2.HasValue Then dt2 = ICU.DateNow

                    e.Row.Cells("jobResponseTime").Value = dt2.Value.Subtract(dt1.Value).ToString

                Else

                    e.Row.Cells("jobResponseTime").Value = New System.TimeSpan(0).ToString

                End If

            End If

        End If

    End Sub

#End Region

#Region "Custom Actions"

    ''' <summary>
    ''' Merges the separate date and time cells into jobDTRequired. For example, a requireddate on
    ''' some day combined with a requiredtime of 14:20 gives that day at 14:20. A missing date
    ''' becomes today, and a missing time leaves the result at midnight.
    ''' </summary>
    Private Sub SetRequiredDate()

        Dim t1 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("requiredtime"))
        Dim d1 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("requireddate"))
        Dim t2 As TimeSpan = New TimeSpan(0)

        If t1.HasValue Then

            t2 = t1.Value.TimeOfDay

        Else

            ' An empty time cell is filled with today's date, which carries no time of day, so the
            ' merged time stays at midnight.
            gexJobRecord.SetValue("requiredtime", ICU.DateToday)

        End If

        If Not d1.HasValue Then

            d1 = ICU.DateToday
            gexJobRecord.SetValue("requireddate", ICU.DateToday)

        End If

        ' Only the date part of d1 is kept, so whatever time the date cell carries is replaced by
        ' t2.
        gexJobRecord.SetValue("jobDTRequired", d1.Value.Date.Add(t2))

    End Sub

    ''' <summary>
    ''' Spreads jobDTRequired into the split cells and onto the timeline row, so the bar moves with
    ''' the grid. It relies on currentItem being set, which LoadJobRecordGrid does whenever the grid
    ''' shows a record.
    ''' </summary>
    Private Sub SetRequiredDateAndTime()

        gexJobRecord.SetValue("requiredtime", gexJobRecord.GetValue("jobDTRequired"))
        gexJobRecord.SetValue("requireddate", gexJobRecord.GetValue("jobDTRequired"))
        Dim r As DispatcherDS.JobsStatusLinkedRow = TryCast(currentItem.DataRow.Row, DispatcherDS.JobsStatusLinkedRow)
        If r IsNot Nothing Then r.jobDTRequired = gexJobRecord.GetValue("jobDTRequired")

    End Sub

    ''' <summary>
    ''' Does for jobDTDispatch what SetRequiredDate does for jobDTRequired, with the same today and
    ''' midnight fallbacks.
    ''' </summary>
    Private Sub SetDispatchDate()

        Dim t1 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("dispatchtime"))
        Dim d1 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("dispatchdate"))
        Dim t2 As TimeSpan = New TimeSpan(0)

        If t1.HasValue Then

            t2 = t1.Value.TimeOfDay

        Else

            gexJobRecord.SetValue("dispatchtime", ICU.DateToday)

        End If

        If Not d1.HasValue Then

            d1 = ICU.DateToday
            gexJobRecord.SetValue("dispatchdate", ICU.DateToday)

        End If

        gexJobRecord.SetValue("jobDTDispatch", d1.Value.Date.Add(t2))

    End Sub

    ''' <summary>
    ''' Copies jobDTDispatch into its split cells; unlike the required-time version, it does not
    ''' write to the timeline row.
    ''' </summary>
    Private Sub SetDispatchDateAndTime()

        gexJobRecord.SetValue("dispatchtime", gexJobRecord.GetValue("jobDTDispatch"))
        gexJobRecord.SetValue("dispatchdate", gexJobRecord.GetValue("jobDTDispatch"))

    End Sub

    ''' <summary>
    ''' Recomputes the duration cell from the required and end times and copies the end time onto
    ''' the timeline row, refreshing the bar's tooltip. For example, 10:00 to 11:30 sets the
    ''' duration to 90. A missing or earlier end time sets the duration to 0 and leaves the row
    ''' unchanged.
    ''' </summary>
    Private Sub CalculateDurationTime()

        Dim dt1 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTRequired"))
        Dim dt2 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTEndTime"))

        If dt2.HasValue AndAlso dt1.HasValue Then

            If dt2.Value > dt1.Value Then

                Try

                    gexJobRecord.SetValue("duration", CInt(dt2.Value.Subtract(dt1.Value).TotalMinutes))

                    ' Only the end time is written to the row; the required time reaches the row
                    ' through SetRequiredDateAndTime.
                    Dim dr As DispatcherDS.JobsStatusLinkedRow = TryCast(currentItem.DataRow.Row, DispatcherDS.JobsStatusLinkedRow)
                    If dr IsNot Nothing Then
                        dr.jobDTEndTime = dt2.Value
                        SetTimelineToolTip(currentItem)
                    End If

                Catch ex As OverflowException

                    LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                    gexJobRecord.SetValue("duration", 0)

                End Try

            Else

                gexJobRecord.SetValue("duration", 0)

            End If

        Else

            gexJobRecord.SetValue("duration", 0)

        End If

    End Sub

    ''' <summary>
    ''' Sets the end time to the required time plus the duration in minutes, in both the grid and
    ''' the timeline row. For example, 10:00 plus 90 gives 11:30. The end time is left as it is when
    ''' the required time is empty.
    ''' </summary>
    Private Sub CalculateEndDate()

        Dim dt1 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTRequired"))
        ' CInt turns an empty cell into 0, so int1 always has a value, and an empty duration puts
        ' the end time at the required time.
        Dim int1 As Integer? = CInt(gexJobRecord.GetValue("duration"))

        If dt1.HasValue AndAlso int1.HasValue Then

            Dim ts As New TimeSpan(0, int1.Value, 0)
            gexJobRecord.SetValue("jobDTEndTime", dt1.Value.Add(ts))
            Dim dr As DispatcherDS.JobsStatusLinkedRow = TryCast(currentItem.DataRow.Row, DispatcherDS.JobsStatusLinkedRow)
            If dr IsNot Nothing Then
                dr.jobDTEndTime = dt1.Value.Add(ts)
                SetTimelineToolTip(currentItem)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Updates the response-time text on the single grid record directly rather than through the
    ''' grid. A job that has not started yet, or whose creation time is missing, gets an empty
    ''' string; otherwise the text is the started minus created TimeSpan, for example "01:25:00".
    ''' </summary>
    Private Sub CalculateResponseTime()

        If Options.optCalcJobResponseTime Then

            Dim dt1 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTNewJob"))
            Dim dt2 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTJobStarted"))
            Dim ts As TimeSpan
            Dim useCurrent As Boolean

            If dt1.HasValue Then

                ' The current time only stands in for the start time during the calculation;
                ' useCurrent then blanks the displayed value.
                If Not dt2.HasValue Then

                    dt2 = ICU.DateNow
                    useCurrent = True

                End If

                Try

                    ts = dt2.Value.Subtract(dt1.Value)

                    jobRecords.Item(0).jobResponseTime = ts.ToString

                    If useCurrent = True Then

                        jobRecords.Item(0).jobResponseTime = String.Empty

                    Else

                        jobRecords.Item(0).jobResponseTime = ts.ToString

                    End If

                Catch ex As OverflowException

                    LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                    jobRecords.Item(0).jobResponseTime = String.Empty

                End Try

            Else

                jobRecords.Item(0).jobResponseTime = String.Empty

            End If

        End If

    End Sub

    ''' <summary>
    ''' Moves jobDTDispatch to the lead time before jobDTRequired and refreshes the split dispatch
    ''' cells. For example, required at 10:00 with a lead time of 45 gives a dispatch time of 09:15.
    ''' An empty lead time counts as 0, so dispatch equals the required time. Nothing changes when
    ''' the required time is empty.
    ''' </summary>
    Private Sub CalculateLeadTime()

        Dim i As Integer? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("leadtime"))
        Dim dr As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTRequired"))
        If dr.HasValue Then

            Dim dn As Date = dr.Value.AddMinutes(0 - i.GetValueOrDefault)

            gexJobRecord.SetValue("jobDTDispatch", dn)

            SetDispatchDateAndTime()

        End If

    End Sub

    ''' <summary>
    ''' Copies the record's full address into jobSiteAddress when the edited side matches
    ''' optFullAddress: 1 follows the "from" address and 2 follows the "to" address. This is the
    ''' same mapping that CopyDefaultClientDetails uses.
    ''' </summary>
    Private Sub UpdateSiteAddress(destination As String)

        If destination.Equals("to") Then

            If Options.optFullAddress.Equals(2) Then

                gexJobRecord.SetValue("jobSiteAddress", currentRecord.ToAddress)

            End If

        End If

        If destination.Equals("from") Then

            If Options.optFullAddress.Equals(1) Then

                gexJobRecord.SetValue("jobSiteAddress", currentRecord.FromAddress)

            End If

        End If

    End Sub

    ''' <summary>
    ''' When the job type has a response time, the required time is rescheduled to the creation time
    ''' plus that many minutes. The end time and dispatch time then follow, keeping the current
    ''' duration and lead time. For example, a job created at 08:00 with a response time of 30 and a
    ''' lead time of 15 becomes required at 08:30 and dispatched at 08:15.
    ''' </summary>
    Private Sub CalculateJobResponseTime(jobTypeName As String)

        If Options.optCalcJobResponseTime Then

            ' The job-type list is loaded the first time it is needed and then reused.
            If supportEntities Is Nothing Then supportEntities = New SupportTableData
            Dim result As New CollectionView(supportEntities.JobTypes)
            result.ApplyFilter("typTypeName", jobTypeName)

            If result.Count > 0 Then

                Dim jobType As DispatchGateJobType = CType(result.Item(0), DispatchGateJobType)

                If jobType.typResponseTime > 0 Then

                    Dim dt1 As Date? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTNewJob"))
                    ' A missing creation time falls back to the default Date before the minutes
                    ' are added.
                    Dim dt2 As Date = dt1.GetValueOrDefault.AddMinutes(jobType.typResponseTime)

                    gexJobRecord.SetValue("jobDTRequired", dt2)
                    SetRequiredDateAndTime()
                    CalculateEndDate()
                    CalculateLeadTime()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills jobCost from the client's price for the job type, falling back to the job type's
    ''' standard amount when the client price is 0. When a cost greater than 0 already exists, the
    ''' user is asked first, and answering No keeps the existing cost.
    ''' </summary>
    Private Sub LookUpCost(jobTypeName As String)

        If Options.optJRAutoCost Then

            Dim dc As Decimal? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobCost"))

            ' An empty cost gives a Nothing comparison, which If treats as False, so there is no
            ' prompt; the same applies to a cost of 0.
            If dc > 0 Then

                If MessageBox.Show("Do you want to recalculate the Job Cost?",
                                   ProductTitle,
                                   MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then

                    Exit Sub

                End If

            End If

            If Not String.IsNullOrEmpty(jobTypeName) Then

                If supportEntities Is Nothing Then supportEntities = New SupportTableData
                Dim result As New CollectionView(supportEntities.JobTypes)
                result.ApplyFilter("typTypeName", jobTypeName)

                If result.Count > 0 Then

                    Dim jobType As DispatchGateJobType = CType(result.Item(0), DispatchGateJobType)
                    Dim rid As Integer? = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobClientRID"))
                    ' A job with no client gives RID 0; a lookup result of exactly 0 means the
                    ' standard type amount is used.
                    Dim cp As Decimal = DataManager.Instance.GetClientPricing(rid.GetValueOrDefault, jobType.typTypeRID)

                    If cp.Equals(0D) Then

                        cp = jobType.typTypeAmount

                    End If

                    gexJobRecord.SetValue("jobCost", cp)

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Looks up warning text for the value in the search field and copies it to the target field.
    ''' The target is left untouched when the search value is empty or no warning is returned. If
    ''' either field name is missing, the problem is logged as critical instead.
    ''' </summary>
    Private Sub GetAndSetWarningsText(searchFieldName As String, targetFieldName As String, searchPrecision As Double)

        If Not String.IsNullOrEmpty(searchFieldName) AndAlso Not String.IsNullOrEmpty(targetFieldName) Then

            LogMessage("Getting warnings for field name [{1}] with precision [{2}] to target field [{3}] ({0})",
                       Reflection.MethodBase.GetCurrentMethod().Name.ToString,
                       searchFieldName,
                       searchPrecision,
                       targetFieldName)

            Dim address As String

            address = ICU.NullToString(gexJobRecord.GetValue(searchFieldName))

            ' The value is read through ICU.NullToString, so an empty or null cell skips the
            ' lookup.
            If Not String.IsNullOrEmpty(address) Then

                Dim warning As String = DataManager.Instance.GetWarningText(address, searchPrecision)

                If Not String.IsNullOrEmpty(warning) Then

                    gexJobRecord.SetValue(targetFieldName, warning)

                End If

            End If

        Else

            LogMessage(LogSeverity.Critical, "Use warnings [True] but null or empty searchFieldName or targetFieldName ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End If

    End Sub

    ''' <summary>
    ''' Opens the client picker and applies the chosen client to the column whose button was
    ''' clicked, using the lead time of the client's suburb. Closing the picker without a choice
    ''' changes nothing.
    ''' </summary>
    Private Sub ShowClients(sourceColumn As String, existingClient As String)

        Dim dc As DispatchGateClient = DispatchGateSelectedClient.Show(existingClient)
        Dim leadTime As Integer

        If dc IsNot Nothing Then

            ' The suburb is found by exact, case-sensitive name; with no match the lead time stays
            ' 0.
            If supportEntities Is Nothing Then supportEntities = New SupportTableData
            Dim suburb As DispatchGateSuburb = supportEntities.Suburbs.Find(PredicateWrapper(Of DispatchGateSuburb, String).ToPredicate(New PredicateWrapper(Of DispatchGateSuburb, String)(dc.cliSuburb1, AddressOf FindSuburbByName)))

            If suburb IsNot Nothing Then leadTime = suburb.subLeadTime

            Select Case sourceColumn

                ' Choosing the paying client also sets the billing fields, can fill empty notes,
                ' and can copy the client into the From or To address according to
                ' optClientDetails, where 1 means From and 2 means To.
                Case "jobPaymentBy"

                    gexJobRecord.SetValue("jobPaymentBy", dc.cliCompany)
                    gexJobRecord.SetValue("jobClientRID", dc.cliClientRID)
                    ' Stored as a Short, 1 or 0, from the client's send-email flag.
                    gexJobRecord.SetValue("jobEmailStatus", IIf(dc.cliSendEmail, CShort(1), CShort(0)))
                    gexJobRecord.SetValue("jobAccountNumber", dc.cliAccountNumber)
                    gexJobRecord.SetValue("jobCustomID", dc.cliCustomID)

                    If Not Options.optClientEmailAddress.Equals(0) Then

                        gexJobRecord.SetValue("jobEmailAddress", dc.cliEmail)

                    End If

                    If Options.optAccNumWarning AndAlso String.IsNullOrEmpty(dc.cliAccountNumber) Then

                        MessageBox.Show("No Account number has been set up for the selected Client.",
                                         ProductTitle,
                                         MessageBoxButtons.OK,
                                         MessageBoxIcon.Warning)

                    End If

                    If Options.optClientsDetailsToNotes Then

                        If String.IsNullOrEmpty(gexJobRecord.GetValue("jobNotes").ToString) Then

                            gexJobRecord.SetValue("jobNotes", dc.FullAddress.Trim)

                        End If

                    End If

                    ' Any optClientDetails value other than 1 or 2 copies no address details.
                    Select Case Options.optClientDetails

                        Case 1

                            CopyDefaultClientDetails(dc, "From", leadTime)

                        Case 2

                            CopyDefaultClientDetails(dc, "To", leadTime)

                    End Select

                    ' Each branch ends by recomputing the dispatch time, because
                    ' CopyDefaultClientDetails may have changed the lead time.
                    CalculateLeadTime()

                Case "jobFromClient"

                    CopyDefaultClientDetails(dc, "From", leadTime)
                    CalculateLeadTime()

                Case "jobToClient"

                    CopyDefaultClientDetails(dc, "To", leadTime)
                    CalculateLeadTime()

            End Select

            ' A warnings lookup runs when the button column is the configured search field,
            ' because setting values here does not go through the normal cell edit path.
            If Options.optUseWarnings Then

                If buttonClickColKey.Equals(Options.WarningsSearchFieldName) Then

                    GetAndSetWarningsText(Options.WarningsSearchFieldName, Options.WarningsTargetFieldName, Options.optWarningsSearchPrecision)

                End If

            End If

        End If

    End Sub

#End Region

#End Region

#Region "Toolbar"

    ''' <summary>
    ''' Commits any pending grid edit, empties the grid, refills the shared table, and redraws.
    ''' Unsaved row changes in the table are not written here.
    ''' </summary>
    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click

        gexJobRecord.UpdateData()

        jobRecords.Clear()
        gexJobRecord.Refetch()

        LoadData()
        tmlTimeline.Refetch()

    End Sub

    ''' <summary>
    ''' Commits the grid edit and writes every pending table change. allItemsChanging is held True
    ''' while the timeline refetches, so the rebuilt items do not re-enter ItemChanged.
    ''' </summary>
    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click

        allItemsChanging = True

        gexJobRecord.UpdateData()

        jobRecords.Clear()
        gexJobRecord.Refetch()

        UpdateDataChanges()
        tmlTimeline.Refetch()

        allItemsChanging = False

    End Sub

    ''' <summary>
    ''' Set by any row change or delete in the shared table and cleared by UpdateDataChanges.
    ''' </summary>
    Private dataHasChanged As Boolean
    ''' <summary>
    ''' Any change to a row in the shared table, whether from a drag, a grid edit or
    ''' LoadJobRecordGrid's default times, marks the current bar red as unsaved. The change is
    ''' attributed to currentItem even if a different row was edited.
    ''' </summary>
    Private Sub dt_JobsStatusLinkedRowChanged(sender As Object, e As DispatcherDS.JobsStatusLinkedRowChangeEvent) Handles dt.JobsStatusLinkedRowChanged
        Select Case e.Action
            Case DataRowAction.Change, DataRowAction.Delete
                If currentItem IsNot Nothing Then
                    currentItem.Tag = Color.Red
                    currentItemColor = CType(currentItem.Tag, Color)
                End If
                dataHasChanged = True
        End Select
    End Sub

    ''' <summary>
    ''' Writes all pending changes in the shared table through the adapter, then returns the current
    ''' bar from its red unsaved colour to its status colours.
    ''' </summary>
    Private Sub UpdateDataChanges()

        Using ta As New JobsStatusLinkedTableAdapter

            ta.Connection = DispatcherConn

            ta.Update(dt)

            dataHasChanged = False

            If currentItem IsNot Nothing Then

                ' ColorCodeItems does not set Tag, so after the Tag is cleared here the bar colour
                ' falls back to blue.
                currentItem.Tag = Nothing
                ColorCodeItems(currentItem)

                If currentItem.Tag IsNot Nothing Then
                    currentItemColor = CType(currentItem.Tag, Color)
                Else
                    currentItemColor = Drawing.Color.Blue
                End If

                currentItem.ItemBarFomatStyle.BackColor = currentItemColor

            End If

        End Using

    End Sub

    ''' <summary>
    ''' Leaving the grid commits the edit, sends the whole record to IDJ.UpdateJob, and reloads the
    ''' timeline so it shows the saved values. Nothing happens if no record was ever loaded.
    ''' </summary>
    Private Sub gexJobRecord_Leave(sender As Object, e As EventArgs) Handles gexJobRecord.Leave
        If currentRecord IsNot Nothing Then
            gexJobRecord.UpdateData()

            IDJ.UpdateJob(currentRecord)

            LoadData()
            tmlTimeline.Refetch()
        End If
    End Sub

    ''' <summary>
    ''' Fills the From or To address fields from the client. The destination word is inserted into
    ''' the column key, so "From" gives keys such as jobFromCity. Only empty cells are filled, and
    ''' the vehicle is set only when empty. Lead time, zone and site address then follow the
    ''' matching option, with 1 meaning From and 2 meaning To.
    ''' </summary>
    Private Sub CopyDefaultClientDetails(client As DispatchGateClient, destination As String, suburbLeadTime As Integer)

        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}AddressLine1", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}AddressLine1", destination), client.cliPhysicalAddress1)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}AddressLine2", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}AddressLine2", destination), client.cliPhysicalAddress2)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}City", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}City", destination), client.cliPhysicalCity)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}Client", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}Client", destination), client.cliCompany)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}ContactMob", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}ContactMob", destination), client.cliContactMobile)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}ContactName", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}ContactName", destination), client.cliContact)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}ContactTel", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}ContactTel", destination), client.cliContactTel)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}AddressLine1", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}AddressLine1", destination), client.cliPhysicalAddress1)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}Country", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}Country", destination), client.cliCountry1)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}State", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}State", destination), client.cliState1)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}Suburb", destination)).ToString) Then gexJobRecord.SetValue(String.Format("job{0}Suburb", destination), client.cliSuburb1)
        If String.IsNullOrEmpty(gexJobRecord.GetValue("jobVehicle").ToString) Then gexJobRecord.SetValue("jobVehicle", client.cliDefaultVehicle)

        ' The suburb's lead time replaces the current lead time only when lead-time calculation is
        ' enabled and this destination is the one that optSuburbLeadtime selects.
        If Options.optCalcLeadTime = True Then
            Select Case Options.optSuburbLeadtime
                Case 1
                    If destination.Equals("From") Then gexJobRecord.SetValue("leadtime", suburbLeadTime)
                Case 2
                    If destination.Equals("To") Then gexJobRecord.SetValue("leadtime", suburbLeadTime)
            End Select
        End If
        ' The client's zone is copied only while the job still has zone 0.
        Select Case Options.optZoneDetails
            Case 1
                If destination.Equals("From") And gexJobRecord.GetValue("jobZonRID") = 0 Then gexJobRecord.SetValue("jobZonRID", client.cliZonRID)
            Case 2
                If destination.Equals("To") And gexJobRecord.GetValue("jobZonRID") = 0 Then gexJobRecord.SetValue("jobZonRID", client.cliZonRID)
        End Select
        ' Unlike the other fields, the site address is overwritten even when it already has a
        ' value.
        Select Case Options.optFullAddress
            Case 1
                If destination.Equals("From") Then gexJobRecord.SetValue("jobSiteAddress", client.FullAddress)
            Case 2
                If destination.Equals("To") Then gexJobRecord.SetValue("jobSiteAddress", client.FullAddress)
        End Select

    End Sub

    ''' <summary>
    ''' Predicate used by ShowClients; the match is exact and case-sensitive.
    ''' </summary>
    Private Function FindSuburbByName(obj As DispatchGateSuburb, argument As String) As Boolean
        If obj.subSuburbName.Equals(argument) Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Copies one grid value onto the current bar's row and refreshes the bar's text and tooltip.
    ''' The column name must exist in both the grid and the job table.
    ''' </summary>
    Private Sub UpdateTimeineItem(fieldName As String)

        Dim dr As DispatcherDS.JobsStatusLinkedRow = TryCast(currentItem.DataRow.Row, DispatcherDS.JobsStatusLinkedRow)

        If dr IsNot Nothing Then

            dr.Item(fieldName) = gexJobRecord.GetValue(fieldName)
            SetTimelineToolTip(currentItem)

        End If

    End Sub


    ''' <summary>
    ''' The groups are rebuilt after the dialog closes, whatever button closed it.
    ''' </summary>
    Private Sub tsbGroupBy_Click(sender As Object, e As EventArgs) Handles tsbGroupBy.Click

        Using tgb As New frmTimelineGroupBy

            tgb.ShowDialog()

            CreateTimelineGroups()

            tgb.Dispose()

        End Using

    End Sub

    Private Sub tsbExpandAll_Click(sender As Object, e As EventArgs) Handles tsbExpandAll.Click

        tmlTimeline.ExpandGroups()

    End Sub

    Private Sub tsbCollapseAll_Click(sender As Object, e As EventArgs) Handles tsbCollapseAll.Click

        tmlTimeline.CollapseGroups()

    End Sub

    ''' <summary>
    ''' Finds a job number in the loaded table only, so jobs hidden by the SQL filter cannot be
    ''' found. The first match is scrolled into view, selected and loaded into the grid. Non-numeric
    ''' or empty text is ignored.
    ''' </summary>
    Private Sub tsbFind_Click(sender As Object, e As EventArgs) Handles tsbFind.Click

        If Not String.IsNullOrEmpty(tstFindJobNumber.Text.Trim) Then

            Dim jn As Integer = 0

            If Integer.TryParse(tstFindJobNumber.Text.Trim, jn) Then

                ' jn has already been parsed as an Integer, so the filter expression is always a
                ' plain number comparison.
                Dim drcs() As DataRow = dt.Select(String.Format("jobJobNumber = {0}", jn))

                If drcs IsNot Nothing AndAlso drcs.Length > 0 Then

                    currentItem = tmlTimeline.GetItem(drcs(0))

                    If currentItem IsNot Nothing Then

                        tmlTimeline.EnsureVisible(currentItem)
                        currentItem.Selected = True

                        LoadJobRecordGrid(currentItem)

                    End If

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Replaces any key other than a number or control key with the null character, so the find box
    ''' takes only digits.
    ''' </summary>
    Private Sub tstFindJobNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tstFindJobNumber.KeyPress

        If Not Char.IsNumber(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.KeyChar = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Enter runs the same search as the Find button.
    ''' </summary>
    Private Sub tstFindJobNumber_KeyUp(sender As Object, e As KeyEventArgs) Handles tstFindJobNumber.KeyUp

        If e.KeyCode = Keys.Enter Then

            tsbFind.PerformClick()

        End If

    End Sub

    Private Sub tsbOptions_Click(sender As Object, e As EventArgs) Handles tsbOptions.Click

        Using tto As New frmTimelineOptions

            tto.ShowDialog()

        End Using

    End Sub

    ''' <summary>
    ''' An empty list means the new job gets only its defaults, with no time or group values taken
    ''' from the timeline.
    ''' </summary>
    Private Sub tsbNewJob_Click(sender As Object, e As EventArgs) Handles tsbNewJob.Click

        CreateNewJob(New List(Of KeyValuePair(Of String, Object)))

    End Sub

#End Region


End Class
