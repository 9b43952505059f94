' A user control for editing report definitions. The definitions live in a reports table and two
' child tables, selection and sort order, all shown in one hierarchical Janus grid and saved back
' to the database. Construction binds all three table adapters to
' ModDatabaseLocation.ZenveraLibConn, fills the lookup lists for the child-table columns, then
' loads the data. Nearly every toolbar action first calls UpdateChanges to write pending grid
' edits, and only then inserts rows, reloads, or asks frmMain to reload. The dataHasChanged flag
' carries "something was saved" forward to the close handler, and LansatoReports does the file and
' database transfer for import and export.
Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Janus.Windows.GridEX
Imports System.IO
Imports System.Text
Imports System.Xml.XPath
Imports Lorrinix.Common
Imports ClosedXML.Excel

Public Class ucCrystalMaintenance
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Created in the constructor rather than by the designer, so its connection must be set there
    ''' before any Fill or Update.
    ''' </summary>
    Private taSelection As LorriNix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportSelectionTableAdapter
    Private taSortOrder As LorriNix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportSortOrderTableAdapter
    ''' <summary>
    ''' Raised by tsbClose_Click once the save attempt has finished, whether the save succeeded or
    ''' not.
    ''' </summary>
    Friend Event CloseClick As EventHandler

    ''' <summary>
    ''' Set True by UpdateChanges whenever any table had pending rows to write. It is cleared only
    ''' once frmMain has reloaded reports, so it stays True across several saves until reload or
    ''' close.
    ''' </summary>
    Private dataHasChanged As Boolean

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            Me.Tag = New UserControlInfo("Report Maintenance", "Report Maintenance", "Add, remove and edit report objects.")

            ' All three adapters share one connection object, so Fill and Update in this control
            ' always target the same database.
            Me.ZenveraReportsTableAdapter.Connection = ModDatabaseLocation.ZenveraLibConn
            Me.taSelection = New ZenveraLibDSTableAdapters.zenveraReportSelectionTableAdapter
            Me.taSelection.Connection = ModDatabaseLocation.ZenveraLibConn
            Me.taSortOrder = New ZenveraLibDSTableAdapters.zenveraReportSortOrderTableAdapter
            Me.taSortOrder.Connection = ModDatabaseLocation.ZenveraLibConn

            LoadValueLists()

            LoadReportData()
        Catch ex As Exception
            ModLogging.LogException(ex, "ucCrystalMaintenance_New")
        End Try

    End Sub

    Private Sub LoadValueLists()
        Try
            ' Keys are the codes stored in the rpsDataType column and values are the text the grid
            ' shows. Because FillChildValueList compares by text, sorting follows the display
            ' names.
            Dim dataTypes As New ArrayList
            dataTypes.Add(New KeyValuePair(Of String, String)("ncbo", "Dropdown (Numeric)"))
            dataTypes.Add(New KeyValuePair(Of String, String)("cbo", "Dropdown (Text)"))
            dataTypes.Add(New KeyValuePair(Of String, String)("d", "Date"))
            dataTypes.Add(New KeyValuePair(Of String, String)("dt", "DateTime"))
            dataTypes.Add(New KeyValuePair(Of String, String)("dr", "Date Range"))
            dataTypes.Add(New KeyValuePair(Of String, String)("dtr", "DateTime Range"))
            dataTypes.Add(New KeyValuePair(Of String, String)("n", "Numeric"))
            dataTypes.Add(New KeyValuePair(Of String, String)("nr", "Numeric Range"))
            dataTypes.Add(New KeyValuePair(Of String, String)("t", "Text"))
            dataTypes.Add(New KeyValuePair(Of String, String)("tr", "Text Range"))
            ' ValueListData
            FillChildValueList(Me.gexCrystalMaintenance.RootTable.ChildTables(0), "rpsDataType", "Key", "Value", dataTypes)
            ' PopulateValueList binds by the member names "Key" and "Value", so each item returned
            ' by EnumHelper.ToListInt32 must expose members with those names.
            FillChildValueList(Me.gexCrystalMaintenance.RootTable.ChildTables(0), "rpsControlSqlDatabase", "Key", "Value", EnumHelper.ToListInt32(GetType(DispatchGateEnums.DatabaseName)))

            Dim sortOrder As New ArrayList
            ' The sort direction is stored as 0 for ascending and 1 for descending.
            sortOrder.Add(New KeyValuePair(Of Integer, String)(0, "Asc"))
            sortOrder.Add(New KeyValuePair(Of Integer, String)(1, "Desc"))
            FillChildValueList(Me.gexCrystalMaintenance.RootTable.ChildTables(1), "rpoSortOrder", "Key", "Value", sortOrder)
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub
    Private Sub LoadReportData()
        Try
            ' Emptying the child tables discards any unsaved edits in them, which is why callers
            ' run UpdateChanges before reloading.
            Me.ZenveraLibDS.zenveraReportSelection.Clear()
            Me.ZenveraLibDS.zenveraReportSortOrder.Clear()

            Me.ZenveraReportsTableAdapter.Fill(Me.ZenveraLibDS.zenveraReports)
            Me.taSelection.Fill(Me.ZenveraLibDS.zenveraReportSelection)
            Me.taSortOrder.Fill(Me.ZenveraLibDS.zenveraReportSortOrder)
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Writes each table's pending changes in order: selection, sort order, then reports. It
    ''' returns False only if an exception occurs. Tables written before the failure stay written,
    ''' and dataHasChanged may already be True.
    ''' </summary>
    Private Function UpdateChanges() As Boolean
        Try
            ' Commits the cell currently being edited into the dataset. Without this, the last
            ' edit would not appear in GetChanges and would be lost on reload.
            Me.gexCrystalMaintenance.UpdateData()

            ' GetChanges returns Nothing when a table has no added, modified or deleted rows,
            ' hence the null check before Count.
            Dim dtSelectionChanges As DataTable = Me.ZenveraLibDS.zenveraReportSelection.GetChanges
            If dtSelectionChanges IsNot Nothing AndAlso 0 < dtSelectionChanges.Rows.Count Then
                dataHasChanged = True
                Me.taSelection.Update(Me.ZenveraLibDS.zenveraReportSelection)
            End If

            Dim dtSortOrderChanges As DataTable = Me.ZenveraLibDS.zenveraReportSortOrder.GetChanges
            If dtSortOrderChanges IsNot Nothing AndAlso 0 < dtSortOrderChanges.Rows.Count Then
                dataHasChanged = True
                Me.taSortOrder.Update(Me.ZenveraLibDS.zenveraReportSortOrder)
            End If

            Dim dtReportChanges As DataTable = Me.ZenveraLibDS.zenveraReports.GetChanges
            If dtReportChanges IsNot Nothing AndAlso 0 < dtReportChanges.Rows.Count Then
                dataHasChanged = True
                ' The whole table is passed to Update, and the adapter sends only the rows whose
                ' state is not Unchanged.
                Me.ZenveraReportsTableAdapter.Update(Me.ZenveraLibDS.zenveraReports)
            End If
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
            Return False
        End Try
        ' This also returns True when nothing needed saving.
        Return True
    End Function
    ''' <summary>
    ''' Turns a grid column into a lookup that stores keys and displays text. The list is
    ''' late-bound, so listFilter works only when the list exposes a RowFilter property, such as a
    ''' DataView; none of the calls here pass a filter. Any exception is swallowed, which can leave
    ''' the column half configured.
    ''' </summary>
    Private Sub FillChildValueList(ByVal gridEXTable As Janus.Windows.GridEX.GridEXTable, ByVal columnKey As String, ByVal valueMember As String, ByVal textMember As String, ByVal list As Object, Optional ByVal listFilter As String = "", Optional ByVal addNoneValue As Boolean = False, Optional ByVal noneValue As Object = 0, Optional ByVal noneText As String = "")
        Try
            Dim column As Janus.Windows.GridEX.GridEXColumn = gridEXTable.Columns(columnKey)
            column.HasValueList = True
            ' Comparing by text makes sorting and grouping follow the displayed names, not the
            ' stored keys.
            column.CompareTarget = Janus.Windows.GridEX.ColumnCompareTarget.Text
            Dim valueList As Janus.Windows.GridEX.GridEXValueListItemCollection = column.ValueList
            ' Clearing first means repeated calls replace the list instead of appending
            ' duplicates.
            valueList.Clear()
            If Not String.IsNullOrEmpty(listFilter) Then list.RowFilter = listFilter
            valueList.PopulateValueList(list, valueMember, textMember)
            ' The optional "none" entry goes after the populated items. For example, noneValue 0
            ' with noneText "" lets a cell hold 0 and show blank.
            If addNoneValue Then
                valueList.Add(noneValue, noneText)
            End If
            ' AutoComplete lets the user type part of the display text to pick an entry.
            column.EditType = Janus.Windows.GridEX.EditType.AutoComplete
        Catch ex As Exception
            ' do nothing
        End Try
    End Sub
