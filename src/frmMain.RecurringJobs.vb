Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Windows.Forms.ToolStripItem
Imports System.Xml
Imports System.Xml.Serialization

Imports Lorrinix.dispatchGate.ClassHelper
Imports Lorrinix.dispatchGate.modDatabaseErrorHandler
Imports Lorrinix.dispatchGate.modDatabaseLocation
Imports Lorrinix.dispatchGate.DispatchGateEnums
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher
Imports Lorrinix.Common
Imports Lorrinix.xBasic
Imports Janus.Windows
Imports Lorrinix.xBasic.UI


Imports Lorrinix.dispatchGate.DispatcherDSTableAdapters

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Manages the main form's recurring-job grids and Setup menu, and checks for application
    ''' updates. CreateRecurringJob copies one selected job row into a new recurring job. Selecting
    ''' a row in gexRecurring stores it in selectedRecurringJob, and LoadRecurrencePatternData then
    ''' refills the shared dtPattern table behind gexRecurrencePattern for that job. The job card
    ''' and pattern dialogs trigger a reload and grid refresh only when they report DataChanged, and
    ''' database reads and writes retry for as long as HandledException allows. The mnuEditMode
    ''' field records whether an admin login has unlocked the Setup menu items, and
    ''' CheckForApplicationUpdates reads an XML update description and hands off to an external
    ''' updater.
    ''' </summary>
    Private mnuEditMode As Boolean

#Region " Recurring Jobs "

    ''' <summary>
    ''' Copies the single selected job from a job grid into a new recurring job row. It converts the
    ''' grid row to a job record, adjusts it, inserts it through DataManager, and then refreshes
    ''' gexRecurring so the copy appears there.
    ''' </summary>
    Private Sub CreateRecurringJob(ByVal grid As GridEX.GridEX)

        Try
            ' OrElse short-circuits, so CurrentRow is only read once grid is known to be non-null.
            ' Group headers and other non-record rows are rejected here.
            If grid Is Nothing OrElse grid.Row < 0 OrElse grid.CurrentRow Is Nothing OrElse grid.CurrentRow.RowType.Equals(Janus.Windows.GridEX.RowType.Record) = False Then
                MessageBox.Show("There is no Job selected to copy, please select a Job and try again.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' Only one row can be copied at a time; a multi-row selection is refused rather than
            ' reduced to its first row.
            If grid.SelectedItems.Count > 1 Then
                MessageBox.Show("There are " & grid.SelectedItems.Count & " Jobs selected, please select a single Job to copy and try again.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor

            ' The bound row is unwrapped from its DataRowView and cast to the typed row so that
            ' CJobRecord can build a job record from it.
            Dim selectedJobRow As DispatcherDS.JobsStatusLinkedRow = CType(TryCast(grid.CurrentRow.DataRow, DataRowView).Row, DispatcherDS.JobsStatusLinkedRow)
            Dim selectedJob As DispatchGateJobRecord = CJobRecord(selectedJobRow)
            If selectedJob Is Nothing Then
                Cursor.Current = Cursors.Default
                MessageBox.Show("The Job number " & grid.GetValue("jobJobNumber").ToString & " could not be copied, please create a new Recurring Job.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim sourceJobNumber As Int32 = selectedJob.jobJobNumber

            ' Placeholder {0} receives the method name and {1} receives the job number, which is
            ' the pattern every LogMessage call in this file follows.
            LogMessage("Copying job number [{1}] to create a recurring job ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, sourceJobNumber)

            ' These settings are made on the record before the insert, so the new recurring job
            ' does not keep the source job's duration.
            With selectedJob
                .AllowBlankClient = True
                .Duration = 0
                .SetNewJobDefaults()
            End With

            Dim result As DataInsertResult = DataManager.Instance.InsertRecurringJob(selectedJob)
            ' The cursor is reset before any message box appears; the Finally block resets it
            ' again on every exit path.
            Cursor.Current = Cursors.Default

            If result.Succeeded = True Then
                LogMessage("Copying job number [{1}] created new recurring job ID [{2}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, sourceJobNumber, result.NewRID)
                ' The refresh targets the recurring grid by name, whichever grid the job was
                ' copied from.
                RefreshGridAfterEdit(Me.gexRecurring.Name)
                MessageBox.Show(String.Format("Copying job number {0} created new recurring job ID {1}", sourceJobNumber, result.NewRID), modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                LogMessage("Copying job failed to create a new recurring job (" & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
                MessageBox.Show("Copying Job Number " & sourceJobNumber & " failed to create a new recurring job." & ICU.NewLine(2) & "Please try again or go to recurring jobs and add as new job.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            MessageBox.Show("An error occurred copying the selected Job." & ICU.NewLine(2) & """" & ex.Message & """", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Opens the recurring job card, either for a new empty record (addingNewJob True) or for the
    ''' selected gexRecurring row. When the card reports changes, the resulting RID is stored, the
    ''' patterns are reloaded and the grid is refreshed.
    ''' </summary>
    Private Sub DisplayRecurringJobCardView(ByVal grid As GridEX.GridEX, ByVal addingNewJob As Boolean)

        Try
            ' When adding, no selected row is needed, so the row checks apply only to the edit
            ' path.
            If grid Is Nothing OrElse (addingNewJob = False And (grid.Row < 0 OrElse grid.CurrentRow Is Nothing OrElse grid.CurrentRow.RowType.Equals(Janus.Windows.GridEX.RowType.Record) = False)) Then
                MessageBox.Show("There is no Recurring Job selected to display, please select a Recurring Job and try again.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' With several rows selected, the current row is moved to the first selected item, so
            ' the card shows that one.
            If grid.SelectedItems.Count > 1 Then
                grid.Row = grid.SelectedItems(0).Position
            End If

            Dim selectedJob As DispatchGateJobRecord
            If addingNewJob = True Then
                selectedJob = New DispatchGateJobRecord
            Else
                Dim selectedJobRow As DispatcherDS.RecurringJobsRow = CType(TryCast(gexRecurring.CurrentRow.DataRow, DataRowView).Row, DispatcherDS.RecurringJobsRow)
                selectedJob = CJobRecord(selectedJobRow)
            End If

            If selectedJob Is Nothing Then
                Cursor.Current = Cursors.Default
                MessageBox.Show("The Recurring Job """ & grid.GetValue("jobJobRID").ToString & """ can not be displayed, please reselect and try again.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Using frm As New frmRecurringJobCard(selectedJob, addingNewJob)
                frm.ShowDialog()
                If frm.DataChanged = True Then
                    ' The RID is read after the dialog closes, so it reflects the record as the
                    ' card left it, before the pattern reload and grid refresh run.
                    Me.newRecurringJobRID = selectedJob.jobJobRID
                    LoadRecurrencePatternData()
                    RefreshGridAfterEdit(grid.Name)
                End If
            End Using
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            MessageBox.Show("An error occurred editing the selected Client." & ICU.NewLine(2) & """" & ex.Message & """", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps selectedRecurringJob in step with the current gexRecurring row, reloads the pattern
    ''' grid for it and shows the job number in the status label.
    ''' </summary>
    Private Sub gexRecurring_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexRecurring.SelectionChanged

        Dim labelText As String = String.Empty

        Try
            Dim grid As GridEX.GridEX = TryCast(sender, GridEX.GridEX)
            If grid IsNot Nothing Then
                If (grid.CurrentRow IsNot Nothing) AndAlso (grid.CurrentRow.RowType = Janus.Windows.GridEX.RowType.Record) Then
                    ' labelText is set before the conversion, so if a later step throws, the
                    ' Finally block still shows this job number.
                    labelText = String.Format("(Job # {0})", grid.CurrentRow.Cells("jobJobRID").Value.ToString)
                    Dim rowView As DispatcherDS.RecurringJobsRow = CType(TryCast(grid.CurrentRow.DataRow, DataRowView).Row, DispatcherDS.RecurringJobsRow)
                    ' selectedRecurringJob is the shared state that LoadRecurrencePatternData, the
                    ' add-pattern button and DisplayRecurringPattern all read.
                    selectedRecurringJob = CJobRecord(rowView)
                Else
                    selectedRecurringJob = Nothing
                    gexRecurrencePattern.RootTable.Caption = String.Format("Recurrence Pattern")
                End If
            Else
                selectedRecurringJob = Nothing
                gexRecurrencePattern.RootTable.Caption = String.Format("Recurrence Pattern")
            End If
            ' Called on both branches. When no job is selected, the same method clears dtPattern,
            ' so stale patterns from the previous job are not left on screen.
            Me.LoadRecurrencePatternData()
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        Finally
            ' Update the status label
            UpdateToolStripLabel(tslRecurringStatus, labelText, modDispatchGateDispatcher.DEFAULT_LABEL_COLOR, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the deletion first and then reloads patterns, because the removed jobs may no longer
    ''' match selectedRecurringJob.
    ''' </summary>
    Private Sub gexRecurring_RecordsDeleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexRecurring.RecordsDeleted
        Me.UpdateRecurringData()
        Me.LoadRecurrencePatternData()
    End Sub

    ''' <summary>
    ''' Fills dtPattern with the patterns of selectedRecurringJob, or clears it when no job is
    ''' selected. On failure, retryCounter grows by one per attempt and the loop repeats only while
    ''' HandledException returns True, so for example the third failure passes 3.
    ''' </summary>
    Private Sub LoadRecurrencePatternData()

        Dim retryCounter As Integer
        Do
            Try
                If selectedRecurringJob IsNot Nothing Then
                    Using da As New DispatcherDSTableAdapters.RecurrencePatternTableAdapter()
                        da.Connection = DispatcherConn
                        ' The table is created and bound to the grid only once; later calls refill
                        ' the same instance, so the grid binding is kept.
                        If dtPattern Is Nothing Then
                            dtPattern = New DispatcherDS.RecurrencePatternDataTable
                            gexRecurrencePattern.DataSource = dtPattern
                        End If
                        da.FillByJobRID(dtPattern, selectedRecurringJob.jobJobRID)
                        gexRecurrencePattern.RootTable.Caption = String.Format("Recurrence Pattern (Job # {0})", selectedRecurringJob.jobJobRID)
                        ' Exit Do inside the Using block still disposes the adapter before the
                        ' loop ends.
                        Exit Do
                    End Using
                Else
                    If dtPattern IsNot Nothing Then dtPattern.Clear()
                    gexRecurrencePattern.RootTable.Caption = String.Format("Recurrence Pattern")
                End If
                ' This is reached only on the no-job branch, because the fill branch has already
                ' left the loop.
                Exit Do
            Catch ex As Exception
                retryCounter += 1
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, retryCounter) = True Then
                    Continue Do
                Else
                    Exit Do
                End If
            End Try
        Loop

    End Sub

    ''' <summary>
    ''' Description is not read from the database; it is computed for each record row as the row
    ''' loads, by converting the row with CRecurringPattern.
    ''' </summary>
    Private Sub gexRecurrencePattern_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexRecurrencePattern.LoadingRow

        If e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
            Dim drView As DispatcherDS.RecurrencePatternRow = CType(TryCast(e.Row.DataRow, DataRowView).Row, DispatcherDS.RecurrencePatternRow)
            If (drView IsNot Nothing) Then
                e.Row.Cells("Description").Value = CRecurringPattern(drView).Description
            End If
        End If

    End Sub

    Private Sub tsbRecurringAddPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRecurringAddPattern.Click

        ' A job whose RID is not above zero is treated as unselected, so a new pattern is always
        ' linked to a positive job RID.
        If selectedRecurringJob IsNot Nothing AndAlso selectedRecurringJob.jobJobRID > 0 Then
            LogMessage("Adding new recurrence pattern for recurring job RID [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, selectedRecurringJob.jobJobRID)
            DisplayRecurringPattern(True)
        Else
            MessageBox.Show("There is no Recurring Job selected to display, please select a Recurring Job and try again.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' The column button and a row double-click both open the selected pattern for editing.
    ''' </summary>
    Private Sub gexRecurrencePattern_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexRecurrencePattern.ColumnButtonClick
        DisplayRecurringPattern(False)
    End Sub

    Private Sub gexRecurrencePattern_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexRecurrencePattern.RowDoubleClick
        DisplayRecurringPattern(False)
    End Sub

    ''' <summary>
    ''' Opens the pattern dialog for a new pattern (addingNewPattern True) or for the current
    ''' pattern row. The add path reads selectedRecurringJob without checking it, so callers must
    ''' first make sure a job is selected, as tsbRecurringAddPattern_Click does.
    ''' </summary>
    Private Sub DisplayRecurringPattern(ByVal addingNewPattern As Boolean)

        Try
            ' Check we have a row to run against.
            If addingNewPattern = False AndAlso (gexRecurrencePattern Is Nothing OrElse gexRecurrencePattern.Row < 0 OrElse gexRecurrencePattern.CurrentRow Is Nothing OrElse gexRecurrencePattern.CurrentRow.RowType.Equals(Janus.Windows.GridEX.RowType.Record) = False) Then
                MessageBox.Show("There is no recurrence pattern selected to display, please select a recurrence pattern and try again.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' As with jobs, a multi-row selection is reduced to its first selected item.
            If gexRecurrencePattern.SelectedItems.Count > 1 Then
                gexRecurrencePattern.Row = gexRecurrencePattern.SelectedItems(0).Position
            End If

            Dim selectedRecurringPattern As DispatchGateRecurringPattern
            If addingNewPattern = True Then
                selectedRecurringPattern = New DispatchGateRecurringPattern
                ' The new pattern is tied to the selected job through repJobRID before the dialog
                ' opens.
                selectedRecurringPattern.repJobRID = Me.selectedRecurringJob.jobJobRID
            Else
                Dim selectedRecurringPatternRow As DispatcherDS.RecurrencePatternRow = CType(TryCast(gexRecurrencePattern.CurrentRow.DataRow, DataRowView).Row, DispatcherDS.RecurrencePatternRow)
                selectedRecurringPattern = CRecurringPattern(selectedRecurringPatternRow)
            End If

            If selectedRecurringPattern Is Nothing Then
                Cursor.Current = Cursors.Default
                MessageBox.Show("The recurrence pattern """ & Me.gexRecurrencePattern.GetValue("Description").ToString & """ can not be displayed, please reselect and try again.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Using frm As New frmRecurrencePattern(selectedRecurringPattern, addingNewPattern)
                frm.ShowDialog()
                If frm.DataChanged = True Then
                    Me.LoadRecurrencePatternData()
                    ' The job grid is refreshed as well as the patterns, because pattern edits can
                    ' change what gexRecurring displays.
                    RefreshGridAfterEdit(Me.gexRecurring.Name)
                End If
            End Using
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            MessageBox.Show("An error occurred editing the selected recurrence pattern." & ICU.NewLine(2) & """" & ex.Message & """", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' A deletion in the pattern grid is written to the database at once.
    ''' </summary>
    Private Sub gexRecurrencePattern_RecordsDeleted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gexRecurrencePattern.RecordsDeleted
        Me.UpdateRecurrencePatternData()
    End Sub

    ''' <summary>
    ''' Writes pending changes in dtPattern to the database, using the same retry loop driven by
    ''' HandledException as LoadRecurrencePatternData.
    ''' </summary>
    Private Sub UpdateRecurrencePatternData()

        Dim retryCounter As Integer
        Do
            Try
                ' Commits any in-progress grid edit into dtPattern first; otherwise GetChanges
                ' could miss it.
                Me.gexRecurrencePattern.UpdateData()

                ' GetChanges returns Nothing when the table has no pending changes; the copy is
                ' only used to decide whether an update is needed.
                Dim dt As DispatcherDS.RecurrencePatternDataTable = DirectCast(Me.dtPattern.GetChanges, DispatcherDS.RecurrencePatternDataTable)

                If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                    Using da As New DispatcherDSTableAdapters.RecurrencePatternTableAdapter
                        da.Connection = DispatcherConn
                        ' The full table is passed to Update, which writes only the rows whose
                        ' state has changed.
                        da.Update(Me.dtPattern)
                    End Using
                End If

                Exit Do
            Catch ex As Exception
                retryCounter += 1
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, retryCounter) = True Then
                    Continue Do
                Else
                    Exit Do
                End If
            End Try
        Loop

    End Sub

#End Region

    ''' <summary>
    ''' Toggles Setup editing. Logging in requires Full access and enables every Setup dropdown
    ''' item; logging out disables them all again.
    ''' </summary>
    Private Sub mnuAdminLogin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAdminLogin.Click

        Try
            If mnuEditMode = False Then
                If LoggedInUser.Authenticate("{0} to edit Setup options.", AccessLevel.Full) = True Then
                    mnuEditMode = True
                    ' Each entry in DropDownItems is a ToolStripItem, so the cast does not fail.
                    For Each item As Object In mnuSetup.DropDownItems
                        Dim toolItem As ToolStripItem = CType(item, ToolStripItem)
                        toolItem.Enabled = True
                    Next
                    mnuAdminLogin.Text = "Admin Logout"
                    ' The dropdown is opened straight away so the newly enabled items are visible.
                    mnuSetup.ShowDropDown()
                Else
                    LogMessage("User not authenticated Setup menu not enabled ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                End If
            Else
                mnuEditMode = False
                For Each item As Object In mnuSetup.DropDownItems
                    Dim toolItem As ToolStripItem = CType(item, ToolStripItem)
                    toolItem.Enabled = False
                Next
                ' This item is re-enabled after the loop, so the toggle stays usable even if it is
                ' one of the dropdown items just disabled.
                mnuAdminLogin.Enabled = True
                mnuAdminLogin.Text = "Admin Login"
                mnuEditMode = False
                MessageBox.Show("Setup Options are disabled", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' If the settings dialog asks for a restart, the whole application restarts so it reconnects
    ''' with the new database settings.
    ''' </summary>
    Private Sub mnuSetDatabaseLocation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSetDatabaseLocation.Click

        Using frm As New frmDatabaseSettings
            frm.ShowDialog()
            If frm.Restart = True Then
                LogMessage("Database settings were updated, forcing application to be restarted ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                Application.Restart()
            End If
        End Using

    End Sub

    ''' <summary>
    ''' After support tables change, the shared SupportEntities instance is replaced before
    ''' SetGridOptions runs, so grid setup sees the new instance.
    ''' </summary>
    Private Sub mnuSupportTables_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSupportTables.Click

        Using frm As New frmSupportTables
            frm.ShowDialog()
            If frm.DataChanged = True Then
                Try
                    MessageBox.Show("Support tables changes are now being applied to the Dispatcher.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ' Set after the message box is closed, so the wait cursor covers only the
                    ' rebuild; the Finally block restores it even if the rebuild throws.
                    Cursor.Current = Cursors.WaitCursor
                    modDispatchGateDispatcher.SupportEntities = New SupportTableData
                    Me.SetGridOptions()
                Finally
                    Cursor.Current = Cursors.Default
                End Try
            End If
        End Using

    End Sub

    Private Sub mnuOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOptions.Click
        ' Only the exact Administrator level passes this check; every other level sees the
        ' warning.
        If LoggedInUser.AccessLevel = AccessLevel.Administrator Then
            Using frm As New frmOptions
                frm.ShowDialog()
            End Using
        Else
            MessageBox.Show("You require Administrator permissions to change Options.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Public, so code outside this form can reapply the grid options after fonts change.
    ''' </summary>
    Public Sub GridFontsUpdated()
        Me.SetGridOptions()
    End Sub

    ''' <summary>
    ''' Returns True only after the external updater process has started. Every other path returns
    ''' False, including no configured source, no newer version, no files, a failed download, a
    ''' failed launch and any other error.
    ''' </summary>
    Private Shared Function CheckForApplicationUpdates() As Boolean
        Try

            ' An empty or missing source path skips the whole check.
            If Not String.IsNullOrEmpty(SharedUserSettings.UpdateSourceFilePath) Then
                LogMessage("Downloading auto update file [{1}] for available updates ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, SharedUserSettings.UpdateSourceFilePath)

                Try
                    Dim downloadedXmlString As String = String.Empty
                    Using webClient As New WebClient
                        downloadedXmlString = webClient.DownloadString(SharedUserSettings.UpdateSourceFilePath)
                    End Using

                    Dim updating As New UpdateInfo
                    Using sr As New StringReader(downloadedXmlString)
                        Dim xsSubmit As New XmlSerializer(GetType(UpdateInfo))
                        updating = DirectCast(xsSubmit.Deserialize(sr), UpdateInfo)
                    End Using

                    ' Only a version greater than the last applied one goes on; an equal version
                    ' falls through to the "no updates available" log.
                    If updating.Version > SharedUserSettings.UpdateLatestAppliedVersion Then
                        LogMessage("New auto update version [{1}] found ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, updating.Version)
                        If updating.Files.Count > 0 Then
                            LogMessage("Auto update has {1} file(s) to update ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, updating.Files.Count)
                            LogMessage("Auto update source folder [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, updating.FilesSourceFolderPath)
                            For Each file As UpdateFileInfo In updating.Files
                                LogMessage("Auto update exists for {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, file.ToString)
                            Next
                            ' The update description is filled with local paths the updater needs,
                            ' such as the logs folder, the install folder and the executable to
                            ' restart.
                            updating.LogsFolderPath = SharedUserSettings.LogsFolder
                            updating.ProductTitle = ProductTitle
                            updating.ProgramDataFolderPath = My.Settings.ProgramDataFolder
                            updating.ApplicationFolderPath = Application.StartupPath
                            updating.RestartApplicationPath = Application.ExecutablePath

                            ' The file name includes the version, so each version gets its own
                            ' description file in UpdateFilesDir.
                            Dim updateFilePath As String = Path.Combine(UpdateFilesDir.FullName, String.Format("DispatcherUpdate_{0}.xml", updating.Version.ToString))

                            updating.Save(updateFilePath)
                            Try
                                LogMessage("Starting auto update application LorrinixAutoUpdater.exe [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, updateFilePath)
                                Dim p As New Process()
                                p.StartInfo.FileName = Path.Combine(My.Application.Info.DirectoryPath, "LorrinixAutoUpdater.exe")
                                ' The path is quoted so that a folder name containing spaces
                                ' reaches the updater as a single argument.
                                p.StartInfo.Arguments = String.Format("""{0}""", updateFilePath)
                                p.Start()
                                ' The version is recorded as applied as soon as the updater
                                ' starts, so the next check does not launch it again for the same
                                ' version.
                                SharedUserSettings.UpdateLatestAppliedVersion = updating.Version
                                LogMessage("Exiting to allow auto update ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)

                                Return True
                            Catch ex As System.ComponentModel.Win32Exception
                                LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                            End Try
                        Else
                            ' A version with no files is still recorded as applied, so it is not
                            ' checked again.
                            SharedUserSettings.UpdateLatestAppliedVersion = updating.Version
                            LogMessage("Auto update has no files to update no auto update done ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, updating.Files.Count)
                        End If
                    Else
                        LogMessage("Auto update version is [{1}] latest applied version is [{2}] no updates available ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, updating.Version, SharedUserSettings.UpdateLatestAppliedVersion)
                    End If
                Catch ex As WebException
                    LogMessage("Unable to download [{1}] file not found no auto updates done ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, SharedUserSettings.UpdateSourceFilePath)
                    LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                End Try
            Else
                LogMessage("Auto update source folder is empty no auto updates done ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            End If

        Catch ex As Exception
            LogMessage("Auto update failed due to error no auto updates done ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try
        Return False
    End Function

End Class
