' Dialog for choosing a SQL Server instance and login: on load it fills the fields from
' SharedUserSettings, Browse lists the instances returned by GetSqlServers, and Save writes the
' values back and returns DialogResult OK. Picking a list entry copies it into the instance name
' box, and on save a non-blank instance name wins over the list selection.
Imports System.Reflection

Public Class frmBrowseSqlServers

    Private Sub frmBrowseSqlServers_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        LogMessage("Browse SQL Servers form is closing; CloseReson [{1}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString(), e.CloseReason.ToString())

    End Sub

    Private Sub frmBrowseSqlServers_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        LogMessage("Browse SQL Servers form is loading ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString())

        ' Fields start from the stored settings, so saving without edits writes the same values
        ' back.
        Me.txtSqlLoginName.Text = SharedUserSettings.SqlUserIDDecrypted
        Me.txtSqlPassword.Text = SharedUserSettings.SqlPasswordDecrypted
        Me.txtSqlInstanceName.Text = SharedUserSettings.SqlServerName

    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As System.EventArgs) Handles btnBrowse.Click

        Try

            Cursor.Current = Cursors.WaitCursor

            With Me.lstSqlServers

                .Items.Clear()
                ' The placeholder is painted by Refresh before the blocking GetSqlServers call,
                ' then cleared so only real names remain.
                .Items.Add("Searching ...")
                Me.lstSqlServers.Refresh()
                .Items.Clear()

                For Each SqlServer As String In GetSqlServers()
                    LogMessage("SQL Server instance [{1}] found ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString(), SqlServer)
                    .Items.Add(SqlServer)
                Next

                ' Reselects the stored server when it is among the found names, which through
                ' SelectedIndexChanged also copies it into the instance box.
                .SelectedItem = SharedUserSettings.SqlServerName

            End With

        Catch ex As Exception
            ' Failures are only logged, so the list may stay empty or partly filled.
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString())
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub btnSave_Click(sender As Object, e As System.EventArgs) Handles btnSave.Click

        Try

            ' Saving needs either a list selection or a non-blank typed name.
            If Not (Me.lstSqlServers.SelectedItem Is Nothing) OrElse Not (String.IsNullOrEmpty(Me.txtSqlInstanceName.Text.Trim)) Then

                LogMessage("Selected SQL Server [{1}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString(), ICU.NullToString(Me.lstSqlServers.SelectedItem, Me.txtSqlInstanceName.Text.Trim))

                ' The typed name takes precedence: with "SRV1" selected and "SRV2" typed, "SRV2"
                ' is saved.
                If String.IsNullOrEmpty(Me.txtSqlInstanceName.Text.Trim) Then
                    SharedUserSettings.SqlServerName = Me.lstSqlServers.SelectedItem.ToString
                Else
                    SharedUserSettings.SqlServerName = Me.txtSqlInstanceName.Text.Trim
                End If
                SharedUserSettings.SqlUserIDDecrypted = Me.txtSqlLoginName.Text.ToString
                SharedUserSettings.SqlPasswordDecrypted = Me.txtSqlPassword.Text.ToString
                ' Setting DialogResult closes the dialog, while the Else branch leaves it open.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK

            Else

                MessageBox.Show("No item is selected from the SQL Server list or entered in to the SQL Instance Name, please select or enter an item before attempting to save changes.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString())
        End Try

    End Sub

    Private Sub lstSqlServers_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles lstSqlServers.SelectedIndexChanged

        If Me.lstSqlServers.Items.Count > 0 Then
            ' Skips the "Searching ..." placeholder and only writes the box when the text differs.
            If Not Me.lstSqlServers.SelectedItem.ToString().StartsWith("Searching") Then
                If Not Me.txtSqlInstanceName.Text.Equals(Me.lstSqlServers.SelectedItem.ToString()) Then
                    Me.txtSqlInstanceName.Text = Me.lstSqlServers.SelectedItem.ToString()
                End If
            End If
        End If

    End Sub

End Class
