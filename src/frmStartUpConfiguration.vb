''' <summary>
''' Lets the user choose between an Access database folder and a SQL Server, and records that choice
''' in SharedUserSettings. The radio button handler writes DatabaseType as soon as the selection
''' changes. On OK, that stored value decides whether a folder browser or frmBrowseSqlServers is
''' shown. DialogResult becomes OK only when SetDatabaseLocation or SetSqlServer returns True. A
''' confirmed cancel ends the whole application, not just this form.
''' </summary>
Public Class frmStartUpConfiguration
    Private Sub frmStartupConfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LogMessage("Start Up Configuration form is loading (" & Reflection.MethodBase.GetCurrentMethod().Name.ToString() & ")", LogSeverity.Debug)

        Dim sb As New System.Text.StringBuilder
        With sb
            .AppendLine("Select the database type for " & ProductFamily & ".")
            .AppendLine("")
            .AppendLine("Click Select to choose the Access database folder location or SQL Server.")
            .AppendLine("")
            .AppendLine("For Access if the database location is a network share then the location must have full read/write permissions.")

        End With

        ' Trim drops the trailing line break that the final AppendLine leaves on the text.
        txtInstructions.Text = sb.ToString.Trim
        sb = Nothing

        ' Checking a radio button here raises its CheckedChanged event, so the saved DatabaseType
        ' is written back with the value it already has.
        If SharedUserSettings.DatabaseType.Equals(DispatchGateEnums.DatabaseType.MSAccess) Then
            rdoAccess.Checked = True
        Else
            rdoSqlServer.Checked = True
        End If

    End Sub

    Private Sub frmStartupConfiguration_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LogMessage("Start Up Configuration form is closed (" & Reflection.MethodBase.GetCurrentMethod().Name.ToString() & ")", LogSeverity.Debug)
    End Sub

    Private Sub rdoAccess_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoAccess.CheckedChanged
        Dim rdo As RadioButton = TryCast(sender, RadioButton)
        ' Only rdoAccess is handled, so the setting follows that one button. Any change that
        ' leaves Access unchecked, or a sender that is not a RadioButton, stores SqlServer.
        If rdo IsNot Nothing AndAlso rdo.Checked Then
            SharedUserSettings.DatabaseType = DispatchGateEnums.DatabaseType.MSAccess
        Else
            SharedUserSettings.DatabaseType = DispatchGateEnums.DatabaseType.SqlServer
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        LogMessage("Start up configuration cancelled (" & Reflection.MethodBase.GetCurrentMethod().Name.ToString() & ")", LogSeverity.Debug)

        ' Button2 is the default, so pressing Enter answers No and keeps the form open.
        If MessageBox.Show(ProductTitle & " will not be able to be used until a database has been selected." & ICU.NewLine(2) & "Are you sure you want to cancel the Start Up Configuration?", _
                           ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' After logging a line break, the End statement that follows stops the process at
            ' once, so no caller sees this DialogResult.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            LogMessage("", LogSeverity.LineBreak)
            End
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If SharedUserSettings.DatabaseType.Equals(DispatchGateEnums.DatabaseType.MSAccess) Then
            Dim userSelectedFolderLocation As String = String.Empty
            Using dlgBrowseDatabaseLocation As New FolderBrowserDialogEx
                With dlgBrowseDatabaseLocation
                    ' The browser opens at the previously saved folder, so a repeat run starts
                    ' where the last one left off.
                    .SelectedPath = SharedUserSettings.DatabaseFolder
                    .Description = String.Format("Select the location of the {0} databases:", ProductFamily)
                    .ShowNewFolderButton = False

                    ' Any dialog result other than Cancel counts as a selection. An empty path is
                    ' then rejected separately below.
                    If .ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                        userSelectedFolderLocation = .SelectedPath
                        ' In this format, {0} receives the method name and {1} receives the chosen
                        ' path.
                        LogMessage("Database folder path selected [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, userSelectedFolderLocation)

                        If Not String.IsNullOrEmpty(userSelectedFolderLocation) Then
                            ' The folder is saved and RunOnce is cleared only when
                            ' SetDatabaseLocation succeeds. On failure, DialogResult is left
                            ' unchanged.
                            If SetDatabaseLocation(userSelectedFolderLocation) Then
                                SharedUserSettings.DatabaseFolder = userSelectedFolderLocation
                                SharedUserSettings.RunOnce = False
                                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                            End If
                        Else
                            MessageBox.Show("You did not select a database!" & ICU.NewLine(2) & ProductTitle & " will not be able to be used until a database has been is selected.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                            ' Setting DialogResult to Cancel closes a modal form and reports the
                            ' failed setup to the caller.
                            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                        End If
                    Else
                        MessageBox.Show("Start Up Configuration was not completed!" & ICU.NewLine(2) & ProductTitle & " will not be able to be used until a database has been is selected.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                    End If
                End With
            End Using
        Else
            Using w As New frmBrowseSqlServers
                If w.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                    ' The server name is read from SharedUserSettings, not from the browse form,
                    ' after that form returns OK. The wait cursor covers this call.
                    If SetSqlServer(SharedUserSettings.SqlServerName) Then
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    End If
                    Windows.Forms.Cursor.Current = Cursors.Default
                End If
            End Using
        End If
    End Sub

End Class
