' Imports a delimited client list into the Clients table of the database reached through
' DispatcherConn, after the user maps file columns to client fields. Picking a file loads a
' preview grid and the row table that the import reads. The field-position grid edits the ietRID 1
' rows of zenveraImportExportDef, and those edits are written back to the database before an
' import starts. The import runs on a BackgroundWorker: it reloads the selected fields from the
' database, builds one parameterised INSERT per data row and reports counts through a shared
' ImportClientsResult. On completion the form shows the counts, writes a results log to ImportDir
' and re-enables the controls it disabled at the start.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports Janus.Windows.GridEX
Imports Janus.Windows.EditControls

Public Class frmImportClients

#Region "Member variables"
    ''' <summary>
    ''' Rows parsed from the chosen file, as returned by LoadPreview. DoWork reads each row by
    ''' zero-based column, so this table must be filled before an import can start.
    ''' </summary>
    Private dataImportClients As DataTable
    ''' <summary>
    ''' Table that LoadPreview fills for the preview grid. The position check in btnImport_Click
    ''' reads the preview grid's column count rather than this table.
    ''' </summary>
    Private dataPreview As DataTable
    ''' <summary>
    ''' Custom label rows for the "Clients" group, filled on load and searched by
    ''' GetLabelByFieldName for each grid row.
    ''' </summary>
    Private dtZenveraCustomLabels As New ZenveraLibDS.zenveraCustomLabelsDataTable
    ''' <summary>
    ''' One adapter shared by load, save, reset and the background import, all working on ietRID 1
    ''' rows. Its Connection is set in Load, so Load must succeed before any of the others can run.
    ''' </summary>
    Private taZenveraImportExport As ZenveraLibDSTableAdapters.zenveraImportExportDefTableAdapter
    ''' <summary>
    ''' Position definitions bound to gexClientFieldPositions. Edits to iedFileIndex stay here until
    ''' UpdatePositionDataChanges writes them to the database.
    ''' </summary>
    Private dtZenveraImportExport As ZenveraLibDS.zenveraImportExportDefDataTable
    ''' <summary>
    ''' Declared WithEvents so the DoWork, ProgressChanged and RunWorkerCompleted handlers below
    ''' attach to it. Its IsBusy flag blocks closing the form and starting a second run.
    ''' </summary>
    Private WithEvents bgwImport As New BackgroundWorker
#End Region 'Member variables

