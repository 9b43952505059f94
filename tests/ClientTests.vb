' Clients: the Clients tab of frmMain, the client card with its special pricing, File>Delete>Delete Clients.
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
        Dim f = ShowClients("INSERT INTO Clients (cliCompany) VALUES ('Zeta'); INSERT INTO Types (typTypeName) VALUES ('Courier')")
        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             Dialogs.TypeIn(c.gexClients, "cliContact", "Ann Lee " & New String("x"c, 50), commit:=False)
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsCardView.PerformClick()
        WaitForClients(f)
        ' Text longer than its column is cut to the column's 50 characters.
        Assert.Equal("Ann Lee " & New String("x"c, 42), Scalar("SELECT cliContact FROM Clients WHERE cliCompany = 'Zeta'"))

        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             Dialogs.TypeIn(c.gexClients, "cliCompany", "Acme")
                                             ' After the first save, a price and a second edit saved on Close belong to that one client.
                                             c.tsbShowPricing.PerformClick()
                                             AddPrice(c.gexJobPrice, "Courier", "12")
                                             Dialogs.TypeIn(c.gexClients, "cliContact", "Ann", commit:=False)
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsAddNew.PerformClick()
        WaitForClients(f)
        Assert.Equal("Acme", f.gexClients.GetValue("cliCompany"))
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Clients"))
        Assert.Equal("Acme", Scalar("SELECT cliCompany FROM Price JOIN Clients ON cliClientRID = prcClientRID"))
    End Sub

    <Fact>
    Public Sub ClientCardPreviewShowsTheEditInProgress()
        Dim f = ShowClients("INSERT INTO Clients (cliCompany) VALUES ('Zeta')")
        Dim caption As String = Nothing
        ' The name typed is still in its cell when Print Preview is clicked.
        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             Dialogs.GoToCell(c.gexClients, "cliCompany")
                                             Dialogs.TypeKeys(c.gexClients, "Acme")
                                             Dialogs.Answer(Of frmPrintPreview)(Sub(p)
                                                                                    caption = CType(p.ppPrintPreview.Document, Janus.Windows.GridEX.GridEXPrintDocument).GridEX.RootTable.Caption
                                                                                    p.Close()
                                                                                End Sub)
                                             c.tsbPrintPreview.PerformClick()
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsCardView.PerformClick()
        WaitForClients(f)
        Assert.Equal("Client: Acme", caption)
    End Sub

    <Fact>
    Public Sub ClientCardAddsSpecialPricing()
        Dim f = ShowClients("INSERT INTO Clients (cliCompany) VALUES ('Zeta'); INSERT INTO Types (typTypeName) VALUES ('Courier')")
        ' The type and the amount typed into the new-record row are one price, added when Enter leaves the row.
        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             c.tsbShowPricing.PerformClick()
                                             AddPrice(c.gexJobPrice, "Courier", "12")
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsCardView.PerformClick()
        WaitForClients(f)
        Assert.Equal(12.0, CDbl(Scalar("SELECT prcAmount FROM Price p JOIN Clients c ON c.cliClientRID = p.prcClientRID JOIN Types t ON t.typTypeRID = p.prcTypeRID WHERE cliCompany = 'Zeta' AND typTypeName = 'Courier'")))
        ' The same on the Clients tab; Enter from the last price into the new-record row, then a click back, adds nothing.
        f.tsbClientsPricing.PerformClick()
        Dialogs.ClickRow(f.gexJobPrice, 0)
        Dialogs.Raise(Dialogs.Table(f.gexJobPrice), "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Dialogs.ClickRow(f.gexJobPrice, 0)
        AddPrice(f.gexJobPrice, "Courier", "20", click:=True)
        Assert.Equal("Courier 12, Courier 20", Scalar("SELECT group_concat(IFNULL(typTypeName || ' ' || prcAmount, 'empty'), ', ') FROM (SELECT * FROM Price LEFT JOIN Types ON typTypeRID = prcTypeRID ORDER BY prcAmount)"))
    End Sub

    ''' <summary>A type typed into the new-record row of a pricing grid, Tab Tab (or a click) to the amount, the amount typed, then Enter.</summary>
    Private Shared Sub AddPrice(grid As Janus.Windows.GridEX.GridEX, type As String, amount As String, Optional click As Boolean = False)
        Dim dgv = Dialogs.Table(grid)
        Dim newRow = dgv.RowCount - 1
        Dim amountCell = Dialogs.CellBounds(grid, newRow, "prcAmount").Location + New Drawing.Size(5, 5)
        Dialogs.GoToCell(grid, "prcTypeRID", newRow)
        Dialogs.TypeKeys(grid, type)
        If click Then
            Dialogs.Drag(dgv, amountCell, amountCell)
        Else
            Dialogs.Raise(dgv, "OnKeyDown", New KeyEventArgs(Keys.Tab))
            Dialogs.Raise(dgv, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        End If
        Dialogs.TypeKeys(grid, amount)
        Dialogs.Raise(dgv, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub ClientEditedInTheGridIsSavedWhenTheUserLeavesIt()
        Dim f = ShowClients("INSERT INTO Clients (cliCompany) VALUES ('Zeta'), ('Acme')")
        ' Clicking another row saves the client edited, not the one clicked; so does leaving the grid.
        Dialogs.TypeIn(f.gexClients, "cliContact", "Ann", 0, False)
        Dialogs.ClickRow(f.gexClients, 1)
        Dialogs.TypeIn(f.gexClients, "cliContact", "Bob", 1, False)
        f.tsbClientsPricing.PerformClick()
        f.gexJobPrice.Focus()
        Assert.Equal("Acme Ann Zeta Bob", Scalar("SELECT group_concat(cliCompany || ' ' || cliContact, ' ') FROM (SELECT * FROM Clients ORDER BY cliCompany)"))
    End Sub

    <Fact>
    Public Sub DeletingTheLastClientLeavesTheGridUsable()
        Dim f = ShowClients("INSERT INTO Clients (cliCompany) VALUES ('Acme'), ('Bolt'), ('Zeta')")
        Dialogs.ClickRow(f.gexClients, 2)
        Using Dialogs.WatchMessageBoxes(DialogResult.Yes)
            Dialogs.Raise(Dialogs.Table(f.gexClients), "OnKeyDown", New KeyEventArgs(Keys.Delete))
            WaitForClients(f)
        End Using
        Dialogs.ClickRow(f.gexClients, 1)
        Assert.Equal("Bolt", f.gexClients.GetValue("cliCompany"))
        Assert.Equal("Acme,Bolt", Scalar("SELECT group_concat(cliCompany) FROM Clients"))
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
