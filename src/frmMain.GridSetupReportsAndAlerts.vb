' Lets the main form's users configure its data grids, keep column layouts, open report tabs and
' flash an escalation alert. Moving or resizing a column sets a per-grid flag, and the save menu
' item later uses these flags to write position and width back to the database, keyed by each
' column's Tag. Report buttons carry their report object in Tag; a click builds a user control and
' hosts it in a tab named after the report key, so a second click re-selects that tab instead of
' adding another. LoadReportsFromDatabase rebuilds the generated toolstrip buttons and writes each
' cached report to a .rpt file. The escalation alert is a BackgroundWorker that marshals a colour
' toggle onto the UI thread once a second until it is cancelled.
Imports System.ComponentModel
Imports Lorrinix.dispatchGate.MessageBroadcastData
Imports System.Threading
Imports System.IO
Imports System.Drawing.Drawing2D

Partial Public Class frmMain

#Region "Grid Menu Setup"

    ''' <summary>
    ''' Routes every grid-setup menu item through one handler by comparing the sender's Name with
    ''' each menu field. Label items open the custom-label dialog for a table; the rest open the
    ''' column-visibility dialog for one grid, or for GridName.All from the all-grids item. A sender
    ''' that is not a ToolStripMenuItem, or whose name matches no case, does nothing.
    ''' </summary>
    Private Sub GridSetupMenus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuJobsLabels.Click, _
    mnuClientsLabels.Click, mnuAllGridsVisibilty.Click, mnuJobRecordVisibilty.Click, mnuToDispatchVisibilty.Click, _
    mnuDispatchedVisibilty.Click, mnuClosedVisibilty.Click, mnuSearchJobsVisibilty.Click, mnuRecurringJobsVisibilty.Click, _
    mnuArchivedToolVisibilty.Click, mnuClientsVisibilty.Click, mnuReport1Visibilty.Click, mnuReport2Visibilty.Click, _
    mnuReport3Visibilty.Click

        Dim menu As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If menu IsNot Nothing Then
            Select Case menu.Name

                Case Me.mnuJobsLabels.Name
                    ShowGridCustomLabels(DispatchGateEnums.CustomLabelTableName.Jobs)

                Case Me.mnuClientsLabels.Name
                    ShowGridCustomLabels(DispatchGateEnums.CustomLabelTableName.Clients)

                Case Me.mnuAllGridsVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.All)

                Case Me.mnuJobRecordVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexJobRecord)

                Case Me.mnuToDispatchVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexToDispatch)

                Case Me.mnuDispatchedVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexDispatched)

                Case Me.mnuClosedVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexClosed)

                Case Me.mnuSearchJobsVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexSearch)

                Case Me.mnuRecurringJobsVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexRecurring)

                Case Me.mnuArchivedToolVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexArchived)

                Case Me.mnuClientsVisibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexClients)

                Case Me.mnuReport1Visibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexReport1)

                Case Me.mnuReport2Visibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexReport2)

                Case Me.mnuReport3Visibilty.Name
                    ShowGridColumnVisbility(DispatchGateEnums.GridName.gexReport3)

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Shows the custom-label editor modally and reapplies grid options only when the dialog
    ''' reports DataChanged, so closing it without changes leaves the grids as they are; Using
    ''' disposes the dialog once it closes.
    ''' </summary>
    Private Sub ShowGridCustomLabels(ByVal type As DispatchGateEnums.CustomLabelTableName)
        Using customLabels As New frmGridCustomLabels(type)
            customLabels.ShowDialog()
            If customLabels.DataChanged Then Me.SetGridOptions()
        End Using
    End Sub

    ''' <summary>
    ''' Same pattern as ShowGridCustomLabels but for the column-visibility dialog: SetGridOptions
    ''' runs only when the dialog reports a change.
    ''' </summary>
    Private Sub ShowGridColumnVisbility(ByVal gridName As DispatchGateEnums.GridName)
        Using gridSetup As New frmGridColumnVisibility(gridName)
            gridSetup.ShowDialog()
            If gridSetup.DataChanged Then Me.SetGridOptions()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the column-position dialog for the job record grid; unlike the other setup dialogs,
    ''' its result is not checked and SetGridOptions is not called here.
    ''' </summary>
    Private Sub mnuJobRecordPositions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuJobRecordPositions.Click
        Using gridPosition As New frmGridColumnPosition(DispatchGateEnums.GridName.gexJobRecord)
            gridPosition.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Saves layout only for grids whose flag was set by gex_ColumnMoved or gex_SizingColumn. Each
    ''' flag is cleared before its write, so the next click skips that grid unless its columns are
    ''' moved or resized again.
    ''' </summary>
    Private Sub mnuSaveGridChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveGridChanges.Click
        If gexArchivedColChanged Then
            gexArchivedColChanged = False
            UpdateGridPositionAndWidth(Me.gexArchived)
        End If
        If gexClientsColChanged Then
            gexClientsColChanged = False
            UpdateGridPositionAndWidth(Me.gexClients)
        End If
        If gexClosedColChanged Then
            gexClosedColChanged = False
            UpdateGridPositionAndWidth(Me.gexClosed)
        End If
        If gexDispatchedColChanged Then
            gexDispatchedColChanged = False
            UpdateGridPositionAndWidth(Me.gexDispatched)
        End If
        If gexRecurringColChanged Then
            gexRecurringColChanged = False
            UpdateGridPositionAndWidth(Me.gexRecurring)
        End If
        If gexToDispatchColChanged Then
            gexToDispatchColChanged = False
            UpdateGridPositionAndWidth(Me.gexToDispatch)
        End If
    End Sub

    ''' <summary>
    ''' Writes the Position and Width of every tagged column in one grid to the grid-options table,
    ''' using the column Tag as the row ID. The whole pass runs inside a retry loop: on an exception
    ''' the error count goes to HandledException, a True result repeats the full pass from the first
    ''' column, and False ends the loop.
    ''' </summary>
    Private Shared Sub UpdateGridPositionAndWidth(ByVal grid As Janus.Windows.GridEX.GridEX)

        LogMessage("Updating column positions for grid [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, grid.Name)

        ' Grows by one for each failed attempt and is what HandledException receives when deciding
        ' whether to try again.
        Dim errorCount As Integer
        Dim _successful As Boolean
        While Not _successful
            Try
                Using ta As New ZenveraLibDSTableAdapters.zenveraGridOptionsTableAdapter
                    ' The adapter is pointed at the shared library connection before any update
                    ' runs.
                    ta.Connection = modDatabaseLocation.ZenveraLibConn

                    '== Update each column for the grid the position and width will be used when setting the grid
                    For Each col As Janus.Windows.GridEX.GridEXColumn In grid.RootTable.Columns
                        ' Columns whose Tag is Nothing are left out of the save entirely.
                        If col.Tag IsNot Nothing Then
                            ' The update returns the number of rows affected; a value below 1
                            ' means no row was updated for that RID. This is logged as a warning
                            ' and the remaining columns still run. For example, a column tagged 42
                            ' with no matching row logs once, and the loop moves on.
                            If ta.UpdatePositionAndWidthByRID(col.Position, col.Width, CType(col.Tag, Integer)) < 1 Then
                                LogMessage(LogSeverity.Warning, "Update column position and width failed for grid [{3}] column RID [{1}] field name [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, col.Tag, col.Key, grid.Name)
                            End If
                        End If
                    Next

                    ' Set only after every column has been processed, so an exception part-way
                    ' through leaves it False and a retry repeats columns already written.
                    _successful = True

                End Using
            Catch ex As Exception
                errorCount += 1
                ' True means retry: the empty branch falls through to the While test, which is
                ' still False, so the loop starts over with a new adapter.
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, errorCount) Then

                Else
                    Exit While
                End If
            End Try
        End While

    End Sub

    ''' <summary>
    ''' Marks the grid whose column was dragged as changed so that mnuSaveGridChanges_Click will
    ''' save it. Only the six grids listed in Handles are wired here; column moves in other grids
    ''' set no flag.
    ''' </summary>
    Private Sub gex_ColumnMoved(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) _
            Handles gexToDispatch.ColumnMoved, gexDispatched.ColumnMoved, gexClosed.ColumnMoved, gexClients.ColumnMoved, _
                           gexArchived.ColumnMoved, gexRecurring.ColumnMoved
        Try
            Dim gex As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)
            If gex IsNot Nothing Then
                Select Case gex.Name
                    Case Me.gexArchived.Name
                        gexArchivedColChanged = True

                    Case Me.gexClients.Name
                        gexClientsColChanged = True

                    Case Me.gexClosed.Name
                        gexClosedColChanged = True

                    Case Me.gexDispatched.Name
                        gexDispatchedColChanged = True

                    Case Me.gexRecurring.Name
                        gexRecurringColChanged = True

                    Case Me.gexToDispatch.Name
                        gexToDispatchColChanged = True
                End Select
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the same flags as gex_ColumnMoved, but while a column is being resized, so a width
    ''' change alone is enough for the save menu item to write the grid back.
    ''' </summary>
    Private Sub gex_SizingColumn(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.SizingColumnEventArgs) _
            Handles gexToDispatch.SizingColumn, gexDispatched.SizingColumn, gexClosed.SizingColumn, gexClients.SizingColumn, _
                           gexArchived.SizingColumn, gexRecurring.SizingColumn
        Try
            Dim gex As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)
            If gex IsNot Nothing Then
                Select Case gex.Name
                    Case Me.gexArchived.Name
                        gexArchivedColChanged = True

                    Case Me.gexClients.Name
                        gexClientsColChanged = True

                    Case Me.gexClosed.Name
                        gexClosedColChanged = True

                    Case Me.gexDispatched.Name
                        gexDispatchedColChanged = True

                    Case Me.gexRecurring.Name
                        gexRecurringColChanged = True

                    Case Me.gexToDispatch.Name
                        gexToDispatchColChanged = True
                End Select
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads options and support entities and reapplies grid options. Finally restores the cursor
    ''' even when a step throws; with no Catch, the exception still reaches the caller.
    ''' </summary>
    Private Sub mnuRefreshOptions_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRefreshOptions.Click
        Try
            Cursor.Current = Cursors.WaitCursor

            LogMessage("Refreshing options and support entities ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            GetOptions()
            ' The replacement instance is assigned before SetGridOptions runs on the next line.
            SupportEntities = New SupportTableData
            SetGridOptions()
        Finally
            Cursor.Current = Cursors.Default

        End Try
    End Sub

#End Region

#Region "Reports"

    ''' <summary>
    ''' Fetches the three grid reports by the fixed IDs 1 to 3 and stores each on its toolbar
    ''' button. The Tag holds the report object that tsbReport_Click later reads, and Text shows its
    ''' display name. An exception is logged and leaves later buttons unfilled, so a failure on
    ''' report 2 leaves report 3's button as it was.
    ''' </summary>
    Private Sub LoadReportsMenu()
        Try
            LogMessage("Loading reports menu ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            Dim report1 As DispatchGateGridReport = DataManager.Instance.GetGridReport(1)
            Me.tsbReport1.Tag = report1
            Me.tsbReport1.Text = report1.DisplayName

            Dim report2 As DispatchGateGridReport = DataManager.Instance.GetGridReport(2)
            Me.tsbReport2.Tag = report2
            Me.tsbReport2.Text = report2.DisplayName

            Dim report3 As DispatchGateGridReport = DataManager.Instance.GetGridReport(3)
            Me.tsbReport3.Tag = report3
            Me.tsbReport3.Text = report3.DisplayName

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new ucGridReport from the report in the clicked button's Tag, subscribes the form
    ''' to its close and rename events, and passes it to CreateReportUserControl, which discards it
    ''' if that report is already open. A button with no Tag is only logged.
    ''' </summary>
    Private Sub tsbReport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbReport1.Click, _
        tsbReport2.Click, tsbReport3.Click
        Try
            Dim tsb As ToolStripButton = TryCast(sender, ToolStripButton)
            If tsb IsNot Nothing AndAlso tsb.Tag IsNot Nothing Then
                Dim report As DispatchGateGridReport = DirectCast(tsb.Tag, DispatchGateGridReport)

                LogMessage("Loading report ID [{1}] [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, report.ReportID, report.DisplayName)

                Dim uc As New Lorrinix.dispatchGate.ucGridReport(report)
                AddHandler uc.CloseClick, AddressOf Me.ucGridRpt_CloseClick
                AddHandler uc.ReportUpdated, AddressOf Me.ucGridRpt_ReportUpdated
                CreateReportUserControl(uc)
            Else
                LogMessage(LogSeverity.Warning, "Loading report failed for [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tsb.Name)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The report's GridKeyName becomes the tab's Name, so the Controls.Find search, which looks
    ''' only at direct children of the tab control, can find an open report. If one is found, its
    ''' tab is selected and the new control is disposed, so repeated clicks reuse one tab. Otherwise
    ''' a tab titled with the display name is added, filled by the control, selected and focused.
    ''' </summary>
    Public Sub CreateReportUserControl(ByVal ucGridRpt As ucGridReport)
        Dim ctls() As Control = tcReports.Controls.Find(ucGridRpt.Report.GridKeyName, False)
        If ctls.Length > 0 Then
            tcReports.SelectedTab = DirectCast(ctls(0), TabPage)
            ' The duplicate control was never placed in a tab, so it is disposed here.
            ucGridRpt.Dispose()

        Else
            Dim tab As New System.Windows.Forms.TabPage(ucGridRpt.Report.DisplayName)
            tab.Name = ucGridRpt.Report.GridKeyName
            tcReports.TabPages.Add(tab)
            ucGridRpt.Dock = System.Windows.Forms.DockStyle.Fill
            tab.Controls.Add(ucGridRpt)

            tcReports.SelectedTab = tab
            ucGridRpt.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Disposes every tab page in the reports tab control. The loop counts down because disposing a
    ''' child removes it from the Controls collection, which would shift later indexes in a forward
    ''' loop. It then returns the main tab control to the dispatch tab and disables the reports tab.
    ''' </summary>
    Private Sub tsbReportsClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbReportsClose.Click
        For i As Integer = tcReports.Controls.Count - 1 To 0 Step -1
            Dim ctl As Control = tcReports.Controls(i)
            ctl.Dispose()
            ctl = Nothing
        Next
        tcMain.SelectedTab = tabDispatch
        EnableTabPage(tabReports, False)
    End Sub

    ''' <summary>
    ''' Runs when a grid report control raises CloseClick. It finds the tab named by the report's
    ''' GridKeyName, removes it from the tab pages and disposes it, which also disposes the report
    ''' control inside it.
    ''' </summary>
    Private Sub ucGridRpt_CloseClick(sender As Object, e As EventArgs)
        Dim grid As ucGridReport = TryCast(sender, ucGridReport)
        If grid IsNot Nothing Then

            LogMessage("Closing and removing grid report [{1}] from view ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, grid.Report.DisplayName)

            Dim ctls() As Control = tcReports.Controls.Find(grid.Report.GridKeyName, False)
            If ctls.Length > 0 Then
                ' RemoveByKey and the Find search above both use GridKeyName, the key that
                ' CreateReportUserControl gave the tab.
                tcReports.TabPages.RemoveByKey(grid.Report.GridKeyName)
                ctls(0).Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps each label of a renamed report in step: the open tab's title, if one exists, plus the
    ''' visibility menu item and toolbar button chosen by ReportID. The button's Tag is replaced
    ''' with the updated report, so the next click builds a control from the new definition.
    ''' ReportIDs other than 1 to 3 update only the tab.
    ''' </summary>
    Private Sub ucGridRpt_ReportUpdated(ByVal sender As Object, ByVal e As GridReportUpdatedEventArgs)
        Dim index As Integer = tcReports.TabPages.IndexOfKey(e.Report.GridKeyName)
        If index > -1 Then
            tcReports.TabPages.Item(index).Text = e.Report.DisplayName
        End If

        Select Case e.Report.ReportID
            Case 1
                mnuReport1Visibilty.Text = e.Report.DisplayName
                tsbReport1.Tag = e.Report
                tsbReport1.Text = e.Report.DisplayName
            Case 2
                mnuReport2Visibilty.Text = e.Report.DisplayName
                tsbReport2.Tag = e.Report
                tsbReport2.Text = e.Report.DisplayName
            Case 3
                mnuReport3Visibilty.Text = e.Report.DisplayName
                tsbReport3.Tag = e.Report
                tsbReport3.Text = e.Report.DisplayName
        End Select
    End Sub

    ''' <summary>
    ''' Crystal report buttons reach this handler through AddressOf in LoadReportsFromDatabase, not
    ''' through Handles. It reads the LansatoReport from the button Tag, builds a ucCrystalReport
    ''' and passes it to CreateCrReportUserControl.
    ''' </summary>
    Private Sub tsbCrReport_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim tsb As ToolStripButton = TryCast(sender, ToolStripButton)
            If tsb IsNot Nothing AndAlso tsb.Tag IsNot Nothing Then
                Dim report As LansatoReport = DirectCast(tsb.Tag, LansatoReport)

                LogMessage("Loading report ID [{1}] [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, report.ReportNumber, report.ReportDisplayName)

                Dim uc As New Lorrinix.dispatchGate.ucCrystalReport(report)
                AddHandler uc.CloseClick, AddressOf Me.ucCrRpt_CloseClick
                CreateCrReportUserControl(uc)
            Else
                LogMessage(LogSeverity.Warning, "Loading report failed for [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tsb.Name)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' When a Crystal report control raises CloseClick, this removes the tab whose Name is that
    ''' report's ReportNumber.
    ''' </summary>
    Private Sub ucCrRpt_CloseClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim grid As ucCrystalReport = TryCast(sender, ucCrystalReport)
        If grid IsNot Nothing Then

            LogMessage("Closing and removing grid report [{1}] from view ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, grid.Report.ReportNumber)

            Dim ctls() As Control = tcReports.Controls.Find(grid.Report.ReportNumber, False)
            If ctls.Length > 0 Then
                tcReports.TabPages.RemoveByKey(grid.Report.ReportNumber)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses ReportNumber as the tab key, so an open Crystal report is re-selected instead of opened
    ''' twice; in that case the control passed in is not added to any tab.
    ''' </summary>
    Private Sub CreateCrReportUserControl(ByVal ucCrRpt As ucCrystalReport)
        Dim ctls() As Control = tcReports.Controls.Find(ucCrRpt.Report.ReportNumber, False)
        If ctls.Length > 0 Then
            tcReports.SelectedTab = DirectCast(ctls(0), TabPage)
        Else
            Dim tab As New System.Windows.Forms.TabPage(ucCrRpt.Report.ReportDisplayName)
            tab.Name = ucCrRpt.Report.ReportNumber
            tcReports.TabPages.Add(tab)
            ucCrRpt.Dock = System.Windows.Forms.DockStyle.Fill
            tab.Controls.Add(ucCrRpt)

            tcReports.SelectedTab = tab
            ucCrRpt.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Loads reports from a file and saves them to the database, then rebuilds the toolbar and the
    ''' disk copies from the database, so the UI shows what was stored. When LoadFromFile returns
    ''' False, no message is shown.
    ''' </summary>
    Private Sub ImportReportsFromFile()
        Dim reports As New LansatoReports
        If reports.LoadFromFile() Then
            If reports.SaveToDatabase(True) Then
                LoadReportsFromDatabase()
                MessageBox.Show("Successfully imported the reports into the database.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("There was an issue with importing all the reports into the database.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
        reports = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds the generated part of the reports toolstrip in two passes. The first inserts one
    ''' button per cached Crystal report from index 0 and ends the run with the "tssCrystal"
    ''' separator. The second inserts export buttons, again from index 0, ahead of the Crystal
    ''' buttons and ends them with "tssExport". Any exception is logged and stops the rebuild at
    ''' that point.
    ''' </summary>
    Public Sub LoadReportsFromDatabase()
        Try
            LogMessage("Caching reports from database ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            'clear out any buttons on the toolstrip
            Dim idx As Integer = tsReports.Items.IndexOfKey("tssCrystal")
            If idx = -1 Then idx = tsReports.Items.IndexOfKey("tssExport")
            ' Everything from the "tssCrystal" separator (or "tssExport" when there is none) back
            ' to index 0 is treated as generated.
            ' Export buttons are inserted ahead of the Crystal buttons further down, so they fall
            ' inside this range too and are cleared with them.
            If idx > -1 Then
                ' Removes everything from idx down to 0, including the separator itself; counting
                ' down keeps each remaining index valid after a removal.
                For i As Integer = idx To 0 Step -1
                    tsReports.Items.RemoveAt(i)
                Next
            End If

            'read from the database and cache to the local instance
            LocalReportCache.LoadFromDatabase()

            'add the buttons for all the Crystal Reports that were read from the database
            If LocalReportCache.Reports.Count > 0 Then
                Dim index As Integer = 0

                For Each report As LansatoReport In LocalReportCache.Reports
                    Dim img As Image = My.Resources.document_index
                    ' Uses the built-in document icon when the icon data is Nothing or equals the
                    ' literal "AA=="; any other value is decoded from Base64 into an image.
                    If report.DisplayIconData IsNot Nothing AndAlso report.DisplayIconData.Equals("AA==") = False Then
                        img = Image.FromStream(ConvertBytesToMemoryStream(Convert.FromBase64String(report.DisplayIconData)), True)
                    End If

                    ' The fourth argument names the button by ReportNumber, the same key that
                    ' CreateCrReportUserControl uses for the report's tab.
                    Dim tsbItem As New ToolStripButton(report.ReportDisplayName, img, AddressOf tsbCrReport_Click, report.ReportNumber)
                    tsbItem.Tag = report
                    tsbItem.ToolTipText = report.Tooltip
                    tsbItem.TextImageRelation = TextImageRelation.ImageAboveText
                    ' index counts the buttons already inserted, so reports keep their cache
                    ' order: with three reports they go to 0, 1 and 2, and the separator goes to
                    ' 3.
                    tsReports.Items.Insert(index, tsbItem)
                    index += 1

                    LogMessage("Saving Report ID [{1}] Name [{2}] into Reports local folder ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, report.ReportNumber, report.ReportDisplayName)

                    'save the report to disk so that the instance can use the report for display/printing
                    Dim fi As New IO.FileInfo(IO.Path.Combine(ReportsDir.FullName, String.Format("{0}.rpt", report.ReportNumber.ToString)))
                    Dim data() As Byte = Convert.FromBase64String(report.ReportData)
                    ' FileMode.Create truncates an existing file of the same name, so each rebuild
                    ' replaces a report's file instead of appending to it.
                    Dim fs As New IO.FileStream(fi.FullName, IO.FileMode.Create)
                    fs.Write(data, 0, data.Length)
                    fs.Close()
                    fs.Dispose()
                    data = Nothing
                Next
                Dim sepRep As New ToolStripSeparator
                sepRep.Name = "tssCrystal"
                tsReports.Items.Insert(index, sepRep)

                LogMessage("Cached [{1}] Reports to local instance ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, LocalReportCache.Reports.Count)
            Else
                LogMessage("No reports to cache to local instance ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, LocalReportCache.Reports.Count)
            End If

            'load the export reports
            Dim exportRpts As List(Of LansatoExportReport) = LansatoExportReportUtilities.GetExportReports
            ' The export menu is not cleared here, so a menu item is added only when no item with
            ' that name exists, while a toolstrip button is inserted every time.
            If exportRpts.Count > 0 Then
                Dim index As Integer = 0
                For Each rpt As LansatoExportReport In exportRpts
                    'add into the export menu
                    Dim mnuItem As New ToolStripMenuItem(rpt.Name, Nothing, AddressOf ExportReport_Click)
                    mnuItem.Tag = rpt.Name
                    mnuItem.Name = rpt.Name
                    If Not mnuExport.DropDownItems.ContainsKey(rpt.Name) Then
                        mnuExport.DropDownItems.Add(mnuItem)
                    End If

                    'add to the report button to the toolstrip
                    Dim tsbItem As New ToolStripButton(rpt.Name, rpt.Icon, AddressOf ExportReport_Click)
                    tsbItem.Tag = rpt.Name
                    tsbItem.ToolTipText = rpt.ToolTip
                    tsbItem.TextImageRelation = TextImageRelation.ImageAboveText
                    tsReports.Items.Insert(index, tsbItem)
                    index += 1
                Next
                ' tsSeparatorExport is visible only when at least one export report exists.
                tsSeparatorExport.Visible = True
                Dim sepExp As New ToolStripSeparator
                sepExp.Name = "tssExport"
                tsReports.Items.Insert(index, sepExp)
            Else
                tsSeparatorExport.Visible = False
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

#End Region

#Region "JobEscalationAlert"
    ''' <summary>
    ''' Starts or stops the flashing alert on the To Dispatch strip. With alerts on and escalations
    ''' reported by CheckJobEscalations, the worker is created on first use and started unless it is
    ''' already running; with no escalations, a running worker is asked to cancel. With alerts off
    ''' and no worker running, the colour is reset at once, since no RunWorkerCompleted will follow
    ''' to do it.
    ''' </summary>
    Private Sub JobsEscalationAlert()
        If Options.optShowJobsAlert Then
            If DataManager.Instance.CheckJobEscalations Then
                If bgwEscalationAlert Is Nothing Then
                    ' Cancellation support must be on, or the CancelAsync calls below throw
                    ' InvalidOperationException.
                    bgwEscalationAlert = New BackgroundWorker
                    bgwEscalationAlert.WorkerSupportsCancellation = True
                End If
                If Not bgwEscalationAlert.IsBusy Then
                    bgwEscalationAlert.RunWorkerAsync()
                End If
            Else
                If bgwEscalationAlert IsNot Nothing AndAlso bgwEscalationAlert.IsBusy Then
                    bgwEscalationAlert.CancelAsync()
                End If
            End If
        Else
            If bgwEscalationAlert IsNot Nothing AndAlso bgwEscalationAlert.IsBusy Then
                bgwEscalationAlert.CancelAsync()
            Else
                tsToDispatch.BackColor = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Created on first use by JobsEscalationAlert; WithEvents keeps the DoWork and
    ''' RunWorkerCompleted handlers below attached to whatever worker the field holds.
    ''' </summary>
    Dim WithEvents bgwEscalationAlert As BackgroundWorker

    ''' <summary>
    ''' Runs on a background thread. Each second it marshals ToggleEscalationAlertColor to the UI
    ''' thread with Invoke, so the strip alternates colours. Invoke blocks until the UI thread runs
    ''' the delegate. Cancellation is checked only at the loop test, so the flashing can go on for
    ''' about a second after CancelAsync.
    ''' </summary>
    Private Sub bgwEscalationAlert_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwEscalationAlert.DoWork
        Dim worker As BackgroundWorker = TryCast(sender, BackgroundWorker)

        If worker IsNot Nothing Then
            While Not worker.CancellationPending
                Thread.Sleep(1000)

                Me.Invoke(New MethodInvoker(AddressOf ToggleEscalationAlertColor))

            End While

            ' Clears the colour on the UI thread once cancellation is seen, in case the last
            ' toggle left the warning colour on.
            Me.Invoke(New MethodInvoker(AddressOf ClearEscalationAlertColor))
        End If

    End Sub

    ''' <summary>
    ''' Switches between DEFAULT_WARNING_COLOR and Nothing; assigning Nothing gives Color.Empty,
    ''' which returns the strip to its default back colour.
    ''' </summary>
    Private Sub ToggleEscalationAlertColor()
        If tsToDispatch.BackColor = DEFAULT_WARNING_COLOR Then
            tsToDispatch.BackColor = Nothing
        Else
            tsToDispatch.BackColor = DEFAULT_WARNING_COLOR
        End If
    End Sub

    Private Sub ClearEscalationAlertColor()
        tsToDispatch.BackColor = Nothing
    End Sub

    ''' <summary>
    ''' Raised on the UI thread that started the worker, so the colour is reset directly here
    ''' without Invoke; the worker is disposed afterwards.
    ''' </summary>
    Private Sub bgwEscalationAlert_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwEscalationAlert.RunWorkerCompleted
        tsToDispatch.BackColor = Nothing
        bgwEscalationAlert.Dispose()
    End Sub
#End Region

End Class
