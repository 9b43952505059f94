Imports System.Reflection

''' <summary>
''' Answers the program's modal forms and message boxes in tests: a UI timer ticks inside the modal
''' loop and acts on the form once it is shown.
''' </summary>
Friend Module Dialogs

    ''' <summary>The texts of the message boxes closed by the watcher, in order.</summary>
    Friend ReadOnly Messages As New List(Of String)

    ''' <summary>Runs the action on the first shown form of type T (once).</summary>
    Friend Sub Answer(Of T As Form)(action As Action(Of T))
        Answer(Function(x) TypeOf x Is T, Sub(x) action(CType(x, T)))
    End Sub

    ''' <summary>The answers and watchers still waiting; a test's leftovers must not answer the next test's forms.</summary>
    Private ReadOnly Waiting As New List(Of Timer)

    ''' <summary>Stops every answer and watcher still waiting.</summary>
    Friend Sub Reset()
        For Each tmr In Waiting.ToList()
            tmr.Dispose()
        Next
        Waiting.Clear()
    End Sub

    ''' <summary>Runs the action on the first shown form that matches (once), e.g. a framework dialog by its type name.</summary>
    Friend Sub Answer(match As Func(Of Form, Boolean), action As Action(Of Form))
        Dim tmr As New Timer With {.Interval = 50}
        Waiting.Add(tmr)
        AddHandler tmr.Tick, Sub()
                                 Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso match(x))
                                 If f Is Nothing Then Return
                                 tmr.Stop()
                                 tmr.Dispose()
                                 action(f)
                             End Sub
        tmr.Start()
    End Sub

    ''' <summary>Closes every message box shown while the returned watcher runs, keeping its text.</summary>
    Friend Function WatchMessageBoxes(Optional answer As DialogResult = DialogResult.OK) As IDisposable
        Messages.Clear()
        Dim tmr As New Timer With {.Interval = 50}
        Waiting.Add(tmr)
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" AndAlso Not f.Tag Is "seen" Then
                                         f.Tag = "seen"
                                         Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                         f.DialogResult = answer
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    ''' <summary>Types a name and password into the login box and presses OK.</summary>
    Friend Sub LogIn(f As Form, name As String, password As String)
        Control(Of TextBox)(f, "txtUserName").Text = name
        Control(Of TextBox)(f, "txtPassword").Text = password
        Control(Of Button)(f, "btnOK").PerformClick()
    End Sub

    ''' <summary>A control of the form by its name.</summary>
    Friend Function Control(Of T As Windows.Forms.Control)(f As Windows.Forms.Control, name As String) As T
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>The grid's own table (the grid hosts a DataGridView).</summary>
    Friend Function Table(grid As Janus.Windows.GridEX.GridEX) As DataGridView
        Return grid.Controls.OfType(Of DataGridView)().First()
    End Function

    ''' <summary>Types a value into a cell of the grid's current record (or of the given row) as the user does
    ''' (a text box, the item of that text in a list cell, a tick in a check box cell); commit leaves the record.</summary>
    Friend Sub TypeIn(grid As Janus.Windows.GridEX.GridEX, key As String, value As Object, Optional row As Integer = -1, Optional commit As Boolean = True)
        Dim dgv = GoToCell(grid, key, row)
        dgv.BeginEdit(True)
        If TypeOf dgv.CurrentCell Is DataGridViewCheckBoxCell Then
            CType(dgv.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = value
            dgv.NotifyCurrentCellDirty(True)
        ElseIf TypeOf dgv.EditingControl Is ComboBox Then
            Dim list = CType(dgv.EditingControl, ComboBox)
            list.SelectedIndex = list.FindStringExact(CStr(value))
            dgv.NotifyCurrentCellDirty(True)
        Else
            dgv.EditingControl.Text = CStr(value)
        End If
        dgv.EndEdit()
        If commit Then grid.UpdateData() Else Application.DoEvents()
    End Sub

    ''' <summary>Makes the column's cell of the grid's current record (or of the given row) current, as a click on it does; returns the grid's table.</summary>
    Friend Function GoToCell(grid As Janus.Windows.GridEX.GridEX, key As String, Optional row As Integer = -1) As DataGridView
        Dim dgv = Table(grid)
        If grid.View = Janus.Windows.GridEX.View.CardView Then
            For i = 0 To dgv.RowCount - 1
                dgv.CurrentCell = dgv.Rows(i).Cells(1)
                If grid.CurrentColumn.Key = key Then Exit For
            Next
        Else
            dgv.CurrentCell = dgv.Rows(If(row < 0, grid.Row, row)).Cells(ColumnIndex(grid, key))
        End If
        Return dgv
    End Function

    ''' <summary>Clicks the button at the right of the column's cell in the grid's current record.</summary>
    Friend Sub ClickCellButton(grid As Janus.Windows.GridEX.GridEX, key As String)
        Dim c = GoToCell(grid, key).CurrentCell
        Dim r = c.DataGridView.GetCellDisplayRectangle(c.ColumnIndex, c.RowIndex, False)
        Raise(c.DataGridView, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(c.ColumnIndex, c.RowIndex, r.Width - 5, r.Height \ 2, New MouseEventArgs(MouseButtons.Left, 1, r.Right - 5, r.Top + r.Height \ 2, 0)))
    End Sub

    ''' <summary>Raises a protected On... method of a control as the user's action does (a key, a double-click),
    ''' then lets the messages it posted run.</summary>
    Friend Sub Raise(c As Windows.Forms.Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>Calls a protected mouse handler of the control as the pointer does (left button).</summary>
    Friend Sub Mouse(c As Windows.Forms.Control, name As String, p As Drawing.Point)
        Raise(c, "On" & name, New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
    End Sub

    ''' <summary>The left button pressed at one point of the control and let go at another (the same point: a click),
    ''' in Mono's order: the click comes before the release.</summary>
    Friend Sub Drag(c As Windows.Forms.Control, down As Drawing.Point, up As Drawing.Point)
        For Each name In {"MouseDown", "MouseMove", "Click", "MouseClick", "MouseUp"}
            Mouse(c, name, If(name = "MouseDown", down, up))
        Next
    End Sub

    ''' <summary>Where a cell of the grid's table is shown (row -1: the column's header).</summary>
    Friend Function CellBounds(grid As Janus.Windows.GridEX.GridEX, row As Integer, key As String) As Drawing.Rectangle
        Return Table(grid).GetCellDisplayRectangle(ColumnIndex(grid, key), row, False)
    End Function

    ''' <summary>The index of the grid's column in its table.</summary>
    Private Function ColumnIndex(grid As Janus.Windows.GridEX.GridEX, key As String) As Integer
        Return Table(grid).Columns.Cast(Of DataGridViewColumn)().First(Function(c) CType(c.Tag, Janus.Windows.GridEX.GridEXColumn).Key = key).Index
    End Function

    ''' <summary>The first column the grid's table shows.</summary>
    Friend Function FirstShownColumn(grid As Janus.Windows.GridEX.GridEX) As DataGridViewColumn
        Return Table(grid).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).First()
    End Function

    ''' <summary>Presses and releases a mouse button on a row of the grid's table, as a user's click does: the button's
    ''' messages go to the table (a right click then opens the menu as Mono's WinForms opens one), then the UI runs.</summary>
    Friend Sub ClickRow(grid As Janus.Windows.GridEX.GridEX, row As Integer, Optional button As MouseButtons = MouseButtons.Left)
        Dim dgv = Table(grid)
        Dim r = dgv.GetRowDisplayRectangle(row, True)
        Dim at As New IntPtr(((r.Top + r.Height \ 2) << 16) Or (r.Left + If(dgv.RowHeadersVisible, dgv.RowHeadersWidth, 0) + 10))
        Dim down As Integer = If(button = MouseButtons.Right, &H204, &H201)
        Send(dgv, down, New IntPtr(If(button = MouseButtons.Right, 2, 1)), at)
        Send(dgv, down + 1, IntPtr.Zero, at)
        Application.DoEvents()
    End Sub

    ''' <summary>Types letters, digits and spaces into the grid as the user's keys do: each key's down, character and up
    ''' messages go to the cell's editor, or to the grid's table until a key starts one; then the UI runs.</summary>
    Friend Sub TypeKeys(grid As Janus.Windows.GridEX.GridEX, text As String)
        Dim dgv = Table(grid)
        For Each ch In text
            For Each m In {&H100, &H102, &H101}
                Send(If(dgv.EditingControl, dgv), m, New IntPtr(AscW(If(m = &H102, ch, Char.ToUpperInvariant(ch)))), IntPtr.Zero)
            Next
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Hands a window message straight to the control's WndProc, as the message loop dispatches it.</summary>
    Private Sub Send(c As Windows.Forms.Control, msg As Integer, wParam As IntPtr, lParam As IntPtr)
        GetType(Windows.Forms.Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {Message.Create(c.Handle, msg, wParam, lParam)})
    End Sub

    ''' <summary>Answers the next file dialog (Mono's own dialog form) by typing the path and pressing Open or Save.</summary>
    Friend Sub AnswerFileDialog(path As String)
        Answer(Function(x) x.GetType().Name = "DialogForm",
               Sub(f)
                   Dim fd = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                   Dim field = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fd)
                   CType(field("fileNameComboBox"), ComboBox).Text = path
                   CType(field("openSaveButton"), Button).PerformClick()
               End Sub)
    End Sub

    ''' <summary>Pumps the UI until the condition holds, at most 10 s (background loads finish on the UI thread).</summary>
    Friend Sub WaitFor(condition As Func(Of Boolean))
        Dim sw = Stopwatch.StartNew()
        Do Until condition() OrElse sw.ElapsedMilliseconds > 10000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module

''' <summary>Before each test: nothing left over from the test before (answers still waiting, open forms).</summary>
<AttributeUsage(AttributeTargets.Assembly)>
Friend Class FreshStartAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub Before(methodUnderTest As MethodInfo)
        Dialogs.Reset()
        For Each old In Application.OpenForms.Cast(Of Form)().ToList()
            old.Dispose()
        Next
    End Sub
End Class
