Imports Lorrinix.dispatchGate.modDispatchGateDispatcher

Public Class StartTests
    <Fact>
    Public Sub SeededUserLogsIn()
        ProgramUnderTest.Start()
        Assert.Equal("admin", LoggedInUser.Name)
        Assert.Equal(DispatchGateEnums.AccessLevel.Administrator, LoggedInUser.AccessLevel)
    End Sub
End Class
