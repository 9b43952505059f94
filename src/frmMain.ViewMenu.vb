' Handles the main form's commands for deleting every client record and exiting, and its View
' menu, which reads and writes the SharedUserSettings object. Click handlers only change a setting
' and log it. SharedUserSettingsChanged then looks at the changed property name and collapses
' split panels, toggles group-by boxes, resets the refresh timer or reloads grids. Drop-down and
' pop-up Opening handlers work the other way: they copy the current settings into check marks just
' before a menu shows, so a menu matches changes made anywhere else. InitializeCustomMenuItems
' creates the refresh-interval menu item, and formHasLoaded gates that item's change handler.
Imports System.ComponentModel
Imports System.IO.IsolatedStorage
Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Janus.Windows.GridEX
Imports Janus.Windows.Schedule
Imports Lorrinix.Common
Imports Lorrinix.dispatchGateJob
Imports Lorrinix.FileRepositoryManager

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Menu Options "

    Private Sub mnuDeleteClients_Click(sender As Object, e As EventArgs) Handles mnuDeleteClients.Click

        Try

            ' Clearing the flag first means the user is asked to authenticate with Full access
            ' each time, even if an earlier command already authenticated them.
            userAuthenticated = False
            If Not userAuthenticated Then userAuthenticated = LoggedInUser.Authenticate("{0} to Delete All Clients.", DispatchGateEnums.AccessLevel.Full)

            If userAuthenticated Then

                ' This confirmation is a second gate after authentication; answering No only logs
                ' the cancellation.
                Dim msgResult As DialogResult = MessageBox.Show("All Clients will be deleted, do you want to continue?", My.Application.Info.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If msgResult = System.Windows.Forms.DialogResult.Yes Then

                    LogMessage("Deleting All Clients ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())

                    Dim retryCount As Integer

                    ' Retry loop: Exit While leaves after a successful delete, and an exception
                    ' loops again only while HandledException returns True for the growing retry
                    ' count.
                    While True

                        Try

                            ' The adapter is disposed on each pass, so every retry gets a fresh
                            ' adapter on the shared DispatcherConn connection.
                            Using cta As New DispatcherDSTableAdapters.ClientsTableAdapter
                                cta.Connection = DispatcherConn

                                ' The count is nullable; GetValueOrDefault below reports 0 when no
                                ' count comes back.
                                Dim rowsDeleted As Int32? = cta.DeleteAll

                                LogMessage("Deleted [{1}] client records ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), rowsDeleted.GetValueOrDefault())

                                MessageBox.Show("All Clients have been deleted." & ICU.NewLine(2) & String.Format("{0} records were affected.", rowsDeleted.GetValueOrDefault()), My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)

                            End Using

                            Exit While

                        Catch ex As Exception

                            ' The count rises before HandledException is called, so the first
                            ' failure is reported as attempt 1.
                            retryCount += 1

                            If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), retryCount) Then
                                Continue While
                            End If

                            ' HandledException returned False: leave the loop without the success
                            ' message; the outer Catch is not reached for this exception.
                            Exit While

                        End Try

                    End While

                Else

                    LogMessage("All Clients deletion cancelled by user ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())

                End If

            Else

                LogMessage("User not authenticated delete clients not allowed ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())

            End If

        Catch ex As Exception
            ' Catches failures outside the retry loop, such as authentication or the confirmation
            ' dialog, logs them and shows the message to the user.
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
            MessageBox.Show("An error occurred attempting to delete the clients, please see log file for details." & ICU.NewLine(2) & ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        ' The exit is logged before Close, so the entry is written even if closing is later
        ' cancelled.
        LogMessage("User exiting application ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        Me.Close()
    End Sub

#Region " View Menu "

    ''' <summary>
    ''' Built in code rather than the designer, so it is Nothing until InitializeCustomMenuItems
    ''' runs; SetViewMenuItems checks for that.
    ''' </summary>
    Private WithEvents mnuAutoRefreshInterval As ToolStripTextBoxWithLabelHost

    ''' <summary>
    ''' Sets up menu text at startup: adds the interval control, copies job-status display names and
    ''' report names into menu captions, and disables the Setup menu. Any failure is logged, and the
    ''' remaining steps are skipped.
    ''' </summary>
    Private Sub InitializeCustomMenuItems()

        Try

            ' The numbers 30 and 600 and the "Seconds" label go to the host control, whose up-down
            ' control raises ValueChanged below.
            mnuAutoRefreshInterval = New ToolStripTextBoxWithLabelHost("Auto Refresh Interval", 30, 600, "Seconds")
            mnuAutoRefreshInterval.Name = "mnuTblRefreshInterval"
            AddHandler mnuAutoRefreshInterval.TextBoxWithNumericUpDown.NumericUpDown.ValueChanged, AddressOf mnuAutoRefreshIntervalValueChanged
            ' Insert places the item at index 15 of the View menu; if the menu had fewer than 15
            ' items, Insert throws and the catch only logs it.
            mnuView.DropDownItems.Insert(15, mnuAutoRefreshInterval)

            ' Captions come from StatusDisplayNameHashtable, so the job menu shows the same status
            ' names as the rest of the form.
            tsmCloseJob.Text = String.Format("{0}", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Closed))
            tsmCompleteJob.Text = String.Format("{0}", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Complete))
            tsmDispatchJob.Text = String.Format("{0}", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch))
            tsmRecallJob.Text = String.Format("{0}", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Recall))

            mnuReDispatchFailed.Text = String.Format("Re-Dispatch {0} Jobs", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Failed))

            ' Report menu captions use the display names of grid reports 1 to 3 held by
            ' DataManager.
            mnuReport1Visibilty.Text = DataManager.Instance.GetGridReport(1).DisplayName
            mnuReport2Visibilty.Text = DataManager.Instance.GetGridReport(2).DisplayName
            mnuReport3Visibilty.Text = DataManager.Instance.GetGridReport(3).DisplayName

            ' Every Setup item except the admin login is disabled, so logging in is the only Setup
            ' action available until something else enables the rest.
            For Each tsi As ToolStripItem In mnuSetup.DropDownItems
                If Not tsi.Name.Equals(mnuAdminLogin.Name) Then tsi.Enabled = False
            Next

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Writes the up-down value into AutoRefreshInterval, whose change notice then resets the main
    ''' timer in SharedUserSettingsChanged.
    ''' </summary>
    Private Sub mnuAutoRefreshIntervalValueChanged(sender As Object, e As EventArgs)

        ' Changes made while the form is still loading are ignored, so loading the saved value
        ' into the control does not write it back or log it.
        If Not formHasLoaded Then Exit Sub

        Dim numericUpDown As NumericUpDown = TryCast(sender, NumericUpDown)
        If (Not (numericUpDown Is Nothing)) Then
            ' The Decimal value is rounded to an Int32 and compared first, so setting the control
            ' to the stored value (as SetViewMenuItems does) raises no change or log entry.
            If Not Convert.ToInt32(numericUpDown.Value).Equals(SharedUserSettings.AutoRefreshInterval) Then
                SharedUserSettings.AutoRefreshInterval = Convert.ToInt32(numericUpDown.Value)
                LogMessage("Auto Refresh Interval set to [{1}] seconds ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.AutoRefreshInterval)
            End If
        End If

    End Sub

    Private Sub SetAlertMenuVisibility()
        ' NewJobFilter 0 means show all jobs, so the filter indicator item appears only when a day
        ' filter is active.
        mnuNewJobFilterOn.Visible = Not SharedUserSettings.NewJobFilter.Equals(0)
    End Sub

    ''' <summary>
    ''' Runs each time the View menu opens, copying settings into the check marks and the interval
    ''' control so they reflect changes made elsewhere.
    ''' </summary>
    Private Sub SetViewMenuItems()

        mnuShowToDispatch.Checked = SharedUserSettings.ShowToDispatch
        mnuShowToDispatchGroupBy.Checked = SharedUserSettings.ShowToDispatchGroupBy
        mnuShowDispatched.Checked = SharedUserSettings.ShowDispatched
        mnuShowDispatchedGroupBy.Checked = SharedUserSettings.ShowDispatchedGroupBy
        mnuShowMessages.Checked = SharedUserSettings.ShowMessages

        If Not mnuAutoRefreshInterval Is Nothing Then
            mnuAutoRefreshInterval.TextBoxWithNumericUpDown.NumericUpDown.Value = SharedUserSettings.AutoRefreshInterval
        End If

        mnuAutoRefreshToDispatch.Checked = SharedUserSettings.AutoRefreshToDispatch
        ' String.Format fills a {0} placeholder in the item's current caption with ON or OFF. Once
        ' the click handler has replaced the caption with a full label, there is no placeholder
        ' and the text is left unchanged.
        mnuAutoRefreshToDispatch.Text = String.Format(mnuAutoRefreshToDispatch.Text, IIf(SharedUserSettings.AutoRefreshToDispatch, "ON", "OFF"))
        mnuAutoRefreshDispatched.Checked = SharedUserSettings.AutoRefreshDispatched
        mnuAutoRefreshDispatched.Text = String.Format(mnuAutoRefreshDispatched.Text, IIf(SharedUserSettings.AutoRefreshDispatched, "ON", "OFF"))

        mnuEditJobRefresh.Checked = SharedUserSettings.EditJobRefresh
        mnuEditJobRefresh.Text = String.Format(mnuEditJobRefresh.Text, IIf(SharedUserSettings.EditJobRefresh, "ON", "OFF"))

    End Sub

    Private Sub EnableGridRatioMenu()
        ' The split ratio only applies while both dispatch grids are shown, so the menu is enabled
        ' only when both settings are True.
        mnuGridSplitRatio.Enabled = (SharedUserSettings.ShowToDispatch And SharedUserSettings.ShowDispatched)
    End Sub

    ''' <summary>
    ''' The To Dispatch grid takes focus whenever its panel is expanded; the Dispatched grid is used
    ''' only when that panel is collapsed.
    ''' </summary>
    Private Sub SetFocsedDispatchGrid()
        If Not splDispatching.Panel1Collapsed Then
            focusedJobsGrid = gexToDispatch
        Else
            focusedJobsGrid = gexDispatched
        End If
    End Sub

    ''' <summary>
    ''' Each item stands for the top panel's share in percent. A stored ratio outside 80, 70, 60,
    ''' 50, 40, 30 and 20 leaves no item checked.
    ''' </summary>
    Private Sub SetGridRatioMenu()
        mnu8020.Checked = SharedUserSettings.GridSplitRatio.Equals(80)
        mnu7030.Checked = SharedUserSettings.GridSplitRatio.Equals(70)
        mnu6040.Checked = SharedUserSettings.GridSplitRatio.Equals(60)
        mnu5050.Checked = SharedUserSettings.GridSplitRatio.Equals(50)
        mnu4060.Checked = SharedUserSettings.GridSplitRatio.Equals(40)
        mnu3070.Checked = SharedUserSettings.GridSplitRatio.Equals(30)
        mnu2080.Checked = SharedUserSettings.GridSplitRatio.Equals(20)
    End Sub

    ''' <summary>
    ''' Each option is a number of days, with 0 meaning show all. A stored value such as 4 matches
    ''' no item, so none is checked.
    ''' </summary>
    Private Sub SetNewJobFilterMenu()
        mnuShowAll.Checked = SharedUserSettings.NewJobFilter.Equals(0)
        mnuRequired1Day.Checked = SharedUserSettings.NewJobFilter.Equals(1)
        mnuRequired2Days.Checked = SharedUserSettings.NewJobFilter.Equals(2)
        mnuRequired3Days.Checked = SharedUserSettings.NewJobFilter.Equals(3)
        mnuRequired5Days.Checked = SharedUserSettings.NewJobFilter.Equals(5)
        mnuRequired10Days.Checked = SharedUserSettings.NewJobFilter.Equals(10)
    End Sub

    ''' <summary>
    ''' The integers are passed as image keys in the same order as they are added, so the seven
    ''' message images for send, sent, received, read, info, warning and error sit in that sequence.
    ''' </summary>
    Private Sub LoadImageList()

        With imgMain
            .Images.Add(0, My.Resources.messages_send)
            .Images.Add(1, My.Resources.messages_sent)
            .Images.Add(2, My.Resources.messages_received)
            .Images.Add(3, My.Resources.messages_read)
            .Images.Add(4, My.Resources.messages_info)
            .Images.Add(5, My.Resources.messages_warning)
            .Images.Add(6, My.Resources.messages_error)
        End With

    End Sub

    Private Sub mnuView_DropDownOpening(sender As Object, e As EventArgs) Handles mnuView.DropDownOpening
        SetViewMenuItems()
    End Sub

#Region " New Job Filter "

    Private Sub mnuNewJobFilter_DropDownOpening(sender As Object, e As EventArgs) Handles mnuNewJobFilter.DropDownOpening
        SetNewJobFilterMenu()
    End Sub

    Private Sub mnuGridSplitRatio_DropDownOpening(sender As Object, e As EventArgs) Handles mnuGridSplitRatio.DropDownOpening
        SetGridRatioMenu()
    End Sub

    ''' <summary>
    ''' One handler serves both the New Job Filter menu and the pop-up menu. Each item's Tag holds
    ''' its number of days, for example 5 for the 5-day option.
    ''' </summary>
    Private Sub NewJobFilter_Click(sender As Object, e As EventArgs) _
    Handles mnuShowAll.Click, mnuRequired1Day.Click, mnuRequired2Days.Click, _
            mnuRequired3Days.Click, mnuRequired5Days.Click, mnuRequired10Days.Click, _
            tsmShowAll.Click, tsmRequired1Day.Click, tsmRequired2Days.Click, _
            tsmRequired3Days.Click, tsmRequired5Days.Click, tsmRequired10Days.Click
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If (Not (menuItem Is Nothing)) Then
            ' A new value is stored and logged, and its change notice updates the alert item and
            ' reloads the grids.
            If Not CInt(menuItem.Tag).Equals(SharedUserSettings.NewJobFilter) Then
                SharedUserSettings.NewJobFilter = CInt(menuItem.Tag)
                LogMessage("New Job Filter set to [{1}] days ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.NewJobFilter)
            Else
                ' Clicking the option that is already selected only marks it checked again, so the
                ' current choice stays shown and no reload happens.
                menuItem.Checked = True
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Toggles the stored value instead of reading the item's Checked state; SetViewMenuItems
    ''' re-syncs the check mark the next time the menu opens.
    ''' </summary>
    Private Sub mnuShowToDispatch_Click(sender As Object, e As EventArgs) Handles mnuShowToDispatch.Click
        SharedUserSettings.ShowToDispatch = Not SharedUserSettings.ShowToDispatch
        LogMessage("Show To Dispatch set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.ShowToDispatch)
    End Sub

    Private Sub mnuShowToDispatchGroupBy_Click(sender As Object, e As EventArgs) Handles mnuShowToDispatchGroupBy.Click
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If (Not (menuItem Is Nothing)) Then
            ' The setting is written only when the item's new Checked state differs, so an
            ' unchanged state raises no notice and writes no log line.
            If Not menuItem.Checked.Equals(SharedUserSettings.ShowToDispatchGroupBy) Then
                SharedUserSettings.ShowToDispatchGroupBy = menuItem.Checked
                LogMessage("Show To Dispatch Group By set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.ShowToDispatchGroupBy)
            End If
        End If
    End Sub

    Private Sub mnuShowDispatched_Click(sender As Object, e As EventArgs) Handles mnuShowDispatched.Click
        SharedUserSettings.ShowDispatched = Not SharedUserSettings.ShowDispatched
        LogMessage("Show Dispatched set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.ShowDispatched)
    End Sub

    Private Sub mnuShowDispatchedGroupBy_Click(sender As Object, e As EventArgs) Handles mnuShowDispatchedGroupBy.Click
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If (Not (menuItem Is Nothing)) Then
            If Not menuItem.Checked.Equals(SharedUserSettings.ShowDispatchedGroupBy) Then
                SharedUserSettings.ShowDispatchedGroupBy = menuItem.Checked
                LogMessage("Show Dispatched Group By set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.ShowDispatchedGroupBy)
            End If
        End If
    End Sub

    Private Sub mnuShowMessages_Click(sender As Object, e As EventArgs) Handles mnuShowMessages.Click
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If (Not (menuItem Is Nothing)) Then
            If Not menuItem.Checked.Equals(SharedUserSettings.ShowMessages) Then
                SharedUserSettings.ShowMessages = menuItem.Checked
                LogMessage("Show Messages set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.ShowMessages)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each ratio item's Tag holds the top panel's percentage, for example 70 for the 70/30 item;
    ''' the log records the item caption rather than the number.
    ''' </summary>
    Private Sub GridSplitRatio_Click(sender As Object, e As EventArgs) _
    Handles mnu8020.Click, mnu7030.Click, mnu6040.Click, mnu5050.Click, mnu4060.Click, mnu3070.Click, mnu2080.Click
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If (Not (menuItem Is Nothing)) Then
            If Not CInt(menuItem.Tag).Equals(SharedUserSettings.GridSplitRatio) Then
                SharedUserSettings.GridSplitRatio = CInt(menuItem.Tag)
                LogMessage("Grid Ratio Split set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), menuItem.Text)
            Else
                ' Re-selecting the current ratio keeps its item checked and does not resize the
                ' panels.
                menuItem.Checked = True
            End If
        End If
    End Sub

    Private Sub mnuAutoRefreshToDispatch_Click(sender As Object, e As EventArgs) Handles mnuAutoRefreshToDispatch.Click
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If (Not (menuItem Is Nothing)) Then
            ' The caption is rewritten with a literal ON or OFF label before the setting is
            ' compared, so it follows the check mark even when the setting does not change.
            If menuItem.Checked Then
                menuItem.Text = "Auto Refresh To Dispatch ON"
            Else
                menuItem.Text = "Auto Refresh To Dispatch OFF"
            End If
            If Not menuItem.Checked.Equals(SharedUserSettings.AutoRefreshToDispatch) Then
                SharedUserSettings.AutoRefreshToDispatch = menuItem.Checked
                LogMessage("Auto Refresh To Dispatch set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.AutoRefreshToDispatch)
            End If
        End If
    End Sub

    Private Sub mnuAutoRefreshDispatched_Click(sender As Object, e As EventArgs) Handles mnuAutoRefreshDispatched.Click
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If (Not (menuItem Is Nothing)) Then
            If menuItem.Checked Then
                menuItem.Text = "Auto Refresh Dispatched ON"
            Else
                menuItem.Text = "Auto Refresh Dispatched OFF"
            End If
            If Not menuItem.Checked.Equals(SharedUserSettings.AutoRefreshDispatched) Then
                SharedUserSettings.AutoRefreshDispatched = menuItem.Checked
                LogMessage("Auto Refresh Dispatched set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.AutoRefreshDispatched)
            End If
        End If
    End Sub

    Private Sub mnuEditJobRefresh_Click(sender As Object, e As EventArgs) Handles mnuEditJobRefresh.Click
        Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If (Not (menuItem Is Nothing)) Then
            If menuItem.Checked Then
                menuItem.Text = "Edit Job Refresh ON"
            Else
                menuItem.Text = "Edit Job Refresh OFF"
            End If
            If Not menuItem.Checked.Equals(SharedUserSettings.EditJobRefresh) Then
                SharedUserSettings.EditJobRefresh = menuItem.Checked
                LogMessage("Edit Job Refresh set to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), SharedUserSettings.EditJobRefresh)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes only the selected tab. Each grid's UpdateData is called before its data is
    ''' reloaded; the Reports tab and unknown tabs do nothing.
    ''' </summary>
    Private Sub mnuRefresh_Click(sender As Object, e As EventArgs) Handles mnuRefresh.Click

        Select Case tcMain.SelectedTab.Name
            Case tabArchived.Name
                gexArchived.UpdateData()
                LoadArchivedData()
            Case tabClients.Name
                gexClients.UpdateData()
                LoadClientsData(False)
            Case tabClosed.Name
                gexClosed.UpdateData()
                LoadClosedData()
            Case tabDispatch.Name
                gexToDispatch.UpdateData()
                gexDispatched.UpdateData()
                ' The expanded state of each dispatch panel is passed on, so a collapsed grid is
                ' told not to reload.
                RefreshMainGrids(False, Not splDispatching.Panel1Collapsed, Not splDispatching.Panel2Collapsed)
            Case tabRecurring.Name
                gexRecurring.UpdateData()
                LoadRecurringData(False)
            Case tabReports.Name
            Case tabSearch.Name
                gexSearch.UpdateData()
                LoadSearchData()
            Case Else
                'Do nothing
        End Select

    End Sub

#Region " Shared User Settings "

    ''' <summary>
    ''' Receives property-change notices from the shared settings. Cases match on the exact property
    ''' name string, so a renamed property would fall through silently and nothing would react.
    ''' </summary>
    Private Sub SharedUserSettingsChanged(sender As Object, e As PropertyChangedEventArgs)
        Select Case e.PropertyName
            Case "AutoRefreshDispatched"
                RefreshMainGrids()
            Case "AutoRefreshInterval"
                ResetMainTimerInterval()
            Case "AutoRefreshToDispatch"
                RefreshMainGrids()
            Case "GridSplitRatio"
                SetGridSplitRatio()
            Case "NewJobFilter"
                SetAlertMenuVisibility()
                ' A new day filter updates the alert item and calls RefreshMainGrids with True,
                ' False, the same arguments used when the To Dispatch grid is shown.
                RefreshMainGrids(True, False)
            Case "ShowDispatched"
                SetDispatchedGridVisibility()
                EnableGridRatioMenu()
            Case "ShowDispatchedGroupBy"
                SetDispatchedGroupByVisibility()
            Case "ShowMessages"
                SetMessagesGridVisibility()
            Case "ShowToDispatch"
                SetToDispatchGridVisibility()
                EnableGridRatioMenu()
            Case "ShowToDispatchGroupBy"
                SetToDispatchGroupByVisibility()
        End Select
    End Sub

    ''' <summary>
    ''' Hiding the Dispatched grid first forces ShowToDispatch on, so the two settings never end up
    ''' both False. Showing it expands the panel, updates the F8 caption and reloads with False,
    ''' True.
    ''' </summary>
    Private Sub SetDispatchedGridVisibility()
        If Not SharedUserSettings.ShowDispatched Then
            If Not SharedUserSettings.ShowToDispatch Then SharedUserSettings.ShowToDispatch = True
            splDispatching.Panel2Collapsed = True
            tssF8Dispatched.Text = "F8 Show Dispatched"
        Else
            splDispatching.Panel2Collapsed = False
            tssF8Dispatched.Text = "F8 Hide Dispatched"
            RefreshMainGrids(False, True)
        End If
    End Sub

    Private Sub SetDispatchedGroupByVisibility()
        gexDispatched.GroupByBoxVisible = SharedUserSettings.ShowDispatchedGroupBy
    End Sub

    ''' <summary>
    ''' Hiding collapses the lower panel of splMain; showing expands it, updates the F9 caption and
    ''' calls RefreshMainGrids(False, False).
    ''' </summary>
    Private Sub SetMessagesGridVisibility()
        If Not SharedUserSettings.ShowMessages Then
            splMain.Panel2Collapsed = True
            tssF9Messages.Text = "F9 Show Messages"
        Else
            splMain.Panel2Collapsed = False
            tssF9Messages.Text = "F9 Hide Messages"
            RefreshMainGrids(False, False)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors SetDispatchedGridVisibility: hiding To Dispatch forces ShowDispatched on, and
    ''' showing it reloads with True, False and sets the F7 caption.
    ''' </summary>
    Private Sub SetToDispatchGridVisibility()
        If Not SharedUserSettings.ShowToDispatch Then
            If Not SharedUserSettings.ShowDispatched Then SharedUserSettings.ShowDispatched = True
            splDispatching.Panel1Collapsed = True
            tssF7ToDispatch.Text = "F7 Show To Dispatch"
        Else
            splDispatching.Panel1Collapsed = False
            tssF7ToDispatch.Text = "F7 Hide To Dispatch"
            RefreshMainGrids(True, False)
        End If
    End Sub

    Private Sub SetToDispatchGroupByVisibility()
        gexToDispatch.GroupByBoxVisible = SharedUserSettings.ShowToDispatchGroupBy
    End Sub

    Private Sub SetGridSplitRatio()
        ' The "/" operator divides as Double, so a ratio of 70 gives 0.7; with a 500 pixel tall
        ' splitter the distance is CInt(350.0) = 350, leaving the top panel 70% of the height.
        splDispatching.SplitterDistance = CInt((splDispatching.Height * (SharedUserSettings.GridSplitRatio / 100)))
    End Sub

#End Region

#Region " New Job Filter Pop Up Menu "

    Private Sub cmsNewJobFilter_Opening(sender As Object, e As CancelEventArgs) Handles cmsNewJobFilter.Opening
        SetNewJobFilterPopUpMenu()
    End Sub

    ''' <summary>
    ''' Same mapping as SetNewJobFilterMenu, applied to the pop-up items, so both menus show the
    ''' same selected filter.
    ''' </summary>
    Private Sub SetNewJobFilterPopUpMenu()
        tsmShowAll.Checked = SharedUserSettings.NewJobFilter.Equals(0)
        tsmRequired1Day.Checked = SharedUserSettings.NewJobFilter.Equals(1)
        tsmRequired2Days.Checked = SharedUserSettings.NewJobFilter.Equals(2)
        tsmRequired3Days.Checked = SharedUserSettings.NewJobFilter.Equals(3)
        tsmRequired5Days.Checked = SharedUserSettings.NewJobFilter.Equals(5)
        tsmRequired10Days.Checked = SharedUserSettings.NewJobFilter.Equals(10)
    End Sub

#End Region

    ''' <summary>
    ''' Applies all three visibility settings to the split panels at once, without changing the F7,
    ''' F8 and F9 captions, forcing the other setting on, or reloading.
    ''' </summary>
    Private Sub SetMainGridsVisibility()

        ' When both dispatch settings are False, both panels of splDispatching are collapsed.
        If Not SharedUserSettings.ShowToDispatch AndAlso Not SharedUserSettings.ShowDispatched Then
            splDispatching.Panel1Collapsed = True
            splDispatching.Panel2Collapsed = True
        Else
            splDispatching.Panel1Collapsed = (Not SharedUserSettings.ShowToDispatch)
            splDispatching.Panel2Collapsed = (Not SharedUserSettings.ShowDispatched)
        End If

        splMain.Panel2Collapsed = (Not SharedUserSettings.ShowMessages)

    End Sub

    ''' <summary>
    ''' Shared helper that sets a label's text, colour and image together; a failure is logged
    ''' instead of being raised to the caller.
    ''' </summary>
    Private Shared Sub UpdateToolStripLabel(ByVal tsl As ToolStripLabel, ByVal text As String, ByVal textcolor As Color, ByVal bitmap As Bitmap)

        Try

            With tsl
                .Text = text
                .ForeColor = textcolor
                .Image = bitmap
            End With

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try

    End Sub

#End Region

#End Region

End Class
