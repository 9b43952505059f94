''' <summary>
''' Form that hosts the ucUserSetup control, logs its opening and closing, and passes Refresh button
''' clicks on to that control.
''' </summary>
Public Class frmUsers

#Region "Constructor"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LogMessage("Loading Users setup ({0}_New)", Me.GetType.Name.ToString)
        ' Runs after InitializeComponent, which creates ucUserSetup.
        ucUserSetup.GroupImage = My.Resources.group_key
    End Sub
#End Region

#Region "Form Events"
    Private Sub frmUsers_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Placeholder {1} receives the close reason and {0} receives the handler's name.
        LogMessage("Users setup closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString)
    End Sub
#End Region

#Region "Button Click Methods"
    Private Sub btnRefresh_Click(sender As Object, e As System.EventArgs) Handles btnRefresh.Click
        ucUserSetup.RefreshUsers()
    End Sub
#End Region

End Class
