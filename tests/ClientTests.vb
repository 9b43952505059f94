' Clients (jobs 27, 28, 32): the Clients tab of frmMain, the client card with its special pricing, File>Delete>Delete Clients.
Public Class ClientTests

    ''' <summary>Lets the Clients tab finish loading in the background (the program reloads it after a card saves).</summary>
    Private Shared Sub WaitForClients(f As frmMain)
        Dialogs.WaitFor(Function() f.tslClientsStatus.Text = "")
    End Sub

    ''' <summary>frmMain with Tools>Show Clients clicked and the first client clicked.</summary>
    Private Shared Function ShowClients(seed As String) As frmMain
        Dim f = ProgramUnderTest.OpenMain(Sub() Execute(seed))
        f.mnuShowClients.PerformClick()
        WaitForClients(f)
        f.gexClients.Row = 0
        Return f
    End Function

    <Fact>
    Public Sub ClientCardSavesAnEditAndANewClient()
        Dim f = ShowClients("INSERT INTO Clients (cliCompany) VALUES ('Zeta')")
        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             Dialogs.TypeIn(c.gexClients, "cliContact", "Ann Lee " & New String("x"c, 50), commit:=False)
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsCardView.PerformClick()
        WaitForClients(f)
        ' Text longer than its column is cut to the column's 50 characters.
        Assert.Equal("Ann Lee " & New String("x"c, 42), Scalar("SELECT cliContact FROM Clients WHERE cliCompany = 'Zeta'"))

        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             Dialogs.TypeIn(c.gexClients, "cliCompany", "Acme", commit:=False)
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsAddNew.PerformClick()
        WaitForClients(f)
        Assert.Equal("Acme", f.gexClients.GetValue("cliCompany"))
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Clients"))
    End Sub

    <Fact>
    Public Sub ClientCardAddsSpecialPricing()
        Dim f = ShowClients("INSERT INTO Clients (cliCompany) VALUES ('Zeta'); INSERT INTO Types (typTypeName) VALUES ('Courier')")
        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             c.tsbShowPricing.PerformClick()
                                             Dialogs.TypeIn(c.gexJobPrice, "prcTypeRID", "Courier", Dialogs.Table(c.gexJobPrice).RowCount - 1, False)
                                             c.gexJobPrice.Row = 0
                                             Dialogs.TypeIn(c.gexJobPrice, "prcAmount", "12.50", commit:=False)
                                             c.gexJobPrice.UpdateData()
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsCardView.PerformClick()
        WaitForClients(f)
        Assert.Equal(12.5, CDbl(Scalar("SELECT prcAmount FROM Price p JOIN Clients c ON c.cliClientRID = p.prcClientRID JOIN Types t ON t.typTypeRID = p.prcTypeRID WHERE cliCompany = 'Zeta' AND typTypeName = 'Courier'")))
        ' The same on the Clients tab, typed as soon as Pricing is shown (the grid is bound then): the type is kept.
        f.tsbClientsPricing.PerformClick()
        Dialogs.TypeIn(f.gexJobPrice, "prcTypeRID", "Courier", Dialogs.Table(f.gexJobPrice).RowCount - 1, False)
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Price WHERE prcTypeRID IS NOT NULL"))
    End Sub

    <Fact>
    Public Sub DeleteClientsAsksForSignInAndConfirmation()
        Dim f = ProgramUnderTest.OpenMain(Sub() Execute("INSERT INTO Clients (cliCompany) VALUES ('Zeta'), ('Acme')"))
        Using Dialogs.WatchMessageBoxes(DialogResult.No)
            Dialogs.Answer(Of frmLogin)(Sub(l) Dialogs.LogIn(l, "admin", "admin"))
            f.mnuDeleteClients.PerformClick()
        End Using
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Clients"))
        Using Dialogs.WatchMessageBoxes(DialogResult.Yes)
            Dialogs.Answer(Of frmLogin)(Sub(l) Dialogs.LogIn(l, "admin", "admin"))
            f.mnuDeleteClients.PerformClick()
        End Using
        Assert.Equal({"All Clients will be deleted, do you want to continue?", "All Clients have been deleted." & vbCrLf & vbCrLf & "2 records were affected."}, Dialogs.Messages)
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Clients"))
    End Sub
End Class
