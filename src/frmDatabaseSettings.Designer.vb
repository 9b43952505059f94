<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatabaseSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatabaseSettings))
        Me.tlpDatabaseSettings = New System.Windows.Forms.TableLayoutPanel()
        Me.grpSQLUserCredentials = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpDatabaseLocation = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSqlUserPassword = New System.Windows.Forms.Label()
        Me.lblSqlUserLogin = New System.Windows.Forms.Label()
        Me.txtSqlUserLogin = New System.Windows.Forms.TextBox()
        Me.txtSqlUserPassword = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpDatabaseType = New Janus.Windows.EditControls.UIGroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoAccess = New System.Windows.Forms.RadioButton()
        Me.rdoSqlServer = New System.Windows.Forms.RadioButton()
        Me.grpDatabaseLocation = New Janus.Windows.EditControls.UIGroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDBSelect = New System.Windows.Forms.Button()
        Me.txtDatabaseLocation = New System.Windows.Forms.TextBox()
        Me.ttDatabaseSettings = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpDatabaseSettings.SuspendLayout()
        CType(Me.grpSQLUserCredentials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSQLUserCredentials.SuspendLayout()
        Me.tlpDatabaseLocation.SuspendLayout()
        CType(Me.grpDatabaseType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDatabaseType.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.grpDatabaseLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDatabaseLocation.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpDatabaseSettings
        '
        Me.tlpDatabaseSettings.AutoSize = True
        Me.tlpDatabaseSettings.ColumnCount = 2
        Me.tlpDatabaseSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatabaseSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDatabaseSettings.Controls.Add(Me.grpSQLUserCredentials, 0, 2)
        Me.tlpDatabaseSettings.Controls.Add(Me.btnOK, 0, 3)
        Me.tlpDatabaseSettings.Controls.Add(Me.btnCancel, 1, 3)
        Me.tlpDatabaseSettings.Controls.Add(Me.grpDatabaseType, 0, 0)
        Me.tlpDatabaseSettings.Controls.Add(Me.grpDatabaseLocation, 0, 1)
        Me.tlpDatabaseSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDatabaseSettings.Location = New System.Drawing.Point(0, 0)
        Me.tlpDatabaseSettings.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpDatabaseSettings.Name = "tlpDatabaseSettings"
        Me.tlpDatabaseSettings.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpDatabaseSettings.RowCount = 4
        Me.tlpDatabaseSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDatabaseSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDatabaseSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatabaseSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDatabaseSettings.Size = New System.Drawing.Size(391, 257)
        Me.tlpDatabaseSettings.TabIndex = 0
        '
        'grpSQLUserCredentials
        '
        Me.tlpDatabaseSettings.SetColumnSpan(Me.grpSQLUserCredentials, 2)
        Me.grpSQLUserCredentials.Controls.Add(Me.tlpDatabaseLocation)
        Me.grpSQLUserCredentials.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSQLUserCredentials.Image = My.Resources.Resources.database_key
        Me.grpSQLUserCredentials.Location = New System.Drawing.Point(8, 140)
        Me.grpSQLUserCredentials.Name = "grpSQLUserCredentials"
        Me.grpSQLUserCredentials.Size = New System.Drawing.Size(375, 80)
        Me.grpSQLUserCredentials.TabIndex = 4
        Me.grpSQLUserCredentials.Text = "SQL User Credentials"
        '
        'tlpDatabaseLocation
        '
        Me.tlpDatabaseLocation.ColumnCount = 3
        Me.tlpDatabaseLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDatabaseLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatabaseLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDatabaseLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.Controls.Add(Me.lblSqlUserPassword, 0, 1)
        Me.tlpDatabaseLocation.Controls.Add(Me.lblSqlUserLogin, 0, 0)
        Me.tlpDatabaseLocation.Controls.Add(Me.txtSqlUserLogin, 1, 0)
        Me.tlpDatabaseLocation.Controls.Add(Me.txtSqlUserPassword, 1, 1)
        Me.tlpDatabaseLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDatabaseLocation.Location = New System.Drawing.Point(3, 19)
        Me.tlpDatabaseLocation.Name = "tlpDatabaseLocation"
        Me.tlpDatabaseLocation.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.tlpDatabaseLocation.RowCount = 3
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.Size = New System.Drawing.Size(369, 58)
        Me.tlpDatabaseLocation.TabIndex = 0
        '
        'lblSqlUserPassword
        '
        Me.lblSqlUserPassword.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblSqlUserPassword.AutoSize = True
        Me.lblSqlUserPassword.Location = New System.Drawing.Point(13, 36)
        Me.lblSqlUserPassword.Name = "lblSqlUserPassword"
        Me.lblSqlUserPassword.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSqlUserPassword.Size = New System.Drawing.Size(112, 15)
        Me.lblSqlUserPassword.TabIndex = 9
        Me.lblSqlUserPassword.Text = "SQL User Password"
        '
        'lblSqlUserLogin
        '
        Me.lblSqlUserLogin.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblSqlUserLogin.AutoSize = True
        Me.lblSqlUserLogin.Location = New System.Drawing.Point(13, 7)
        Me.lblSqlUserLogin.Name = "lblSqlUserLogin"
        Me.lblSqlUserLogin.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSqlUserLogin.Size = New System.Drawing.Size(92, 15)
        Me.lblSqlUserLogin.TabIndex = 7
        Me.lblSqlUserLogin.Text = "SQL User Login"
        '
        'txtSqlUserLogin
        '
        Me.txtSqlUserLogin.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpDatabaseLocation.SetColumnSpan(Me.txtSqlUserLogin, 2)
        Me.txtSqlUserLogin.Location = New System.Drawing.Point(131, 3)
        Me.txtSqlUserLogin.Name = "txtSqlUserLogin"
        Me.txtSqlUserLogin.Size = New System.Drawing.Size(160, 23)
        Me.txtSqlUserLogin.TabIndex = 10
        '
        'txtSqlUserPassword
        '
        Me.txtSqlUserPassword.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpDatabaseLocation.SetColumnSpan(Me.txtSqlUserPassword, 2)
        Me.txtSqlUserPassword.Location = New System.Drawing.Point(131, 32)
        Me.txtSqlUserPassword.Name = "txtSqlUserPassword"
        Me.txtSqlUserPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSqlUserPassword.Size = New System.Drawing.Size(160, 23)
        Me.txtSqlUserPassword.TabIndex = 11
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.Location = New System.Drawing.Point(227, 226)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.Location = New System.Drawing.Point(308, 226)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpDatabaseType
        '
        Me.tlpDatabaseSettings.SetColumnSpan(Me.grpDatabaseType, 2)
        Me.grpDatabaseType.Controls.Add(Me.TableLayoutPanel1)
        Me.grpDatabaseType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpDatabaseType.Image = My.Resources.Resources.database_gear
        Me.grpDatabaseType.Location = New System.Drawing.Point(8, 8)
        Me.grpDatabaseType.Name = "grpDatabaseType"
        Me.grpDatabaseType.Size = New System.Drawing.Size(375, 60)
        Me.grpDatabaseType.TabIndex = 3
        Me.grpDatabaseType.Text = "Database Type"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.rdoAccess, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.rdoSqlServer, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(369, 38)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'rdoAccess
        '
        Me.rdoAccess.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.rdoAccess.AutoSize = True
        Me.rdoAccess.Location = New System.Drawing.Point(71, 3)
        Me.rdoAccess.Name = "rdoAccess"
        Me.rdoAccess.Size = New System.Drawing.Size(115, 19)
        Me.rdoAccess.TabIndex = 1
        Me.rdoAccess.TabStop = True
        Me.rdoAccess.Text = "Microsoft Access"
        Me.rdoAccess.UseVisualStyleBackColor = True
        '
        'rdoSqlServer
        '
        Me.rdoSqlServer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoSqlServer.AutoSize = True
        Me.rdoSqlServer.Location = New System.Drawing.Point(192, 3)
        Me.rdoSqlServer.Name = "rdoSqlServer"
        Me.rdoSqlServer.Size = New System.Drawing.Size(135, 19)
        Me.rdoSqlServer.TabIndex = 2
        Me.rdoSqlServer.TabStop = True
        Me.rdoSqlServer.Text = "Microsoft SQL Server"
        Me.rdoSqlServer.UseVisualStyleBackColor = True
        '
        'grpDatabaseLocation
        '
        Me.tlpDatabaseSettings.SetColumnSpan(Me.grpDatabaseLocation, 2)
        Me.grpDatabaseLocation.Controls.Add(Me.TableLayoutPanel2)
        Me.grpDatabaseLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpDatabaseLocation.Image = My.Resources.Resources.folder
        Me.grpDatabaseLocation.Location = New System.Drawing.Point(8, 74)
        Me.grpDatabaseLocation.Name = "grpDatabaseLocation"
        Me.grpDatabaseLocation.Size = New System.Drawing.Size(375, 60)
        Me.grpDatabaseLocation.TabIndex = 4
        Me.grpDatabaseLocation.Text = "Database Location"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.btnDBSelect, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDatabaseLocation, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 19)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(369, 38)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'btnDBSelect
        '
        Me.btnDBSelect.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnDBSelect.BackColor = System.Drawing.Color.White
        Me.btnDBSelect.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnDBSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDBSelect.Image = CType(resources.GetObject("btnDBSelect.Image"), System.Drawing.Image)
        Me.btnDBSelect.Location = New System.Drawing.Point(331, 3)
        Me.btnDBSelect.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.btnDBSelect.Name = "btnDBSelect"
        Me.btnDBSelect.Size = New System.Drawing.Size(35, 23)
        Me.btnDBSelect.TabIndex = 6
        Me.btnDBSelect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDBSelect.UseVisualStyleBackColor = False
        '
        'txtDatabaseLocation
        '
        Me.txtDatabaseLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatabaseLocation.Location = New System.Drawing.Point(13, 3)
        Me.txtDatabaseLocation.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.txtDatabaseLocation.Name = "txtDatabaseLocation"
        Me.txtDatabaseLocation.Size = New System.Drawing.Size(318, 23)
        Me.txtDatabaseLocation.TabIndex = 4
        Me.txtDatabaseLocation.Text = "C:\ProgramData\SOLRIFEN\dispatchGate Data"
        '
        'frmDatabaseSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(391, 257)
        Me.Controls.Add(Me.tlpDatabaseSettings)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDatabaseSettings"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Database Settings"
        Me.tlpDatabaseSettings.ResumeLayout(False)
        CType(Me.grpSQLUserCredentials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSQLUserCredentials.ResumeLayout(False)
        Me.tlpDatabaseLocation.ResumeLayout(False)
        Me.tlpDatabaseLocation.PerformLayout()
        CType(Me.grpDatabaseType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDatabaseType.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.grpDatabaseLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDatabaseLocation.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpDatabaseSettings As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tlpDatabaseLocation As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdoAccess As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSqlServer As System.Windows.Forms.RadioButton
    Friend WithEvents txtDatabaseLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnDBSelect As System.Windows.Forms.Button
    Friend WithEvents lblSqlUserLogin As System.Windows.Forms.Label
    Friend WithEvents lblSqlUserPassword As System.Windows.Forms.Label
    Friend WithEvents txtSqlUserLogin As System.Windows.Forms.TextBox
    Friend WithEvents txtSqlUserPassword As System.Windows.Forms.TextBox
    Friend WithEvents grpSQLUserCredentials As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents grpDatabaseType As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grpDatabaseLocation As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ttDatabaseSettings As System.Windows.Forms.ToolTip
End Class
