Imports Janus.Windows.GridEX
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher

' Setup and administration: each through the frmMain menu item or key that
' starts it, the dialog it opens answered as a user would; then the rules those tasks rest on.
Public Class SetupTests

    ''' <summary>Setup>Admin Login answered with the admin account (unlocks the Setup items).</summary>
    Private Shared Sub AdminLogin(f As frmMain, Optional password As String = "admin")
        ' The answer is registered before the menu click below, so it is in place when the login
        ' box opens. If the login is refused and the box is still visible, Cancel closes it so
        ' that control returns to the test, as AdminLoginRefusesWrongPasswordAndLowerAccess relies
        ' on.
        Dialogs.Answer(Of frmLogin)(Sub(l)
                                        Dialogs.LogIn(l, "admin", password)
                                        If l.Visible Then l.btnCancel.PerformClick()
                                    End Sub)
        ' The same item logs out once an admin is logged in (its text turns to "Admin Logout"), so
        ' this helper logs in only when it is called on a form that is logged out.
        f.mnuAdminLogin.PerformClick()
    End Sub

    ''' <summary>A user's mouse drag of the column's header onto the grid's first shown column, then of its right
    ''' border 30 pixels to the right; returns the position and width the column should then have.</summary>
    Private Shared Function DragColumn(grid As GridEX, col As GridEXColumn) As String
        ' The expected result is worked out before either drag. The column should land at the
        ' DisplayIndex of the first shown column, and its width should grow by the 30 pixels of
        ' the second drag.
        Dim first = Dialogs.FirstShownColumn(grid)
        ' This has the same "position width" shape that Saved returns. For example, a first shown
        ' column at DisplayIndex 2 and a column 100 pixels wide give "2 130".
        Dim moved = first.DisplayIndex & " " & (col.Width + 30)
        ' Row -1 asks for header bounds. first is a column of the underlying table whose Tag holds
        ' its GridEXColumn, so the target header is looked up by that column's Key.
        Dim r = Dialogs.CellBounds(grid, -1, col.Key), target = Dialogs.CellBounds(grid, -1, CType(first.Tag, GridEXColumn).Key)
        ' The header is grabbed at its middle and dropped 5 pixels inside the target's left edge,
        ' so the drop falls on the target column rather than on its left neighbour.
        Dialogs.Drag(Dialogs.Table(grid), New Drawing.Point(r.X + r.Width \ 2, r.Y + 5), New Drawing.Point(target.X + 5, target.Y + 5))
        ' The bounds are read again because the first drag moved the column, so the earlier
        ' rectangle no longer marks its border.
        r = Dialogs.CellBounds(grid, -1, col.Key)
        ' The drag starts 2 pixels inside the right border and ends at Right+28, a move of exactly
        ' 30 pixels, which widens the column by that amount.
        Dialogs.Drag(Dialogs.Table(grid), New Drawing.Point(r.Right - 2, r.Y + 5), New Drawing.Point(r.Right + 28, r.Y + 5))
        Return moved
    End Function

    ''' <summary>The position and width saved for a column (its Tag is its grid options row).</summary>
    Private Shared Function Saved(col As GridEXColumn) As String
        ' Here the GridEXColumn's Tag is an integer row id, unlike the GridEXColumn held in the
        ' Tag of a table column. SQLite's || joins position and width into the same "position
        ' width" text that DragColumn returns.
        Return CStr(ZenveraScalar("SELECT grdColPosition || ' ' || grdColWidth FROM zenveraGridOptions WHERE grdRID = " & CInt(col.Tag)))
    End Function

    <Fact>
    Public Sub AdminLoginUnlocksAndLocksSetup()
        Dim f = ProgramUnderTest.OpenMain()
        ' Setup items stay disabled until an admin login.
        Assert.False(f.mnuOptions.Enabled)
        AdminLogin(f)
        Assert.True(f.mnuOptions.Enabled)
        Assert.Equal("Admin Logout", f.mnuAdminLogin.Text)
        ' The second click on the same item logs out. Watching message boxes captures the notice
        ' it raises so the test is not blocked.
        Using Dialogs.WatchMessageBoxes()
            f.mnuAdminLogin.PerformClick()
        End Using
        Assert.Equal({"Setup Options are disabled"}, Dialogs.Messages)
        ' mnuUsers is checked as well, showing that logout locks more than mnuOptions.
        Assert.False(f.mnuUsers.Enabled)
    End Sub

    <Fact>
    Public Sub SupportTablesAddAZone()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of Lorrinix.xBasic.UI.frmSupportTables)(
            Sub(s)
                Dim list = s.Controls.OfType(Of ListBox)().First()
                ' The Zones table is picked by its supTableName in the list's bound rows.
                ' FindIndex gives -1 when no row matches, which leaves nothing selected.
                list.SelectedIndex = list.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(r) CStr(r("supTableName")) = "Zones")
                ' Two zones typed one after the other in the grid's blank row and ended with Return, as a user
                ' types them, with a click on the Zone column's header between them.
                Dim grid = s.Controls.OfType(Of DataGridView)().First()
                For Each zone In {"North", "South"}
                    If zone = "South" Then
                        ' The header rectangle of column 1 is offset 10 by 5 pixels into the
                        ' header. A drag that starts and ends at the same point acts as a click on
                        ' the header between the two entries.
                        Dim header = grid.GetCellDisplayRectangle(1, -1, False).Location + New Drawing.Size(10, 5)
                        Dialogs.Drag(grid, header, header)
                    End If
                    ' Each pass looks again for the first row whose column 1 is DBNull, which is
                    ' the blank row. After "North" is committed, that row is the new one below it.
                    grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) TypeOf r.Cells(1).Value Is DBNull).Cells(1)
                    grid.BeginEdit(True)
                    grid.EditingControl.Text = zone
                    ' Enter is raised through OnKeyDown, as a Return key, to commit the typed
                    ' zone.
                    Dialogs.Raise(grid, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Next
                ' The Save button is found by its text, which includes the ampersand of its
                ' mnemonic.
                s.Controls.OfType(Of FlowLayoutPanel)().First().Controls.OfType(Of Button)().First(Function(b) b.Text = "&Save").PerformClick()
                ' Closing ends the modal form so that the menu click below returns. The notice
                ' about applying changes comes after that.
                s.Close()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            f.mnuSupportTables.PerformClick()
        End Using
        Assert.Equal({"Support tables changes are now being applied to the Dispatcher."}, Dialogs.Messages)
        ' The names are sorted because the test does not assert the order of
        ' SupportEntities.Zones.
        Assert.Equal({"North", "South"}, SupportEntities.Zones.Select(Function(z) z.zonDisplayName).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub OptionsSaveEachChange()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of frmOptions)(
            Sub(o)
                o.chkShowAccountWarning.Checked = True
                o.nudJobDurationMins.Value = 45
                ' Only Close is clicked, with no save step, so the asserts below show that each
                ' change is saved as it is made.
                o.btnClose.PerformClick()
            End Sub)
        f.mnuOptions.PerformClick()
        Assert.True(Options.optAccNumWarning)
        ' Both the in-memory Options and the Options table are checked, so a change that reached
        ' only one of them fails.
        Assert.True(CBool(Scalar("SELECT optAccNumWarning FROM Options")))
        Assert.Equal(45L, CLng(Scalar("SELECT optJobDuration FROM Options")))
    End Sub

    <Fact>
    Public Sub UsersAddAUser()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of frmUsers)(
            Sub(u)
                Dim grid = u.ucUserSetup.gexUsers
                ' The last row of the underlying table is the grid's new row.
                Dim newRow = Dialogs.Table(grid).Rows.Count - 1
                Dialogs.TypeIn(grid, "usrName", "anne", newRow, False)
                Dialogs.TypeIn(grid, "usrPassword", "secret", newRow)
                u.btnClose.PerformClick()
            End Sub)
        f.mnuUsers.PerformClick()
        ' The password is read back from the Users table exactly as it was typed.
        Assert.Equal("secret", Scalar("SELECT usrPassword FROM Users WHERE usrName = 'anne'"))
    End Sub

    <Fact>
    Public Sub CustomLabelRenamesAJobColumn()
        ' One job is seeded before the main form opens, so the board has a row 0 to rename and to
        ' draw.
        Dim f = ProgramUnderTest.OpenMain(Sub() Execute("INSERT INTO Jobs (jobJobNumber, jobSusRID, jobPaymentBy) VALUES (1, 1, 'Acme')"))
        AdminLogin(f)
        Dialogs.Answer(Of frmGridCustomLabels)(
            Sub(c)
                ' Row 0 of the labels grid is the field whose caption becomes "Docket".
                Dialogs.TypeIn(c.gexCustomLabels, "flbFieldLabel", "Docket", 0)
                c.btnClose.PerformClick()
            End Sub)
        f.mnuJobsLabels.PerformClick()
        Assert.Contains(f.gexToDispatch.RootTable.Columns.Cast(Of GridEXColumn)(), Function(c) c.Caption = "Docket")
        ' The board, set up again (its row font now applied), still draws the Status cell's text: more than its background colour.
        Application.DoEvents()
        Dim table = Dialogs.Table(f.gexToDispatch)
        ' This is the Status cell of row 0, bound to jobSusRID.
        Dim cell = Dialogs.CellBounds(f.gexToDispatch, 0, "jobSusRID")
        Using shot As New Drawing.Bitmap(table.Width, table.Height)
            table.DrawToBitmap(shot, New Drawing.Rectangle(Drawing.Point.Empty, table.Size))
            Dim colours As New HashSet(Of Integer)
            ' Sampling starts 2 pixels in from the left and top and stops 24 pixels short of the
            ' right edge and 3 short of the bottom, so only the inner area of the cell is read.
            For x = cell.Left + 2 To cell.Right - 24
                For y = cell.Top + 2 To cell.Bottom - 3
                    colours.Add(shot.GetPixel(x, y).ToArgb())
                Next
            Next
            ' Two or more distinct ARGB values mean the cell holds more than its flat background.
            ' A cell whose text was not drawn would give a single colour.
            Assert.True(colours.Count > 1)
        End Using
    End Sub

    <Fact>
    Public Sub ColumnVisibilityShowsAColumn()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dim key As String = Nothing
        Dialogs.Answer(Of frmGridColumnVisibility)(
            Sub(v)
                ' This takes the first row still hidden. First throws if every column is already
                ' visible.
                Dim row = v.gexColumnVisibility.GetRows().First(Function(r) Not CBool(r.Cells("grdColVisible").Value))
                ' The field name is kept so the same column can be found on the main grid by its
                ' key.
                key = CStr(row.Cells("fsrFieldName").Value)
                Dialogs.TypeIn(v.gexColumnVisibility, "grdColVisible", True, row.RowIndex)
                v.btnClose.PerformClick()
            End Sub)
        f.mnuToDispatchVisibilty.PerformClick()
        Assert.True(f.gexToDispatch.RootTable.Columns(key).Visible)
    End Sub

    <Fact>
    Public Sub JobRecordPositionsAreSaved()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dim col As GridEXColumn = Nothing, moved As String = Nothing
        Dialogs.Answer(Of frmGridColumnPosition)(
            Sub(p)
                ' Only columns with a Tag (a grid options row id) are considered. ElementAt(1)
                ' takes the second by Position, so moving it to the first shown place really
                ' changes its position.
                col = p.gexColumnPosition.RootTable.Columns.Cast(Of GridEXColumn)().Where(Function(c) c.Tag IsNot Nothing AndAlso c.Visible).OrderBy(Function(c) c.Position).ElementAt(1)
                moved = DragColumn(p.gexColumnPosition, col)
                p.btnClose.PerformClick()
            End Sub)
        f.mnuJobRecordPositions.PerformClick()
        Assert.Equal(moved, Saved(col))
    End Sub

    <Fact>
    Public Sub MovedMainGridColumnIsSaved()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dim col = f.gexToDispatch.RootTable.Columns.Cast(Of GridEXColumn)().Where(Function(c) c.Tag IsNot Nothing AndAlso c.Visible).OrderBy(Function(c) c.Position).ElementAt(1)
        Dim moved = DragColumn(f.gexToDispatch, col)
        ' The moved position and width reach zenveraGridOptions only through this menu item, which
        ' Saved then reads.
        f.mnuSaveGridChanges.PerformClick()
        Assert.Equal(moved, Saved(col))
        ' The columns stand on screen in the order of the positions saved.
        Dim onScreen = Dialogs.Table(f.gexToDispatch).Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.DisplayIndex).Select(Function(c) CType(c.Tag, GridEXColumn)).Where(Function(c) c.Tag IsNot Nothing).ToList()
        ' Ordering the same columns by their saved position must give the same key order as the
        ' screen.
        Assert.Equal(onScreen.Select(Function(c) c.Key), onScreen.OrderBy(Function(c) CInt(Saved(c).Split(" "c)(0))).Select(Function(c) c.Key))
    End Sub

    <Fact>
    Public Sub RefreshOptionsRereadsOptionsAndSupportTables()
        Dim f = ProgramUnderTest.OpenMain()
        ' These changes go straight to the database and bypass the UI, so the in-memory values
        ' stay stale until Refresh Options rereads them.
        Execute("UPDATE Options SET optJobDuration = 90")
        Execute("INSERT INTO Zones (zonDisplayName) VALUES ('South')")
        f.mnuRefreshOptions.PerformClick()
        Assert.Equal(90, Options.optJobDuration)
        Assert.Contains(SupportEntities.Zones, Function(z) z.zonDisplayName = "South")
    End Sub

    ''' <summary>Clicks the grid's new row in the column, types the text and presses Enter, as a user does.</summary>
    Private Shared Sub TypeInNewRow(dgv As DataGridView, column As String, text As String)
        ' The bounds are for this column in the grid's NewRowIndex row, the blank row at the end.
        Dim cell = dgv.GetCellDisplayRectangle(dgv.Columns(column).Index, dgv.NewRowIndex, False)
        ' The click point sits 5 pixels in from the cell's left edge, at its vertical middle.
        Dim at As New Drawing.Point(cell.X + 5, cell.Y + cell.Height \ 2)
        Dialogs.Mouse(dgv, "MouseDown", at)
        Dialogs.Mouse(dgv, "MouseUp", at)
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = text
        ' &H100 is WM_KEYDOWN. Passing Enter through PreProcessMessage lets the editing control
        ' handle it as a real Return key, which commits the row and starts a new one.
        dgv.EditingControl.PreProcessMessage(Message.Create(dgv.EditingControl.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero))
    End Sub

    <Fact>
    Public Sub CustomSqlScriptTypedSavedAndRunOnce()
        Dim f = ProgramUnderTest.OpenMain()
        Dim file = Path.Combine(DataFolder, "script.xml")
        Dialogs.Answer(Of frmRunCustomSqlScript)(
            Sub(r)
                Dialogs.Raise(r, "OnKeyDown", New KeyEventArgs(Keys.F2))
                r.btnAddNew.PerformClick()
                For Each name In {"West", "East"}
                    ' Each row holds one SQL statement that inserts a single zone.
                    TypeInNewRow(r.dataFiles, "SQLText", "INSERT INTO Zones (zonDisplayName) VALUES ('" & name & "')")
                Next
                ' A file dialog answer is registered before each button that opens a dialog: one
                ' for Save As, and one for each Select below.
                Dialogs.AnswerFileDialog(file)
                r.btnSaveAs.PerformClick()
                ' The same file is selected and run twice. The first run executes the inserts, and
                ' the second draws the refusal asserted at the end.
                For i = 1 To 2
                    Dialogs.AnswerFileDialog(file)
                    r.btnSelect.PerformClick()
                    r.btnRun.PerformClick()
                Next
                r.Close()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            ' The script form is opened by Ctrl+F12 on the main form, not through a menu item.
            Dialogs.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F12))
        End Using
        ' group_concat over the two names gives "West,East" only if each was inserted once. A
        ' second run that inserted again would give "West,East,West,East".
        Assert.Equal("West,East", Scalar("SELECT group_concat(zonDisplayName) FROM Zones WHERE zonDisplayName IN ('West', 'East')"))
        Assert.Equal({"The script has alreay been run, contact Software Support for assistance."}, Dialogs.Messages)
    End Sub

    ' ---- Rules the setup jobs rest on ----

    <Fact>
    Public Sub AdminLoginRefusesWrongPasswordAndLowerAccess()
        Dim f = ProgramUnderTest.OpenMain()
        ' With a wrong password the helper cancels the login box that stays open, so Setup stays
        ' locked.
        AdminLogin(f, "wrong")
        Assert.False(f.mnuOptions.Enabled)
        ' The admin account's access level is set to 1, a level this login refuses even with the
        ' right password.
        Execute("UPDATE Users SET usrDesktopAccLv = 1 WHERE usrName = 'admin'")
        AdminLogin(f)
        Assert.False(f.mnuOptions.Enabled)
        ' The unchanged text confirms that no login took place.
        Assert.Equal("Admin Login", f.mnuAdminLogin.Text)
    End Sub

    <Fact>
    Public Sub OptionsAdminPasswordNeedsFiveCharacters()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        ' Focus is moved into the password box and then away from it, as a user tabbing out would
        ' do, so that leaving the box triggers its check.
        Dim typePassword = Sub(o As frmOptions, text As String)
                               o.ActiveControl = o.txtAdminPassword
                               o.txtAdminPassword.Text = text
                               o.ActiveControl = o.btnClose
                           End Sub
        Dialogs.Answer(Of frmOptions)(
            Sub(o)
                ' " abcd " is 4 characters once trimmed, so it is refused and the stored password
                ' stays "admin", checked while the dialog is still open.
                typePassword(o, " abcd ")
                Assert.Equal("admin", Scalar("SELECT usrPassword FROM Users WHERE usrName = 'admin'"))
                ' " abcde " trims to 5 characters and is accepted. The stored value is the trimmed
                ' "abcde".
                typePassword(o, " abcde ")
                o.btnClose.PerformClick()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            f.mnuOptions.PerformClick()
        End Using
        ' The single message comes from the first, four-character attempt.
        Assert.Equal({"Please enter a password of at least 5 characters in length."}, Dialogs.Messages)
        Assert.Equal("abcde", Scalar("SELECT usrPassword FROM Users WHERE usrName = 'admin'"))
    End Sub

    <Fact>
    Public Sub UsersKeepTheAdminAccountAndSaveLoginSwitch()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of frmUsers)(
            Sub(u)
                Dim dgv = Dialogs.Table(u.ucUserSetup.gexUsers)
                ' Row 0 is selected at its first displayed column, so the Delete key acts on that
                ' record.
                dgv.CurrentCell = dgv.Rows(0).Cells(dgv.FirstDisplayedScrollingColumnIndex)
                Dialogs.Raise(dgv, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                ' The user-login switch is turned off in the same session, and the last assert
                ' shows it is saved on Close.
                u.ucUserSetup.chkEnableUserLogins.Checked = False
                u.btnClose.PerformClick()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            f.mnuUsers.PerformClick()
        End Using
        Assert.Equal({"You can only update this record, it is required by the system"}, Dialogs.Messages)
        ' The admin account is still there exactly once after the refused delete.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM Users WHERE usrName = 'admin'")))
        Assert.False(CBool(Scalar("SELECT optRequireUserLogin FROM Options")))
    End Sub

    <Fact>
    Public Sub ColumnVisibilityCtrlF10ShowsEveryColumn()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of frmGridColumnVisibility)(
            Sub(v)
                ' Ctrl+F10 on the visibility form makes every column visible.
                Dialogs.Raise(v, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F10))
                v.btnClose.PerformClick()
            End Sub)
        f.mnuDispatchedVisibilty.PerformClick()
        ' The dispatched grid's options rows are stored under the name 'gexDispatched'. A count of
        ' 0 hidden rows means every column is visible.
        Assert.Equal(0L, CLng(ZenveraScalar("SELECT COUNT(*) FROM zenveraGridOptions WHERE grdGridName = 'gexDispatched' AND grdColVisible = 0")))
    End Sub
End Class
