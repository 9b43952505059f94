Imports Janus.Windows.UI

Friend Class frmLogin

#Region "Fields"

    Dim m_user As DispatchGateUser

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Initializes a new instance of the <see cref="frmLogin" /> class.
    ''' </summary>
    ''' <param name="user">The user.</param>
    Public Sub New(ByVal user As DispatchGateUser)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LogMessage("Login form loading ({0})", Me.Name)

        ' Populate the login box
        m_user = user
        If Not String.IsNullOrEmpty(m_user.Name) Then
            txtUserName.Text = m_user.Name
            txtPassword.Select()
        Else
            txtUserName.Select()
        End If

    End Sub

#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' Handles the Click event of the btnCancel control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        LogMessage("User cancelled login form ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        m_user.LoginResult = DispatchGateEnums.LoginResult.Cancelled
        m_user.AccessLevel = DispatchGateEnums.AccessLevel.Disabled
        Exit Sub
    End Sub

    ''' <summary>
    ''' Handles the Click event of the btnOK control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not String.IsNullOrEmpty(txtUserName.Text.Trim()) And Not String.IsNullOrEmpty(txtPassword.Text.Trim) Then

            ' First set the user's credential so they can be checked against defined users
            With m_user
                .Name = txtUserName.Text.Trim()
                .Password = txtPassword.Text.Trim
            End With

            ' Check if this is the troublefree user to set up the first account
            If txtUserName.Text.Trim().Equals("troublefree") Then
                m_user.LoginResult = DispatchGateEnums.LoginResult.Success
                m_user.AccessLevel = DispatchGateEnums.AccessLevel.Administrator
                Close()
            Else

                ' Was a valid user name and password entered ?
                m_user.LogIn()
                Select Case m_user.LoginResult
                    Case DispatchGateEnums.LoginResult.Success
                        Me.Close()
                    Case DispatchGateEnums.LoginResult.InvalidAccess
                        Me.Close()
                    Case DispatchGateEnums.LoginResult.Failed
                        Me.Close()
                    Case DispatchGateEnums.LoginResult.TooManyAttempts
                        Me.Close()
                    Case DispatchGateEnums.LoginResult.InvalidUserName
                        txtUserName.Focus()
                    Case DispatchGateEnums.LoginResult.InvalidPassword
                        txtPassword.Focus()
                End Select

            End If
        Else
            LogMessage("No valid user name or password entered in Login ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            MessageBox.Show("Please enter a valid user name and password", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtUserName.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Handles the FormClosing event of the frmLogin control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="FormClosingEventArgs" /> instance containing the event data.</param>
    Private Sub frmLogin_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        LogMessage("Login closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, e.CloseReason.ToString)
    End Sub

#End Region

End Class