#Region "Form Event Handlers"
    ''' <summary>
    ''' Lets the user pick an import file and loads its preview. If the dialog is cancelled, the
    ''' path already in the text box is checked again: an earlier file is simply reloaded, and an
    ''' empty path produces the missing-file message.
    ''' </summary>
    Private Sub btnFileSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnFileSelect.Click
        Try
            Using dialogOpenFile As New OpenFileDialog
                With dialogOpenFile
                    .Filter = "Supported Files|*.txt;*.csv|CSV (Comma delimited)|*.csv|Text Files (*.txt)|*.txt|All files (*.*)|*.*"
                    .SupportMultiDottedExtensions = True
                    .Title = "Import Clients List"
                    If .ShowDialog() = DialogResult.OK Then
                        txtImportFileFullName.Text = .FileName
                    End If

                    If File.Exists(txtImportFileFullName.Text) Then
                        LogMessage("Import Clients filename [{1}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), .FileName.ToString())
                        dataImportClients = New DataTable
                        dataImportClients.Locale = CultureInfo.InvariantCulture

                        dataPreview = New DataTable
                        dataPreview.Locale = CultureInfo.InvariantCulture

                        ' LoadPreview receives the path, the preview grid and dataPreview. Its
                        ' return value replaces the empty table created above, and that returned
                        ' table is the one DoWork iterates row by row.
                        dataImportClients = LoadPreview(txtImportFileFullName.Text, gexClientFilePreview, dataPreview)
                        ' Import becomes available only after LoadPreview returns without
                        ' throwing. An exception skips this line and goes to the Catch.
                        btnImport.Enabled = True
                    Else
                        MessageBox.Show("The file to import does not exist!", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End With 'OpenFileDialog
            End Using 'OpenFileDialog
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Closing is refused while the worker runs. btnClose offers cancellation instead, and the form
    ''' can close once RunWorkerCompleted has run.
    ''' </summary>
    Private Sub frmImportClients_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bgwImport.IsBusy Then
            MessageBox.Show("The import is still in progress, please wait for it to complete before closing the form or use the Close button.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Cancel = True
        Else
            ' Normal closes are logged with their CloseReason, such as UserClosing.
            LogMessage("Import Clients closing : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), e.CloseReason.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Loads the custom labels and position definitions, retrying up to ERROR_RETRY times. After
    ''' each failure, HandledException decides whether another attempt is made; setting more to
    ''' False after a clean pass ends the loop.
    ''' </summary>
    Private Sub frmImportClients_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim errCount As Integer
        Dim more As Boolean = True
        Do While errCount < ERROR_RETRY AndAlso more
            Try
                LogMessage("Import Clients loading ({0})", MethodBase.GetCurrentMethod().Name.ToString())

                ' Custom Labels
                Using taZenveraCustomLabels As New ZenveraLibDSTableAdapters.zenveraCustomLabelsTableAdapter
                    taZenveraCustomLabels.Connection = ZenveraLibConn
                    dtZenveraCustomLabels = New ZenveraLibDS.zenveraCustomLabelsDataTable
                    ' Only labels for the "Clients" group are kept, so GetLabelByFieldName
                    ' searches just those.
                    taZenveraCustomLabels.FillBy(dtZenveraCustomLabels, "Clients")
                End Using

                ' Import Export Fields
                taZenveraImportExport = New ZenveraLibDSTableAdapters.zenveraImportExportDefTableAdapter
                ' The adapter keeps this connection for later saves, resets and the background
                ' import.
                taZenveraImportExport.Connection = ZenveraLibConn

                dtZenveraImportExport = New ZenveraLibDS.zenveraImportExportDefDataTable
                ' ietRID 1 selects the definition set this form edits. UpdatePositionDataChanges,
                ' btnReset_Click and DoWork all pass the same value, so they must change together.
                taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 1) ' Team

                ' LoadingRow fills both of these columns rather than the user, and the no-edit
                ' colour shows that.
                gexClientFieldPositions.RootTable.Columns("DisplayName").CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
                gexClientFieldPositions.RootTable.Columns("CustomLabel").CellStyle.BackColor = DEFAULT_NOEDIT_COLOR

                ' Bind data
                gexClientFieldPositions.DataSource = dtZenveraImportExport

                ' Reached only when every step above succeeded.
                more = False
            Catch ex As Exception
                errCount += 1
                more = HandledException(ex, MethodBase.GetCurrentMethod().Name.ToString(), errCount)
            End Try
        Loop

    End Sub

    ''' <summary>
    ''' Grid data errors are logged at critical severity along with their exception, and the grid's
    ''' own error message is suppressed.
    ''' </summary>
    Private Sub gexClientFieldPositions_Error(sender As System.Object, e As Janus.Windows.GridEX.ErrorEventArgs) Handles gexClientFieldPositions.Error
        LogMessage(e.ErrorMessage + " (" + MethodBase.GetCurrentMethod().Name.ToString() + ")", LogSeverity.Critical)
        LogException(e.Exception, MethodBase.GetCurrentMethod().Name.ToString)
        e.DisplayErrorMessage = False
    End Sub

    ''' <summary>
    ''' Saving on Leave keeps the database copy current, because the import reads its positions from
    ''' the database rather than from the grid.
    ''' </summary>
    Private Sub gexClientFieldPositions_Leave(sender As Object, e As System.EventArgs) Handles gexClientFieldPositions.Leave
        UpdateDataRetainPosition()
    End Sub

    ''' <summary>
    ''' Fills the two display-only cells of each record row as it loads; other row types are
    ''' skipped. For example, "Company (Clients)" is shown as "Company".
    ''' </summary>
    Private Sub gexClientFieldPositions_LoadingRow(sender As System.Object, e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexClientFieldPositions.LoadingRow
        If e.Row.RowType = RowType.Record Then
            e.Row.Cells("CustomLabel").Value = GetLabelByFieldName(CType(e.Row.Cells("iedDBFldName").Value, String))
            e.Row.Cells("DisplayName").Value = e.Row.Cells("iedDBDisplayName").Value.ToString.Replace(" (Clients)", "")
        End If
    End Sub

    ''' <summary>
    ''' A cleared position becomes 0 instead of DBNull. This keeps the typed iedFileIndex property
    ''' readable in btnImport_Click and matches the 0 that btnReset writes.
    ''' </summary>
    Private Sub gexClientFieldPositions_UpdatingCell(sender As System.Object, e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles gexClientFieldPositions.UpdatingCell
        If e.Column.Key.Equals("iedFileIndex") AndAlso e.Value Is DBNull.Value Then e.Value = 0
    End Sub

    ''' <summary>
    ''' Returns the trimmed label of the first matching custom-label row whose field name and label
    ''' are both non-null. Returns an empty string when no row qualifies.
    ''' </summary>
    Private Function GetLabelByFieldName(fieldName As String) As String
        ' The field name is quoted inside a DataTable.Select expression; for example, cliText1
        ' becomes fsrFieldName = 'cliText1'.
        Dim sFilter As String = String.Format("fsrFieldName = '{0}'", fieldName)

        For Each dr As ZenveraLibDS.zenveraCustomLabelsRow In dtZenveraCustomLabels.Select(sFilter)
            With dr
                If Not .IsfsrFieldNameNull AndAlso Not .IsflbFieldLabelNull Then
                    Return .flbFieldLabel.Trim
                End If
            End With 'dr
        Next
        Return String.Empty
    End Function

    ''' <summary>
    ''' Checks the field positions against the preview, then starts the background import with the
    ''' file path and header option.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Try
            ' Saves pending grid edits first, because DoWork reloads the selected fields from the
            ' database and would otherwise miss them.
            UpdateDataRetainPosition()
            With bgwImport
                If .IsBusy Then
                    MessageBox.Show("The Import is already running. Please wait until it has completed to start another import.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' Validate import field positions before importing
                    Dim totalFileColumnIndex As Integer
                    Dim dr As ZenveraLibDS.zenveraImportExportDefRow
                    With gexClientFieldPositions
                        ' Walks every grid row and sums the file indexes; a sum of zero below
                        ' means no field was mapped. For example, indexes 0,0,0 sum to 0 and stop
                        ' the import, while 0,2,0 sum to 2 and pass.
                        For i As Integer = 0 To .RowCount - 1
                            ' Unwraps the grid row to its typed definition row. A row of another
                            ' type comes back as Nothing and is skipped.
                            dr = TryCast(TryCast(.GetRow(i).DataRow, DataRowView).Row, ZenveraLibDS.zenveraImportExportDefRow)
                            If dr IsNot Nothing Then
                                totalFileColumnIndex += dr.iedFileIndex
                                ' Positions are 1-based against the preview columns. With 5
                                ' previewed columns, 5 is allowed and reads column index 4, while
                                ' 6 stops the import before any row is read.
                                If dr.iedFileIndex > gexClientFilePreview.RootTable.Columns.Count Then
                                    LogMessage("Import Clients could not proceed preview column count [{1}] position set as [{2}] for field [{3}]. ({0})", MethodBase.GetCurrentMethod().Name.ToString, gexClientFilePreview.RootTable.Columns.Count, dr.iedFileIndex, dr.iedDBDisplayName)
                                    MessageBox.Show(String.Format("Import could not proceed. There is a maximum of {0} columns to import.", gexClientFilePreview.RootTable.Columns.Count) + ICU.NewLine(2) + String.Format("Please update {0} column position to be equal to or less than the maximum number of previewed columns.", dr.iedDBDisplayName.ToString().Replace(" (Clients)", "")), ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                    Exit Sub
                                End If
                            End If
                        Next 'i

                        ' Make sure we have at least one field selected to import before proceeding.
                        If totalFileColumnIndex.Equals(0) Then
                            LogMessage("Import Clients could not proceed as no columns are selected to import. ({0})", MethodBase.GetCurrentMethod().Name.ToString())
                            MessageBox.Show("Import could not proceed. There are no column file postions selected." + ICU.NewLine(2) + "Please update a least one column position to be equal to a value displayed in the previewed column headers.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Exit Sub
                        End If
                    End With 'gexClientFieldPositions

                    ' Start importing
                    EnableImportControls(False)
                    ' Both flags are set before RunWorkerAsync, because CancelAsync and
                    ' ReportProgress throw when the worker does not support them.
                    .WorkerSupportsCancellation = True
                    .WorkerReportsProgress = True
                    ' The argument carries the trimmed file path and whether the first row is a
                    ' header. DoWork only checks that the path exists; the rows themselves come
                    ' from dataImportClients.
                    Dim worker As New ImportClientsArguments(txtImportFileFullName.Text.Trim(), chkIgnoreHeaderRow.Checked)
                    .RunWorkerAsync(worker)
                End If
            End With
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Commits grid edits to dtZenveraImportExport, then writes and reloads only when something
    ''' changed. Failures are retried through HandledException in the same way as in Load.
    ''' </summary>
    Private Sub UpdatePositionDataChanges()
        Dim errCount As Integer
        Dim more As Boolean = True
        Do While errCount < ERROR_RETRY AndAlso more
            Try
                LogMessage("Updating data changes ({0})", MethodBase.GetCurrentMethod().Name.ToString())
                ' Update data to the database.
                gexClientFieldPositions.UpdateData()
                ' GetChanges returns Nothing when no rows were added, changed or deleted; the
                ' check below covers that case.
                Dim dt As ZenveraLibDS.zenveraImportExportDefDataTable = dtZenveraImportExport.GetChanges()

                ' We have changes to database so push it to the database and refill so we can use the resulting updated object.
                If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                    taZenveraImportExport.Update(dtZenveraImportExport)
                    ' The refill replaces the table's contents with the stored rows so later reads
                    ' see database values. The refill can move the grid, which
                    ' UpdateDataRetainPosition then restores.
                    taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 1)
                End If
                more = False
            Catch ex As Exception
                errCount += 1
                more = HandledException(ex, MethodBase.GetCurrentMethod().Name.ToString, errCount)
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Saves grid edits while keeping the user's place in the grid. The Finally restores the scroll
    ''' position and first row even when saving fails, falling back to 0 if reading them failed.
    ''' </summary>
    Private Sub UpdateDataRetainPosition()
        Dim scrollPosition As Integer = 0
        Dim firstRow As Integer = 0
        Try
            scrollPosition = gexClientFieldPositions.VerticalScrollPosition
            firstRow = gexClientFieldPositions.FirstRow
            UpdatePositionDataChanges()
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
        Finally
            gexClientFieldPositions.VerticalScrollPosition = scrollPosition
            gexClientFieldPositions.FirstRow = firstRow
        End Try
    End Sub

    ''' <summary>
    ''' Writes 0 to every file index of ietRID 1 directly in the database and refills the grid
    ''' table, so any unsaved grid edits are replaced by the refilled rows.
    ''' </summary>
    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        Dim errCount As Integer
        Dim more As Boolean = True
        Do While errCount < ERROR_RETRY AndAlso more
            Try
                Dim affectedRows As Integer? = taZenveraImportExport.UpdateFileIndexToZeroByIetRID(1)
                ' A Nothing row count is logged as 0.
                LogMessage("Reset Import Clients file index to zero affected {1} rows ({0})", MethodBase.GetCurrentMethod().Name.ToString(), affectedRows.GetValueOrDefault)
                taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 1)
                more = False
            Catch ex As Exception
                errCount += 1
                more = HandledException(ex, MethodBase.GetCurrentMethod().Name.ToString, errCount)
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It loads the selected field definitions, turns each row of
    ''' dataImportClients into a parameterised INSERT on its own connection, and tallies duplicates,
    ''' empty rows, failures and truncations in one ImportClientsResult. Every early exit from the
    ''' outer Try still passes through Finally, so counts and messages are filled in before e.Result
    ''' is set.
    ''' </summary>
    Private Sub bgwImport_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwImport.DoWork
        Dim result As New ImportClientsResult
        Dim fieldname As String = String.Empty
        Dim value As String = String.Empty
        Dim timer As New Stopwatch()
        Dim errorBuilder As New StringBuilder
        Dim duplicateBuilder As New StringBuilder
        Dim truncatedBuilder As New StringBuilder
        Dim linesRead, insertCount, failedCount As Integer

        ' The selected fields to be imported and their index position
        Dim dtClientFields As ZenveraLibDS.zenveraImportExportDefDataTable

        Try
            Dim worker As BackgroundWorker = TryCast(sender, BackgroundWorker)
            If worker IsNot Nothing Then

                dtClientFields = New ZenveraLibDS.zenveraImportExportDefDataTable
                ' Only the fields that FillByIetRIDSelectedFields returns are imported, in the
                ' order it returns them. Each row's iedFileIndex names the file column to read.
                taZenveraImportExport.FillByIetRIDSelectedFields(dtClientFields, 1)

                Dim argument As ImportClientsArguments = TryCast(e.Argument, ImportClientsArguments)
                If argument IsNot Nothing Then
                    If Not File.Exists(argument.ImportFileName) Then
                        errorBuilder.AppendFormat("The Import Clients file [{0}] does not exist, import failed.", argument.ImportFileName)
                        ' Exit Try jumps to Finally, so the missing-file text reaches the results
                        ' log as invalid data.
                        Exit Try
                    End If

                    ' Connect to the Dispator database
                    Using agentConn As New OleDbConnection(DispatcherConn.ConnectionString)
                        agentConn.Open()
                        ' Timing starts after the connection opens, so TimeElapsed covers only the
                        ' row loop.
                        timer.Start()
                        ' Loop through each row
                        Dim importRecord As Boolean
                        ' line is the zero-based row index. linesRead counts every row including a
                        ' header, while insertCount leaves out a skipped header; with a header,
                        ' after the tenth row linesRead is 10 and insertCount is 9.
                        For line As Integer = 0 To dataImportClients.Rows.Count - 1

                            ' Used to track a record has created an INSERT field statement something has tried to import so it is not a zero-length line.
                            importRecord = False
                            linesRead += 1

                            ' If fisrt line then skip if option selected [the file has a header row] to say it's a header.
                            If line = 0 AndAlso argument.IgnoreHeaderRow Then
                                ' Ignore processing the first line.
                            Else
                                ' Tracking the insertCounter as the linesRead can includes the header row     
                                insertCount += 1

                                ' Create the insert
                                Dim insertSql As New StringBuilder("INSERT INTO Clients (")
                                Dim valuesSql As New StringBuilder
                                valuesSql.Append("VALUES (")
                                ' Holds the values in the same order as the ? placeholders. OleDb
                                ' binds parameters by position, so each column name, placeholder
                                ' and value must be appended together.
                                Dim insertValues As New List(Of Object)

                                ' Tracking source line number starting at line 1.
                                Dim sourceLine As New StringBuilder()
                                ' This 1-based row number is used in duplicate entries and matches
                                ' linesRead, so a header row still counts toward it.
                                sourceLine.AppendFormat("Line {0}", linesRead)

                                For col As Integer = 0 To dtClientFields.Rows.Count - 1
                                    fieldname = dtClientFields(col).iedDBFldName
                                    ' iedFileIndex is 1-based, so an index of 3 reads column 2 of
                                    ' the row. The value is trimmed before the blank check.
                                    value = dataImportClients.Rows(line)(dtClientFields(col).iedFileIndex - 1).ToString.Trim()

                                    ' If we have data in the import line value process it, otherwise leave the default database value to be inserted.
                                    If Not String.IsNullOrEmpty(value) Then

                                        ' Retrieve the corresponding datatype for the fieldname in order to determine the correct insert syntax
                                        Select Case fieldname
                                            Case "cliContactFax", "cliContactMobile", "cliContactTel"
                                                ' ICU.CleanTelephoneNumber cleans the number before
                                                ' the 50-character limit is applied, so the
                                                ' truncation entry shows the cleaned text rather
                                                ' than the raw file value.
                                                value = ICU.CleanTelephoneNumber(value, True, False)
                                                Dim strippedValue As String = value
                                                Dim origValueLen As Integer = value.Length
                                                ' The limit and result.TruncatedCount are passed to
                                                ' ICU.Substring. A change in length is what triggers
                                                ' the truncation entry below.
                                                value = ICU.Substring(value, 50, result.TruncatedCount) ' Max value for contact details is 50.
                                                If Not origValueLen.Equals(value.Length) Then
                                                    truncatedBuilder.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", linesRead.ToString(), fieldname, strippedValue, value, ControlChars.NewLine)
                                                End If
                                                valuesSql.Append("?,")
                                                insertValues.Add(value)
                                                insertSql.AppendFormat("{0},", fieldname)

                                            Case "cliSendEmail", "cliYesNo1", "cliYesNo2", "cliYesNo3"
                                                Dim boolVal As Boolean
                                                ' Try to force it to be boolean
                                                If Boolean.TryParse(value, boolVal) Then
                                                    valuesSql.Append("?,")
                                                    insertValues.Add(boolVal)
                                                    insertSql.AppendFormat("{0},", fieldname)
                                                Else
                                                    ' Try and map the given string to a boolean value.
                                                    Select Case value.ToLower
                                                        Case "yes", "true", "y", "t", "1", "-1"
                                                            valuesSql.Append("?,")
                                                            insertValues.Add(True)
                                                            insertSql.AppendFormat("{0},", fieldname)
                                                        Case "no", "false", "n", "f", "0"
                                                            valuesSql.Append("?,")
                                                            insertValues.Add(False)
                                                            insertSql.AppendFormat("{0},", fieldname)
                                                        Case Else
                                                            errorBuilder.AppendFormat("Line {0} {1} value [{2}]{3}", linesRead.ToString, fieldname, value, ControlChars.NewLine)
                                                    End Select
                                                End If

                                            Case "cliDate1", "cliDate2", "cliDate3"
                                                Dim datVal As Date
                                                ' The date is parsed with the current culture. The
                                                ' round trip through "yyyy-MM-dd HH:mm:ss" text
                                                ' drops any fraction of a second before the value is
                                                ' bound.
                                                If Date.TryParse(value, datVal) Then
                                                    Dim formattedDate As String = datVal.ToString("yyyy-MM-dd HH:mm:ss")
                                                    valuesSql.Append("?,")
                                                    insertValues.Add(Date.ParseExact(formattedDate, "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture))
                                                    insertSql.AppendFormat("{0},", fieldname)
                                                Else
                                                    errorBuilder.AppendFormat("Line {0} {1} value [{2}]{3}", linesRead.ToString, fieldname, value, ControlChars.NewLine)
                                                End If

                                            Case "cliCurrency1", "cliCurrency2", "cliCurrency3", "cliSpecialRate1", "cliSpecialRate2", "cliSpecialRate3"
                                                Dim curVal As Decimal
                                                ' The currency style with no provider uses the
                                                ' current culture. For example, "$1,234.50" parses
                                                ' to 1234.50 under a culture whose currency symbol
                                                ' is $.
                                                If Decimal.TryParse(value, NumberStyles.Currency, Nothing, curVal) Then
                                                    valuesSql.Append("?,")
                                                    insertValues.Add(curVal)
                                                    insertSql.AppendFormat("{0},", fieldname)
                                                Else
                                                    errorBuilder.AppendFormat("Line {0} {1} value [{2}]{3}", linesRead.ToString, fieldname, value, ControlChars.NewLine)
                                                End If

                                            ' These text fields are cut to 50 characters before
                                            ' line breaks become spaces, so the limit is measured
                                            ' on the original text.
                                            Case "cliCompany", "cliContact", _
                                                "cliCountry1", "cliCountry2", _
                                                "cliDefaultVehicle", "cliDefaultVehicle2", _
                                                "cliInvoiceAddress1", "cliInvoiceAddress2", "cliInvoiceCity", _
                                                "cliPhysicalAddress1", "cliPhysicalAddress2", "cliPhysicalCity", _
                                                 "cliPostCode1", "cliPostCode2", _
                                                "cliState1", "cliState2", _
                                                "cliSuburb1", "cliSuburb2", _
                                                "cliText1", "cliText2", "cliText3"
                                                Dim strippedValue As String = value
                                                Dim origValueLen As Integer = value.Length
                                                value = ICU.Substring(value, 50, result.TruncatedCount) ' Max value for fields titled above is 50.
                                                If Not origValueLen.Equals(value.Length) Then
                                                    truncatedBuilder.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", linesRead.ToString(), fieldname, strippedValue, value, ControlChars.NewLine)
                                                End If
                                                valuesSql.Append("?,")
                                                ' CrLf is replaced first so a Windows line break
                                                ' becomes a single space: "A" CrLf "B" is stored as
                                                ' "A B", not "A  B".
                                                insertValues.Add(value.Replace(ControlChars.CrLf, " ").Replace(ControlChars.Cr, " ").Replace(ControlChars.Lf, " "))
                                                insertSql.AppendFormat("{0},", fieldname)

                                            Case "cliClientRating", "cliClientStatus", "cliCreditRating"
                                                Dim strippedValue As String = value
                                                Dim origValueLen As Integer = value.Length
                                                ' Same steps as the 50-character text fields, with a
                                                ' 10-character limit.
                                                value = ICU.Substring(value, 10, result.TruncatedCount) ' Max value for fields titled above is 10.
                                                If Not origValueLen.Equals(value.Length) Then
                                                    truncatedBuilder.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", linesRead.ToString(), fieldname, strippedValue, value, ControlChars.NewLine)
                                                End If
                                                valuesSql.Append("?,")
                                                insertValues.Add(value.Replace(ControlChars.CrLf, " ").Replace(ControlChars.Cr, " ").Replace(ControlChars.Lf, " "))
                                                insertSql.AppendFormat("{0},", fieldname)

                                            Case "cliAccountNumber", "cliCustomID", _
                                                "cliLastInvoiceNumber"
                                                Dim strippedValue As String = value
                                                Dim origValueLen As Integer = value.Length
                                                ' Same steps again, with a 20-character limit.
                                                value = ICU.Substring(value, 20, result.TruncatedCount) ' Max value for fields titled above is 20.
                                                If Not origValueLen.Equals(value.Length) Then
                                                    truncatedBuilder.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", linesRead.ToString(), fieldname, strippedValue, value, ControlChars.NewLine)
                                                End If
                                                valuesSql.Append("?,")
                                                insertValues.Add(value.Replace(ControlChars.CrLf, " ").Replace(ControlChars.Cr, " ").Replace(ControlChars.Lf, " "))
                                                insertSql.AppendFormat("{0},", fieldname)

                                            Case "cliEmail"
                                                Dim strippedValue As String = value
                                                Dim origValueLen As Integer = value.Length
                                                ' Same steps again, with a 255-character limit.
                                                value = ICU.Substring(value, 255, result.TruncatedCount) ' Max value for cliEmail is 255.
                                                If Not origValueLen.Equals(value.Length) Then
                                                    truncatedBuilder.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", linesRead.ToString(), fieldname, strippedValue, value, ControlChars.NewLine)
                                                End If
                                                valuesSql.Append("?,")
                                                insertValues.Add(value.Replace(ControlChars.CrLf, " ").Replace(ControlChars.Cr, " ").Replace(ControlChars.Lf, " "))
                                                insertSql.AppendFormat("{0},", fieldname)

                                            Case "cliZonRID"
                                                Dim idVal As Integer
                                                ' "12" binds as 12, while "12.5" or "x" fails to
                                                ' parse and goes to invalid data.
                                                If Integer.TryParse(value, idVal) Then
                                                    valuesSql.Append("?,")
                                                    insertValues.Add(idVal)
                                                    insertSql.AppendFormat("{0},", fieldname)
                                                Else
                                                    errorBuilder.AppendFormat("Line {0} {1} value [{2}]{3}", linesRead.ToString, fieldname, value, ControlChars.NewLine)
                                                End If

                                            ' Memo values keep their full length and their line
                                            ' breaks.
                                            Case "cliMemo"
                                                valuesSql.Append("?,")
                                                insertValues.Add(value)
                                                insertSql.AppendFormat("{0},", fieldname)

                                            Case Else
                                                ' An unmapped field name aborts the whole import.
                                                ' Exit Try leaves every remaining row unprocessed
                                                ' and goes straight to Finally.
                                                LogMessage("Attempted to import an unknown field {1}. Please contact support. ({0})", MethodBase.GetCurrentMethod().Name.ToString(), fieldname)
                                                result.ErrorMessage = String.Format("Import cancelled. Unknown field {0}.", fieldname)
                                                Exit Try
                                        End Select
                                        importRecord = True
                                    End If
                                Next

                                ' If there was no data imported in this line then avoid the INSERT statement. Zero-length rows are not inserted.
                                If Not importRecord Then
                                    result.ZeroLengthCount += 1
                                Else
                                    ' Remove trailing ","
                                    insertSql.Remove(insertSql.Length - 1, 1)
                                    insertSql.Append(")")
                                    valuesSql.Remove(valuesSql.Length - 1, 1)
                                    valuesSql.Append(")")
                                    Dim importSql As String = String.Concat(insertSql.ToString, " ", valuesSql.ToString)
                                    Try
                                        Using oc As New OleDbCommand(importSql, agentConn)
                                            For Each insertValue As Object In insertValues
                                                ' OleDb ignores the parameter names here and binds
                                                ' the "?" entries in list order.
                                                oc.Parameters.AddWithValue("?", insertValue)
                                            Next
                                            oc.ExecuteNonQuery()
                                        End Using
                                    Catch exOLE As OleDbException
                                        ' For the two listed error codes, the message text decides
                                        ' the outcome. "duplicate" counts a duplicate and lists
                                        ' its source line, "zero-length" counts an empty row, and
                                        ' anything else counts a failure; in each case the loop
                                        ' continues.
                                        Select Case exOLE.ErrorCode
                                            Case -2147467259, -2147217873
                                                If exOLE.Message.Contains("duplicate") Then
                                                    result.DuplicateCount += 1
                                                    duplicateBuilder.AppendFormat("{0}{1}", sourceLine.ToString(), ControlChars.NewLine)
                                                ElseIf exOLE.Message.Contains("zero-length") Then
                                                    result.ZeroLengthCount += 1
                                                Else
                                                    failedCount += 1
                                                    LogException(exOLE, MethodBase.GetCurrentMethod().Name.ToString())
                                                End If
                                            Case Else
                                                LogMessage("Errored Line number {1} Import Dial List SQL [{2}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), linesRead, importSql)
                                                LogException(exOLE, MethodBase.GetCurrentMethod().Name.ToString())
                                                result.ErrorMessage = exOLE.Message.ToString
                                                failedCount += 1

                                                ' Exit For leaves the whole row loop, not just this
                                                ' row, so any other OleDb error ends the import
                                                ' after its SQL is logged. The connection is then
                                                ' closed normally.
                                                Exit For
                                        End Select
                                    Catch ex As Exception
                                        ' A non-OleDb failure counts against this row only, and
                                        ' the loop moves on.
                                        failedCount += 1
                                        LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
                                    End Try

                                End If
                            End If

                            ' Progress and cancellation are checked only when insertCount is a
                            ' multiple of 10, so a cancel request can wait up to ten data rows.
                            ' With a header row, the header also passes this check because
                            ' insertCount is still 0 at that point.
                            If insertCount Mod 10 = 0 Then
                                If worker.CancellationPending Then
                                    LogMessage("Imports Client List cancellation pending. ({0})", MethodBase.GetCurrentMethod().Name.ToString())
                                    Exit Try
                                End If

                                ' For example, 50 data rows with 2 duplicates, 1 zero-length row
                                ' and 1 failure report LinesReadCount 50 and TotalImported 46.
                                result.LinesReadCount = insertCount
                                ' Total imported is all lines read minus title line, duplicates, zero length lines and failed inserts.
                                result.TotalImported = result.LinesReadCount - result.DuplicateCount - result.ZeroLengthCount - failedCount
                                ' The same result instance goes to ProgressChanged. The percentage
                                ' passed is 0; only the counts are shown.
                                worker.ReportProgress(0, result)
                            End If

                        Next 'line
                        agentConn.Close()
                    End Using
                Else
                    errorBuilder.Append("Unable to create Client import arguments, import failed")
                End If
            End If
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
            ' The exception text is appended so that an earlier unknown-field or OleDb message is
            ' kept alongside it.
            result.ErrorMessage = String.Concat(result.ErrorMessage, " ", ex.Message)
        Finally 'Do the clean up here
            timer.Stop()
            ' Milliseconds are divided by 1000 and shown with two decimals; for example, 12340 ms
            ' gives "12.34".
            result.TimeElapsed = (timer.ElapsedMilliseconds / 1000).ToString("0.00")
            ' Besides bad values, this text also carries the missing-file and argument messages
            ' added to errorBuilder.
            result.InvalidDataMessage = errorBuilder.ToString()

            ' Update line read count and total imported count in cases where cancel prompted while we were processing lines.
            result.LinesReadCount = insertCount
            ' Total imported is all lines read minus title line, duplicates, zero length lines and failed inserts.
            result.TotalImported = result.LinesReadCount - result.DuplicateCount - result.ZeroLengthCount - failedCount

            result.DuplicateDataMessage = duplicateBuilder.ToString()
            result.TruncatedDataMessage = truncatedBuilder.ToString()
        End Try
        ' Set after the Try so RunWorkerCompleted receives the counts whichever path ended the
        ' work.
        e.Result = result
    End Sub

    ''' <summary>
    ''' Runs on the form's thread and shows the running totals from the shared result. A UserState
    ''' of any other type is ignored.
    ''' </summary>
    Private Sub bgwImport_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwImport.ProgressChanged
        Try
            Dim result As ImportClientsResult = TryCast(e.UserState, ImportClientsResult)
            If result IsNot Nothing Then
                lblImportProgress.Text = String.Format("{0} records read and {1} imported.", result.LinesReadCount, result.TotalImported)
            End If
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the summary from the result, writes the results log file and shows a dialog offering
    ''' to open it. The Finally re-enables the controls on every path through this method.
    ''' </summary>
    Private Sub bgwImport_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwImport.RunWorkerCompleted
        Try
            Dim result As ImportClientsResult = TryCast(e.Result, ImportClientsResult)
            If result IsNot Nothing Then
                ' Pluralisation pieces: a count of 1 reads "1 duplicate was not imported.", and a
                ' count of 3 reads "3 duplicates were not imported."
                Dim ending As String = " was"
                Dim endings As String = "s were"

                ' Initialise message on the fly.
                Dim msg As New StringBuilder
                If result.DuplicateCount <> 0 Then
                    msg.AppendFormat("{0} duplicate{1} not imported.", result.DuplicateCount, IIf(result.DuplicateCount = 1, ending, endings))
                    msg.AppendLine()
                End If
                If result.ZeroLengthCount <> 0 Then
                    msg.AppendFormat("{0} zero length Client{1} not imported.", result.ZeroLengthCount, IIf(result.ZeroLengthCount = 1, ending, endings))
                    msg.AppendLine()
                End If
                If result.TruncatedCount <> 0 Then
                    msg.AppendFormat("{0} data value{1} truncated.", result.TruncatedCount, IIf(result.TruncatedCount = 1, ending, endings))
                    msg.AppendLine()
                End If
                If msg.ToString.Length > 0 Then
                    ' Extra lines appear only when some count is non-zero, and ICU.NewLine(2) puts
                    ' blank space before them.
                    result.ResultsMessage = ICU.NewLine(2) + msg.ToString.Trim
                End If
                ' Any text in InvalidDataMessage, including the missing-file message from DoWork,
                ' adds the pointer to the results file.
                If result.InvalidDataMessage.Length > 0 Then
                    LogMessage("Import Clients has invalid data please refer to results log for details ({0})", MethodBase.GetCurrentMethod().Name.ToString())
                    result.ResultsMessage = result.ResultsMessage + ICU.NewLine(2) + "Some of the data was not of the correct data type and therefore not imported. Please refer to the results file for details."
                End If

                ' A worker exception or a cancellation is placed in front of the message built so
                ' far.
                If e.Error IsNot Nothing Then
                    result.ResultsMessage = "Import error : " + e.Error.Message + " " + result.ResultsMessage
                    LogMessage(e.Error.Message + " (" + MethodBase.GetCurrentMethod().Name.ToString() + ")", LogSeverity.Critical)
                ElseIf e.Cancelled Then
                    result.ResultsMessage = "Import cancelled. " + result.ResultsMessage
                End If

                Dim errorString As String = String.Empty
                ' An ErrorMessage from DoWork only adds " with errors" to the imported count; the
                ' message text itself goes to the debug log.
                If result.ErrorMessage.Length <> 0 Then
                    LogMessage("Import Client List Error : " & result.ErrorMessage & " (" & MethodBase.GetCurrentMethod().Name.ToString() & ")", LogSeverity.Debug)
                    errorString = " with errors"
                End If

                ' For example, 1 row read and 0 imported, with errors, gives "1 record read. 0
                ' records imported with errors." followed by the elapsed time.
                Dim importTotalsResult As String = String.Format("{0} record{1} read.", result.LinesReadCount, IIf(result.LinesReadCount = 1, "", "s"))
                Dim importedResult As String = String.Format("{0} record{1} imported{2}.", result.TotalImported, IIf(result.TotalImported = 1, "", "s"), errorString)
                Dim elapsedResult As String = String.Format("Elasped time {0} seconds.", result.TimeElapsed)
                Dim shortResult As String = String.Format("{0} {1} {2}", importTotalsResult, importedResult, elapsedResult)


                LogMessage("Import Clients completed : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), shortResult)
                LogMessage("Import Clients result : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), result.ResultsMessage.Replace(ControlChars.CrLf, " ").Trim())

                ' The yyyyMMdd_HHmmss stamp in the name keeps each run's log separate.
                Dim resultsLogFile As String = String.Format("Import_Clients_{0}.log", DateTime.Now.ToString("yyyyMMdd_HHmmss"))
                Try
                    ' Older Import_Clients logs in ImportDir are pruned through
                    ' ICU.DeleteOldLogFiles before the new one is written.
                    ICU.DeleteOldLogFiles(ImportDir, "Import_Clients", 93)
                    Dim resultsStringBuilder As New StringBuilder
                    With resultsStringBuilder
                        .AppendFormat("Import to Clients {0}", ICU.DateNow.ToString("yyyy-MM-dd HH:mm"))
                        .AppendLine()
                        .AppendFormat("Import completed. {0} {1}", shortResult, result.ResultsMessage)
                        .AppendLine()
                        .AppendLine()
                        .AppendLine("----- Invalid data -----")
                        .AppendFormat("{0}", result.InvalidDataMessage)
                        .AppendLine()
                        .AppendLine("----- Truncated data -----")
                        .AppendFormat("{0}", result.TruncatedDataMessage)
                        .AppendLine()
                        .AppendLine("----- Duplicate data -----")
                        .AppendFormat("{0}", result.DuplicateDataMessage)
                    End With

                    LogMessage("Import results saving to {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), resultsLogFile)
                    ' Passing False overwrites rather than appends. If writing fails, the failure
                    ' is logged and the "Results saved" line is left out of the message.
                    My.Computer.FileSystem.WriteAllText(Path.Combine(ImportDir.FullName, resultsLogFile), resultsStringBuilder.ToString, False)
                    result.ResultsMessage = result.ResultsMessage + ICU.NewLine(2) + String.Format("Results saved to {0}", Path.Combine(ImportDir.FullName, resultsLogFile))
                Catch ex As Exception
                    LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
                End Try

                ' Output a summary
                lblImportProgress.Text = "Import completed. " + shortResult

                Dim msg2 As New StringBuilder
                msg2.AppendFormat("{0}", shortResult.Trim)
                msg2.AppendLine()
                msg2.AppendLine()
                msg2.AppendFormat("{0}", result.ResultsMessage.Trim)
                msg2.AppendLine()
                msg2.AppendLine()
                msg2.AppendFormat("Click the Open button to view the log file.")
                Dim drChoice As DispatchGateEnums.DispatchGateDialogResult
                ' "Open" is passed as the second button, so Button2 opens the log with the program
                ' the shell associates with it.
                drChoice = DispatchGateInfoBox.Show(msg2.ToString.Trim, "Import Completed", My.Resources.information, ProductTitle, "Close", "Open")
                If drChoice = DispatchGateEnums.DispatchGateDialogResult.Button2 Then
                    Process.Start(Path.Combine(ImportDir.FullName, resultsLogFile))
                End If
            Else
                LogMessage("Import Clients results could not be read, result returned as [{1}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), e.Result.ToString)
                lblImportProgress.Text = "Import has finished but results could not be read."
                MessageBox.Show("Import has finished but results could not be read.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
        Finally
            bgwImport.Dispose()
            ' Controls are re-enabled here even if building the summary threw.
            EnableImportControls(True)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the controls that could change the file, change the mappings or start another run.
    ''' </summary>
    Private Sub EnableImportControls(enabled As Boolean)
        btnImport.Enabled = enabled
        btnReset.Enabled = enabled
        grpImportFieldPositions.Enabled = enabled
        grpImportFilePreview.Enabled = enabled
        grpSelectClientFile.Enabled = enabled
    End Sub

    ''' <summary>
    ''' While an import runs, Close only requests cancellation and keeps the form open. DoWork
    ''' notices the request at its next 10-row check, after which RunWorkerCompleted runs.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        If bgwImport.IsBusy Then
            LogMessage("Client import still running prompting user to continue or cancel ({0})", MethodBase.GetCurrentMethod().Name.ToString())
            If MessageBox.Show("The import is still in progress, do you want to stop the import?", My.Application.Info.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                LogMessage("User is stoping the client import ({0})", MethodBase.GetCurrentMethod().Name.ToString())
                ' This relies on WorkerSupportsCancellation, which btnImport_Click sets before
                ' every run.
                bgwImport.CancelAsync()
            End If
        Else
            LogMessage("Closing Import Clients ({0})", MethodBase.GetCurrentMethod().Name.ToString())
            Me.Close()
        End If
    End Sub
#End Region 'Form Event Handlers
End Class
