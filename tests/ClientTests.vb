Imports Janus.Windows.GridEX

' Clients (jobs 27, 28, 32): the Clients tab of frmMain, the client card with its special pricing, File>Delete>Delete Clients.
Public Class ClientTests

    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim sw = Stopwatch.StartNew()
        Do Until condition() OrElse sw.ElapsedMilliseconds > 10000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Lets the Clients tab finish loading in the background (the program reloads it after a card saves).</summary>
    Private Shared Sub WaitForClients(f As frmMain)
        WaitFor(Function() f.tslClientsStatus.Text = "")
    End Sub

    ''' <summary>frmMain with Tools>Show Clients clicked and the first client clicked.</summary>
    Private Shared Function ShowClients(seed As String) As frmMain
        Dim f = ProgramUnderTest.OpenMain(Sub() Execute(seed))
        f.mnuShowClients.PerformClick()
        WaitForClients(f)
        f.gexClients.Row = 0
        Return f
    End Function

    ''' <summary>Types a value into a cell of the grid's current record (or its new-record row) as the user does.</summary>
    Private Shared Sub TypeIn(grid As GridEX, key As String, value As String, Optional newRow As Boolean = False)
        Dim dgv = grid.Controls.OfType(Of DataGridView)().First()
        If grid.View = View.CardView Then
            For i = 0 To dgv.RowCount - 1
                dgv.CurrentCell = dgv.Rows(i).Cells(1)
                If grid.CurrentColumn.Key = key Then Exit For
            Next
        Else
            dgv.CurrentCell = dgv.Rows(If(newRow, dgv.RowCount - 1, grid.Row)).Cells(dgv.Columns.Cast(Of DataGridViewColumn)().First(Function(c) CType(c.Tag, GridEXColumn).Key = key).Index)
        End If
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = value
        dgv.EndEdit()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ClientCardSavesAnEditAndANewClient()
        Dim f = ShowClients("INSERT INTO Clients (cliCompany) VALUES ('Zeta')")
        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             TypeIn(c.gexClients, "cliContact", "Ann Lee " & New String("x"c, 50))
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsCardView.PerformClick()
        WaitForClients(f)
        ' Text longer than its column is cut to the column's 50 characters.
        Assert.Equal("Ann Lee " & New String("x"c, 42), Scalar("SELECT cliContact FROM Clients WHERE cliCompany = 'Zeta'"))

        Dialogs.Answer(Of frmClientCard)(Sub(c)
                                             TypeIn(c.gexClients, "cliCompany", "Acme")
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
                                             TypeIn(c.gexJobPrice, "prcTypeRID", "Courier", True)
                                             c.gexJobPrice.Row = 0
                                             TypeIn(c.gexJobPrice, "prcAmount", "12.50")
                                             c.gexJobPrice.UpdateData()
                                             c.tsbClose.PerformClick()
                                         End Sub)
        f.tsbClientsCardView.PerformClick()
        WaitForClients(f)
        Assert.Equal(12.5, CDbl(Scalar("SELECT prcAmount FROM Price p JOIN Clients c ON c.cliClientRID = p.prcClientRID JOIN Types t ON t.typTypeRID = p.prcTypeRID WHERE cliCompany = 'Zeta' AND typTypeName = 'Courier'")))
        ' The same on the Clients tab, typed as soon as Pricing is shown (the grid is bound then): the type is kept.
        f.tsbClientsPricing.PerformClick()
        TypeIn(f.gexJobPrice, "prcTypeRID", "Courier", True)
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
