Imports Janus.Windows.GridEX
Imports Lorrinix.dispatchGateJob

' File>Import and Tools>Export: clients and jobs to and from CSV files, each started from
' its frmMain menu item and driven in the form it opens.
Public Class ImportExportTests

    ''' <summary>Types 1-based file column positions into the field-position grid, as a user does.</summary>
    Private Shared Sub SetPositions(grid As GridEX, ParamArray fields() As String)
        ' Walks every row of the grid. Each row names one database field in iedDBFldName, and that
        ' field's place in the fields list becomes its 1-based file column. For example,
        ' SetPositions(grid, "cliCompany", "cliContactTel") puts 1 against cliCompany and 2
        ' against cliContactTel, and rows for fields not listed keep whatever position the grid
        ' already held.
        For i = 0 To grid.RowCount - 1
            grid.Row = i
            ' Array.IndexOf returns -1 for a field not in the list, so that row is left untouched;
            ' a name listed twice only matches its first index.
            Dim n = Array.IndexOf(fields, CStr(grid.GetValue("iedDBFldName")))
            If n >= 0 Then grid.SetValue("iedFileIndex", n + 1)
        Next
        ' Called once, after all rows are set, so the typed values are committed before the form's
        ' button reads them.
        grid.UpdateData()
    End Sub

    ''' <summary>Clicks the menu item (signing in when asked); fill does the user's part in the form it opens
    ''' and presses the button; the result box is read and closed, then the form. Returns the result box text.</summary>
    Private Shared Function RunMenu(Of T As Form)(item As ToolStripMenuItem, fill As Action(Of T)) As String
        ' Filled only by the result-box handler below; it stays Nothing if no frmInfoBox appears.
        Dim summary As String = Nothing
        ' Only the import menu items, whose names start with "mnuImport", are answered with an
        ' admin sign-in first; export items go straight to their form.
        If item.Name.StartsWith("mnuImport") Then Dialogs.Answer(Of frmLogin)(Sub(f) Dialogs.LogIn(f, "admin", "admin"))
        ' The handlers are registered before the menu click that shows the forms. Inside the
        ' handler for T, the result-box handler is registered before fill presses the button that
        ' brings that box up.
        Dialogs.Answer(Of T)(Sub(f)
                                 Dialogs.Answer(Of frmInfoBox)(Sub(b)
                                                                   summary = b.lblMessage.Text
                                                                   b.btnOne.PerformClick()
                                                                   ' Once the result box is dismissed, the owning form
                                                                   ' is closed through its btnClose so control can come
                                                                   ' back to the menu click.
                                                                   Dialogs.Control(Of Button)(f, "btnClose").PerformClick()
                                                               End Sub)
                                 fill(f)
                             End Sub)
        ' Everything registered above runs during this click, and summary is read only after it
        ' returns.
        item.PerformClick()
        Return summary
    End Function

    ''' <summary>
    ''' Creates one job per client name through the job engine; each call must return Success, or
    ''' the test stops here.
    ''' </summary>
    Private Shared Sub NewJobs(ParamArray fromClients() As String)
        For Each c In fromClients
            Assert.Equal(DGJobResult.Success, IDJ.CreateNewJob(New DispatchGateJobRecord With {.jobFromClient = c, .AllowBlankClient = True}).Result)
        Next
    End Sub

    ''' <summary>Import Clients with the file chosen (header skipped) and the fields mapped in order.</summary>
    Private Shared Sub LoadClientFile(f As frmImportClients, csv As String, ParamArray fields() As String)
        f.chkIgnoreHeaderRow.Checked = True
        ' Queues the path for the open-file dialog that btnFileSelect raises, so it has to be set
        ' before that click.
        Dialogs.AnswerFileDialog(csv)
        f.btnFileSelect.PerformClick()
        SetPositions(f.gexClientFieldPositions, fields)
    End Sub

    Private Shared Function ResultsFile(prefix As String) As String
        ' Single() fails if there is no log with this prefix in the import folder, or more than
        ' one.
        Return File.ReadAllText(Directory.GetFiles(ImportDir.FullName, prefix & "_*.log").Single())
    End Function

    <Fact>
    Public Sub ImportsClientsFromCsv()
        Dim main = ProgramUnderTest.OpenMain()
        Dim csv = Path.Combine(DataFolder, "clients.csv")
        ' Three data lines: a full row, a row with both values empty, and a row whose phone is 60
        ' characters. This gives 3 read, the empty-company row skipped, 2 imported and one value
        ' truncated.
        File.WriteAllLines(csv, {"Company,Phone", "Acme Ltd,(09) 555-1234", ",", "Beta Co," & New String("7"c, 60)})
        Dim summary = RunMenu(Of frmImportClients)(main.mnuImportClients, Sub(f)
                                                                             LoadClientFile(f, csv, "cliCompany", "cliContactTel")
                                                                             f.btnImport.PerformClick()
                                                                         End Sub)
        Assert.StartsWith("3 records read. 2 records imported.", summary)
        Assert.Contains("1 zero length Client was not imported.", summary)
        Assert.Contains("1 data value was truncated.", summary)
        Assert.Equal(New String("7"c, 50), Scalar("SELECT cliContactTel FROM Clients WHERE cliCompany = 'Beta Co'"))
        Assert.Contains("Line 4 cliContactTel [" & New String("7"c, 60) & "] to [" & New String("7"c, 50) & "]", ResultsFile("Import_Clients"))
    End Sub

    <Fact>
    Public Sub ExportsClientsToCsv()
        ' Inserted before the main form opens: Zeta's contact holds embedded quotes and Acme's
        ' contact is NULL, the two cases the output must escape and blank.
        Dim main = ProgramUnderTest.OpenMain(Sub() Execute("INSERT INTO Clients (cliCompany, cliContact) VALUES ('Zeta', 'Ann ""A"" Lee'), ('Acme', NULL)"))
        Dim csv = Path.Combine(DataFolder, "out.csv")
        Dim summary = RunMenu(Of frmExportClients)(main.mnuExportClients, Sub(f)
                                                                             SetPositions(f.gexClientFieldPositions, "cliCompany", "cliContact")
                                                                             Dialogs.AnswerFileDialog(csv)
                                                                             f.btnExport.PerformClick()
                                                                         End Sub)
        Assert.StartsWith("2 records exported to " & csv, summary)
        ' Acme comes first though it was inserted second. Every value is quoted, the NULL becomes
        ' an empty quoted field and each inner quote is doubled. The header carries display names
        ' rather than field names.
        Assert.Equal({"""Company"",""Contact""", """Acme"",""""", """Zeta"",""Ann """"A"""" Lee"""}, File.ReadAllLines(csv))
    End Sub

    <Fact>
    Public Sub ImportsJobsFromCsvThroughTheJobEngine()
        Dim main = ProgramUnderTest.OpenMain()
        Dim csv = Path.Combine(DataFolder, "jobs.csv")
        ' The second data line has a date that cannot be read, yet it is still counted as imported
        ' below.
        File.WriteAllLines(csv, {"From,Required,Cost", "Acme Ltd,2026-12-15 09:30,12.50", "Beta Co,not a date,3"})
        Dim summary = RunMenu(Of frmImportJobs)(main.mnuImportJobs, Sub(f)
                                                                       f.chkIgnoreHeaderRow.Checked = True
                                                                       Dialogs.AnswerFileDialog(csv)
                                                                       f.btnFileSelect.PerformClick()
                                                                       ' Maps From, Required and Cost to file columns 1, 2
                                                                       ' and 3.
                                                                       SetPositions(f.gexJobFieldPositions, "jobFromClient", "jobDTRequired", "jobCost")
                                                                       f.btnImport.PerformClick()
                                                                   End Sub)
        Assert.StartsWith("2 records read. 2 records imported.", summary)
        Assert.Equal(12.5, CDbl(Scalar("SELECT jobCost FROM Jobs WHERE jobFromClient = 'Acme Ltd'")))
        Assert.Equal(New Date(2026, 12, 15, 9, 30, 0), CDate(Scalar("SELECT jobDTRequired FROM Jobs WHERE jobFromClient = 'Acme Ltd'")))
        ' The unreadable date is left out (the job is still made, with its history row) and listed in the results file.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM StatusHistory h JOIN Jobs j ON j.jobJobRID = h.sthJobRID WHERE jobFromClient = 'Beta Co' AND jobDTRequired IS NULL"))
        Assert.Contains("Line 3 jobDTRequired value [not a date]", ResultsFile("Import_Jobs"))
    End Sub

    <Fact>
    Public Sub ExportsJobsOfAStatusAndMarksThemExported()
        ' Both jobs are made through the engine before the form opens, so the New Job export
        ' filter below selects them.
        Dim main = ProgramUnderTest.OpenMain(Sub() NewJobs("Acme", "Beta"))
        Dim csv = Path.Combine(DataFolder, "jobs.csv")
        Dim summary = RunMenu(Of frmExportJobs)(main.mnuExportJobs, Sub(f)
                                                                       ' The status combos are set with the enum's integer
                                                                       ' value, not the enum itself.
                                                                       f.cboExportStatus.SelectedValue = CInt(DispatchGateEnums.JobStatus.NewJob)
                                                                       f.cboUpdateStatus.SelectedValue = CInt(DispatchGateEnums.JobStatus.Closed)
                                                                       f.chkUpdateAsExported.Checked = True
                                                                       SetPositions(f.gexJobsFieldPositions, "jobJobNumber", "jobFromClient")
                                                                       Dialogs.AnswerFileDialog(csv)
                                                                       f.btnExport.PerformClick()
                                                                   End Sub)
        ' Unlike the client export's summary, this one wraps the path in brackets.
        Assert.StartsWith("2 records exported to [" & csv & "]", summary)
        ' Jobs come out in job-number order, 1 then 2, matching the order NewJobs created them.
        Assert.Equal({"""Job Number"",""From Client""", """1"",""Acme""", """2"",""Beta"""}, File.ReadAllLines(csv))
        ' Both exported jobs must now carry the values the update writes: the export status, the
        ' new status and a closed time. The next assertion expects one history row per job with
        ' the reason text the update records.
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Jobs WHERE jobExportStatus = 2 AND jobSusRID = 8 AND jobDTJobClosed IS NOT NULL"))
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM StatusHistory WHERE sthSusRID = 8 AND sthReason = 'admin user exported and updated status'"))
    End Sub

    <Fact>
    Public Sub ExportJobsDoublesQuotesInValues()
        ' A client name with embedded double quotes, created through the engine.
        Dim main = ProgramUnderTest.OpenMain(Sub() NewJobs("Ann ""A"" Lee"))
        Dim csv = Path.Combine(DataFolder, "quoted.csv")
        RunMenu(Of frmExportJobs)(main.mnuExportJobs, Sub(f)
                                                         f.cboExportStatus.SelectedValue = CInt(DispatchGateEnums.JobStatus.NewJob)
                                                         SetPositions(f.gexJobsFieldPositions, "jobFromClient")
                                                         Dialogs.AnswerFileDialog(csv)
                                                         f.btnExport.PerformClick()
                                                     End Sub)
        ' The inner quotes are doubled and the whole value is wrapped in quotes, as in the client
        ' export.
        Assert.Equal({"""From Client""", """Ann """"A"""" Lee"""}, File.ReadAllLines(csv))
    End Sub

    <Fact>
    Public Sub ImportClientsConvertsTypedValuesAndListsTheInvalidOnes()
        Dim main = ProgramUnderTest.OpenMain()
        Dim csv = Path.Combine(DataFolder, "typed.csv")
        ' The Amount is quoted in the file because it contains a comma. Acme's values are all
        ' valid for their field types and Beta's are all invalid.
        File.WriteAllLines(csv, {"Company,YesNo,Date,Amount,Zone", "Acme,yes,2026-03-04,""1,234.50"",2", "Beta,maybe,someday,abc,x"})
        Dim summary = RunMenu(Of frmImportClients)(main.mnuImportClients, Sub(f)
                                                                             LoadClientFile(f, csv, "cliCompany", "cliYesNo1", "cliDate1", "cliCurrency1", "cliZonRID")
                                                                             f.btnImport.PerformClick()
                                                                         End Sub)
        Assert.StartsWith("2 records read. 2 records imported.", summary)
        Assert.Contains("Some of the data was not of the correct data type", summary)
        Assert.True(CBool(Scalar("SELECT cliYesNo1 FROM Clients WHERE cliCompany = 'Acme'")))
        Assert.Equal(New Date(2026, 3, 4), CDate(Scalar("SELECT cliDate1 FROM Clients WHERE cliCompany = 'Acme'")))
        ' "1,234.50" is read as 1234.5, so the thousands separator is accepted.
        Assert.Equal(1234.5, CDbl(Scalar("SELECT cliCurrency1 FROM Clients WHERE cliCompany = 'Acme'")))
        Assert.Equal(2L, Scalar("SELECT cliZonRID FROM Clients WHERE cliCompany = 'Acme'"))
        ' Invalid values are left to the database defaults and listed in the results file.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Clients WHERE cliCompany = 'Beta' AND cliYesNo1 = 0 AND cliDate1 IS NULL AND cliCurrency1 IS NULL AND cliZonRID IS NULL"))
        Dim results = ResultsFile("Import_Clients")
        For Each bad In {"cliYesNo1 value [maybe]", "cliDate1 value [someday]", "cliCurrency1 value [abc]", "cliZonRID value [x]"}
            Assert.Contains("Line 3 " & bad, results)
        Next
    End Sub

    <Fact>
    Public Sub ImportClientsRefusesPositionsOutsideTheFileOrNone()
        Dim main = ProgramUnderTest.OpenMain()
        Dim csv = Path.Combine(DataFolder, "two.csv")
        ' The file has only two columns, so any position above 2 falls outside it.
        File.WriteAllLines(csv, {"Company,Phone", "Acme,123"})
        ' Message boxes raised while this block runs are gathered in Dialogs.Messages, which is
        ' read after it.
        Using Dialogs.WatchMessageBoxes()
            Dialogs.Answer(Of frmLogin)(Sub(l) Dialogs.LogIn(l, "admin", "admin"))
            Dialogs.Answer(Of frmImportClients)(Sub(f)
                                                    ' Three fields are mapped while the file has two
                                                    ' columns, so position 3 is outside it and the first
                                                    ' import is refused.
                                                    LoadClientFile(f, csv, "cliCompany", "cliContact", "cliContactTel")
                                                    f.btnImport.PerformClick()
                                                    ' After Reset, the second import is expected to find
                                                    ' no positions at all, which gives the second
                                                    ' message checked below.
                                                    f.btnReset.PerformClick()
                                                    f.btnImport.PerformClick()
                                                    f.btnClose.PerformClick()
                                                End Sub)
            main.mnuImportClients.PerformClick()
        End Using
        ' Exactly two messages, one per refused import, and no client rows written.
        Assert.Equal(2, Dialogs.Messages.Count)
        Assert.StartsWith("Import could not proceed. There is a maximum of 2 columns to import.", Dialogs.Messages(0))
        Assert.StartsWith("Import could not proceed. There are no column file postions selected.", Dialogs.Messages(1))
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Clients"))
    End Sub

    <Fact>
    Public Sub ExportJobsNamesZonesAndExportsAJobOnlyOnce()
        Dim main = ProgramUnderTest.OpenMain(Sub()
                               ' The new zone is expected to get RID 1, so Acme's job points at it
                               ' while Beta's 99 matches no zone.
                               Execute("INSERT INTO Zones (zonDisplayName) VALUES ('North')")
                               NewJobs("Acme", "Beta")
                               Execute("UPDATE Jobs SET jobZonRID = CASE jobFromClient WHEN 'Acme' THEN 1 ELSE 99 END")
                           End Sub)
        ' The same export is run twice with the same settings; only the target file differs.
        Dim export = Function(csv As String) RunMenu(Of frmExportJobs)(main.mnuExportJobs, Sub(f)
                                                                                              f.cboExportStatus.SelectedValue = CInt(DispatchGateEnums.JobStatus.NewJob)
                                                                                              f.chkUpdateAsExported.Checked = True
                                                                                              SetPositions(f.gexJobsFieldPositions, "jobFromClient", "jobZonRID")
                                                                                              Dialogs.AnswerFileDialog(csv)
                                                                                              f.btnExport.PerformClick()
                                                                                          End Sub)
        Dim first = Path.Combine(DataFolder, "first.csv")
        export(first)
        ' A zone ID with no matching zone is written as "<unknown ID> [99]" rather than left
        ' blank.
        Assert.Equal({"""From Client"",""Zone""", """Acme"",""North""", """Beta"",""<unknown ID> [99]"""}, File.ReadAllLines(first))
        ' Once marked as exported by the first run, the jobs are not offered again, and no second
        ' file is written.
        Assert.StartsWith("No export file was created.", export(Path.Combine(DataFolder, "second.csv")))
        Assert.False(File.Exists(Path.Combine(DataFolder, "second.csv")))
        ' No update status was chosen in either run, so both jobs keep the status they were
        ' created with.
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Jobs WHERE jobSusRID = 1"))
    End Sub
End Class
