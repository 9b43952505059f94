Imports System.Diagnostics
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher

' Tests run one at a time: the program keeps its state in modules.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: FreshStart>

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
            MakeDatabase(Path.Combine(folder, "Data", name & ".accdb"), name)
        Next
        Return folder
    End Function

    ''' <summary>A SQLite database file made from the given db/ scripts (names without .sql).</summary>
    Friend Sub MakeDatabase(file As String, ParamArray scripts() As String)
        Dim psi As New ProcessStartInfo("sqlite3", """" & file & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Using p = Process.Start(psi)
            For Each name In scripts
                p.StandardInput.Write(IO.File.ReadAllText(Path.Combine(RepoRoot, "db", name & ".sql")))
            Next
            p.StandardInput.Close()
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

    ''' <summary>Settings, log and databases as Startup sets them up before the registration check.</summary>
    Friend Sub OpenDatabases()
        LoadSettings()
        If Not modDatabaseLocation.SetDatabaseLocation(SharedUserSettings.DatabaseFolder) Then Throw New InvalidOperationException("databases did not open")
    End Sub

    ''' <summary>Startup's first steps: a new data folder (databases made), its first-run settings loaded, the log set up.</summary>
    Friend Sub LoadSettings()
        DataFolder = NewDataFolder()
        Global.Lorrinix.dispatchGate.My.MySettings.Default("ProgramDataFolder") = DataFolder
        Global.Lorrinix.dispatchGate.My.MySettings.Default("DefaultDataFolder") = Path.Combine(DataFolder, "Data")
        SharedUserSettings = New DispatcherSettings(Path.Combine(DataFolder, "dispatcher.settings"), "test passkey")
        SharedUserSettings.Load()
        ' The module made its folders from the setting before the test could set it.
        ExportDir = New DirectoryInfo(Path.Combine(DataFolder, "Export"))
        ImportDir = New DirectoryInfo(Path.Combine(DataFolder, "Import"))
        ReportsDir = New DirectoryInfo(Path.Combine(DataFolder, "Reports"))
        UpdateFilesDir = New DirectoryInfo(Path.Combine(DataFolder, "UpdateFiles"))
        SetupLogFile(SharedUserSettings.LogsFolder, ProductTitle, ProductLogFileName, 1, 10, True)
    End Sub

    ''' <summary>The settings as the program saved them in the data folder, read anew.</summary>
    Friend Function SavedSettings() As DispatcherSettings
        Dim s As New DispatcherSettings(Path.Combine(DataFolder, "dispatcher.settings"), "test passkey")
        s.Load()
        Return s
    End Function

    ''' <summary>The whole start behind the registration check: databases, login as the seeded admin, job engine.</summary>
    Friend Sub Start()
        ' The program starts without support data; the previous test's must not carry over.
        SupportEntities = Nothing
        OpenDatabases()
        Dialogs.Answer(Of frmLogin)(Sub(f) Dialogs.LogIn(f, "admin", "admin"))
        LoggedInUser = New DispatchGateUser
        If LoggedInUser.LoginResult <> DispatchGateEnums.LoginResult.Success Then Throw New InvalidOperationException("login failed")
        IDJ = New Lorrinix.dispatchGateJob.DispatchGateJob("test", String.Format("{0} user", LoggedInUser.Name), DispatcherConn.ConnectionString, ZenveraLibConn.ConnectionString)
    End Sub

    ''' <summary>Runs a query on the Dispatcher database and returns the first value.</summary>
    Friend Function Scalar(sql As String) As Object
        ' A connection of its own: the program's shared one may be in use by its background loads.
        Using cn = CType(Activator.CreateInstance(DispatcherConn.GetType(), DispatcherConn.ConnectionString), Common.DbConnection), cmd = cn.CreateCommand()
            cmd.CommandText = sql
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Friend Sub Execute(sql As String)
        Scalar(sql)
    End Sub

    ''' <summary>Runs a query on the library database through the program's connection and returns the first value.</summary>
    Friend Function ZenveraScalar(sql As String) As Object
        Using cmd = modDatabaseLocation.ZenveraLibConn.CreateCommand()
            cmd.CommandText = sql
            cmd.Connection.Open()
            Try
                Return cmd.ExecuteScalar()
            Finally
                cmd.Connection.Close()
            End Try
        End Using
    End Function
    ''' <summary>frmMain shown as the program opens it: Show runs what frmMain_Load does after the registration
    ''' check (that check ends the process when unregistered, so Load's own handler is taken off).
    ''' beforeOpen runs on the started program before the form opens (e.g. to add jobs).</summary>
    Friend Function OpenMain(Optional beforeOpen As Action = Nothing) As frmMain
        ' The previous test's forms are gone (FreshStart); so is the default instance.
        Global.Lorrinix.dispatchGate.My.MyProject.Forms.frmMain = Nothing
        Start()
        If beforeOpen IsNot Nothing Then beforeOpen()
        ' The program's main form is the default instance, which other forms call (frmMain.LoadReportsFromDatabase).
        Dim f = Global.Lorrinix.dispatchGate.My.MyProject.Forms.frmMain
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        Dim currentStep As String = Nothing
        Dim run = Sub(name As String, args As Object())
                      Dim m = GetType(frmMain).GetMethod(name, flags, Nothing, args.Select(Function(a) a.GetType()).ToArray(), Nothing)
                      currentStep = name
                      If m Is Nothing Then Throw New MissingMethodException("frmMain", name)
                      Try
                          m.Invoke(f, args)
                      Catch ex As Reflection.TargetInvocationException
                          Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
                      End Try
                  End Sub
        Dim loadError As Exception = Nothing
        RemoveHandler f.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), f, GetType(frmMain).GetMethod("frmMain_Load", flags)), EventHandler)
        AddHandler f.Load,
            Sub()
                Try
                    For Each stepName In {"HideTabPages", "SetClientDefaults", "LoadHashtables", "LoadImageList", "LoadReportsFromDatabase",
                                          "InitializeCustomMenuItems", "SetAlertMenuVisibility", "SetDispatchCentreAlertMenu", "SetViewMenuItems",
                                          "SetGridSplitRatio", "SetMainGridsVisibility", "EnableGridRatioMenu", "SetFocsedDispatchGrid",
                                          "SetGridOptions", "SetMainDataAdapters"}
                        If stepName = "SetClientDefaults" Then GetOptions()
                        run(stepName, {})
                    Next
                    run("RefreshMainGrids", {False, True, True})
                    AddHandler SharedUserSettings.PropertyChanged, CType([Delegate].CreateDelegate(GetType(ComponentModel.PropertyChangedEventHandler), f, GetType(frmMain).GetMethod("SharedUserSettingsChanged", flags)), ComponentModel.PropertyChangedEventHandler)
                Catch ex As Exception
                    loadError = ex
                End Try
            End Sub
        f.Show()
        Application.DoEvents()
        If loadError IsNot Nothing Then Throw New InvalidOperationException("frmMain Load failed in " & currentStep, loadError)
        Return f
    End Function

End Module
