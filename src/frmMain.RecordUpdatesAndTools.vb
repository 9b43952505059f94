' Handles the main form's menu commands, job-status edits in the job grids, report-maintenance
' tabs and reloading of the job grids. A status edit passes through two grid events that share the
' `statusUnchanged` flag. `gex_UpdatingCell` checks a move to Dispatch and may revert it, setting
' the flag. `gex_CellUpdated` then reads the flag to decide whether to stamp times and write
' status history, clears it, and commits the row. The report-maintenance controls each live on one
' `tcReports` tab whose name and text are the same constant string, so the open and close handlers
' can find the tab by that string.
Imports System.Text
Imports Lorrinix.LansatoExport
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Dock
Imports Lorrinix.dispatchGate.DispatcherDSTableAdapters

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Authentication is remembered in `userAuthenticated`, so once a user has passed, later
    ''' imports skip the prompt. A user who fails is asked again on the next click.
    ''' </summary>
    Private Sub mnuImportJobs_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles mnuImportJobs.Click
        Try
            If (Not userAuthenticated) Then userAuthenticated = LoggedInUser.Authenticate("{0} to Import Jobs.", DispatchGateEnums.AccessLevel.Full)
            If userAuthenticated Then
                Using objFrm As New frmImportJobs
                    objFrm.ShowDialog()
                    objFrm.Dispose()
                End Using

                ' The grids are refreshed after the dialog closes whatever the dialog did, so
                ' imported jobs appear without a manual refresh.
                RefreshMainGrids(True, False)
            Else
                ' The `{0}` placeholder is filled with this method's name, as in the other log
                ' calls in this file.
                LogMessage("User not authenticated import jobs not allowed ({0})",
                           System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
            End If

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Shared by all four job grids and acts only on the status column. A change to Dispatch is
    ''' checked for a usable vehicle. If the user answers No, the new value is replaced by the old
    ''' one and `statusUnchanged` is set, so `gex_CellUpdated` skips time stamping and history for
    ''' this edit.
    ''' </summary>
    Private Sub gex_UpdatingCell(ByVal sender As Object, ByVal e As UpdatingCellEventArgs) _
        Handles gexToDispatch.UpdatingCell, gexDispatched.UpdatingCell, gexClosed.UpdatingCell, gexSearch.UpdatingCell
        Dim grid As GridEX = TryCast(sender, GridEX)
        If grid Is Nothing Then Return
        Select Case e.Column.Key
            Case "jobSusRID"
                ' Flagging a no-op edit here stops `gex_CellUpdated` from stamping times and
                ' writing a history entry for a status that did not change.
                If e.InitialValue.Equals(e.Value) Then
                    'Sometimes initial value and changed values are the same - shouldn't allow updates in that situation
                    statusUnchanged = True
                Else
                    ' Only moves to Dispatch are checked. Every other status value passes through
                    ' without a prompt.
                    If CType(e.Value, Int32).Equals(DispatchGateEnums.JobStatus.Dispatch) Then
                        ' The vehicle list is wrapped in a view so it can be filtered by display
                        ' name without changing `SupportEntities.Vehicles` itself.
                        Dim objVehicleList As CollectionView = New CollectionView(SupportEntities.Vehicles)
                        Dim vehicleName As String =
                                ICU.NullToString(grid.GetValue(ClassHelper.GetColumnKey(Of JobDetails, String)(
                                    Function(entity) entity.jobVehicle)), String.Empty)
                        objVehicleList.ApplyFilter("vehDisplayName", vehicleName)
                        ' First of three warning cases: no vehicle named on the job at all.
                        If String.IsNullOrEmpty(vehicleName) Then
                            LogMessage(
                                "Dispatch job number [{1}] assigned vehicle is null or empty, user prompted to continue ({0})",
                                System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(),
                                grid.GetValue(ClassHelper.GetColumnKey(Of JobDetails, Integer)(
                                    Function(entity) entity.jobJobNumber)))
                            Dim objStringBuilder As StringBuilder = New StringBuilder
                            ' The vehicle column's caption is taken from the grid, so the message
                            ' uses whatever label the grid shows for that column.
                            objStringBuilder.AppendFormat(
                                "Job Number {0} has no {1} assigned to it, the job will not be " & JobTypeText &
                                " to a mobile device.", grid.GetValue(
                                    ClassHelper.GetColumnKey(Of JobDetails, Integer)(Function(entity) entity.jobJobNumber)),
                                grid.RootTable.Columns(
                                    ClassHelper.GetColumnKey(Of JobDetails, String)(Function(entity) entity.jobVehicle)).
                                Caption)
                            objStringBuilder.AppendLine()
                            objStringBuilder.AppendLine()
                            objStringBuilder.AppendFormat("Do you want to continue and set the status to {0}?",
                                                          StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch))
                            If MessageBox.Show(objStringBuilder.ToString(),
                                               ProductTitle,
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Information) =
                               Windows.Forms.DialogResult.No Then
                                ' Answering No puts the old status back into the edit, so the grid
                                ' keeps the previous value. Answering Yes leaves the Dispatch
                                ' value in place.
                                e.Value = e.InitialValue
                                statusUnchanged = True
                            End If
                        Else
                            objVehicleList.ApplyFilter("vehDisplayName", vehicleName)
                            ' A match means the vehicle is known. An empty view is the third case,
                            ' a named vehicle with no details.
                            If objVehicleList.Count > 0 Then
                                ' Only the first match is checked, so if several vehicles share a
                                ' display name, only that one's device setting counts.
                                Dim objVehicle As DispatchGateVehicle = CType(objVehicleList(0), DispatchGateVehicle)
                                ' Second case: the vehicle exists but has no device. A vehicle
                                ' with a device gets no prompt at all.
                                If Not objVehicle.HasDeviceAssigned Then
                                    LogMessage(
                                        "Dispatch job number [{1}] assigned vehicle [{2}] has no device assigned, user prompted to continue ({0})",
                                        System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(),
                                        grid.GetValue(ClassHelper.GetColumnKey(Of JobDetails, Integer)(
                                            Function(entity) entity.jobJobNumber)),
                                        vehicleName)
                                    Dim objStringBuilder As StringBuilder = New StringBuilder
                                    objStringBuilder.AppendFormat(
                                        "Job Number {0} is assigned to {1} {2} with no device setup, the job will not be " &
                                        JobTypeText & " to a mobile device.", grid.GetValue(
                                            ClassHelper.GetColumnKey(Of JobDetails, Integer)(
                                                Function(entity) entity.jobJobNumber)),
                                        grid.RootTable.Columns(
                                            ClassHelper.GetColumnKey(Of JobDetails, String)(
                                                Function(entity) entity.jobVehicle)).Caption, vehicleName)
                                    objStringBuilder.AppendLine()
                                    objStringBuilder.AppendLine()
                                    objStringBuilder.AppendFormat("Do you want to continue and set the status to {0}?",
                                                                  StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch))
                                    If MessageBox.Show(objStringBuilder.ToString(),
                                                       ProductTitle,
                                                       MessageBoxButtons.YesNo, MessageBoxIcon.Information) =
                                       Windows.Forms.DialogResult.No Then
                                        e.Value = e.InitialValue
                                        statusUnchanged = True
                                    End If
                                End If
                            Else
                                ' Third case: the vehicle name matches no entry in the support
                                ' vehicle list.
                                LogMessage(
                                    "Dispatch job number [{1}] assigned vehicle [{2}] has no vehilce details found, user prompted to continue ({0})",
                                    System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(),
                                    grid.GetValue(ClassHelper.GetColumnKey(Of JobDetails, Integer)(
                                        Function(entity) entity.jobJobNumber)),
                                    vehicleName)
                                Dim objStringBuilder As StringBuilder = New StringBuilder
                                objStringBuilder.AppendFormat(
                                    "Job Number {0} is assigned to {1} {2} with no vehicle details setup, the job will not be " &
                                    JobTypeText & " to a mobile device.",
                                    grid.GetValue(ClassHelper.GetColumnKey(Of JobDetails, Integer)(
                                        Function(entity) entity.jobJobNumber)),
                                    grid.RootTable.Columns(
                                        ClassHelper.GetColumnKey(Of JobDetails, String)(Function(entity) entity.jobVehicle)).
                                    Caption, vehicleName)
                                objStringBuilder.AppendLine()
                                objStringBuilder.AppendLine()
                                objStringBuilder.AppendFormat("Do you want to continue and set the status to {0}?",
                                                              StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch))
                                If MessageBox.Show(objStringBuilder.ToString(),
                                                   ProductTitle,
                                                   MessageBoxButtons.YesNo, MessageBoxIcon.Information) =
                                   Windows.Forms.DialogResult.No Then
                                    e.Value = e.InitialValue
                                    statusUnchanged = True
                                End If
                            End If
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs after a cell edit in any of the four job grids. When the status really changed, it
    ''' stamps the time field for the new status and the latest-status time, and records a history
    ''' row. The edited row is committed even when the column was not the status column.
    ''' </summary>
    Private Sub gex_CellUpdated(ByVal sender As Object, ByVal e As ColumnActionEventArgs) _
        Handles gexToDispatch.CellUpdated, gexDispatched.CellUpdated, gexClosed.CellUpdated, gexSearch.CellUpdated
        Dim grid As GridEX = TryCast(sender, GridEX)
        If grid Is Nothing Then Return
        Try
            Select Case e.Column.Key
                Case "jobSusRID"
                    ' `statusUnchanged` comes from `gex_UpdatingCell`. It is set there when the
                    ' value did not change or the user declined the Dispatch warning.
                    If Not statusUnchanged Then
                        ' One timestamp is taken and reused, so the status-specific field, the
                        ' latest-status field and the history row all carry the same time.
                        Dim dtmNow As DateTime = ICU.DateNow()
                        ' The new status is read back from the grid. A status not listed below
                        ' still gets the latest-status stamp and a history row.
                        Select Case grid.GetValue(e.Column.Key)
                            Case DispatchGateEnums.JobStatus.NewJob
                                grid.SetValue("jobDTNewJob", dtmNow)
                            Case DispatchGateEnums.JobStatus.Dispatch
                                grid.SetValue("jobDTPendingDispatch", dtmNow)
                            Case DispatchGateEnums.JobStatus.Received
                                grid.SetValue("jobDTJobReceived", dtmNow)
                            Case DispatchGateEnums.JobStatus.Accepted
                                grid.SetValue("jobDTJobAccepted", dtmNow)
                            Case DispatchGateEnums.JobStatus.Started
                                grid.SetValue("jobDTJobStarted", dtmNow)
                                ' The response time runs from the new-job time to the start time
                                ' just stamped. For example, new at 09:00 and started at 09:45
                                ' gives `00:45:00`. If the job has no new-job time, nothing is
                                ' written.
                                If Options.optCalcJobResponseTime Then
                                    Dim newJobDT As DateTime? = ClassHelper.DBNullToNothing(grid.GetValue("jobDTNewJob"))
                                    Dim jobStartedDT As DateTime? = ClassHelper.DBNullToNothing(grid.GetValue("jobDTJobStarted"))
                                    If newJobDT.HasValue AndAlso jobStartedDT.HasValue Then
                                        Dim responseTime As TimeSpan = jobStartedDT.Value.Subtract(newJobDT.Value)
                                        ' For the to-dispatch grid the value is written straight
                                        ' to the typed data row. The other grids set it through
                                        ' the grid cell.
                                        If grid.Name.Equals(gexToDispatch.Name) Then
                                            Dim dmRow As DispatcherDS.JobsStatusLinkedRow =
                                                    CType(CType(grid.GetRow().DataRow, System.Data.DataRowView).Row,
                                                          DispatcherDS.JobsStatusLinkedRow)
                                            dmRow.jobResponseTime = responseTime.ToString()
                                        Else
                                            grid.SetValue("jobResponseTime", responseTime.ToString())
                                        End If
                                    End If
                                End If
                            Case DispatchGateEnums.JobStatus.Complete
                                grid.SetValue("jobDTJobComplete", dtmNow)
                            Case DispatchGateEnums.JobStatus.Closed
                                grid.SetValue("jobDTJobClosed", dtmNow)
                        End Select
                        ' This stamp is set on every real status change. `SetListByLastStatusDate`
                        ' sorts on it.
                        grid.SetValue("jobDTLatestStatus", dtmNow)

                        ' The note is built from the logged-in user's name, with 255 passed to
                        ' `ICU.FormatEx`.
                        DataManager.Instance.InsertStatusHistory(grid.GetValue("jobJobRID"),
                                                                 grid.GetValue("jobJobNumber"),
                                                                 grid.GetValue(
                                                                     e.Column.Key), dtmNow,
                                                                 ICU.FormatEx("{0} user updated status", 255,
                                                                              LoggedInUser.Name))
                    End If
                    ' The flag is cleared on every status edit, whether or not it was set, so it
                    ' never carries over to the next edit.
                    statusUnchanged = False
            End Select
            ' Commits the pending edit in the grid, for any column, not only status.
            grid.UpdateData()
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' For each record row in the to-dispatch grid, fills the response-time cell for display when
    ''' the option is on. A stored value is shown as it is. With no stored value, the time is
    ''' computed from the new-job time to the start time, or to now if the job has not started. For
    ''' example, new at 10:00, not started, now 10:30 gives `00:30:00`. With no new-job time the
    ''' cell shows a zero `TimeSpan`, `00:00:00`.
    ''' </summary>
    Private Sub gexToDispatch_LoadingRow(sender As Object, e As RowLoadEventArgs) Handles gexToDispatch.LoadingRow
        ' Group headers and other non-record rows have no data row to read.
        If e.Row.RowType = RowType.Record Then
            Dim grid As GridEX = TryCast(sender, GridEX)
            If grid Is Nothing Then Return
            Dim dmRow As DispatcherDS.JobsStatusLinkedRow = CType(TryCast(e.Row.DataRow, Data.DataRowView).Row, DispatcherDS.JobsStatusLinkedRow)
            If Not dmRow Is Nothing Then
                If Options.optCalcJobResponseTime Then
                    If (dmRow.IsjobResponseTimeNull()) OrElse (String.IsNullOrEmpty(dmRow.jobResponseTime)) Then
                        Dim nwJobDate As DateTime? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTNewJob").Value)
                        Dim startJobDate As DateTime? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTJobStarted").Value)
                        If nwJobDate.HasValue Then
                            If Not startJobDate.HasValue Then startJobDate = ICU.DateNow()
                            e.Row.Cells("jobResponseTime").Value = startJobDate.Value.Subtract(nwJobDate.Value).ToString()
                        Else
                            e.Row.Cells("jobResponseTime").Value = New TimeSpan().ToString()
                        End If
                    Else
                        e.Row.Cells("jobResponseTime").Value = dmRow.jobResponseTime
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the card view on the same record as the selected list row. Nothing happens when the
    ''' selection is not a record, or when the card view's `Row` is negative.
    ''' </summary>
    Private Sub gexMessages_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles gexMessages.SelectionChanged
        Try
            Dim grid As GridEX = TryCast(sender, GridEX)

            If Not grid Is Nothing AndAlso Not grid.CurrentRow Is Nothing AndAlso
               grid.CurrentRow.RowType = RowType.Record AndAlso Not gexMessagesCard.Row < 0 Then
                gexMessagesCard.Row = grid.CurrentRow.RowIndex
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    Private Sub gexClosed_RecordUpdated(sender As Object, e As EventArgs) Handles gexClosed.RecordUpdated
        UpdateClosedData()
    End Sub

    Private Sub gexDispatched_RecordUpdated(sender As Object, e As EventArgs) Handles gexDispatched.RecordUpdated
        UpdateDispatchedData()
    End Sub

    ''' <summary>
    ''' Clears any user sorting and grouping, then orders jobs with the most recent status change
    ''' first. Jobs with the same time are ordered by job number, highest first.
    ''' </summary>
    Private Shared Sub SetListByLastStatusDate(grid As GridEX)
        With grid.RootTable
            .SortKeys.Clear()
            .Groups.Clear()
            .SortKeys.Add("jobDTLatestStatus", Janus.Windows.GridEX.SortOrder.Descending)
            .SortKeys.Add("jobJobNumber", Janus.Windows.GridEX.SortOrder.Descending)
        End With

    End Sub

    ''' <summary>
    ''' Opens the report-maintenance control on its own `tcReports` tab, or brings forward the tab
    ''' that is already open. A new control is created on every call and disposed straight away when
    ''' the tab already exists, so only one instance is ever hosted.
    ''' </summary>
    Private Sub LoadReportMaintenance()
        LoadReportsMenu()
        EnableTabPage(tabReports, True)
        Const uc As String = "Report Maintenance"
        Dim rptMaintFrm As New ucCrystalMaintenance()
        AddHandler rptMaintFrm.CloseClick, AddressOf ucCrMaint_CloseClick
        ' With `searchAllChildren` False, only the direct children of `tcReports`, its tab pages,
        ' are searched. The tab page's `Name` is set to the same constant so this lookup finds it.
        Dim foundArr() As Control = tcReports.Controls.Find(uc, False)
        If foundArr.Length > 0 Then
            tcReports.SelectedTab = CType(foundArr(0), TabPage)
            rptMaintFrm.Dispose()
        Else
            Dim page As New TabPage(uc)
            page.Name = uc
            tcReports.TabPages.Add(page)

            rptMaintFrm.Dock = DockStyle.Fill
            page.Controls.Add(rptMaintFrm)
            tcReports.SelectedTab = page
            rptMaintFrm.Focus()
        End If
        ' The outer tab control is switched too, so the reports area is visible whichever main tab
        ' was active.
        tcMain.SelectedTab = tabReports
    End Sub

    ''' <summary>
    ''' Removes the report-maintenance tab when its control raises `CloseClick`. The handler is
    ''' detached and the tab page is disposed, which also disposes the control it hosts.
    ''' </summary>
    Private Sub ucCrMaint_CloseClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim uc As ucCrystalMaintenance = TryCast(sender, ucCrystalMaintenance)
        If Not uc Is Nothing Then
            LogMessage("Closing and removing [{1}] from view ({0})",
                       System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(),
                       "Report Maintenance")
            Dim foundArr() As Control = tcReports.Controls.Find("Report Maintenance", False)
            If foundArr.Length > 0 Then
                tcReports.TabPages.RemoveByKey("Report Maintenance")
                RemoveHandler uc.CloseClick, AddressOf ucCrMaint_CloseClick
                foundArr(0).Dispose()
            End If
        End If
    End Sub

    Private Sub gexSearch_RecordUpdated(ByVal sender As Object, ByVal e As EventArgs) Handles gexSearch.RecordUpdated
        UpdateSearchData()
    End Sub

    ''' <summary>
    ''' Saves edits in the search table. It loops until the save succeeds or `HandledException`
    ''' returns False. `errorTotal` counts the failures so `HandledException` can base its retry
    ''' decision on how many attempts failed.
    ''' </summary>
    Private Sub UpdateSearchData()
        Dim errorTotal As Integer
        While True
            Try
                ' `GetChanges` is used only to test whether anything is pending. The whole table
                ' is passed to `Update`.
                Dim changes As DispatcherDS.JobsStatusLinkedDataTable = CType(Me.dtSearch.GetChanges, DispatcherDS.JobsStatusLinkedDataTable)
                If Not changes Is Nothing AndAlso changes.Rows.Count > 0 Then Me.taSearch.Update(Me.dtSearch)
                Exit While
            Catch ex As Exception
                errorTotal += 1
                If Not HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), errorTotal) Then Exit While
            End Try
        End While
    End Sub


    ''' <summary>
    ''' Reloads the to-dispatch grid, the dispatched grid, or both. Each reload fills a fresh table
    ''' through its where-clause query and rebinds the grid. The wait cursor is reset in `Finally`,
    ''' so it is cleared even when a fill fails.
    ''' </summary>
    Private Sub DoRefreshOfMainGrids(ByVal refreshToDispatch As Boolean, ByVal refreshDispatched As Boolean)
        Cursor.Current = Cursors.WaitCursor
        Try
            If refreshToDispatch Then
                Using dt As DispatcherDS.JobsStatusLinkedDataTable = New DispatcherDS.JobsStatusLinkedDataTable

                    ' The caller's method name is passed to `FillByWhere` along with the where
                    ' clause.
                    Me.taToDispatch.FillByWhere(dt, GetToDispatchWhere, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                    dtToDispatch = dt
                End Using
                Me.gexToDispatch.DataSource = Me.dtToDispatch
                ' If the grid has a current row after rebinding, the selection moves back to the
                ' first row. A grid with no current row is left alone.
                If Me.gexToDispatch.Row >= 0 Then _
                   Me.gexToDispatch.Row = 0
                ' The status-strip label is updated after the row is reset, so it reflects the row
                ' now selected.
                UpdateLabelToJobNumber(tslToDispatchStatus, gexToDispatch)
            End If
            If refreshDispatched Then
                Using dt As DispatcherDS.JobsStatusLinkedDataTable = New DispatcherDS.JobsStatusLinkedDataTable

                    Me.taDispatched.FillByWhere(dt, GetDispatchedWhere, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                    dtDispatched = dt
                End Using
                Me.gexDispatched.DataSource = Me.dtDispatched
                If Me.gexDispatched.Row >= 0 Then _
                   Me.gexDispatched.Row = 0
                UpdateLabelToJobNumber(tslDispatchedStatus, gexDispatched)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Predicate used through `PredicateWrapper` to find the dispatch centre whose `dcrRID` equals
    ''' the given ID.
    ''' </summary>
    Private Function FindDispatchCentreByID(ByVal obj As DispatchGateDispatchCentre, ByVal argument As Integer) _
        As Boolean
        If obj.dcrRID.Equals(argument) Then Return True
        Return False
    End Function


    ''' <summary>
    ''' Only Administrators can open user maintenance. After an OK result, the dispatch-centre menu
    ''' and the grids are rebuilt, since both depend on the logged-in user's settings.
    ''' </summary>
    Private Sub mnuUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUsers.Click
        If LoggedInUser.AccessLevel = DispatchGateEnums.AccessLevel.Administrator Then
            Using objFrm As frmUsers = New frmUsers
                If (objFrm.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    SetDispatchCentreAlertMenu()
                    RefreshMainGrids()
                End If
            End Using
        Else
            MessageBox.Show("You require Administrator permissions to create or edit Users.", ProductTitle,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Shows a menu item naming the user's dispatch centre only when dispatch centres are in use
    ''' and the user may not view all of them. Otherwise the item is hidden.
    ''' </summary>
    Private Sub SetDispatchCentreAlertMenu()
        If Options.optUseDispatchCentre AndAlso Not LoggedInUser.ViewAllDispatchCentres Then
            ' The support data is loaded on demand here, because the dispatch-centre list is read
            ' from it.
            If (SupportEntities Is Nothing) Then
                LogMessage("SupportEntities is nothing, about to load support entities ({0})",
                           System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                SupportEntities = New SupportTableData
            End If
            ' `Find` returns the first centre whose ID matches the user's dispatch centre ID.
            Dim dc As DispatchGateDispatchCentre =
                    SupportEntities.DispatchCentres.Find(
                        PredicateWrapper(Of DispatchGateDispatchCentre, Integer).ToPredicate(
                            New PredicateWrapper(Of DispatchGateDispatchCentre, Integer)(
                                LoggedInUser.DispatchCentreID, AddressOf FindDispatchCentreByID)))
            With mnuDispatchCentre
                .Visible = True
                .Text = String.Format("Dispatch Centre - {0}", dc.dcrName)
                .ToolTipText = String.Format("The logged in user is limited to view jobs with a Dispatch Centre of {0}",
                                             dc.dcrName)
                ' Tooltips are enabled on the whole main menu, otherwise the tooltip set above
                ' would not show.
                mnuMain.ShowItemToolTips = True
            End With
        Else
            mnuDispatchCentre.Visible = False
        End If
    End Sub

    Private Sub mnuChangePassword_Click(sender As Object, e As EventArgs) Handles mnuChangePassword.Click
        Using objFrm As New frmChangePassword(LoggedInUser)
            objFrm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Items are only ever hidden here, never shown again. Change password is hidden when login is
    ''' not required. Show archived jobs is hidden when the access level is below 2.
    ''' </summary>
    Private Sub mnuTools_DropDownOpening(sender As Object, e As EventArgs) Handles mnuTools.DropDownOpening
        If Not Options.optRequireUserLogin Then
            mnuChangePassword.Visible = False
            tsChangePasswordSeparator.Visible = False
        End If
        If LoggedInUser.AccessLevel < 2 Then
            mnuShowArchivedJobs.Visible = False
        End If
    End Sub

    Private Sub tsbClientsClearFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles tsbClientsClearFilter.Click
        gexClients.RemoveFilters()
    End Sub


    ''' <summary>
    ''' Shared by export-report menu items and toolbar buttons. Each carries its report key in
    ''' `Tag`. A sender of any other type is ignored.
    ''' </summary>
    Private Sub ExportReport_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If Not menuItem Is Nothing Then
            LansatoExportReportUtilities.LoadExportReport(menuItem.Tag)
        Else
            Dim btnItem As ToolStripButton = TryCast(sender, ToolStripButton)
            If Not btnItem Is Nothing Then LansatoExportReportUtilities.LoadExportReport(btnItem.Tag)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as `LoadReportMaintenance`, for the export-report maintenance control and its
    ''' own named tab.
    ''' </summary>
    Private Sub LoadExportReportMaintenance()
        LoadReportsMenu()
        EnableTabPage(tabReports, True)
        Const uc As String = "Export Report Maintenance"
        Dim exportReportMaintFrm As New ucExportReportMaintenance()
        AddHandler exportReportMaintFrm.CloseClick, AddressOf ucExMaint_CloseClick
        Dim foundArr() As Control = tcReports.Controls.Find(uc, False)
        If foundArr.Length > 0 Then
            tcReports.SelectedTab = CType(foundArr(0), TabPage)
            exportReportMaintFrm.Dispose()
        Else
            Dim page As New TabPage(uc)
            page.Name = uc
            tcReports.TabPages.Add(page)

            exportReportMaintFrm.Dock = DockStyle.Fill
            page.Controls.Add(exportReportMaintFrm)
            tcReports.SelectedTab = page
            exportReportMaintFrm.Focus()
        End If
        tcMain.SelectedTab = tabReports
    End Sub

    ''' <summary>
    ''' Same pattern as `ucCrMaint_CloseClick`: removes the export-report maintenance tab, detaches
    ''' the handler and disposes the tab page.
    ''' </summary>
    Private Sub ucExMaint_CloseClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim uc As ucExportReportMaintenance = TryCast(sender, ucExportReportMaintenance)
        If Not uc Is Nothing Then
            LogMessage("Closing and removing [{1}] from view ({0})",
                       System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(),
                       "Export Report Maintenance")
            Dim foundArr() As Control = tcReports.Controls.Find("Export Report Maintenance", False)
            If foundArr.Length > 0 Then
                tcReports.TabPages.RemoveByKey("Export Report Maintenance")
                RemoveHandler uc.CloseClick, AddressOf ucExMaint_CloseClick
                foundArr(0).Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Disposes the timeline control and its inner timeline, then disables the timeline tab. The
    ''' tab is selected first, then disabled. Setting `uc` to Nothing clears only the local
    ''' variable.
    ''' </summary>
    Private Sub ucTimeline_CloseClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim uc As ucTimeline = TryCast(sender, ucTimeline)
        If Not uc Is Nothing Then
            LogMessage("Closing and removing [{1}] from view ({0})",
                       System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(),
                       "Timeline")
            uc.tmlTimeline.Dispose()
            uc.Dispose()
            uc = Nothing
            Me.tcMain.SelectedTab = Me.tabTimeline
            EnableTabPage(tabTimeline, False)
        End If
    End Sub

    ''' <summary>
    ''' Enables the timeline tab before selecting it.
    ''' </summary>
    Private Sub mnuShowTimeline_Click(sender As Object, e As EventArgs) Handles mnuShowTimeline.Click
        LogMessage("Adding and showing [{1}] to view ({0})",
                   System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(),
                   "Timeline")
        EnableTabPage(tabTimeline, True)
        Me.tcMain.SelectedTab = Me.tabTimeline
    End Sub

End Class
