' Lets a user create, open, edit and save export report definitions, either as files or in the
' database, through a panel of controls and three grids. One report object at a time is held in
' ixr. LoadReportFile copies its properties and its column, formatted-field and selection-criteria
' lists into the controls and three data tables, and UpdateReport copies them back. Every toolbar
' action that yields a report (new, opened from file or picked from the database list) ends in
' LoadReportFile, and both save actions call UpdateReport first. A flag set by UpdateReport tells
' the close button whether the main form's report list needs reloading.
Imports System.IO
Imports Janus.Windows.GridEX

Public Class ucExportReportMaintenance

    ''' <summary>
    ''' Raised by the close button after any needed reload; the EventArgs passed are Nothing, so
    ''' handlers must not read them.
    ''' </summary>
    Friend Event CloseClick As EventHandler

    ''' <summary>
    ''' The three tables live as long as the control and are bound to the grids once, in the
    ''' constructor; loading a report clears and refills them rather than replacing them, so the
    ''' grid bindings keep pointing at the same objects.
    ''' </summary>
    Private dtColumns As ReportsDS.ExportReportColumnsDataTable = New ReportsDS.ExportReportColumnsDataTable()
    Private dtFormat As ReportsDS.ExportFormattedFieldsDataTable = New ReportsDS.ExportFormattedFieldsDataTable()
    Private dtSelection As ReportsDS.ExportReportSelectionDataTable = New ReportsDS.ExportReportSelectionDataTable()

    ''' <summary>
    ''' Holds a file path after Open or Save, but the report name after New or a database load;
    ''' either way it becomes the suggested file name in the Save dialog.
    ''' </summary>
    Private currentReportPath As String = String.Empty

    ''' <summary>
    ''' The report being edited; it stays Nothing until New, Open or a database load, and the save
    ''' and icon actions do nothing while it is Nothing.
    ''' </summary>
    Private ixr As LansatoExportReport = Nothing

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.gexReportColumns.DataSource = Me.dtColumns
        Me.gexFormattedFields.DataSource = Me.dtFormat
        Me.gexSelectionPromptCriteria.DataSource = Me.dtSelection

        ' The editing panel stays disabled until LoadReportFile receives a report, so no field can
        ' be edited without a report behind it.
        Me.pnlExportMaintenance.Enabled = False

        ' Turns the type, data type, database and format grid columns into combo lists.
        Me.AddGridValueLists()

    End Sub

    ''' <summary>
    ''' Hands a FileInfo for the chosen path to the report constructor, then shows the resulting
    ''' report.
    ''' </summary>
    Private Sub LoadReportFromFile(ByVal reportPath As String)

        Dim fi As FileInfo = New FileInfo(reportPath)
        Me.ixr = New LansatoExportReport(fi)

        Me.LoadReportFile()

    End Sub

    Private Sub LoadReportFile()

        ' With no report this does nothing, leaving the controls and grids as they were.
        If Me.ixr IsNot Nothing Then

            Me.pnlExportMaintenance.Enabled = True

            With Me.ixr

                Me.nudColumnWidth.Value = .ColumnWidth
                Me.txtDateFormat.Text = .DateFormat
                Me.txtFilterLabelText.Text = .FilterText
                Me.nudFontSize.Value = .FontSize
                Me.nudHeaderFontSize.Value = .HeaderFontSize
                Me.txtReportName.Text = .Name
                Me.txtReportIcon.Text = .IconData
                Me.chkShowZeros.Checked = .ShowZeros
                Me.txtSQLOrderBy.Text = .SQLOrderBy
                Me.txtSQLSelect.Text = .SQLSelect
                Me.txtSQLWhere.Text = .SQLWhere
                Me.txtTooltip.Text = .ToolTip
                ' Edits to the icon text box are never read back by UpdateReport; the icon changes
                ' only through the load-icon button, which writes straight to the report.
                Me.picIcon.Image = .Icon

            End With

            ' Cleared first so rows of the previously shown report do not mix with the new one;
            ' the two tables below are handled the same way.
            Me.dtColumns.Clear()

            For Each col As LansatoExportReportColumn In Me.ixr.ReportColumns

                Dim row = Me.dtColumns.NewExportReportColumnsRow()
                row.DisplayName = col.DisplayName
                row.FieldName = col.FieldName
                row.FieldTypeFullName = col.FieldTypeFullName
                Me.dtColumns.AddExportReportColumnsRow(row)

            Next

            Me.dtFormat.Clear()

            For Each field As LansatoExportReportFormattedField In Me.ixr.FormattedFields

                Dim row = Me.dtFormat.NewExportFormattedFieldsRow()
                row.Name = field.Name
                row.Format = field.Format
                Me.dtFormat.AddExportFormattedFieldsRow(row)

            Next

            Me.dtSelection.Clear()

            For Each selection As LansatoReportSelection In Me.ixr.SelectionPromptCriteria

                Dim row = Me.dtSelection.NewExportReportSelectionRow()
                row.ControlSQL = selection.rpsControlSQL
                row.ControlSqlDatabase = selection.rpsControlSqlDatabase
                row.ControlSQLOptions = selection.rpsControlSQLOptions
                row.DataType = selection.rpsDataType
                row.FieldName = selection.rpsFieldName
                row.ListOrder = selection.rpsListOrder
                row.SelectionDisplayName = selection.rpsSelectionDisplayName
                Me.dtSelection.AddExportReportSelectionRow(row)

            Next

        End If

    End Sub

    Private Sub tsbNew_Click(sender As Object, e As EventArgs) _
    Handles tsbNew.Click

        ' A fresh report gets placeholder SQL so the user sees the expected shape of each clause
        ' before the panel is enabled.
        Me.ixr = New LansatoExportReport()

        With Me.ixr
            .Name = "New Report"
            .SQLSelect = "SELECT <fields> FROM <table>"
            .SQLWhere = "WHERE ..."
            .SQLOrderBy = "ORDER BY ..."

            ' With no file yet, the report name serves as the default file name offered by the
            ' Save dialog.
            currentReportPath = .Name

        End With

        Me.LoadReportFile()

    End Sub

    Private Sub tsbOpen_Click(sender As Object, e As EventArgs) _
    Handles tsbOpen.Click

        Using dlg As OpenFileDialog = New OpenFileDialog

            With dlg

                .Title = "Open Lorrinix Export Report"
                .Filter = "Lorrinix Export Report|*.oxml|All files (*.*)|*.*"

                If .ShowDialog() = DialogResult.OK Then

                    currentReportPath = .FileName

                    If Not String.IsNullOrEmpty(currentReportPath) Then

                        LoadReportFromFile(currentReportPath)

                    End If
                End If

            End With

        End Using

    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) _
    Handles tsbSave.Click

        If Me.ixr IsNot Nothing Then

            Using dlg As SaveFileDialog = New SaveFileDialog

                With dlg

                    .Title = "Save Lorrinix Export Report As..."
                    .Filter = "Lorrinix Export Report|*.oxml|All files (*.*)|*.*"

                    ' Prefills the dialog with the last path or, for new and database reports, the
                    ' report name.
                    .FileName = currentReportPath

                    ' Display the File Save dialog.
                    If .ShowDialog() = DialogResult.OK Then

                        currentReportPath = .FileName

                        ' Control and grid values are copied into the report before writing;
                        ' without this, edits made since loading would not reach the file.
                        UpdateReport()
                        Me.ixr.SaveToFile(currentReportPath)

                    End If

                End With

            End Using

        End If

    End Sub

    Private Sub tsbLoadIcon_Click(sender As Object, e As EventArgs) _
    Handles tsbLoadIcon.Click

        If Me.ixr IsNot Nothing Then

            Using dlg As OpenFileDialog = New OpenFileDialog

                With dlg

                    .Filter = "PNG Files|*.png|All files (*.*)|*.*"

                    If .ShowDialog() = DialogResult.OK Then

                        If Not String.IsNullOrEmpty(.FileName) Then

                            Dim fi As FileInfo = New FileInfo(.FileName)

                            ' Only an existing file is passed on; the text box and picture are
                            ' then refreshed from the values the report now holds.
                            If fi.Exists Then

                                Me.ixr.LoadIconData(fi)
                                Me.txtReportIcon.Text = Me.ixr.IconData
                                Me.picIcon.Image = Me.ixr.Icon

                            End If

                        End If

                    End If

                End With

            End Using

        End If

    End Sub

    Private Sub tsbSaveToDatabase_Click(sender As Object, e As EventArgs) _
    Handles tsbSaveToDatabase.Click

        If Me.ixr IsNot Nothing Then

            Try

                ' UpdateReport runs first for the same reason as in file saving, and it sets
                ' reportUpdated even if the database save that follows fails.
                Me.UpdateReport()
                Me.ixr.SaveToDatabase()
                MessageBox.Show("Report saved to database.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

            Catch ex As Exception

                ' A failure is logged under this method's name and no message is shown; the
                ' success box appears only when both calls return normally.
                LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())

            End Try

        End If

    End Sub

    Private Sub tsbLoadFromDatabase_Click(sender As Object, e As EventArgs) _
    Handles tsbLoadFromDatabase.Click

        Using dialog As frmExportReportList = New frmExportReportList
            If dialog.ShowDialog() = DialogResult.OK Then
                ' The selected report replaces the one being edited, and the controls are refilled
                ' only when a report came back.
                Me.ixr = dialog.SelectedReport
                If Me.ixr IsNot Nothing Then
                    currentReportPath = ixr.Name
                    LoadReportFile()
                End If
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Copies every edited value from the controls and grids into ixr and rebuilds its three lists
    ''' from the tables, discarding the old entries, so the object matches what is on screen.
    ''' </summary>
    Private Sub UpdateReport()

        If Me.ixr Is Nothing Then
            Return
        End If

        With Me.ixr

            .ColumnWidth = Me.nudColumnWidth.Value
            .DateFormat = Me.txtDateFormat.Text
            .FilterText = Me.txtFilterLabelText.Text
            .FontSize = Me.nudFontSize.Value
            .HeaderFontSize = Me.nudHeaderFontSize.Value
            .Name = Me.txtReportName.Text
            .ShowZeros = Me.chkShowZeros.Checked
            .SQLOrderBy = Me.txtSQLOrderBy.Text
            .SQLSelect = Me.txtSQLSelect.Text
            .SQLWhere = Me.txtSQLWhere.Text
            .ToolTip = Me.txtTooltip.Text

        End With

        Me.ixr.ReportColumns.Clear()

        For Each row In dtColumns

            ' The stored type name is turned into a Type, e.g. Integer picked in the grid is
            ' stored as System.Int32 and resolves to Int32; the value list offers only core System
            ' types, which Type.GetType resolves without an assembly name.
            Me.ixr.ReportColumns.Add(New LansatoExportReportColumn(row.FieldName, _
               row.DisplayName, _
               Type.GetType(row.FieldTypeFullName)))

        Next

        Me.ixr.FormattedFields.Clear()

        For Each row In dtFormat

            ' CStr converts the row values to plain strings for the field constructor.
            Me.ixr.FormattedFields.Add(New LansatoExportReportFormattedField(CStr(row.Name), CStr(row.Format)))

        Next

        Me.ixr.SelectionPromptCriteria.Clear()

        For Each row In dtSelection

            Me.ixr.SelectionPromptCriteria.Add(New LansatoReportSelection( _
            row.SelectionDisplayName, _
            row.DataType, _
            row.ListOrder, _
            row.FieldName, _
            row.ControlSQL, _
            row.ControlSqlDatabase, _
            row.ControlSQLOptions))

        Next

        ' Required for reloading the reports when the control closes
        Me.reportUpdated = True

    End Sub

    ''' <summary>
    ''' Each listed column shows a readable label while storing a different value, so the tables
    ''' hold type names, short codes or database numbers.
    ''' </summary>
    Private Sub AddGridValueLists()

        ' Report Columns
        With Me.gexReportColumns.RootTable.Columns("FieldTypeFullName")

            .HasValueList = True
            .CompareTarget = ColumnCompareTarget.Text

            With .ValueList
                .Clear()

                .Add("System.Boolean", "Boolean")
                .Add("System.DateTime", "DateTime")
                .Add("System.Decimal", "Decimal")
                .Add("System.Double", "Double")
                .Add("System.Int32", "Integer")
                .Add("System.Int64", "Long")
                .Add("System.Int16", "Short")
                .Add("System.Single", "Single")
                .Add("System.String", "String")

            End With

            .EditType = EditType.Combo

        End With

        ' Selection Prompt Criteria

        With Me.gexSelectionPromptCriteria.RootTable.Columns("DataType")

            .HasValueList = True
            .CompareTarget = ColumnCompareTarget.Text

            With .ValueList
                .Clear()

                ' The short code, not the label, is stored in DataType; e.g. choosing Date Range
                ' saves dr.
                .Add("ncbo", "Dropdown (Numeric)")
                .Add("cbo", "Dropdown (Text)")
                .Add("d", "Date")
                .Add("dt", "DateTime")
                .Add("dr", "Date Range")
                .Add("dtr", "DateTime Range")
                .Add("n", "Numeric")
                .Add("nr", "Numeric Range")
                .Add("t", "Text")
                .Add("tr", "Text Range")

            End With

            .EditType = EditType.Combo

        End With

        With Me.gexSelectionPromptCriteria.RootTable.Columns("ControlSqlDatabase")

            .HasValueList = True
            .CompareTarget = ColumnCompareTarget.Text

            With .ValueList
                .Clear()

                ' The database is stored as the integer 0 or 1 and chosen by name.
                .Add(0, "Dispatcher")
                .Add(1, "ZenveraLib")

            End With

            .EditType = EditType.Combo

        End With

        With Me.gexFormattedFields.RootTable.Columns("Format")

            .HasValueList = True
            .CompareTarget = ColumnCompareTarget.Text

            With .ValueList
                .Clear()

                ' Only one format is offered, with the same stored value and label.
                .Add("HoursMinutes", "HoursMinutes")
            End With

            .EditType = EditType.Combo

        End With

    End Sub

    ''' <summary>
    ''' Set by UpdateReport, which runs before every file or database save; nothing resets it, so
    ''' once set, every later close reloads the reports.
    ''' </summary>
    Private reportUpdated As Boolean

    Private Sub tsbClose_Click(sender As Object, e As EventArgs) _
    Handles tsbClose.Click

        ' Reload the reports, because the user may have made changes to the report.
        If Me.reportUpdated Then
            ' The main form's report list is refreshed so saved changes show there.
            frmMain.LoadReportsFromDatabase()
        End If

        ' Raise the close event.
        RaiseEvent CloseClick(Me, Nothing)

    End Sub

    Private Sub tsbDeleteFromDatabase_Click(sender As Object, e As EventArgs) _
    Handles tsbDeleteFromDatabase.Click

        Using dialog As frmExportReportList = New frmExportReportList

            If dialog.ShowDialog = DialogResult.OK Then

                ' The report picked for deletion is kept apart from the one being edited, so the
                ' controls and ixr still belong together whatever the user answers.
                Dim reportToDelete As LansatoExportReport = dialog.SelectedReport
                If reportToDelete IsNot Nothing Then

                    If MessageBox.Show(String.Format("The report [{0}] will be deleted, do you want to continue?", reportToDelete.Name), _
                    ProductTitle, _
                    MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                        ' The row is deleted through the table adapter on the shared connection,
                        ' keyed by the export-report object type and the report name.
                        Using dlgAdapter As DispatcherDSTableAdapters.LorrinixObjectsTableAdapter = _
                        New DispatcherDSTableAdapters.LorrinixObjectsTableAdapter()

                            dlgAdapter.Connection = DispatcherConn
                            Dim result As Integer

                            result = dlgAdapter.DeleteByTypeIdName(DispatchGateEnums.LorrinixObjectsType.ExportReport, reportToDelete.Name)
                            ' The main form's list reloads only for a nonzero delete result; the
                            ' report open in this editor is left untouched either way.
                            If result Then
                                frmMain.LoadReportsFromDatabase()
                            End If

                        End Using
                    End If
                End If
            End If
        End Using
    End Sub

    Private Sub tsbReloadReports_Click(sender As Object, e As EventArgs) _
    Handles tsbReloadReports.Click

        ' Refreshes the main form's report list on demand, whatever reportUpdated holds.
        frmMain.LoadReportsFromDatabase()

    End Sub

End Class
