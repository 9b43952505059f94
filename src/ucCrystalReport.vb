' Hosts a Crystal Reports viewer for one report, loading its .rpt file by report number and
' filling it with data from a database on a background worker. The report file itself holds its
' SQL in text objects (database name, select, where, order by, grid name); LoadReport reads those,
' appends any user-chosen criteria, runs the query, and binds the result to the report and each
' subreport. Only a successful load assigns the document to the viewer, and the navigation, zoom,
' find, print and export handlers all act on it. The user criteria fields are shared state,
' written by ApplyUserCriteria before a load and read by LoadReport and SetReportDefaults while it
' runs.
Imports Lorrinix.dispatchGateJob
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.IO
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Text
Imports System.Threading
Imports Lorrinix.Common
Imports System.Reflection

Public Class ucCrystalReport

    ''' <summary>
    ''' Crystal document loaded from the .rpt file in the constructor; it stays Nothing only if no
    ''' document was created, and it is given to the viewer only after LoadReport returns no error.
    ''' </summary>
    Private m_crReport As ReportDocument
    ''' <summary>
    ''' Report descriptor passed to the constructor; supplies the number used for the file name and
    ''' logs, the display name, tooltip, selection criteria and sort order.
    ''' </summary>
    Private m_report As LansatoReport
    ''' <summary>
    ''' SQL condition text from the criteria dialog, without a WHERE keyword; LoadReport joins it to
    ''' the report's own where clause with AND, or prefixes WHERE when there is none.
    ''' </summary>
    Private userCriteriaSQLWhere As String = String.Empty
    ''' <summary>
    ''' Readable form of the chosen criteria, passed to the report as its UserCriteria parameter by
    ''' SetReportDefaults.
    ''' </summary>
    Private userCriteriaEnglishWhere As String = String.Empty

    Friend ReadOnly Property Report() As LansatoReport
        Get
            Return m_report
        End Get
    End Property

    ''' <summary>
    ''' Raised by the close button after the viewer is disposed, so the host can remove this
    ''' control.
    ''' </summary>
    Friend Event CloseClick As EventHandler

    ''' <summary>
    ''' The .rpt file is looked up in ReportsDir by report number, for example report 42 loads
    ''' "42.rpt". If the file is missing or loading throws, the Refresh button is disabled, so
    ''' LoadReportData can never run for this instance. The toolbar is disabled at the end in every
    ''' case, leaving Refresh and Close as the buttons available until a load succeeds.
    ''' </summary>
    Friend Sub New(ByVal report As LansatoReport)
        InitializeComponent()
        Try
            ' The wait cursor is reset in the Finally block, so it is restored on success, on a
            ' missing file and on an exception.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            m_report = report
            tslReport.Text = m_report.ReportDisplayName
            'Create filename
            Dim filePath As FileInfo = New FileInfo(Path.Combine(ReportsDir.FullName, String.Format("{0}.rpt", report.ReportNumber.ToString)))
            If filePath.Exists Then
                m_crReport = New ReportDocument
                m_crReport.Load(filePath.FullName)
                ' Only the load path customises the page view, so the placeholder background
                ' appears when a report file was actually found.
                SetViewerControls()
                modLogging.LogMessage("Report ID [{1}] Name [{2}] [{3}] loaded ({0})", New Object() {"ucCrystalReport_New", report.ReportNumber, report.ReportDisplayName, filePath.FullName})
            Else
                modLogging.LogMessage(LogSeverity.Error, "Report ID [{1}] Name [{2}] [{3}] could not be loaded ({0})", New Object() {"ucCrystalReport_New", report.ReportNumber, report.ReportDisplayName, filePath.FullName})
                MessageBox.Show("The report '" & report.ReportDisplayName & "' could not be loaded." & ICU.NewLine(2) & "Please contact software support for assistance.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                tsbRefresh.Enabled = False
            End If

        Catch ex As Exception
            LogException(ex, "ucCrystalReport_New")
            MessageBox.Show("An error occurred loading the report." & ICU.NewLine(1) & ex.Message & ICU.NewLine(2) & "Please contact software support for assistance.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            tsbRefresh.Enabled = False
        Finally
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
        EnableToolBarItems(False)
    End Sub

#Region " LOADING "

    ''' <summary>
    ''' Created once on first load and reused; the IsBusy check in LoadReportData keeps a second
    ''' refresh from starting while one is running.
    ''' </summary>
    Private WithEvents bgwGridReport As BackgroundWorker
    ''' <summary>
    ''' Supplies the status text that the timer shows once per second while the worker runs.
    ''' </summary>
    Private loadingReportText As LoadingDataInProgressText
    Private WithEvents tmrGridReportLoading As System.Windows.Forms.Timer

    ''' <summary>
    ''' Steps run in a fixed order: the busy check and the criteria dialog come before any status
    ''' change, so a cancelled dialog or a running load leaves the status label and timer untouched.
    ''' The timer is started before RunWorkerAsync so the progress text is refreshed while
    ''' LoadReport executes off the UI thread.
    ''' </summary>
    Private Sub LoadReportData()
        If bgwGridReport Is Nothing Then bgwGridReport = New BackgroundWorker()
        If bgwGridReport.IsBusy Then Exit Sub
        If Not ApplyUserCriteria() Then Exit Sub
        loadingReportText = New LoadingDataInProgressText("Loading Report Data")
        UpdateToolStripLabel(tslReportsStatus, loadingReportText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading, True)

        If tmrGridReportLoading Is Nothing Then tmrGridReportLoading = New System.Windows.Forms.Timer
        ' A 1000 ms interval refreshes the loading text once per second; the timer is switched off
        ' again in the completion handler.
        tmrGridReportLoading.Interval = 1000
        tmrGridReportLoading.Enabled = True
        bgwGridReport.RunWorkerAsync()
    End Sub

    Private Sub tmrGridReportLoading_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrGridReportLoading.Tick
        ' Redraws the status label with whatever progress text the helper currently returns.
        UpdateToolStripLabel(tslReportsStatus, loadingReportText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading, True)
    End Sub

    ''' <summary>
    ''' Shared helper that sets text, colour, image and visibility in one call; any exception from
    ''' the label is logged and not rethrown, so status updates cannot break a load.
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
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    Private Sub bgwGridReport_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwGridReport.DoWork
        ' The result is LoadReport's error message; an empty string means the main report and
        ' every subreport loaded.
        e.Result = LoadReport()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker finishes. The timer is stopped and the status label
    ''' hidden first, whatever the outcome. e.Error is set only when an exception escapes
    ''' LoadReport, since its own Try blocks turn failures into a returned message.
    ''' </summary>
    Private Sub bgwGridReport_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGridReport.RunWorkerCompleted
        Try
            tmrGridReportLoading.Enabled = False
            UpdateToolStripLabel(tslReportsStatus, String.Empty, DEFAULT_LOADING_COLOR, Nothing, False)
            If e.Error IsNot Nothing Then
                LogException(e.Error, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
            Else
                ' A non-empty message, including one from a failed subreport, is shown to the user
                ' and the document is not given to the viewer, so the toolbar stays disabled.
                If Not String.IsNullOrEmpty(CStr(e.Result)) Then
                    'error loading
                    MessageBox.Show(CStr(e.Result), ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' Assigning the source is the point where the report becomes visible; enabling
                    ' the toolbar afterwards keeps the navigation handlers from acting before a
                    ' source exists.
                    crViewer.ReportSource = m_crReport
                    EnableToolBarItems(True)
                End If
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        Finally
            bgwGridReport.Dispose()
        End Try
    End Sub

#End Region
    
#Region " VIEWER BUTTONS-NAV "

    Private Sub tsbRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbRefresh.Click
        ' Each refresh runs the full sequence again, including the criteria dialog, so the user
        ' can change criteria between loads.
        LoadReportData()
    End Sub

    Private Sub tsbPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPrint.Click
        If crViewer.ReportSource IsNot Nothing Then
            crViewer.PrintReport()
        End If
    End Sub

    ''' <summary>
    ''' Reads the button's Checked state after the click to show or hide the group tree panel.
    ''' </summary>
    Private Sub tsbGroupTree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGroupTree.Click
        Dim selectedbutton As ToolStripButton = TryCast(sender, ToolStripButton)
        If selectedbutton IsNot Nothing Then
            If selectedbutton.Checked Then
                crViewer.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.GroupTree
            Else
                crViewer.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
            End If
        End If
    End Sub

    Private Sub tsbFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbFirst.Click
        If crViewer.ReportSource IsNot Nothing Then crViewer.ShowFirstPage()
    End Sub

    Private Sub tsbPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPrevious.Click
        If crViewer.ReportSource IsNot Nothing Then crViewer.ShowPreviousPage()
    End Sub

    Private Sub tsbNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbNext.Click
        If crViewer.ReportSource IsNot Nothing Then crViewer.ShowNextPage()
    End Sub

    Private Sub tsbLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbLast.Click
        If crViewer.ReportSource IsNot Nothing Then crViewer.ShowLastPage()
    End Sub

    ''' <summary>
    ''' Input that does not parse as an integer, or a cancelled dialog, leaves the current page
    ''' unchanged.
    ''' </summary>
    Private Sub tsbGoToPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGoToPage.Click
        If crViewer.ReportSource IsNot Nothing Then
            Dim response As DispatchGateInputDialogResult = DispatchGateInputBox.Show("Enter the page number to go to:", "Go to Page", "", My.Resources.resultset_goto, ProductTitle, True)
            Dim page As Integer
            If response.DialogResult = DispatchGateEnums.DispatchGateDialogResult.OK AndAlso Integer.TryParse(response.Response, page) Then
                crViewer.ShowNthPage(page)
            End If
        End If

    End Sub

    ''' <summary>
    ''' ActiveViewIndex 0 is the main report view, so only a drill-down view can be closed; once a
    ''' single view is left the button is disabled again.
    ''' </summary>
    Private Sub tsbCloseView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCloseView.Click
        If crViewer.ReportSource IsNot Nothing AndAlso crViewer.ActiveViewIndex > 0 Then
            crViewer.CloseView(Nothing)
            If crViewer.ViewCount <= 1 Then
                tsbCloseView.Enabled = False
            End If
        End If
    End Sub

    Private Sub tsbFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        If crViewer.ReportSource IsNot Nothing Then
            Dim response As DispatchGateInputDialogResult = DispatchGateInputBox.Show("Enter the text to find:", "Find Text", "", My.Resources.document_inspector, ProductTitle)
            If response.DialogResult = DispatchGateEnums.DispatchGateDialogResult.OK Then
                ' The search text is trimmed before it is passed to the viewer, so leading or
                ' trailing spaces typed in the dialog are not searched for.
                crViewer.SearchForText(response.Response.Trim)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The viewer is disposed and cleared before the event is raised, so the host receives the
    ''' notice after the viewer's resources are released.
    ''' </summary>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        crViewer.Dispose()
        crViewer = Nothing
        RaiseEvent CloseClick(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Only the first PageView among the viewer's direct child controls is styled; Exit For stops
    ''' the loop there. Any failure is logged and the viewer keeps its default look.
    ''' </summary>
    Private Sub SetViewerControls()
        Try
            For Each ctl As Control In crViewer.Controls
                Dim v As CrystalDecisions.Windows.Forms.PageView = TryCast(ctl, CrystalDecisions.Windows.Forms.PageView)
                If v IsNot Nothing Then
                    v.BackgroundImage = My.Resources.report_refresh_text
                    v.BackgroundImageLayout = ImageLayout.Center
                    v.BackColor = Color.WhiteSmoke
                    v.Update()
                    Exit For
                End If
            Next
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Refresh and Close are not in this list, so they keep their own state. Passing False as the
    ''' drill-down flag means Close View is always disabled here and is enabled only by the Drill
    ''' event.
    ''' </summary>
    Private Sub EnableToolBarItems(ByVal enable As Boolean)
        EnableCloseViewButton(enable, False)
        tsbFirst.Enabled = enable
        tsbPrevious.Enabled = enable
        tsbLast.Enabled = enable
        tsbNext.Enabled = enable
        tsbExport.Enabled = enable
        tsbFind.Enabled = enable
        tsbGoToPage.Enabled = enable
        tsbGroupTree.Enabled = enable
        tsbPrint.Enabled = enable
        tsbZoom.Enabled = enable
    End Sub

    Private Sub EnableCloseViewButton(ByVal enable As Boolean, ByVal isDrillDown As Boolean)
        ' Enabled only when both arguments are True, for example (True, False) gives False.
        tsbCloseView.Enabled = enable And isDrillDown
    End Sub

    ''' <summary>
    ''' The zoom level comes from the menu item's Tag. A Tag that converts to 0 asks the user for a
    ''' factor, and a cancelled dialog or text that is not an integer exits without zooming; any
    ''' other Tag value is passed straight to the viewer as the percentage.
    ''' </summary>
    Private Sub Zoom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
       tsmPageWidth.Click, tsmWholePage.Click, tsm400.Click, tsm300.Click, _
       tsm200.Click, tsm150.Click, tsm100.Click, tsm75.Click, tsm50.Click, tsm25.Click, tsmCustomize.Click

        If crViewer.ReportSource IsNot Nothing Then
            Dim selectedZoom As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
            If selectedZoom IsNot Nothing Then
                Dim zoomValue As Integer = CInt(selectedZoom.Tag)
                If zoomValue.Equals(0) Then
                    'customize selected
                    Dim response As DispatchGateInputDialogResult = DispatchGateInputBox.Show("Please specify the zooming factor: (25-400)", "Zoom Factor", "", My.Resources.magnifier_zoom_in, ProductTitle, True)
                    If response.DialogResult <> DispatchGateEnums.DispatchGateDialogResult.OK OrElse Not Integer.TryParse(response.Response, zoomValue) Then Exit Sub
                End If
                'valid zoom value
                crViewer.Zoom(zoomValue)
            End If
        End If
    End Sub

    Private Sub crViewer_Drill(ByVal source As Object, ByVal e As CrystalDecisions.Windows.Forms.DrillEventArgs) Handles crViewer.Drill
        ' A drill-down opens a new view, so Close View is enabled only when the event reports
        ' IsDrillDown.
        EnableCloseViewButton(True, e.IsDrillDown)
    End Sub

#End Region

#Region " DATA LOAD "

    ''' <summary>
    ''' Builds the main query from the report's text objects and the user criteria, fills a
    ''' DataTable, binds it, then loads subreports and parameters. Example: select "SELECT * FROM
    ''' Jobs", where clause "WHERE Status = 1" and user criteria "Priority &gt; 2" give "SELECT *
    ''' FROM Jobs WHERE Status = 1 AND Priority &gt; 2" followed by the order by text. The where
    ''' text object must therefore carry its own WHERE keyword. The return value is an error
    ''' message, or empty on success.
    ''' </summary>
    Private Function LoadReport() As String
        Dim errormsg As String = String.Empty
        If m_crReport IsNot Nothing Then
            Dim cn As OleDbConnection = Nothing
            ' Timed across the whole Try block so the logged load time covers success and failure
            ' alike.
            Dim watch As New Stopwatch
            Try
                watch.Start()
                'get the database to load
                cn = GetDbConnection(m_crReport)
                If cn IsNot Nothing Then
                    'get the select query
                    Dim selectQuery As String = GetSelectQuery(m_crReport)
                    Dim strSQLCriteria As New StringBuilder
                    strSQLCriteria.AppendFormat("{0}", selectQuery)

                    Dim wherequery As String = GetWhereClause(m_crReport)
                    If Not String.IsNullOrEmpty(wherequery) Then
                        If Not String.IsNullOrEmpty(userCriteriaSQLWhere) Then
                            strSQLCriteria.AppendFormat(" {0} AND {1}", wherequery, userCriteriaSQLWhere)
                        Else
                            strSQLCriteria.AppendFormat(" {0}", wherequery)
                        End If
                    Else ' no select where clause
                        ' With no template where clause the user criteria become the whole
                        ' condition, for example " WHERE Priority > 2".
                        If Not String.IsNullOrEmpty(userCriteriaSQLWhere) Then
                            strSQLCriteria.AppendFormat(" WHERE {0}", userCriteriaSQLWhere)
                        End If
                    End If

                    ' Appended even when empty, which leaves only a trailing space in the query.
                    strSQLCriteria.AppendFormat(" {0}", GetOrderBy(m_crReport))

                    'load the data
                    If Not String.IsNullOrEmpty(selectQuery) Then
                        ' StringBuilder.Replace changes the builder itself, so line feeds are also
                        ' turned into spaces in the SQL that runs afterwards, not only in the log.
                        modLogging.LogMessage("Report ID [{1}] Select [{2}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_report.ReportNumber, strSQLCriteria.Replace(vbLf, " ").ToString})

                        Dim dt As New DataTable
                        'If the select query contains {JobCard} Crystal will recognize {JobCard} as a custom function
                        If strSQLCriteria.ToString.Contains("{JobCard}") Then
                            ' Replace works in place, so discarding its return value is intended:
                            ' the fixed text "SELECT {JobCard} FROM Jobs" and every "WHERE" are
                            ' removed. For example "SELECT {JobCard} FROM Jobs WHERE Status = 1
                            ' ORDER BY X" becomes "Status = 1 ORDER BY X" after Trim, which is
                            ' passed with the grid name to the job card table's Fill.
                            strSQLCriteria.Replace("SELECT {JobCard} FROM Jobs", "").Replace("WHERE", "")
                            Dim jc As New ReportsDS.JobCardDataTableDataTable
                            jc.Fill(strSQLCriteria.ToString.Trim, GetGridName(m_crReport))
                            dt = jc
                        Else
                            'load the data
                            cn.Open()
                            Dim da As New OleDbDataAdapter(strSQLCriteria.ToString, cn)
                            ' Only the main query uses the long timeout; the subreport adapters
                            ' keep the default command timeout.
                            da.SelectCommand.CommandTimeout = LONG_COMMAND_TIMEOUT_SECONDS
                            da.Fill(dt)
                            ' The connection is opened and closed around the fill, and the Finally
                            ' block closes it again if the fill threw while it was open.
                            cn.Close()
                        End If
                        ' The main data is bound before subreports are loaded; a subreport failure
                        ' still returns a message, which keeps the completion handler from showing
                        ' the report.
                        m_crReport.SetDataSource(dt)

                        'load subreports data
                        errormsg = LoadSubreports()

                        'Set Report Defaults
                        SetReportDefaults()
                    Else
                        modLogging.LogMessage(LogSeverity.Error, "Unable to open the report no available select query Report ID [{1}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_report.ReportNumber})
                        errormsg = "Unable to open the report no available select query"
                    End If
                Else
                    modLogging.LogMessage(LogSeverity.Error, "Unable to open the report no available database connection Report ID [{1}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_report.ReportNumber})
                    errormsg = "Unable to open the report no available database connection"
                End If
            Catch oleex As OleDbException
                LogException(oleex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                ' SQL errors get their own message with the provider's error code and source, so
                ' syntax problems in the report's text objects can be told apart from other
                ' failures.
                errormsg = "There was an error executing the SQL for the report." & _
                    ICU.NewLine(2) & _
                    "Error Code: " & oleex.ErrorCode.ToString & _
                    " Item: " & oleex.Source.ToString() & _
                    ICU.NewLine(1) & _
                    oleex.Message
            Catch mex As OutOfMemoryException
                LogException(mex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                ' Kept separate so very large result sets produce advice to narrow the criteria
                ' instead of a bare error.
                errormsg = "There was an error loading the report." & _
                    ICU.NewLine(1) & _
                    "This error is a result of too much data being returned by the report." & _
                    ICU.NewLine(1) & _
                    "Change the report criteria too reduce the amount of data the report is returning." & _
                    ICU.NewLine(2) & _
                    "Error : " & mex.Message
            Catch ex As Exception
                LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                errormsg = "There was an error loading the report." & _
                    ICU.NewLine(2) & _
                    "Error : " & ex.Message
            Finally
                ' Closes the connection only if a failure left it open; a connection that was
                ' never opened is skipped.
                If cn IsNot Nothing AndAlso Not cn.State.Equals(ConnectionState.Closed) Then cn.Close()
                watch.Stop()
                modLogging.LogMessage("Report ID [{1}] load time [{2}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_report.ReportNumber, watch.Elapsed.ToString})
            End Try
        Else
            ' Reached when no report document was created in the constructor.
            modLogging.LogMessage(LogSeverity.Error, "Unable to open the report no available report file to load Report ID [{1}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_report.ReportNumber})
            errormsg = "Unable to open the report no available report file to load"
        End If
        Return errormsg
    End Function

    ''' <summary>
    ''' Returns False when the user cancels the dialog or the dialog throws, which stops
    ''' LoadReportData before anything is shown. When the report defines no selection criteria no
    ''' dialog appears, the criteria fields are left as they are, and True is returned.
    ''' </summary>
    Private Function ApplyUserCriteria() As Boolean
        Try
            If m_report.SelectionCriteria.Count > 0 Then
                Dim drCriteria As ReportFilterDialogResult = ReportFilter.Show(m_report.SelectionCriteria)
                If drCriteria.DialogResult = DispatchGateEnums.DispatchGateDialogResult.OK Then
                    userCriteriaSQLWhere = drCriteria.Criteria.SQLWhere
                    userCriteriaEnglishWhere = drCriteria.Criteria.EnglishWhere
                    ' An OK with no conditions chosen is allowed and only logged; LoadReport then
                    ' adds nothing to the template query.
                    If String.IsNullOrEmpty(userCriteriaSQLWhere) Then
                        modLogging.LogMessage("CriteriaSQLWhere is empty no user selected criteria will be applied ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()})
                    Else
                        modLogging.LogMessage("User selected criteria dialog CriteriaSQLWhere [{1}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, userCriteriaSQLWhere})
                    End If
                Else
                    modLogging.LogMessage("User selected criteria dialog was Cancelled ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()})
                    Return False
                End If
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The database is named in the report's "txoDatabaseName" text object and compared with the
    ''' two enum names case-insensitively, so "DISPATCHER" and "dispatcher" both match. An unknown
    ''' name is logged and Nothing is returned; a missing object throws, which is logged and also
    ''' gives Nothing.
    ''' </summary>
    Private Shared Function GetDbConnection(ByVal report As ReportDocument) As OleDbConnection
        Dim cnToReturn As OleDbConnection = Nothing
        Try
            Dim txoDbName As TextObject = CType(report.ReportDefinition.ReportObjects("txoDatabaseName"), TextObject)
            Select Case txoDbName.Text.ToLower
                Case DispatchGateEnums.DatabaseName.ZenveraLib.ToString.ToLower
                    cnToReturn = ZenveraLibConn
                Case DispatchGateEnums.DatabaseName.Dispatcher.ToString.ToLower
                    cnToReturn = DispatcherConn
                Case Else
                    modLogging.LogMessage("Unknown database name [{1}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, txoDbName.Text.ToString})
            End Select
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())

        End Try
        Return cnToReturn
    End Function

    ''' <summary>
    ''' Returns the trimmed "txoSelectQuery" text, or an empty string when it is blank or cannot be
    ''' read; LoadReport treats empty as no query.
    ''' </summary>
    Private Shared Function GetSelectQuery(ByVal report As ReportDocument) As String
        Dim selectstmt As String = String.Empty
        Try
            Dim txoSelectQuery As TextObject = CType(report.ReportDefinition.ReportObjects("txoSelectQuery"), TextObject)
            If Not String.IsNullOrEmpty(txoSelectQuery.Text.Trim) Then selectstmt = txoSelectQuery.Text.Trim()
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
        Return selectstmt
    End Function

    ''' <summary>
    ''' Returns the trimmed "txoWhereClause" text, or empty when blank or unreadable. The text is
    ''' appended as written, so it includes its own WHERE keyword.
    ''' </summary>
    Private Shared Function GetWhereClause(ByVal report As ReportDocument) As String
        Dim wherestmt As String = String.Empty
        Try
            Dim txoSelectQuery As TextObject = CType(report.ReportDefinition.ReportObjects("txoWhereClause"), TextObject)
            If Not String.IsNullOrEmpty(txoSelectQuery.Text.Trim) Then wherestmt = txoSelectQuery.Text.Trim()
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
        Return wherestmt
    End Function

    ''' <summary>
    ''' For the main report, a sort order chosen on the descriptor replaces the report's own
    ''' "txoOrderBy" text; subreports always use their own text. Example: fields A with sort order 0
    ''' and B with any other value give "ORDER BY A, B Desc", since each piece is trimmed and a
    ''' comma leads every field after the first.
    ''' </summary>
    Private Function GetOrderBy(ByVal report As ReportDocument) As String
        Dim orderbystmt As String = String.Empty
        Try

            If m_report.SortOrder.Count > 0 AndAlso Not report.IsSubreport Then
                Dim strBld As New StringBuilder("ORDER BY ")
                Dim strComma As String = String.Empty
                For Each rptSortOrder As LansatoReportSortOrder In m_report.SortOrder
                    ' A sort order of 0 means ascending and adds no keyword; any other value adds
                    ' "Desc".
                    strBld.Append(String.Format("{0} {1} {2}", strComma, rptSortOrder.rpoFieldName, IIf(rptSortOrder.rpoSortOrder = 0, "", "Desc")).Trim)
                    strComma = ","
                Next
                orderbystmt = strBld.ToString
            Else
                Dim txoOrderBy As TextObject = CType(report.ReportDefinition.ReportObjects("txoOrderBy"), TextObject)
                If Not String.IsNullOrEmpty(txoOrderBy.Text.Trim) Then orderbystmt = txoOrderBy.Text.Trim()
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
        Return orderbystmt
    End Function

    ''' <summary>
    ''' All parameters are set in one Try, so the first call that throws stops the rest; the error
    ''' is only logged and the load still counts as successful.
    ''' </summary>
    Private Sub SetReportDefaults()
        Try
            m_crReport.SetParameterValue("ProductFamily", ProductFamily)
            m_crReport.SetParameterValue("ReportTitle", m_report.ReportDisplayName)
            m_crReport.SetParameterValue("ReportDescription", m_report.Tooltip)
            m_crReport.SetParameterValue("CompanyUrlNote", CompanyUrlNote)
            m_crReport.SetParameterValue("CompanyUrl", CompanyUrl)
            m_crReport.SetParameterValue("UserCriteria", userCriteriaEnglishWhere)
            m_crReport.SetParameterValue("LongDateFormat", LocalReportCache.ReportOverrides.LongDateFormat)
            m_crReport.SetParameterValue("LongTimeFormat", LocalReportCache.ReportOverrides.LongTimeFormat)
            m_crReport.SetParameterValue("ShortDateFormat", LocalReportCache.ReportOverrides.ShortDateFormat)
            m_crReport.SetParameterValue("ShortTimeFormat", LocalReportCache.ReportOverrides.ShortTimeFormat)
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Each subreport is loaded from its own text objects with its own connection and never
    ''' receives the user criteria. A failure in one subreport is logged and stored but the loop
    ''' continues with the next, so the returned message is the one from the last subreport that
    ''' failed, or empty if all loaded.
    ''' </summary>
    Private Function LoadSubreports() As String
        Dim errormsg As String = String.Empty
        Try
            For Each rptSub As ReportDocument In m_crReport.Subreports
                modLogging.LogMessage("Report ID [{1}] subreport [{2}] found ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, m_report.ReportNumber, rptSub.Name})
                Dim cn As OleDbConnection = Nothing
                Try
                    'get the database to load
                    cn = GetDbConnection(rptSub)
                    If cn IsNot Nothing Then
                        'get the select query
                        Dim strSQLCriteria As New StringBuilder
                        strSQLCriteria.AppendFormat("{0}", GetSelectQuery(rptSub))
                        strSQLCriteria.AppendFormat(" {0}", GetWhereClause(rptSub))
                        strSQLCriteria.AppendFormat(" {0}", GetOrderBy(rptSub))

                        'load the data
                        If Not String.IsNullOrEmpty(strSQLCriteria.ToString) Then
                            modLogging.LogMessage("Report ID [{1}] subreport [{2}] Select [{3}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_report.ReportNumber, rptSub.Name, strSQLCriteria.ToString})

                            'load the data
                            cn.Open()
                            Dim da As New OleDbDataAdapter(strSQLCriteria.ToString, cn)
                            Dim dt As New DataTable
                            da.Fill(dt)
                            cn.Close()
                            rptSub.SetDataSource(dt)
                            ' Skips the error assignments below and moves to the next subreport
                            ' once data is bound.
                            Continue For
                        Else
                            modLogging.LogMessage(LogSeverity.Error, "Unable to open the subreport no available select query Report ID [{1}] subreport Name [{2}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_report.ReportNumber, rptSub.Name})
                            errormsg = "Unable to open the report no available select query for subreport."
                        End If
                    Else
                        modLogging.LogMessage(LogSeverity.Error, "Unable to open the report no available database connection Report ID [{1}] subreport Name [{2}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_report.ReportNumber, rptSub.Name})
                        errormsg = "Unable to open the report no available database connection for subreport."
                    End If
                Catch oleex As OleDbException
                    LogException(oleex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                    errormsg = "There was an error executing the SQL for the report's subreport." &
                    ICU.NewLine(2) &
                    "Error Code: " & oleex.ErrorCode.ToString &
                    " Item: " & oleex.Source.ToString() &
                       ICU.NewLine(1) &
                       oleex.Message
                Catch ex As Exception
                    LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                    errormsg = "There was an error loading the subreport." &
                    ICU.NewLine(2) &
                    "Error : " & ex.Message
                Finally
                    ' Closes this subreport's connection if a failure left it open, before the
                    ' loop takes the next subreport.
                    If cn IsNot Nothing AndAlso Not cn.State.Equals(ConnectionState.Closed) Then cn.Close()
                End Try
            Next
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
            ' Reached only when enumerating the subreports itself fails, as errors for a single
            ' subreport are handled inside the loop.
            errormsg = "There was an error loading the subreport." & ICU.NewLine(2) & "Error : " & ex.Message
        End Try
        Return errormsg
    End Function

    ''' <summary>
    ''' Used only for the job card path. Falls back to "gexJobRecord" when "txoGridName" is blank or
    ''' cannot be read.
    ''' </summary>
    Private Shared Function GetGridName(ByVal report As ReportDocument) As String
        Dim gridname As String = "gexJobRecord"
        Try
            Dim txoGridName As TextObject = CType(report.ReportDefinition.ReportObjects("txoGridName"), TextObject)
            If Not String.IsNullOrEmpty(txoGridName.Text.Trim) Then gridname = txoGridName.Text.Trim()
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
        Return gridname
    End Function
#End Region

#Region " EXPORT "

    ''' <summary>
    ''' The suggested file name is the report's summary title, an underscore and the local time as
    ''' yyyyMMdd_HHmmss, with an .xls extension in ExportDir; the user can change it in the dialog,
    ''' and nothing is exported if the dialog is cancelled.
    ''' </summary>
    Private Sub tsbExportToExcel_Click(sender As Object, e As EventArgs) Handles tsbExportToExcel.Click
        If crViewer.ReportSource IsNot Nothing Then
            Try
                Dim diskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions()
                Dim excelFormatOptions As New CrystalDecisions.Shared.ExcelFormatOptions
                Dim exportOptions As New CrystalDecisions.Shared.ExportOptions
                Dim resultsFileName As String = Path.Combine(ExportDir.FullName, String.Format("{0}_{1}.xls", m_crReport.SummaryInfo.ReportTitle, Date.Now.ToString("yyyyMMdd_HHmmss")))
                Using sfdlg As New SaveFileDialog
                    sfdlg.FileName = resultsFileName
                    sfdlg.InitialDirectory = ExportDir.FullName
                    sfdlg.Title = "Export Report to Excel"
                    sfdlg.Filter = "Excel 97-2003 Workbook (*.xls)|*.xls"

                    If sfdlg.ShowDialog() = DialogResult.OK Then
                        resultsFileName = sfdlg.FileName
                        diskFileDestinationOptions.DiskFileName = resultsFileName
                        ' Grid lines are shown, column widths follow the report layout instead of
                        ' a constant width, and page breaks are not written for each page.
                        excelFormatOptions.ShowGridLines = True
                        excelFormatOptions.ExcelUseConstantColumnWidth = False
                        excelFormatOptions.ExportPageBreaksForEachPage = False
                        exportOptions.ExportFormatType = ExportFormatType.Excel
                        exportOptions.ExportDestinationType = ExportDestinationType.DiskFile
                        exportOptions.FormatOptions = excelFormatOptions
                        exportOptions.ExportDestinationOptions = diskFileDestinationOptions

                        LogMessage("Exporting report [{1}] to [{2}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_crReport.SummaryInfo.ReportTitle, resultsFileName})
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                        m_crReport.Export(exportOptions)
                        ' Set after Export returns; if Export throws, the Catch block resets the
                        ' cursor instead.
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

                        Dim sb As New StringBuilder
                        sb.AppendFormat("{0}", resultsFileName)
                        sb.AppendLine()
                        sb.AppendLine()
                        sb.AppendFormat("Click the Open button to view the exported file.")

                        Dim result As DispatchGateEnums.DispatchGateDialogResult = DispatchGateInfoBox.Show(sb.ToString, "Export Completed", My.Resources.information, ProductTitle, "Close", "Open")
                        ' Button2 is the second button, "Open", which opens the exported file with
                        ' its associated program.
                        If result = DispatchGateEnums.DispatchGateDialogResult.Button2 Then
                            Process.Start(resultsFileName)
                        End If
                    End If

                End Using
            Catch ex As Exception
                LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                MessageBox.Show("An error occurred exporting the report." & ICU.NewLine(1) & ex.Message, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Excel export, with a .pdf name and no format options, so the export uses
    ''' the default PDF settings.
    ''' </summary>
    Private Sub tsbExportToPDF_Click(sender As Object, e As EventArgs) Handles tsbExportToPDF.Click
        If crViewer.ReportSource IsNot Nothing Then
            Try
                Dim diskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions()
                Dim exportOptions As New CrystalDecisions.Shared.ExportOptions
                Dim resultsFileName As String = Path.Combine(ExportDir.FullName, String.Format("{0}_{1}.pdf", m_crReport.SummaryInfo.ReportTitle, Date.Now.ToString("yyyyMMdd_HHmmss")))
                Using sfdlg As New SaveFileDialog
                    sfdlg.FileName = resultsFileName
                    sfdlg.InitialDirectory = ExportDir.FullName
                    sfdlg.Title = "Export Report to PDF"
                    sfdlg.Filter = "Adobe PDF Files (*.pdf)|*.pdf"

                    If sfdlg.ShowDialog() = DialogResult.OK Then
                        resultsFileName = sfdlg.FileName
                        diskFileDestinationOptions.DiskFileName = resultsFileName
                        exportOptions.ExportFormatType = ExportFormatType.PortableDocFormat
                        exportOptions.ExportDestinationType = ExportDestinationType.DiskFile
                        exportOptions.ExportDestinationOptions = diskFileDestinationOptions

                        LogMessage("Exporting report [{1}] to [{2}] ({0})", New Object() {System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_crReport.SummaryInfo.ReportTitle, resultsFileName})
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                        m_crReport.Export(exportOptions)
                        ' Reset here on success; the Catch block resets it when Export throws.
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

                        Dim sb As New StringBuilder
                        sb.AppendFormat("{0}", resultsFileName)
                        sb.AppendLine()
                        sb.AppendLine()
                        sb.AppendFormat("Click the Open button to view the exported file.")

                        Dim result As DispatchGateEnums.DispatchGateDialogResult = DispatchGateInfoBox.Show(sb.ToString, "Export Completed", My.Resources.information, ProductTitle, "Close", "Open")
                        ' Choosing "Open", the second button, opens the saved PDF with its
                        ' associated program.
                        If result = DispatchGateEnums.DispatchGateDialogResult.Button2 Then
                            Process.Start(resultsFileName)
                        End If
                    End If
                End Using
            Catch ex As Exception
                LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                MessageBox.Show("An error occurred exporting the report." & ICU.NewLine(1) & ex.Message, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub


#End Region

End Class
