' Handles the main form's tab toolbar and grid events: creating a job for the selected client,
' showing and saving a client's special pricing, switching client editing on and off, the shared
' refresh, filter, card view and print buttons, and copying recurring jobs. Selecting a client row
' stores selectedClient, which LoadPricingData uses to fill dtPrice; dtPrice is bound to
' gexJobPrice, and edits in that grid are written back through UpdatePricingData. New jobs go
' through IDJ.CreateNewJob and, on success, open modally in frmJobRecord. The shared button
' handlers work out which tab they serve from the sender's Name, and both data loops retry for as
' long as HandledException allows.
#Region "Imports"

Imports Janus.Windows.GridEX
Imports Lorrinix.dispatchGate.DispatchGateEnums
#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Controls"
#End Region

#Region "Member Variables"
#End Region

#Region "Tab Commands"

    ''' <summary>
    ''' Creates a job for the client row selected in gexClients and opens it for editing. Any
    ''' exception is only logged, with no message to the user, and the grids are not refreshed after
    ''' the dialog closes.
    ''' </summary>
    Private Sub tsbClientAddJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClientAddJob.Click
        Try
            ' Test For special trial mode. 
            If IsSpecialTrialMode AndAlso DataManager.Instance.IsSpecialTrialLimitExceeded Then
                MessageBox.Show("The special trial version of " & ProductTitle & " only allows a total of 30 jobs in the database at one time." & _
                                ICU.NewLine() & "Please delete existing jobs to continue adding jobs.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                LogMessage(LogSeverity.Alert, "Special Trial Mode number of jobs in the database exceeded 30 no new jobs can be added ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
                Return
            End If

            Dim job As New DispatchGateJobRecord
            ' TryParse writes straight into job.jobClientRID, so a cell value of "42" sets it to
            ' 42. A missing, empty or non-numeric value fails the parse and falls to the Else
            ' branch without calling CreateNewJob.
            If Integer.TryParse(gexClients.GetValue("cliClientRID"), job.jobClientRID) Then
                ' Only Result and Description of the returned data are used; IDJ.Log is logged
                ' between two dotted separator lines whatever the result.
                Dim returnedData = IDJ.CreateNewJob(job)
                LogMessage(LogSeverity.DottedLine, "")
                LogMessage("Create job log ({0}){2}{1}", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, IDJ.Log, vbNewLine)
                LogMessage(LogSeverity.DottedLine, "")
                Select Case returnedData.Result
                    Case DGJobResult.Success
                        ' The RID and job number are read back from the same job object that was
                        ' passed to CreateNewJob.
                        LogMessage("New job created successfully RID [{1}] job number [{2}] about to display job record form ({0})", _
                                   System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, job.jobJobRID, job.jobJobNumber)
                        Using frmJR As New frmJobRecord(job)
                            frmJR.ShowDialog()
                            frmJR.Dispose()
                        End Using
                    ' Every result other than Success is logged as Critical, and its Description
                    ' is shown to the user in quotes.
                    Case Else
                        LogMessage("New job failed with result [" & returnedData.Result.ToString & _
                                   "] description [" & returnedData.Description & "] (" & _
                                   System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
                        MessageBox.Show("Create New Job failed with error: " & ICU.NewLine() & _
                                        """" & returnedData.Description & """" & ICU.NewLine(2) & _
                                        "Please try again or correct the issue shown above.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Select
            Else
                LogMessage("Add new job from client failed as no clientRID was found (" & _
                           System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
                ' Return failed as no client was selected.
                MessageBox.Show("Create New Job from Client failed as no client record was selected" & ICU.NewLine(2) & _
                                "Please select a Client and try again .", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

#End Region

#Region "Clients Page Methods"

    ''' <summary>Position the pricing data.</summary> 
    Private Sub splClients_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles splClients.Resize
        ' Keeps the pricing panel 280 pixels wide once the container is wider than 560. For
        ' example, a width of 1000 gives a SplitterDistance of 720; at 560 or less the splitter is
        ' left where it is.
        If splClients.Width > 560 Then splClients.SplitterDistance = splClients.Width - 280
    End Sub

    ''' <summary>
    ''' Starts with the pricing panel hidden. Because LoadPricingData skips loading while Panel2 is
    ''' collapsed, no pricing is fetched until the panel is shown; editing is allowed only when
    ''' optProtectClients is off.
    ''' </summary>
    Private Sub SetClientDefaults()
        splClients.Panel2Collapsed = True
        EnableClientEditing(Not Options.optProtectClients)
    End Sub

    ''' <summary>Show and hide the special pricing data for the selected client.</summary> 
    Private Sub tsbClientsPricing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClientsPricing.Click
        LogMessage("Client Pricing clicked ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        ' After the toggle the tooltip offers the opposite action: a collapsed panel reads "Show
        ' Special Pricing", a visible one reads "Hide Special Pricing".
        splClients.Panel2Collapsed = Not splClients.Panel2Collapsed
        tsbClientsPricing.ToolTipText = String.Format("{0} Special Pricing", IIf(splClients.Panel2Collapsed, "Show", "Hide"))
        ' Running the selection handler with the grid as sender reloads pricing for the current
        ' row now that the panel may be visible; the handler never reads e, so Nothing is
        ' acceptable.
        gexClients_SelectionChanged(gexClients, Nothing)
    End Sub
    ''' <summary>Load the special pricing data for the selected client.</summary> 
    Private Sub gexClients_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexClients.SelectionChanged
        Try
            ' A sender that is not a GridEX yields Nothing and is treated the same as having no
            ' selection.
            Dim gex = TryCast(sender, Janus.Windows.GridEX.GridEX)
            If gex IsNot Nothing Then
                ' Only data record rows count as a client selection. selectedClient is shared with
                ' LoadPricingData and gexJobPrice_AddingRecord.
                If gex.CurrentRow IsNot Nothing AndAlso gex.CurrentRow.RowType = Janus.Windows.GridEX.RowType.Record Then
                    ' DirectCast throws if the bound row is not a DispatchGateClient; the Catch
                    ' below logs it.
                    selectedClient = DirectCast(gex.CurrentRow.DataRow, Lorrinix.dispatchGate.DispatchGateClient)
                    LoadPricingData()
                Else
                    ' Clearing selectedClient makes later pricing adds cancel. Rows already loaded
                    ' in dtPrice stay in the grid; only the caption is reset.
                    selectedClient = Nothing
                    gexJobPrice.RootTable.Caption = String.Format("Special Pricing")
                End If
            Else
                selectedClient = Nothing
                gexJobPrice.RootTable.Caption = String.Format("Special Pricing")
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the pricing grid for selectedClient, but only while the pricing panel is visible. Each
    ''' pass of the loop is one attempt and success exits. On an exception, count rises and
    ''' HandledException receives that attempt number: True retries, False stops.
    ''' </summary>
    Private Sub LoadPricingData()
        Dim count As Integer
        Do
            Try
                If selectedClient IsNot Nothing AndAlso Not splClients.Panel2Collapsed Then
                    Using ta As New DispatcherDSTableAdapters.PriceTableAdapter
                        ta.Connection = DispatcherConn
                        ' The table is created and bound to the grid once. Later calls refill the
                        ' same table, so the grid's DataSource never has to change.
                        If dtPrice Is Nothing Then
                            dtPrice = New DispatcherDS.PriceDataTable
                            gexJobPrice.DataSource = dtPrice
                        End If
                        ta.FillByClientRID(dtPrice, selectedClient.cliClientRID)
                        ' The caption names the client company whose prices are shown, for example
                        ' "Special Pricing - " followed by cliCompany.
                        gexJobPrice.RootTable.Caption = String.Format("Special Pricing - {0}", selectedClient.cliCompany)
                    End Using
                Else
                    gexJobPrice.RootTable.Caption = String.Format("Special Pricing")
                End If
                Exit Do
            Catch ex As Exception
                count += 1
                If Not HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, count) Then
                    Exit Do
                End If
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Stamps each new pricing row with the selected client's RID so the saved row belongs to that
    ''' client. With no client selected, the add is cancelled and DataChanged is reset so the
    ''' pending new row is dropped.
    ''' </summary>
    Private Sub gexJobPrice_AddingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles gexJobPrice.AddingRecord
        ' Set the RID of the client for the new record.
        If selectedClient IsNot Nothing Then
            gexJobPrice.SetValue("prcClientRID", selectedClient.cliClientRID)
        Else
            e.Cancel = True
            gexJobPrice.DataChanged = False
            MessageBox.Show("There is no Client selected, please select a client before adding new special pricing.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    ''' <summary>Save the current data in the grid to the table.</summary> 
    Private Sub gexJobPrice_RecordAdded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gexJobPrice.RecordAdded
        ' Saves first, then refills dtPrice from the database for the same client so the grid
        ' reflects the stored rows.
        UpdatePricingData()
        LoadPricingData()
    End Sub
    ''' <summary>Save the current data in the grid to the table.</summary> 
    Private Sub gexJobPrice_RecordsDeleted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gexJobPrice.RecordsDeleted
        UpdatePricingData()
    End Sub
    ''' <summary>Save the current data in the grid to the table.</summary> 
    Private Sub gexJobPrice_RecordUpdated(ByVal sender As Object, ByVal e As EventArgs) Handles gexJobPrice.RecordUpdated
        UpdatePricingData()
    End Sub

    ''' <summary>
    ''' UpdateData first commits the grid's pending edit into dtPrice. GetChanges returns Nothing
    ''' when nothing was added, changed or deleted, so the adapter runs only when there is something
    ''' to write. The retry loop follows the same rules as in LoadPricingData.
    ''' </summary>
    Private Sub UpdatePricingData()
        Dim count As Integer
        Do
            Try
                gexJobPrice.UpdateData()
                Dim dtci = DirectCast(dtPrice.GetChanges, DispatcherDS.PriceDataTable)
                If dtci IsNot Nothing AndAlso dtci.Rows.Count > 0 Then
                    Using ta As New DispatcherDSTableAdapters.PriceTableAdapter
                        ta.Connection = DispatcherConn
                        ' The whole table is passed, and the adapter applies each added, modified
                        ' or deleted row.
                        ta.Update(dtPrice)
                    End Using
                End If
                Exit Do
            Catch ex As Exception
                count += 1
                If Not HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, count) Then
                    Exit Do
                End If
            End Try
        Loop
    End Sub
#End Region

#Region "Generic Methods"

    Private Sub tsbClientAdminLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClientAdminLogin.Click
        ' The Boolean result of the Full-level check is passed on unchanged, so a failed check
        ' also switches editing off.
        Dim allow As Boolean = LoggedInUser.Authenticate("{0} to Edit Clients.", AccessLevel.Full)
        EnableClientEditing(allow)
    End Sub

    ''' <summary>
    ''' Controls client editing from one place. allowClientEdit records the state; the Add New
    ''' button is shown only while editing is on and the admin login button only while it is off.
    ''' Both grids' edit and delete rights and the pricing grid's add-new right follow the same
    ''' flag, converted through ClassHelper.CInheritableBool.
    ''' </summary>
    Private Sub EnableClientEditing(ByVal enable As Boolean)
        allowClientEdit = enable
        tsbClientsAddNew.Visible = enable
        tsbClientAdminLogin.Visible = Not enable
        gexClients.AllowEdit = ClassHelper.CInheritableBool(enable)
        gexClients.AllowDelete = ClassHelper.CInheritableBool(enable)
        gexJobPrice.AllowEdit = ClassHelper.CInheritableBool(enable)
        gexJobPrice.AllowDelete = ClassHelper.CInheritableBool(enable)
        gexJobPrice.AllowAddNew = ClassHelper.CInheritableBool(enable)
    End Sub

    Private Sub tsbRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbToDispatchRefresh.Click, _
                                 tsbDispatchedRefresh.Click, _
                                 tsbClosedRefresh.Click, _
                                 tsbSearchRefresh.Click, _
                                 tsbArchivedRefresh.Click, _
                                 tsbClientsRefresh.Click, _
                                 tsbRecurringRefresh.Click
        ' One handler serves seven refresh buttons and picks the tab by comparing the sender's
        ' Name with each button's Name; senders that are not ToolStripButtons are ignored. The two
        ' dispatch buttons share RefreshMainGrids, and its two flags choose which grid is
        ' refreshed.
        Dim tsb As System.Windows.Forms.ToolStripButton = TryCast(sender, System.Windows.Forms.ToolStripButton)
        If tsb IsNot Nothing Then
            LogMessage("Refresh grid clicked [{1}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, tsb.Name)
            Select Case tsb.Name
                Case tsbArchivedRefresh.Name : LoadArchivedData()
                Case tsbClientsRefresh.Name : LoadClientsData(False)
                Case tsbClosedRefresh.Name : LoadClosedData()
                Case tsbRecurringRefresh.Name : LoadRecurringData(False)
                Case tsbSearchRefresh.Name : LoadSearchData()
                Case tsbToDispatchRefresh.Name : RefreshMainGrids(True, False)
                Case tsbDispatchedRefresh.Name : RefreshMainGrids(False, True)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The filter on or off state is kept only in the button text. "Show Filter" means filtering is
    ''' currently off, so changing that text would break the toggle.
    ''' </summary>
    Private Sub tsbFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbToDispatchFilter.Click, _
                                tsbDispatchedFilter.Click, _
                                tsbClosedFilter.Click
        Dim tsb As System.Windows.Forms.ToolStripButton = TryCast(sender, System.Windows.Forms.ToolStripButton)
        If tsb IsNot Nothing Then
            LogMessage("Show filter clicked [{1}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, tsb.Name)
            ' GetGridByToolStripName maps the button to its grid; a Nothing result makes the click
            ' do nothing.
            Dim gxFilter As GridEX = GetGridByToolStripName(tsb.Name)
            If gxFilter IsNot Nothing Then
                If tsb.Text.Equals("Show Filter") Then
                    gxFilter.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
                    tsb.Text = "Hide Filter"
                    tsb.ToolTipText = "Hide Filter"
                Else
                    ' Existing filters are removed before the filter row is hidden, so the grid
                    ' shows every row again rather than staying filtered with no visible filter
                    ' row.
                    gxFilter.RemoveFilters()
                    gxFilter.FilterMode = Janus.Windows.GridEX.FilterMode.None
                    tsb.Text = "Show Filter"
                    tsb.ToolTipText = "Show Filter"
                End If
            End If
        End If
    End Sub

    Private Sub tsbCardView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbToDispatchCardView.Click, _
                                    tsbDispatchedCardView.Click, _
                                    tsbClosedCardView.Click, _
                                    tsbSearchCardView.Click
        ' focusedJobsGrid is set from the clicked button. The call below sits outside the If, so
        ' an unmatched sender still shows the card view for whichever grid was focused last.
        Dim tsb As System.Windows.Forms.ToolStripButton = TryCast(sender, System.Windows.Forms.ToolStripButton)
        If tsb IsNot Nothing Then
            Select Case tsb.Name
                Case tsbToDispatchCardView.Name : focusedJobsGrid = gexToDispatch
                Case tsbDispatchedCardView.Name : focusedJobsGrid = gexDispatched
                Case tsbClosedCardView.Name : focusedJobsGrid = gexClosed
                Case tsbSearchCardView.Name : focusedJobsGrid = gexSearch
            End Select
        End If
        If focusedJobsGrid IsNot Nothing Then DisplayJobCardView(focusedJobsGrid)
    End Sub

    Private Sub tsbPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbToDispatchPrint.Click, _
                                tsbDispatchedPrint.Click, _
                                tsbClosedPrint.Click, _
                                tsbSearchPrint.Click, _
                                tsbArchivedPrint.Click, _
                                tsbClientsPrint.Click, _
                                tsbRecurringPrint.Click
        ' Builds a print document bound to the button's grid and shows it in a modal preview form.
        Dim tsb As System.Windows.Forms.ToolStripButton = TryCast(sender, System.Windows.Forms.ToolStripButton)
        If tsb IsNot Nothing Then
            LogMessage("Print grid clicked [{1}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, tsb.Name)
            Dim gx As GridEX = GetGridByToolStripName(tsb.Name)
            If gx IsNot Nothing Then
                Dim gridDocument As New GridEXPrintDocument
                gridDocument.GridEX = gx
                Using frm As New frmPrintPreview(gridDocument)
                    frm.ShowDialog()
                    frm.Dispose()
                End Using
            End If
        End If
    End Sub

#End Region

#Region "Archived Job Page Methods"

    ''' <summary>
    ''' Acts on focusedJobsGrid as it was last set and does nothing while it is Nothing; in this
    ''' file it is set only by tsbCardView_Click.
    ''' </summary>
    Private Sub tsbArchivedCardView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbArchivedCardView.Click
        If focusedJobsGrid IsNot Nothing Then DisplayArchivedJobCardView(focusedJobsGrid)
    End Sub

    ''' <summary>
    ''' Switches to the dispatch tab before disabling the archived tab, clears its filters and
    ''' resets initialArchivedDataLoaded to False.
    ''' </summary>
    Private Sub tsbArchivedClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbArchivedClose.Click
        tcMain.SelectedTab = tabDispatch
        EnableTabPage(tabArchived, False)
        gexArchived.RemoveFilters()
        initialArchivedDataLoaded = False
    End Sub

#End Region

#Region "Dispatch Page Methods"

    ''' <summary>
    ''' Double-clicking a row on either dispatch grid opens the job for editing; the closed, search
    ''' and archived grids open a card view instead.
    ''' </summary>
    Private Sub gexToDispatch_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexToDispatch.RowDoubleClick
        EditSelectJob(gexToDispatch)
    End Sub

    Private Sub gexDispatched_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexDispatched.RowDoubleClick
        EditSelectJob(gexDispatched)
    End Sub

#End Region

#Region "Closed Page Methods"

    Private Sub gexClosed_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexClosed.RowDoubleClick
        DisplayJobCardView(gexClosed)
    End Sub

#End Region

#Region "Clients Page Methods"

    Private Sub gexClients_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexClients.RowDoubleClick
        DisplayClientCardView(gexClients)
    End Sub

#End Region

#Region "Recurring Page Methods"

    ''' <summary>
    ''' False opens the selected recurring job; tsbRecurringAddNew_Click passes True for the same
    ''' view.
    ''' </summary>
    Private Sub gexRecurring_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexRecurring.RowDoubleClick
        LogMessage("Edit Recurring Job clicked ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        DisplayRecurringJobCardView(gexRecurring, False)
    End Sub

#End Region

#Region "Search Page Methods"

    Private Sub gexSearch_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexSearch.RowDoubleClick
        DisplayJobCardView(gexSearch)
    End Sub

#End Region

#Region "Archived Page Methods"

    Private Sub gexArchived_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexArchived.RowDoubleClick
        DisplayArchivedJobCardView(gexArchived)
    End Sub

    Private Sub tsbRecurringClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRecurringClose.Click
        tcMain.SelectedTab = tabDispatch
        EnableTabPage(tabRecurring, False)
        gexRecurring.RemoveFilters()
        initialRecurringDataLoaded = False
    End Sub

#End Region

#Region "Recurring Page Methods"

    Private Sub tsbRecurringAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRecurringAddNew.Click
        LogMessage("Add New Recurring Job clicked ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        DisplayRecurringJobCardView(gexRecurring, True)
    End Sub

    Private Sub tsbRecurringEditJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRecurringEditJob.Click
        LogMessage("Edit Recurring Job clicked ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        DisplayRecurringJobCardView(gexRecurring, False)
    End Sub

    Private Sub tsbRecurringNewJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRecurringNewJob.Click
        CopySelectedRecurringJob()
    End Sub

    ''' <summary>
    ''' Creates a new job from the single recurring job selected in gexRecurring. It checks the
    ''' trial limit, that a record row is current and that exactly one item is selected. It then
    ''' converts the typed row with ClassHelper.CJobRecord, resets the copy, creates it, opens it
    ''' modally and refreshes the To Dispatch grid unless the dialog was cancelled.
    ''' </summary>
    Private Sub CopySelectedRecurringJob()
        Try
            ' Test for special trial mode. 
            If IsSpecialTrialMode AndAlso DataManager.Instance.IsSpecialTrialLimitExceeded Then
                MessageBox.Show("The special trial version of " & ProductTitle & " only allows a total of 30 jobs in the database at one time." & _
                                ICU.NewLine() & "Please delete existing jobs to continue adding jobs.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                LogMessage(LogSeverity.Alert, "Special Trial Mode number of jobs in the database exceeded 30 no new jobs can be added ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
                Return
            End If

            ' No current row, or a row that is not a data record, falls to the "no Job selected"
            ' message at the end.
            If gexRecurring.Row >= 0 AndAlso (gexRecurring.CurrentRow IsNot Nothing AndAlso gexRecurring.CurrentRow.RowType.Equals(Janus.Windows.GridEX.RowType.Record)) Then
                ' A multiple selection is rejected with its count; three selected rows give "There
                ' are 3 Jobs selected".
                If gexRecurring.SelectedItems.Count > 1 Then
                    ' Display a warning message box saying that there is more than one Job selected.
                    MessageBox.Show("There are " & gexRecurring.SelectedItems.Count & " Jobs selected, please select a single Job to copy and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                Else
                    Cursor.Current = Cursors.WaitCursor
                    ' The grid row's DataRowView supplies the underlying typed RecurringJobsRow.
                    ' If the bound item is not a DataRowView, TryCast yields Nothing, reading .Row
                    ' throws, and the Catch shows the error.
                    Dim drj As DispatcherDS.RecurringJobsRow = TryCast(Me.gexRecurring.CurrentRow.DataRow, System.Data.DataRowView).Row
                    If drj IsNot Nothing Then
                        Dim job = ClassHelper.CJobRecord(drj)
                        If job IsNot Nothing Then
                            ' The source number is kept for the log and the failure message,
                            ' because after creation the job object carries the new job's number.
                            Dim oldJobNumber As Integer = job.jobJobNumber
                            LogMessage("Copying recurring job number [{1}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, oldJobNumber)
                            ' The copy may have a blank client and a zero duration.
                            ' SetNewJobDefaults is applied last, before the job is handed to
                            ' CreateNewJob.
                            With job
                                .AllowBlankClient = True
                                .Duration = 0
                                .SetNewJobDefaults()
                            End With
                            Dim returnedData = IDJ.CreateNewJob(job)
                            LogMessage(LogSeverity.DottedLine, "")
                            LogMessage("Create job log ({0}){2}{1}", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, IDJ.Log, vbNewLine)
                            LogMessage(LogSeverity.DottedLine, "")
                            ' The default cursor is restored before any dialog or message box
                            ' appears, so the wait cursor does not stay over them.
                            Cursor.Current = Cursors.Default
                            Select Case returnedData.Result
                                Case DGJobResult.Success
                                    LogMessage("Copying job created new job number [{1}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, job.jobJobNumber)
                                    Using frm As New frmJobRecord(job)
                                        Dim result = frm.ShowDialog
                                        ' Only a close other than Cancel refreshes the To Dispatch
                                        ' grid, which is identified by gexToDispatch.Name.
                                        If result <> Windows.Forms.DialogResult.Cancel Then
                                            RefreshGridAfterEdit(Me.gexToDispatch.Name, True)
                                        End If
                                        frm.Dispose()
                                    End Using
                                Case Else
                                    LogMessage("Copying job failed with result [" & returnedData.Result.ToString & _
                                               "] description [" & returnedData.Description & "] (" & _
                                               System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
                                    MessageBox.Show("Copying Job Number " & oldJobNumber & " failed with error: " & ICU.NewLine() & _
                                                    """" & returnedData.Description & """" & ICU.NewLine(2) & _
                                                    "Please try again or correct the issue shown above.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End Select
                        Else
                            Cursor.Current = Cursors.Default
                            ' This branch is reached when CJobRecord returns Nothing; the grid's
                            ' own jobJobNumber cell supplies the number shown.
                            MessageBox.Show("The Job number " & gexRecurring.GetValue("jobJobNumber").ToString & " could not be copied, please create a new Job.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        MessageBox.Show("The selected Job's data could no be copied, please select the Job and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            Else
                MessageBox.Show("There is no Job selected to copy, please select a Job and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            ' Unlike tsbClientAddJob_Click, exceptions here are shown to the user as well as
            ' logged.
            MessageBox.Show("An error occurred copying the selected Job." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally also runs on the early Return paths, so the cursor is reset however the
            ' method exits.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region


End Class
