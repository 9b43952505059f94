Imports Lorrinix.Common
Imports Lorrinix.dispatchGate.DispatcherDSTableAdapters
Imports Lorrinix.dispatchGate.DispatcherDS
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Text

Imports ClosedXML.Excel
Imports System.IO
Imports System.Collections.Generic

''' <summary>
''' Lets the user run a stored export report definition into an Excel file, import report definition
''' files into the database, and list the stored report definitions. LoadExportReport loads a
''' definition by name, applies any user filter to its WHERE clause, asks for a save path, shows a
''' progress form and hands the definition to a shared BackgroundWorker. The worker's DoWork handler
''' queries the database through OleDb, writes the rows into a ClosedXML workbook and returns a
''' result object. The completed handler then closes the progress form and reports success or
''' failure. The shared worker and progress form are the state linking these steps, and IsBusy
''' allows only one export at a time.
''' </summary>
Public NotInheritable Class LansatoExportReportUtilities

    'Filter for the openfiledialog
    Public Const EXPORT_REPORT_FILTER As String = "Lorrinix Export Report|*.oxml|All files (*.*)|*.*"

    ''' <summary>
    ''' Created on first use in LoadExportReport. WithEvents lets the DoWork and RunWorkerCompleted
    ''' handlers below attach to it.
    ''' </summary>
    Private Shared WithEvents bgwExportReport As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Shown while an export runs, then closed and set to Nothing in the completed handler. It is
    ''' created only when Nothing, so an open form is reused.
    ''' </summary>
    Private Shared frmProgress As frmExportReportProgress

    ''' <summary>
    ''' Private so the class holds only shared members and is never instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns as soon as the worker starts. The export result arrives later in
    ''' bgwExportReport_RunWorkerCompleted on the UI thread.
    ''' </summary>
    Public Shared Sub LoadExportReport(ByVal reportName As String)

        If bgwExportReport Is Nothing Then
            bgwExportReport = New System.ComponentModel.BackgroundWorker
        End If

        If Not bgwExportReport.IsBusy Then

            'Load the report, filter if required and then start the report

            Dim lansatoReportDefinition As New LansatoExportReport(reportName)
            Dim result As ReportFilterDialogResult
            Dim filter As String
            Dim saveDialog As SaveFileDialog

            ' The filter dialog appears only when the definition has selection prompts. Otherwise
            ' the definition's own SQLWhere is used unchanged.
            If lansatoReportDefinition.SelectionPromptCriteria.Count > 0 Then

                result = ReportFilter.Show(lansatoReportDefinition.SelectionPromptCriteria)
                If result.DialogResult = DispatchGateEnums.DispatchGateDialogResult.OK Then

                    filter = result.Criteria.SQLWhere
                    lansatoReportDefinition.SQLWhereEnglish = result.Criteria.EnglishWhere

                    If String.IsNullOrEmpty(filter) Then
                        LogMessage("CriteriaSQLWhere is empty no user selected criteria will be applied ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                    Else
                        LogMessage("User selected criteria dialog CriteriaSQLWhere [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, filter)
                        ' Example: with an empty base clause and filter "A=1" the result is "WHERE
                        ' A=1". With base "WHERE B=2" it becomes "WHERE B=2 AND (A=1)". The
                        ' parentheses keep an OR inside the user filter from combining with the
                        ' base clause.
                        If String.IsNullOrEmpty(lansatoReportDefinition.SQLWhere.Trim) Then
                            lansatoReportDefinition.SQLWhere = String.Format("WHERE {0}", filter)
                        Else
                            lansatoReportDefinition.SQLWhere = String.Format("{0} AND ({1})", lansatoReportDefinition.SQLWhere, filter)
                        End If
                    End If

                Else

                    'The user selected to cancel
                    LogMessage("User selected criteria dialog was Cancelled ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                    ' Cancelling leaves before the worker is configured or any save dialog is
                    ' shown.
                    Exit Sub

                End If
            End If

            'Set up the background worker
            bgwExportReport.WorkerSupportsCancellation = True
            bgwExportReport.WorkerReportsProgress = True

            'Add the file location information
            lansatoReportDefinition.FileSaveLocation = System.IO.Path.Combine(modDispatchGateDispatcher.ExportDir.FullName, String.Format("{0}_{1}.xlsx", lansatoReportDefinition.Name, Date.Now.ToString("yyyyMMdd_HHmmss")))

            'Get the save filename
            saveDialog = New SaveFileDialog
            Try
                With saveDialog
                    ' The suggested file name is the report name plus a yyyyMMdd_HHmmss timestamp
                    ' in the export directory, so repeated runs do not suggest the same name.
                    .FileName = lansatoReportDefinition.FileSaveLocation
                    .InitialDirectory = modDispatchGateDispatcher.ExportDir.FullName
                    .Title = lansatoReportDefinition.Name
                    .Filter = "Excel Files|*.xlsx"
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        lansatoReportDefinition.FileSaveLocation = .FileName
                        ' Only created when missing, so an existing progress form is shown again
                        ' instead of opening a second one.
                        If frmProgress Is Nothing Then
                            frmProgress = New frmExportReportProgress(lansatoReportDefinition.Name)
                        End If
                        frmProgress.Show()
                        ' The definition, now holding the final WHERE clause and save path,
                        ' travels as the worker argument. DoWork reads it back with TryCast. If
                        ' the dialog is cancelled, nothing runs.
                        bgwExportReport.RunWorkerAsync(lansatoReportDefinition)
                    End If
                End With
            Finally
                ' Runs whether or not the dialog was shown or threw, so the dialog is always
                ' released.
                If saveDialog IsNot Nothing Then
                    saveDialog.Dispose()
                End If
            End Try

        Else
            MessageBox.Show("The Export is already running. Please wait until it has completed to start another export.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If


    End Sub

    ''' <summary>
    ''' Returns an empty string for DBNull. "HoursMinutes" treats the value as a count of minutes.
    ''' For example, 135 gives "02:15", while 1500 (over a day) gives "25:00" from TotalHours rather
    ''' than the wrapped Hours. 6030 gives "100:30". Any other format returns value.ToString.
    ''' </summary>
    Private Shared Function ApplyFormatting(ByVal value As Object, ByVal formattingType As String) As String

        ApplyFormatting = String.Empty

        If TypeOf value IsNot DBNull Then

            Select Case formattingType

                Case "HoursMinutes"

                    ' CInt throws on a non-numeric value, which ends the export in DoWork's Catch
                    ' block.
                    Dim ts As New System.TimeSpan(0, CInt(value), 0)

                    If ts.Days > 0 Then

                        If ts.TotalHours < 100 Then
                            ApplyFormatting = String.Format("{0:00}:{1:00}", Math.Truncate(ts.TotalHours), ts.Minutes)
                        Else
                            ApplyFormatting = String.Format("{0}:{1:00}", Math.Truncate(ts.TotalHours), ts.Minutes)
                        End If

                    Else
                        ApplyFormatting = String.Format("{0:00}:{1:00}", ts.Hours, ts.Minutes)
                    End If

                Case Else

                    ApplyFormatting = value.ToString

            End Select

        End If

    End Function

    ''' <summary>
    ''' Runs on the worker thread. The sheet layout is: title in row 2, filter text in row 4, column
    ''' headers in row 6, data from row 7, then a "Data as at" line two rows below the last used
    ''' row. Any exception becomes a failed result instead of propagating.
    ''' </summary>
    Private Shared Sub bgwExportReport_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwExportReport.DoWork

        Dim exportResult As New LansatoExportReportResult
        Dim elapsedTimer As New System.Diagnostics.Stopwatch()
        Dim workbook As ClosedXML.Excel.XLWorkbook = Nothing

        Try

            elapsedTimer.Start()

            Dim columnIndex As Integer

            ' If the argument is not a LansatoExportReport, report is Nothing. The next line then
            ' throws and the export is reported as failed.
            Dim report As LansatoExportReport = TryCast(e.Argument, LansatoExportReport)
            Dim reportData As New DataTable
            workbook = New ClosedXML.Excel.XLWorkbook(XLEventTracking.Disabled)

            exportResult.ReportName = report.Name

            'Create and open our worksheet
            Dim worksheet As IXLWorksheet = workbook.AddWorksheet(report.Name)

            'Set the default font size
            worksheet.Style.Font.FontSize = report.FontSize

            'Add a title for the sheet
            worksheet.Cell(2, 1).SetValue(report.Name).Style.Font.SetFontSize(report.HeaderFontSize)

            'Add the where from the filtering
            worksheet.Cell(4, 1).SetValue(report.FilterText)
            worksheet.Cell(4, 2).SetValue(report.SQLWhereEnglish)
            ' Bolds rows 2 to 4 of the first two columns, covering the title and the filter label
            ' and text.
            worksheet.Range(2, 1, 4, 2).Style.Font.SetBold(True)

            'Set the width per column
            worksheet.ColumnWidth = report.ColumnWidth

            'Set whether to show zero values
            worksheet.ShowZeros = report.ShowZeros

            'Columns in the report to be formatted as a date
            Dim dateColumns As New List(Of String)

            ' Each report column defines both a typed DataTable column and a row-6 header.
            ' columnIndex is 1-based to match worksheet column numbers.
            For Each column As LansatoExportReportColumn In report.ReportColumns

                columnIndex += 1

                'Add the column to the data table
                reportData.Columns.Add(column.FieldName, column.FieldType)

                'Add the column into the worksheet
                worksheet.Cell(6, columnIndex).SetValue(column.DisplayName)

                'if the column is a date then note what column it is for formatting after completion
                If column.FieldTypeFullName.Equals(GetType(Date).FullName) Then
                    ' Column numbers are kept as text so they can later be joined into a list such
                    ' as "2,5".
                    dateColumns.Add(columnIndex.ToString)
                End If

            Next

            'Load the data 
            Using dbc As New OleDbConnection(DispatcherConn.ConnectionString)

                'Build the full SQL for the report
                Dim SQL As String = String.Format("{0} {1} {2}", report.SQLSelect, report.SQLWhere, report.SQLOrderBy).Trim()

                LogMessage("Report SQL [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, SQL)

                ' Fill loads into the columns already defined above, matching result columns by
                ' name.
                Dim da As New OleDbDataAdapter(SQL, dbc)

                dbc.Open()
                da.Fill(reportData)
                dbc.Close()

            End Using

            'Record count 
            exportResult.RecordCount = reportData.Rows.Count

            'Formatted fields
            If report.FormattedFields.Count > 0 Then

                ' Each formatted string is written back into the same DataTable column, so that
                ' column's type must accept it. A failed conversion is caught and the export is
                ' reported as failed.
                For Each row In reportData.Rows

                    For Each field As LansatoExportReportFormattedField In report.FormattedFields

                        'update the field with the formatted value
                        row.Item(field.Name) = ApplyFormatting(row.Item(field.Name), field.Format)

                    Next

                Next

            End If

            ' Data starts in row 7, directly below the row-6 headers, in DataTable column order.
            worksheet.Cell(7, 1).InsertData(reportData.AsEnumerable())
            'The data load has to be complete before the columns are formatted
            If dateColumns.Count > 0 Then
                ' Example: date columns 2 and 5 give Columns("2,5"), so both columns get the
                ' report's date format.
                worksheet.Columns(String.Join(",", dateColumns.ToArray)).Style.DateFormat.SetFormat(report.DateFormat)
            End If

            'Get the first cell on the next row after the export
            worksheet.Cell(worksheet.LastRowUsed.RangeAddress.FirstAddress.RowNumber + 2, 1).SetValue(String.Format("Data as at {0}", Date.Now.ToString(report.DateFormat)))
            'Save the workbook
            workbook.SaveAs(report.FileSaveLocation)
            ' FilePath and the success text are set only when SaveAs completes without throwing.
            exportResult.FilePath = report.FileSaveLocation
            exportResult.Result = "Export completed successfully"

        Catch ex As Exception

            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            exportResult.Result = "Export failed"
            ' A non-empty Error is what makes the completed handler show the error box instead of
            ' the summary.
            exportResult.Error = ex.Message

        Finally

            elapsedTimer.Stop()
            If workbook IsNot Nothing Then
                workbook.Dispose()
            End If
            ' Set on both success and failure. For example, 2340 ms gives "2.34".
            exportResult.TimeElapsed = (elapsedTimer.ElapsedMilliseconds / 1000).ToString("0.00")

        End Try

        ' Assigned after the Try block, so the completed handler receives a result object from
        ' both paths.
        e.Result = exportResult

    End Sub

    ''' <summary>
    ''' Runs on the UI thread once DoWork returns. It closes the progress form, then shows either a
    ''' summary with an "Open" button or the error message.
    ''' </summary>
    Private Shared Sub bgwExportReport_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwExportReport.RunWorkerCompleted
        Try

            If frmProgress IsNot Nothing Then
                frmProgress.Close()
                frmProgress = Nothing
            End If

            Dim result As LansatoExportReportResult = TryCast(e.Result, LansatoExportReportResult)

            If result IsNot Nothing Then

                If String.IsNullOrEmpty(result.Error) Then

                    Dim information As New StringBuilder()
                    ' Pluralises the count: 1 gives "1 record", while 0 or 3 give "records".
                    information.AppendFormat("{0} record{1} exported to", result.RecordCount, IIf(result.RecordCount = 1, "", "s"))
                    information.AppendLine()
                    information.AppendFormat("{0}", result.FilePath)
                    information.AppendLine()
                    information.AppendFormat("Elapsed time {0} seconds", result.TimeElapsed)

                    Dim infoBoxResult As DispatchGateEnums.DispatchGateDialogResult = DispatchGateInfoBox.Show(information.ToString, result.Result, My.Resources.information, modDispatchGateDispatcher.ProductTitle, "Close", "Open")

                    If infoBoxResult = DispatchGateEnums.DispatchGateDialogResult.Button2 Then
                        ' Button2 is the "Open" button. The file is opened through its shell file
                        ' association.
                        System.Diagnostics.Process.Start(result.FilePath)
                    End If

                Else

                    DispatchGateInfoBox.Show(result.Error, result.Result, My.Resources.messages_error, modDispatchGateDispatcher.ProductTitle, "Close")

                End If

            Else

                MessageBox.Show("Export has finished but results could not be read.", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        Finally
            ' Runs after every completed export, in Finally, so it also runs when the result
            ' display throws.
            bgwExportReport.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Imports an Lorrinix Export Report file into the database
    ''' </summary>
    ''' <returns>True if successfully imported, False if an error occurred</returns>
    Public Shared Function ImportExportReport() As Boolean

        ' Returns True when the user cancels as well as after a successful import. It returns
        ' False only when an exception is caught.
        Try

            Using openDialog As New OpenFileDialog()

                With openDialog
                    .Title = "Import Lorrinix Export Report"
                    .Filter = EXPORT_REPORT_FILTER

                    If .ShowDialog = Windows.Forms.DialogResult.OK AndAlso
                        Not String.IsNullOrEmpty(.FileName) Then

                        Dim f As New System.IO.FileInfo(.FileName)
                        ' The definition is built from the chosen file and then written to the
                        ' database.
                        Dim report As New LansatoExportReport(f)
                        report.SaveToDatabase()

                    End If
                End With
            End Using

            Return True

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads every stored object of the export-report type and builds a definition from each name.
    ''' Rows without a name are logged and skipped.
    ''' </summary>
    Public Shared Function GetExportReports() As List(Of LansatoExportReport)

        Dim exportReports As New List(Of LansatoExportReport)

        Try
            'Get list of reports
            Using ota As New LorrinixObjectsTableAdapter
                ' The adapter's connection is set explicitly to the dispatcher database before
                ' filling.
                ota.Connection = modDatabaseLocation.DispatcherConn
                Dim dt As New LorrinixObjectsDataTable
                ota.FillByTypeID(dt, LorrinixObjectsType.ExportReport)
                For Each row As LorrinixObjectsRow In dt
                    If Not row.IsobjNameNull Then
                        exportReports.Add(New LansatoExportReport(row.objName))
                    Else
                        LogMessage(LogSeverity.Warning, "No name exists for LorrinixObjectsType RID [{1}] not added to list ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, row.objRID)
                    End If

                Next
            End Using

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

        ' An exception is logged rather than rethrown. The list returned may then be partial or
        ' empty, but it is never Nothing.
        Return exportReports

    End Function

End Class
