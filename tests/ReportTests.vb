Imports Lorrinix.dispatchGate.modDispatchGateDispatcher

' Reports: each through the frmMain menu item, toolbar button or key that starts it,
' the prompts it opens answered as a user would.
Public Class ReportTests

    ''' <summary>Stores a report (plain-text layout) with a "contains" prompt on the client in the library database.</summary>
    Private Shared Sub AddCrystalReport(number As Integer, layout As String)
        ' The layout text goes in as a SQLite blob literal: its UTF-8 bytes are written as hex
        ' with the dashes removed. For example, "Ti" becomes "5469" and then X'5469'.
        Dim hex = BitConverter.ToString(Text.Encoding.UTF8.GetBytes(layout)).Replace("-", "")
        ZenveraScalar("INSERT INTO zenveraReports (rptReportDisplayName, rptCategoryName, rptTooltip, rptListOrder, rptReportNumber, rptReport) VALUES ('Jobs by client', 'Jobs', 'tip', 1, " & number & ", X'" & hex & "')")
        ' The report gets one text prompt on jobPaymentBy with the "contains" option. Later tests
        ' reuse report number 8 and rewrite this row with UPDATE.
        ZenveraScalar("INSERT INTO zenveraReportSelection (rpsReportNumber, rpsSelectionDisplayName, rpsListOrder, rpsFieldName, rpsDataType, rpsControlSQL, rpsControlSQLDatabase, rpsControlSQLOptions) VALUES (" & number & ", 'Client', 1, 'jobPaymentBy', 't', '', 'Dispatcher', 'contains')")
    End Sub

    ''' <summary>
    ''' The viewer's rows are read from the first DataGridView found under it, depth first. First
    ''' throws if the viewer holds none.
    ''' </summary>
    Private Shared Function Grid(c As Control) As DataGridView
        Return AllControls(c).OfType(Of DataGridView)().First()
    End Function

    ''' <summary>
    ''' This walks the tree pre-order: each control is yielded before its own children, so controls
    ''' nested in panels or user controls are reached too.
    ''' </summary>
    Private Shared Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each d In AllControls(child)
                Yield d
            Next
        Next
    End Function

    <Fact>
    Public Sub GridReportShowsCompletedJobsOfAClient()
        Dim f = ProgramUnderTest.OpenMain()
        ' Acme has three jobs and Bolt has one. The counts asserted below show that only one of
        ' Acme's jobs passes the default filter, and two do once All Jobs is checked. Bolt's job
        ' never matches the client text.
        Execute("INSERT INTO Jobs (jobSusRID, jobPaymentBy) VALUES (7, 'Acme'), (2, 'Acme'), (7, 'Bolt'), (11, 'Acme')")
        f.mnuShowReports.PerformClick()
        f.tsbReport1.PerformClick()
        Dim uc = f.tcReports.SelectedTab.Controls.OfType(Of ucGridReport)().Single()
        ' A lower-case fragment must still match "Acme", so the client filter is partial and
        ' ignores case.
        uc.tstClientLike.Text = "acm"
        uc.tsbReportsRefresh.PerformClick()
        ' The refresh loads in the background, so the test waits for rows before checking the
        ' exact count.
        Dialogs.WaitFor(Function() uc.gexGridReport.RowCount > 0)
        Assert.Equal(1, uc.gexGridReport.RowCount)
        uc.tsbAllJobs.Checked = True
        uc.tsbReportsRefresh.PerformClick()
        ' This waits for more than one row, because the grid still shows the single row from the
        ' first load.
        Dialogs.WaitFor(Function() uc.gexGridReport.RowCount > 1)
        Assert.Equal(2, uc.gexGridReport.RowCount)
    End Sub

    <Fact>
    Public Sub CrystalReportAsksForTheClientAndShowsItsJobs()
        Dim f = ProgramUnderTest.OpenMain()
        Execute("INSERT INTO Jobs (jobJobNumber, jobSusRID, jobPaymentBy) VALUES (1, 7, 'Acme'), (2, 7, 'Bolt'), (3, 25, 'Acme')")
        ' The layout is plain key=value lines split by LF. Its WHERE clause drops job 3 (status
        ' 25), and the prompt answered below drops Bolt.
        AddCrystalReport(7, "Title=Jobs by client" & vbLf & "txoDatabaseName=Dispatcher" & vbLf & "txoSelectQuery=SELECT jobJobNumber, jobPaymentBy FROM Jobs" & vbLf &
                            "txoWhereClause=WHERE jobSusRID <> 25" & vbLf & "txoOrderBy=ORDER BY jobJobNumber" & vbLf)
        ' The report was inserted behind the program's back, so the list is reloaded to add a
        ' toolbar button keyed by the report number ("7").
        f.LoadReportsFromDatabase()
        f.mnuShowReports.PerformClick()
        CType(f.tsReports.Items("7"), ToolStripButton).PerformClick()
        Dim uc = f.tcReports.SelectedTab.Controls.OfType(Of ucCrystalReport)().Single()
        ' The handler is registered before the dialog exists. The dialog only opens when Refresh
        ' is clicked further down.
        Dialogs.Answer(Of frmReportFilter)(
            Sub(r)
                r.Controls.Find("txtTextNumeric", True).Single().Text = "acm"
                Dialogs.Control(Of Button)(r, "btnApply").PerformClick()
            End Sub)
        uc.tsbRefresh.PerformClick()
        ' ReportSource is set only once the report has loaded.
        Dialogs.WaitFor(Function() uc.crViewer.ReportSource IsNot Nothing)
        ' The grid's empty new-record row is not data and is left out.
        Dim rows = Grid(uc.crViewer).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
        ' Only job 1 is both Acme and outside status 25.
        Assert.Equal({"1"}, rows.Select(Function(r) CStr(r.Cells(0).FormattedValue)))
        Dim file = Path.Combine(DataFolder, "jobs.xls")
        ' Both the save dialog and the info box shown after the export are answered in advance,
        ' because the export click blocks on them.
        Dialogs.AnswerFileDialog(file)
        Dialogs.Answer(Of frmInfoBox)(Sub(i) i.btnOne.PerformClick())
        uc.tsbExportToExcel.PerformClick()
        Assert.Contains("Acme", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub ExportReportWritesTheClientsJobsToExcel()
        Dim f = ProgramUnderTest.OpenMain()
        ' jobNumericLong1 1500 is expected to export as "25:00": read as minutes, 1500 / 60 gives
        ' 25 hours and 0 minutes.
        Execute("INSERT INTO Jobs (jobJobNumber, jobPaymentBy, jobNumericLong1) VALUES (1, 'Acme', 1500), (2, 'Bolt', 20)")
        Dim rpt As New LansatoExportReport With {.Name = "Durations", .SQLSelect = "SELECT jobJobNumber, jobNumericLong1 FROM Jobs", .SQLOrderBy = "ORDER BY jobJobNumber"}
        rpt.ReportColumns.Add(New LansatoExportReportColumn("jobJobNumber", "Job", GetType(Integer)))
        rpt.ReportColumns.Add(New LansatoExportReportColumn("jobNumericLong1", "Duration", GetType(String)))
        rpt.FormattedFields.Add(New LansatoExportReportFormattedField("jobNumericLong1", "HoursMinutes"))
        ' The "=" option makes this prompt an exact match, so only Acme's job 1 is exported.
        rpt.SelectionPromptCriteria.Add(New LansatoReportSelection("Client", "t", 1, "jobPaymentBy", "", "Dispatcher", "="))
        ' The report is saved straight to the database and then the reports are reloaded, so the
        ' Export menu gains an item named "Durations".
        rpt.SaveToDatabase()
        f.LoadReportsFromDatabase()
        Dim file = Path.Combine(DataFolder, "durations.xlsx")
        Dialogs.Answer(Of frmReportFilter)(
            Sub(r)
                r.Controls.Find("txtTextNumeric", True).Single().Text = "Acme"
                ' The file dialog answer is queued inside the filter dialog's handler, before
                ' Apply, because the save dialog opens after Apply.
                Dialogs.AnswerFileDialog(file)
                Dialogs.Control(Of Button)(r, "btnApply").PerformClick()
            End Sub)
        Assert.StartsWith("1 record exported to", ExportFromMenu(f, "Durations"))
        Using book As New ClosedXML.Excel.XLWorkbook(file)
            Dim sheet = book.Worksheet(1)
            ' Column headings sit on row 6 and data starts on row 7. Row 4, column 2 carries the
            ' filter in words, checked next.
            Assert.Equal({"Job", "Duration", "1", "25:00"}, {sheet.Cell(6, 1).GetString(), sheet.Cell(6, 2).GetString(), sheet.Cell(7, 1).GetString(), sheet.Cell(7, 2).GetString()})
            Assert.Equal("Client equals 'Acme'", sheet.Cell(4, 2).GetString())
        End Using
    End Sub

    <Fact>
    Public Sub ReportMaintenanceAddsAReportFromAFile()
        Dim f = ProgramUnderTest.OpenMain()
        Dim layout = Path.Combine(DataFolder, "zones.rpt"), icon = Path.Combine(DataFolder, "zones.png")
        File.WriteAllText(layout, "Title=Zones" & vbLf & "txoDatabaseName=Dispatcher" & vbLf & "txoSelectQuery=SELECT zonDisplayName FROM Zones" & vbLf)
        ' The icon file holds plain text, so its stored blob can be compared as text in the final
        ' query.
        File.WriteAllText(icon, "icon")
        ' Ctrl+F10 is raised through frmMain's OnKeyDown, as a key press would be, to open the
        ' Report Maintenance tab.
        Dialogs.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F10))
        Dim uc = f.tcReports.TabPages("Report Maintenance").Controls.OfType(Of ucCrystalMaintenance)().Single()
        uc.tsbAddReport.PerformClick()
        Dim grid = uc.gexCrystalMaintenance
        ' The added row appears only after the grid's data arrives, so the test waits for it
        ' before typing into row 0.
        Dialogs.WaitFor(Function() Dialogs.Table(grid).RowCount > 0)
        Dialogs.TypeIn(grid, "rptReportDisplayName", "Zones", 0)
        Dialogs.TypeIn(grid, "rptReportNumber", "9", 0)
        ' Each cell button opens a file dialog, so its answer is queued before the click. The
        ' chosen file's contents are stored in that column.
        Dialogs.AnswerFileDialog(layout)
        Dialogs.ClickCellButton(grid, "rptReport")
        Dialogs.AnswerFileDialog(icon)
        Dialogs.ClickCellButton(grid, "rptDisplayIcon")
        ' Nothing is saved explicitly: the database check below passes only if closing the screen
        ' writes the new row.
        uc.tsbClose.PerformClick()
        ' SQLite's || joins the values, and CAST(... AS TEXT) turns each blob back into its file
        ' text. A match therefore proves the bytes were stored unchanged.
        Assert.Equal("Zones:" & File.ReadAllText(layout) & ":icon", CStr(ZenveraScalar("SELECT rptReportDisplayName || ':' || CAST(rptReport AS TEXT) || ':' || CAST(rptDisplayIcon AS TEXT) FROM zenveraReports WHERE rptReportNumber = 9")))
    End Sub

    <Fact>
    Public Sub ExportReportMaintenanceSavesANewReportToTheDatabase()
        Dim f = ProgramUnderTest.OpenMain()
        ' Ctrl+F11 opens the Export Report Maintenance tab.
        Dialogs.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F11))
        Dim uc = f.tcReports.TabPages("Export Report Maintenance").Controls.OfType(Of ucExportReportMaintenance)().Single()
        uc.tsbNew.PerformClick()
        uc.txtReportName.Text = "Zones list"
        uc.txtSQLSelect.Text = "SELECT zonDisplayName FROM Zones"
        uc.txtSQLWhere.Text = ""
        ' A selection prompt typed into the new-record row of its grid, the row left with Enter.
        Dim prompts = uc.gexSelectionPromptCriteria, newRow = Dialogs.Table(prompts).RowCount - 1
        ' The False argument keeps the new row open across the three cells; the Enter key below
        ' then leaves it and commits the record.
        Dialogs.TypeIn(prompts, "SelectionDisplayName", "Zone", newRow, False)
        Dialogs.TypeIn(prompts, "ListOrder", "1", newRow, False)
        Dialogs.TypeIn(prompts, "FieldName", "zonDisplayName", newRow, False)
        Dialogs.Raise(Dialogs.Table(prompts), "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Using Dialogs.WatchMessageBoxes()
            uc.tsbSaveToDatabase.PerformClick()
        End Using
        Assert.Equal({"Report saved to database."}, Dialogs.Messages)
        Dim saved As New LansatoExportReport("Zones list")
        ' Order By was never typed, yet it comes back as "ORDER BY ...", the text the screen holds
        ' for a new report.
        Assert.Equal({"SELECT zonDisplayName FROM Zones", "", "ORDER BY ..."}, {saved.SQLSelect, saved.SQLWhere, saved.SQLOrderBy})
        ' ListOrder is typed as "1" and read back as 1, so it survives as a number.
        Assert.Equal({"Zone 1 zonDisplayName"}, saved.SelectionPromptCriteria.Select(Function(p) p.rpsSelectionDisplayName & " " & p.rpsListOrder & " " & p.rpsFieldName))
        ' Another report picked for deletion and kept (No): the next save still writes only the report on screen, without the other's icon.
        Dim other As New LansatoExportReport With {.Name = "Other", .IconData = "b3RoZXI="}
        other.SaveToDatabase()
        ' The report list picks "Other" as the report to delete.
        Dialogs.Answer(Of frmExportReportList)(Sub(d)
                                                   d.lstReports.SelectedIndex = d.lstReports.FindStringExact("Other")
                                                   d.btnOK.PerformClick()
                                               End Sub)
        ' The confirmation is answered No, so Other stays, and the save that follows still writes
        ' only "Zones list".
        Using Dialogs.WatchMessageBoxes(DialogResult.No)
            uc.tsbDeleteFromDatabase.PerformClick()
            uc.tsbSaveToDatabase.PerformClick()
        End Using
        Assert.Equal({"The report [Other] will be deleted, do you want to continue?", "Report saved to database."}, Dialogs.Messages)
        ' The on-screen report is saved with an empty icon, and Other keeps its own.
        Assert.Equal({"", "b3RoZXI="}, {New LansatoExportReport("Zones list").IconData, New LansatoExportReport("Other").IconData})
        ' A save the database refuses is not shown as done.
        Execute("ALTER TABLE LorrinixObjects RENAME TO LorrinixObjectsOld")
        Using Dialogs.WatchMessageBoxes()
            uc.tsbSaveToDatabase.PerformClick()
        End Using
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ReportPromptsAndSortOrderMakeTheQuery()
        Dim f = ProgramUnderTest.OpenMain()
        ' The doubled quote stores the name O'Brien. It is used here to show that a quote in a
        ' prompt value does not break the built query.
        Execute("INSERT INTO Jobs (jobJobNumber, jobPaymentBy, jobDTRequired) VALUES (1, 'O''Brien', '2026-12-10 09:00:00'), (2, 'O''Brien', '2026-12-10 23:30:00'), " &
                "(3, 'O''Brien', '2026-12-11 00:00:01'), (4, 'O''Brien', '2026-12-09 00:00:00'), (5, 'Bolt', '2026-12-10 10:00:00')")
        AddCrystalReport(8, "Title=Jobs" & vbLf & "txoDatabaseName=Dispatcher" & vbLf & "txoSelectQuery=SELECT jobJobNumber FROM Jobs" & vbLf & "txoOrderBy=ORDER BY jobJobNumber" & vbLf)
        ' The first prompt is changed from "contains" to an exact "=" match.
        ZenveraScalar("UPDATE zenveraReportSelection SET rpsControlSQLOptions = '=' WHERE rpsReportNumber = 8")
        ' A date-range prompt ('dr') with no option and a combo prompt ('cbo') are added. The
        ' combo's list comes from the given query on the Dispatcher database.
        ZenveraScalar("INSERT INTO zenveraReportSelection (rpsReportNumber, rpsSelectionDisplayName, rpsListOrder, rpsFieldName, rpsDataType, rpsControlSQL, rpsControlSQLDatabase, rpsControlSQLOptions) VALUES " &
                       "(8, 'Required', 2, 'jobDTRequired', 'dr', '', 'Dispatcher', ''), (8, 'Client list', 4, 'jobPaymentBy', 'cbo', 'SELECT DISTINCT jobPaymentBy FROM Jobs', 'Dispatcher', '=;jobPaymentBy;jobPaymentBy')")
        ' The Job prompt and the sort order are added in Report Maintenance and typed into the report's child rows.
        Dialogs.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F10))
        Dim rm = f.tcReports.TabPages("Report Maintenance").Controls.OfType(Of ucCrystalMaintenance)().Single()
        ' Adding a prompt and a sort order gives the report two child grids. The wait lets both
        ' fill before rows are picked.
        rm.tsbAddSelection.PerformClick()
        rm.tsbAddSortOrder.PerformClick()
        Dim children = rm.gexCrystalMaintenance.Controls.OfType(Of Janus.Windows.GridEX.GridEX)().ToList()
        Dialogs.WaitFor(Function() children.Count = 2 AndAlso Dialogs.Table(children(0)).RowCount = 3 AndAlso Dialogs.Table(children(1)).RowCount = 1)
        ' The new prompt row is found by the default display name it starts with.
        Dim newPrompt = children(0).GetRows().Single(Function(r) CStr(r.Cells("rpsSelectionDisplayName").Value) = "Display Name").RowIndex
        ' Column names and values alternate, so the loop below steps by 2 and types value i+1 into
        ' column i.
        Dim typed = {"rpsSelectionDisplayName", "Job", "rpsListOrder", "3", "rpsFieldName", "jobJobNumber", "rpsDataType", "Numeric", "rpsControlSQLOptions", ">="}
        For i = 0 To typed.Length - 1 Step 2
            Dialogs.TypeIn(children(0), typed(i), typed(i + 1), newPrompt, False)
        Next
        ' A single sort row on job number, descending, gives the expected order 4 then 2.
        Dialogs.TypeIn(children(1), "rpoFieldName", "jobJobNumber", 0, False)
        Dialogs.TypeIn(children(1), "rpoSortOrder", "Desc", 0, False)
        ' The changes are saved, then the reports are reloaded so the toolbar runs the updated
        ' report.
        rm.tsbSaveChanges.PerformClick()
        f.LoadReportsFromDatabase()
        f.mnuShowReports.PerformClick()
        CType(f.tsReports.Items("8"), ToolStripButton).PerformClick()
        Dim uc = f.tcReports.SelectedTab.Controls.OfType(Of ucCrystalReport)().Single()
        Dim outside As List(Of String) = Nothing
        Dialogs.Answer(Of frmReportFilter)(
            Sub(r)
                ' Two text boxes are found: the first is the client prompt and the second is the
                ' new Job prompt (>= 2).
                Dim texts = AllControls(r).Where(Function(c) c.Name = "txtTextNumeric").ToList()
                texts(0).Text = "O'Brien"
                texts(1).Text = "2"
                Dim range = AllControls(r).OfType(Of ucDateRangePrompt)().Single()
                ' The client list and the date pickers lie inside the dialog.
                Dim right = Function(c As Control) r.RectangleToClient(c.RectangleToScreen(c.ClientRectangle)).Right
                ' This collects the names of combos and date pickers that reach past the dialog's
                ' client width; the list is asserted empty at the end.
                outside = AllControls(r).Where(Function(c) (TypeOf c Is ComboBox OrElse TypeOf c Is DateTimePicker) AndAlso right(c) > r.ClientSize.Width).Select(Function(c) c.Name).ToList()
                ' The date range runs from 9 Dec to 10 Dec.
                range.chkEnableDate1.Checked = True
                range.dtpDate1.Value = New Date(2026, 12, 9)
                range.dtpDate2.Value = New Date(2026, 12, 10)
                Dialogs.Control(Of Button)(r, "btnApply").PerformClick()
            End Sub)
        uc.tsbRefresh.PerformClick()
        Dialogs.WaitFor(Function() uc.crViewer.ReportSource IsNot Nothing)
        Dim rows = Grid(uc.crViewer).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow)
        ' Worked through: O'Brien's jobs are 1–4, and Job >= 2 keeps 2, 3 and 4. The 9–10 Dec
        ' range keeps 4 (9 Dec 00:00) and 2 (10 Dec 23:30), which shows the end day counts in
        ' full. Job 3 (11 Dec 00:00:01) is out. Descending order gives 4, 2.
        Assert.Equal({"4", "2"}, rows.Select(Function(r) CStr(r.Cells(0).FormattedValue)))
        Assert.Empty(outside)
    End Sub

    <Fact>
    Public Sub StrictPromptsLeaveOutTheChosenValueAndLessOrEqualKeepsTheChosenDay()
        Dim f = ProgramUnderTest.OpenMain()
        Execute("INSERT INTO Jobs (jobJobNumber, jobPaymentBy, jobDTRequired) VALUES (1, 'Acme', '2026-12-10 09:00:00'), (2, 'Bolt', '2026-12-10 10:00:00'), " &
                "(3, 'Cole', '2026-12-10 11:00:00'), (4, 'Acme', '2026-12-11 08:00:00')")
        AddCrystalReport(8, "Title=Jobs" & vbLf & "txoDatabaseName=Dispatcher" & vbLf & "txoSelectQuery=SELECT jobJobNumber FROM Jobs" & vbLf & "txoOrderBy=ORDER BY jobJobNumber" & vbLf)
        ' The existing prompt becomes a numeric Job prompt with the strict ">" option.
        ZenveraScalar("UPDATE zenveraReportSelection SET rpsSelectionDisplayName = 'Job', rpsFieldName = 'jobJobNumber', rpsDataType = 'n', rpsControlSQLOptions = '>' WHERE rpsReportNumber = 8")
        ' The Required date uses "<=", and the client list uses the strict "<".
        ZenveraScalar("INSERT INTO zenveraReportSelection (rpsReportNumber, rpsSelectionDisplayName, rpsListOrder, rpsFieldName, rpsDataType, rpsControlSQL, rpsControlSQLDatabase, rpsControlSQLOptions) VALUES " &
                       "(8, 'Required', 2, 'jobDTRequired', 'd', '', 'Dispatcher', '<='), (8, 'Client list', 3, 'jobPaymentBy', 'cbo', 'SELECT DISTINCT jobPaymentBy FROM Jobs', 'Dispatcher', '<;jobPaymentBy;jobPaymentBy')")
        f.LoadReportsFromDatabase()
        f.mnuShowReports.PerformClick()
        CType(f.tsReports.Items("8"), ToolStripButton).PerformClick()
        Dim uc = f.tcReports.SelectedTab.Controls.OfType(Of ucCrystalReport)().Single()
        Dialogs.Answer(Of frmReportFilter)(
            Sub(r)
                ' Job > 1 leaves out job 1, the value typed itself.
                r.Controls.Find("txtTextNumeric", True).Single().Text = "1"
                Dim required = AllControls(r).OfType(Of ucDatePrompt)().Single()
                required.chkEnableDate.Checked = True
                ' With <= 10 Dec, jobs 2 and 3 (10 Dec, 10:00 and 11:00) stay, so the whole chosen
                ' day is kept. Job 4 (11 Dec) is out.
                required.dtpDate.Value = New Date(2026, 12, 10)
                ' Client < "Cole" drops Cole's job 3, so only job 2 (Bolt) is left.
                AllControls(r).OfType(Of ucComboBoxPrompt)().Single().cboTextNumeric.SelectedValue = "Cole"
                Dialogs.Control(Of Button)(r, "btnApply").PerformClick()
            End Sub)
        uc.tsbRefresh.PerformClick()
        Dialogs.WaitFor(Function() uc.crViewer.ReportSource IsNot Nothing)
        Dim rows = Grid(uc.crViewer).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow)
        Assert.Equal({"2"}, rows.Select(Function(r) CStr(r.Cells(0).FormattedValue)))
    End Sub

    <Fact>
    Public Sub ExportReportMaintenanceSavesATypedReportToAFileAndTheDatabase()
        Dim f = ProgramUnderTest.OpenMain()
        Execute("INSERT INTO Jobs (jobJobNumber, jobNumericLong1) VALUES (1, 1500)")
        Dialogs.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F11))
        Dim uc = f.tcReports.TabPages("Export Report Maintenance").Controls.OfType(Of ucExportReportMaintenance)().Single()
        uc.tsbNew.PerformClick()
        uc.txtReportName.Text = "Durations"
        ' A column of each type the Field Type list offers; the duration (a String) is formatted as hours and minutes.
        Dim fields = {"jobYesNo1", "jobDTRequired", "jobCost", "jobNumericSng1", "jobJobNumber", "jobNumericLong2", "jobAccAction", "jobNumericSng2", "jobNumericLong1"}
        ' Each type lines up by index with the field above. It also serves as the column's display
        ' name, so each heading in the export is its type name.
        Dim types = {"Boolean", "DateTime", "Decimal", "Double", "Integer", "Long", "Short", "Single", "String"}
        uc.txtSQLSelect.Text = "SELECT " & String.Join(", ", fields) & " FROM Jobs"
        uc.txtSQLWhere.Text = ""
        uc.txtSQLOrderBy.Text = "ORDER BY jobJobNumber"
        ' Each record is typed into the grid's new row.
        Dim typeRecord = Sub(grid As Janus.Windows.GridEX.GridEX, cols As String(), values As String())
                             Dim newRow = Dialogs.Table(grid).Rows.Count - 1
                             For k = 0 To cols.Length - 1
                                 Dialogs.TypeIn(grid, cols(k), values(k), newRow, k = cols.Length - 1)
                             Next
                         End Sub
        For i = 0 To types.Length - 1
            ' The nine columns go in one new row at a time, in the same order as the fields.
            typeRecord(uc.gexReportColumns, {"FieldName", "DisplayName", "FieldTypeFullName"}, {fields(i), types(i), types(i)})
        Next
        typeRecord(uc.gexFormattedFields, {"Name", "Format"}, {"jobNumericLong1", "HoursMinutes"})
        Dim oxml = Path.Combine(DataFolder, "durations.oxml")
        ' The save dialog for the report file is answered in advance with the .oxml path.
        Dialogs.AnswerFileDialog(oxml)
        uc.tsbSave.PerformClick()
        Using Dialogs.WatchMessageBoxes()
            uc.tsbSaveToDatabase.PerformClick()
        End Using
        Assert.Equal({"Report saved to database."}, Dialogs.Messages)
        ' Each saved column type is compared by full name, in order, against the type the Field
        ' Type list offered.
        Dim typeNames = {GetType(Boolean), GetType(Date), GetType(Decimal), GetType(Double), GetType(Integer), GetType(Long), GetType(Short), GetType(Single), GetType(String)}.Select(Function(t) t.FullName)
        Assert.Equal(typeNames, New LansatoExportReport("Durations").ReportColumns.Select(Function(c) c.FieldType.FullName))
        ' The screen is cleared with New and the report is opened from the file, so the check
        ' below covers the file round trip as well as the database.
        uc.tsbNew.PerformClick()
        Dialogs.AnswerFileDialog(oxml)
        uc.tsbOpen.PerformClick()
        Assert.Equal(typeNames, uc.gexReportColumns.GetRows().Select(Function(r) CStr(r.Cells("FieldTypeFullName").Value)))
        ' Closing the screen reloads the Export menu; the saved report exports the duration as hours and minutes.
        uc.tsbClose.PerformClick()
        Dim xlsx = Path.Combine(DataFolder, "durations.xlsx")
        Dialogs.AnswerFileDialog(xlsx)
        Assert.StartsWith("1 record exported to", ExportFromMenu(f, "Durations"))
        Using book As New ClosedXML.Excel.XLWorkbook(xlsx)
            ' Column 9 is jobNumericLong1. Its heading is "String", and its value 1500 exports as
            ' "25:00".
            Assert.Equal({"String", "25:00"}, {book.Worksheet(1).Cell(6, 9).GetString(), book.Worksheet(1).Cell(7, 9).GetString()})
        End Using
    End Sub

    <Fact>
    Public Sub ExportReportKeepsItsFilterTextFromAFileAndTheDatabase()
        Dim f = ProgramUnderTest.OpenMain()
        Execute("INSERT INTO Jobs (jobJobNumber, jobPaymentBy) VALUES (1, 'Acme'), (2, 'Bolt')")
        ' The where clause comes with its English wording. The checks below show that this wording
        ' survives both the file and the database round trips.
        Dim rpt As New LansatoExportReport With {.Name = "Acme jobs", .SQLSelect = "SELECT jobJobNumber FROM Jobs", .SQLWhere = "WHERE jobPaymentBy = 'Acme'", .SQLWhereEnglish = "Client equals 'Acme'"}
        rpt.ReportColumns.Add(New LansatoExportReportColumn("jobJobNumber", "Job", GetType(Integer)))
        Dim oxml = Path.Combine(DataFolder, "acme.oxml")
        rpt.SaveToFile(oxml)
        ' Reading the report back from the file must give back the English filter text.
        Assert.Equal("Client equals 'Acme'", New LansatoExportReport(New FileInfo(oxml)).SQLWhereEnglish)
        rpt.SaveToDatabase()
        f.LoadReportsFromDatabase()
        Dim xlsx = Path.Combine(DataFolder, "acme.xlsx")
        Dialogs.AnswerFileDialog(xlsx)
        Assert.StartsWith("1 record exported to", ExportFromMenu(f, "Acme jobs"))
        Using book As New ClosedXML.Excel.XLWorkbook(xlsx)
            ' The English filter text is written at row 4, column 2 of the exported sheet.
            Assert.Equal("Client equals 'Acme'", book.Worksheet(1).Cell(4, 2).GetString())
        End Using
    End Sub

    ''' <summary>Runs the export report from the Export menu; returns the program's closing message.</summary>
    Private Shared Function ExportFromMenu(f As frmMain, report As String) As String
        ' info stays Nothing until the info box is answered, and the wait below relies on that.
        Dim info As String = Nothing
        Dialogs.Answer(Of frmInfoBox)(Sub(i)
                                          info = i.lblMessage.Text
                                          i.btnOne.PerformClick()
                                      End Sub)
        ' The Export menu items are keyed by report name.
        CType(f.mnuExport.DropDownItems(report), ToolStripMenuItem).PerformClick()
        ' The export may finish after the click returns, so the test waits for the closing message
        ' before returning it.
        Dialogs.WaitFor(Function() info IsNot Nothing)
        Return info
    End Function
End Class
