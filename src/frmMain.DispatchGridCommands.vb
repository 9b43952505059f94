' Runs the right-click menu shared by the main form's job grids. When the menu opens, it shows or
' hides the status items and enables the single-row items to suit the grid it opened on. A click
' routes each item to a layout or job-status routine for that same grid. Layout routines clear the
' root table's groups and sort keys and rebuild them. Status routines pause the refresh timer,
' copy the selection, write the new status and timestamps into each record row and log a history
' entry. They then reload the source grid, refresh the main grids and put the timer back as it
' was.
Imports System.ComponentModel
Imports Lorrinix.dispatchGate.DispatchGateEnums
Imports Janus.Windows.GridEX

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Component Designer Declarations"

#Region "CommandBars Controls"

#End Region

    ''' <summary>
    ''' Declared WithEvents, but in this code it is only read in CompleteSelectedJobs, where a busy
    ''' worker is logged and the update still goes ahead.
    ''' </summary>
    Private WithEvents bgwToDispatch As System.ComponentModel.BackgroundWorker

#End Region

#Region "Form Event Handlers"
    '== Context Menu Opening
    Private Sub cmsDispatchGrids_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsDispatchGrids.Opening

        ' Any sender that is not a ContextMenuStrip leaves every item exactly as the last opening
        ' left it.
        Dim cms As ContextMenuStrip = TryCast(sender, ContextMenuStrip)

        If cms IsNot Nothing Then
            ' Index 0 is Close, 1 Complete, 2 Dispatch and 3 Recall; index 4 enables Copy and Make
            ' Recurring together. The all-False default stays in force when the menu was not
            ' opened from a GridEX (silently) or from an unknown grid (with a log entry), hiding
            ' every status item.
            Dim GridContextMenuDisplay() As Boolean = {False, False, False, False, False}
            Dim Grid As GridEX

            Grid = TryCast(cms.SourceControl, GridEX)
            If Grid IsNot Nothing Then
                ' Cases match on Name, not reference, so each grid needs a distinct name. Worked
                ' example: gexDispatched with two rows selected gives {True, False, False, True,
                ' False}. Close and Recall show, the separator shows, and Copy and Make Recurring
                ' are greyed out.
                Select Case Grid.Name
                    Case gexToDispatch.Name
                        ' The to-dispatch grid hides Close and shows Complete, Dispatch and
                        ' Recall.
                        GridContextMenuDisplay = {False,
                                                  True, True, True,
                                                  Grid.SelectedItems.Count.Equals(1)} '== close, complete, dispatch, recall, make recurring, copy
                    Case gexDispatched.Name
                        GridContextMenuDisplay = {True,
                                                  False, False, True,
                                                  Grid.SelectedItems.Count.Equals(1)}      '== close, complete, dispatch, recall
                    Case gexClosed.Name
                        GridContextMenuDisplay = {True,
                                                  False, False, False,
                                                  Grid.SelectedItems.Count.Equals(1)}         '== close
                    ' Search and archived grids show no status items, so the separator below is
                    ' hidden as well.
                    Case gexSearch.Name
                        GridContextMenuDisplay = {False,
                                                  False, False, False,
                                                  Grid.SelectedItems.Count.Equals(1)}
                    Case gexArchived.Name
                        GridContextMenuDisplay = {False,
                                                  False, False, False,
                                                  Grid.SelectedItems.Count.Equals(1)}

                    Case Else
                        ' Logged as critical, but the menu still opens with every status item
                        ' hidden and the single-row items disabled.
                        LogMessage("Grid not set up limit menu items, defaults used (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)

                End Select
            End If

            ' Status items are hidden outright, while Copy and Make Recurring stay in the menu and
            ' are only greyed out. The separator is shown only when at least one of the four
            ' status flags is True.
            Me.tsmCloseJob.Visible = GridContextMenuDisplay(0)
            Me.tsmCompleteJob.Visible = GridContextMenuDisplay(1)
            Me.tsmDispatchJob.Visible = GridContextMenuDisplay(2)
            Me.tsmRecallJob.Visible = GridContextMenuDisplay(3)

            '== Handle Separator Bar
            Me.cmsSeparator2.Visible = GridContextMenuDisplay(0) Or GridContextMenuDisplay(1) Or GridContextMenuDisplay(2) Or GridContextMenuDisplay(3)

            '== Single opperators showing
            Me.tsmCopyJob.Enabled = GridContextMenuDisplay(4)
            ' Enabled only when the grid has exactly one selected item of any row type. Zero or
            ' two or more selected items disable both.
            Me.tsmMakeRecurringJob.Enabled = GridContextMenuDisplay(4)

        End If

    End Sub
    ''' <summary>
    ''' A single handler serves every menu item. It finds the grid through the strip hosting the
    ''' clicked item and dispatches on the item's Name, so renaming an item without updating its
    ''' case makes the click do nothing.
    ''' </summary>
    Private Sub cmsDispatchGridsItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmMakeRecurringJob.Click, tsmCollaspeAll.Click, tsmExpandAll.Click, tsmGroupByVehicle.Click, tsmGroupByVehicleStatus.Click, tsmGroupByStatus.Click, tsmGroupByStatusVehicle.Click, tsmListByStatus.Click, tsmCloseJob.Click, tsmCompleteJob.Click, tsmDispatchJob.Click, tsmRecallJob.Click, tsmCopyJob.Click

        Dim ts As ToolStripMenuItem

        ts = TryCast(sender, ToolStripMenuItem)
        If ts IsNot Nothing Then
            Dim cms As ContextMenuStrip

            ' If the item is hosted by anything other than a ContextMenuStrip, the cast fails and
            ' the click is ignored without a log entry.
            cms = TryCast(ts.GetCurrentParent, ContextMenuStrip)
            If cms IsNot Nothing Then
                Dim Grid As GridEX
                Grid = TryCast(cms.SourceControl, GridEX)
                If Grid IsNot Nothing Then
                    Select Case ts.Name

                        Case Me.tsmGroupByStatus.Name
                            SetGroupByStatus(Grid)
                        Case Me.tsmGroupByStatusVehicle.Name
                            SetGroupByStatusVehicle(Grid)
                        Case Me.tsmGroupByVehicle.Name
                            SetGroupByVehicles(Grid)
                        Case Me.tsmGroupByVehicleStatus.Name
                            SetGroupByVehicleStatus(Grid)

                        Case Me.tsmListByStatus.Name
                            SetListByStatus(Grid)

                        Case Me.tsmCloseJob.Name
                            CloseSelectedJobs(Grid)

                        Case Me.tsmCollaspeAll.Name
                            CollaspeAllGroups(Grid)
                        Case Me.tsmCompleteJob.Name
                            CompleteSelectedJobs(Grid)
                        Case Me.tsmCopyJob.Name
                            CopySelectedJob(Grid)
                        Case Me.tsmDispatchJob.Name
                            DispatchSelectedJobs(Grid)
                        Case Me.tsmExpandAll.Name
                            ExpandAllGroups(Grid)
                        Case Me.tsmMakeRecurringJob.Name
                            CreateRecurringJob(Grid)
                        Case Me.tsmRecallJob.Name
                            RecallSelectedJobs(Grid)

                    End Select

                End If
            End If
        End If
    End Sub

#End Region

#Region "Form Friends Subs"

#Region "Dispatching Tab"
    ''' <summary>
    ''' Flat list with no grouping. Rows sort by numeric status order, then newest dispatch time,
    ''' then status id, then highest job number first. Clearing both collections first stops groups
    ''' or keys from an earlier layout from surviving.
    ''' </summary>
    Private Shared Sub SetListByStatus(ByVal grid As GridEX)
        With grid.RootTable
            .SortKeys.Clear()
            .Groups.Clear()

            .SortKeys.Add("susStatusOrder", Janus.Windows.GridEX.SortOrder.Ascending)    '== order of status by status order value (numeric)
            .SortKeys.Add("jobDTDispatch", Janus.Windows.GridEX.SortOrder.Descending)    '== date time dispatched
            .SortKeys.Add("jobSusRID", Janus.Windows.GridEX.SortOrder.Ascending)
            .SortKeys.Add("jobJobNumber", Janus.Windows.GridEX.SortOrder.Descending)
        End With
    End Sub

    ''' <summary>
    ''' One group level per vehicle, in ascending order. Rows inside each group use the same four
    ''' sort keys as the flat list.
    ''' </summary>
    Private Shared Sub SetGroupByVehicles(ByVal grid As GridEX)
        With grid.RootTable
            .SortKeys.Clear()
            .Groups.Clear()

            .Groups.Add("jobVehicle", Janus.Windows.GridEX.SortOrder.Ascending)    '== Vehicles 

            .SortKeys.Add("susStatusOrder", Janus.Windows.GridEX.SortOrder.Ascending)    '== order of status by status order value (numeric)
            .SortKeys.Add("jobDTDispatch", Janus.Windows.GridEX.SortOrder.Descending)    '== date time dispatched
            .SortKeys.Add("jobSusRID", Janus.Windows.GridEX.SortOrder.Ascending)
            .SortKeys.Add("jobJobNumber", Janus.Windows.GridEX.SortOrder.Descending)
        End With
    End Sub

    ''' <summary>
    ''' A composite custom group keys on the pair of status order and status id, so rows sharing
    ''' both values fall into one group. Only job number sorts within it, highest first.
    ''' </summary>
    Private Shared Sub SetGroupByStatus(ByVal grid As GridEX)
        With grid.RootTable
            .SortKeys.Clear()
            .Groups.Clear()

            Dim gexGroupByStatus As New GridEXCustomGroup()
            gexGroupByStatus.CustomGroupType = CustomGroupType.CompositeColumns
            gexGroupByStatus.CompositeColumns = New GridEXColumn() {.Columns("susStatusOrder"), .Columns("jobSusRID")}
            .Groups.Add(New GridEXGroup(gexGroupByStatus))
            .SortKeys.Add("jobJobNumber", Janus.Windows.GridEX.SortOrder.Descending)

        End With
    End Sub

    ''' <summary>
    ''' Status is added first and vehicle second, so status forms the outer group level with
    ''' vehicles nested inside each status.
    ''' </summary>
    Private Shared Sub SetGroupByStatusVehicle(ByVal grid As GridEX)
        With grid.RootTable
            .SortKeys.Clear()
            .Groups.Clear()

            Dim gexGroupByStatus As New GridEXCustomGroup()
            gexGroupByStatus.CustomGroupType = CustomGroupType.CompositeColumns
            gexGroupByStatus.CompositeColumns = New GridEXColumn() {.Columns("susStatusOrder"), .Columns("jobSusRID")}
            .Groups.Add(New GridEXGroup(gexGroupByStatus))
            .Groups.Add("jobVehicle", Janus.Windows.GridEX.SortOrder.Ascending)    '== Vehicles 
            .SortKeys.Add("jobJobNumber", Janus.Windows.GridEX.SortOrder.Descending)

        End With
    End Sub

    ''' <summary>
    ''' The reverse nesting of SetGroupByStatusVehicle: vehicle is the outer level and the composite
    ''' status group sits inside each vehicle.
    ''' </summary>
    Private Shared Sub SetGroupByVehicleStatus(ByVal grid As GridEX)
        With grid.RootTable
            .SortKeys.Clear()
            .Groups.Clear()

            .Groups.Add("jobVehicle", Janus.Windows.GridEX.SortOrder.Ascending)    '== Vehicles 

            Dim gexGroupByStatus As New GridEXCustomGroup()
            gexGroupByStatus.CustomGroupType = CustomGroupType.CompositeColumns
            gexGroupByStatus.CompositeColumns = New GridEXColumn() {.Columns("susStatusOrder"), .Columns("jobSusRID")}
            .Groups.Add(New GridEXGroup(gexGroupByStatus))
            .SortKeys.Add("jobJobNumber", Janus.Windows.GridEX.SortOrder.Descending)

        End With

    End Sub

    ''' <summary>
    ''' Acts on group rows only, so a flat list from SetListByStatus shows no change.
    ''' </summary>
    Private Shared Sub CollaspeAllGroups(ByVal grid As GridEX)
        grid.CollapseGroups()
    End Sub

    Private Shared Sub ExpandAllGroups(ByVal grid As GridEX)
        grid.ExpandGroups()
    End Sub

    ''' <summary>Use to close the selected jobs</summary>
    ''' <param name="grid">selected grid to move</param>
    ''' <remarks></remarks>
    Private Sub CloseSelectedJobs(ByVal grid As GridEX)

        ' Remembers whether the periodic refresh was running and stops it, so it cannot reload the
        ' grid while rows are being edited. The remembered value is restored at the end rather
        ' than forcing the timer on.
        Dim mainGridTimerEnabled As Boolean = tmrMainGridRefresh.Enabled
        tmrMainGridRefresh.Enabled = False

        Try
            Dim selectedItems As List(Of GridEXSelectedItem) = New List(Of GridEXSelectedItem)

            '== Note: can cause sql update if done and REFRESH is done on grid and subsequently list, for the moment a copy-to-list
            For Each Item As GridEXSelectedItem In grid.SelectedItems
                selectedItems.Add(Item)
            Next

            ' The limit is strict: 99 selected items are processed, while 100 or more change
            ' nothing and show a message instead. The count includes any selected group rows, not
            ' only records.
            If selectedItems.Count < 100 Then

                LogMessage("About to Close [{1}] selected jobs ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, selectedItems.Count)
                For Each Item As GridEXSelectedItem In selectedItems
                    ' Group and other non-record rows are skipped, so they never reach the cell
                    ' reads below.
                    If Item.RowType = RowType.Record Then
                        ' Taken once per row, so the closed time, latest-status time and history
                        ' entry of that row share one value.
                        Dim ddt As DateTime = ICU.DateNow
                        Dim Row As GridEXRow = grid.GetRow(Item.Position)
                        ' Enum.Parse accepts either a member name or a numeric string from the
                        ' cell. A value that does not parse throws into the Catch, leaving earlier
                        ' rows changed and later rows untouched.
                        Dim CurrentStatus As JobStatus = CType(System.Enum.Parse(GetType(JobStatus), CStr(Row.Cells("jobSusRID").Value)), JobStatus)
                        Dim JobRid As Integer = CInt(Row.Cells("jobJobRID").Value)
                        Dim JobNumber As Integer = CInt(Row.Cells("jobJobNumber").Value)
                        '== Databind our status type to ensure we get proper description
                        If Not CurrentStatus.Equals(JobStatus.Closed) Then
                            ' BeginEdit and EndEdit commit the status and both timestamps to the
                            ' row as a single edit. Without them, each cell assignment would be
                            ' applied separately.
                            Row.BeginEdit()
                            Row.Cells("jobSusRID").Value = JobStatus.Closed
                            Row.Cells("jobDTJobClosed").Value = ddt
                            '== sub status
                            Row.Cells("jobDTLatestStatus").Value = ddt
                            Row.EndEdit()
                            '== Log Status: Closed
                            DataManager.Instance.InsertStatusHistory(
                                JobRid,
                                JobNumber,
                                CInt(JobStatus.Closed),
                                ddt,
                                ICU.FormatEx("{0} user updated status", 255, LoggedInUser.Name)
                            )
                            ' A row already Closed gets neither cell changes nor a history entry,
                            ' only the log line in the Else branch.
                            LogMessage("Closed job number [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, JobNumber)
                        Else
                            LogMessage("Status not changed as job number [{1}] already Closed ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, JobNumber)
                        End If
                    End If
                Next

            Else
                LogMessage("Selected [{1}] jobs to Close is above limit of 100, show message to use Tools menu ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, selectedItems.Count)

                ' The display name comes from the shared table filled by LoadHashtables, so it
                ' matches the wording used elsewhere for the Closed status.
                Dim statusName As String = CStr(StatusDisplayNameHashtable(JobStatus.Closed))
                MessageBox.Show("You have selected in excess of 100 jobs to set to a status of " & statusName & "." & ICU.NewLine & "Please use the Tools menu option Close Jobs to update the jobs.", statusName & " Status Change", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ' Exceptions are logged and swallowed, so the grid reload, main refresh and timer
            ' restore below still run after a failed row.
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

        ' The source grid is reloaded first, then the main grids. Close passes False as the first
        ' refresh flag, Complete passes True, and Delete derives it from the first panel's
        ' visibility; all three take the second flag from the second panel's visibility.
        UpdateGrid(grid)
        DoRefreshOfMainGrids(False, Not splDispatching.Panel2Collapsed)

        tmrMainGridRefresh.Enabled = mainGridTimerEnabled
    End Sub

    ''' <summary>Use to complete the selected jobs</summary>
    ''' <param name="grid">selected grid to move</param>
    ''' <remarks></remarks>
    Private Sub CompleteSelectedJobs(ByVal grid As GridEX)

        Dim mainGridTimerEnabled As Boolean = tmrMainGridRefresh.Enabled
        tmrMainGridRefresh.Enabled = False

        ' A busy worker is only recorded in the log; the status change continues regardless.
        If bgwToDispatch IsNot Nothing AndAlso bgwToDispatch.IsBusy Then
            LogMessage("bgwToDispatch.IsBusy ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End If

        Try
            Dim selectedItems As List(Of GridEXSelectedItem) = New List(Of GridEXSelectedItem)

            '== Note: can cause sql update if done and REFRESH is done on grid and subsequently list, for the moment a copy-to-list
            For Each Item As GridEXSelectedItem In grid.SelectedItems
                selectedItems.Add(Item)
            Next

            ' Unlike Close and Delete, there is no 100-item limit here, so any selection size is
            ' processed in one pass.
            LogMessage("About to Complete [{1}] selected jobs ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, selectedItems.Count)
            For Each Item As GridEXSelectedItem In selectedItems
                If Item.RowType = RowType.Record Then
                    Dim ddt As DateTime = ICU.DateNow
                    Dim Row As GridEXRow = grid.GetRow(Item.Position)
                    ' Parsed as in CloseSelectedJobs; a failure stops at that row and leaves rows
                    ' already processed changed.
                    Dim CurrentStatus As JobStatus = CType(System.Enum.Parse(GetType(JobStatus), CStr(Row.Cells("jobSusRID").Value)), JobStatus)
                    Dim JobRid As Integer = CInt(Row.Cells("jobJobRID").Value)
                    Dim JobNumber As Integer = CInt(Row.Cells("jobJobNumber").Value)
                    '== Databind our status type to ensure we get proper description
                    If Not CurrentStatus.Equals(JobStatus.Complete) Then
                        Row.BeginEdit()
                        Row.Cells("jobSusRID").Value = JobStatus.Complete
                        ' Only Complete writes this completion timestamp, alongside the
                        ' latest-status time shared by every status change.
                        Row.Cells("jobDTJobComplete").Value = ddt     '== ultimately cleaner if put all time variable together but leave a contingency, used in scripts, used in reports
                        '== sub status
                        Row.Cells("jobDTLatestStatus").Value = ddt
                        Row.EndEdit()
                        '== Log Status: Complete
                        DataManager.Instance.InsertStatusHistory(
                            JobRid,
                            JobNumber,
                            CInt(JobStatus.Complete),
                            ddt,
                            ICU.FormatEx("{0} user updated status", 255, LoggedInUser.Name)
                        )
                        LogMessage("Complete job number [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, JobNumber)
                    Else
                        LogMessage("Status not changed as job number [{1}] already Complete ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, JobNumber)
                    End If
                End If
            Next

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

        UpdateGrid(grid)
        ' Passes True where CloseSelectedJobs passes False for the first refresh flag, so the two
        ' actions refresh the main grids differently.
        DoRefreshOfMainGrids(True, Not splDispatching.Panel2Collapsed)

        tmrMainGridRefresh.Enabled = mainGridTimerEnabled
    End Sub

    ''' <summary>Use to delete the selected jobs</summary>
    ''' <param name="grid">selected grid to move</param>
    ''' <remarks></remarks>
    Private Sub DeleteSelectedJobs(ByVal grid As GridEX)

        Dim mainGridTimerEnabled As Boolean = tmrMainGridRefresh.Enabled
        tmrMainGridRefresh.Enabled = False

        Try
            Dim selectedItems As List(Of GridEXSelectedItem) = New List(Of GridEXSelectedItem)

            '== Note: can cause sql update if done and REFRESH is done on grid and subsequently list, for the moment a copy-to-list
            For Each Item As GridEXSelectedItem In grid.SelectedItems
                selectedItems.Add(Item)
            Next

            ' Same strict limit as Close: 99 items proceed, and 100 or more show a message asking
            ' for a smaller selection instead of pointing to the Tools menu.
            If selectedItems.Count < 100 Then

                LogMessage("About to Delete [{1}] selected jobs from [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, selectedItems.Count, grid.Name)
                For Each Item As GridEXSelectedItem In selectedItems
                    If Item.RowType = RowType.Record Then
                        Dim ddt As DateTime = ICU.DateNow
                        Dim Row As GridEXRow = grid.GetRow(Item.Position)
                        Dim CurrentStatus As JobStatus = CType(System.Enum.Parse(GetType(JobStatus), CStr(Row.Cells("jobSusRID").Value)), JobStatus)
                        Dim JobRid As Integer = CInt(Row.Cells("jobJobRID").Value)
                        Dim JobNumber As Integer = CInt(Row.Cells("jobJobNumber").Value)
                        '== Databind our status type to ensure we get proper description
                        If Not CurrentStatus.Equals(JobStatus.Deleted) Then
                            ' Delete sets only the status and latest-status time; it has no
                            ' timestamp column of its own.
                            Row.BeginEdit()
                            Row.Cells("jobSusRID").Value = JobStatus.Deleted
                            '== sub status
                            Row.Cells("jobDTLatestStatus").Value = ddt
                            Row.EndEdit()
                            '== Log Status: Deleted
                            DataManager.Instance.InsertStatusHistory(
                                JobRid,
                                JobNumber,
                                CInt(JobStatus.Deleted),
                                ddt,
                                ICU.FormatEx("{0} user updated status", 255, LoggedInUser.Name)
                            )
                            LogMessage("Deleted job number [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, JobNumber)
                        Else
                            LogMessage("Status not changed as job number [{1}] already Deleted ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, JobNumber)
                        End If
                    End If
                Next

            Else
                LogMessage("Selected [{1}] jobs to Delete is above limit of 100, show message to use reduce selection ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, selectedItems.Count)

                Dim statusName As String = CStr(StatusDisplayNameHashtable(JobStatus.Deleted))
                MessageBox.Show("You have selected in excess of 100 jobs to set to a status of " & statusName & "." & ICU.NewLine & "Please reduce the number of selected jobs to less than 100 and try again.", statusName & " Status Change", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
        UpdateGrid(grid)
        ' Both refresh flags follow panel visibility, so a collapsed panel's grid is passed False.
        DoRefreshOfMainGrids(Not splDispatching.Panel1Collapsed, Not splDispatching.Panel2Collapsed)

        tmrMainGridRefresh.Enabled = mainGridTimerEnabled
    End Sub

#End Region

    ''' <summary>
    ''' Replaces both shared tables from the data manager. The over-limit messages in Close and
    ''' Delete read their status display names from StatusDisplayNameHashtable.
    ''' </summary>
    Private Shared Sub LoadHashtables()

        StatusDisplayNameHashtable = DataManager.Instance.GetStatusDisplayNameHashtable()
        ClientsFieldLabelsHashtable = DataManager.Instance.GetClientsFieldLabelsHashtable()

    End Sub

    ''' <summary>Common method to update grid data</summary>
    ''' <param name="grid">Grid to update</param>
    ''' <remarks>Do not add code in here - rather in the update method 
    ''' Used for all updates to individual grids and would normally 
    ''' rely on data source being populated with udf data if required by the individual query used</remarks>
    Private Sub UpdateGrid(ByVal grid As GridEX)

        ' Each main grid maps to its own reload routine. gexSearch has no case, so a status change
        ' made from the search grid falls to Case Else: it is logged as critical and that grid is
        ' not reloaded.
        Select Case grid.Name

            Case gexToDispatch.Name
                UpdateToDispatchData()
            Case gexDispatched.Name
                UpdateDispatchedData()
            Case gexClosed.Name
                UpdateClosedData()
            Case gexArchived.Name
                UpdateArchivedData()

            Case Else
                LogMessage("Grid " & grid.Name & " has no update method assigned, no update was done (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
        End Select
    End Sub

#End Region

End Class
