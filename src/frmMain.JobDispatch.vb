' Handles the job actions of the main form's job grids. Dispatch and recall work through a
' snapshot of the selected grid rows and check each job's vehicle against the support vehicle
' list. Before changing a job whose vehicle is blank, unknown or has no device, they ask the user;
' they then write the new status and timestamps into the row, add a status history entry and
' refresh the grid. Copy and edit each act on a single selected job, fetch it by its job number
' and open it in the job record form, refreshing the grid unless that form is cancelled. Enter
' events on the grids set or clear focusedJobsGrid, and the Dispatch menu and the copy and edit
' handlers read that field to decide whether to act.
#Region " Imports "

Imports System.Reflection
Imports System.Text
Imports Lorrinix.dispatchGate.AustralianStandards.AS4444
Imports Lorrinix.dispatchGate.DispatchGateDatabase
Imports Lorrinix.dispatchGate.DispatchGateSortSequence
Imports System.Drawing

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Variables and Constants "

#End Region

#Region " Job Dispatch "

    ''' <summary>
    ''' Dispatch the selected jobs to the mobiles.
    ''' </summary>
    Private Sub DispatchSelectedJobs(ByVal grid As Janus.Windows.GridEX.GridEX)

        ' The whole loop sits in one Try. An exception on any job, such as a jobSusRID value that
        ' Enum.Parse cannot match, is logged and ends the loop, so later selected jobs are left
        ' unchanged, but UpdateGrid after the Try still runs.
        Try
            ' Copies the selection into a list before any row is edited, so the loop works over
            ' the items that were selected when the command started and the count logged next
            ' matches them.
            Dim selectedItems As New List(Of Janus.Windows.GridEX.GridEXSelectedItem)
            For Each item As Janus.Windows.GridEX.GridEXSelectedItem In grid.SelectedItems
                selectedItems.Add(item)
            Next

            LogMessage("About to Dispatch [{1}] selected jobs ({0})", MethodBase.GetCurrentMethod.Name.ToString, selectedItems.Count)

            ' The vehicle list comes from SupportEntities, which is created here on first use if
            ' nothing has loaded it yet.
            If SupportEntities Is Nothing Then
                LogMessage("SupportEntities is nothing, about to load support entities ({0})", MethodBase.GetCurrentMethod.Name.ToString)
                SupportEntities = New SupportTableData
            End If

            ' One view over the vehicle list is built once and refiltered for each job by display
            ' name, rather than building a view per row.
            Dim veh As New Janus.Data.CollectionView(SupportEntities.Vehicles)


            ' Only Record rows are processed; any other row type in the selection is passed over
            ' without a log entry or prompt.
            For Each gexSelectedItem In selectedItems

                'Check the selected item is a row.
                If gexSelectedItem.RowType = Janus.Windows.GridEX.RowType.Record Then

                    ' Taken once per job so the row's timestamps and the status history entry
                    ' below all carry the same time.
                    Dim dateNow As DateTime = ICU.DateNow()
                    ' The selected item's position fetches the grid row itself, whose cells are
                    ' read here and written below.
                    Dim row As Janus.Windows.GridEX.GridEXRow = grid.GetRow(gexSelectedItem.Position)
                    ' The status cell is converted to text and parsed as an enum name or number;
                    ' text that matches neither throws into the outer Catch.
                    Dim jobSusRId As Lorrinix.dispatchGate.DispatchGateEnums.JobStatus = CType(System.Enum.Parse(GetType(DispatchGateEnums.JobStatus), CStr(row.Cells.Item("jobSusRID").Value)), DispatchGateEnums.JobStatus)
                    Dim jobRId As Integer = CInt(row.Cells.Item("jobJobRID").Value)
                    Dim jobNumber As Integer = CInt(row.Cells.Item("jobJobNumber").Value)


                    ' Jobs already at Dispatch are not touched again, so reselecting them neither
                    ' moves their timestamps nor adds a second history entry.
                    If Not jobSusRId.Equals(DispatchGateEnums.JobStatus.Dispatch) Then

                        ' Three branches follow: no vehicle, a matched vehicle with no device, and
                        ' a vehicle name with no matching record. Each warns that nothing reaches
                        ' a mobile device and asks whether to set the status anyway.
                        Dim vehicle As String = ICU.NullToString(row.Cells.Item("jobVehicle").Value, "")
                        If vehicle Is Nothing OrElse String.IsNullOrEmpty(vehicle) Then

                            LogMessage("Dispatch job number [{1}] assigned vehicle is null or empty, user prompted to continue ({0})", _
                            MethodBase.GetCurrentMethod.Name.ToString, jobNumber)

                            Dim vehMessage As New StringBuilder
                            vehMessage.AppendFormat("Job Number {0} has no {1} assigned to it, the job will not be sent to a mobile device.", jobNumber, row.Cells.Item("jobVehicle").Column.Caption)
                            vehMessage.AppendLine()
                            vehMessage.AppendLine()
                            vehMessage.AppendFormat("Do you want to continue and set the status to {0}?", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch))

                            ' Yes falls through to the status update; No skips to the next
                            ' selected job with this row unchanged.
                            Dim response As DialogResult = MessageBox.Show(vehMessage.ToString, ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                            If response = Windows.Forms.DialogResult.No Then
                                Continue For
                            End If
                        Else
                            ' Filters the shared view to vehicles whose vehDisplayName equals the
                            ' row's vehicle text; if several match, only the first is checked.
                            veh.ApplyFilter("vehDisplayName", vehicle)
                            If veh.Count > 0 Then
                                Dim vehicleItem As DispatchGateVehicle = CType(veh.Item(0), DispatchGateVehicle)
                                ' A known vehicle without a device can still be set to Dispatch if
                                ' the user agrees; the prompt states that the job will not be
                                ' sent.
                                If Not vehicleItem.HasDeviceAssigned Then
                                    LogMessage("Dispatch job number [{1}] assigned vehicle [{2}] has no device assigned, user prompted to continue ({0})", _
                                             MethodBase.GetCurrentMethod.Name.ToString, jobNumber, vehicle)

                                    Dim vehMessage As New StringBuilder
                                    vehMessage.AppendFormat("Job Number {0} is assigned to {1} {2} with no device setup, the job will not be sent to a mobile device.", jobNumber, row.Cells.Item("jobVehicle").Column.Caption, vehicle)
                                    vehMessage.AppendLine()
                                    vehMessage.AppendLine()
                                    vehMessage.AppendFormat("Do you want to continue and set the status to {0}?", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch))

                                    Dim response As DialogResult = MessageBox.Show(vehMessage.ToString, ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                                    If response = Windows.Forms.DialogResult.No Then
                                        Continue For
                                    End If
                                End If
                            Else
                                ' Reached when the filter returns no vehicle for the name stored
                                ' in the row.
                                LogMessage("Dispatch job number [{1}] assigned vehicle [{2}] has no vehilce details found, user prompted to continue ({0})", _
                                MethodBase.GetCurrentMethod.Name.ToString, jobNumber, vehicle)

                                Dim vehMessage As New StringBuilder
                                vehMessage.AppendFormat("Job Number {0} is assigned to {1} {2} with no vehicle details setup, the job will not be sent to a mobile device.", jobNumber, row.Cells.Item("jobVehicle").Column.Caption, vehicle)
                                vehMessage.AppendLine()
                                vehMessage.AppendLine()
                                vehMessage.AppendFormat("Do you want to continue and set the status to {0}?", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch))

                                Dim response As DialogResult = MessageBox.Show(vehMessage.ToString, ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                                If response = Windows.Forms.DialogResult.No Then
                                    Continue For
                                End If
                            End If
                        End If



                        ' Status and both timestamps are written inside one edit and committed
                        ' together at EndEdit; for a dispatch, the pending dispatch time and the
                        ' latest status time get the same value.
                        row.BeginEdit()
                        row.Cells.Item("jobSusRID").Value = Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.Dispatch
                        row.Cells.Item("jobDTPendingDispatch").Value = dateNow
                        row.Cells.Item("jobDTLatestStatus").Value = dateNow
                        row.EndEdit()

                        ' History goes through the data manager with the same time as the row, and
                        ' the note carries the logged-in user's name.
                        DataManager.Instance().InsertStatusHistory(jobRId, jobNumber, DispatchGateEnums.JobStatus.Dispatch, dateNow, ICU.FormatEx("{0} user updated status", _
                        255, LoggedInUser.Name))

                        LogMessage("Dispatch job number [{1}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, jobNumber)

                    Else

                        ' Only logged; no prompt is shown for a job that is already at Dispatch.
                        LogMessage("Status not changed as job number [{1}] already set to Dispatch ({0})", MethodBase.GetCurrentMethod.Name.ToString, jobNumber)

                    End If

                End If

            Next

        Catch ex As Exception
            ' Errors are logged but not shown, so a job the loop never reached stays at its old
            ' status with no message to the user.
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try

        ' Called after the Try on both the normal and the exception path.
        UpdateGrid(grid)

    End Sub

    ''' <summary>
    ''' Recall the selected jobs to the mobiles.
    ''' </summary>
    Private Sub RecallSelectedJobs(ByVal grid As Janus.Windows.GridEX.GridEX)

        ' Same flow as DispatchSelectedJobs with Recall as the target status. The differences are
        ' the prompt wording and that only the latest status time is written.
        Try
            Dim selectedItems As New List(Of Janus.Windows.GridEX.GridEXSelectedItem)
            For Each item As Janus.Windows.GridEX.GridEXSelectedItem In grid.SelectedItems
                selectedItems.Add(item)
            Next

            LogMessage("About to Recall [{1}] selected jobs ({0})", MethodBase.GetCurrentMethod.Name.ToString, selectedItems.Count)

            If SupportEntities Is Nothing Then
                LogMessage("SupportEntities is nothing, about to load support entities ({0})", MethodBase.GetCurrentMethod.Name.ToString)
                SupportEntities = New SupportTableData
            End If

            ' As in dispatch, one view is built here and refiltered for each job.
            Dim veh As New Janus.Data.CollectionView(SupportEntities.Vehicles)


            For Each gexSelectedItem In selectedItems

                'Check the selected item is a row.
                If gexSelectedItem.RowType = Janus.Windows.GridEX.RowType.Record Then

                    Dim dateNow As DateTime = ICU.DateNow()
                    Dim row As Janus.Windows.GridEX.GridEXRow = grid.GetRow(gexSelectedItem.Position)
                    Dim jobSusRId As DispatchGateEnums.JobStatus = CType(System.Enum.Parse(GetType(DispatchGateEnums.JobStatus), CStr(row.Cells.Item("jobSusRID").Value)), DispatchGateEnums.JobStatus)
                    Dim jobRId As Integer = CInt(row.Cells.Item("jobJobRID").Value)
                    Dim jobNumber As Integer = CInt(row.Cells.Item("jobJobNumber").Value)

                    ' Only jobs already at Recall are skipped with a log entry; any other status,
                    ' Dispatch included, is moved to Recall.
                    If Not jobSusRId.Equals(DispatchGateEnums.JobStatus.Recall) Then

                        Dim vehicle As String = ICU.NullToString(row.Cells.Item("jobVehicle").Value, "")
                        If vehicle Is Nothing OrElse String.IsNullOrEmpty(vehicle) Then
                            LogMessage("Recall job number [{1}] assigned vehicle is null or empty, user prompted to continue ({0})", _
                            MethodBase.GetCurrentMethod.Name.ToString, jobNumber)

                            Dim vehMessage As New StringBuilder

                            vehMessage.AppendFormat("Job Number {0} has no {1} assigned to it, the job will not be recalled from a mobile device.", jobNumber, row.Cells.Item("jobVehicle").Column.Caption)
                            vehMessage.AppendLine()
                            vehMessage.AppendLine()
                            vehMessage.AppendFormat("Do you want to continue and set the status to {0}?", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Recall))

                            ' No leaves this job as it was and continues with the next selected
                            ' job.
                            Dim response As DialogResult = MessageBox.Show(vehMessage.ToString, ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                            If response = Windows.Forms.DialogResult.No Then
                                Continue For
                            End If
                        Else
                            ' First vehicle whose display name matches decides whether a device is
                            ' assigned.
                            veh.ApplyFilter("vehDisplayName", vehicle)
                            If veh.Count > 0 Then
                                Dim vehicleItem As DispatchGateVehicle = CType(veh.Item(0), DispatchGateVehicle)
                                If Not vehicleItem.HasDeviceAssigned Then
                                    LogMessage("Recall job number [{1}] assigned vehicle [{2}] has no device assigned, user prompted to continue ({0})", _
                                             MethodBase.GetCurrentMethod.Name.ToString, jobNumber, vehicle)

                                    Dim vehMessage As New StringBuilder
                                    vehMessage.AppendFormat("Job Number {0} is assigned to {1} {2} with no device setup, the job will not be recalled from a mobile device.", jobNumber, row.Cells.Item("jobVehicle").Column.Caption, vehicle)
                                    vehMessage.AppendLine()
                                    vehMessage.AppendLine()
                                    vehMessage.AppendFormat("Do you want to continue and set the status to {0}?", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Recall))

                                    Dim response As DialogResult = MessageBox.Show(vehMessage.ToString, ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                                    If response = Windows.Forms.DialogResult.No Then
                                        Continue For
                                    End If
                                End If
                            Else
                                ' Reached when no vehicle record carries the name stored in the
                                ' row.
                                LogMessage("Recall job number [{1}] assigned vehicle [{2}] has no vehilce details found, user prompted to continue ({0})", _
                                MethodBase.GetCurrentMethod.Name.ToString, jobNumber, vehicle)

                                Dim vehMessage As New StringBuilder
                                vehMessage.AppendFormat("Job Number {0} is assigned to {1} {2} with no vehicle details setup, the job will not be recalled from a mobile device.", jobNumber, row.Cells.Item("jobVehicle").Column.Caption, vehicle)
                                vehMessage.AppendLine()
                                vehMessage.AppendLine()
                                vehMessage.AppendFormat("Do you want to continue and set the status to {0}?", StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Recall))

                                Dim response As DialogResult = MessageBox.Show(vehMessage.ToString, ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                                If response = Windows.Forms.DialogResult.No Then
                                    Continue For
                                End If
                            End If
                        End If

                        ' Unlike dispatch, jobDTPendingDispatch is left alone, so a recalled job
                        ' keeps its earlier pending dispatch time.
                        row.BeginEdit()
                        row.Cells.Item("jobSusRID").Value = Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.Recall
                        row.Cells.Item("jobDTLatestStatus").Value = dateNow
                        row.EndEdit()

                        ' History time equals the row's latest status time for this job.
                        DataManager.Instance().InsertStatusHistory(jobRId, jobNumber, DispatchGateEnums.JobStatus.Recall, dateNow, ICU.FormatEx("{0} user updated status", _
                        255, LoggedInUser.Name))

                        LogMessage("Recall job number [{1}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, jobNumber)

                    Else

                        LogMessage("Status not changed as job number [{1}] already set to Recall ({0})", MethodBase.GetCurrentMethod.Name.ToString, jobNumber)

                    End If

                End If

            Next

        Catch ex As Exception
            ' As in dispatch, the error ends the loop and is only logged.
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try

        UpdateGrid(grid)

    End Sub

#End Region

    ''' <summary>
    ''' Copy a job.
    ''' </summary>
    Private Sub CopySelectedJob(ByVal grid As Janus.Windows.GridEX.GridEX)

        Try
            ' The trial limit is checked before the selection. In special trial mode, once the
            ' limit is exceeded, no copy is attempted and an error is logged.
            If IsSpecialTrialMode AndAlso DataManager.Instance.IsSpecialTrialLimitExceeded() Then
                MessageBox.Show("The special trial version of " & ProductTitle & " only allows a total of 30 jobs in the database at one time." & ICU.NewLine & "Please delete existing jobs to continue adding jobs.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                LogMessage(LogSeverity.Error, "Special Trial Mode number of jobs in the database exceeded 30 no new jobs can be added ({0})", MethodBase.GetCurrentMethod.Name.ToString)
                Exit Sub
            End If

            ' Short-circuit order matters: grid is tested for Nothing before Row and CurrentRow
            ' are read. A negative Row, no current row or a non-Record current row all count as no
            ' job selected.
            If grid Is Nothing OrElse grid.Row < 0 OrElse grid.CurrentRow Is Nothing OrElse Not grid.CurrentRow.RowType.Equals(Janus.Windows.GridEX.RowType.Record) Then

                MessageBox.Show("There is no Job selected to copy, please select a Job and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            ElseIf grid.SelectedItems.Count > 1 Then

                ' Copy works on exactly one job, so a multi-row selection is refused rather than
                ' copying the current row.
                MessageBox.Show("There are " & grid.SelectedItems.Count & " Jobs selected, please select a single Job to copy and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            Else
                ' Set before the database fetch and reset on each early exit, before the result
                ' dialogs, and again in Finally.
                Cursor.Current = Cursors.WaitCursor

                ' The source job is read afresh by the job number in the current row, not built
                ' from the grid's cells.
                Dim copiedJob As DispatchGateJobRecord = IDJ.GetJob(CInt(grid.GetValue("jobJobNumber")))
                ' A job number with no stored record ends the copy with a message and creates
                ' nothing.
                If copiedJob Is Nothing Then

                    Cursor.Current = Cursors.Default
                    MessageBox.Show("The Job number " & grid.GetValue("jobJobNumber").ToString & " could not be copied, please create a new Job.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub

                Else
                    ' Keeps the source job's number for the failure message, since the success log
                    ' below reads the number from copiedJob after creation.
                    Dim jobNumber As Integer = copiedJob.jobJobNumber

                    LogMessage("Copying job number [{1}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, jobNumber)

                    'Update copy using properties and methods matching creating a new job.
                    With copiedJob
                        ' The fetched record becomes the new job in place: a blank client is
                        ' allowed, duration is cleared to zero, then the new-job defaults are
                        ' applied.
                        .AllowBlankClient = True
                        .Duration = 0
                        .SetNewJobDefaults()
                    End With

                    ' Its Result chooses between opening the copy and reporting the failure with
                    ' its Description.
                    Dim JR As DGJobReply = IDJ.CreateNewJob(copiedJob)

                    ' The creator's log is written between two dotted lines so it stands apart in
                    ' the application log.
                    LogMessage(LogSeverity.DottedLine, "")
                    LogMessage("Create job log ({0}){2}{1}", MethodBase.GetCurrentMethod.Name.ToString, IDJ.Log, vbCrLf)
                    LogMessage(LogSeverity.DottedLine, "")


                    ' Restored before any dialog or form opens for the outcome.
                    Cursor.Current = Cursors.Default
                    Select Case JR.Result

                        Case DGJobResult.Success

                            LogMessage("Copying job created new job number [{1}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, copiedJob.jobJobNumber)

                            ' The new job opens for editing; any result other than Cancel
                            ' refreshes the grid through the two-argument overload with True.
                            Using jobRecord As New frmJobRecord(copiedJob)
                                If jobRecord.ShowDialog <> DialogResult.Cancel Then
                                    RefreshGridAfterEdit(grid.Name, True)
                                End If
                                jobRecord.Dispose()
                            End Using

                        Case Else

                            ' Any result other than Success is logged as critical and shown to the
                            ' user with the creator's description.
                            LogMessage("Copying job failed with result [" & JR.Result.ToString & "] description [" & JR.Description & "] (" & MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
                            MessageBox.Show("Copying Job Number " & jobNumber & " failed with error: " & ICU.NewLine & """" & JR.Description & """" & ICU.NewLine(2) & "Please try again or correct the issue shown above.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    End Select

                End If
            End If
        Catch ex As Exception
            ' Unexpected errors are both logged and shown here, whereas dispatch and recall only
            ' log them.
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
            MessageBox.Show("An error occurred copying the selected Job." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Covers paths where an exception skipped the earlier resets.
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Store the focused grid to determine if copy and edit job menu options are available.
    ''' </summary>
    Private Sub gex_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gexToDispatch.Enter, gexDispatched.Enter, gexClosed.Enter, gexClients.Enter, gexArchived.Enter, gexSearch.Enter, gexRecurring.Enter, gexRecurrencePattern.Enter

        ' Only grid senders count; for any other sender TryCast gives Nothing and focusedJobsGrid
        ' is left as it was.
        Dim grid As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)
        If grid IsNot Nothing Then
            Select Case grid.Name
                ' The five job grids become the target of copy and edit. The clients, recurring
                ' and recurrence pattern grids clear the field, so those commands do nothing while
                ' they have focus.
                Case gexToDispatch.Name, gexDispatched.Name, gexClosed.Name, gexArchived.Name, gexSearch.Name
                    focusedJobsGrid = CType(sender, Janus.Windows.GridEX.GridEX)
                Case Else
                    focusedJobsGrid = Nothing
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Enable or disable copy and edit job menu options.
    ''' </summary>
    Private Sub mnuDispatch_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDispatch.DropDownOpening

        ' Starts False, so both items are disabled when no grid is recorded or the recorded grid
        ' is not one of the five job grids.
        Dim enabled As Boolean
        If focusedJobsGrid IsNot Nothing Then
            Select Case focusedJobsGrid.Name
                Case gexToDispatch.Name, gexDispatched.Name, gexClosed.Name, gexArchived.Name, gexSearch.Name
                    enabled = True
            End Select
        End If
        ' Copy and edit are always enabled or disabled together.
        mnuCopyJob.Enabled = enabled
        mnuEditJob.Enabled = enabled

    End Sub

    ''' <summary>
    ''' Event handler for copy job menu options.
    ''' </summary>
    Private Sub CopyJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopyJob.Click, mnuCopyJob.Click, tsbClosedCopyJob.Click

        ' Shared by the toolbar buttons and the menu item; with no job grid recorded, the click
        ' does nothing.
        If focusedJobsGrid IsNot Nothing Then
            CopySelectedJob(focusedJobsGrid)
        End If

    End Sub

    ''' <summary>
    ''' Event handler for edit job menu options.
    ''' </summary>
    Private Sub EditJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditJob.Click, mnuEditJob.Click

        ' With no job grid recorded, the click does nothing; otherwise the recorded grid decides
        ' which job is edited.
        If focusedJobsGrid IsNot Nothing Then
            EditSelectJob(focusedJobsGrid)
        End If

    End Sub

    ''' <summary>
    ''' Edit the selected job.
    ''' </summary>
    Private Sub EditSelectJob(ByVal grid As Janus.Windows.GridEX.GridEX)

        ' Same selection checks as CopySelectedJob, but there is no trial-limit check here.
        Try
            If grid Is Nothing OrElse grid.Row < 0 OrElse grid.CurrentRow Is Nothing OrElse Not grid.CurrentRow.RowType.Equals(Janus.Windows.GridEX.RowType.Record) Then

                MessageBox.Show("There is no Job selected to edit, please select a Job and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            ElseIf grid.SelectedItems.Count > 1 Then

                MessageBox.Show("There are " & grid.SelectedItems.Count & " Jobs selected, please select a single Job to edit and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            Else
                Cursor.Current = Cursors.WaitCursor

                ' The job is fetched by the job number in the current row; if nothing is found,
                ' the user is told and nothing opens.
                Dim job As DispatchGateJobRecord = IDJ.GetJob(CInt(grid.GetValue("jobJobNumber")))
                If job Is Nothing Then

                    Cursor.Current = Cursors.Default
                    MessageBox.Show("The Job number " & grid.GetValue("jobJobNumber").ToString & " can not be edited, please create a new Job.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub

                Else

                    ' Unlike copy, the form is given the grid name, and the refresh uses the
                    ' one-argument overload, which passes False.
                    Using jobRecord As New frmJobRecord(job, grid.Name)
                        If jobRecord.ShowDialog <> DialogResult.Cancel Then
                            RefreshGridAfterEdit(grid.Name)
                        End If
                    End Using

                End If
            End If
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
            MessageBox.Show("An error occurred editing the selected Job." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

#Region "Recurring Job"

    Private Sub RefreshGridAfterEdit(ByVal gridName As String)
        ' Forwards False for callers that pass no flag, as editing does; copying calls the
        ' two-argument form with True.
        RefreshGridAfterEdit(gridName, False)
    End Sub

#End Region

End Class
