' Handles the application-level events of the Windows Forms application framework: startup,
' shutdown, network changes, second launches and unhandled exceptions. Startup runs a fixed
' sequence: load the shared user settings, set up logging from them, show the splash form, confirm
' or reconfigure the database, check registration, then log the user in and create the shared job
' object. If configuration is cancelled, registration stays invalid or login fails, the process
' ends with End. The settings, logged-in user and job object are stored on
' modDispatchGateDispatcher for use elsewhere.
Imports System.Text

Namespace My

Partial Friend Class MyApplication

    Private Sub MyApplication_NetworkAvailabilityChanged(sender As Object, e As Devices.NetworkAvailableEventArgs) Handles Me.NetworkAvailabilityChanged
        ' Throughout this class the method name fills {0} and the reported value fills {1}.
        LogMessage("Network Availability has changed to {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), e.IsNetworkAvailable.ToString)
        Dim sb As New StringBuilder

        ' Restored availability gets a one-line note, while loss gets a longer warning naming the
        ' product, with empty lines separating the paragraphs.
        If e.IsNetworkAvailable = True Then
            sb.AppendLine("The network availability has been restored.")
        Else
            sb.Append("The network is unavailable, this may affect your ability to access data.")
            sb.AppendLine("")
            sb.AppendLine(modDispatchGateDispatcher.ProductTitle & " may not function correctly until the network is available again.")
            sb.AppendLine("")
            sb.AppendLine("")
            sb.AppendLine("For further assistance please contact your System Administrator.")
        End If

        ' The dialog appears on both transitions, so the user hears when the network returns as
        ' well as when it drops.
        MessageBox.Show(sb.ToString, modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub MyApplication_Shutdown(sender As Object, e As EventArgs) Handles Me.Shutdown
        ' The LineBreak entry written after the closing message separates one session from the
        ' next in the log.
        LogMessage("Application closed (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Information)
        LogMessage("", LogSeverity.LineBreak)
    End Sub

    Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
        Dim s As DispatcherSettings

        ' set up settings i.e. where can be found
        modDispatchGateDispatcher.SharedUserSettings = New DispatcherSettings(IO.Path.Combine(My.Settings.ProgramDataFolder, My.Settings.UserSettingsFileName), "SETTINGS_CRYPTO_KEY_PLACEHOLDER")

        ' load the data
        s = modDispatchGateDispatcher.SharedUserSettings
        ' Settings must be loaded before SetupLogFile, which takes its folder, retention days,
        ' size limit and debug flag from them.
        s.Load()

        ' initialise any logging
        SetupLogFile(s.LogsFolder, modDispatchGateDispatcher.ProductTitle, modDispatchGateDispatcher.ProductLogFileName, s.LogFileDaysToRetain, s.LogFileMaxSize, s.LogFileDebugMsgs)
        LogMessage("Log Files set up ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())

        LogMessage("User Settings {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), modDispatchGateDispatcher.SharedUserSettings.ToString)

        ' tidy up for reuse
        s = Nothing

        ' show the splash page
        With frmSplash
            .Show()
            .Update()

            ' The short pause gives the splash form time to paint before the first status appears.
            System.Threading.Thread.Sleep(500)
            .SetSplashStatus("Setting database connections ....", 1000)

            ' assume all set, otherwise run the configuration screen
            Dim dr As System.Windows.Forms.DialogResult = DialogResult.OK

            ' dr starts as OK and is replaced by the configuration form's result in three cases:
            ' when RunOnce is set, when an Access folder can't be set, or when a SQL Server name
            ' can't be set. For example, with a SQL Server type and SetSqlServer returning False,
            ' the form is shown, and cancelling it gives Cancel.
            If modDispatchGateDispatcher.SharedUserSettings.RunOnce Then
                ' rerun setup
                dr = frmStartUpConfiguration.ShowDialog()
                ' Disposing the default form instance after ShowDialog means any later use of
                ' frmStartUpConfiguration gets a new instance.
                frmStartUpConfiguration.Dispose()
            Else
                If modDispatchGateDispatcher.SharedUserSettings.DatabaseType.Equals(DispatchGateEnums.DatabaseType.MSAccess) Then

                    If Not modDatabaseLocation.SetDatabaseLocation(modDispatchGateDispatcher.SharedUserSettings.DatabaseFolder) Then
                        ' rerun setup
                        dr = frmStartUpConfiguration.ShowDialog()
                        frmStartUpConfiguration.Dispose()
                    End If
                Else
                    If Not modDatabaseLocation.SetSqlServer(modDispatchGateDispatcher.SharedUserSettings.SqlServerName) Then
                        ' rerun setup
                        dr = frmStartUpConfiguration.ShowDialog()
                        frmStartUpConfiguration.Dispose()
                    End If
                End If
            End If

            ' carry on if configuration ok
            Select Case dr
                ' Only Cancel stops startup; OK and every other result continue, and End
                ' terminates the process at once.
                Case DialogResult.Cancel
                    LogMessage("Database Configuration was cancelled, terminating application (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
                    LogMessage("", LogSeverity.LineBreak)
                    End
            End Select

            .SetSplashStatus("Checking registration ....", 500)

            ' check in the registration
            Dim ar() As Byte
            ' The licence bytes are passed to RegistrationSetup along with fixed key strings
            ' before ApplicationIsRegistered is asked.
            ar = DataManager.Instance.GetLicenceData()
            DispatcherRegistration.ICR.RegistrationSetup("REGISTRATION_KEY_PLACEHOLDER", "SETTINGS_CRYPTO_KEY_PLACEHOLDER", "dispatchGate", "REGISTRATION_SALT_PLACEHOLDER", ar)
            ' An unregistered application gets one chance: the About dialog is shown, registration
            ' is checked again, and the application exits if it still fails.
            If Not DispatcherRegistration.ICR.ApplicationIsRegistered() Then
                LogMessage("Registration has expired ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                If Not String.IsNullOrEmpty(DispatcherRegistration.ICR.ErrorMessage) Then
                    LogMessage("Registration error : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), DispatcherRegistration.ICR.ErrorMessage)
                End If
                frmAbout.ShowDialog()
                If Not DispatcherRegistration.ICR.ApplicationIsRegistered() Then
                    LogMessage("Valid registration was not entered application exiting ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                    If Not String.IsNullOrEmpty(DispatcherRegistration.ICR.ErrorMessage) Then
                        LogMessage("Registration error : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), DispatcherRegistration.ICR.ErrorMessage)
                    End If
                    LogMessage("", LogSeverity.LineBreak)
                    End
                End If
            End If

            ' log the user in, if not login required
            ' do they have access to the system ?
            modDispatchGateDispatcher.LoggedInUser = New DispatchGateUser
            ' Constructing DispatchGateUser sets LoginResult. Only Success creates the job object;
            ' for a user named Admin its second argument is "Admin user".
            If modDispatchGateDispatcher.LoggedInUser.LoginResult = DispatchGateEnums.LoginResult.Success Then
                ' The connection strings come from modDatabaseLocation, which the database step
                ' above has already set.
                modDispatchGateDispatcher.IDJ = New Lorrinix.dispatchGateJob.DispatchGateJob("JOB_LIBRARY_KEY_PLACEHOLDER", String.Format("{0} user", modDispatchGateDispatcher.LoggedInUser.Name), modDatabaseLocation.DispatcherConn.ConnectionString, modDatabaseLocation.ZenveraLibConn.ConnectionString)

                .SetSplashStatus("Loading Data....", 1000)

            Else
                ' This LogMessage overload takes the severity first, followed by the format and
                ' its arguments.
                LogMessage(LogSeverity.Information, "Login was not successful for user [{1}] reason [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), modDispatchGateDispatcher.LoggedInUser.Name, modDispatchGateDispatcher.LoggedInUser.LoginResult.ToString)
                LogMessage("", LogSeverity.LineBreak)
                End
            End If

        End With


    End Sub

    Private Sub MyApplication_StartupNextInstance(sender As Object, e As ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
        ' A second launch brings the running instance to the front, so no other copy is started.
        e.BringToForeground = True
    End Sub

    Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
        LogException(e.Exception, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        ' The exception is logged, and the application keeps running rather than closing.
        e.ExitApplication = False
    End Sub
End Class
End Namespace
