Imports Lorrinix.dispatchGate.modDispatchGateDispatcher
Imports Lorrinix.dispatchGateJob

' The job engine (IDJ) as the program calls it: Dispatch>New Job creates the job, the job card's
' Dispatch & Close saves it with the Dispatch status, a copy/edit reads it back by job number.
Public Class JobEngineTests

    <Fact>
    Public Sub NewJobIsDispatchedWithItsHistoryAndReadBack()
        ProgramUnderTest.Start()
        GetOptions()
        Dim job As New DispatchGateJobRecord With {.AllowBlankClient = True}
        Assert.Equal(DGJobResult.Success, IDJ.CreateNewJob(job).Result)
        Dim prompts As New List(Of String)
        Dialogs.Answer(Of frmJobRecord)(Sub(f)
                                            Using Dialogs.WatchMessageBoxes(DialogResult.Yes)
                                                f.tsbDispatchClose.PerformClick()
                                            End Using
                                            prompts.AddRange(Dialogs.Messages)
                                        End Sub)
        Using f As New frmJobRecord(job)
            Assert.Equal(DialogResult.OK, f.ShowDialog())
        End Using
        Assert.Single(prompts)
        Assert.StartsWith(String.Format("Job number {0} is not assigned to a vehicle", job.jobJobNumber), prompts(0))

        Dim stored = IDJ.GetJob(job.jobJobNumber)
        Assert.Equal(job.jobJobRID, stored.jobJobRID)
        Assert.Equal(CInt(DispatchGateEnums.JobStatus.Dispatch), stored.jobSusRID)
        Assert.NotNull(stored.jobDTPendingDispatch)
        Assert.Equal("1,2", Scalar("SELECT group_concat(sthSusRID) FROM (SELECT sthSusRID FROM StatusHistory WHERE sthJobRID = " & job.jobJobRID & " ORDER BY sthRID)"))
    End Sub
End Class
