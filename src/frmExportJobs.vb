' Lets the user choose which job fields go into a CSV export and in which column, then exports the
' jobs that have one chosen status on a background worker. Loading fills the custom label table
' and the field definition table for the jobs export template, binds the grid and fills both
' status combo boxes. Grid edits are saved back through the shared definitions adapter when the
' grid loses focus and before every export. The export button packs the file name and options into
' an ExportJobsArguments object for DoWork, which writes the file, updates job statuses and
' history, and returns an ExportClientsResult for RunWorkerCompleted to report. The form will not
' close while the worker is busy.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports Janus.Windows.GridEX

Public Class frmExportJobs

    ''' <summary>
    ''' Custom labels for the "Jobs" set, filled at load and afterwards only read by
    ''' GetLabelByFieldName as each grid row loads; because it starts as an empty table, lookups
    ''' return an empty label if loading never filled it.
    ''' </summary>
    Private dtZenveraCustomLabels As New ZenveraLibDS.zenveraCustomLabelsDataTable
    ''' <summary>
    ''' Shared definitions adapter created in LoadImportExportDefData and reused by the save, reset
    ''' and export paths, including DoWork on the worker thread, so LoadImportExportDefData must
    ''' have run before any of them.
    ''' </summary>
    Private taZenveraImportExport As ZenveraLibDSTableAdapters.zenveraImportExportDefTableAdapter
    ''' <summary>
    ''' The table bound to the field positions grid; UpdatePositionDataChanges and btnReset_Click
    ''' refill it in place so the grid keeps the same data source. DoWork declares a local table
    ''' with the same name, which shadows this field, so the worker never touches the grid's bound
    ''' table.
    ''' </summary>
    Private dtZenveraImportExport As ZenveraLibDS.zenveraImportExportDefDataTable

    ''' <summary>
    ''' Declared WithEvents so the DoWork, ProgressChanged and RunWorkerCompleted handlers below are
    ''' wired through their Handles clauses; its IsBusy flag is what the close paths and the export
    ''' button check.
    ''' </summary>
    Private WithEvents bgwExport As New BackgroundWorker

    ' ########################################################################################################################################
    Private Sub frmExportJobs_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' ########################################################################################################################################

        ' Check if the export process is still running
        If bgwExport.IsBusy Then
            ' The progress and completion handlers write to this form's controls, so closing is
            ' refused while the worker runs; btnClose_Click is the path that offers to cancel the
            ' export instead.
            MessageBox.Show("The export is still in progress, please wait for it to complete before closing the form or use the Close button.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Cancel = True
        Else
            ' The method name fills the {0} slot and the close reason fills {1}, following the
            ' argument order after the format string.
            LogMessage("Export Jobs closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), e.CloseReason.ToString)
        End If

    End Sub

    ' ########################################################################################################################################
    Private Sub frmExportJobs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ########################################################################################################################################

        LogMessage("Export Jobs loading ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        ' Styles the two display-only columns, adds tooltips, loads the definitions and fills the
        ' combo boxes last; taZenveraImportExport only exists after LoadImportExportDefData has
        ' run.
        Call DoGridStyles()
        Call LoadToolTips()
        Call LoadImportExportDefData()
        Call LoadDownDownData()

    End Sub

    ' ########################################################################################################################################
    Private Sub DoGridStyles()
        ' ########################################################################################################################################
        gexJobsFieldPositions.RootTable.Columns("DisplayName").CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
        ' Both columns are filled in code by the LoadingRow handler rather than typed by the user,
        ' so they get the no-edit back colour that sets them apart from the editable position
        ' column.
        gexJobsFieldPositions.RootTable.Columns("CustomLabel").CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
    End Sub

    ' ########################################################################################################################################
    Private Sub LoadImportExportDefData()
        ' ########################################################################################################################################

        Dim tryCount As Integer
        Dim initialDb As String

        ' The whole load is retried while HandledException returns True for the current try count;
        ' when it returns False the loop ends and the grid keeps whatever was bound before the
        ' failure.
        Do

            Try

                ' #********************************************************************************#
                ' dispatchGate doesnt need to have the custom label info updated but we need to
                ' retrieve it from the table so we can replace the field name with the label
                ' when saving the export file settings
                ' #********************************************************************************#
                Using taZenveraCustomLabels As New ZenveraLibDSTableAdapters.zenveraCustomLabelsTableAdapter
                    ' !important due to the CF
                    taZenveraCustomLabels.Connection = ZenveraLibConn
                    ' A fresh table is made on each attempt so every retry starts from an empty
                    ' label table.
                    dtZenveraCustomLabels = New ZenveraLibDS.zenveraCustomLabelsDataTable
                    ' Only labels for the "Jobs" set are loaded, so GetLabelByFieldName can match
                    ' on the field name alone.
                    taZenveraCustomLabels.FillBy(dtZenveraCustomLabels, "Jobs")

                End Using

                ' Left from a removed ChangeDatabaseLocation loop: the initial database
                ' location is kept but not read again.
                initialDb = modDatabaseLocation.DispatcherDatabase
                ' Kept in the form field because later saves, the reset and the export all reuse
                ' this adapter and its connection.
                taZenveraImportExport = New ZenveraLibDSTableAdapters.zenveraImportExportDefTableAdapter
                taZenveraImportExport.Connection = modDatabaseLocation.ZenveraLibConn
                dtZenveraImportExport = New ZenveraLibDS.zenveraImportExportDefDataTable

                ' Loads only the definition rows for the jobs export template; the save and reset
                ' paths refresh with the same call, so the grid always shows that template.
                taZenveraImportExport.FillByIetRID(dtZenveraImportExport, DispatchGateEnums.ImportExportTemplate.ExportJobs)

                ' Binding raises LoadingRow for each record, and that handler reads
                ' dtZenveraCustomLabels, which is why the labels are filled before this point.
                Me.gexJobsFieldPositions.DataSource = dtZenveraImportExport

                Exit Do

            Catch ex As Exception

                ' The try count grows with each failure and is passed to HandledException, which
                ' decides whether another attempt is made.
                tryCount += 1

                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tryCount) Then
                    Continue Do
                Else
                    Exit Do
                End If

            End Try

        Loop

    End Sub

    ' ########################################################################################################################################
    Private Sub LoadDownDownData()
        ' ########################################################################################################################################

        Try

            ' SupportEntities can be initialised in the settings menu
            If SupportEntities Is Nothing Then
                ' Created here only when nothing else has created it first; its JobStatuses feeds
                ' both combo boxes, and DoWork later reads its Zones list.
                SupportEntities = New SupportTableData
            End If

            ' ####################################################
            ' Export Status
            ' ####################################################

            Dim jobExportStatusList As New List(Of DispatchGateJobStatus)

            ' Add the (None) option, we can't add this to the Enum and map
            ' it against an ZenveraStatus object as the table definition
            ' would allow it but it would be ignored by dispatchGate
            jobExportStatusList.Add(New DispatchGateJobStatus("(None)"))

            ' Add the rest of the JobStatus types from the Enum as ZenveraStatus objects
            jobExportStatusList.AddRange(SupportEntities.JobStatuses)

            ' Each combo gets its own list, so the two share no binding position and keep separate
            ' selections; both show susDisplayName and return susRID as SelectedValue, which
            ' btnExport_Click casts to JobStatus.
            With Me.cboExportStatus
                .DisplayMember = "susDisplayName"
                .ValueMember = "susRID"
                .DataSource = jobExportStatusList
                .IntegralHeight = False
            End With

            ' ####################################################
            ' Update Status
            ' ####################################################

            Dim jobStatusList As New List(Of DispatchGateJobStatus)

            ' Add the (No update) option as we can't add this to the Enum and map
            ' it against an ZenveraStatus object as the table definition
            ' would allow it but it would be ignored by dispatchGate
            jobStatusList.Add(New DispatchGateJobStatus("(No update)"))

            ' Add the rest of the JobStatus types from the Enum as ZenveraStatus objects
            jobStatusList.AddRange(SupportEntities.JobStatuses)

            With Me.cboUpdateStatus
                .DisplayMember = "susDisplayName"
                .ValueMember = "susRID"
                .DataSource = jobStatusList
                .IntegralHeight = False
            End With

        Catch ex As Exception

            ' A failure here is logged only, which leaves either combo box without items.
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

    ' ########################################################################################################################################
    Private Sub gexJobsFieldPositions_Error(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ErrorEventArgs) Handles gexJobsFieldPositions.Error
        ' ########################################################################################################################################
        LogMessage(e.ErrorMessage & " (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
        LogException(e.Exception, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        ' The error is logged both as a critical message and as an exception, and the grid's own
        ' error box is suppressed so the user is not interrupted.
        e.DisplayErrorMessage = False
    End Sub

    ' ########################################################################################################################################
    Private Sub gexJobsFieldPositions_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gexJobsFieldPositions.Leave
        ' ########################################################################################################################################
        UpdateDataRetainPosition()
    End Sub

    ' ########################################################################################################################################
    Private Sub gexJobsFieldPositions_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexJobsFieldPositions.LoadingRow
        ' ########################################################################################################################################

        ' Get the fields and custom label names from the DB
        ' Update the custom label column and replace the (Dispatched) text to only show the one label

        If e.Row.RowType = RowType.Record Then

            ' The CustomLabel and DisplayName cells are recomputed each time a record row loads,
            ' so they reappear after every refill from a save or a reset. Example: display name
            ' "Job Date (Dispatched)" shows as "Job Date", and the custom label is the trimmed
            ' label stored for that field name, or empty when there is none.
            e.Row.Cells("CustomLabel").Value = Me.GetLabelByFieldName(CStr(e.Row.Cells("iedDBFldName").Value))
            ' The text removed here includes the leading space, whereas the export header removes
            ' "(Dispatched)" and then trims; both give the same text for names that end in "
            ' (Dispatched)".
            e.Row.Cells("DisplayName").Value = e.Row.Cells("iedDBDisplayName").Value.ToString.Replace(" (Dispatched)", "")

        End If

    End Sub

    ' ########################################################################################################################################
    Private Sub gexJobsFieldPositions_UpdatingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles gexJobsFieldPositions.UpdatingCell
        ' ########################################################################################################################################
        If e.Column.Key.Equals("iedFileIndex") AndAlso e.Value Is DBNull.Value Then
            ' A cleared position cell is stored as 0 rather than DBNull, so CheckRowsSelected's
            ' greater-than-zero test and the zero reset treat it the same way as an unused field.
            e.Value = 0
        End If
    End Sub

    ' ########################################################################################################################################
    Private Function GetLabelByFieldName(ByVal fieldName As String) As String
        ' ########################################################################################################################################

        Dim FilterExpression As String
        Dim row As ZenveraLibDS.zenveraCustomLabelsRow

        ' The field name goes between single quotes in a DataTable.Select expression; the first
        ' matching row that has both a name and a label supplies the trimmed label, and a name
        ' with no match, or only matches with null labels, gives String.Empty.
        FilterExpression = String.Format("fsrFieldName = '{0}'", fieldName)

        For Each dataRow As Data.DataRow In dtZenveraCustomLabels.Select(FilterExpression)

            row = DirectCast(dataRow, ZenveraLibDS.zenveraCustomLabelsRow)

            ' Rows with a null label are skipped rather than ending the search, so a later row for
            ' the same field name can still supply the label.
            If Not row.IsfsrFieldNameNull AndAlso Not row.IsflbFieldLabelNull Then

                Return row.flbFieldLabel.Trim

            End If

        Next

        Return String.Empty

    End Function

    ' ########################################################################################################################################
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' ########################################################################################################################################

        Dim ExportFileName As String
        Dim FileArgs As ExportJobsArguments

        ' Grid edits are written to the database first, because DoWork reads the selected fields
        ' from the database through FillByIetRIDSelectedFields rather than from the grid.
        Try

            ' Update the field positions table with the latest column entries
            UpdateDataRetainPosition()

            ' Check to make sure we at least one column has been selected for export
            If Me.CheckRowsSelected() Then

                With bgwExport

                    ' Guard against a second start; the export controls are disabled while the
                    ' worker runs, so this is a fallback.
                    If .IsBusy Then

                        MessageBox.Show("The Jobs Export is already running. Please wait until it has completed to start another export.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Else

                        ' Set which buttons are enabled or disabled to prevent any actions while the export process is running
                        EnableExportControls(False)

                        ' Set the background worker to report it's progress and the ability to
                        ' cancel the operation as it will be run in a separate thread
                        .WorkerSupportsCancellation = True
                        ' Both flags must be set before RunWorkerAsync: DoWork calls
                        ' ReportProgress and the close button calls CancelAsync, and each of these
                        ' throws when its matching flag is off.
                        .WorkerReportsProgress = True

                        ' Show a Save Dialog box to allow the user to choose the export file
                        ExportFileName = Path.Combine(ExportDir.FullName, String.Format("Jobs_{0}.csv", Date.Now.ToString("yyyyMMdd_HHmmss")))

                        ' The suggested name is Jobs_ followed by the current date and time in
                        ' yyyyMMdd_HHmmss form with a .csv extension, inside ExportDir; the user
                        ' may choose another name or the .txt filter, but the file gets the same
                        ' quoted comma format either way.
                        Using TheSaveFileDialog As New SaveFileDialog

                            With TheSaveFileDialog

                                .FileName = ExportFileName
                                .InitialDirectory = ExportDir.FullName
                                .Title = "Export Jobs List"
                                .Filter = "CSV (Comma delimited)|*.csv|Text Files (*.txt)|*.txt"

                                If .ShowDialog = Windows.Forms.DialogResult.OK Then

                                    ' Get the filename chosen by the user
                                    ExportFileName = .FileName

                                    ' Create a new arguments class which will be passed to the BGW when it runs
                                    ' This is because we can only pass one parameter to the BGW's DoWork function
                                    FileArgs = New ExportJobsArguments(ExportFileName, CType(cboExportStatus.SelectedValue, DispatchGateEnums.JobStatus), CType(cboUpdateStatus.SelectedValue, DispatchGateEnums.JobStatus), chkUpdateAsExported.Checked)

                                    ' Start the background worker
                                    bgwExport.RunWorkerAsync(FileArgs)

                                Else

                                    ' Cancelling the dialog turns back on the controls that were
                                    ' switched off above, because the worker will not run and
                                    ' RunWorkerCompleted will not restore them.
                                    EnableExportControls(True)

                                End If

                            End With

                        End Using

                    End If

                End With

            Else

                ' Display a warning message if no columns have been selected for export
                MessageBox.Show("Please select at least one field to export.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If

        Catch ex As Exception

            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

    ' ########################################################################################################################################
    Private Sub UpdatePositionDataChanges()
        ' ########################################################################################################################################

        Dim tryCount As Integer
        Dim dtChanged As ZenveraLibDS.zenveraImportExportDefDataTable

        ' Each attempt repeats UpdateData and GetChanges, so a retry picks up the same pending
        ' grid changes.
        Do
            Try

                LogMessage("Updating data changes ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

                ' #********************************************************************************#
                ' Validate and update the Job Definitions dataset with any changes in the
                ' Job Positions grid before updating the new definition
                ' #********************************************************************************#
                gexJobsFieldPositions.UpdateData()

                ' UpdateData above pushes any cell still being edited into the table, so
                ' GetChanges sees it; GetChanges returns Nothing when no rows were added, changed
                ' or deleted, and then no database call is made.
                dtChanged = DirectCast(dtZenveraImportExport.GetChanges, ZenveraLibDS.zenveraImportExportDefDataTable)

                ' Check is there are any new changes to update
                If dtChanged IsNot Nothing AndAlso dtChanged.Rows.Count > 0 Then

                    ' After saving, the table is refilled from the database so the grid shows
                    ' stored values; the refill reloads the grid rows, which is why
                    ' UpdateDataRetainPosition restores the scroll position afterwards.
                    taZenveraImportExport.Update(dtZenveraImportExport)
                    taZenveraImportExport.FillByIetRID(dtZenveraImportExport, DispatchGateEnums.ImportExportTemplate.ExportJobs)

                End If

                Exit Do

            Catch ex As Exception

                tryCount += 1

                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tryCount) Then
                    Continue Do
                Else
                    Exit Do
                End If

            End Try

        Loop

    End Sub

    ' ########################################################################################################################################
    Private Sub UpdateDataRetainPosition()
        ' ########################################################################################################################################

        Dim scrollBarPosition As Integer = 0
        Dim firstVisibleRow As Integer = 0

        Try

            ' The position is captured before saving and restored in Finally, so the user's view
            ' survives both the refill and a failure.
            scrollBarPosition = Me.gexJobsFieldPositions.VerticalScrollPosition
            firstVisibleRow = Me.gexJobsFieldPositions.FirstRow

            UpdatePositionDataChanges()

        Catch ex As Exception

            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        Finally

            ' Return to previous grid position
            Me.gexJobsFieldPositions.VerticalScrollPosition = scrollBarPosition
            Me.gexJobsFieldPositions.FirstRow = firstVisibleRow

        End Try

    End Sub

    ' ########################################################################################################################################
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' ########################################################################################################################################

        Dim tryCount As Integer
        Dim RecordsAffected As Integer?

        Do

            Try

                ' Sets every field position of the jobs export template to zero in the database,
                ' then refills the bound table so the grid shows the zeros; until the user enters
                ' a position again, CheckRowsSelected returns False. GetValueOrDefault logs 0 when
                ' the count comes back as Nothing.
                RecordsAffected = taZenveraImportExport.UpdateFileIndexToZeroByIetRID(DispatchGateEnums.ImportExportTemplate.ExportJobs)
                LogMessage("Reset Export Jobs file index to zero affected {1} rows ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, RecordsAffected.GetValueOrDefault)
                taZenveraImportExport.FillByIetRID(dtZenveraImportExport, DispatchGateEnums.ImportExportTemplate.ExportJobs)

                Exit Do

            Catch ex As Exception

                tryCount += 1

                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tryCount) Then
                    Continue Do
                Else
                    Exit Do
                End If

            End Try

        Loop

    End Sub

    ' ########################################################################################################################################
    Private Sub bgwExport_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwExport.DoWork
        ' ########################################################################################################################################

        Dim tryCount As Integer
        Dim fieldsTryCount As Integer
        Dim BGW As BackgroundWorker
        Dim FileArguments As ExportJobsArguments

        ' Filled along the way and always handed back through e.Result at ForceExit, whether the
        ' export finished, found no jobs, was cancelled or failed.
        Dim ExportResults As New ExportClientsResult
        Dim TheStopWatch As New Stopwatch
        ' Rows written so far; it drives the progress reports and the cancellation check every
        ' 1000 rows, and through the Finally block it sets TotalExported.
        Dim RecordCount As Integer

        Try

            BGW = TryCast(sender, BackgroundWorker)

            If BGW IsNot Nothing Then

                TheStopWatch.Start()

                ' Get the arguments that have been passed through to the BGW
                FileArguments = DirectCast(e.Argument, ExportJobsArguments)

                ' Both lists are filled together from the same definition rows, so header label
                ' number i always belongs to field number i in the data rows.
                Dim selectedJobs As New List(Of String)
                Dim allJobs As New List(Of String)

                ' Get the list of Jobs field names to be exported
                Using dtZenveraImportExport As New ZenveraLibDS.zenveraImportExportDefDataTable

                    Do

                        Try

                            ' Loads only the selected fields of the jobs template into the local
                            ' table. When HandledException gives up, the loop ends without an
                            ' error and the export carries on with the lists as they are.
                            taZenveraImportExport.FillByIetRIDSelectedFields(dtZenveraImportExport, DispatchGateEnums.ImportExportTemplate.ExportJobs)

                            ' Get the header label and the database field name of each field
                            For Each row As ZenveraLibDS.zenveraImportExportDefRow In dtZenveraImportExport
                                ' Examples: a label of "  Ref " gives "Ref"; with no label,
                                ' display name "Job Date (Dispatched)" gives "Job Date"; with
                                ' neither, the header cell is empty but the field still gets a
                                ' column.
                                If Not row.IsiedFieldLabelNull AndAlso Not String.IsNullOrEmpty(row.iedFieldLabel) Then
                                    allJobs.Add(row.iedFieldLabel.Trim)
                                Else
                                    If Not row.IsiedDBDisplayNameNull Then
                                        allJobs.Add(row.iedDBDisplayName.Replace("(Dispatched)", "").Trim)
                                    Else
                                        allJobs.Add("")
                                    End If

                                End If
                                ' The database field name is added for every row, label or not,
                                ' and serves below as the column name on each jobs row.
                                selectedJobs.Add(row.iedDBFldName)
                            Next

                            Exit Do

                        Catch ex As Exception

                            fieldsTryCount += 1

                            If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, fieldsTryCount) Then
                                Continue Do
                            Else
                                Exit Do
                            End If

                        End Try

                    Loop

                End Using

                LogMessage("Export Jobs fields [{1}] for status [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, String.Join(", ", selectedJobs.ToArray), FileArguments.ExportStatus.ToString)
                LogMessage("Export Jobs to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, FileArguments.ExportFileName)

                Using taJobs As New DispatcherDSTableAdapters.JobsTableAdapter

                    ' Need to set the connection as we have used the standard connection to retrieve the schema for the CSV file
                    taJobs.Connection = DispatcherConn

                    Dim dtJobs As New DispatcherDS.JobsDataTable

                    Do

                        Try

                            ' Selects jobs whose jobSusRID equals the chosen export status and
                            ' whose jobExportStatus is 0 or 1; for example an export status value
                            ' of 4 gives "jobSusRID = 4 AND jobExportStatus IN (0,1)". Unlike the
                            ' field load, a fill that HandledException gives up on is rethrown and
                            ' ends in the outer Catch.
                            taJobs.FillByWhere(dtJobs, String.Format("jobSusRID = {0} AND jobExportStatus IN ({1},{2})", CInt(FileArguments.ExportStatus), 0, 1), System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                            Exit Do

                        Catch ex As Exception

                            tryCount += 1

                            If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tryCount) Then
                                Continue Do
                            Else
                                Throw
                            End If

                        End Try

                    Loop

                    ' History rows for every job whose status changes are collected here and
                    ' inserted in one Update after the file has been written.
                    Dim dtUpdateStatusHistory As New DispatcherDS.StatusHistoryDataTable

                    ' When no jobs match, no file is created and RecordCount stays 0, so the
                    ' completion message says that no export file was created.
                    If dtJobs.Rows.Count < 1 Then

                        ExportResults.ResultsMessage = "No records were found with the current selection criteria."

                    Else

                        ' Create a new directory if one doesn't exist
                        Dim TheFileInfo = New FileInfo(FileArguments.ExportFileName)

                        ' The folder is created when it is missing, because StreamWriter cannot
                        ' open a file in a folder that does not exist.
                        If Not TheFileInfo.Directory.Exists Then
                            TheFileInfo.Directory.Create()
                        End If

                        ' False makes the writer overwrite any existing file of that name instead
                        ' of appending to it.
                        Using sw As New StreamWriter(FileArguments.ExportFileName, False)

                            ' Write a header row to a file
                            If allJobs IsNot Nothing Then
                                ' Labels are joined with "," and wrapped in one outer pair of
                                ' quotes, so each label ends up quoted; Ref and Job Date give
                                ' "Ref","Job Date".
                                sw.WriteLine(String.Format("""{0}""", String.Join(""",""", allJobs.ToArray)))
                            End If

                            ' Write each Job to a comma delimited row 
                            For Each TheDispatcherRow As DispatcherDS.JobsRow In dtJobs

                                ' The cancel check and progress report run when RecordCount is 0,
                                ' 1000, 2000 and so on, that is, before the first row and before
                                ' every thousandth after it; with 2500 jobs the label shows 0,
                                ' 1000 and 2000, then 2500 from the report after the loop. A
                                ' cancel request is only seen at the next multiple of 1000.
                                If RecordCount Mod 1000 = 0 Then
                                    If BGW.CancellationPending Then
                                        ExportResults.ResultsMessage = "Export cancelled"
                                        ExportResults.TotalExported = 0
                                        ' The jump to ForceExit runs the Finally block on the way
                                        ' out, which sets TotalExported again from RecordCount, so that is
                                        ' cleared too.
                                        RecordCount = 0
                                        ' The jump also skips the database saves below, so status
                                        ' and export flag changes already made in memory for
                                        ' written rows are not stored.
                                        GoTo ForceExit
                                    End If
                                    BGW.ReportProgress(RecordCount)
                                End If

                                ' Make sure to create a new Dispatcher record each time
                                Dim dispatcherCells As New List(Of String)

                                ' Cells follow the field order in selectedJobs; a field name that
                                ' is not a column of the jobs table makes Item throw, and the
                                ' export then ends in the outer Catch.
                                For Each ColumnName As String In selectedJobs

                                    ' Catch the DBNull issue
                                    If TheDispatcherRow.Item(ColumnName) IsNot DBNull.Value Then
                                        Select Case ColumnName
                                            ' The zone ID is written as the zone's display name
                                            ' from SupportEntities.Zones: 0 gives an empty cell, a
                                            ' known ID gives its name, and an ID with no matching
                                            ' zone, such as 7, gives "<unknown ID> [7]".
                                            Case "jobZonRID"
                                                Dim zoneRID As Integer = TheDispatcherRow.Item(ColumnName)
                                                If zoneRID.Equals(0) Then
                                                    dispatcherCells.Add(String.Empty)
                                                Else
                                                    ' Find takes a one-argument predicate, so
                                                    ' PredicateWrapper carries zoneRID into FindZoneByID
                                                    ' as its second argument; the first zone with that
                                                    ' zonRID is returned, or Nothing if there is none.
                                                    Dim dispatchZone As DispatchGateZone = SupportEntities.Zones.Find(PredicateWrapper(Of DispatchGateZone, Integer).ToPredicate(New PredicateWrapper(Of DispatchGateZone, Integer)(zoneRID, AddressOf FindZoneByID)))
                                                    If dispatchZone IsNot Nothing Then
                                                        dispatcherCells.Add(dispatchZone.zonDisplayName)
                                                    Else
                                                        dispatcherCells.Add(String.Format("<unknown ID> [{0}]", zoneRID))
                                                    End If
                                                End If
                                            Case Else
                                                dispatcherCells.Add(TheDispatcherRow.Item(ColumnName).ToString)
                                        End Select
                                    Else
                                        dispatcherCells.Add(String.Empty)
                                    End If
                                Next

                                ' Every cell is quoted and any double quote inside it is doubled;
                                ' for example the cells 12 and Say "hi" become "12","Say ""hi""".
                                ' The count goes up only after the line has been written.
                                sw.WriteLine(String.Format("""{0}""", String.Join(""",""", dispatcherCells.ConvertAll(Function(c) c.Replace("""", """""")).ToArray)))
                                RecordCount += 1

                                ' Update the status history if necessary
                                If Not FileArguments.UpdateStatus = DispatchGateEnums.JobStatus.None Then

                                    With TheDispatcherRow

                                        ' Update the job record with the new status
                                        .jobSusRID = FileArguments.UpdateStatus
                                        ' One timestamp is used for the status date column,
                                        ' jobDTLatestStatus and the history row, so all three
                                        ' match exactly.
                                        Dim dtNow As Date = ICU.DateNow()

                                        ' Sets the date column that belongs to the new status; a
                                        ' status with no case here leaves these columns unchanged
                                        ' and only gets jobDTLatestStatus and the history row.
                                        Select Case FileArguments.UpdateStatus

                                            Case DispatchGateEnums.JobStatus.NewJob
                                                .jobDTNewJob = dtNow

                                            Case DispatchGateEnums.JobStatus.Dispatch
                                                .jobDTPendingDispatch = dtNow

                                            Case DispatchGateEnums.JobStatus.Received
                                                .jobDTJobReceived = dtNow

                                            ' Declined has no dedicated date column set here.
                                            ' For this status only jobDTLatestStatus and the
                                            ' history row get the time.
                                            Case DispatchGateEnums.JobStatus.Declined

                                            Case DispatchGateEnums.JobStatus.Accepted
                                                .jobDTJobAccepted = dtNow

                                            Case DispatchGateEnums.JobStatus.Started
                                                .jobDTJobStarted = dtNow

                                            Case DispatchGateEnums.JobStatus.Complete
                                                .jobDTJobComplete = dtNow

                                            Case DispatchGateEnums.JobStatus.Closed
                                                .jobDTJobClosed = dtNow

                                        End Select

                                        .jobDTLatestStatus = dtNow

                                        ' Each updated job gets its own history row, linked
                                        ' through jobJobRID, carrying the new status and a reason
                                        ' that names the logged-in user.
                                        Dim drStatus = dtUpdateStatusHistory.NewStatusHistoryRow

                                        With drStatus
                                            .sthDTStatus = dtNow
                                            .sthJobRID = TheDispatcherRow.jobJobRID
                                            .sthReason = ICU.FormatEx("{0} user exported and updated status", 255, LoggedInUser.Name)
                                            .sthSusRID = FileArguments.UpdateStatus
                                        End With

                                        dtUpdateStatusHistory.AddStatusHistoryRow(drStatus)

                                    End With

                                End If

                                ' Check if the UpdateAs option was set to flag the jobs as
                                ' Exported, then apply it here
                                If FileArguments.UpdateAsExported Then
                                    ' The value 2 takes the job out of the IN (0,1) filter used
                                    ' above, so later exports no longer pick it up; this is
                                    ' independent of the status update.
                                    TheDispatcherRow.jobExportStatus = 2

                                End If
                            Next

                            ' The file is closed before any database work, so the CSV is complete
                            ' on disk even if the saves below fail.
                            sw.Close()

                            ' GetChanges returns Nothing when no history rows were added, which
                            ' happens when no update status was chosen or no rows were written.
                            Dim dtChanged As DispatcherDS.StatusHistoryDataTable = dtUpdateStatusHistory.GetChanges

                            If dtChanged IsNot Nothing Then

                                LogMessage("Export Jobs inserting status history ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

                                Using taStatusHistory As New DispatcherDSTableAdapters.StatusHistoryTableAdapter
                                    ' Connection
                                    taStatusHistory.Connection = DispatcherConn

                                    ' Reset because the count may still hold retries from the jobs
                                    ' fill above.
                                    tryCount = 0

                                    Do

                                        Try

                                            ' History is saved before the jobs. If
                                            ' HandledException gives up here, the loop simply
                                            ' ends, so the export goes on to update the jobs and
                                            ' still reports success; the jobs update below
                                            ' rethrows instead.
                                            taStatusHistory.Update(dtUpdateStatusHistory)

                                            Exit Do

                                        Catch ex As Exception

                                            tryCount += 1

                                            If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tryCount) Then
                                                Continue Do
                                            Else
                                                Exit Do
                                            End If

                                        End Try

                                    Loop

                                End Using

                            End If

                            ' Get the changes to the Dispatcher jobs table
                            ' and only update those records
                            Dim dtJobsChanged As DispatcherDS.JobsDataTable = dtJobs.GetChanges

                            ' At least one update has been made
                            If dtJobsChanged IsNot Nothing Then

                                LogMessage("Export Jobs updating job records ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

                                ' Update the changes to the database
                                tryCount = 0

                                Do

                                    Try

                                        ' The whole table is passed, but the adapter sends only
                                        ' rows whose state has changed; a final failure is
                                        ' rethrown to the outer Catch, which adds its message to
                                        ' ErrorMessage.
                                        taJobs.Update(dtJobs)
                                        Exit Do

                                    Catch ex As Exception

                                        tryCount += 1

                                        If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tryCount) Then
                                            Continue Do
                                        Else
                                            Throw
                                        End If

                                    End Try

                                Loop

                            End If

                            ' A last report gives the exact count, because the report inside the
                            ' loop only fires at multiples of 1000.
                            BGW.ReportProgress(RecordCount)
                            With ExportResults
                                ' FilePath is set only here, so it stays empty when no jobs
                                ' matched, after a cancellation or on an error.
                                .FilePath = FileArguments.ExportFileName
                                .ResultsMessage = "Export completed successfully"
                            End With
                        End Using
                    End If

                End Using

            End If

            ' Jumps past the Catch; the Finally block still runs first and records the elapsed
            ' time and RecordCount.
            GoTo ForceExit

        Catch ex As Exception

            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            ' The error is stored in ErrorMessage rather than rethrown, so RunWorkerCompleted
            ' reports the failure as " with errors" through the normal result path.
            ExportResults.ErrorMessage &= " " & ex.Message

        Finally

            TheStopWatch.Stop()
            ' Milliseconds become seconds with two decimals; for example 1234 ms gives "1.23".
            ExportResults.TimeElapsed = (TheStopWatch.ElapsedMilliseconds / 1000).ToString("0.00")
            ' Set in Finally so every exit, including an error partway through, reports how many
            ' rows were written.
            ExportResults.TotalExported = RecordCount

        End Try

ForceExit:

        ' Every path through DoWork hands its result object to RunWorkerCompleted here.
        e.Result = ExportResults

    End Sub

    ' ########################################################################################################################################
    Private Sub bgwExport_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwExport.ProgressChanged
        ' ########################################################################################################################################

        Try

            ' ProgressPercentage carries the record count passed to ReportProgress, not a
            ' percentage.
            Me.SetExportProcessLabelText(String.Format("{0} records read and exported.", e.ProgressPercentage))

        Catch ex As Exception

            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

    ' ########################################################################################################################################
    Private Sub bgwExport_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwExport.RunWorkerCompleted
        ' ########################################################################################################################################

        Dim ExportResult As ExportClientsResult
        Dim strExportResult As String
        Dim sbResultsMessage As StringBuilder
        Dim exportedTo As String
        Dim originalFileName As String
        Dim showInfoResult As DispatchGateEnums.DispatchGateDialogResult

        Try

            ' A result of Nothing goes to the Else branch, which tells the user the results could
            ' not be read.
            ExportResult = TryCast(e.Result, ExportClientsResult)

            If ExportResult IsNot Nothing Then

                sbResultsMessage = New StringBuilder

                ' Get extra messages about the export
                If sbResultsMessage.ToString.Length > 0 Then
                    ExportResult.ResultsMessage = ICU.NewLine(2) & sbResultsMessage.ToString.Trim
                End If

                ' A user cancellation arrives from DoWork as ResultsMessage "Export cancelled"
                ' with TotalExported 0, so it is shown through the normal message path below.
                If e.Error IsNot Nothing Then

                    ' Show the exception message when it has errored
                    ExportResult.ResultsMessage = "Export error : " & e.Error.Message & " " & ExportResult.ResultsMessage
                    LogMessage(e.Error.Message & " (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)

                ElseIf e.Cancelled Then

                    ExportResult.ResultsMessage = "Export cancelled. " & ExportResult.ResultsMessage

                End If

                ' Check if there is an error message to show when the
                ' export has completed
                strExportResult = String.Empty

                ' Any text in ErrorMessage, which DoWork fills from a caught exception, adds "
                ' with errors" to the summary line.
                If Not ExportResult.ErrorMessage.Length = 0 Then

                    LogMessage("Export Jobs Error : " & ExportResult.ErrorMessage & " (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Debug)
                    strExportResult = " with errors"

                End If
                ' Example: a count of 1 gives "1 record exported to [path]" and 3 gives "3 records
                ' exported to [path]"; a count of 0 replaces the whole line with "No export file
                ' was created."
                exportedTo = String.Format("{0} record{1} exported to [{2}]{3}", ExportResult.TotalExported, IIf(ExportResult.TotalExported = 1, "", "s"), ExportResult.FilePath, strExportResult)
                originalFileName = String.Format("Elasped time {0} seconds.", ExportResult.TimeElapsed)
                If ExportResult.TotalExported.Equals(0) Then
                    exportedTo = "No export file was created."
                End If

                ' Format the text for the label control
                strExportResult = String.Format("{0}{2}{1}", exportedTo, originalFileName, vbCrLf)

                ' Line breaks are replaced with spaces so each log entry stays on one line.
                LogMessage("Export Jobs completed : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, strExportResult.Replace(vbCrLf, " "))
                LogMessage("Export Jobs result : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, ExportResult.ResultsMessage.Replace(vbCrLf, " ").Trim)

                ' Change the label to show the current status
                Me.SetExportProcessLabelText(strExportResult & vbCrLf & ExportResult.ResultsMessage)

                ' Display a message box to show the results
                showInfoResult = DispatchGateInfoBox.Show(strExportResult, ExportResult.ResultsMessage, My.Resources.Resources.information, ProductTitle, "Close", "Open", String.IsNullOrEmpty(ExportResult.FilePath))

                ' Button2 is the second button, "Open", hidden when no file was written. It opens
                ' the exported file with the program registered for its file type.
                If showInfoResult = DispatchGateEnums.DispatchGateDialogResult.Button2 Then

                    ' Open the exported file
                    System.Diagnostics.Process.Start(ExportResult.FilePath)

                End If

            Else

                LogMessage("Export Jobs results could not be read, result returned as [Nothing] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                Me.SetExportProcessLabelText("Export has finished but results could not be read.")
                MessageBox.Show("Export has finished but results could not be read.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Catch ex As Exception

            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        Finally

            ' Runs on every path, so the export controls come back on after success, a
            ' cancellation or an error.
            Me.bgwExport.Dispose()
            EnableExportControls(True)

        End Try

    End Sub

    ' ########################################################################################################################################
    Private Function FindZoneByID(ByVal obj As DispatchGateZone, ByVal argument As Integer) As Boolean
        ' ########################################################################################################################################

        If obj.zonRID.Equals(argument) Then
            ' Matches a zone on zonRID only; DoWork uses it as the predicate behind Zones.Find.
            Return True
        Else
            Return False
        End If

    End Function

    ' ########################################################################################################################################
    Private Sub SetExportProcessLabelText(ByVal text As String)
        ' ########################################################################################################################################

        ' Set the progress label control
        Me.lblExportProgress.Text = text
        ' Empty text hides the label rather than leaving a blank gap.
        Me.lblExportProgress.Visible = (text.Length > 0)

    End Sub

    ' ########################################################################################################################################
    Private Sub EnableExportControls(ByVal enabled As Boolean)
        ' ########################################################################################################################################

        ' Set which buttons are enabled or disabled to prevent any actions while the export process is running
        Me.btnExport.Enabled = enabled
        Me.btnReset.Enabled = enabled
        ' Disabling the group boxes also disables the grid and option controls inside them, so
        ' field positions and options cannot change while DoWork reads them.
        Me.grpExportFieldPositions.Enabled = enabled
        Me.grpSelectJobsExportOptions.Enabled = enabled

    End Sub

    ' ########################################################################################################################################
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' ########################################################################################################################################

        ' Check to see if the export process has finished before we can close this form
        If Me.bgwExport.IsBusy Then

            LogMessage("Jobs export still running prompting user to continue or cancel ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            ' Answering Yes only requests cancellation, which DoWork notices at its next check on
            ' a multiple of 1000 rows; the form stays open, so the user closes it again once the
            ' export has stopped. Answering No leaves the export running.
            If MessageBox.Show("The export is still in progress, do you want to stop the export?", My.Application.Info.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                LogMessage("User is stoping the jobs export ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

                ' Cancel the export process
                Me.bgwExport.CancelAsync()

            End If

        Else

            LogMessage("Closing Export Jobs ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            ' The exports process has finished then close the form
            Me.Close()

        End If

    End Sub

    ' ########################################################################################################################################
    Private Sub cboExportStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExportStatus.SelectedIndexChanged
        ' ########################################################################################################################################
        Try

            Dim cbo As ComboBox = TryCast(sender, ComboBox)

            If cbo IsNot Nothing Then
                ' SelectedValue is the susRID of the chosen status; a value above 0 allows an
                ' export, and anything else clears and disables the update options and the export
                ' button.
                If cbo.SelectedValue > 0 Then
                    Me.cboUpdateStatus.Enabled = True
                    Me.chkUpdateAsExported.Enabled = True
                    Me.btnExport.Enabled = True
                Else
                    ' The update options are cleared as well as disabled, so a choice the user can
                    ' no longer see cannot carry into the next export.
                    Me.cboUpdateStatus.SelectedValue = 0
                    Me.cboUpdateStatus.Enabled = False
                    Me.chkUpdateAsExported.Checked = False
                    Me.chkUpdateAsExported.Enabled = False
                    Me.btnExport.Enabled = False
                End If
            End If

        Catch ex As Exception

            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

    ' ########################################################################################################################################
    Private Sub LoadToolTips()
        ' ########################################################################################################################################

        ' Add the tooltips for each control on the form
        With Me.ttExportJobs

            .SetToolTip(Me.cboExportStatus, "Select the status of the jobs to be exported.")
            .SetToolTip(Me.cboUpdateStatus, "Select the status of the jobs will be updated to after they are exported.")
            .SetToolTip(Me.chkUpdateAsExported, "Set this option to update the jobs as exported, once updated the jobs will no longer be available to export.")
            .SetToolTip(Me.btnReset, "Reset all Field Column Postions to 0.")
            .SetToolTip(Me.btnClose, "Close the form.")
            .SetToolTip(Me.btnExport, "Click to set the export file location and export the jobs.")

        End With

    End Sub

    ' ########################################################################################################################################
    Private Function CheckRowsSelected() As Boolean
        ' ########################################################################################################################################

        Dim ImportBtn As Boolean

        ' Make sure at least one field is entered with a column index
        For Each TheRowSelected As GridEXRow In Me.gexJobsFieldPositions.GetRows

            ' Stops at the first row with a position above 0; an empty grid, or positions that are
            ' all 0 or blank (stored as 0 by UpdatingCell), gives False, and btnExport_Click then
            ' asks the user to select a field.
            If TheRowSelected.Cells.Item("iedFileIndex").Value > 0 Then
                ImportBtn = True
                Exit For
            End If

        Next

        Return ImportBtn

    End Function

End Class