#Region "MenuStrip Items"
    Private Sub tsbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRefresh.Click
        ' A failed save only warns, and the reload still runs, so edits that failed to save are
        ' discarded.
        If Not UpdateChanges() Then
            MessageBox.Show("An error may have occurred saving report changes, please check the log files.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        LoadReportData()
    End Sub
    Private Sub tsbSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSaveChanges.Click
        If Not UpdateChanges() Then
            MessageBox.Show("An error may have occurred saving report changes, please check the log files.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    Private Sub tsmExportAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmExportAll.Click
        ModLogging.LogMessage("Exporting All reports ({0})", MethodBase.GetCurrentMethod.Name.ToString)
        ' Exports the database state, not unsaved grid edits. Clearing ReportOverrides leaves only
        ' reports in the file, the reverse of tsmExportOverrides_Click.
        Dim ir As Lorrinix.dispatchGate.LansatoReports = New Lorrinix.dispatchGate.LansatoReports()
        ir.LoadFromDatabase()
        ir.ReportOverrides = Nothing
        ir.SaveToFile()
    End Sub
    Private Sub tsExportSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsExportSelected.Click
        Try
            Dim repID As Integer
            Dim ids As New System.Text.StringBuilder
            Dim delim As String = String.Empty
            ' Only Record rows count, so group or child rows in the selection are skipped. For
            ' example, selected reports 3 and 7 plus a group row give "3,7".
            For Each item As GridEXSelectedItem In Me.gexCrystalMaintenance.SelectedItems
                If item.RowType = RowType.Record Then
                    repID = item.GetRow.Cells("rptReportNumber").Value
                    ids.AppendFormat("{0}{1}", delim, repID)
                    delim = ","
                End If
            Next
            ' With no record rows selected the string is empty and nothing is exported.
            If Not String.IsNullOrEmpty(ids.ToString.Trim) Then
                ModLogging.LogMessage("Exporting selected report IDs [{1}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, ids.ToString.Trim)
                Dim ir As Lorrinix.dispatchGate.LansatoReports = New Lorrinix.dispatchGate.LansatoReports()
                ir.LoadFromDatabase(ids.ToString.Trim)
                ir.ReportOverrides = Nothing
                ir.SaveToFile()
            End If
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub
    Private Sub tsbAddReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddReport.Click
        ' The save must succeed before the reload below, because LoadReportData would otherwise
        ' throw away the pending edits.
        If Not UpdateChanges() Then
            MessageBox.Show("An error may have occurred saving report changes, please check the log files.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Insert writes the placeholder report straight to the database, bypassing the dataset, so
        ' the reload is what makes it visible.
        Me.ZenveraReportsTableAdapter.Insert("New Report", "Menu Group", "Report Description", 0, 0, Nothing, Nothing)
        LoadReportData()
    End Sub
    Private Sub tsbAddSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddSelection.Click
        ' expand the selected row
        Dim rowIndex As Integer = 0
        ' The row index is captured before saving, because the reload resets grid position. It
        ' stays 0, the first row, when no record row is current.
        If Me.gexCrystalMaintenance.Row >= 0 AndAlso Me.gexCrystalMaintenance.CurrentRow IsNot Nothing AndAlso Me.gexCrystalMaintenance.CurrentRow.RowType.Equals(RowType.Record) Then
            rowIndex = Me.gexCrystalMaintenance.CurrentRow.RowIndex
        End If
        If Not UpdateChanges() Then
            MessageBox.Show("An error may have occurred saving report changes, please check the log files.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            ' GetValue reads the current grid row. If it returns Nothing the nullable has no value
            ' and the user is told to select a report.
            Dim repNumber As Integer? = Me.gexCrystalMaintenance.GetValue("rptReportNumber")
            If repNumber.HasValue Then
                ' The placeholder selection is written directly to the database and appears only
                ' after the reload below.
                Me.taSelection.Insert(repNumber.Value, "Display Name", 0, "fieldName", "", "", "", "")
            Else
                MessageBox.Show("Unable to get report number, ensure report row is selected.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
            ' Insert errors are logged and shown, but the reload and reselection still run.
            MessageBox.Show("An error occurred." & ICU.NewLine(2) & ex.Message, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        LoadReportData()
        ' select the previously selected row
        Me.gexCrystalMaintenance.Row = rowIndex
        If Me.gexCrystalMaintenance.CurrentRow IsNot Nothing Then
            Me.gexCrystalMaintenance.CurrentRow.Expanded = True
        End If
    End Sub
    Private Sub tsbAddSortOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddSortOrder.Click
        ' expand the selected row
        Dim rowIndex As Integer = 0
        If Me.gexCrystalMaintenance.Row >= 0 AndAlso Me.gexCrystalMaintenance.CurrentRow IsNot Nothing AndAlso Me.gexCrystalMaintenance.CurrentRow.RowType.Equals(RowType.Record) Then
            rowIndex = Me.gexCrystalMaintenance.CurrentRow.RowIndex
        End If
        If Not UpdateChanges() Then
            MessageBox.Show("An error may have occurred saving report changes, please check the log files.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            Dim repNumber As Integer? = Me.gexCrystalMaintenance.GetValue("rptReportNumber")
            If repNumber.HasValue Then
                ' The placeholder sort-order row is written directly to the database, like the
                ' selection insert above.
                Me.taSortOrder.Insert(repNumber.Value, 0, "fieldName", 0, 0)
            Else
                MessageBox.Show("Unable to get report number, ensure report row is selected.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
            MessageBox.Show("An error occurred." & ICU.NewLine(2) & ex.Message, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        LoadReportData()
        ' select the previously selected row
        Me.gexCrystalMaintenance.Row = rowIndex
        If Me.gexCrystalMaintenance.CurrentRow IsNot Nothing Then
            Me.gexCrystalMaintenance.CurrentRow.Expanded = True
        End If
    End Sub
    Private Sub tsbReloadReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReloadReports.Click
        ' The reload runs even after a failed save, since the main form reads the database and not
        ' this dataset.
        If Not UpdateChanges() Then
            MessageBox.Show("An error may have occurred saving report changes, please check the log files.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        frmMain.LoadReportsFromDatabase()
        ' sets to false since reloading all reports from db
        dataHasChanged = False
    End Sub
    Private Sub tsbImportReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImportReports.Click
        Dim ir As New LansatoReports
        Try

            ' When LoadFromFile returns False nothing happens and no message is shown. This
            ' handler does not save pending grid edits first, and the reload after a successful
            ' import discards them.
            If ir.LoadFromFile Then
                If ir.SaveToDatabase Then
                    LoadReportData()
                    frmMain.LoadReportsFromDatabase()
                    MessageBox.Show("Imported all report(s) successfully.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("There was an error saving the reports to the database.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        Finally
            ' This only drops the local reference.
            ir = Nothing
        End Try
    End Sub
    Private Sub tsmExportOverrides_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmExportOverrides.Click
        ModLogging.LogMessage("Exporting report overrides ({0})", MethodBase.GetCurrentMethod.Name.ToString)
        Dim ir As Lorrinix.dispatchGate.LansatoReports = New Lorrinix.dispatchGate.LansatoReports()
        ir.LoadFromDatabase()
        ' Clearing Reports leaves only the overrides in the exported file.
        ir.Reports.Clear()
        ir.SaveToFile()
    End Sub
    Private Sub tsmImportOverrides_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmImportOverrides.Click
        Dim ir As New LansatoReports
        Try
            If ir.LoadFromFile Then
                ' Only overrides from the loaded file are written, through
                ' SaveOverridesToDatabase. Success reloads both this grid and the main form.
                If ir.SaveOverridesToDatabase Then
                    LoadReportData()
                    frmMain.LoadReportsFromDatabase()
                    MessageBox.Show("Imported all report overrides successfully.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("There was an error saving the report overrides to the database.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        Finally
            ir = Nothing
        End Try
    End Sub
    Private Sub tsmDeleteOverrides_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDeleteOverrides.Click
        Try
            ' Called on the type, with no instance and no confirmation prompt. On success both
            ' this grid and frmMain reload.
            If Lorrinix.dispatchGate.LansatoReports.DeleteOverridesFromDatabase Then
                LoadReportData()
                frmMain.LoadReportsFromDatabase()
                MessageBox.Show("Deleted all report overrides successfully.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("There was an error deleting the report overrides from the database.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The two button columns take raw file bytes. The whole file is read into memory and set on
    ''' the current row. The bytes exist only in the dataset until the next UpdateChanges writes
    ''' them.
    ''' </summary>
    Private Sub gexCrystalMaintenance_ColumnButtonClick(sender As Object, e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexCrystalMaintenance.ColumnButtonClick
        Select Case e.Column.Key
            Case "rptReport"

                Using fd As New OpenFileDialog
                    fd.DefaultExt = "rpt"
                    fd.Filter = "Crystal Report File|*.rpt|All files (*.*)|*.*"
                    fd.Title = "Import Crystal Report File"
                    If fd.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        Try
                            ' The report number logged is read from the current row, the same row
                            ' SetValue below changes.
                            ModLogging.LogMessage("Updating Report ID [{2}] with file [{1}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, fd.FileName, Me.gexCrystalMaintenance.GetValue("rptReportNumber"))
                            Dim reportFileBytes() As Byte = System.IO.File.ReadAllBytes(fd.FileName)
                            Me.gexCrystalMaintenance.SetValue(e.Column.Key, reportFileBytes)
                        Catch ex As Exception
                            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
                        End Try
                    End If
                End Using
            Case "rptDisplayIcon"
                Using fd As New OpenFileDialog
                    fd.DefaultExt = "png"
                    fd.Filter = "PNG Image File|*.png|All files (*.*)|*.*"
                    fd.Title = "Import PNG Image File"
                    If fd.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        Try
                            ModLogging.LogMessage("Updating Report ID [{2}] with icon file [{1}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, fd.FileName, Me.gexCrystalMaintenance.GetValue("rptReportNumber"))
                            Dim reportFileBytes() As Byte = System.IO.File.ReadAllBytes(fd.FileName)
                            Me.gexCrystalMaintenance.SetValue(e.Column.Key, reportFileBytes)
                        Catch ex As Exception
                            ModLogging.LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
                        End Try
                    End If
                End Using
        End Select
    End Sub
    ''' <summary>
    ''' Saves, then reloads frmMain only if any save during this control's life wrote rows.
    ''' CloseClick is raised in both branches, including after a failed save.
    ''' </summary>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        If UpdateChanges() Then
            ' on close, if data has changed, reload all db data in main form
            If dataHasChanged Then
                frmMain.LoadReportsFromDatabase()
                ' reset on reload
                dataHasChanged = False
            End If
        Else
            MessageBox.Show("An error may have occurred saving report changes, please check the log files.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        RaiseEvent CloseClick(Me, Nothing)
    End Sub
#End Region
End Class
