' Lets the user choose between a folder-based Access database and a SQL Server instance, and edit
' the location and SQL credentials held in SharedUserSettings. On load it fills the controls from
' the shared settings and then snapshots them into a DatabaseSettings object. OK writes the
' control values back into the shared settings, compares them with the snapshot, and on a change
' validates them and sets Restart. Any close without Restart set copies the snapshot back, so
' edits made by the OK button or the browse dialogs do not outlast the form.
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher
Imports System.Reflection

Public Class frmDatabaseSettings

#Region "Properties"

    ''' <summary>
    ''' Snapshot of the shared settings taken at load, used both to detect changes on OK and to undo
    ''' them on close.
    ''' </summary>
    Private initialValues As DatabaseSettings
    ''' <summary>
    ''' Set only by btnOK_Click, after the settings changed and passed CheckDatabaseSettings, just
    ''' before the form closes.
    ''' </summary>
    Private m_Restart As Boolean

    ''' <summary>
    ''' Read by the caller after the form closes; True means the new settings were kept and a
    ''' restart was announced.
    ''' </summary>
    Public ReadOnly Property Restart() As Boolean
        Get
            Return m_Restart
        End Get
    End Property

#End Region

#Region "Form Events"

    ''' <summary>
    ''' Logs why the form is closing, such as the user or the owner closing it, with the handler
    ''' name as {0}. Unless a restart was asked for, the settings are put back as they were at load.
    ''' </summary>
    Private Sub frmDatabaseSettings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        LogMessage("Database Settings closing : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString)

        ' The rollback also covers a failed OK, because btnOK_Click writes into SharedUserSettings
        ' before validating.
        If Not m_Restart Then

            With SharedUserSettings

                .DatabaseFolder = Me.initialValues.DatabaseFolder
                .DatabaseType = Me.initialValues.DatabaseType
                .SqlPasswordDecrypted = Me.initialValues.SQLPassword
                .SqlUserIDDecrypted = Me.initialValues.SQLUser
                .SqlServerName = Me.initialValues.SQLServerName

            End With

        End If
    End Sub

    Private Sub frmDatabaseSettings_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The controls are filled before the snapshot is taken; LoadControlValues only reads the
        ' shared settings, so the snapshot still matches what the form shows.
        LogMessage("Database Settings loading ({0})", MethodBase.GetCurrentMethod().Name.ToString)

        'Load Control Values
        LoadControlValues()

        'Load initial database settings
        initialValues = New DatabaseSettings()

    End Sub

#End Region

#Region "Private Methods - Load Controls - CheckChanged"

    ''' <summary>
    ''' Called on load and again each time the database type changes, so the location tooltips
    ''' follow the selected type.
    ''' </summary>
    Private Sub LoadToolTips(ByVal isSQLServer As Boolean)

        With Me.ttDatabaseSettings

            If isSQLServer = True Then

                .SetToolTip(Me.txtDatabaseLocation, "Enter the dispatchGate SQL Server Instance")
                .SetToolTip(Me.btnDBSelect, "Click to browse and select the dispatchGate SQL Server Instance")
            Else

                .SetToolTip(Me.txtDatabaseLocation, "Enter the folder location of the dispatchGate databases")
                .SetToolTip(Me.btnDBSelect, "Click to browse and select the folder location of the dispatchGate databases")
            End If

            .SetToolTip(Me.txtSqlUserLogin, "This setting should only be changed in consultation with support support. Changing this setting requires all dispatchGate applications to be updated.")
            .SetToolTip(Me.txtSqlUserPassword, "This setting should only be changed in consultation with support support. Changing this setting requires all dispatchGate applications to be updated.")

        End With

    End Sub

    Private Sub LoadControlValues()

        Try

            ' Only a DatabaseType of 1 selects SQL Server; 0 or any other value shows the Access
            ' option.
            Dim validSqlServer As Boolean = SharedUserSettings.DatabaseType.Equals(1)

            rdoAccess.Checked = validSqlServer = False
            rdoSqlServer.Checked = validSqlServer = True

            Me.EnableSQLUserCredentials(validSqlServer)

            Me.SetDatabaseLocationLabels(validSqlServer)

            Me.txtSqlUserLogin.Text = SharedUserSettings.SqlUserIDDecrypted

            Me.txtSqlUserPassword.Text = SharedUserSettings.SqlPasswordDecrypted

            Me.LoadToolTips(validSqlServer)

        Catch ex As Exception

            ' A failure here is logged and the form still opens, with whatever controls were
            ' already set.
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Raised both when the button becomes checked and when it becomes unchecked, so switching back
    ''' to Access is handled here too.
    ''' </summary>
    Private Sub rdoSqlServer_CheckedChanged(sender As Object, e As EventArgs) Handles rdoSqlServer.CheckedChanged

        Dim sqlServerSelected As RadioButton = TryCast(sender, RadioButton)
        If sqlServerSelected IsNot Nothing Then

            Me.EnableSQLUserCredentials(sqlServerSelected.Checked)

            ' This reloads the location box from the shared settings for the chosen type, which
            ' discards any unsaved text typed for the other type.
            Me.SetDatabaseLocationLabels(sqlServerSelected.Checked)

            Me.LoadToolTips(sqlServerSelected.Checked)

        End If

    End Sub

    Private Sub EnableSQLUserCredentials(ByVal enable As Boolean)

        Me.lblSqlUserLogin.Enabled = enable
        Me.lblSqlUserPassword.Enabled = enable
        Me.txtSqlUserLogin.Enabled = enable
        Me.txtSqlUserPassword.Enabled = enable

    End Sub

    ''' <summary>
    ''' The location box holds either the server name or the folder, taken from the matching shared
    ''' setting.
    ''' </summary>
    Private Sub SetDatabaseLocationLabels(ByVal isSQLServer As Boolean)

        If isSQLServer = True Then

            Me.grpDatabaseLocation.Text = "SQL Server Instance"
            Me.grpDatabaseLocation.Image = My.Resources.database_server
            Me.btnDBSelect.Image = My.Resources.database_server

            Me.txtDatabaseLocation.Text = SharedUserSettings.SqlServerName

        Else

            Me.grpDatabaseLocation.Text = "Database Location"
            Me.grpDatabaseLocation.Image = My.Resources.folder
            Me.btnDBSelect.Image = My.Resources.folder

            Me.txtDatabaseLocation.Text = SharedUserSettings.DatabaseFolder

        End If

    End Sub

#End Region

#Region "Private Methods - Button Click"

    Private Sub btnDBSelect_Click(sender As Object, e As EventArgs) Handles btnDBSelect.Click

        ' After OK in the server browser, the three boxes are refreshed from the shared settings,
        ' so they show whatever those settings hold at that point.
        If rdoSqlServer.Checked = True Then

            Using browseSqlServers As New frmBrowseSqlServers()

                If browseSqlServers.ShowDialog() = DialogResult.OK Then

                    Me.txtSqlUserLogin.Text = SharedUserSettings.SqlUserIDDecrypted
                    Me.txtSqlUserPassword.Text = SharedUserSettings.SqlPasswordDecrypted
                    Me.txtDatabaseLocation.Text = SharedUserSettings.SqlServerName

                End If

            End Using

        Else

            Using folderBrowser As New Lorrinix.FolderBrowserDialogEx()

                Dim selectedPath As String = String.Empty

                With folderBrowser

                    ' The browser opens at the current folder setting.
                    .SelectedPath = SharedUserSettings.DatabaseFolder
                    .Description = String.Format("Select the Location of the {0} databases:", ProductFamily)
                    .ShowNewFolderButton = False

                    If .ShowDialog() = DialogResult.OK Then

                        selectedPath = .SelectedPath

                        LogMessage("Database folder selected path {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString, selectedPath)

                        ' The folder is stored only if it is not empty and SetDatabaseLocation
                        ' accepts it; otherwise the setting and the text box are left unchanged.
                        If Not String.IsNullOrEmpty(selectedPath) AndAlso SetDatabaseLocation(selectedPath) Then

                            SharedUserSettings.DatabaseFolder = selectedPath
                            Me.txtDatabaseLocation.Text = SharedUserSettings.DatabaseFolder

                        End If

                    End If

                End With

            End Using

        End If

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        With SharedUserSettings

            ' Only the fields for the chosen type are written, so with Access selected the SQL
            ' settings keep their earlier values.
            If rdoAccess.Checked = True Then

                .DatabaseType = 0
                .DatabaseFolder = txtDatabaseLocation.Text.Trim

            Else

                .DatabaseType = 1
                .SqlServerName = txtDatabaseLocation.Text.Trim
                .SqlUserIDDecrypted = Me.txtSqlUserLogin.Text.Trim
                .SqlPasswordDecrypted = Me.txtSqlUserPassword.Text.Trim

            End If

        End With

        ' The constructor reads the shared settings just written, so this new object reflects the
        ' form's current values for comparison.
        Dim newDatabaseSettings As New DatabaseSettings()

        ' For example, if the snapshot had type 1 and the user picked Access, the types differ (0
        ' against 1), so the check and restart path runs even if the folder is unchanged.
        If newDatabaseSettings.Equals(initialValues) = False Then

            ' If the check fails the form stays open with m_Restart still False, so a later close
            ' restores the snapshot.
            If CheckDatabaseSettings() = True Then

                MessageBox.Show(String.Format("The {0} will be restarted to apply the changes made to the Database Settings.",
                                               ProductTitle), ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

                m_Restart = True
                Me.Close()

            End If

        Else

            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Applies the stored location through SetDatabaseLocation for type 0 or SetSqlServer for any
    ''' other type, and returns what that call reports.
    ''' </summary>
    Private Shared Function CheckDatabaseSettings() As Boolean

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The type chosen here follows btnOK_Click, which sets 0 for Access and 1 for SQL Server.
        If SharedUserSettings.DatabaseType.Equals(0) = True Then

            'Set database location in case the database has been moved or it is a new install
            If SetDatabaseLocation(SharedUserSettings.DatabaseFolder) = True Then

                Return True

            End If

        Else

            If SetSqlServer(SharedUserSettings.SqlServerName) = True Then

                Return True

            End If

        End If

        System.Windows.Forms.Cursor.Current = Cursors.Default

        Return False

    End Function

#End Region

#Region "Database Settings Class"

    ''' <summary>
    ''' Holds one copy of the five database fields read from SharedUserSettings when it is built, so
    ''' two instances can be compared field by field.
    ''' </summary>
    Private Class DatabaseSettings

        Public Sub New()
            Me.DatabaseType = SharedUserSettings.DatabaseType
            Me.DatabaseFolder = SharedUserSettings.DatabaseFolder
            Me.SQLServerName = SharedUserSettings.SqlServerName
            Me.SQLUser = SharedUserSettings.SqlUserIDDecrypted
            ' The decrypted credentials are captured, so the snapshot and the rollback both work
            ' with plain values.
            Me.SQLPassword = SharedUserSettings.SqlPasswordDecrypted
        End Sub

        Public Property DatabaseType() As Integer
        Public Property DatabaseFolder() As String
        Public Property SQLServerName() As String
        Public Property SQLUser() As String
        Public Property SQLPassword() As String

        ''' <summary>
        ''' Returns False for Nothing or for any object that is not a DatabaseSettings.
        ''' </summary>
        Public Overrides Function Equals(ByVal obj As Object) As Boolean

            If obj Is Nothing Then

                Return False

            End If

            Dim DC_obj As DatabaseSettings = TryCast(obj, DatabaseSettings)
            If DC_obj Is Nothing Then

                Return False

            End If

            ' All five fields must match; a difference in any one, even only the password, makes
            ' the settings count as changed.
            Return (Me.DatabaseType = DC_obj.DatabaseType) And
                   (Me.DatabaseFolder = DC_obj.DatabaseFolder) And
                   (Me.SQLServerName = DC_obj.SQLServerName) And
                   (Me.SQLUser = DC_obj.SQLUser) And
                   (Me.SQLPassword = DC_obj.SQLPassword)

        End Function

    End Class

#End Region

End Class
