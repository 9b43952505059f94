Imports Janus.Windows.GridEX
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher
Imports Lorrinix.dispatchGateJob

' Print preview of a board, from frmMain's To Dispatch toolbar. Mono's preview control draws the pages
' only with a printer: the test run needs CUPS running with a printer (cups-pdf's PDF queue).
Public Class PrintTests

    <Fact>
    Public Sub PrintPreviewShowsTheBoardsPagesAndPrintsThem()
        Dim f = ProgramUnderTest.OpenMain(Sub()
                                              For i = 1 To 30
                                                  IDJ.CreateNewJob(New DispatchGateJobRecord With {.jobPaymentBy = "Acme", .jobSusRID = DispatchGateEnums.JobStatus.NewJob, .jobDTRequired = Date.Now})
                                              Next
                                          End Sub)
        ' cups-pdf writes what the default printer (PDF) gets into the user's PDF folder.
        Dim pdfs As New DirectoryInfo(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF"))
        Dim sent = Date.Now.AddSeconds(-1)
        Dim doc As GridEXPrintDocument = Nothing
        Using Dialogs.WatchMessageBoxes()
            Dialogs.Answer(Of frmPrintPreview)(Sub(p)
                                                   p.ppPrintPreview.Refresh()
                                                   doc = CType(p.ppPrintPreview.Document, GridEXPrintDocument)
                                                   Dialogs.Answer(Function(d) d.Text = "Print", Sub(d) CType(d.AcceptButton, Button).PerformClick())
                                                   p.tsbPrint.PerformClick()
                                               End Sub)
            f.tsbToDispatchPrint.PerformClick()
        End Using
        Assert.Empty(Dialogs.Messages)
        Assert.Same(f.gexToDispatch, doc.GridEX)
        Assert.True(doc.DefaultPageSettings.Landscape)
        ' The program numbers each page as the preview draws it: 31 lines in landscape make two pages.
        Assert.Equal("Page 2 of 2", doc.PageFooterRight)
        ' The printed pages carry the board's text (a blank page holds no font).
        Dim printed = Function() pdfs.Exists AndAlso pdfs.GetFiles("*.pdf").Any(
                          Function(x) x.LastWriteTime >= sent AndAlso New StreamReader(New FileStream(x.FullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)).ReadToEnd().Contains("/Font"))
        Dialogs.WaitFor(printed)
        Assert.True(printed())
    End Sub

    <Fact>
    Public Sub JobPrintPreviewShowsTheNoteBeingTyped()
        Dim job As New DispatchGateJobRecord With {.jobPaymentBy = "Acme", .jobSusRID = DispatchGateEnums.JobStatus.NewJob, .jobDTRequired = Date.Now}
        ProgramUnderTest.OpenMain(Sub() IDJ.CreateNewJob(job))
        Dim printed As String = Nothing
        Dialogs.Answer(Of frmJobRecord)(Sub(j)
                                            Dialogs.GoToCell(j.gexJobRecord, "jobNotes")
                                            Dialogs.TypeKeys(j.gexJobRecord, "fragile")
                                            ' The preview prints the job's record.
                                            Dialogs.Answer(Of frmPrintPreview)(Sub(p)
                                                                                   printed = CType(j.gexJobRecord.GetRow(0).DataRow, DispatchGateJobRecord).jobNotes
                                                                                   p.Close()
                                                                               End Sub)
                                            j.tsbPrint.PerformClick()
                                            j.tsbSaveClose.PerformClick()
                                        End Sub)
        Using f As New frmJobRecord(job)
            f.ShowDialog()
        End Using
        Assert.Equal("fragile", printed)
    End Sub

End Class
