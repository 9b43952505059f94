Imports System.Diagnostics
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher

' Tests run one at a time: the program keeps its state in modules.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program behind its registration check, as Startup does: a fresh data folder with the
''' two databases made from db/, the settings and the log in it, the databases opened, then what
''' Startup does after the check: the user logs in (through frmLogin, answered here) and the job
''' engine is created.
''' </summary>
Friend Module ProgramUnderTest

    Friend ReadOnly RepoRoot As String = FindRepoRoot()
    Friend DataFolder As String

    Private Function FindRepoRoot() As String
        Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Directory.Exists(Path.Combine(d.FullName, "db"))
            d = d.Parent
        Loop
        Return d.FullName
    End Function

    ''' <summary>A new program data folder whose Data folder holds both databases made from db/.</summary>
    Friend Function NewDataFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "dgtest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "Data"))
        For Each name In {"Dispatcher", "ZenveraLib"}
            Dim psi As New ProcessStartInfo("sqlite3", """" & Path.Combine(folder, "Data", name & ".accdb") & """") With {
                .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
            Using p = Process.Start(psi)
                p.StandardInput.Write(File.ReadAllText(Path.Combine(RepoRoot, "db", name & ".sql")))
                p.StandardInput.Close()
                p.StandardOutput.ReadToEnd()
                p.WaitForExit()
            End Using
        Next
        Return folder
    End Function

    ''' <summary>Settings, log and databases as Startup sets them up before the registration check.</summary>
    Friend Sub OpenDatabases()
        DataFolder = NewDataFolder()
        Global.Lorrinix.dispatchGate.My.MySettings.Default("ProgramDataFolder") = DataFolder
        Global.Lorrinix.dispatchGate.My.MySettings.Default("DefaultDataFolder") = Path.Combine(DataFolder, "Data")
        SharedUserSettings = New DispatcherSettings(Path.Combine(DataFolder, "dispatcher.settings"), "test passkey")
        SharedUserSettings.Load()
        SetupLogFile(SharedUserSettings.LogsFolder, ProductTitle, ProductLogFileName, 1, 10, True)
        If Not modDatabaseLocation.SetDatabaseLocation(SharedUserSettings.DatabaseFolder) Then Throw New InvalidOperationException("databases did not open")
    End Sub

    ''' <summary>The whole start behind the registration check: databases, login as the seeded admin, job engine.</summary>
    Friend Sub Start()
        OpenDatabases()
        Dialogs.Answer(Of frmLogin)(Sub(f) Dialogs.LogIn(f, "admin", "admin"))
        LoggedInUser = New DispatchGateUser
        If LoggedInUser.LoginResult <> DispatchGateEnums.LoginResult.Success Then Throw New InvalidOperationException("login failed")
        IDJ = New Lorrinix.dispatchGateJob.DispatchGateJob("test", String.Format("{0} user", LoggedInUser.Name), DispatcherConn.ConnectionString, ZenveraLibConn.ConnectionString)
    End Sub

    ''' <summary>Runs a query on the Dispatcher database and returns the first value.</summary>
    Friend Function Scalar(sql As String) As Object
        Using cmd = DispatcherConn.CreateCommand()
            cmd.CommandText = sql
            DispatcherConn.Open()
            Try
                Return cmd.ExecuteScalar()
            Finally
                DispatcherConn.Close()
            End Try
        End Using
    End Function

    Friend Sub Execute(sql As String)
        Scalar(sql)
    End Sub
End Module
