' Lets the user choose which client fields go into an export and in what column order, then writes
' the matching Clients records to a quoted CSV file on a background worker. Load fills a grid with
' the definition rows for type ID 2 and the "Clients" custom labels. Grid edits are saved through
' UpdateDataRetainPosition, which calls UpdatePositionDataChanges. The Export button saves, checks
' that some field has a positive file index, asks for a file name and starts the worker. DoWork
' builds a SELECT from the definitions and writes the file, and RunWorkerCompleted reports the
' outcome and re-enables the controls.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.IO
Imports System.Text

Public Class frmExportClients

    ''' <summary>
    ''' Labels for the "Clients" fields, filled once in Load and searched by GetLabelByFieldName as
    ''' each grid row loads.
    ''' </summary>
    Private dtZenveraCustomLabels As New ZenveraLibDS.zenveraCustomLabelsDataTable
    ''' <summary>
    ''' Kept for the life of the form because saving, resetting and the worker's field query all go
    ''' through this one adapter.
    ''' </summary>
    Private taZenveraImportExport As Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraImportExportDefTableAdapter
    ''' <summary>
    ''' The grid's data source; UpdatePositionDataChanges reads its pending edits with GetChanges
    ''' before writing them back.
    ''' </summary>
    Private dtZenveraImportExport As ZenveraLibDS.zenveraImportExportDefDataTable

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below attach; cancellation and progress reporting
    ''' are switched on in btnExport_Click just before each run.
    ''' </summary>
    Private WithEvents bgwExport As BackgroundWorker = New BackgroundWorker

    ''' <summary>
    ''' A close is refused while the worker is running, so the user must wait or use the Close
    ''' button, which offers to cancel the export instead.
    ''' </summary>
    Private Sub frmExportClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bgwExport.IsBusy Then
            MessageBox.Show("The export is still in progress, please wait for it to complete before closing the form or use the Close button.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Cancel = True
        Else
            LogMessage("Export Clients closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, e.CloseReason.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Each failure raises retryAttempts and the whole load is repeated while HandledException
    ''' returns True; when it returns False the loop ends and the grid may be left unbound.
    ''' </summary>
    Private Sub frmExportClients_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim retryAttempts As Integer
        While (True)
            Try
                LogMessage("Export Clients loading ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                LoadToolTips()

                ' The label adapter is disposed once filled because the labels are only read after
                ' this, while the definition adapter stays in a field for later saves.
                Using taZenveraCustomLabels As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraCustomLabelsTableAdapter
                    taZenveraCustomLabels.Connection = ZenveraLibConn
                    dtZenveraCustomLabels = New ZenveraLibDS.zenveraCustomLabelsDataTable
                    taZenveraCustomLabels.FillBy(dtZenveraCustomLabels, "Clients")
                End Using

                taZenveraImportExport = New ZenveraLibDSTableAdapters.zenveraImportExportDefTableAdapter

                taZenveraImportExport.Connection = ZenveraLibConn
                dtZenveraImportExport = New ZenveraLibDS.zenveraImportExportDefDataTable

                ' Type ID 2 is used by the save, reset and export queries as well, so all of them
                ' must stay on the same value.
                taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 2)

                ' These two columns are filled in LoadingRow rather than read from the table, and
                ' they get the no-edit color.
                Me.gexClientFieldPositions.RootTable.Columns("DisplayName").CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
                Me.gexClientFieldPositions.RootTable.Columns("CustomLabel").CellStyle.BackColor = DEFAULT_NOEDIT_COLOR

                Me.gexClientFieldPositions.DataSource = dtZenveraImportExport

                Exit While
            Catch ex As Exception
                retryAttempts += 1
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, retryAttempts) Then
                    Continue While
                Else
                    Exit While
                End If
            End Try
        End While
    End Sub

    ''' <summary>
    ''' Grid errors are logged as critical, and the grid's own error dialog is suppressed.
    ''' </summary>
    Private Sub gexClientFieldPositions_Error(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ErrorEventArgs) Handles gexClientFieldPositions.Error
        LogMessage(e.ErrorMessage & " (" & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
        LogException(e.Exception, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        e.DisplayErrorMessage = False
    End Sub

    ''' <summary>
    ''' Saving when focus leaves the grid writes the position edits to the database before the user
    ''' moves on to another control.
    ''' </summary>
    Private Sub gexClientFieldPositions_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexClientFieldPositions.Leave
        UpdateDataRetainPosition()
    End Sub

    ''' <summary>
    ''' Only record rows get the computed cells. For example, an iedDBDisplayName of "Company
    ''' (Clients)" is shown as "Company".
    ''' </summary>
    Private Sub gexClientFieldPositions_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexClientFieldPositions.LoadingRow
        If e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
            e.Row.Cells("CustomLabel").Value = GetLabelByFieldName(e.Row.Cells("iedDBFldName").Value)
            e.Row.Cells("DisplayName").Value = e.Row.Cells("iedDBDisplayName").Value().ToString.Replace(" (Clients)", "")
        End If
    End Sub

    ''' <summary>
    ''' A cleared file index is stored as 0 rather than DBNull, so it reads as "not exported", the
    ''' same value the Reset button writes.
    ''' </summary>
    Private Sub gexClientFieldPositions_UpdatingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles gexClientFieldPositions.UpdatingCell
        If e.Column.Key.Equals("iedFileIndex") Then
            If e.Value Is DBNull.Value Then
                e.Value = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the trimmed label of the first row whose fsrFieldName matches and whose field name
    ''' and label are both non-null. If no row qualifies, it returns an empty string. The field name
    ''' is placed inside single quotes in the DataTable filter expression.
    ''' </summary>
    Private Function GetLabelByFieldName(ByVal fieldName As String) As String
        Dim selector As String = String.Format("fsrFieldName = '{0}'", fieldName)
        Dim drCustomLabel As ZenveraLibDS.zenveraCustomLabelsRow

        For Each dRow As DataRow In dtZenveraCustomLabels.Select(selector)
            drCustomLabel = CType(dRow, ZenveraLibDS.zenveraCustomLabelsRow)

            If Not drCustomLabel.IsfsrFieldNameNull AndAlso Not drCustomLabel.IsflbFieldLabelNull Then
                Return drCustomLabel.flbFieldLabel.Trim()
            End If
        Next

        Return String.Empty
    End Function

    ''' <summary>
    ''' The order matters here: pending edits are saved first, the field check runs next, and only
    ''' then are the controls disabled and the worker started.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Try
            'Ensure the selected fields get saved
            UpdateDataRetainPosition()

            If CheckRowsSelected() Then
                With bgwExport
                    If .IsBusy Then
                        MessageBox.Show("The Clients Export is already running. Please wait until it has completed to start another export.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        ' The controls are disabled before the dialog opens. They are enabled
                        ' again here if the dialog is cancelled, or by RunWorkerCompleted after a
                        ' run.
                        EnableExportControls(False)

                        .WorkerSupportsCancellation = True
                        .WorkerReportsProgress = True

                        ' The suggested name follows the pattern Clients_yyyyMMdd_HHmmss.csv
                        ' inside ExportDir, so each run offers a new file name.
                        Dim exportFileName As String = Path.Combine(ExportDir.FullName, String.Format("Clients_{0}.csv", Date.Now.ToString("yyyyMMdd_HHmmss")))
                        Using saveFileDialog As New SaveFileDialog
                            saveFileDialog.FileName = exportFileName
                            saveFileDialog.InitialDirectory = ExportDir.FullName
                            saveFileDialog.Title = "Export Client List"
                            saveFileDialog.Filter = "CSV (Comma delimited)|*.csv|Text Files (*.txt)|*.txt"
                            If saveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                exportFileName = saveFileDialog.FileName
                                ' The chosen path reaches DoWork through the argument object, so
                                ' the worker thread does not touch the dialog.
                                Dim arguments As New ExportClientsArguments(exportFileName)
                                .RunWorkerAsync(arguments)
                            Else
                                EnableExportControls(True)
                            End If
                        End Using
                    End If
                End With
            Else
                MessageBox.Show("Please select at least one field to export.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Commits any cell still being edited, then writes to the database only when GetChanges
    ''' returns rows. After writing, it refills from the database so the table holds the saved state
    ''' with no pending changes. Failures are retried while HandledException returns True.
    ''' </summary>
    Private Sub UpdatePositionDataChanges()
        Dim retryAttempts As Integer
        While (True)
            Try
                LogMessage("Updating data changes ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                'This will finish any in edit fields and add to datatable if about to click verify
                Me.gexClientFieldPositions.UpdateData()

                Dim dtChanges As ZenveraLibDS.zenveraImportExportDefDataTable = CType(dtZenveraImportExport.GetChanges(), ZenveraLibDS.zenveraImportExportDefDataTable)

                If dtChanges IsNot Nothing AndAlso dtChanges.Rows.Count > 0 Then
                    'check if any changes to update
                    taZenveraImportExport.Update(dtZenveraImportExport)
                    taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 2)
                End If
                Exit While
            Catch ex As Exception
                retryAttempts += 1
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, retryAttempts) Then
                    Continue While
                Else
                    Exit While
                End If
            End Try
        End While
    End Sub

    ''' <summary>
    ''' The grid's scroll position and first visible row are recorded before the save and refill,
    ''' then restored in Finally, so the user keeps their place even when the save throws.
    ''' </summary>
    Private Sub UpdateDataRetainPosition()
        Dim verticalScrollPos As Integer = 0
        Dim startPosition As Integer = 0

        Try
            'This will finish any in edit fields and add to datatable if about to be sorted
            verticalScrollPos = Me.gexClientFieldPositions.VerticalScrollPosition
            startPosition = Me.gexClientFieldPositions.FirstRow
            UpdatePositionDataChanges()
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        Finally
            Me.gexClientFieldPositions.VerticalScrollPosition = verticalScrollPos
            Me.gexClientFieldPositions.FirstRow = startPosition
        End Try
    End Sub

    ''' <summary>
    ''' Sets the file index to zero for every type-2 definition in the database, then refills the
    ''' table. Unsaved grid edits are not written first. The count returned is nullable, so a
    ''' missing value is logged as 0.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim retryAttempts As Integer
        While (True)
            Try
                Dim result As Integer? = taZenveraImportExport.UpdateFileIndexToZeroByIetRID(2)
                LogMessage("Reset Export Clients file index to zero affected {1} rows ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, result.GetValueOrDefault)
                taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 2)
                Exit While
            Catch ex As Exception
                retryAttempts += 1
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, retryAttempts) Then
                    Continue While
                Else
                    Exit While
                End If
            End Try
        End While
    End Sub

