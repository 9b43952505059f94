Imports System.ComponentModel
Imports System.Data.OleDb
Imports Janus.Windows.GridEX

''' <summary>
''' The members the other pieces of frmMain call on the form itself: the per-view connections and
''' adapters, the loading of each view, the tab pages, the card views, the timers and the menu and
''' toolbar items that open the jobs behind them.
''' </summary>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tab pages in their designer order, taken before any is hidden, so a page brought back
    ''' takes its old place.
    ''' </summary>
    Private tabPageOrder As New List(Of TabPage)

#Region " Data Adapters "

    ''' <summary>
    ''' Creates one connection per view from the Dispatcher connection string, the adapters and tables
    ''' of the views, binds the grids that keep one table, and starts the main refresh timer.
    ''' </summary>
    Private Sub SetMainDataAdapters()

        LogMessage("Creating the main data adapters ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        Try
            ' A view loaded on a BackgroundWorker never shares its connection with another view.
            connToDispatch = New OleDbConnection(DispatcherConn.ConnectionString)
            connDispatched = New OleDbConnection(DispatcherConn.ConnectionString)
            connClosed = New OleDbConnection(DispatcherConn.ConnectionString)
            connArchived = New OleDbConnection(DispatcherConn.ConnectionString)
            connMessages = New OleDbConnection(DispatcherConn.ConnectionString)
            connRecurring = New OleDbConnection(DispatcherConn.ConnectionString)

            taToDispatch = New DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
            taToDispatch.Connection = connToDispatch
            taDispatched = New DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
            taDispatched.Connection = connDispatched
            taClosed = New DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
            taClosed.Connection = connClosed
            ' Search loads on the form's own thread, as the two dispatch grids do, so it never runs
            ' at the same time as them and can share the To Dispatch connection.
            taSearch = New DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
            taSearch.Connection = connToDispatch
            taArchived = New DispatcherDSTableAdapters.ArchivedJobsTableAdapter
            taArchived.Connection = connArchived
            taMessages = New DispatcherDSTableAdapters.MemosTableAdapter
            taMessages.Connection = connMessages
            taRecurring = New DispatcherDSTableAdapters.RecurringJobsTableAdapter
            taRecurring.Connection = connRecurring

            ' Empty tables until each view is first loaded, so a save before then finds no changes.
            dtToDispatch = New DispatcherDS.JobsStatusLinkedDataTable
            dtDispatched = New DispatcherDS.JobsStatusLinkedDataTable
            dtClosed = New DispatcherDS.JobsStatusLinkedDataTable
            dtArchived = New DispatcherDS.ArchivedJobsDataTable
            dtRecurring = New DispatcherDS.RecurringJobsDataTable
            dtSearch = New DispatcherDS.JobsStatusLinkedDataTable
            dtMessages = New DispatcherDS.MemosDataTable

            ' The search grid keeps one table that each search refills.
            gexSearch.DataSource = dtSearch
            gexMessages.DataSource = dtMessages
            gexMessagesCard.DataSource = dtMessages

            If SupportEntities Is Nothing Then SupportEntities = New SupportTableData
            gexClients.DataSource = SupportEntities.Clients

            ResetMainTimerInterval()
            tmrMainGridRefresh.Enabled = True

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' A closed form refreshes nothing more.
        tmrMainGridRefresh.Enabled = False
        ' The program ends with the main form: the user's logout is recorded.
        LoggedInUser.LogOut()
    End Sub

    Private Sub ResetMainTimerInterval()
        tmrMainGridRefresh.Interval = SharedUserSettings.AutoRefreshInterval * 1000
        LogMessage("Main grid refresh interval set to [{1}] seconds ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, SharedUserSettings.AutoRefreshInterval)
    End Sub

#End Region

#Region " Main Grids "

    ''' <summary>
    ''' Reloads the dispatch grids that are shown and the messages.
    ''' </summary>
    Private Sub RefreshMainGrids()
        RefreshMainGrids(False, Not splDispatching.Panel1Collapsed, Not splDispatching.Panel2Collapsed)
    End Sub

    Private Sub RefreshMainGrids(ByVal refreshToDispatch As Boolean, ByVal refreshDispatched As Boolean)
        RefreshMainGrids(False, refreshToDispatch, refreshDispatched)
    End Sub

    ''' <summary>
    ''' Reloads the chosen dispatch grids, keeping the selected job, then the messages, and checks
    ''' the job escalations.
    ''' </summary>
    ''' <param name="autoRefresh">True from the refresh timer: a grid is then reloaded only while it
    ''' is shown, its Auto Refresh setting is on and its changes are not being saved.</param>
    Private Sub RefreshMainGrids(ByVal autoRefresh As Boolean, ByVal refreshToDispatch As Boolean, ByVal refreshDispatched As Boolean)

        Try
            If autoRefresh Then
                refreshToDispatch = refreshToDispatch AndAlso SharedUserSettings.AutoRefreshToDispatch AndAlso Not splDispatching.Panel1Collapsed AndAlso Not updatingToDispatchData
                refreshDispatched = refreshDispatched AndAlso SharedUserSettings.AutoRefreshDispatched AndAlso Not splDispatching.Panel2Collapsed AndAlso Not updatingDispatchedData
            End If

            If refreshToDispatch Then
                selectedToDispatchRID = GetSelectedRID(gexToDispatch, "jobJobRID")
                loadingToDispatchText = New LoadingDataInProgressText
                UpdateToolStripLabel(tslToDispatchStatus, loadingToDispatchText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
                tsToDispatch.Update()
            End If
            If refreshDispatched Then
                selectedDispatchedRID = GetSelectedRID(gexDispatched, "jobJobRID")
                loadingDispatchedText = New LoadingDataInProgressText
                UpdateToolStripLabel(tslDispatchedStatus, loadingDispatchedText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
                tsDispatched.Update()
            End If

            If refreshToDispatch OrElse refreshDispatched Then
                DoRefreshOfMainGrids(refreshToDispatch, refreshDispatched)
            End If

            If refreshToDispatch Then
                loadingToDispatchText = Nothing
                If selectedToDispatchRID > 0 Then gexToDispatch.Find(gexToDispatch.RootTable.Columns("jobJobRID"), ConditionOperator.Equal, selectedToDispatchRID, -1, 1)
                UpdateLabelToJobNumber(tslToDispatchStatus, gexToDispatch)
            End If
            If refreshDispatched Then
                loadingDispatchedText = Nothing
                If selectedDispatchedRID > 0 Then gexDispatched.Find(gexDispatched.RootTable.Columns("jobJobRID"), ConditionOperator.Equal, selectedDispatchedRID, -1, 1)
                UpdateLabelToJobNumber(tslDispatchedStatus, gexDispatched)
            End If

            LoadMessagesData()

            JobsEscalationAlert()

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

    End Sub

    Private Sub tmrMainGridRefresh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrMainGridRefresh.Tick
        ' The timer waits while a refresh runs, so a slow load or a message box never stacks ticks.
        tmrMainGridRefresh.Enabled = False
        Try
            RefreshMainGrids(True, True, True)
        Finally
            tmrMainGridRefresh.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Jobs shown in To Dispatch: the statuses flagged for the first dispatch grid, the user's
    ''' dispatch centre and the New Job Filter days against the required date.
    ''' </summary>
    Private Function GetToDispatchWhere() As String
        Dim where As New System.Text.StringBuilder("susGP1 <> 0")
        where.Append(GetDispatchCentreWhere())
        If SharedUserSettings.NewJobFilter > 0 Then
            ' The filter counts whole days from today, so 1 keeps jobs required today or before and
            ' 2 adds tomorrow.
            where.AppendFormat(" AND jobDTRequired < {0}{1} 00:00:00{0}", SqlDateDelimiter, Date.Today.AddDays(SharedUserSettings.NewJobFilter).ToString("yyyy-MM-dd"))
        End If
        Return where.ToString
    End Function

    ''' <summary>
    ''' Jobs shown in Dispatched: the statuses flagged for the second dispatch grid.
    ''' </summary>
    Private Function GetDispatchedWhere() As String
        Return "susGP2 <> 0" & GetDispatchCentreWhere()
    End Function

    ''' <summary>
    ''' Jobs shown in Closed: the statuses flagged for the third grid.
    ''' </summary>
    Private Function GetClosedWhere() As String
        Return "susGP3 <> 0" & GetDispatchCentreWhere()
    End Function

    Private Shared Function GetDispatchCentreWhere() As String
        If Options.optUseDispatchCentre AndAlso Not LoggedInUser.ViewAllDispatchCentres Then
            Return String.Format(" AND jobDispatchCentreRID = {0}", LoggedInUser.DispatchCentreID)
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' The Integer in the given column of the grid's current record, or 0 when no record is current.
    ''' </summary>
    Private Shared Function GetSelectedRID(ByVal grid As GridEX, ByVal key As String) As Integer
        If grid.CurrentRow IsNot Nothing AndAlso grid.CurrentRow.RowType = RowType.Record Then
            Dim value As Object = grid.GetValue(key)
            If value IsNot Nothing AndAlso value IsNot DBNull.Value Then Return CInt(value)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Shows "(Job # n)" for the grid's current record, or clears the label.
    ''' </summary>
    Private Sub UpdateLabelToJobNumber(ByVal label As ToolStripLabel, ByVal grid As GridEX)
        Dim labelText As String = String.Empty
        Try
            ' Recurring jobs have no job number yet, so their label shows the RID as the recurring
            ' grid's own selection handler does.
            Dim key As String = If(grid Is gexRecurring, "jobJobRID", "jobJobNumber")
            If grid IsNot Nothing AndAlso grid.CurrentRow IsNot Nothing AndAlso grid.CurrentRow.RowType = RowType.Record Then
                labelText = String.Format("(Job # {0})", grid.GetValue(key))
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        Finally
            UpdateToolStripLabel(label, labelText, DEFAULT_LABEL_COLOR, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid a job or record was edited from. Job grids follow Edit Job Refresh; a new
    ''' job always reloads the dispatch grids.
    ''' </summary>
    Private Sub RefreshGridAfterEdit(ByVal gridName As String, ByVal isNewRecord As Boolean)

        LogMessage("Refreshing grid [{1}] after edit, new record [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, gridName, isNewRecord)

        Try
            Select Case gridName
                Case gexToDispatch.Name, gexDispatched.Name
                    If isNewRecord OrElse SharedUserSettings.EditJobRefresh Then
                        RefreshMainGrids(Not splDispatching.Panel1Collapsed, Not splDispatching.Panel2Collapsed)
                    End If
                Case gexClosed.Name, gexSearch.Name, gexArchived.Name
                    If isNewRecord Then
                        ' A job copied from these grids is a new job, which shows on the dispatch
                        ' grids.
                        RefreshMainGrids(Not splDispatching.Panel1Collapsed, Not splDispatching.Panel2Collapsed)
                    ElseIf gridName.Equals(gexArchived.Name) Then
                        If initialArchivedDataLoaded Then LoadArchivedData()
                    ElseIf SharedUserSettings.EditJobRefresh Then
                        If gridName.Equals(gexClosed.Name) AndAlso initialClosedDataLoaded Then LoadClosedData()
                        If gridName.Equals(gexSearch.Name) AndAlso Not String.IsNullOrEmpty(currentSearchWhere) Then
                            taSearch.FillByWhere(dtSearch, currentSearchWhere, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                        End If
                    End If
                Case gexRecurring.Name
                    If initialRecurringDataLoaded Then LoadRecurringData(True)
                Case gexClients.Name
                    If initialClientsDataLoaded Then LoadClientsData(isNewRecord)
                Case gexMessages.Name
                    LoadMessagesData()
                Case Else
                    LogMessage("Grid " & gridName & " has no refresh after edit, no refresh was done (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
            End Select
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

    End Sub

    Private Sub gex_FilterApplied(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexToDispatch.FilterApplied, gexDispatched.FilterApplied, _
                                  gexClosed.FilterApplied, gexArchived.FilterApplied, gexClients.FilterApplied, gexRecurring.FilterApplied
        Dim grid As GridEX = TryCast(sender, GridEX)
        If grid Is Nothing Then Return

        LogMessage("Grid {1} filter applied ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, grid.Name)

        ' The filter can move the current row, so what follows the selection is brought up to date.
        Select Case grid.Name
            Case gexToDispatch.Name : gexToDispatch_SelectionChanged(grid, e)
            Case gexDispatched.Name : gexDispatched_SelectionChanged(grid, e)
            Case gexClosed.Name : gexClosed_SelectionChanged(grid, e)
            Case gexArchived.Name : gexArchived_SelectionChanged(grid, e)
            Case gexClients.Name : gexClients_SelectionChanged(grid, e)
            Case gexRecurring.Name : gexRecurring_SelectionChanged(grid, e)
        End Select
    End Sub

#End Region

#Region " Messages "

    ''' <summary>
    ''' Loads the messages pane in the background; the unread count is shown when it finishes.
    ''' </summary>
    Private Sub LoadMessagesData()
        If bgwMessages IsNot Nothing AndAlso bgwMessages.IsBusy Then Exit Sub
        bgwMessages = New BackgroundWorker
        bgwMessages.RunWorkerAsync()
    End Sub

    Private Sub bgwMessages_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwMessages.DoWork
        Dim myTable As New DispatcherDS.MemosDataTable
        Dim attempt As Integer

        Do
            Try
                taMessages.Fill(myTable)
                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            End Try
        Loop

        e.Result = myTable
    End Sub

    Private Sub bgwMessages_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwMessages.RunWorkerCompleted
        Try
            If Not IsNothing(e.Error) Then
                LogException(e.Error, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            Else
                dtMessages = DirectCast(e.Result, DispatcherDS.MemosDataTable)
                gexMessages.DataSource = dtMessages
                gexMessagesCard.DataSource = dtMessages
            End If

            Dim unread As Integer = dtMessages.Select(String.Format("mmoStatusID = {0}", CInt(DispatchGateEnums.MemoStatus.Received))).Length
            mnuMessages.Text = String.Format("{0} Unread Messages", unread)
            mnuMessages.Visible = unread > 0
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        Finally
            bgwMessages.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Send Message opens the messages form on its Sent tab, Read Message and the unread count on
    ''' its Received tab.
    ''' </summary>
    Private Sub Messages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSendMessage.Click, mnuSendMessage.Click, _
                               tsbReceivedMessage.Click, mnuMessages.Click
        Dim showReceived As Boolean = sender Is tsbReceivedMessage OrElse sender Is mnuMessages

        LogMessage("Messages clicked, received [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, showReceived)

        ' A new form each time, so the messages are read afresh when it loads.
        If frmMsg IsNot Nothing Then frmMsg.Dispose()
        frmMsg = New frmMessages
        frmMsg.ShowDialog(showReceived)

        RefreshGridAfterEdit(gexMessages.Name)
    End Sub

#End Region

#Region " Closed, Archived, Clients and Recurring Data "

    Private Sub LoadClosedData()
        If bgwClosed IsNot Nothing AndAlso bgwClosed.IsBusy Then Exit Sub

        LogMessage("Loading closed jobs ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        loadingClosedText = New LoadingDataInProgressText
        UpdateToolStripLabel(tslClosedStatus, loadingClosedText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
        tmrClosed = New Timer
        tmrClosed.Interval = 1000
        tmrClosed.Enabled = True

        bgwClosed = New BackgroundWorker
        bgwClosed.RunWorkerAsync()
    End Sub

    Private Sub bgwClosed_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwClosed.DoWork
        Dim myTable As New DispatcherDS.JobsStatusLinkedDataTable
        Dim attempt As Integer

        Do
            Try
                taClosed.FillByWhere(myTable, GetClosedWhere(), System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            End Try
        Loop

        dtClosed = myTable
    End Sub

    Private Sub tmrClosed_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrClosed.Tick
        If loadingClosedText IsNot Nothing Then UpdateToolStripLabel(tslClosedStatus, loadingClosedText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
    End Sub

    Private Sub LoadArchivedData()
        If bgwArchived IsNot Nothing AndAlso bgwArchived.IsBusy Then Exit Sub

        LogMessage("Loading archived jobs ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        loadingArchivedText = New LoadingDataInProgressText
        UpdateToolStripLabel(tslArchivedStatus, loadingArchivedText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
        tmrArchived = New Timer
        tmrArchived.Interval = 1000
        tmrArchived.Enabled = True

        bgwArchived = New BackgroundWorker
        bgwArchived.RunWorkerAsync()
    End Sub

    Private Sub tmrArchived_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrArchived.Tick
        If loadingArchivedText IsNot Nothing Then UpdateToolStripLabel(tslArchivedStatus, loadingArchivedText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
    End Sub

    ''' <summary>
    ''' Reloads the clients list in the background.
    ''' </summary>
    ''' <param name="selectNewClient">True to select the client just added (newClientRID) when the
    ''' load finishes; otherwise the client selected now stays selected.</param>
    Private Sub LoadClientsData(ByVal selectNewClient As Boolean)
        If bgwClients IsNot Nothing AndAlso bgwClients.IsBusy Then Exit Sub

        LogMessage("Loading clients ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        If selectNewClient AndAlso newClientRID > 0 Then
            selectedClientRID = newClientRID
        ElseIf selectedClient IsNot Nothing Then
            selectedClientRID = selectedClient.cliClientRID
        Else
            selectedClientRID = 0
        End If
        newClientRID = 0

        ' The support data may have been rebuilt since the grid was bound.
        If SupportEntities Is Nothing Then SupportEntities = New SupportTableData
        If gexClients.DataSource IsNot SupportEntities.Clients Then gexClients.DataSource = SupportEntities.Clients

        loadingClientsText = New LoadingDataInProgressText
        UpdateToolStripLabel(tslClientsStatus, loadingClientsText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
        tmrClients = New Timer
        tmrClients.Interval = 1000
        tmrClients.Enabled = True

        bgwClients = New BackgroundWorker
        bgwClients.RunWorkerAsync()
    End Sub

    Private Sub tmrClients_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrClients.Tick
        If loadingClientsText IsNot Nothing Then UpdateToolStripLabel(tslClientsStatus, loadingClientsText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
    End Sub

    ''' <summary>
    ''' Reloads the recurring jobs in the background.
    ''' </summary>
    ''' <param name="selectNewJob">True to select the recurring job just added or edited
    ''' (newRecurringJobRID) when the load finishes; otherwise the job selected now stays selected.</param>
    Private Sub LoadRecurringData(ByVal selectNewJob As Boolean)
        If bgwRecurring IsNot Nothing AndAlso bgwRecurring.IsBusy Then Exit Sub

        LogMessage("Loading recurring jobs ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        If selectNewJob AndAlso newRecurringJobRID > 0 Then
            selectedRecurringJobRID = newRecurringJobRID
        Else
            selectedRecurringJobRID = GetSelectedRID(gexRecurring, "jobJobRID")
        End If
        newRecurringJobRID = 0

        loadingRecurringText = New LoadingDataInProgressText
        UpdateToolStripLabel(tslRecurringStatus, loadingRecurringText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
        tmrRecurring = New Timer
        tmrRecurring.Interval = 1000
        tmrRecurring.Enabled = True

        bgwRecurring = New BackgroundWorker
        bgwRecurring.RunWorkerAsync()
    End Sub

    Private Sub tmrRecurring_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRecurring.Tick
        If loadingRecurringText IsNot Nothing Then UpdateToolStripLabel(tslRecurringStatus, loadingRecurringText.GetProgressText, DEFAULT_LOADING_COLOR, My.Resources.loading)
    End Sub

#End Region

#Region " Tab Pages "

    ''' <summary>
    ''' Hides the tabs that a menu item or toolbar button brings back and a Close button hides again.
    ''' Dispatch, Closed and Search have no such item, so they stay.
    ''' </summary>
    Private Sub HideTabPages()
        tabPageOrder.Clear()
        For Each tab As TabPage In tcMain.TabPages
            tabPageOrder.Add(tab)
        Next

        For Each tab As TabPage In New TabPage() {tabClients, tabRecurring, tabArchived, tabReports, tabTimeline}
            EnableTabPage(tab, False)
        Next
    End Sub

    ''' <summary>
    ''' Shows (True) a hidden tab in its designer place, or hides (False) a shown tab, keeping it in
    ''' hiddenTabs. A hidden tab that was selected hands the selection to the Dispatch tab.
    ''' </summary>
    Private Sub EnableTabPage(ByVal tab As TabPage, ByVal enable As Boolean)
        If enable Then
            If Not tcMain.TabPages.Contains(tab) Then
                If tabPageOrder.Contains(tab) Then
                    Dim index As Integer = 0
                    For Each page As TabPage In tabPageOrder
                        If page Is tab Then Exit For
                        If tcMain.TabPages.Contains(page) Then index += 1
                    Next
                    tcMain.TabPages.Insert(index, tab)
                Else
                    tcMain.TabPages.Add(tab)
                End If
                hiddenTabs.Remove(tab)
                LogMessage("Tab [{1}] shown ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tab.Name)
            End If
        ElseIf tcMain.TabPages.Contains(tab) Then
            If tcMain.SelectedTab Is tab AndAlso tab IsNot tabDispatch Then tcMain.SelectedTab = tabDispatch
            tcMain.TabPages.Remove(tab)
            If Not hiddenTabs.Contains(tab) Then hiddenTabs.Add(tab)
            LogMessage("Tab [{1}] hidden ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tab.Name)
        End If
    End Sub

    Private Sub ShowTabPage(ByVal tab As TabPage)
        EnableTabPage(tab, True)
        tcMain.SelectedTab = tab
    End Sub

    Private Sub mnuShowClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowClients.Click, tsbClients.Click
        ShowTabPage(tabClients)
    End Sub

    Private Sub mnuShowRecurringJobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowRecurringJobs.Click
        ShowTabPage(tabRecurring)
    End Sub

    Private Sub mnuShowArchivedJobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowArchivedJobs.Click
        ShowTabPage(tabArchived)
    End Sub

    Private Sub mnuShowReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowReports.Click
        LoadReportsMenu()
        ShowTabPage(tabReports)
    End Sub

    Private Sub tsbSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSearch.Click
        tcMain.SelectedTab = tabSearch
    End Sub

    Private Sub tsbClientsClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClientsClose.Click
        ' As the Archived and Recurring Close buttons: back to Dispatch, filters off, data to reload.
        tcMain.SelectedTab = tabDispatch
        EnableTabPage(tabClients, False)
        gexClients.RemoveFilters()
        initialClientsDataLoaded = False
    End Sub

#End Region

#Region " Clients "

    ''' <summary>
    ''' Flat client list sorted by company.
    ''' </summary>
    Private Shared Sub SetListByCustomer(ByVal grid As GridEX)
        With grid.RootTable
            .SortKeys.Clear()
            .Groups.Clear()
            .SortKeys.Add("cliCompany", Janus.Windows.GridEX.SortOrder.Ascending)
        End With
    End Sub

    Private Sub tsbClientsAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClientsAddNew.Click
        LogMessage("Add New Client clicked ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        DisplayClientCardView(gexClients, True)
    End Sub

    Private Sub tsbClientsCardView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClientsCardView.Click
        DisplayClientCardView(gexClients)
    End Sub

    Private Sub DisplayClientCardView(ByVal grid As GridEX)
        DisplayClientCardView(grid, False)
    End Sub

    ''' <summary>
    ''' Opens the client card for the selected client, or for a new client, and reloads the clients
    ''' when the card saved a change.
    ''' </summary>
    Private Sub DisplayClientCardView(ByVal grid As GridEX, ByVal addingNewClient As Boolean)

        Try
            If Not addingNewClient AndAlso (grid Is Nothing OrElse grid.Row < 0 OrElse grid.CurrentRow Is Nothing OrElse Not grid.CurrentRow.RowType.Equals(RowType.Record)) Then
                MessageBox.Show("There is no Client selected to display, please select a Client and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim client As DispatchGateClient
            If addingNewClient Then
                client = New DispatchGateClient
            Else
                client = TryCast(grid.CurrentRow.DataRow, DispatchGateClient)
            End If

            If client Is Nothing Then
                MessageBox.Show("The selected Client can not be displayed, please reselect and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Using frm As New frmClientCard(client, allowClientEdit, addingNewClient)
                frm.ShowDialog()
                If frm.DataChanged Then
                    If addingNewClient Then newClientRID = frm.NewClientRID
                    LoadClientsData(addingNewClient)
                End If
            End Using
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            MessageBox.Show("An error occurred displaying the selected Client." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Saves a client edited in the grid.
    ''' </summary>
    Private Sub gexClients_RecordUpdated(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexClients.RecordUpdated
        Dim client As DispatchGateClient = Nothing
        If gexClients.CurrentRow IsNot Nothing Then client = TryCast(gexClients.CurrentRow.DataRow, DispatchGateClient)

        If client IsNot Nothing Then
            LogMessage("Updating client data for Client RID [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, client.cliClientRID)
            If Not DataManager.Instance.UpdateClient(client) Then
                MessageBox.Show("A problem occurred updating the client, the changes were unable to be saved, please try again." & ICU.NewLine(2) & _
                                "If you require assistance please contact software support.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the client from the database after the user confirms, then reloads the list; the grid
    ''' itself removes nothing.
    ''' </summary>
    Private Sub gexClients_DeletingRecord(ByVal sender As Object, ByVal e As RowActionCancelEventArgs) Handles gexClients.DeletingRecord
        e.Cancel = True

        Dim client As DispatchGateClient = Nothing
        If e.Row IsNot Nothing AndAlso e.Row.RowType = RowType.Record Then client = TryCast(e.Row.DataRow, DispatchGateClient)
        If client Is Nothing OrElse Not allowClientEdit Then Exit Sub

        If MessageBox.Show(String.Format("Client {0} will be deleted, do you want to continue?", client.cliCompany), ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            LogMessage("Deleting client RID [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, client.cliClientRID)
            DataManager.Instance.DeleteClient(client.cliClientRID)
            selectedClient = Nothing
            LoadClientsData(False)
        Else
            LogMessage("Client RID [{1}] deletion cancelled by user ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, client.cliClientRID)
        End If
    End Sub

#End Region

#Region " Job Cards "

    ''' <summary>
    ''' Maps a print or filter button to the grid on its tab.
    ''' </summary>
    Private Function GetGridByToolStripName(ByVal name As String) As GridEX
        Select Case name
            Case tsbToDispatchPrint.Name, tsbToDispatchFilter.Name : Return gexToDispatch
            Case tsbDispatchedPrint.Name, tsbDispatchedFilter.Name : Return gexDispatched
            Case tsbClosedPrint.Name, tsbClosedFilter.Name : Return gexClosed
            Case tsbSearchPrint.Name : Return gexSearch
            Case tsbArchivedPrint.Name : Return gexArchived
            Case tsbClientsPrint.Name : Return gexClients
            Case tsbRecurringPrint.Name : Return gexRecurring
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Opens the read-only job card with the status history of the grid's current job.
    ''' </summary>
    Private Sub DisplayJobCardView(ByVal grid As GridEX)

        Try
            If grid Is Nothing OrElse grid.Row < 0 OrElse grid.CurrentRow Is Nothing OrElse Not grid.CurrentRow.RowType.Equals(RowType.Record) Then
                MessageBox.Show("There is no Job selected to display, please select a Job and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor

            Dim job As DispatchGateJobRecord = IDJ.GetJob(CInt(grid.GetValue("jobJobNumber")))
            If job Is Nothing Then
                Cursor.Current = Cursors.Default
                MessageBox.Show("The Job number " & grid.GetValue("jobJobNumber").ToString & " can not be displayed, please reselect and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ShowJobCard(grid.Name, New DispatchGateJobRecordStatusHistory(job, GetJobStatusHistory(job.jobJobRID)))

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            MessageBox.Show("An error occurred displaying the selected Job." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Opens the job card for an archived job, with its archived status history; the card hides Edit
    ''' for the archived grid. A job grid's row opens the ordinary job card.
    ''' </summary>
    Private Sub DisplayArchivedJobCardView(ByVal grid As GridEX)

        Try
            If grid Is Nothing OrElse grid.Row < 0 OrElse grid.CurrentRow Is Nothing OrElse Not grid.CurrentRow.RowType.Equals(RowType.Record) Then
                MessageBox.Show("There is no Job selected to display, please select a Job and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim rowView As DataRowView = TryCast(grid.CurrentRow.DataRow, DataRowView)
            Dim archivedRow As DispatcherDS.ArchivedJobsRow = Nothing
            If rowView IsNot Nothing Then archivedRow = TryCast(rowView.Row, DispatcherDS.ArchivedJobsRow)
            If archivedRow Is Nothing Then
                DisplayJobCardView(grid)
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor

            Dim job As DispatchGateJobRecord = ClassHelper.CJobRecord(archivedRow)
            ShowJobCard(grid.Name, New DispatchGateJobRecordStatusHistory(job, DataManager.Instance.GetArchivedJobStatusHistory(job.jobJobRID)))

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            MessageBox.Show("An error occurred displaying the selected Job." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub ShowJobCard(ByVal gridName As String, ByVal jobRecordStatus As DispatchGateJobRecordStatusHistory)
        LogMessage("Displaying job card for job number [{1}] from [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, jobRecordStatus.JobRecord.jobJobNumber, gridName)

        Cursor.Current = Cursors.Default
        frmJC = New frmJobCard(gridName, jobRecordStatus)
        Try
            frmJC.ShowDialog()
        Finally
            frmJC.Dispose()
            frmJC = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' The status history of a live job, oldest first.
    ''' </summary>
    Private Shared Function GetJobStatusHistory(ByVal jobRID As Integer) As List(Of DispatchGateStatusHistory)
        Dim history As New List(Of DispatchGateStatusHistory)
        Dim attempt As Integer
        Do
            Try
                Using ta As New DispatcherDSTableAdapters.StatusHistoryTableAdapter
                    ta.Connection = DispatcherConn
                    Dim dt As New DispatcherDS.StatusHistoryDataTable
                    ta.FillByJobRID(dt, jobRID)
                    For Each dr As DispatcherDS.StatusHistoryRow In dt
                        history.Add(ClassHelper.CStatusHistory(dr))
                    Next
                End Using
                Exit Do
            Catch ex As Exception
                history.Clear()
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            End Try
        Loop
        Return history
    End Function

    ''' <summary>
    ''' The job card's Edit Job saved a change: reload the grid the card came from.
    ''' </summary>
    Private Sub frmJC_RecordEdited(ByVal sender As Object, ByVal e As RecordEventArgs) Handles frmJC.RecordEdited
        RefreshGridAfterEdit(e.GridName)
    End Sub

#End Region

#Region " Menus "

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Using frm As New frmAbout
            frm.ShowDialog()
        End Using
        ' The About box takes a registration key, so the caption follows what it holds now.
        SetEditionAndCaption()
        Me.Text = RegistrationCaption
    End Sub

    Private Sub mnuCloseJobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCloseJobs.Click
        Using frm As New frmCloseJobs
            frm.ShowDialog()
        End Using
        RefreshMainGrids()
        If initialClosedDataLoaded Then LoadClosedData()
    End Sub

    Private Sub mnuReDispatchFailed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReDispatchFailed.Click
        LogMessage("Re-dispatch failed jobs clicked ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        If DataManager.Instance.ReDispatchFailedJobs() Then RefreshMainGrids()
    End Sub

    Private Sub mnuExportJobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExportJobs.Click
        Using frm As New frmExportJobs
            frm.ShowDialog()
        End Using
        ' An export can set a new status on the exported jobs.
        RefreshMainGrids()
    End Sub

    Private Sub mnuExportClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExportClients.Click
        Using frm As New frmExportClients
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The zone windows refresh themselves, so each stays open beside the main form and a second
    ''' click brings the open one to the front.
    ''' </summary>
    Private Sub mnuJobZones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuJobZones.Click
        If frmJzs Is Nothing OrElse frmJzs.IsDisposed Then frmJzs = New frmJobZones
        frmJzs.Show()
        frmJzs.BringToFront()
    End Sub

    Private Sub mnuVehicleZones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVehicleZones.Click
        If frmVzs Is Nothing OrElse frmVzs.IsDisposed Then frmVzs = New frmVehicleZones
        frmVzs.Show()
        frmVzs.BringToFront()
    End Sub

#End Region

End Class
