Imports Lorrinix.dispatchGate.modDispatchGateDispatcher
Imports Lorrinix.dispatchGate.DispatchGateEnums

' Start-up, About and Change Password.
Public Class StartTests

    <Fact>
    Public Sub SeededUserLogsIn()
        ' Start logs in the seeded admin account without showing a dialog.
        ProgramUnderTest.Start()
        Assert.Equal("admin", LoggedInUser.Name)
        Assert.Equal(AccessLevel.Administrator, LoggedInUser.AccessLevel)
        ' The login time is written to the Users table as a Date.
        Assert.IsType(Of Date)(Scalar("SELECT usrLoginDateTime FROM Users WHERE usrName = 'admin'"))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        ' Only the databases are opened. No one is logged in, so constructing a user below shows
        ' the login box.
        ProgramUnderTest.OpenDatabases()
        Dim keptOpen As Boolean
        Dialogs.Answer(Of frmLogin)(Sub(f)
                                        Dialogs.LogIn(f, "admin", "wrong")
                                        ' Visibility is read before Close because a refused login
                                        ' leaves the box open.
                                        keptOpen = f.Visible
                                        f.Close()
                                    End Sub)
        ' The constructor brings up the login box answered above. Its LoginResult and AccessLevel
        ' then hold the outcome.
        Dim user As New DispatchGateUser
        Assert.True(keptOpen)
        Assert.Equal(LoginResult.InvalidPassword, user.LoginResult)
        ' A refused login leaves the user at the Disabled level.
        Assert.Equal(AccessLevel.Disabled, user.AccessLevel)
    End Sub

    ''' <summary>The login box lets in a user of each access level Setup > Users gives, except Disabled.</summary>
    <Fact>
    Public Sub DisabledUserIsRefused()
        ProgramUnderTest.OpenDatabases()
        For Each level In {AccessLevel.Disabled, AccessLevel.Limited, AccessLevel.Full, AccessLevel.Administrator}
            ' The level is stored as the enum's integer value.
            Execute("UPDATE Users SET usrDesktopAccLv = " & CInt(level) & " WHERE usrName = 'admin'")
            Dialogs.Answer(Of frmLogin)(Sub(f) Dialogs.LogIn(f, "admin", "admin"))
            Dim user As New DispatchGateUser
            ' Of the four levels, only Disabled gives InvalidAccess. Each of the others gives
            ' Success.
            Assert.Equal(If(level = AccessLevel.Disabled, LoginResult.InvalidAccess, LoginResult.Success), user.LoginResult)
        Next
    End Sub

    ''' <summary>File>Exit closes the dispatch window, which keeps its size and state for the next start, and logs the user out.</summary>
    <Fact>
    Public Sub ExitKeepsTheWindowSizeAndLogsOut()
        ProgramUnderTest.Start()
        Dim f As New frmMain
        ' Reading Handle creates the window, so the new size and the exit act on a real window.
        Dim h = f.Handle
        f.Size = New Drawing.Size(900, 700)
        f.mnuExit.PerformClick()
        ' Settings are read after the exit, because the size and state are written while the form
        ' closes.
        Dim saved = SavedSettings()
        Assert.True(f.IsDisposed)
        Assert.Equal(New Drawing.Size(900, 700), saved.MainFormSize)
        ' The state is Normal because the form was resized and never maximized.
        Assert.Equal(FormWindowState.Normal, saved.MainFormState)
        Assert.IsType(Of Date)(Scalar("SELECT usrLogoutDateTime FROM Users WHERE usrName = 'admin'"))
    End Sub

    ''' <summary>Startup's registration check refuses and shows the About box, where a typed key is
    ''' refused with the program's message and nothing is stored.</summary>
    <Fact>
    Public Sub RegistrationAndAKeyAreRefused()
        ProgramUnderTest.OpenDatabases()
        ' Registration is set up with test values and the stored licence data, after which the
        ' application reports itself unregistered.
        DispatcherRegistration.ICR.RegistrationSetup("key", "crypto", "dispatchGate", "salt", DataManager.Instance.GetLicenceData())
        Assert.False(DispatcherRegistration.ICR.ApplicationIsRegistered())
        Dim status As String = Nothing, title As String = Nothing
        Dialogs.Answer(Of frmAbout)(Sub(f)
                                        ' The title and the key box's text are read before
                                        ' anything is typed, so status holds what the box showed
                                        ' at start.
                                        title = f.Text
                                        Dim key = Dialogs.Control(Of TextBox)(f, "txtRegistrationKey")
                                        status = key.Text
                                        key.Text = "ABCD-1234-EFGH"
                                        Try
                                            Dialogs.Control(Of Button)(f, "btnAccept").PerformClick()
                                        Catch ex As InvalidOperationException
                                            ' Still unregistered, EnterRegistration asks this (shown) About box to show again.
                                        End Try
                                        f.Close()
                                    End Sub)
        Using Dialogs.WatchMessageBoxes()
            ' This shows the About form's default instance through My.Forms, the form that the
            ' answer above handles.
            Global.Lorrinix.dispatchGate.My.MyProject.Forms.frmAbout.ShowDialog()
        End Using
        Assert.Equal("About " & ProductTitle, title)
        Assert.Equal("--- Expired ---", status)
        ' The message joins "Registration has failed", two line breaks and the registration
        ' component's own error text.
        Assert.Equal({"Registration has failed" & ICU.NewLine(2) & DispatcherRegistration.ICR.ErrorMessage}, Dialogs.Messages)
        Assert.False(DispatcherRegistration.ICR.ApplicationIsRegistered())
        ' No licence data is stored after the refused key.
        Assert.Null(DataManager.Instance.GetLicenceData())
    End Sub

    <Fact>
    Public Sub ChangePasswordChecksAndSaves()
        ProgramUnderTest.Start()
        Dialogs.Answer(Of frmChangePassword)(Sub(f)
                                                 ' Each call fills all three boxes and clicks OK, one
                                                 ' attempt as a user would make it.
                                                 Dim enter = Sub(old As String, pw As String, confirm As String)
                                                                 Dialogs.Control(Of TextBox)(f, "txtOldPassword").Text = old
                                                                 Dialogs.Control(Of TextBox)(f, "txtNewPassword").Text = pw
                                                                 Dialogs.Control(Of TextBox)(f, "txtConfirmPassword").Text = confirm
                                                                 Dialogs.Control(Of Button)(f, "btnOK").PerformClick()
                                                             End Sub
                                                 ' The wrong old password gives the first message.
                                                 enter("wrong", "secret", "secret")
                                                 ' A confirmation that differs from the new password
                                                 ' gives the second message.
                                                 enter("admin", "secret", "other")
                                                 ' Only this third attempt is consistent, and it
                                                 ' saves "secret".
                                                 enter("admin", "secret", "secret")
                                             End Sub)
        Using Dialogs.WatchMessageBoxes()
            ' The form is given the logged-in user, so the change reaches that object as well as
            ' the Users table, as both asserts show.
            Using f As New frmChangePassword(LoggedInUser)
                f.ShowDialog()
            End Using
        End Using
        Assert.Equal({"The old password entered does not equal the password used at login.",
                      "The confirm password entered does not equal the new password, please reenter the new password."}, Dialogs.Messages)
        Assert.Equal("secret", Scalar("SELECT usrPassword FROM Users WHERE usrName = 'admin'"))
        Assert.Equal("secret", LoggedInUser.Password)
    End Sub
End Class
