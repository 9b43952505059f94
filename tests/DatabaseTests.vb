Imports Lorrinix.dispatchGate.modDispatchGateDispatcher
Imports Lorrinix.dispatchGate.DispatchGateEnums

' Choosing the database at start-up and changing it later.
Public Class DatabaseTests

    ''' <summary>A stand-in SQL Server named DGSQL whose dispatchGate catalog holds both databases.</summary>
    Private Shared Sub MakeSqlServer()
        ' GetDataSources lists each folder under this root as a server, so the DGSQL folder made
        ' next shows up as server DGSQL with an empty instance name.
        Dim root = Path.Combine(DataFolder, "SqlServers")
        Directory.CreateDirectory(Path.Combine(root, "DGSQL"))
        ProgramUnderTest.MakeDatabase(Path.Combine(root, "DGSQL", "dispatchGate.db"), "Dispatcher", "ZenveraLib")
        ' Set only after the folder and its database exist, and set for the whole process, so any
        ' later enumeration in the same run also sees DGSQL.
        Environment.SetEnvironmentVariable("DISPATCHGATE_SQLSERVER_ROOT", root)
    End Sub

    <Fact>
    Public Sub FirstRunTakesTheDatabaseFolder()
        ' The settings are read fresh, so RunOnce still marks a first run before the start-up form
        ' is shown.
        ProgramUnderTest.LoadSettings()
        Assert.True(SharedUserSettings.RunOnce)
        ' Answers are registered before ShowDialog because ShowDialog blocks; their timers tick
        ' inside the modal loop and act once the form is visible.
        Dialogs.Answer(Of frmStartUpConfiguration)(Sub(f) Dialogs.Control(Of Button)(f, "btnOK").PerformClick())
        ' The framework dialog that follows OK is matched by its type name and accepted with its
        ' default button.
        Dialogs.Answer(Function(x) x.GetType().Name = "DialogForm", Sub(d) CType(d.AcceptButton, Button).PerformClick())
        Using f As New frmStartUpConfiguration
            Assert.Equal(DialogResult.OK, f.ShowDialog())
        End Using
        ' RunOnce is cleared only once the first run completes; SavedSettings reads what was
        ' persisted, not the in-memory copy.
        Assert.False(SavedSettings().RunOnce)
        Assert.Equal(Path.Combine(DataFolder, "Data"), SavedSettings().DatabaseFolder)
        ' A count of one user proves the chosen database was opened and can be queried.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM Users")))
    End Sub

    <Fact>
    Public Sub FirstRunTakesAStandInSqlServer()
        ProgramUnderTest.LoadSettings()
        MakeSqlServer()
        Dialogs.Answer(Of frmStartUpConfiguration)(Sub(f)
                                                       ' The radio button is checked before OK so that OK
                                                       ' leads to the SQL Server browser instead of the
                                                       ' folder path.
                                                       Dialogs.Control(Of RadioButton)(f, "rdoSqlServer").Checked = True
                                                       Dialogs.Control(Of Button)(f, "btnOK").PerformClick()
                                                   End Sub)
        Dialogs.Answer(Of frmBrowseSqlServers)(Sub(f)
                                                   Dialogs.Control(Of Button)(f, "btnBrowse").PerformClick()
                                                   ' DGSQL can only be selected after Browse has filled
                                                   ' the list from the enumerator; before that the list
                                                   ' is empty.
                                                   Dialogs.Control(Of ListBox)(f, "lstSqlServers").SelectedItem = "DGSQL"
                                                   Dialogs.Control(Of TextBox)(f, "txtSqlLoginName").Text = "dguser"
                                                   Dialogs.Control(Of TextBox)(f, "txtSqlPassword").Text = "dgpass"
                                                   Dialogs.Control(Of Button)(f, "btnSave").PerformClick()
                                               End Sub)
        Using f As New frmStartUpConfiguration
            Assert.Equal(DialogResult.OK, f.ShowDialog())
        End Using
        Dim saved = SavedSettings()
        Assert.Equal(DatabaseType.SqlServer, CType(saved.DatabaseType, DatabaseType))
        Assert.Equal("DGSQL", saved.SqlServerName)
        ' The password is kept encrypted: the decrypted form gives back what was typed, while the
        ' stored form differs from it.
        Assert.Equal("dgpass", saved.SqlPasswordDecrypted)
        Assert.NotEqual("dgpass", saved.SqlPassword)
        ' The connection names the dispatchGate catalog, matching the file that MakeSqlServer
        ' placed in the DGSQL folder.
        Assert.Contains("Initial Catalog=dispatchGate", ZenveraLibConn.ConnectionString)
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM Users")))
    End Sub

    <Fact>
    Public Sub UnreachableDatabasesGetTheProgramsMessages()
        ProgramUnderTest.LoadSettings()
        MakeSqlServer()
        ' One folder exists but holds no databases, and the other path is never created, so each
        ' failure takes its own message.
        Dim empty = Directory.CreateDirectory(Path.Combine(DataFolder, "Empty")).FullName
        Dim missing = Path.Combine(DataFolder, "Missing")
        ' The watcher closes each error box with OK and keeps its text, so Messages lists the four
        ' errors in call order.
        Using Dialogs.WatchMessageBoxes()
            Assert.False(modDatabaseLocation.SetDatabaseLocation(empty))
            Assert.False(modDatabaseLocation.SetDatabaseLocation(missing))
            ' NOSUCHSERVER has no folder under the root, and the empty name that follows counts as
            ' no instance at all.
            Assert.False(modDatabaseLocation.SetSqlServer("NOSUCHSERVER"))
            Assert.False(modDatabaseLocation.SetSqlServer(""))
        End Using
        Assert.StartsWith("The required databases could not be found in the database folder location [" & empty & "]", Dialogs.Messages(0))
        Assert.StartsWith("The database folder location [" & missing & "] could not be found.", Dialogs.Messages(1))
        Assert.StartsWith("The following error occurred attempting to set up connection to the SQL Server databases.", Dialogs.Messages(2))
        Assert.StartsWith("There is no SQL Server Instance specified", Dialogs.Messages(3))
        ' None of the failed calls completes the first run, so RunOnce is left set.
        Assert.True(SharedUserSettings.RunOnce)
    End Sub

    ''' <summary>Setup>Set Database Location: OK with another folder asks for the restart; Cancel
    ''' undoes what the SQL Server browser saved.</summary>
    <Fact>
    Public Sub DatabaseSettingsChangeTheFolderOrCancel()
        ProgramUnderTest.OpenDatabases()
        ' The new data folder differs from the open one, and changing it is what triggers the
        ' restart notice.
        Dim other = Path.Combine(ProgramUnderTest.NewDataFolder(), "Data")
        Dim restart As Boolean
        Dialogs.Answer(Of frmDatabaseSettings)(Sub(f)
                                                   Dialogs.Control(Of TextBox)(f, "txtDatabaseLocation").Text = other
                                                   Dialogs.Control(Of Button)(f, "btnOK").PerformClick()
                                               End Sub)
        ' The restart notice is a message box; the watcher closes it so ShowDialog can return.
        Using Dialogs.WatchMessageBoxes()
            Using f As New frmDatabaseSettings
                f.ShowDialog()
                restart = f.Restart
            End Using
        End Using
        Assert.True(restart)
        Assert.Equal({String.Format("The {0} will be restarted to apply the changes made to the Database Settings.", ProductTitle)}, Dialogs.Messages)
        Assert.Equal(other, SavedSettings().DatabaseFolder)
        ' The Dispatcher database path now follows the new folder.
        Assert.Equal(Path.Combine(other, "Dispatcher.accdb"), modDatabaseLocation.DispatcherDatabase)

        Dialogs.Answer(Of frmDatabaseSettings)(Sub(f)
                                                   Dialogs.Control(Of RadioButton)(f, "rdoSqlServer").Checked = True
                                                   ' The browser's answer is registered inside the
                                                   ' settings form's answer, before btnDBSelect is
                                                   ' clicked, because that click blocks in the
                                                   ' browser's own modal loop.
                                                   Dialogs.Answer(Of frmBrowseSqlServers)(Sub(b)
                                                                                              Dialogs.Control(Of TextBox)(b, "txtSqlInstanceName").Text = "DGSQL"
                                                                                              Dialogs.Control(Of Button)(b, "btnSave").PerformClick()
                                                                                          End Sub)
                                                   Dialogs.Control(Of Button)(f, "btnDBSelect").PerformClick()
                                                   ' Cancel has to undo what btnSave in the browser
                                                   ' already persisted; the assertions below check that
                                                   ' the saved settings went back.
                                                   Dialogs.Control(Of Button)(f, "btnCancel").PerformClick()
                                               End Sub)
        Using f As New frmDatabaseSettings
            f.ShowDialog()
            Assert.False(f.Restart)
        End Using
        ' After the cancel, no SQL Server name remains saved and the database type is back to
        ' Access.
        Assert.Equal("", SavedSettings().SqlServerName)
        Assert.Equal(DatabaseType.MSAccess, CType(SavedSettings().DatabaseType, DatabaseType))
    End Sub

    ''' <summary>Closing Set Database Location by its title bar undoes what the SQL Server browser saved, as Cancel does.</summary>
    <Fact>
    Public Sub DatabaseSettingsClosedByTheTitleBarKeepTheOldDatabase()
        ProgramUnderTest.OpenDatabases()
        Dialogs.Answer(Of frmDatabaseSettings)(Sub(f)
                                                   Dialogs.Control(Of RadioButton)(f, "rdoSqlServer").Checked = True
                                                   Dialogs.Answer(Of frmBrowseSqlServers)(Sub(b)
                                                                                              Dialogs.Control(Of TextBox)(b, "txtSqlInstanceName").Text = "DGSQL"
                                                                                              Dialogs.Control(Of Button)(b, "btnSave").PerformClick()
                                                                                          End Sub)
                                                   Dialogs.Control(Of Button)(f, "btnDBSelect").PerformClick()
                                                   ' Close stands for the title-bar close, which runs
                                                   ' without the Cancel button and must undo the
                                                   ' browser's save all the same.
                                                   f.Close()
                                               End Sub)
        Using f As New frmDatabaseSettings
            f.ShowDialog()
            Assert.False(f.Restart)
        End Using
        ' The saved settings match the Cancel case, so both ways of leaving the form keep the old
        ' database.
        Assert.Equal("", SavedSettings().SqlServerName)
        Assert.Equal(DatabaseType.MSAccess, CType(SavedSettings().DatabaseType, DatabaseType))
    End Sub
End Class
