Imports Lorrinix.dispatchGate.modDispatchGateDispatcher

' Planning (messages, zones, timeline, recurring jobs): each through the frmMain
' menu item or button that starts it, the dialog it opens answered as a user would.
Public Class PlanningTests

    <Fact>
    Public Sub SendAMessageToAVehicleAndReadAReply()
        Dim f = ProgramUnderTest.OpenMain()
        ' note will hold the text of the received message that is moved to; counted holds the
        ' character counter after each typed part.
        Dim note As String = Nothing, counted As New List(Of String)
        ' Car 7 is the only vehicle, so it gets the vehicle ID 1 that the sent memo is checked
        ' against below.
        Execute("INSERT INTO Vehicles (vehDisplayName, vehEngineType) VALUES ('Car 7', 9)")
        ' Two received memos from Car 7 with different times, so the received grid has two rows to
        ' choose from.
        Execute("INSERT INTO Memos (mmoStatusID, mmoDateTime, mmoNote, mmoDisplayName, mmoBroadcastGrp) VALUES (2, '2026-12-14 09:00:00', 'On my way', 'Car 7', 0), (2, '2026-12-14 08:00:00', 'Arrived', 'Car 7', 0)")
        f.mnuRefreshOptions.PerformClick()
        Dialogs.Answer(Of frmMessages)(
            Sub(m)
                Dialogs.Control(Of CheckBox)(m, "chkVehicles").Checked = True
                ' Lets pending events run so the form handles the checkbox change before anything
                ' is typed.
                Application.DoEvents()
                ' The counter shows the message's length as it is typed.
                Dim card = Dialogs.Control(Of Janus.Windows.GridEX.GridEX)(m, "gexSendCard")
                Dialogs.GoToCell(card, "MsgDetails")
                ' Typed in two parts to check that the counter grows: "Pick up" is 7 characters,
                ' and adding " at gate 3" (10 more) makes 17.
                For Each part In {"Pick up", " at gate 3"}
                    Dialogs.TypeKeys(card, part)
                    counted.Add(Dialogs.Control(Of Label)(m, "lblCharCount").Text)
                Next
                Dialogs.Control(Of Button)(m, "btnSend").PerformClick()
                m.Close()
            End Sub)
        ' Any message box raised by the send is gathered instead of blocking the test.
        Using Dialogs.WatchMessageBoxes()
            f.mnuSendMessage.PerformClick()
        End Using
        Assert.Equal({"[7 chars]", "[17 chars]"}, counted)
        Assert.Equal("Car 7", Scalar("SELECT mmoDisplayName FROM Memos WHERE mmoNote = 'Pick up at gate 3' AND mmoVehicleID = 1"))
        Dialogs.Answer(Of frmMessages)(
            Sub(m)
                Dim grid = Dialogs.Control(Of Janus.Windows.GridEX.GridEX)(m, "gexReceivedGrid")
                ' Waits until both received memos are loaded before moving between rows.
                WaitFor(Function() grid.RowCount > 1)
                ' The user moves to the second message (the first may be current already).
                grid.Row = 1
                ' Reads the note of the row moved to, then waits until that memo's status in the
                ' table becomes 3.
                note = CStr(grid.GetValue("mmoNote"))
                WaitFor(Function() CLng(Scalar("SELECT mmoStatusID FROM Memos WHERE mmoNote = '" & note & "'")) = 3)
                m.Close()
            End Sub)
        f.tsbReceivedMessage.PerformClick()
        ' The status is still 3 after the form has closed.
        Assert.Equal(3L, CLng(Scalar("SELECT mmoStatusID FROM Memos WHERE mmoNote = '" & note & "'")))
    End Sub

    <Fact>
    Public Sub ReplyToASenderWithoutADeviceIsRefusedEvenIfAListedNameStartsWithIt()
        Dim f = ProgramUnderTest.OpenMain()
        ' Only the exact name Car 1 should match the sender; Car 12 starts with that text but is a
        ' different vehicle.
        Execute("INSERT INTO Vehicles (vehDisplayName, vehEngineType) VALUES ('Car 12', 9), ('Car 1', 0)")
        Execute("INSERT INTO Memos (mmoStatusID, mmoDateTime, mmoNote, mmoDisplayName, mmoBroadcastGrp) VALUES (2, '2026-12-14 09:00:00', 'On my way', 'Car 1', 0)")
        f.mnuRefreshOptions.PerformClick()
        Dim replying As Boolean
        Dialogs.Answer(Of frmMessages)(
            Sub(m)
                ' Waits until the received card has a current row before pressing Reply.
                WaitFor(Function() Dialogs.Control(Of Janus.Windows.GridEX.GridEX)(m, "gexReceivedCard").Row >= 0)
                Dialogs.Control(Of Button)(m, "btnReply").PerformClick()
                ' chkVehicles after Reply shows whether the form went on to address a vehicle; it
                ' must stay unchecked.
                replying = Dialogs.Control(Of CheckBox)(m, "chkVehicles").Checked
                m.Close()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            f.tsbReceivedMessage.PerformClick()
        End Using
        Assert.False(replying)
        ' Assert.Single also requires exactly one message box to have been raised.
        Assert.StartsWith("You can not reply", Assert.Single(Dialogs.Messages))
    End Sub

    <Fact>
    Public Sub ZoneWindowsCountActiveJobsByZoneAndVehicle()
        Dim f = ProgramUnderTest.OpenMain()
        ' The zone is given an explicit RID of 4 so the vehicle and jobs can point at it.
        Execute("INSERT INTO Zones (zonRID, zonDisplayName) VALUES (4, 'North')")
        Execute("INSERT INTO Vehicles (vehDisplayName, vehEngineType, vehZonRID) VALUES ('Car 7', 9, 4)")
        ' Three Car 7 jobs in zone 4. The expected count of 2 takes in the two jobs at status 2
        ' and leaves out the one at status 7.
        Execute("INSERT INTO Jobs (jobZonRID, jobSusRID, jobVehicle) VALUES (4, 2, 'Car 7'), (4, 2, 'Car 7'), (4, 7, 'Car 7')")
        f.mnuJobZones.PerformClick()
        f.mnuVehicleZones.PerformClick()
        ' Both windows are read from the main form after their menu items have opened them.
        Dim jz = f.frmJzs, vz = f.frmVzs
        ' Waits until all three grids have rows before reading them.
        WaitFor(Function() jz.gexByZone.RowCount > 0 AndAlso vz.gexByZone.RowCount > 0 AndAlso vz.gexByVehicle.RowCount > 0)
        Assert.Equal({"North", "2"}, {CStr(jz.gexByZone.GetRow(0).Cells("zonDisplayName").Value), CStr(jz.gexByZone.GetRow(0).Cells("JobCount").Value)})
        ' The vehicle-zone window shows the zone name in its by-zone grid and the count in its
        ' by-vehicle grid.
        Assert.Equal({"North", "2"}, {CStr(vz.gexByZone.GetRow(0).Cells("zonDisplayName").Value), CStr(vz.gexByVehicle.GetRow(0).Cells("JobCount").Value)})
        jz.Close()
        vz.Close()
    End Sub

    <Fact>
    Public Sub AddARecurringJobWithADailyPattern()
        Dim f = ProgramUnderTest.OpenMain()
        f.mnuShowRecurringJobs.PerformClick()
        Dim patternsShown As Boolean
        Dialogs.Answer(Of frmRecurringJobCard)(
            Sub(c)
                ' The payer is set so the saved recurring job can be found by it below.
                c.gexRecurring.SetValue("jobPaymentBy", "Acme Freight")
                ' The pattern dialog's answer is registered before tsbAddNewRecurrence opens it.
                Dialogs.Answer(Of frmRecurrencePattern)(
                    Sub(p)
                        Dialogs.Control(Of RadioButton)(p, "rdoDaily").Checked = True
                        Dialogs.Control(Of RadioButton)(p, "rdoDailyEveryDay").Checked = True
                        ' Every 2 days is expected to be stored as repDailyNumOfDays = 2 and
                        ' described as "every 2 days".
                        Dialogs.Control(Of NumericUpDown)(p, "nudEveryDay").Value = 2
                        Dialogs.Control(Of Button)(p, "btnOK").PerformClick()
                    End Sub)
                c.tsbAddNewRecurrence.PerformClick()
                ' The card's Recurrence Pattern panel shows the pattern just added.
                patternsShown = c.gexRecurrencePattern.Visible AndAlso c.gexRecurrencePattern.RowCount = 1
                c.tsbClose.PerformClick()
            End Sub)
        ' This click opens the recurring job card, which runs the handler above.
        f.tsbRecurringAddNew.PerformClick()
        Assert.True(patternsShown)
        ' Finds the job by its payer, then its pattern through repJobRID.
        Dim rid = CLng(Scalar("SELECT jobJobRID FROM RecurringJobs WHERE jobPaymentBy = 'Acme Freight'"))
        Assert.Equal(2L, CLng(Scalar("SELECT repDailyNumOfDays FROM RecurrencePattern WHERE repJobRID = " & rid)))
        ' Waits for the main form's recurring grids to show the new job and pattern.
        WaitFor(Function() f.gexRecurring.RowCount > 0 AndAlso f.gexRecurrencePattern.RowCount > 0)
        Assert.EndsWith("every 2 days", CStr(f.gexRecurrencePattern.GetRow(0).Cells("Description").Value))
    End Sub

    <Fact>
    Public Sub CreateAJobNowFromARecurringJob()
        Dim f = ProgramUnderTest.OpenMain()
        ' One recurring job inserted directly; exactly one job is expected to be created from it.
        Execute("INSERT INTO RecurringJobs (jobPaymentBy, jobSusRID) VALUES ('Acme Freight', 1)")
        f.mnuShowRecurringJobs.PerformClick()
        WaitFor(Function() f.gexRecurring.RowCount > 0)
        ' The first recurring row is made current before the New Job button is pressed.
        f.gexRecurring.Row = 0
        ' The job card that opens is closed at once, and the job is expected to be stored already.
        Dialogs.Answer(Of frmJobRecord)(Sub(j) j.Close())
        Using Dialogs.WatchMessageBoxes()
            f.tsbRecurringNewJob.PerformClick()
        End Using
        Assert.Empty(Dialogs.Messages)
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM Jobs WHERE jobPaymentBy = 'Acme Freight'")))
    End Sub

    <Fact>
    Public Sub TimelineDragMovesAJobToAnotherVehicleAndTime()
        Dim f = ProgramUnderTest.OpenMain()
        ' Dates go into the inserts as yyyy-MM-dd followed by a time.
        Dim day = Date.Today.ToString("yyyy-MM-dd")
        ' All three jobs run 01:00 to 02:00 today. Jobs 1 and 2 are at status 1 and job 3 is at
        ' status 2.
        Execute("INSERT INTO Jobs (jobJobNumber, jobSusRID, jobVehicle, jobPaymentBy, jobDTRequired, jobDTEndTime) VALUES " &
                "(1, 1, 'Car 1', 'Acme', '" & day & " 01:00:00', '" & day & " 02:00:00'), (2, 1, 'Car 2', 'Bolt', '" & day & " 01:00:00', '" & day & " 02:00:00'), " &
                "(3, 2, 'Car 3', 'Cole', '" & day & " 01:00:00', '" & day & " 02:00:00')")
        f.mnuShowTimeline.PerformClick()
        Dim tl = f.tabTimeline.Controls.OfType(Of ucTimeline)().Single().tmlTimeline
        Application.DoEvents()
        ' Scans the timeline on a 4-pixel grid and returns a point 2 pixels right of the first
        ' sample whose item text contains the payer. For example, a hit at grid cell (10, 5) gives
        ' point (42, 20). First() throws if the payer's item is not drawn.
        Dim at = Function(payer As String) (From x In Enumerable.Range(0, tl.Width \ 4) From y In Enumerable.Range(0, tl.Height \ 4)
                                            Let item = tl.GetItemAt(x * 4, y * 4)
                                            Where item IsNot Nothing AndAlso item.Text.Contains(payer) Select New Drawing.Point(x * 4 + 2, y * 4)).First()
        ' Bolt's item supplies the target Y, which is Car 2's row.
        Dim target = at("Bolt")
        ' Editable statuses are 1, 4, 20 and 10 by default: a New job moves, a Dispatch job (2) stays.
        For Each payer In {"Cole", "Acme"}
            Dim source = at(payer)
            ' Each job is dragged 40 pixels to the right and into Car 2's row, so a job that moves
            ' changes both its vehicle and its start time.
            Dialogs.Drag(tl, source, New Drawing.Point(source.X + 40, target.Y))
        Next
        Assert.Equal("Car 2", Scalar("SELECT jobVehicle FROM Jobs WHERE jobJobNumber = 1"))
        ' Moved 40 pixels to the right, Acme's job starts later than its original 01:00.
        Assert.True(CDate(Scalar("SELECT jobDTRequired FROM Jobs WHERE jobJobNumber = 1")) > Date.Today.AddHours(1))
        ' Cole's job, at status 2, does not move and stays on Car 3.
        Assert.Equal("Car 3", Scalar("SELECT jobVehicle FROM Jobs WHERE jobJobNumber = 3"))
    End Sub

    <Fact>
    Public Sub TimelineDoubleClickCreatesAJobAtThatTime()
        Dim f = ProgramUnderTest.OpenMain()
        f.mnuShowTimeline.PerformClick()
        Dim tl = f.tabTimeline.Controls.OfType(Of ucTimeline)().Single().tmlTimeline
        Application.DoEvents()
        ' Showing tomorrow makes the double-clicked time fall in the future.
        tl.FirstDate = Date.Today.AddDays(1)
        ' The cursor is placed 40 pixels from the right edge and halfway down, and GetDateTimeAt
        ' is then called with no point, so the expected time is read at this position.
        Cursor.Position = tl.PointToScreen(New Drawing.Point(tl.Width - 40, tl.Height \ 2))
        Dim at = tl.GetDateTimeAt()
        Dialogs.Answer(Of frmJobRecord)(Sub(j) j.Close())
        Dialogs.Raise(tl, "OnDoubleClick", EventArgs.Empty)
        Dim required = CDate(Scalar("SELECT jobDTRequired FROM Jobs"))
        ' The expected time is the cursor time rounded down to 10 minutes, so 14:37 becomes 14:30.
        ' The stored value's seconds are dropped before comparing.
        Assert.Equal(at.Value.Date.AddHours(at.Value.Hour).AddMinutes(at.Value.Minute - at.Value.Minute Mod 10), required.AddSeconds(-required.Second))
    End Sub

    <Fact>
    Public Sub NextOccurrenceIsTheCreationTimeAndNeverInThePast()
        Dim f = ProgramUnderTest.OpenMain()
        ' A recurring job with no pattern yet; the pattern is added below.
        Execute("INSERT INTO RecurringJobs (jobPaymentBy, jobSusRID) VALUES ('Acme Freight', 1)")
        f.mnuShowRecurringJobs.PerformClick()
        WaitFor(Function() f.gexRecurring.RowCount > 0)
        f.gexRecurring.Row = 0
        Dialogs.Answer(Of frmRecurrencePattern)(
            Sub(p)
                ' The next occurrence is set to yesterday, with the job required at 09:00 and
                ' created 30 minutes ahead.
                Dialogs.Control(Of DateTimePicker)(p, "dtpNextOccurrence").Value = Date.Today.AddDays(-1)
                Dialogs.Control(Of DateTimePicker)(p, "dtpRequiredTime").Value = Date.Today.AddHours(9)
                Dialogs.Control(Of NumericUpDown)(p, "nudInitiate").Value = 30
                Dialogs.Control(Of Button)(p, "btnOK").PerformClick()
            End Sub)
        f.tsbRecurringAddPattern.PerformClick()
        ' 09:00 less 30 minutes is 08:30, and the expected creation time falls on tomorrow, not
        ' yesterday.
        Assert.Equal(Date.Today.AddDays(1).AddHours(8.5), CDate(Scalar("SELECT repNextOccurrence FROM RecurrencePattern")))
    End Sub

    <Fact>
    Public Sub EditingAPatternKeepsTheDayOfItsNextOccurrence()
        Dim f = ProgramUnderTest.OpenMain()
        Dim day = Date.Today.AddDays(5)
        Execute("INSERT INTO RecurringJobs (jobPaymentBy, jobSusRID) VALUES ('Acme Freight', 1)")
        f.mnuShowRecurringJobs.PerformClick()
        WaitFor(Function() f.gexRecurring.RowCount > 0)
        f.gexRecurring.Row = 0
        ' Required at 00:10, created 30 minutes before: at 23:40 the evening before.
        Dialogs.Answer(Of frmRecurrencePattern)(
            Sub(p)
                Dialogs.Control(Of DateTimePicker)(p, "dtpNextOccurrence").Value = day
                Dialogs.Control(Of DateTimePicker)(p, "dtpRequiredTime").Value = day.AddMinutes(10)
                Dialogs.Control(Of NumericUpDown)(p, "nudInitiate").Value = 30
                Dialogs.Control(Of Button)(p, "btnOK").PerformClick()
            End Sub)
        f.tsbRecurringAddPattern.PerformClick()
        ' Waits until the pattern is listed before its row is double-clicked.
        WaitFor(Function() Dialogs.Table(f.gexRecurrencePattern).RowCount > 0)
        ' Opened again, the required time moves to 00:20 on the same day.
        Dialogs.Answer(Of frmRecurrencePattern)(
            Sub(p)
                Dialogs.Control(Of DateTimePicker)(p, "dtpRequiredTime").Value = day.AddMinutes(20)
                Dialogs.Control(Of Button)(p, "btnOK").PerformClick()
            End Sub)
        ' Double-clicking cell (column 1, row 0) of the pattern table reopens the dialog answered
        ' above.
        Dialogs.Raise(Dialogs.Table(f.gexRecurrencePattern), "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        ' 00:20 less 30 minutes is 23:50 the evening before, which is day minus 10 minutes.
        Assert.Equal(day.AddMinutes(-10), CDate(Scalar("SELECT repNextOccurrence FROM RecurrencePattern")))
    End Sub

    <Fact>
    Public Sub TimelineGroupByAndOptionsRegroupAndHideJobs()
        Dim f = ProgramUnderTest.OpenMain()
        Dim day = Date.Today.ToString("yyyy-MM-dd")
        ' A single job at status 12, which the options dialog below excludes.
        Execute("INSERT INTO Jobs (jobJobNumber, jobSusRID, jobPaymentBy, jobDTRequired, jobDTEndTime) VALUES (1, 12, 'Acme', '" & day & " 01:00:00', '" & day & " 02:00:00')")
        f.mnuShowTimeline.PerformClick()
        Dim uc = f.tabTimeline.Controls.OfType(Of ucTimeline)().Single()
        Dialogs.Answer(Of frmTimelineGroupBy)(
            Sub(g)
                ' Groups first by payer, descending, then by vehicle, whose order is left at the
                ' Ascending default checked below.
                g.cboGroupByField1.SelectedValue = "jobPaymentBy"
                g.rdoDescending1.Checked = True
                g.cboGroupByField2.SelectedValue = "jobVehicle"
                g.btnOK.PerformClick()
            End Sub)
        uc.tsbGroupBy.PerformClick()
        Assert.Equal({"jobPaymentBy Descending", "jobVehicle Ascending"}, uc.tmlTimeline.Groups.Cast(Of Janus.Windows.TimeLine.TimeLineGroup)().Select(Function(g) g.Field.DataMember & " " & g.SortOrder.ToString()))
        ' Before the exclusion, the job is still in the timeline's data.
        Assert.Equal(1, CType(uc.tmlTimeline.DataSource, DataTable).Rows.Count)
        Dialogs.Answer(Of frmTimelineOptions)(
            Sub(o)
                ' Ticks the excluded-status entry whose susRID is 12.
                o.clbExcludedStatus.SetItemChecked(o.clbExcludedStatus.Items.Cast(Of DispatchGateJobStatus)().ToList().FindIndex(Function(s) s.susRID = 12), True)
                o.btnOK.PerformClick()
            End Sub)
        uc.tsbOptions.PerformClick()
        ' The timeline is closed and opened again so the check below sees the exclusion kept after
        ' a reopen.
        uc.tsbClose.PerformClick()
        f.mnuShowTimeline.PerformClick()
        ' The control is fetched again because the reopened tab holds a new ucTimeline.
        uc = f.tabTimeline.Controls.OfType(Of ucTimeline)().Single()
        Assert.Equal(0, CType(uc.tmlTimeline.DataSource, DataTable).Rows.Count)
    End Sub
End Class