#Region " Background Process "

    ''' <summary>
    ''' Runs on the worker thread. It reads the definition rows, builds the column list and headers,
    ''' fills a DataTable from the Clients table, and writes one quoted CSV line per row. Exceptions
    ''' are caught here, so failures travel back in result.ErrorMessage, and Finally always fills in
    ''' the timing and record count before e.Result is set.
    ''' </summary>
    Private Sub bgwExport_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwExport.DoWork
        Dim result As New ExportClientsResult
        Dim currentRecord As Integer
        Dim sw As New Stopwatch

        Try
            Dim bgw As BackgroundWorker = TryCast(sender, BackgroundWorker)
            If bgw IsNot Nothing Then
                sw.Start()

                Dim exportFileName As String = DirectCast(e.Argument, ExportClientsArguments).ExportFileName
                Dim dataHeader As New List(Of String)
                Dim exportSQL As StringBuilder = New StringBuilder("SELECT ")
                ' This counter is separate from the one for the Clients query, so each query gets
                ' its own run of retries.
                Dim ierAttempts As Integer

                'Get a list of the import export fields
                Using dtImportExport As New ZenveraLibDS.zenveraImportExportDefDataTable
                    While (True)
                        Try

                            taZenveraImportExport.FillByIetRIDSelectedFields(dtImportExport, 2)
                            Exit While
                        Catch ex As Exception
                            ierAttempts += 1
                            If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, ierAttempts) Then
                                Continue While
                            Else
                                Exit While
                            End If
                        End Try
                    End While

                    'Create SQL and Datatable that export view is based on
                    For Each importExportRow As ZenveraLibDS.zenveraImportExportDefRow In dtImportExport
                        ' The header is the field label when it is non-empty, otherwise the
                        ' display name without "(Clients)", otherwise an empty string. For
                        ' example, a null label with the display name "Phone (Clients)" gives the
                        ' header "Phone".
                        If Not importExportRow.IsiedFieldLabelNull AndAlso Not String.IsNullOrEmpty(importExportRow.iedFieldLabel) Then
                            dataHeader.Add(importExportRow.iedFieldLabel.Trim)
                        ElseIf Not importExportRow.IsiedDBDisplayNameNull Then
                            dataHeader.Add(importExportRow.iedDBDisplayName.Replace("(Clients)", "").Trim)
                        Else
                            dataHeader.Add("")
                        End If

                        ' Columns are added in the order the definition query returns them, so the
                        ' header and the data columns line up one to one.
                        exportSQL.AppendFormat("{0}, ", importExportRow.iedDBFldName)
                    Next
                End Using

                ' Drops the trailing ", " left by the loop, so "SELECT cliCompany, cliPhone, "
                ' becomes "SELECT cliCompany, cliPhone".
                exportSQL.Remove(exportSQL.Length - 2, 2)
                exportSQL.Append(" FROM Clients")
                exportSQL.Append(" ORDER BY cliCompany, cliClientRID")

                LogMessage("Export Clients SQL [" & exportSQL.ToString & "] (" & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Debug)
                LogMessage("Export Clients to [" & exportFileName & "] (" & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Debug)

                Dim dtExportInfo As New DataTable
                dtExportInfo.Locale = System.Globalization.CultureInfo.InvariantCulture

                ' Uses its own OleDb connection built from DispatcherConn's connection string.
                ' After a failure it closes the connection before retrying; when HandledException
                ' returns False, the exception is rethrown to the outer Catch.
                Using oleDbConn As New OleDbConnection(DispatcherConn.ConnectionString)
                    Dim oleDbAdapter As OleDbDataAdapter = New OleDbDataAdapter(exportSQL.ToString, oleDbConn)

                    Dim retryAttempts As Integer
                    While (True)
                        Try
                            oleDbConn.Open()

                            oleDbAdapter.Fill(dtExportInfo)
                            oleDbConn.Close()
                            Exit While
                        Catch ex As Exception
                            If oleDbConn.State <> ConnectionState.Closed Then
                                oleDbConn.Close()
                            End If
                            retryAttempts += 1
                            If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, retryAttempts) Then
                                Continue While
                            Else
                                Throw
                            End If
                        End Try
                    End While
                End Using

                ' When no rows come back, no file is written and FilePath stays unset, which hides
                ' the Open button in the completion dialog.
                If dtExportInfo.Rows.Count < 1 Then
                    result.ResultsMessage = "No records were found with the current selection criteria"
                Else
                    Dim fiExcportFile As New FileInfo(exportFileName)

                    If Not fiExcportFile.Directory.Exists Then fiExcportFile.Directory.Create()

                    ' Passing False overwrites any existing file at this path instead of appending
                    ' to it.
                    Using swExport As New StreamWriter(exportFileName, False)
                        ' Every value is wrapped in double quotes and joined with ",", so the
                        ' headers Company and Phone are written as "Company","Phone".
                        If dataHeader IsNot Nothing Then swExport.WriteLine(String.Format("""{0}""", String.Join(""",""", dataHeader.ToArray)))

                        For Each drExportRow As DataRow In dtExportInfo.Rows
                            'Check that not cancel pending and report progress every 1000 records
                            If currentRecord Mod 1000 = 0 Then
                                If bgw.CancellationPending Then
                                    result.ResultsMessage = "Export cancelled"
                                    result.TotalExported = 0
                                    currentRecord = 0

                                    ' Exit Try jumps to Finally, and the Using block disposes the
                                    ' writer. FilePath stays unset, and TotalExported ends as 0
                                    ' because currentRecord was reset; rows already written stay
                                    ' in the file.
                                    Exit Try
                                Else
                                    ' The record count is sent in the percentage argument, and
                                    ' ProgressChanged displays it as a count, not a percentage.
                                    bgw.ReportProgress(currentRecord)
                                End If
                            End If

                            Dim dataTableLine As New List(Of String)

                            For Each dataTableColumn As DataColumn In dtExportInfo.Columns
                                If drExportRow(dataTableColumn.ColumnName) IsNot DBNull.Value Then
                                    ' Embedded quotes are doubled, so 12" Pipe is written as "12""
                                    ' Pipe", and a DBNull value is written as "".
                                    dataTableLine.Add(drExportRow(dataTableColumn.ColumnName).ToString.Replace("""", """"""))
                                Else
                                    dataTableLine.Add(String.Empty)
                                End If
                            Next

                            swExport.WriteLine(String.Format("""{0}""", String.Join(""",""", dataTableLine.ToArray)))

                            currentRecord += 1
                        Next

                        swExport.Close()
                        ' A final report after the loop makes the label show the full count rather
                        ' than the last multiple of 1000.
                        bgw.ReportProgress(currentRecord)

                        With result
                            .FilePath = exportFileName
                            .ResultsMessage = "Export completed successfully"
                        End With
                    End Using
                End If
            End If
        Catch ex As Exception
            ' Exception messages are appended to ErrorMessage, and RunWorkerCompleted then adds "
            ' with errors" to its summary.
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            result.ErrorMessage = result.ErrorMessage & " " & ex.Message
        Finally
            sw.Stop()
            ' Milliseconds are converted to seconds with two decimals; for example, 2340 ms gives
            ' "2.34".
            result.TimeElapsed = (sw.ElapsedMilliseconds / 1000).ToString("0.00")
            ' The count is taken from currentRecord on every path, so it is the number of rows
            ' actually written, or 0 after a cancel.
            result.TotalExported = currentRecord
        End Try

        e.Result = result
    End Sub

    Private Sub bgwExport_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwExport.ProgressChanged
        Try
            ' ProgressPercentage carries the raw record count sent by DoWork.
            SetExportProcessLabelText(String.Format("{0} records read and exported.", e.ProgressPercentage))
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork ends. It builds a summary from the result and prefixes it
    ''' when the worker reported an error or a cancellation. It then shows the info box, and Finally
    ''' re-enables the controls.
    ''' </summary>
    Private Sub bgwExport_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwExport.RunWorkerCompleted
        Try
            Dim result As ExportClientsResult = TryCast(e.Result, ExportClientsResult)
            If result IsNot Nothing Then
                Dim sbExportWarnings As New StringBuilder()

                If sbExportWarnings.ToString.Length > 0 Then result.ResultsMessage = ICU.NewLine(2) & sbExportWarnings.ToString.Trim

                If e.Error IsNot Nothing Then
                    result.ResultsMessage = "Export error : " & e.Error.Message & " " & result.ResultsMessage
                    LogMessage(e.Error.Message & " (" & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
                ElseIf e.Cancelled Then
                    result.ResultsMessage = "Export cancelled. " & result.ResultsMessage
                End If

                Dim errorMessage As String = String.Empty
                If result.ErrorMessage.Length > 0 Then
                    LogMessage("Export Clients Error : " & result.ErrorMessage & " (" & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Debug)
                    errorMessage = " with errors"
                End If

                ' IIf adds "s" to "record" unless the total is exactly 1, giving "1 record
                ' exported to …" but "5 records exported to …".
                Dim exportMessage As String = String.Format("{0} record{1} exported to {2}{3}.", result.TotalExported, IIf(result.TotalExported = 1, "", "s"), result.FilePath, errorMessage)
                Dim timingMessage As String = String.Format("Elasped time {0} seconds.", result.TimeElapsed)
                ' Format positions {0}{2}{1} put the newline between the export line and the
                ' timing line.
                Dim results As String = String.Format("{0}{2}{1}", exportMessage, timingMessage, vbNewLine)

                LogMessage("Export Clients completed : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, results.Replace(vbNewLine, " "))
                LogMessage("Export Clients result : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, result.ResultsMessage.Replace(vbNewLine, " ").Trim)

                SetExportProcessLabelText(results & vbNewLine & result.ResultsMessage)

                ' Button2 is the "Open" button, which opens the file with the program
                ' associated with it. It is hidden when no file was written.
                Dim fileAction As DispatchGateEnums.DispatchGateDialogResult = DispatchGateInfoBox.Show(results, result.ResultsMessage, My.Resources.information, ProductTitle, "Close", "Open", String.IsNullOrEmpty(result.FilePath))

                ' Button2 opens the exported file with the program associated with its extension.
                If fileAction = DispatchGateEnums.DispatchGateDialogResult.Button2 Then
                    Process.Start(result.FilePath)
                End If
            Else
                LogMessage("Export Clients results could not be read, result returned as [Nothing] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                SetExportProcessLabelText("Export has finished but results could not be read.")
                MessageBox.Show("Export has finished but results could not be read.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        Finally
            Me.bgwExport.Dispose()
            EnableExportControls(True)
        End Try
    End Sub

    ''' <summary>
    ''' The label is hidden whenever the text is empty.
    ''' </summary>
    Private Sub SetExportProcessLabelText(ByVal text As String)
        Me.lblExportProgress.Text = text
        Me.lblExportProgress.Visible = text.Length > 0
    End Sub

    ''' <summary>
    ''' Disables the Export and Reset buttons and the field group together, so the definitions
    ''' cannot change while an export is running.
    ''' </summary>
    Private Sub EnableExportControls(ByVal enabled As Boolean)
        Me.btnExport.Enabled = enabled
        Me.btnReset.Enabled = enabled
        Me.grpExportFieldPositions.Enabled = enabled
    End Sub

#End Region
    ''' <summary>
    ''' While an export runs, this only requests cancellation and leaves the form open; DoWork sees
    ''' the request at its next 1000-record check. Otherwise it closes the form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If bgwExport.IsBusy Then
            LogMessage("Client export still running prompting user to continue or cancel ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)

            If MessageBox.Show("The export is still in progress, do you want to stop the export?", My.Application.Info.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                LogMessage("User is stoping the client export ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                bgwExport.CancelAsync()
            End If
        Else
            LogMessage("Closing Export Clients ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            Me.Close()
        End If
    End Sub

    Private Sub LoadToolTips()
        With ttExportClients
            .SetToolTip(Me.btnReset, "Reset all Field Column Postions to 0.")
            .SetToolTip(Me.btnClose, "Close the form.")
            .SetToolTip(Me.btnExport, "Click to set the export file location and export the jobs.")
        End With
    End Sub

    ''' <summary>
    ''' Returns True as soon as any grid row has a file index above 0. It relies on UpdatingCell
    ''' turning blank indexes into 0 and on the save in btnExport_Click running first.
    ''' </summary>
    Private Function CheckRowsSelected() As Boolean
        For Each gexRow As Janus.Windows.GridEX.GridEXRow In Me.gexClientFieldPositions.GetRows()
            If gexRow.Cells("iedFileIndex").Value > 0 Then
                Return True
            End If
        Next

        Return False
    End Function
End Class
