' Imports a delimited job list file and creates one job per data row, using stored mappings from
' database fields to 1-based file column positions. Choosing a file loads it into a preview grid
' and into a full table. The mapping grid edits the definition rows loaded with key 3, and those
' edits are saved through one shared table adapter whenever the grid loses focus or an import
' starts. Starting an import checks the mapping, then passes the file name and header flag to a
' background worker. The worker builds an XML record per row, converting or truncating each mapped
' value according to its field, and submits it. Progress is reported every ten rows, and at the
' end a summary is shown and a per-line results file is written to the import folder.
#Region "Imports"

Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.ComponentModel
Imports Lorrinix.dispatchGate.DispatchGateEnums

#End Region

''' <summary>
''' The UI handlers and the background worker share this form's state. The worker reads the shared
''' adapter and the full file table while the import controls are disabled, and only the UI-thread
''' handlers touch controls.
''' </summary>
Public Class frmImportJobs

#Region "Global Variables"
    ''' <summary>
    ''' Holds every row of the chosen file, as returned by LoadPreview. DoWork reads it row by row
    ''' using 0-based column indexes, and btnFileSelect_Click enables the import button only after
    ''' assigning it.
    ''' </summary>
    Private dataImportJobs As DataTable
    ''' <summary>
    ''' Passed to LoadPreview along with the preview grid, and recreated on each file selection.
    ''' </summary>
    Private dataPreview As DataTable
    ''' <summary>
    ''' Custom labels searched by GetLabelByFieldName. It is created here, so a lookup made before
    ''' Load runs searches an empty table rather than Nothing.
    ''' </summary>
    Private dtZenveraCustomLabels As ZenveraLibDS.zenveraCustomLabelsDataTable = New ZenveraLibDS.zenveraCustomLabelsDataTable
    ''' <summary>
    ''' One adapter serves loading, saving, resetting and the worker's selected-field fetch, so Load
    ''' must create it before any of those can run.
    ''' </summary>
    Private taZenveraImportExport As ZenveraLibDSTableAdapters.zenveraImportExportDefTableAdapter
    ''' <summary>
    ''' Mapping rows bound to the field positions grid. UpdatePositionDataChanges saves whatever
    ''' changes are pending in this table.
    ''' </summary>
    Private dtZenveraImportExport As ZenveraLibDS.zenveraImportExportDefDataTable
    ''' <summary>
    ''' WithEvents lets the DoWork, ProgressChanged and RunWorkerCompleted handlers below attach
    ''' through Handles. Of these, only ProgressChanged and RunWorkerCompleted touch controls.
    ''' </summary>
    Private WithEvents bgwImport As New System.ComponentModel.BackgroundWorker
#End Region

#Region "Constructors"

#End Region

#Region "Form Control Events"

    ''' <summary>
    ''' The existence check runs on the text box, not on the dialog result, so cancelling the dialog
    ''' reloads whatever path is already in the box. A missing path shows an error and leaves the
    ''' import button unchanged.
    ''' </summary>
    Private Sub btnFileSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnFileSelect.Click
        Try
            Using dlgBrowseFile As New OpenFileDialog
                With dlgBrowseFile
                    .Filter = "Supported Files|*.txt;*.csv|CSV (Comma delimited)|*.csv|Text Files (*.txt)|*.txt|All files (*.*)|*.*"
                    .SupportMultiDottedExtensions = True
                    .Title = "Import Job List"

                    If dlgBrowseFile.ShowDialog = DialogResult.OK Then
                        txtImportFileFullName.Text = dlgBrowseFile.FileName
                    End If

                    If File.Exists(txtImportFileFullName.Text) Then
                        LogMessage("Import Job List filename [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, dlgBrowseFile.FileName.ToString)
                        ' Both tables get the invariant locale, so their string comparison and
                        ' filter parsing do not depend on the user's regional settings.
                        dataImportJobs = New DataTable
                        dataImportJobs.Locale = System.Globalization.CultureInfo.InvariantCulture
                        dataPreview = New DataTable
                        dataPreview.Locale = System.Globalization.CultureInfo.InvariantCulture
                        ' LoadPreview fills the preview grid and returns the full table the worker
                        ' imports from. The import button is enabled only if this call returns
                        ' without throwing.
                        dataImportJobs = LoadPreview(txtImportFileFullName.Text, gexJobFilePreview, dataPreview)
                        btnImport.Enabled = True
                    Else
                        MessageBox.Show("The file to import does not exist!", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                End With
            End Using
        Catch ex As Exception
            ' Any failure, including one from LoadPreview, is logged and swallowed, so the form
            ' keeps its previous file and button state.
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Refusing to close while the worker runs keeps the form, its handlers and its controls alive
    ''' until the import finishes. The message points the user to the Close button, which can
    ''' request cancellation instead.
    ''' </summary>
    Private Sub frmImportJobs_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bgwImport.IsBusy Then
            MessageBox.Show("The import is still in progress, please wait for it to complete before closing the form or use the Close button.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Cancel = True
        Else
            LogMessage("Import Jobs closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString)
        End If
    End Sub


    ''' <summary>
    ''' Loads the custom labels and the mapping rows, then binds the grid. The whole block retries
    ''' while HandledException returns True for the current attempt count, and each retry repeats
    ''' every step from the start. A False result leaves the form open with whatever was loaded
    ''' before the failure.
    ''' </summary>
    Private Sub frmImportJobs_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim _try As Integer
        Do
            Try
                LogMessage("Import Jobs loading ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                'using statement, will dispose everything within in exiting of scope
                Using taCustomLabels As New ZenveraLibDSTableAdapters.zenveraCustomLabelsTableAdapter
                    taCustomLabels.Connection = ZenveraLibConn
                    dtZenveraCustomLabels = New ZenveraLibDS.zenveraCustomLabelsDataTable
                    ' Only labels filtered with "Jobs" are loaded, and this is the set
                    ' GetLabelByFieldName searches.
                    taCustomLabels.FillBy(dtZenveraCustomLabels, "Jobs")
                End Using

                taZenveraImportExport = New ZenveraLibDSTableAdapters.zenveraImportExportDefTableAdapter
                taZenveraImportExport.Connection = ZenveraLibConn
                dtZenveraImportExport = New ZenveraLibDS.zenveraImportExportDefDataTable
                ' Load, save, reset and the worker all pass the same key 3. Changing it in only
                ' one of those places would make them read and write different rows.
                taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 3)

                ' LoadingRow fills both of these columns rather than the data, so they get the
                ' non-edit colour.
                gexJobFieldPositions.RootTable.Columns("DisplayName").CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
                gexJobFieldPositions.RootTable.Columns("CustomLabel").CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
                ' Binding happens last, so LoadingRow runs with the labels table already filled.
                gexJobFieldPositions.DataSource = dtZenveraImportExport
                Exit Do
            Catch ex As Exception
                ' The attempt count is passed to HandledException, which decides by that number
                ' whether to loop again.
                _try += 1
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, _try) Then
                    'retry executing code
                    'nothing to do here but reloop
                Else
                    Exit Do
                End If
            End Try
        Loop

    End Sub

    ''' <summary>
    ''' Grid errors are logged as critical together with their exception. Setting
    ''' DisplayErrorMessage to False stops the grid from showing its own dialog.
    ''' </summary>
    Private Sub gexJobFieldPositions_Error(sender As System.Object, e As Janus.Windows.GridEX.ErrorEventArgs) Handles gexJobFieldPositions.Error
        LogMessage(e.ErrorMessage & " (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
        LogException(e.Exception, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        e.DisplayErrorMessage = False
    End Sub

    ''' <summary>
    ''' Saving when focus leaves the grid stores edits before the user moves on to another control,
    ''' such as the import or reset buttons.
    ''' </summary>
    Private Sub gexJobFieldPositions_Leave(sender As System.Object, e As System.EventArgs) Handles gexJobFieldPositions.Leave
        UpdateDataRetainPosition()
    End Sub

    ''' <summary>
    ''' Fills the two unbound display cells for each record row as it loads; other row types are
    ''' skipped. The " (Dispatched)" suffix is removed from the stored display name, the same way
    ''' the import validation message does it, so "Job Date (Dispatched)" shows as "Job Date".
    ''' </summary>
    Private Sub gexJobFieldPositions_LoadingRow(sender As System.Object, e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexJobFieldPositions.LoadingRow
        If e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
            e.Row.Cells("CustomLabel").Value = GetLabelByFieldName(e.Row.Cells("iedDBFldName").Value)
            e.Row.Cells("DisplayName").Value = e.Row.Cells("iedDBDisplayName").Value.ToString.Replace(" (Dispatched)", "")
        End If
    End Sub

    ''' <summary>
    ''' An emptied position cell becomes 0 instead of DBNull. This keeps the value numeric for the
    ''' sum and comparison in btnImport_Click and matches the zero the reset writes.
    ''' </summary>
    Private Sub gexJobFieldPositions_UpdatingCell(sender As System.Object, e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles gexJobFieldPositions.UpdatingCell
        If e.Column.Key.Equals("iedFileIndex") _
        AndAlso e.Value Is DBNull.Value Then
            e.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Builds a DataTable filter expression on the field name and returns the trimmed label of the
    ''' first match whose name and label are both non-null. With no match, or only null labels, it
    ''' returns an empty string. For example, "jobText1" gives the filter fsrFieldName = 'jobText1'.
    ''' </summary>
    Private Function GetLabelByFieldName(fieldName As String) As String
        Dim value As String = String.Format("fsrFieldName = '{0}'", fieldName)
        For Each row As ZenveraLibDS.zenveraCustomLabelsRow In dtZenveraCustomLabels.Select(value)
            If Not row.IsfsrFieldNameNull _
            AndAlso Not row.IsflbFieldLabelNull Then
                Return row.flbFieldLabel.Trim
            End If
        Next
        Return String.Empty
    End Function

    ''' <summary>
    ''' Saves pending grid edits first, so the checks and the worker see the stored mapping. It then
    ''' validates the mapping and starts the worker; a second import cannot start while one is
    ''' running.
    ''' </summary>
    Private Sub btnImport_Click(sender As System.Object, e As System.EventArgs) Handles btnImport.Click
        Try
            Call UpdateDataRetainPosition()

            With bgwImport
                If .IsBusy Then
                    MessageBox.Show("The Import is already running. Please wait until it has completed to start another import.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else

                    'File field and import column checks
                    With gexJobFieldPositions
                        ' Adds up every mapped position. Unmapped fields hold 0, so a total of 0
                        ' means no field is mapped.
                        Dim totalfields As Integer = 0
                        Dim dbRow As ZenveraLibDS.zenveraImportExportDefRow
                        ' Walks the grid rows and takes the typed definition row behind each one.
                        ' A row whose final cast gives Nothing is skipped.
                        For i As Integer = 0 To .RowCount - 1
                            dbRow = TryCast(TryCast(.GetRow(i).DataRow, DataRowView).Row, ZenveraLibDS.zenveraImportExportDefRow)
                            If Not dbRow Is Nothing Then
                                'sum the fields iedFileIndex if zero then we have to issue a warning that there are no fields left to import
                                totalfields += dbRow.iedFileIndex
                                'check that file column is not higher then the number of columns
                                If dbRow.iedFileIndex > gexJobFilePreview.RootTable.Columns.Count Then
                                    ' A position higher than the number of previewed columns would
                                    ' read past the end of a row in DoWork, so the import stops
                                    ' here. For example, with 8 preview columns, position 8 is
                                    ' accepted as the last column and position 9 is rejected.
                                    LogMessage("Import Jobs could not proceed preview column count [{1}] position set as [{2}] for field [{3}]. ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, gexJobFilePreview.RootTable.Columns.Count, dbRow.iedFileIndex, dbRow.iedDBDisplayName)
                                    MessageBox.Show(String.Format("Import could not proceed. There is a maximum of {0} columns to import.", gexJobFilePreview.RootTable.Columns.Count) & ICU.NewLine(2) & _
                                                    String.Format("Please update {0} column position to be equal to or less than the maximum number of previewed columns.", dbRow.iedDBDisplayName.ToString.Replace(" (Dispatched)", "")), ProductTitle, MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Exclamation)
                                    Return
                                End If
                            End If
                        Next
                        ' Reached only when every position passed the column check. The import
                        ' still stops if no field is mapped.
                        If totalfields.Equals(0) Then
                            LogMessage("Import Jobs could not proceed as no columns are selected to import. ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                            MessageBox.Show("Import could not proceed. There are no column file postions selected." & ICU.NewLine(2) & _
                                            "Please update a least one column position to be equal to a value displayed in the previewed column headers.", ProductTitle, MessageBoxButtons.OK, _
                                            MessageBoxIcon.Exclamation)
                            Return
                        End If
                    End With

                    ' The controls are disabled before the worker starts, so the file, header
                    ' option and mapping cannot change under it. RunWorkerCompleted turns them
                    ' back on.
                    Call EnableImportControls(False)
                    LogMessage("Import Jobs starting ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

                    ' Cancellation support is needed for the CancelAsync call from the Close
                    ' button. Progress reporting is needed for the ten-row updates in DoWork.
                    .WorkerSupportsCancellation = True
                    .WorkerReportsProgress = True

                    'Build args to pass to dowork
                    Dim uploadFiles As ImportJobsArguments
                    ' The path is trimmed and the header flag is read here on the UI thread, and
                    ' the worker gets only these values, not the controls.
                    uploadFiles = New ImportJobsArguments(txtImportFileFullName.Text.Trim, chkIgnoreHeaderRow.Checked, True)
                    .RunWorkerAsync(uploadFiles)

                End If
            End With
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Pushes grid edits into the bound table. Only when GetChanges returns changed rows does it
    ''' write them through the adapter and refill the same key-3 rows, so the grid shows what the
    ''' database now holds. Failures retry through HandledException the same way Load does.
    ''' </summary>
    Private Sub UpdatePositionDataChanges()
        Dim _try As Integer
        Do
            Try
                LogMessage("Updating data changes ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                'save screen to data table
                gexJobFieldPositions.UpdateData()
                Dim changes As ZenveraLibDS.zenveraImportExportDefDataTable = dtZenveraImportExport.GetChanges
                'save the data if changes exist
                If Not changes Is Nothing AndAlso changes.Rows.Count > 0 Then
                    taZenveraImportExport.Update(dtZenveraImportExport)
                    'fill data table /refresh data
                    taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 3)
                End If
                Exit Do
            Catch ex As Exception
                _try += 1
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, _try) Then
                    'retry executing code
                    'nothing to do here but reloop
                Else
                    Exit Do
                End If
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Saves pending edits while keeping the grid at the row the user was viewing. The scroll
    ''' position and first row are restored in Finally, so this also happens when saving fails. If
    ''' reading the position itself throws, both values stay 0 and the grid returns to the top.
    ''' </summary>
    Private Sub UpdateDataRetainPosition()
        Dim position As Integer = 0
        Dim firstrow As Integer = 0
        Try
            position = gexJobFieldPositions.VerticalScrollPosition
            firstrow = gexJobFieldPositions.FirstRow
            UpdatePositionDataChanges()
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        Finally
            gexJobFieldPositions.VerticalScrollPosition = position
            gexJobFieldPositions.FirstRow = firstrow
        End Try
    End Sub

    ''' <summary>
    ''' Sets every position for key 3 to zero directly in the database, then refills the bound table
    ''' so the grid shows the cleared mapping. The command returns a nullable count, and
    ''' GetValueOrDefault logs 0 when no count comes back. Retries follow the same HandledException
    ''' loop as Load.
    ''' </summary>
    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        Dim _try As Integer
        Do
            Try
                Dim result As Integer? = taZenveraImportExport.UpdateFileIndexToZeroByIetRID(3)
                LogMessage("Reset Import Jobs file index to zero affected {1} rows ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, result.GetValueOrDefault)
                taZenveraImportExport.FillByIetRID(dtZenveraImportExport, 3)
                Exit Do
            Catch ex As Exception
                _try += 1
                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, _try) Then
                    'retry executing code
                    'nothing to do here but reloop
                Else
                    Exit Do
                End If
            End Try
        Loop
    End Sub

#End Region

#Region "Import Jobs data processing"

    ''' <summary>
    ''' Runs on the worker thread. It loads the mapped fields, then for each file row builds an XML
    ''' job record from them, submits it and tallies the outcome. Counts, timing and collected
    ''' messages are stored in the result object in Finally, so they are filled in whether the loop
    ''' finishes, is cancelled or jumps to CleanExit.
    ''' </summary>
    Private Sub bgwImport_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwImport.DoWork
        Dim resultsObject As New ImportJobsResult
        ' Counts rows whose submission returned a non-success result or threw. It is subtracted
        ' from the read count to give the imported total.
        Dim failedCreateCount As Integer
        ' Counts data rows only, leaving out a skipped header, and drives the ten-row progress
        ' check. lineCount counts every file row including the header, so messages can quote file
        ' line numbers. For example, with the header skipped, the third data row has fileIndex 3
        ' and lineCount 4.
        Dim fileIndex As Integer
        Dim lineCount As Integer
        Dim tmpField As String = String.Empty
        Dim tmpFieldData As String = String.Empty
        Dim tmpFinalValue As String = String.Empty
        Dim timer As New Stopwatch
        ' Collects per-line parse failures and submission failures, and becomes
        ' InvalidDataMessage.
        Dim logError As New Text.StringBuilder
        ' Despite its name, it collects truncation notes, and becomes TruncatedDataMessage.
        Dim invalidData As New Text.StringBuilder

        Try
            Dim worker As BackgroundWorker = TryCast(sender, BackgroundWorker)
            If Not worker Is Nothing Then
                Dim importRecordset As ZenveraLibDS.zenveraImportExportDefDataTable = New ZenveraLibDS.zenveraImportExportDefDataTable
                Dim _try As Integer
                Do
                    Try
                        ' The worker fills its own table instead of reading the grid-bound one. If
                        ' the retries give up, this table stays empty, so every row writes no
                        ' fields and is counted as zero length.
                        taZenveraImportExport.FillByIetRIDSelectedFields(importRecordset, 3)
                        Exit Do
                    Catch ex As Exception
                        _try += 1
                        If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, _try) Then
                            'retry executing code
                            'nothing to do here but reloop
                        Else
                            Exit Do
                        End If
                    End Try
                Loop

                Dim importArguments As ImportJobsArguments = TryCast(e.Argument, ImportJobsArguments)
                If Not importArguments Is Nothing Then
                    ' The file is checked again because it may have been removed since it was
                    ' previewed. The rows themselves still come from the table loaded at preview
                    ' time.
                    If Not File.Exists(importArguments.ImportFileName) Then
                        logError.AppendFormat("The Import Jobs file [{0}] does not exist, import failed.", importArguments.ImportFileName)
                        GoTo CleanExit
                    End If

                    timer.Start()
                    Dim importLine As Boolean
                    Dim chkDate As DateTime
                    ' Walks the rows loaded at preview time, not a fresh read of the file.
                    For i As Integer = 0 To dataImportJobs.Rows.Count - 1
                        importLine = False
                        lineCount += 1
                        'Skip first row if HeaderRow indicates yes
                        If i = 0 AndAlso importArguments.IgnoreHeaderRow Then
                        Else
                            fileIndex += 1

                            'build a string of xml to create the job from.
                            Dim x As New System.Text.StringBuilder
                            Dim xsUserSettings As New System.Xml.XmlWriterSettings
                            xsUserSettings.OmitXmlDeclaration = True  'Remove <xml> tag from output
                            ' Each row is written into its own StringBuilder, giving a fragment
                            ' such as
                            ' <DispatchGateJobRecord><AllowBlankClient>true</AllowBlankClient>...</DispatchGateJobRecord>.
                            ' This fragment is passed to CreateNewJob as a string.
                            Using XmlWrUserSettings As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(x, xsUserSettings)
                                With XmlWrUserSettings
                                    .WriteStartElement("DispatchGateJobRecord")
                                    .WriteElementString("AllowBlankClient", "true")
                                    For c As Integer = 0 To importRecordset.Rows.Count - 1
                                        'loop through rows with contents and add element for each one that is populated
                                        'table is filled with a where clause so either populated value or no rows are returned.
                                        'need to know db field name, value, and field server type to validate
                                        tmpField = importRecordset(c).iedDBFldName
                                        ' File positions are 1-based, so position 1 reads column
                                        ' index 0. A value that is blank after trimming writes no
                                        ' element for that field.
                                        tmpFieldData = dataImportJobs.Rows(i).Item(importRecordset(c).iedFileIndex - 1).ToString.Trim
                                        'Some fields on ZenveraImportExportDef have incorrect types
                                        If Not String.IsNullOrEmpty(tmpFieldData) Then
                                            ' The field name chooses the conversion and the length
                                            ' limit. A value that fails to parse is logged to
                                            ' logError and left out of the record. importLine is
                                            ' still set after the Select, so the row is still
                                            ' submitted if nothing else was written.
                                            Select Case tmpField
                                                Case "jobFromContactMob",
                                                      "jobFromContactTel",
                                                      "jobTenantPhone",
                                                      "jobToContactMob",
                                                      "jobToContactTel"
                                                    'Strip out non-numeric characters from phone numbers before truncating.
                                                    tmpFieldData = ICU.CleanTelephoneNumber(tmpFieldData, True, False)
                                                    ' When the value returned by ICU.Substring is
                                                    ' shorter than the cleaned input, a note with the
                                                    ' before and after values is added to invalidData.
                                                    ' This is the same cut-and-compare pattern the other
                                                    ' limited text cases use.
                                                    tmpFinalValue = ICU.Substring(tmpFieldData, 50, resultsObject.TruncatedCount)
                                                    If Not tmpFieldData.Length.Equals(tmpFinalValue.Length) Then
                                                        invalidData.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", lineCount.ToString, tmpField, tmpFieldData, tmpFinalValue, vbCrLf)
                                                    End If
                                                    .WriteElementString(tmpField, tmpFinalValue)
                                                ' Boolean.TryParse accepts "True" and "False" in any
                                                ' letter case. Other common yes/no spellings are
                                                ' matched below, and anything else is logged.
                                                Case "jobYesNo1", "jobYesNo2", "jobYesNo3", "jobYesNo4", "jobYesNo5", "jobYesNo6"
                                                    Dim chkBool As Boolean
                                                    If Boolean.TryParse(tmpFieldData, chkBool) Then
                                                        'True or Boolean.TrueString
                                                        .WriteElementString(tmpField, chkBool.ToString.ToLower)
                                                    Else
                                                        'Else loop through for other possible yes/no values
                                                        Select Case tmpFieldData.ToLower
                                                            ' For example, "Y" lowercases to "y" and writes
                                                            ' true, "-1" also writes true, and "2" matches
                                                            ' nothing and is logged.
                                                            Case "yes", "true", "y", "t", "1", "-1"
                                                                .WriteElementString(tmpField, "true")
                                                            Case "no", "false", "n", "f", "0"
                                                                .WriteElementString(tmpField, "false")
                                                            Case Else
                                                                logError.AppendFormat("Line {0} {1} value [{2}]{3}", lineCount.ToString, tmpField, tmpFieldData, vbCrLf)
                                                        End Select
                                                    End If
                                                Case "jobDate1", "jobDate2", "jobDate3", "jobDateTime1", _
                                                     "jobDateTime2", "jobDateTime3", "jobDTDispatch", "jobDTRequired", _
                                                     "jobDTScheduledTime"
                                                    If DateTime.TryParse(tmpFieldData, chkDate) Then
                                                        ' The date is parsed with the current culture and
                                                        ' written in the sortable "s" pattern
                                                        ' yyyy-MM-ddTHH:mm:ss, so the record does not depend
                                                        ' on regional date formats.
                                                        .WriteElementString(tmpField, chkDate.ToString("s"))
                                                    Else
                                                        logError.AppendFormat("Line {0} {1} value [{2}]{3}", lineCount.ToString, tmpField, tmpFieldData, vbCrLf)
                                                    End If
                                                Case "jobCost", "jobCurrency1", "jobCurrency2", "jobCurrency3", "jobCurrency4", "jobCurrency5", "jobCurrency6"
                                                    Dim chkDecimal As Decimal
                                                    ' The Currency style allows a currency symbol,
                                                    ' thousands separators and parentheses for
                                                    ' negatives. Passing Nothing as the provider means
                                                    ' the current culture's symbols are used.
                                                    If Decimal.TryParse(tmpFieldData, Globalization.NumberStyles.Currency, Nothing, chkDecimal) Then
                                                        .WriteElementString(tmpField, chkDecimal)
                                                    Else
                                                        logError.AppendFormat("Line {0} {1} value [{2}]{3}", lineCount.ToString, tmpField, tmpFieldData, vbCrLf)
                                                    End If
                                                Case "jobClientRef",
                                                     "jobFromAddressLine1",
                                                     "jobFromAddressLine2",
                                                     "jobFromCity",
                                                     "jobFromClient",
                                                     "jobFromContactName",
                                                     "jobFromCountry",
                                                     "jobFromPostCode",
                                                     "jobFromState",
                                                     "jobFromSuburb",
                                                     "jobGroup",
                                                     "jobInvoiceRef",
                                                     "jobList1", "jobList2", "jobList3", "jobList4", "jobList5", "jobList6", "jobList7", "jobList8", "jobList9",
                                                     "jobPaymentBy",
                                                     "jobRep",
                                                     "jobTenantName",
                                                     "jobToAddressLine1",
                                                     "jobToAddressLine2",
                                                     "jobToCity",
                                                     "jobToClient",
                                                     "jobToContactName",
                                                     "jobToCountry",
                                                     "jobToPostCode",
                                                     "jobToState",
                                                     "jobToSuburb",
                                                     "jobType",
                                                     "jobVehicle"
                                                    ' Same cut-and-compare pattern with a limit of 50.
                                                    ' The cases below use 100 for the PO and PS fields,
                                                    ' 20 for the account, custom id and response time
                                                    ' fields, and 255 for the email and text fields.
                                                    tmpFinalValue = ICU.Substring(tmpFieldData, 50, resultsObject.TruncatedCount)
                                                    If Not tmpFieldData.Length.Equals(tmpFinalValue.Length) Then
                                                        invalidData.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", lineCount.ToString, tmpField, tmpFieldData, tmpFinalValue, vbCrLf)
                                                    End If
                                                    .WriteElementString(tmpField, tmpFinalValue)
                                                Case "jobPO", "jobPS"
                                                    tmpFinalValue = ICU.Substring(tmpFieldData, 100, resultsObject.TruncatedCount)
                                                    If Not tmpFieldData.Length.Equals(tmpFinalValue.Length) Then
                                                        invalidData.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", lineCount.ToString, tmpField, tmpFieldData, tmpFinalValue, vbCrLf)
                                                    End If
                                                    .WriteElementString(tmpField, tmpFinalValue)
                                                Case "jobAccountNumber", "jobCustomID", "jobResponseTime"
                                                    tmpFinalValue = ICU.Substring(tmpFieldData, 20, resultsObject.TruncatedCount)
                                                    If Not tmpFieldData.Length.Equals(tmpFinalValue.Length) Then
                                                        invalidData.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", lineCount.ToString, tmpField, tmpFieldData, tmpFinalValue, vbCrLf)
                                                    End If
                                                    .WriteElementString(tmpField, tmpFinalValue)
                                                Case "jobEmailAddress",
                                                     "jobText1", "jobText2", "jobText3", "jobText4", "jobText5", "jobText6", "jobText7", "jobText8", "jobText9"
                                                    tmpFinalValue = ICU.Substring(tmpFieldData, 255, resultsObject.TruncatedCount)
                                                    If Not tmpFieldData.Length.Equals(tmpFinalValue.Length) Then
                                                        invalidData.AppendFormat("Line {0} {1} [{2}] to [{3}]{4}", lineCount.ToString, tmpField, tmpFieldData, tmpFinalValue, vbCrLf)
                                                    End If
                                                    .WriteElementString(tmpField, tmpFinalValue)
                                                Case "jobNumericLong1", "jobNumericLong2", "jobNumericLong3", "jobNumericLong4", "jobNumericLong5", "jobNumericLong6", "jobNumericLong7", "jobNumericLong8", "jobNumericLong9", _
                                                     "jobSusRID", "jobZonRID"
                                                    Dim chkInteger As Integer
                                                    If Integer.TryParse(tmpFieldData, chkInteger) Then
                                                        ' Integer.TryParse rejects decimals and values
                                                        ' outside the Int32 range, so "12.5" or a
                                                        ' twelve-digit number is logged instead of written.
                                                        .WriteElementString(tmpField, chkInteger)
                                                    Else
                                                        logError.AppendFormat("Line {0} {1} value [{2}]{3}", lineCount.ToString, tmpField, tmpFieldData, vbCrLf)
                                                    End If
                                                Case "jobNumericSng1", "jobNumericSng2", "jobNumericSng3", "jobNumericSng4", "jobNumericSng5", "jobNumericSng6", "jobNumericSng7", "jobNumericSng8", "jobNumericSng9"
                                                    Dim chkSingle As Single
                                                    If Single.TryParse(tmpFieldData, chkSingle) Then
                                                        ' Parsed with the current culture's number format.
                                                        .WriteElementString(tmpField, chkSingle)
                                                    Else
                                                        logError.AppendFormat("Line {0} {1} value [{2}]{3}", lineCount.ToString, tmpField, tmpFieldData, vbCrLf)
                                                    End If
                                                Case "jobAccAction", "jobEmailStatus"
                                                    Dim chkShort As Short
                                                    If Short.TryParse(tmpFieldData, chkShort) Then
                                                        ' Short holds -32768 to 32767, so a value such as
                                                        ' "40000" is logged instead of written.
                                                        .WriteElementString(tmpField, chkShort)
                                                    Else
                                                        logError.AppendFormat("Line {0} {1} value [{2}]{3}", lineCount.ToString, tmpField, tmpFieldData, vbCrLf)
                                                    End If
                                                Case "jobMemo1", "jobNotes", "jobProducts", "jobSiteAddress"
                                                    ' These fields are written in full, with no length
                                                    ' limit.
                                                    .WriteElementString(tmpField, tmpFieldData)
                                                Case Else
                                                    'This should never happen but just in case it does abort the entire import
                                                    LogMessage("Attempted to import an unknown field {1}. Please contact support. ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tmpField)
                                                    resultsObject.ErrorMessage = String.Format("Import cancelled. Unknown field {0}.", tmpField)
                                                    GoTo CleanExit
                                            End Select
                                            ' Set after every handled case, whether or not the
                                            ' value parsed.
                                            importLine = True
                                        End If
                                    Next c
                                    .WriteEndElement()
                                End With
                            End Using

                            ' A row with no non-blank mapped value is counted as zero length and
                            ' is not submitted.
                            If Not importLine Then
                                resultsObject.ZeroLengthCount += 1
                            Else
                                Try
                                    ' Submits the XML fragment, then writes IDJ.Log between dotted
                                    ' separator lines so each call's log stands apart in the
                                    ' application log.
                                    Dim resultsm As DGJobReply = IDJ.CreateNewJob(x.ToString)
                                    LogMessage(LogSeverity.DottedLine, "")
                                    LogMessage("Import create job log ({0}){2}{1}", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, IDJ.Log, vbCrLf)
                                    LogMessage(LogSeverity.DottedLine, "")

                                    ' Success needs nothing more. Any other result is logged with
                                    ' its description, added to logError and counted as failed.
                                    Select Case resultsm.Result
                                        Case DGJobResult.Success

                                        Case Else
                                            LogMessage(LogSeverity.HadErrors, "Line {1} Create job failed {2} [{3}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, lineCount.ToString, resultsm.Result, resultsm.Description)
                                            logError.AppendFormat("Line {0} Create job failed {1} [{2}]{3}", lineCount.ToString, resultsm.Result, resultsm.Description, vbCrLf)
                                            failedCreateCount += 1
                                    End Select
                                Catch ex As Exception
                                    ' An exception from CreateNewJob is logged here, and the row
                                    ' is added to failedCreateCount and to logError.
                                    LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                                    logError.AppendFormat("Line {0} Create job failed [{1}]{2}", lineCount.ToString, ex.Message, vbCrLf)
                                    failedCreateCount += 1
                                End Try
                            End If
                        End If
                        ' Runs after every file row, including a skipped header, whenever
                        ' fileIndex is a multiple of 10. This means cancellation and progress
                        ' happen about once per ten data rows, and with a skipped header the check
                        ' also runs on the first pass while fileIndex is still 0.
                        If fileIndex Mod 10 = 0 Then
                            If worker.CancellationPending Then
                                LogMessage("Import Job List cancellation pending. ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                                ' Leaving the loop still runs Finally, so the partial counts reach
                                ' the completion handler.
                                Exit For
                            Else
                                ' Uses the same formula as Finally. The result object itself is
                                ' passed to ReportProgress.
                                resultsObject.LinesReadCount = fileIndex
                                resultsObject.TotalImported = resultsObject.LinesReadCount - resultsObject.ZeroLengthCount - failedCreateCount
                                'progress to the UI
                                worker.ReportProgress(0, resultsObject)
                            End If
                        End If
                    Next i
                Else
                    logError.Append("Unable to create Jobs import arguments, import failed")
                End If
            End If

' The GoTo jumps for a missing file or an unknown field land here, and from here execution
' continues into Finally.
CleanExit:
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            ' The exception message is appended with a leading space to any ErrorMessage already
            ' set.
            resultsObject.ErrorMessage &= " " & ex.Message
        Finally
            timer.Stop()
            ' For example, 12340 ms becomes "12.34".
            resultsObject.TimeElapsed = (timer.ElapsedMilliseconds / 1000).ToString("0.00")
            resultsObject.InvalidDataMessage = logError.ToString
            ' Data rows processed before the loop stopped, not counting the header.
            resultsObject.LinesReadCount = fileIndex
            ' Rows with nothing mapped and rows whose creation returned a non-success result are
            ' subtracted. For example, 100 read, 3 empty and 2 failed gives 95. Rows where
            ' CreateNewJob threw are subtracted as well.
            resultsObject.TotalImported = resultsObject.LinesReadCount - resultsObject.ZeroLengthCount - failedCreateCount
            resultsObject.TruncatedDataMessage = invalidData.ToString
        End Try
        ' Set after the Try, so the completion handler receives the result object even after an
        ' exception.
        e.Result = resultsObject
    End Sub

    ''' <summary>
    ''' Shows the running counts from the result object that DoWork passes along.
    ''' </summary>
    Private Sub bgwImport_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwImport.ProgressChanged
        Try
            Dim _results As ImportJobsResult = TryCast(e.UserState, ImportJobsResult)
            If Not _results Is Nothing Then
                Me.lblImportProgress.Text = String.Format("{0} records read and {1} imported.", _results.LinesReadCount, _results.TotalImported)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the summary text from the result, logs it, writes a results file to the import folder
    ''' and shows a dialog that can open that file. Finally disposes the worker and re-enables the
    ''' controls whether or not any of these steps succeeds.
    ''' </summary>
    Private Sub bgwImport_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwImport.RunWorkerCompleted
        Try
            'Get the Result object we returned.
            Dim _results As ImportJobsResult = TryCast(e.Result, ImportJobsResult)
            If Not _results Is Nothing Then

                ' Suffixes for singular and plural wording: 1 gives "1 zero length Job was not
                ' imported." and 3 gives "3 zero length Jobs were not imported."
                Dim tReadIs As String = " was"
                Dim tReadAre As String = "s were"
                Dim truncatedMessage As New Text.StringBuilder
                If _results.ZeroLengthCount <> 0 Then
                    truncatedMessage.AppendFormat("{0} zero length Job{1} not imported.", _results.ZeroLengthCount, IIf(_results.ZeroLengthCount = 1, tReadIs, tReadAre))
                    truncatedMessage.AppendLine()
                End If
                If _results.TruncatedCount <> 0 Then
                    truncatedMessage.AppendFormat("{0} data value{1} truncated.", _results.TruncatedCount, IIf(_results.TruncatedCount = 1, tReadIs, tReadAre))
                    truncatedMessage.AppendLine()
                End If
                If truncatedMessage.ToString.Length > 0 Then
                    ' Assigns rather than appends. The leading blank lines separate this text from
                    ' the counts in the dialog.
                    _results.ResultsMessage = ICU.NewLine(2) & truncatedMessage.ToString.Trim
                End If
                ' Any parse or submission failure logged during the run adds this note.
                If _results.InvalidDataMessage.Length > 0 Then
                    LogMessage("Import Jobs has invalid data please refer to results log for details ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                    _results.ResultsMessage &= ICU.NewLine(2) & "Some of the jobs were not of the correct format and therefore no job created. Please refer to the results file for details."
                End If

                ' A worker exception puts its message in front of the results message. Otherwise,
                ' a cancelled run puts "Import cancelled." in front.
                If Not e.Error Is Nothing Then
                    _results.ResultsMessage = "Import error : " & e.Error.Message & " " & _results.ResultsMessage
                    LogMessage(e.Error.Message & " (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
                ElseIf e.Cancelled Then
                    _results.ResultsMessage = "Import cancelled. " & _results.ResultsMessage
                End If

                Dim errorMessage As String = String.Empty
                ' ErrorMessage is set for an unknown field or a caught exception. Here it only
                ' adds " with errors" to the imported count and writes a debug log line.
                If _results.ErrorMessage.Length <> 0 Then
                    LogMessage("Import Job List Error : " & _results.ErrorMessage & " (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Debug)
                    errorMessage = " with errors"
                End If

                ' For example, 1 gives "1 record read." and 5 gives "5 records read."
                Dim resultTotalRead As String = String.Format("{0} record{1} read.", _results.LinesReadCount, IIf(_results.LinesReadCount = 1, "", "s"))
                Dim resultTotalImported As String = String.Format("{0} record{1} imported{2}.", _results.TotalImported, IIf(_results.TotalImported = 1, "", "s"), errorMessage)
                Dim resultTimeElapsed As String = String.Format("Elasped time {0} seconds.", _results.TimeElapsed)
                Dim importJobListResults As String = String.Format("{0} {1} {2}", resultTotalRead, resultTotalImported, resultTimeElapsed)

                LogMessage("Import Jobs completed : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, importJobListResults)
                LogMessage("Import Jobs result : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, _results.ResultsMessage.Replace(vbCrLf, " ").Trim)
                If Not String.IsNullOrEmpty(_results.InvalidDataMessage.Trim) Then
                    LogMessage("Invalid data result:{2}{1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, _results.InvalidDataMessage.Trim, vbCrLf)
                End If
                If Not String.IsNullOrEmpty(_results.TruncatedDataMessage.Trim) Then
                    LogMessage("Truncated data result:{2}{1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, _results.TruncatedDataMessage.Trim, vbCrLf)
                End If

                ' The name includes a timestamp, so each run writes a new file. DeleteOldLogFiles
                ' is called with the "Import_Jobs" prefix and 93 before the new file is written.
                Dim logFilename As String = String.Format("Import_Jobs_{0}.log", Date.Now.ToString("yyyyMMdd_HHmmss"))
                Try
                    ICU.DeleteOldLogFiles(ImportDir, "Import_Jobs", 93)
                    Dim sb As New Text.StringBuilder
                    With sb
                        .AppendFormat("Import Jobs {0}", ICU.DateNow.ToString("yyyy-MM-dd HH:mm"))
                        .AppendLine()
                        .AppendFormat("Import completed. {0} {1}", importJobListResults, _results.ResultsMessage)
                        .AppendLine()
                        .AppendLine()
                        .AppendLine("----- Invalid data -----")
                        .AppendFormat("{0}", _results.InvalidDataMessage)
                        .AppendLine()
                        .AppendLine("----- Truncated data -----")
                        .AppendFormat("{0}", _results.TruncatedDataMessage)
                    End With
                    LogMessage("Import results saving to {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, logFilename)
                    ' False overwrites rather than appends. If writing fails, the exception is
                    ' logged and the "Results saved to" note is left off the message.
                    My.Computer.FileSystem.WriteAllText(Path.Combine(ImportDir.FullName, logFilename), sb.ToString, False)
                    _results.ResultsMessage &= ICU.NewLine(2) & String.Format("Results saved to {0}", Path.Combine(ImportDir.FullName, logFilename))
                Catch ex As Exception
                    LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                End Try


                Me.lblImportProgress.Text = "Import completed. " & importJobListResults
                Dim finalResponse As New System.Text.StringBuilder
                With finalResponse
                    .AppendFormat("{0}", importJobListResults.Trim)
                    .AppendLine()
                    .AppendLine()
                    .AppendFormat("{0}", _results.ResultsMessage.Trim)
                    .AppendLine()
                    .AppendLine()
                    .AppendFormat("Click the Open button to view the log file.")
                End With

                ' The dialog's second button opens the results file with the shell's default
                ' program for .log files.
                Dim finalResult As DispatchGateDialogResult = DispatchGateInfoBox.Show(finalResponse.ToString.Trim, "Import Completed", My.Resources.information, ProductTitle, "Close", "Open")
                If finalResult = DispatchGateDialogResult.Button2 Then
                    System.Diagnostics.Process.Start(Path.Combine(ImportDir.FullName, logFilename))
                End If

            Else
                ' Reached when the result is not an ImportJobsResult.
                LogMessage("Import Jobs results could not be read, result returned as [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, e.Result.ToString)
                Me.lblImportProgress.Text = "Import has finished but results could not be read."
                MessageBox.Show("Import has finished but results could not be read.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        Finally
            ' Controls are re-enabled in Finally, so a failure while building the summary does not
            ' leave the form locked.
            bgwImport.Dispose()
            Call EnableImportControls(True)
        End Try
    End Sub

#End Region

#Region "Private Functions and Subs"

    ''' <summary>
    ''' Switches the import and reset buttons and the three group boxes together. The Close button
    ''' is not in this list, so it stays usable during an import to request cancellation.
    ''' </summary>
    Private Sub EnableImportControls(enabled As Boolean)
        btnImport.Enabled = enabled
        btnReset.Enabled = enabled
        grpImportFieldPositions.Enabled = enabled
        grpImportFilePreview.Enabled = enabled
        grpSelectJobFile.Enabled = enabled
    End Sub

#End Region


    ''' <summary>
    ''' While an import runs, answering Yes only requests cancellation. The worker stops at its next
    ''' ten-row check and the form stays open; answering No leaves the import running. When no
    ''' import is running, closing goes through FormClosing, which then allows it.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        If bgwImport.IsBusy Then
            LogMessage("Job List import still running prompting user to continue or cancel ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Dim _result As DialogResult = MessageBox.Show("The import is still in progress, do you want to stop the import?", My.Application.Info.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If _result.Equals(Windows.Forms.DialogResult.Yes) Then
                LogMessage("User is stoping the jobs import ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                bgwImport.CancelAsync()
            End If
        Else
            LogMessage("Closing Import Jobs ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Me.Close()
        End If
    End Sub
End Class

#Region "Form Argument and Result Classes"

#End Region
