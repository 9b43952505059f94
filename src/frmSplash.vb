''' <summary>
''' Start-up screen: shows the product title and version while Startup prepares the databases,
''' the registration and the login. frmMain closes it at the end of its Load.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
    End Sub

    ''' <summary>
    ''' Shows the status text at once, then waits the given milliseconds so it can be read. Start-up
    ''' runs on the UI thread, so the label is repainted here rather than by the message loop.
    ''' </summary>
    Friend Sub SetSplashStatus(ByVal status As String, ByVal pauseMilliseconds As Integer)
        lblStatus.Text = status
        LogMessage("Splash status [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, status)
        Me.Refresh()
        If pauseMilliseconds > 0 Then System.Threading.Thread.Sleep(pauseMilliseconds)
    End Sub

End Class
