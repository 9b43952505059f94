Imports System.Reflection
Imports Janus.Windows.GridEX
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher
Imports Lorrinix.dispatchGateJob

' Dispatching: frmMain opened as the program opens it, each job started from
' the menu item, toolbar button or grid event the user starts it with.
Public Class DispatchTests

    ''' <summary>A job created through the job engine, as the program creates one; returns its job number.</summary>
    Private Shared Function NewJob(Optional status As DispatchGateEnums.JobStatus = DispatchGateEnums.JobStatus.NewJob) As Integer
        ' The record starts with status NewJob unless a status is passed, and is required now. The
        ' engine must report Success. The job number is read back from the same record object
        ' after the call, so this relies on CreateNewJob writing the assigned number into it.
        Dim job As New DispatchGateJobRecord With {.jobPaymentBy = "Acme", .jobSusRID = status, .jobDTRequired = Date.Now}
        Assert.Equal(DGJobResult.Success, IDJ.CreateNewJob(job).Result)
        Return job.jobJobNumber
    End Function

    ''' <summary>The job numbers a board shows.</summary>
    Private Shared Function Board(grid As GridEX) As List(Of Integer)
        ' Only record rows count, so group rows added by Group By Status are skipped. The list
        ' follows the grid's display order, which is why tests that expect several jobs sort it
        ' before comparing.
        Return grid.GetRows().Where(Function(r) r.RowType = RowType.Record).Select(Function(r) CInt(r.Cells("jobJobNumber").Value)).ToList()
    End Function

    ''' <summary>Makes the row of the job current, as a click on it does.</summary>
    Private Shared Sub SelectJob(grid As GridEX, jobNumber As Integer)
        ' The index is counted among record rows only, so it matches the grid's row position while
        ' the board is not grouped. A job that is not on the board gives -1.
        grid.Row = Board(grid).IndexOf(jobNumber)
    End Sub

    ''' <summary>Right-clicks a row of the grid's table and clicks the item of the menu that opens.</summary>
    Private Shared Sub ContextMenuClick(grid As GridEX, row As Integer, item As ToolStripMenuItem)
        ' The right button makes the clicked row current before the menu item runs, so the item's
        ' handler acts on that row's job.
        Dialogs.ClickRow(grid, row, MouseButtons.Right)
        item.PerformClick()
        ' The menu is closed and pending messages are processed so that the handler's follow-up
        ' work and any redraw finish before the caller asserts.
        grid.ContextMenuStrip.Close()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Returns the column's value for the job, or DBNull when the column is unset, which several
    ''' tests check for. The column name and number are placed straight into the SQL text.
    ''' </summary>
    Private Shared Function JobValue(jobNumber As Integer, column As String) As Object
        Return Scalar("SELECT " & column & " FROM Jobs WHERE jobJobNumber = " & jobNumber)
    End Function

    ''' <summary>The statuses of the job's history rows, oldest first.</summary>
    Private Shared Function History(jobNumber As Integer) As String
        ' The inner query orders the rows by sthRID, and group_concat joins their statuses with
        ' commas. A job with two history rows gives a string such as "1,25".
        Return CStr(Scalar("SELECT group_concat(sthSusRID) FROM (SELECT sthSusRID FROM StatusHistory h JOIN Jobs j ON j.jobJobRID = h.sthJobRID WHERE jobJobNumber = " & jobNumber & " ORDER BY sthRID)"))
    End Function

    ''' <summary>
    ''' Jobs are created inside the callback passed to OpenMain, so they already exist when the
    ''' boards first load. The captured variables are read once the callback has run.
    ''' </summary>
    <Fact>
    Public Sub MainOpensWithTheJobsOnTheBoards()
        Dim newJob, dispatched As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              newJob = DispatchTests.NewJob()
                                              dispatched = DispatchTests.NewJob(DispatchGateEnums.JobStatus.Dispatch)
                                          End Sub)
        ' A job left at the default status is listed only on To Dispatch, and one created as
        ' Dispatch is listed only on Dispatched.
        Assert.Equal({newJob}, Board(f.gexToDispatch))
        Assert.Equal({dispatched}, Board(f.gexDispatched))
        ' The boards show just the columns their grid options show.
        Dim shown = CStr(ZenveraScalar("SELECT group_concat(fsrFieldName) FROM (SELECT fsrFieldName FROM zenveraGridOptions JOIN zenveraFieldSource ON fsrFieldID = grdFieldID WHERE grdGridName = 'gexToDispatch' AND grdColVisible = 1 ORDER BY fsrFieldName)"))
        ' Both boards are checked against the visible-column list stored for gexToDispatch, so the
        ' two must show the same columns.
        For Each grid In {f.gexToDispatch, f.gexDispatched}
            ' Dialogs.Table returns the DataGridView drawn for the GridEX, whose columns carry
            ' their GridEXColumn in Tag. The visible keys are sorted and comma-joined to match the
            ' group_concat list built above.
            Assert.Equal(shown, String.Join(",", Dialogs.Table(grid).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) CType(c.Tag, GridEXColumn).Key).OrderBy(Function(k) k, StringComparer.Ordinal)))
        Next
    End Sub

    <Fact>
    Public Sub RefreshTimerReloadsTheBoards()
        Dim f = ProgramUnderTest.OpenMain()
        ' The board starts empty, so the job created next can only appear through a reload.
        Assert.Empty(Board(f.gexToDispatch))
        Dim job = NewJob()
        ' The timer as the View menu's interval box sets it, only shorter (it allows 30 s at least).
        CType(GetType(frmMain).GetProperty("tmrMainGridRefresh", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), Timer).Interval = 50
        ' No refresh is clicked, so the timer's tick is the only thing that can put the job on the
        ' board. WaitFor polls until it does.
        WaitFor(Function() Board(f.gexToDispatch).Count > 0)
        Assert.Equal({job}, Board(f.gexToDispatch))
    End Sub

    <Fact>
    Public Sub ShowMenuItemBringsItsTabBack()
        Dim f = ProgramUnderTest.OpenMain()
        ' The recurring tab is not among the tab pages when the form opens.
        Assert.DoesNotContain(f.tabRecurring, f.tcMain.TabPages.Cast(Of TabPage)())
        f.mnuShowRecurringJobs.PerformClick()
        Assert.Same(f.tabRecurring, f.tcMain.SelectedTab)
        ' The tab's own close button removes the page again, rather than just switching away from
        ' it.
        f.tsbRecurringClose.PerformClick()
        Assert.DoesNotContain(f.tabRecurring, f.tcMain.TabPages.Cast(Of TabPage)())
    End Sub

    <Fact>
    Public Sub BoardsThatGrowShowAllTheirRows()
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              ' Six jobs per board: one set is left new and one
                                              ' set is dispatched.
                                              For i = 1 To 6
                                                  NewJob()
                                                  NewJob(DispatchGateEnums.JobStatus.Dispatch)
                                              Next
                                          End Sub)
        ' Each board scrolled down to its last job, then given room for all six: View > Grid Split Ratio 80/20
        ' grows To Dispatch, View > Show To Dispatch off grows Dispatched.
        For Each grid In {f.gexToDispatch, f.gexDispatched}
            ' Selecting the last job scrolls each board to its bottom, so a board that then grows
            ' must show rows above as well as below.
            SelectJob(grid, Board(grid).Last())
        Next
        f.mnu8020.PerformClick()
        Application.DoEvents()
        ' DisplayedRowCount(False) counts only fully visible rows, so 6 means every job fits
        ' without a partly cut row.
        Assert.Equal(6, Dialogs.Table(f.gexToDispatch).DisplayedRowCount(False))
        ' Hiding To Dispatch gives its space to Dispatched.
        f.mnuShowToDispatch.PerformClick()
        Application.DoEvents()
        Assert.Equal(6, Dialogs.Table(f.gexDispatched).DisplayedRowCount(False))
    End Sub

    <Fact>
    Public Sub NewJobFilterHidesJobsRequiredLater()
        Dim today, later As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              today = NewJob()
                                              later = NewJob()
                                              ' The second job is moved to three days from today
                                              ' at 10:00. The first keeps the required time of now
                                              ' set by NewJob.
                                              Execute("UPDATE Jobs SET jobDTRequired = '" & Date.Today.AddDays(3).ToString("yyyy-MM-dd") & " 10:00:00' WHERE jobJobNumber = " & later)
                                          End Sub)
        ' With the one-day filter, only the job required today stays on the board.
        f.mnuRequired1Day.PerformClick()
        Assert.Equal({today}, Board(f.gexToDispatch))
        ' Three days falls inside the five-day window, so both jobs show again.
        f.mnuRequired5Days.PerformClick()
        Assert.Equal({today, later}, Board(f.gexToDispatch).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub NewJobIsSavedAndShownOnToDispatch()
        Dim f = ProgramUnderTest.OpenMain()
        Dim second As String = Nothing
        ' The handler is registered before the menu click that opens the job form, and runs once
        ' that form is shown.
        Dialogs.Answer(Of frmJobRecord)(Sub(j)
                                            Dialogs.TypeIn(j.gexJobRecord, "jobPaymentBy", "Acme")
                                            Dialogs.TypeIn(j.gexJobRecord, "jobNotes", "two boxes")
                                            ' Save & New: the card shows the next job, empty.
                                            j.tsmSaveNew.PerformClick()
                                            ' Records the number and notes shown on the card right
                                            ' after Save & New. "2 " means job 2 with empty notes.
                                            second = j.gexJobRecord.GetValue("jobJobNumber") & " " & CStr(j.gexJobRecord.GetValue("jobNotes"))
                                            Dialogs.TypeIn(j.gexJobRecord, "jobNotes", "a crate")
                                            j.tsbSaveClose.PerformClick()
                                        End Sub)
        f.mnuNewJob.PerformClick()
        Assert.Equal("2 ", second)
        ' Save & New saved job 1 with the first notes; Save & Close saved job 2 with the notes
        ' typed afterwards.
        Assert.Equal({"two boxes", "a crate"}, {JobValue(1, "jobNotes"), JobValue(2, "jobNotes")})
        Assert.Equal({1, 2}, Board(f.gexToDispatch).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub PickedPayingClientFillsTheEmptyFromFields()
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              ' Turns on the payment-by drop-down and the client
                                              ' details options, which together let the picked
                                              ' client fill the job's from fields.
                                              Execute("UPDATE Options SET optUsePaymentByDDL = 1, optClientDetails = 1")
                                              ' The client's contact is Ann, unlike the Bob typed
                                              ' on the card, so the result shows whether a filled
                                              ' field is overwritten.
                                              Execute("INSERT INTO Clients (cliCompany, cliPhysicalAddress1, cliContact) VALUES ('Acme', '1 High St', 'Ann')")
                                          End Sub)
        Dialogs.Answer(Of frmJobRecord)(Sub(j)
                                            Dialogs.TypeIn(j.gexJobRecord, "jobFromContactName", "Bob")
                                            ' The payment-by cell's button opens the client list
                                            ' in gexClients.
                                            Dialogs.ClickCellButton(j.gexJobRecord, "jobPaymentBy")
                                            ' A double-click on column 1 of row 0 picks the only
                                            ' client.
                                            Dialogs.Raise(Dialogs.Table(j.gexClients), "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                                            j.tsbSaveClose.PerformClick()
                                        End Sub)
        f.mnuNewJob.PerformClick()
        ' Payment-by, from-client and address take the client's values, while the contact keeps
        ' the typed Bob instead of Ann, because only empty from fields are filled.
        Assert.Equal({"Acme", "Acme", "1 High St", "Bob"}, {"jobPaymentBy", "jobFromClient", "jobFromAddressLine1", "jobFromContactName"}.Select(Function(c) JobValue(1, c).ToString()))
    End Sub

    <Fact>
    Public Sub CancelledNewJobIsRemoved()
        Dim f = ProgramUnderTest.OpenMain()
        ' The card is cancelled without saving anything.
        Dialogs.Answer(Of frmJobRecord)(Sub(j) j.tsbCancel.PerformClick())
        f.mnuNewJob.PerformClick()
        ' Counts jobs that are not Deleted, so this holds whether the cancelled job's row was
        ' removed or only marked Deleted.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM Jobs WHERE jobSusRID <> " & CInt(DispatchGateEnums.JobStatus.Deleted))))
        Assert.Empty(Board(f.gexToDispatch))
    End Sub

    <Fact>
    Public Sub DoubleClickEditsTheJob()
        Dim job As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub() job = NewJob())
        Dialogs.Answer(Of frmJobRecord)(Sub(j)
                                            Dialogs.TypeIn(j.gexJobRecord, "jobNotes", "fragile")
                                            j.tsbSaveClose.PerformClick()
                                        End Sub)
        ' Row 0 is the only job, and the double-click opens its card for editing.
        Dialogs.Raise(Dialogs.Table(f.gexToDispatch), "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        Assert.Equal("fragile", JobValue(job, "jobNotes"))
    End Sub

    <Fact>
    Public Sub EditedRequiredTimeMovesTheEndTime()
        Dim job As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              job = NewJob()
                                              ' The job runs from 10:00 to 11:00 today, which is
                                              ' one hour long.
                                              Execute("UPDATE Jobs SET jobDTRequired = '" & Date.Today.ToString("yyyy-MM-dd") & " 10:00:00', jobDTEndTime = '" & Date.Today.ToString("yyyy-MM-dd") & " 11:00:00' WHERE jobJobNumber = " & job)
                                              ' The job card's layout shows the required time's own cell.
                                              ZenveraScalar("INSERT INTO zenveraFieldSource (fsrDisplayName, fsrTableName, fsrFieldName, fsrFieldType, fsrListOrder, fsrFieldID, fsrNonDbField) VALUES ('Time Required', 'Jobs', 'requiredtime', 'DateTime', 999, 999, 1)")
                                              ' Field 999 gets a label on layout 1 and a visible,
                                              ' editable column in gexJobRecord, so the card
                                              ' offers the requiredtime cell for typing.
                                              ZenveraScalar("INSERT INTO zenveraFieldLabels (flbFieldID, flbFieldTip, flbFieldReadOnly, flbLayRID) VALUES (999, '', 0, 1)")
                                              ZenveraScalar("INSERT INTO zenveraGridOptions (grdGridName, grdFormName, grdColVisible, grdColWidth, grdVisibleList, grdColPosition, grdLayRID, grdFieldID) VALUES ('gexJobRecord', '', 1, 150, 1, 3, 1, 999)")
                                          End Sub)
        Dialogs.Answer(Of frmJobRecord)(Sub(j)
                                            ' Only a time is typed. The date stays today, giving
                                            ' 12:00 today.
                                            Dialogs.TypeIn(j.gexJobRecord, "requiredtime", "12:00")
                                            j.tsbSaveClose.PerformClick()
                                        End Sub)
        Dialogs.Raise(Dialogs.Table(f.gexToDispatch), "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        ' The job keeps its one-hour length: the end time moves with the required time.
        Assert.Equal(Date.Today.AddHours(12), CDate(JobValue(job, "jobDTRequired")))
        ' 12:00 plus the kept one-hour length gives 13:00.
        Assert.Equal(Date.Today.AddHours(13), CDate(JobValue(job, "jobDTEndTime")))
    End Sub

    <Fact>
    Public Sub CopyJobMakesANewJob()
        Dim job As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              job = NewJob()
                                              Execute("UPDATE Jobs SET jobNotes = 'fragile' WHERE jobJobNumber = " & job)
                                              ' The second job takes number job + 1, so the copy
                                              ' made below becomes job + 2.
                                              NewJob()
                                          End Sub)
        ' The right click makes the job's row current (the other job's is).
        Dialogs.Answer(Of frmJobRecord)(Sub(j) j.tsbSaveClose.PerformClick())
        ' The copy's card opens and is saved unchanged by the handler registered above.
        ContextMenuClick(f.gexToDispatch, Board(f.gexToDispatch).IndexOf(job), f.tsmCopyJob)
        Assert.Equal("fragile", JobValue(job + 2, "jobNotes"))
        ' The copy starts at NewJob status, so it shows on To Dispatch next to both originals.
        Assert.Equal(CInt(DispatchGateEnums.JobStatus.NewJob), CInt(JobValue(job + 2, "jobSusRID")))
        Assert.Equal({job, job + 1, job + 2}, Board(f.gexToDispatch).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub DispatchRecallCloseFromTheBoards()
        Dim job As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub() job = NewJob())
        ' Within this block, every message box is answered Yes and its text is collected in
        ' Dialogs.Messages.
        Using Dialogs.WatchMessageBoxes(DialogResult.Yes)
            ContextMenuClick(f.gexToDispatch, 0, f.tsmDispatchJob)
            ' Dispatch stamps the pending-dispatch time. The job only moves boards once the
            ' refresh below reloads them.
            Assert.IsNotType(Of DBNull)(JobValue(job, "jobDTPendingDispatch"))
            f.mnuRefresh.PerformClick()
            Assert.Equal({job}, Board(f.gexDispatched))
            Assert.Empty(Board(f.gexToDispatch))
            ContextMenuClick(f.gexDispatched, 0, f.tsmRecallJob)
            ' Recall sets the status while the job stays on the Dispatched board, so Close is then
            ' taken from that same row 0.
            Assert.Equal(CInt(DispatchGateEnums.JobStatus.Recall), CInt(JobValue(job, "jobSusRID")))
            ContextMenuClick(f.gexDispatched, 0, f.tsmCloseJob)
        End Using
        ' Dispatch and Recall each ask about the job having no vehicle; Close asks nothing.
        Assert.Equal(2, Dialogs.Messages.Count)
        ' Closing stamps the closed time and removes the job from Dispatched.
        Assert.IsNotType(Of DBNull)(JobValue(job, "jobDTJobClosed"))
        Assert.Empty(Board(f.gexDispatched))
        ' Four history rows are written: the one from creation, then one each for dispatch, recall
        ' and close, oldest first.
        Assert.Equal("1,2,9,8", History(job))
    End Sub

    <Fact>
    Public Sub DeleteKeyMarksTheJobDeleted()
        Dim a, b As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              a = NewJob()
                                              b = NewJob()
                                          End Sub)
        SelectJob(f.gexToDispatch, a)
        ' The Delete key is raised on the grid's table with the first job's row current.
        Dialogs.Raise(Dialogs.Table(f.gexToDispatch), "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal({b}, Board(f.gexToDispatch))
        Assert.Equal(CInt(DispatchGateEnums.JobStatus.Deleted), CInt(JobValue(a, "jobSusRID")))
        ' Deleting adds a history row after the creation row.
        Assert.Equal("1,25", History(a))
    End Sub

    <Fact>
    Public Sub GroupAndFilterABoard()
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              NewJob()
                                              NewJob()
                                          End Sub)
        Dim table = Dialogs.Table(f.gexToDispatch)
        ' Grouping by status puts both new jobs under one group row.
        ContextMenuClick(f.gexToDispatch, 0, f.tsmGroupByStatus)
        ' A group row (its status and job count) above the group's jobs.
        Assert.Equal(3, table.RowCount)
        ' The group row's first cell holds the status name and the count of 2 jobs.
        Assert.Equal("Status: New Job (2)", table.Rows(0).Cells(0).Value)
        ContextMenuClick(f.gexToDispatch, 0, f.tsmCollaspeAll)
        ' Collapse All leaves only the group row.
        Assert.Equal(1, table.RowCount)
        ContextMenuClick(f.gexToDispatch, 0, f.tsmExpandAll)
        Assert.Equal(3, table.RowCount)
        ' A click on the group row hides its jobs.
        Dialogs.ClickRow(f.gexToDispatch, 0)
        Assert.Equal(1, table.RowCount)
        ContextMenuClick(f.gexToDispatch, 0, f.tsmListByStatus)
        ' Listing by status removes the group row and leaves the two jobs.
        Assert.Equal(2, table.RowCount)
        f.tsbToDispatchFilter.PerformClick()
        ' The filter button switches the board to automatic filtering.
        Assert.Equal(FilterMode.Automatic, f.gexToDispatch.FilterMode)
    End Sub

    <Fact>
    Public Sub CardViewShowsTheJobAndItsHistory()
        Dim job As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub() job = NewJob())
        ' The card view opens the current row's job, so the job is selected first.
        SelectJob(f.gexToDispatch, job)
        Dim history As String = Nothing
        Dialogs.Answer(Of frmJobCard)(Sub(c)
                                          ' Joins the card's history statuses, then adds the job
                                          ' number the card shows.
                                          history = String.Join(",", c.gexStatusHistory.GetRows().Select(Function(r) CStr(r.Cells("sthSusRID").Value))) & " " & CStr(c.gexJobRecord.GetValue("jobJobNumber"))
                                          c.Close()
                                      End Sub)
        f.tsbToDispatchCardView.PerformClick()
        ' A new job has one history row, so the expected text is its status and the job number.
        Assert.Equal("1 " & job, history)
    End Sub

    <Fact>
    Public Sub MakeRecurringJobFromAJob()
        Dim job As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              job = NewJob()
                                              Execute("UPDATE Jobs SET jobNotes = 'weekly' WHERE jobJobNumber = " & job)
                                          End Sub)
        Using Dialogs.WatchMessageBoxes(DialogResult.Yes)
            ' Every prompt is answered Yes. The job's notes are then expected in the recurring job
            ' created from it.
            ContextMenuClick(f.gexToDispatch, Board(f.gexToDispatch).IndexOf(job), f.tsmMakeRecurringJob)
        End Using
        Assert.Equal("weekly", Scalar("SELECT jobNotes FROM RecurringJobs"))
    End Sub

    <Fact>
    Public Sub ReDispatchFailedJobs()
        Dim failed As Integer
        ' Only one job is created, and it has Failed status, so the count in the prompt is 1.
        Dim f = ProgramUnderTest.OpenMain(Sub() failed = NewJob(DispatchGateEnums.JobStatus.Failed))
        Using Dialogs.WatchMessageBoxes(DialogResult.Yes)
            f.mnuReDispatchFailed.PerformClick()
        End Using
        ' The prompt's exact text, including the job count and line break, is checked.
        Assert.Equal({"You are about to re-dispatch 1 Failed job records." & vbCrLf & "Do you want to continue?"}, Dialogs.Messages)
        Assert.Equal({failed}, Board(f.gexDispatched))
        ' The re-dispatched job's history holds its created status followed by the new one.
        Assert.Equal("20,2", History(failed))
    End Sub

    <Fact>
    Public Sub CloseJobsClosesCompletedJobsUpToTheDate()
        Dim old, recent As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              old = NewJob(DispatchGateEnums.JobStatus.Complete)
                                              recent = NewJob(DispatchGateEnums.JobStatus.Complete)
                                              ' The old job's latest status was three days ago.
                                              ' The recent one keeps the time NewJob gave it.
                                              Execute("UPDATE Jobs SET jobDTLatestStatus = '" & Date.Today.AddDays(-3).ToString("yyyy-MM-dd") & " 10:00:00' WHERE jobJobNumber = " & old)
                                          End Sub)
        Dialogs.Answer(Of frmCloseJobs)(Sub(c)
                                            ' Yesterday lies between the two jobs' times, so only
                                            ' the old job falls on or before it.
                                            c.dtpCloseDate.Value = Date.Today.AddDays(-1)
                                            c.btnUpdate.PerformClick()
                                        End Sub)
        ' Message boxes are collected without a chosen answer, since Close Jobs only reports its
        ' result.
        Using Dialogs.WatchMessageBoxes()
            f.mnuCloseJobs.PerformClick()
        End Using
        Assert.Equal({"Close Jobs updated 1 job record."}, Dialogs.Messages)
        Assert.Equal(CInt(DispatchGateEnums.JobStatus.Closed), CInt(JobValue(old, "jobSusRID")))
        ' The recent job, after the date, stays Complete.
        Assert.Equal(CInt(DispatchGateEnums.JobStatus.Complete), CInt(JobValue(recent, "jobSusRID")))
    End Sub

    <Fact>
    Public Sub SearchFindsJobsByTheFilterRow()
        Dim b As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              NewJob()
                                              ' The closed job gets the notes searched for. The
                                              ' other job has none, so it cannot match.
                                              b = NewJob(DispatchGateEnums.JobStatus.Closed)
                                              Execute("UPDATE Jobs SET jobNotes = 'red' WHERE jobJobNumber = " & b)
                                          End Sub)
        f.tsbSearch.PerformClick()
        Assert.Same(f.tabSearch, f.tcMain.SelectedTab)
        ' The filter row is taken as the last DataGridView inside the search grid.
        Dim filterRow = f.gexSearch.Controls.OfType(Of DataGridView)().Last()
        ' Moves to the jobNotes cell of the filter row, found through the GridEXColumn key stored
        ' in Tag.
        filterRow.CurrentCell = filterRow.Rows(0).Cells(filterRow.Columns.Cast(Of DataGridViewColumn)().First(Function(c) CType(c.Tag, GridEXColumn).Key = "jobNotes").Index)
        filterRow.BeginEdit(True)
        filterRow.EditingControl.Text = "red"
        filterRow.EndEdit()
        ' The search results are polled for instead of being read right away.
        WaitFor(Function() Board(f.gexSearch).Count > 0)
        Assert.Equal({b}, Board(f.gexSearch))
        ' A click on the found row leaves the filter row: the row is current.
        Dialogs.ClickRow(f.gexSearch, 0)
        ' The status label names the current row's job number once the click leaves the filter
        ' row.
        Assert.Equal("(Job # " & b & ")", f.tslSearchStatus.Text)
    End Sub

    <Fact>
    Public Sub ClosedTabLoadsClosedJobs()
        Dim closed As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              NewJob()
                                              closed = NewJob(DispatchGateEnums.JobStatus.Closed)
                                          End Sub)
        ' Selecting the Closed tab is what loads its jobs. WaitFor polls until they arrive.
        f.tcMain.SelectedTab = f.tabClosed
        WaitFor(Function() Board(f.gexClosed).Count > 0)
        Assert.Equal({closed}, Board(f.gexClosed))
        ' The closed job's menu copies it into a new job.
        Dialogs.Answer(Of frmJobRecord)(Sub(j) j.tsbSaveClose.PerformClick())
        ContextMenuClick(f.gexClosed, 0, f.tsmCopyJob)
        ' The copy of a closed job gets the next number, closed + 1, and starts as a new job.
        Assert.Equal(CInt(DispatchGateEnums.JobStatus.NewJob), CInt(JobValue(closed + 1, "jobSusRID")))
    End Sub

    <Fact>
    Public Sub ArchivedJobsShowOnTheArchivedTabWithTheirCard()
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              ' The archived job is inserted straight into the
                                              ' tables with record and number 50, so it does not
                                              ' pass through the job engine.
                                              Execute("INSERT INTO ArchivedJobs (jobJobRID, jobJobNumber, jobPaymentBy, jobSusRID) VALUES (50, 50, 'Acme', 8)")
                                              ' Its two archived history rows are the ones the
                                              ' card is expected to list, in order.
                                              Execute("INSERT INTO ArchivedStatusHistory (sthJobRID, sthSusRID) VALUES (50, 1), (50, 8)")
                                          End Sub)
        f.mnuShowArchivedJobs.PerformClick()
        Assert.Same(f.tabArchived, f.tcMain.SelectedTab)
        WaitFor(Function() Board(f.gexArchived).Count > 0)
        Assert.Equal({50}, Board(f.gexArchived))
        Dim card As String = Nothing
        Dialogs.Answer(Of frmJobCard)(Sub(c)
                                          card = String.Join(",", c.gexStatusHistory.GetRows().Select(Function(r) CStr(r.Cells("sthSusRID").Value))) & " " & CStr(c.gexJobRecord.GetValue("jobJobNumber"))
                                          c.Close()
                                      End Sub)
        SelectJob(f.gexArchived, 50)
        ' Double-clicking the archived row opens its card, and the handler above reads it.
        Dialogs.Raise(Dialogs.Table(f.gexArchived), "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        Assert.Equal("1,8 50", card)
    End Sub

    ' Rules the boards rest on.

    <Fact>
    Public Sub StatusTypedOnABoardIsStampedAndKeptInTheHistory()
        Dim a, b As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              a = NewJob()
                                              b = NewJob()
                                          End Sub)
        SelectJob(f.gexToDispatch, a)
        ' The cell is typed with the status's display name, which StatusDisplayNameHashtable gives
        ' for the enum value.
        Dialogs.TypeIn(f.gexToDispatch, "jobSusRID", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Started))
        Assert.Equal(CInt(DispatchGateEnums.JobStatus.Started), CInt(JobValue(a, "jobSusRID")))
        ' Changing the status to Started stamps the job's started time.
        Assert.IsNotType(Of DBNull)(JobValue(a, "jobDTJobStarted"))
        Assert.Equal("1,6", History(a))
        ' Dispatching a job without a vehicle asks first; No keeps the status and writes no history.
        SelectJob(f.gexToDispatch, b)
        Using Dialogs.WatchMessageBoxes(DialogResult.No)
            ' The vehicle question is answered No.
            Dialogs.TypeIn(f.gexToDispatch, "jobSusRID", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch))
        End Using
        ' Exactly one question was asked.
        Assert.Single(Dialogs.Messages)
        Assert.Equal(CInt(DispatchGateEnums.JobStatus.NewJob), CInt(JobValue(b, "jobSusRID")))
        ' Only the creation row remains in the history.
        Assert.Equal("1", History(b))
    End Sub

    <Fact>
    Public Sub BoardsShowOnlyTheUsersDispatchCentre()
        Dim mine, other As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              ' Dispatch centres are switched on, and the user may
                                              ' not view every centre.
                                              Execute("UPDATE Options SET optUseDispatchCentre = 1")
                                              LoggedInUser.ViewAllDispatchCentres = False
                                              mine = NewJob()
                                              other = NewJob()
                                              Execute("UPDATE Jobs SET jobDispatchCentreRID = 1 WHERE jobJobNumber = " & mine)
                                              Execute("UPDATE Jobs SET jobDispatchCentreRID = 2 WHERE jobJobNumber = " & other)
                                          End Sub)
        ' Only the job in centre 1 is shown. This relies on centre 1 being the logged-in user's
        ' centre.
        Assert.Equal({mine}, Board(f.gexToDispatch))
    End Sub

    <Fact>
    Public Sub JobsNearTheirRequiredTimeAreColouredByWarning()
        Dim soon, later, far As Integer
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              ' Escalation is by required time, with the third and
                                              ' final warnings at 30 and 10.
                                              Execute("UPDATE Options SET optRequiredTimeEscaln = 1, optDispatchTimeEscaln = 0, optResponseStatus = 2, optThirdWarning = 30, optFinalWarning = 10")
                                              soon = NewJob()
                                              later = NewJob()
                                              far = NewJob()
                                              ' The jobs are required in 5, 20 and 600 minutes:
                                              ' inside the final warning, between the two
                                              ' warnings, and beyond both.
                                              For Each j In {New With {.n = soon, .m = 5}, New With {.n = later, .m = 20}, New With {.n = far, .m = 600}}
                                                  Execute("UPDATE Jobs SET jobDTRequired = '" & Date.Now.AddMinutes(j.m).ToString("yyyy-MM-dd HH:mm:ss") & "' WHERE jobJobNumber = " & j.n)
                                              Next
                                          End Sub)
        Dim colours As New Dictionary(Of Integer, Drawing.Color)
        Dim dgv = Dialogs.Table(f.gexToDispatch)
        ' Stores each formatted row's back colour by job number. Later cells of the same row
        ' overwrite earlier ones, and header cells with a negative row index are skipped.
        Dim watch As DataGridViewCellFormattingEventHandler = Sub(s, e)
                                                                  If e.RowIndex >= 0 Then colours(CInt(f.gexToDispatch.GetRow(e.RowIndex).Cells("jobJobNumber").Value)) = e.CellStyle.BackColor
                                                              End Sub
        AddHandler dgv.CellFormatting, watch
        ' The redraw raises CellFormatting for the displayed cells, which fills the dictionary.
        dgv.Refresh()
        ' The handler is removed so that later redraws do not change the captured colours.
        RemoveHandler dgv.CellFormatting, watch
        ' The job 5 minutes away, within the final warning of 10, gets Warning1.
        Assert.Equal(f.gexToDispatch.FormatStyles("Warning1").BackColor, colours(soon))
        ' The job 20 minutes away, within 30 but outside 10, gets Warning3.
        Assert.Equal(f.gexToDispatch.FormatStyles("Warning3").BackColor, colours(later))
        ' The job 600 minutes away is outside both warnings and keeps the NewJob style.
        Assert.Equal(f.gexToDispatch.FormatStyles("NewJob").BackColor, colours(far))
    End Sub
End Class
