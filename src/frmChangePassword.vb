''' <summary>
''' A dialog that changes the password of the user object passed to its constructor. The OK handler
''' checks that all three boxes are filled, that the old entry matches the user's stored password
''' and that the new and confirm entries agree, then asks the user object to save the new one. The
''' stored password is replaced only when that save succeeds. Cancelling instead marks the user's
''' login result as cancelled and its access as disabled.
''' </summary>
Friend Class frmChangePassword

#Region "Declarations"
    ''' <summary>
    ''' Set once in the constructor; every handler reads or updates this user.
    ''' </summary>
    Dim m_user As DispatchGateUser
#End Region

#Region "Constructors"
    Public Sub New(ByVal user As DispatchGateUser)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        LogMessage("Change password form loading ({0})", Me.Name)
        m_user = user
        txtOldPassword.Select()
    End Sub
#End Region

#Region "UI Methods"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        LogMessage("User cancelled password change ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        ' Cancelling does more than close the form: the user's result becomes Cancelled and its
        ' access Disabled.
        m_user.LoginResult = DispatchGateEnums.LoginResult.Cancelled
        m_user.AccessLevel = DispatchGateEnums.AccessLevel.Disabled
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Text is trimmed before every check, so a box holding only spaces counts as empty. The
        ' trimmed text is also what gets compared and saved.
        If Not String.IsNullOrEmpty(txtOldPassword.Text.Trim) AndAlso Not String.IsNullOrEmpty(txtNewPassword.Text.Trim) AndAlso Not String.IsNullOrEmpty(txtConfirmPassword.Text.Trim) Then
            ' String.Equals is an exact, case-sensitive comparison.
            If m_user.Password.Equals(txtOldPassword.Text.Trim) Then
                If txtNewPassword.Text.Trim.Equals(txtConfirmPassword.Text.Trim) Then
                    If m_user.UpdatePassword(txtNewPassword.Text.Trim) Then
                        ' The stored copy changes only after UpdatePassword succeeds, so a failed
                        ' save leaves the old password in place.
                        m_user.Password = txtNewPassword.Text.Trim
                        Me.Close()
                    Else
                        MessageBox.Show("Your password was unable to be changed.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' A failed save still closes the form, while the mismatch cases keep it
                        ' open so the user can reenter.
                        Me.Close()
                    End If
                Else
                    MessageBox.Show("The confirm password entered does not equal the new password, please reenter the new password.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show("The old password entered does not equal the password used at login.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            LogMessage("Not all passwords are entered ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            MessageBox.Show("Please update all password boxes.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtOldPassword.Focus()
        End If
    End Sub
#End Region

#Region "Form Events"
    ''' <summary>
    ''' This event handler deals with the form closing event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmLogin_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) _
    Handles MyBase.FormClosing
        ' Placeholder {1} takes the close reason and {0} takes the handler name, so the logged
        ' text shows them in that order.
        LogMessage("Change password closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, e.CloseReason.ToString)
    End Sub
#End Region

End Class
