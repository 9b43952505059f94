Imports System.Reflection
Imports Janus.Windows.GridEX
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher

' Setup and administration (jobs 42-49, 51, 53): each through the frmMain menu item or key that
' starts it, the dialog it opens answered as a user would; then the rules those jobs rest on.
Public Class SetupTests

    ''' <summary>Setup>Admin Login answered with the admin account (unlocks the Setup items).</summary>
    Private Shared Sub AdminLogin(f As frmMain, Optional password As String = "admin")
        Dialogs.Answer(Of frmLogin)(Sub(l)
                                        Dialogs.LogIn(l, "admin", password)
                                        If l.Visible Then l.btnCancel.PerformClick()
                                    End Sub)
        f.mnuAdminLogin.PerformClick()
    End Sub

    ''' <summary>A user's drag of a column: the grid moves it and raises ColumnMoved.</summary>
    Private Shared Sub DragColumn(grid As GridEX, col As GridEXColumn, position As Integer)
        col.Position = position
        Dim d = CType(GetType(GridEX).GetField("ColumnMovedEvent", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(grid), [Delegate])
        d.DynamicInvoke(grid, New ColumnActionEventArgs(col))
    End Sub

    <Fact>
    Public Sub AdminLoginUnlocksAndLocksSetup()
        Dim f = ProgramUnderTest.OpenMain()
        Assert.False(f.mnuOptions.Enabled)
        AdminLogin(f)
        Assert.True(f.mnuOptions.Enabled)
        Assert.Equal("Admin Logout", f.mnuAdminLogin.Text)
        Using Dialogs.WatchMessageBoxes()
            f.mnuAdminLogin.PerformClick()
        End Using
        Assert.Equal({"Setup Options are disabled"}, Dialogs.Messages)
        Assert.False(f.mnuUsers.Enabled)
    End Sub

    <Fact>
    Public Sub SupportTablesAddAZone()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of Lorrinix.xBasic.UI.frmSupportTables)(
            Sub(s)
                Dim list = s.Controls.OfType(Of ListBox)().First()
                list.SelectedIndex = list.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(r) CStr(r("supTableName")) = "Zones")
                CType(s.Controls.OfType(Of DataGridView)().First().DataSource, DataTable).Rows.Add(Nothing, "North")
                s.Controls.OfType(Of FlowLayoutPanel)().First().Controls.OfType(Of Button)().First(Function(b) b.Text = "&Save").PerformClick()
                s.Close()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            f.mnuSupportTables.PerformClick()
        End Using
        Assert.Equal({"Support tables changes are now being applied to the Dispatcher."}, Dialogs.Messages)
        Assert.Contains(SupportEntities.Zones, Function(z) z.zonDisplayName = "North")
    End Sub

    <Fact>
    Public Sub OptionsSaveEachChange()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of frmOptions)(
            Sub(o)
                o.chkShowAccountWarning.Checked = True
                o.nudJobDurationMins.Value = 45
                o.btnClose.PerformClick()
            End Sub)
        f.mnuOptions.PerformClick()
        Assert.True(Options.optAccNumWarning)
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
                Dim newRow = Dialogs.Table(grid).Rows.Count - 1
                Dialogs.TypeIn(grid, "usrName", "anne", newRow, False)
                Dialogs.TypeIn(grid, "usrPassword", "secret", newRow)
                u.btnClose.PerformClick()
            End Sub)
        f.mnuUsers.PerformClick()
        Assert.Equal("secret", Scalar("SELECT usrPassword FROM Users WHERE usrName = 'anne'"))
    End Sub

    <Fact>
    Public Sub CustomLabelRenamesAJobColumn()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of frmGridCustomLabels)(
            Sub(c)
                Dialogs.TypeIn(c.gexCustomLabels, "flbFieldLabel", "Docket", 0)
                c.btnClose.PerformClick()
            End Sub)
        f.mnuJobsLabels.PerformClick()
        Assert.Contains(f.gexToDispatch.RootTable.Columns.Cast(Of GridEXColumn)(), Function(c) c.Caption = "Docket")
    End Sub

    <Fact>
    Public Sub ColumnVisibilityShowsAColumn()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dim key As String = Nothing
        Dialogs.Answer(Of frmGridColumnVisibility)(
            Sub(v)
                Dim row = v.gexColumnVisibility.GetRows().First(Function(r) Not CBool(r.Cells("grdColVisible").Value))
                key = CStr(row.Cells("fsrFieldName").Value)
                Dialogs.TypeIn(v.gexColumnVisibility, "grdColVisible", True, row.Position)
                v.btnClose.PerformClick()
            End Sub)
        f.mnuToDispatchVisibilty.PerformClick()
        Assert.True(f.gexToDispatch.RootTable.Columns(key).Visible)
    End Sub

    <Fact>
    Public Sub JobRecordPositionsAreSaved()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dim rid As Integer
        Dialogs.Answer(Of frmGridColumnPosition)(
            Sub(p)
                Dim col = p.gexColumnPosition.RootTable.Columns.Cast(Of GridEXColumn)().First(Function(c) c.Tag IsNot Nothing AndAlso c.Visible AndAlso c.Position > 0)
                rid = CInt(col.Tag)
                DragColumn(p.gexColumnPosition, col, 0)
                p.btnClose.PerformClick()
            End Sub)
        f.mnuJobRecordPositions.PerformClick()
        Assert.Equal(0L, CLng(ZenveraScalar("SELECT grdColPosition FROM zenveraGridOptions WHERE grdRID = " & rid)))
    End Sub

    <Fact>
    Public Sub MovedMainGridColumnIsSaved()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dim col = f.gexToDispatch.RootTable.Columns.Cast(Of GridEXColumn)().First(Function(c) c.Tag IsNot Nothing AndAlso c.Visible AndAlso c.Position > 0)
        DragColumn(f.gexToDispatch, col, 0)
        f.mnuSaveGridChanges.PerformClick()
        Assert.Equal(0L, CLng(ZenveraScalar("SELECT grdColPosition FROM zenveraGridOptions WHERE grdRID = " & CInt(col.Tag))))
    End Sub

    <Fact>
    Public Sub RefreshOptionsRereadsOptionsAndSupportTables()
        Dim f = ProgramUnderTest.OpenMain()
        Execute("UPDATE Options SET optJobDuration = 90")
        Execute("INSERT INTO Zones (zonDisplayName) VALUES ('South')")
        f.mnuRefreshOptions.PerformClick()
        Assert.Equal(90, Options.optJobDuration)
        Assert.Contains(SupportEntities.Zones, Function(z) z.zonDisplayName = "South")
    End Sub

    ''' <summary>Clicks the grid's new row in the column, types the text and presses Enter, as a user does.</summary>
    Private Shared Sub TypeInNewRow(dgv As DataGridView, column As String, text As String)
        Dim cell = dgv.GetCellDisplayRectangle(dgv.Columns(column).Index, dgv.NewRowIndex, False)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + cell.Height \ 2, 0)
        Dialogs.Raise(dgv, "OnMouseDown", click)
        Dialogs.Raise(dgv, "OnMouseUp", click)
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = text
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
                    TypeInNewRow(r.dataFiles, "SQLText", "INSERT INTO Zones (zonDisplayName) VALUES ('" & name & "')")
                Next
                Dialogs.AnswerFileDialog(file)
                r.btnSaveAs.PerformClick()
                For i = 1 To 2
                    Dialogs.AnswerFileDialog(file)
                    r.btnSelect.PerformClick()
                    r.btnRun.PerformClick()
                Next
                r.Close()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            Dialogs.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F12))
        End Using
        Assert.Equal("West,East", Scalar("SELECT group_concat(zonDisplayName) FROM Zones WHERE zonDisplayName IN ('West', 'East')"))
        Assert.Equal({"The script has alreay been run, contact Software Support for assistance."}, Dialogs.Messages)
    End Sub

    ' ---- Rules the setup jobs rest on ----

    <Fact>
    Public Sub AdminLoginRefusesWrongPasswordAndLowerAccess()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f, "wrong")
        Assert.False(f.mnuOptions.Enabled)
        Execute("UPDATE Users SET usrDesktopAccLv = 1 WHERE usrName = 'admin'")
        AdminLogin(f)
        Assert.False(f.mnuOptions.Enabled)
        Assert.Equal("Admin Login", f.mnuAdminLogin.Text)
    End Sub

    <Fact>
    Public Sub OptionsAdminPasswordNeedsFiveCharacters()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dim typePassword = Sub(o As frmOptions, text As String)
                               o.ActiveControl = o.txtAdminPassword
                               o.txtAdminPassword.Text = text
                               o.ActiveControl = o.btnClose
                           End Sub
        Dialogs.Answer(Of frmOptions)(
            Sub(o)
                typePassword(o, " abcd ")
                Assert.Equal("admin", Scalar("SELECT usrPassword FROM Users WHERE usrName = 'admin'"))
                typePassword(o, " abcde ")
                o.btnClose.PerformClick()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            f.mnuOptions.PerformClick()
        End Using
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
                dgv.CurrentCell = dgv.Rows(0).Cells(dgv.FirstDisplayedScrollingColumnIndex)
                Dialogs.Raise(dgv, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                u.ucUserSetup.chkEnableUserLogins.Checked = False
                u.btnClose.PerformClick()
            End Sub)
        Using Dialogs.WatchMessageBoxes()
            f.mnuUsers.PerformClick()
        End Using
        Assert.Equal({"You can only update this record, it is required by the system"}, Dialogs.Messages)
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM Users WHERE usrName = 'admin'")))
        Assert.False(CBool(Scalar("SELECT optRequireUserLogin FROM Options")))
    End Sub

    <Fact>
    Public Sub ColumnVisibilityCtrlF10ShowsEveryColumn()
        Dim f = ProgramUnderTest.OpenMain()
        AdminLogin(f)
        Dialogs.Answer(Of frmGridColumnVisibility)(
            Sub(v)
                Dialogs.Raise(v, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.F10))
                v.btnClose.PerformClick()
            End Sub)
        f.mnuDispatchedVisibilty.PerformClick()
        Assert.Equal(0L, CLng(ZenveraScalar("SELECT COUNT(*) FROM zenveraGridOptions WHERE grdGridName = 'gexDispatched' AND grdColVisible = 0")))
    End Sub
End Class
