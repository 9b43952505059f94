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

    ''' <summary>Runs the action on the first shown form that matches (once), e.g. a framework dialog by its type name.</summary>
    Friend Sub Answer(match As Func(Of Form, Boolean), action As Action(Of Form))
        Dim tmr As New Timer With {.Interval = 50}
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
End Module
