''' <summary>
''' Displays on screen information about the running application assembly
''' </summary>
Public NotInheritable Class frmAbout
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub frmAbout_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        modLogging.LogMessage("About form is closed (frmAbout_FormClosed)", LogSeverity.Debug)
    End Sub

    ''' <summary>
    ''' Picks the title from ProductTitle, then the assembly Title, then the assembly file name, and
    ''' fills the labels before working out the registration status text for the key box.
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        modLogging.LogMessage("About form is loading (frmAbout_Load)", LogSeverity.Debug)

        'Variable to hold product name of dispatchGate
        Dim productName As String = ProductTitle
        'Set the title of this form.
        If String.IsNullOrEmpty(productName) Then
            ' This is the fallback order when ProductTitle is empty. With an empty Title and an
            ' AssemblyName such as "app.exe", the name becomes "app".
            If (String.IsNullOrEmpty(My.Application.Info.Title)) Then
                productName = IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
            Else
                productName = My.Application.Info.Title
            End If
        End If

        Text = String.Format("About {0}", productName)
        'Initialize all of the text displayed on the About Box.
        lblApplicationTitle.Text = productName
        lblVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString())
        ' The year comes from today's date when the form loads, not from the assembly, so it
        ' changes as the calendar does.
        lblCopyright.Text = String.Format("{0} {1}", My.Application.Info.Copyright, Date.Today.ToString("yyyy"))
        lblTrademark.Text = My.Application.Info.Trademark

        'Initialize Registration Period
        lblRegistrationPeriod.Text = DispatcherRegistration.RegistrationCaption

        'Check the serial number validity and initialize the text box
        DispatcherRegistration.ICR.RegistrationSetup("<REGISTRATION_SECRET_1>", "<REGISTRATION_SECRET_2>", "dispatchGate", "<REGISTRATION_SECRET_3>")
        ' There are three outcomes. A registered copy with EditionOptions above zero shows
        ' Registered. A registered copy with zero or less shows Trial. An unregistered copy shows
        ' Expired.
        If DispatcherRegistration.ICR.ApplicationIsRegistered() Then
            If DispatcherRegistration.ICR.EditionOptions > 0 Then
                txtRegistrationKey.Text = "--- Registered ---"
            Else
                ' 0 Edition.
                txtRegistrationKey.Text = "--- Trial ---"
            End If
        Else
            ' Serial number is invalid so show that.
            txtRegistrationKey.Text = "--- Expired ---"
        End If

        ' Centred grey text marks the status as a placeholder. Clicking the box reverses this
        ' styling.
        txtRegistrationKey.TextAlign = HorizontalAlignment.Center
        txtRegistrationKey.ForeColor = Color.SlateGray

        'Initialize the visibility of the Accept button.
        btnAccept.Visible = False
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogs.Click
        ' The folder comes from the default file log writer's CustomLocation and is passed to
        ' Explorer as its argument.
        Dim logViewerPath As String = My.Application.Log.DefaultFileLogWriter.CustomLocation
        Try
            System.Diagnostics.Process.Start("Explorer.exe", logViewerPath)
        Catch ex As Exception
            ' If Explorer cannot be started, the path is shown so the user can open it by hand.
            ' The form closes either way.
            MessageBox.Show("The log file location could not be opened" & vbCrLf & "Please navigate to " & _
                            logViewerPath & " to view the logs", My.Application.Info.Title, _
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' It has the same effect as the registration key's TextChanged handler.
    ''' </summary>
    Private Sub txtSerialNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnAccept.Visible = True
    End Sub


    ''' <summary>
    ''' Clearing the status text makes the box ready for typing, but it also raises TextChanged.
    ''' That shows Accept even before a key is typed.
    ''' </summary>
    Private Sub txtRegistrationKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRegistrationKey.Click
        txtRegistrationKey.Text = ""
        txtRegistrationKey.TextAlign = HorizontalAlignment.Left
        txtRegistrationKey.ForeColor = Color.FromArgb(64, 64, 64)
    End Sub

    ''' <summary>
    ''' Load assigns the status text before it hides the button, so it undoes the call that happens
    ''' here during loading.
    ''' </summary>
    Private Sub txtRegistrationKey_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRegistrationKey.TextChanged
        btnAccept.Visible = True
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' The key is trimmed first. Only the period caption is refreshed afterwards, and the
        ' status text in the key box stays as typed.
        DispatcherRegistration.EnterRegistration(Trim(txtRegistrationKey.Text))
        lblRegistrationPeriod.Text = DispatcherRegistration.RegistrationCaption
        btnAccept.Visible = False
    End Sub
End Class
