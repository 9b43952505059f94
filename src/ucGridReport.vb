Imports System.Text
Imports System.Text.RegularExpressions
Imports System.ComponentModel
Public Class ucGridReport

    ''' <summary>
    ''' Report definition this control displays and edits; the constructor sets it, and saving the
    ''' layout writes its display name and its sort and group columns.
    ''' </summary>
    Private m_report As DispatchGateGridReport
#Region "Events"
    Friend Event CloseClick As EventHandler
    ''' <summary>
    ''' Raised after a layout save with the report, so the host can refresh its own text for it; it
    ''' is raised even when the database row was not found.
    ''' </summary>
    Friend Event ReportUpdated As EventHandler(Of GridReportUpdatedEventArgs)
#End Region
    Friend ReadOnly Property Report() As DispatchGateGridReport
        Get
            Return m_report
        End Get
    End Property

    ''' <summary>
    ''' Sets up the grid and labels from the report but loads no rows; data is fetched only when the
    ''' refresh button starts the background load.
    ''' </summary>
    Friend Sub New(ByVal report As DispatchGateGridReport)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_report = report

        Me.tslReport.Text = m_report.DisplayName

        SetGridOptions()
        SetMenuLabels()

    End Sub

    ''' <summary>
    ''' Applies the stored report settings to the grid; the sort and group columns in the designed
    ''' grid must already exist, because they are looked up by index here.
    ''' </summary>
    Private Sub SetGridOptions()

        With m_report

            Me.gexGridReport.Name = .GridKeyName
            Me.gexGridReport.RootTable.Caption = .DisplayName


            DoGridOptions(Me.gexGridReport)

            If .ShowFilter Then
                Me.gexGridReport.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            Else
                Me.gexGridReport.FilterMode = Janus.Windows.GridEX.FilterMode.None
            End If

            Me.gexGridReport.GroupByBoxVisible = .AllowGrouping
            Me.gexGridReport.AutomaticSort = .AllowSorting

            ' Sort and group settings hold 1-based column numbers, with 0 meaning unused, so
            ' Sort1Col = 3 selects Columns(2). They are added in order 1 to 4, which sets the sort
            ' and grouping priority.
            If Not .Sort1Col.Equals(0) Then
                Me.gexGridReport.RootTable.SortKeys.Add(Me.gexGridReport.RootTable.Columns(.Sort1Col - 1))
            End If
            If Not .Sort2Col.Equals(0) Then
                Me.gexGridReport.RootTable.SortKeys.Add(Me.gexGridReport.RootTable.Columns(.Sort2Col - 1))
            End If
            If Not .Sort3Col.Equals(0) Then
                Me.gexGridReport.RootTable.SortKeys.Add(Me.gexGridReport.RootTable.Columns(.Sort3Col - 1))
            End If
            If Not .Sort4Col.Equals(0) Then
                Me.gexGridReport.RootTable.SortKeys.Add(Me.gexGridReport.RootTable.Columns(.Sort4Col - 1))
            End If

            ' Grouping works the same way as sorting: Group2Col = 5 adds Columns(4) as the second
            ' group level, after any first level.
            If Not .Group1Col.Equals(0) Then
                Me.gexGridReport.RootTable.Groups.Add(Me.gexGridReport.RootTable.Columns(.Group1Col - 1))
            End If
            If Not .Group2Col.Equals(0) Then
                Me.gexGridReport.RootTable.Groups.Add(Me.gexGridReport.RootTable.Columns(.Group2Col - 1))
            End If
            If Not .Group3Col.Equals(0) Then
                Me.gexGridReport.RootTable.Groups.Add(Me.gexGridReport.RootTable.Columns(.Group3Col - 1))
            End If
            If Not .Group4Col.Equals(0) Then
                Me.gexGridReport.RootTable.Groups.Add(Me.gexGridReport.RootTable.Columns(.Group4Col - 1))
            End If

            ' The grid stays read-only whatever the report allows; only layout, sort and group
            ' state can be changed and saved.
            Me.gexGridReport.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False

        End With
    End Sub

    Private Sub tsbReportsRefresh_Click(sender As Object, e As EventArgs) Handles tsbReportsRefresh.Click
        Me.gexGridReport.BackgroundImageDrawMode = Janus.Windows.GridEX.BackgroundImageDrawMode.Centered
        LoadReportData()
    End Sub

    Private Sub tsbSaveLayout_Click(sender As Object, e As EventArgs) Handles tsbSaveLayout.Click
        ' The log call's {0} placeholder is filled by the method name and {1} and {2} by the
        ' report ID and name, matching the argument order.
        LogMessage("Saving grid report layout for report ID [{1}] [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, m_report.ReportID, m_report.DisplayName)
        'Only allow save of the report layout if user is logged in as a system administrator
        If LoggedInUser.Authenticate("{0} to save changes to the report layout.", DispatchGateEnums.AccessLevel.Full) Then
            ' The dialog is pre-filled with the current display name. Only OK renames the report
            ' and saves, so Cancel leaves both the name and the stored layout untouched.
            Dim dgResult As DispatchGateInputDialogResult = DispatchGateInputBox.Show("The report will be saved with the name:", _
                                                                                      "Save Report Layout", _
                                                                                      My.Resources.Resources.table_save, m_report.DisplayName, ProductTitle, False, False, -1, -1)
            If dgResult.DialogResult = DispatchGateEnums.DispatchGateDialogResult.OK Then
                m_report.DisplayName = dgResult.Response
                SaveGridReportLayout()
            End If
        Else
            LogMessage("User not authenticated grid reports save layouts not allowed ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End If
    End Sub


    ''' <summary>
    ''' Prints only when the sender is a toolstrip button; the print document is bound to the live
    ''' grid, so the preview shows its current sort, grouping and filter.
    ''' </summary>
    Private Sub tsbReportsPrint_Click(sender As Object, e As EventArgs) Handles tsbReportsPrint.Click

        Dim obj As ToolStripButton = TryCast(sender, ToolStripButton)

        If obj IsNot Nothing Then
            LogMessage("Print grid clicked [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, obj.Name)
            If Me.gexGridReport IsNot Nothing Then
                Dim prtdoc As New Janus.Windows.GridEX.GridEXPrintDocument
                prtdoc.GridEX = Me.gexGridReport
                Using frmPrintPreview As New frmPrintPreview(prtdoc)
                    frmPrintPreview.ShowDialog()
                    frmPrintPreview.Dispose()
                End Using
            End If
        End If

    End Sub


    ''' <summary>
    ''' No event args are passed; the host decides how to close or remove this control.
    ''' </summary>
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click
        RaiseEvent CloseClick(Me, Nothing)
    End Sub

#Region "GridReports"

    ''' <summary>
    ''' Persists the layout in two steps: per-column position and width rows first, then the report
    ''' record with its sort and group columns. Any exception is logged, and the title update and
    ''' event are then skipped.
    ''' </summary>
    Private Sub SaveGridReportLayout()
        Try
            'Update the column positions
            Using daGridOptions As New ZenveraLibDSTableAdapters.zenveraGridOptionsTableAdapter
                daGridOptions.Connection = ZenveraLibConn
                For Each col As Janus.Windows.GridEX.GridEXColumn In Me.gexGridReport.RootTable.Columns
                    ' Columns with no Tag are skipped; the Tag is converted to an integer and used
                    ' as the row ID of that column's options record.
                    If col.Tag IsNot Nothing Then
                        ' A result of zero or less is treated as no row updated; it is logged as a
                        ' warning and the loop carries on with the remaining columns.
                        If daGridOptions.UpdatePositionAndWidthByRID(col.Position, col.Width, CInt(col.Tag)) <= 0 Then
                            LogMessage(LogSeverity.Warning, "Update column position and width failed for column RID [{1}] field name [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, col.Tag, col.Key)
                        End If
                    End If
                Next
            End Using
            'Update the grid report record
            'sort cols
            m_report.ClearSortCols()
            ' The old sort columns are cleared first so keys removed by the user are not kept.
            ' Each key's position picks the slot, and the column index is stored plus one, so
            ' column index 2 is saved as 3 and maps back to Columns(2) on load.
            For Each gcs As Janus.Windows.GridEX.GridEXSortKey In Me.gexGridReport.RootTable.SortKeys
                Select Case gcs.Index
                    Case 0
                        m_report.Sort1Col = gcs.Column.Index + 1
                    Case 1
                        m_report.Sort2Col = gcs.Column.Index + 1
                    Case 2
                        m_report.Sort3Col = gcs.Column.Index + 1
                    Case 3
                        m_report.Sort4Col = gcs.Column.Index + 1
                    ' Only four sort slots exist; a fifth or later sort key is logged and dropped.
                    Case Else
                        LogMessage("Ignoring sort key index [{1}] not saving to database ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, gcs.Index)
                End Select
            Next
            'group cols
            m_report.ClearGroupCols()
            ' Grouping mirrors the sort logic: the group position picks the slot and the column
            ' index is stored 1-based. Groups beyond the fourth are logged and not saved.
            For Each ggs As Janus.Windows.GridEX.GridEXGroup In Me.gexGridReport.RootTable.Groups
                Select Case ggs.Index
                    Case 0
                        m_report.Group1Col = ggs.Column.Index + 1
                    Case 1
                        m_report.Group2Col = ggs.Column.Index + 1
                    Case 2
                        m_report.Group3Col = ggs.Column.Index + 1
                    Case 3
                        m_report.Group4Col = ggs.Column.Index + 1
                    Case Else
                        LogMessage("Ignoring group key index [{1}] not saving to database ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, ggs.Index)
                End Select
            Next
            ' The report row is loaded by ReportID, updated from the in-memory report, and written
            ' back with the adapter. If no row matches, only a warning is logged.
            Using daGridReports As New ZenveraLibDSTableAdapters.zenveraGridReportsTableAdapter
                daGridReports.Connection = ZenveraLibConn
                Dim rZenveraGridReportsDataTable As ZenveraLibDS.zenveraGridReportsDataTable = New ZenveraLibDS.zenveraGridReportsDataTable()
                daGridReports.FillByReportID(rZenveraGridReportsDataTable, m_report.ReportID)
                If rZenveraGridReportsDataTable.Rows.Count > 0 Then
                    Dim rZenveraGridReportsRow As ZenveraLibDS.zenveraGridReportsRow = rZenveraGridReportsDataTable.Rows(0)
                    rZenveraGridReportsRow.SyncGridReportsRecordData(m_report)
                    daGridReports.Update(rZenveraGridReportsDataTable)
                Else
                    LogMessage(LogSeverity.Warning, "Unable to find grid report RID [{1}] [{2}] in database changes not saved ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, m_report.RID, m_report.DisplayName)
                End If
            End Using
            'update REPORT or REPORTS title!
            Me.tslReport.Text = m_report.DisplayName
            'TELL the main form to change the text
            RaiseEvent ReportUpdated(Me, New GridReportUpdatedEventArgs(m_report))

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

#End Region
#Region "Report Menu Bar"

    ''' <summary>
    ''' Builds toolbar captions from the status display names so they match the rest of the UI; it
    ''' needs a grid column keyed "jobPaymentBy", which is also the field the client filter
    ''' searches.
    ''' </summary>
    Private Sub SetMenuLabels()
        Me.tsbAllJobs.ToolTipText = String.Format("Click to include All Jobs, unclick for only {0} Jobs.", StatusDisplayNameHashtable.Item(DispatchGateEnums.JobStatus.Complete))
        Me.tsbIncludeClosed.Text = String.Format("Include {0}", StatusDisplayNameHashtable.Item(DispatchGateEnums.JobStatus.Closed))
        Me.tsbIncludeClosed.ToolTipText = String.Format("Click to include {0} & {1} Jobs in the grid report.", StatusDisplayNameHashtable.Item(DispatchGateEnums.JobStatus.Closed), StatusDisplayNameHashtable.Item(DispatchGateEnums.JobStatus.Cancelled))
        Me.tslClientLike.Text = String.Format("{0} Like:", Me.gexGridReport.RootTable.Columns("jobPaymentBy").Caption)
    End Sub

#End Region
#Region "Grid Report Data"
    ''' <summary>
    ''' Created on first load; RunWorkerCompleted disposes it, and LoadReportData reuses the same
    ''' field on later refreshes.
    ''' </summary>
    Private WithEvents bgwGridReport As BackgroundWorker
    Private WithEvents tmrGridReportLoading As Timer
    Private loadingReportText As LoadingDataInProgressText
    ''' <summary>
    ''' Starts as an empty table, so a first load that fails still binds an empty grid; later
    ''' failures keep the previous results.
    ''' </summary>
    Private dt As DispatcherDS.JobsStatusLinkedDataTable = New DispatcherDS.JobsStatusLinkedDataTable

    ''' <summary>
    ''' A refresh pressed while a load is running is ignored because of the IsBusy check. Otherwise
    ''' the status label is shown, and a one-second timer is started that keeps updating it until
    ''' the worker completes.
    ''' </summary>
    Private Sub LoadReportData()
        If Me.bgwGridReport Is Nothing Then
            Me.bgwGridReport = New BackgroundWorker
        End If
        If Not Me.bgwGridReport.IsBusy Then
            Me.loadingReportText = New LoadingDataInProgressText
            UpdateToolStripLabel(Me.tslReportsStatus, Me.loadingReportText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.Resources.loading, True)
            If Me.tmrGridReportLoading Is Nothing Then
                Me.tmrGridReportLoading = New Timer
            End If
            Me.tmrGridReportLoading.Interval = 1000
            Me.tmrGridReportLoading.Enabled = True
            Me.bgwGridReport.RunWorkerAsync()
        End If
    End Sub

    Private Sub tmrGridReportLoading_Tick(sender As Object, e As EventArgs) Handles tmrGridReportLoading.Tick
        UpdateToolStripLabel(Me.tslReportsStatus, Me.loadingReportText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.Resources.loading, True)
    End Sub

    ''' <summary>
    ''' Sets a status label's text, colour, image and visibility in one call; any exception is
    ''' logged rather than raised to the caller.
    ''' </summary>
    Private Shared Sub UpdateToolStripLabel(ByVal tsl As ToolStripLabel, ByVal text As String, ByVal textcolor As Color, ByVal bitmap As Bitmap, ByVal show As Boolean)
        Try
            With tsl
                .Text = text
                .ForeColor = textcolor
                .Image = bitmap
                .Visible = show
            End With
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the row filter from the two toolbar toggles, giving four cases. With All Jobs
    ''' unchecked, only the listed status IDs are included. With it checked, two statuses are
    ''' excluded, or with Include Closed also checked every job with an ID above zero is included.
    ''' </summary>
    Private Sub bgwGridReport_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwGridReport.DoWork

        Using daJobsView As New DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
            daJobsView.Connection = DispatcherConn
            Dim whereClause As StringBuilder = New StringBuilder
            If Not Me.tsbAllJobs.Checked Then
                If Not Me.tsbIncludeClosed.Checked Then
                    'Just bookings
                    whereClause.AppendFormat("jobSusRID IN ({0})", 7)
                Else
                    'Bookings, Closed and Cancelled 
                    whereClause.AppendFormat("jobSusRID IN ({0},{1},{2})", 7, 11, 8)
                End If
            Else
                ' Every case above leaves a complete condition, so the optional client filter can
                ' always be appended with a leading AND.
                If Not Me.tsbIncludeClosed.Checked Then
                    whereClause.AppendFormat("jobSusRID NOT IN ({0},{1})", 11, 8)
                Else
                    whereClause.Append(" jobJobRID > 0")
                End If
            End If
            ' Single quotes in the client text are doubled so they stay inside the SQL string
            ' literal; for example O'Neil becomes LIKE '%O''Neil%'.
            If Not String.IsNullOrEmpty(Me.tstClientLike.Text.Trim) Then
                whereClause.AppendFormat(" AND jobPaymentBy LIKE '%{0}%'", Me.tstClientLike.Text.Trim.Replace("'", "''"))
            End If
            whereClause.Append(" ORDER BY jobJobRID")
            LogMessage("Loading report data [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, whereClause.ToString.Trim)
            Dim dtNew As New DispatcherDS.JobsStatusLinkedDataTable
            ' The trimmed clause, including its ORDER BY, is passed to the adapter along with the
            ' method name. The new table goes back through e.Result to the completion handler.
            daJobsView.FillByWhere(dtNew, whereClause.ToString.Trim, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            e.Result = dtNew
        End Using
    End Sub

    ''' <summary>
    ''' Runs after the worker finishes. It stops the timer and hides the status label first, so the
    ''' loading indicator clears even when the load failed.
    ''' </summary>
    Private Sub bgwGridReport_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwGridReport.RunWorkerCompleted
        Try
            Me.tmrGridReportLoading.Enabled = False
            UpdateToolStripLabel(Me.tslReportsStatus, String.Empty, DEFAULT_LOADING_COLOR, Nothing, False)
            ' The grid takes the new table only on success; on error or cancel it rebinds to the
            ' previous table.
            If e.Error Is Nothing AndAlso Not e.Cancelled Then
                Me.dt = CType(e.Result, DispatcherDS.JobsStatusLinkedDataTable)
            End If
            Me.gexGridReport.DataSource = Me.dt
            ' After rebinding, a grid that has rows is moved back to the first row.
            If Me.gexGridReport.Row >= 0 Then
                Me.gexGridReport.Row = 0
            End If
            If e.Error IsNot Nothing Then
                LogException(e.Error, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        Finally
            ' The worker is disposed after each run, whether it succeeded, failed or threw.
            Me.bgwGridReport.Dispose()
        End Try
    End Sub
#End Region

End Class
