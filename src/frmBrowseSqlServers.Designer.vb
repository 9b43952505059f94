<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowseSqlServers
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
        Me.grpBrowseSqlServer = New System.Windows.Forms.GroupBox()
        Me.lstSqlServers = New System.Windows.Forms.ListBox()
        Me.grpSqlSecurity = New System.Windows.Forms.GroupBox()
        Me.txtSqlPassword = New System.Windows.Forms.TextBox()
        Me.txtSqlLoginName = New System.Windows.Forms.TextBox()
        Me.lblSqlPassword = New System.Windows.Forms.Label()
        Me.lblSqlLoginName = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.ttpBrowseSqlServer = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpBrowseSqlServers = New System.Windows.Forms.TableLayoutPanel()
        Me.txtSqlInstanceName = New System.Windows.Forms.TextBox()
        Me.lblSqlInstanceName = New System.Windows.Forms.Label()
        Me.grpBrowseSqlServer.SuspendLayout()
        Me.grpSqlSecurity.SuspendLayout()
        Me.tlpBrowseSqlServers.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpBrowseSqlServer
        '
        Me.grpBrowseSqlServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpBrowseSqlServers.SetColumnSpan(Me.grpBrowseSqlServer, 3)
        Me.grpBrowseSqlServer.Controls.Add(Me.lblSqlInstanceName)
        Me.grpBrowseSqlServer.Controls.Add(Me.txtSqlInstanceName)
        Me.grpBrowseSqlServer.Controls.Add(Me.lstSqlServers)
        Me.grpBrowseSqlServer.Location = New System.Drawing.Point(13, 8)
        Me.grpBrowseSqlServer.Name = "grpBrowseSqlServer"
        Me.grpBrowseSqlServer.Size = New System.Drawing.Size(292, 185)
        Me.grpBrowseSqlServer.TabIndex = 0
        Me.grpBrowseSqlServer.TabStop = False
        Me.grpBrowseSqlServer.Text = "Click Browse and select SQL Server instance"
        '
        'lstSqlServers
        '
        Me.lstSqlServers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstSqlServers.FormattingEnabled = True
        Me.lstSqlServers.ItemHeight = 15
        Me.lstSqlServers.Location = New System.Drawing.Point(7, 23)
        Me.lstSqlServers.Name = "lstSqlServers"
        Me.lstSqlServers.Size = New System.Drawing.Size(278, 124)
        Me.lstSqlServers.TabIndex = 0
        '
        'grpSqlSecurity
        '
        Me.grpSqlSecurity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpBrowseSqlServers.SetColumnSpan(Me.grpSqlSecurity, 3)
        Me.grpSqlSecurity.Controls.Add(Me.txtSqlPassword)
        Me.grpSqlSecurity.Controls.Add(Me.txtSqlLoginName)
        Me.grpSqlSecurity.Controls.Add(Me.lblSqlPassword)
        Me.grpSqlSecurity.Controls.Add(Me.lblSqlLoginName)
        Me.grpSqlSecurity.Location = New System.Drawing.Point(13, 205)
        Me.grpSqlSecurity.Name = "grpSqlSecurity"
        Me.grpSqlSecurity.Size = New System.Drawing.Size(292, 80)
        Me.grpSqlSecurity.TabIndex = 1
        Me.grpSqlSecurity.TabStop = False
        Me.grpSqlSecurity.Text = "SQL User"
        '
        'txtSqlPassword
        '
        Me.txtSqlPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSqlPassword.Location = New System.Drawing.Point(124, 47)
        Me.txtSqlPassword.Name = "txtSqlPassword"
        Me.txtSqlPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSqlPassword.Size = New System.Drawing.Size(162, 23)
        Me.txtSqlPassword.TabIndex = 3
        '
        'txtSqlLoginName
        '
        Me.txtSqlLoginName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSqlLoginName.Location = New System.Drawing.Point(124, 18)
        Me.txtSqlLoginName.Name = "txtSqlLoginName"
        Me.txtSqlLoginName.Size = New System.Drawing.Size(162, 23)
        Me.txtSqlLoginName.TabIndex = 2
        '
        'lblSqlPassword
        '
        Me.lblSqlPassword.AutoSize = True
        Me.lblSqlPassword.Location = New System.Drawing.Point(8, 50)
        Me.lblSqlPassword.Name = "lblSqlPassword"
        Me.lblSqlPassword.Size = New System.Drawing.Size(81, 15)
        Me.lblSqlPassword.TabIndex = 1
        Me.lblSqlPassword.Text = "SQL Password"
        '
        'lblSqlLoginName
        '
        Me.lblSqlLoginName.AutoSize = True
        Me.lblSqlLoginName.Location = New System.Drawing.Point(8, 21)
        Me.lblSqlLoginName.Name = "lblSqlLoginName"
        Me.lblSqlLoginName.Size = New System.Drawing.Size(96, 15)
        Me.lblSqlLoginName.TabIndex = 0
        Me.lblSqlLoginName.Text = "SQL Login Name"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(230, 291)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancel"
        Me.ttpBrowseSqlServer.SetToolTip(Me.btnCancel, "Click to cancel and exit dialog")
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(149, 291)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "&Save"
        Me.ttpBrowseSqlServer.SetToolTip(Me.btnSave, "Click to save the selected SQL Server instance name")
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(13, 291)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 4
        Me.btnBrowse.Text = "Browse"
        Me.ttpBrowseSqlServer.SetToolTip(Me.btnBrowse, "Click to browse for available SQL Server instances")
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'tlpBrowseSqlServers
        '
        Me.tlpBrowseSqlServers.ColumnCount = 3
        Me.tlpBrowseSqlServers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpBrowseSqlServers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpBrowseSqlServers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpBrowseSqlServers.Controls.Add(Me.btnCancel, 2, 2)
        Me.tlpBrowseSqlServers.Controls.Add(Me.grpBrowseSqlServer, 0, 0)
        Me.tlpBrowseSqlServers.Controls.Add(Me.grpSqlSecurity, 0, 1)
        Me.tlpBrowseSqlServers.Controls.Add(Me.btnBrowse, 0, 2)
        Me.tlpBrowseSqlServers.Controls.Add(Me.btnSave, 1, 2)
        Me.tlpBrowseSqlServers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpBrowseSqlServers.Location = New System.Drawing.Point(0, 0)
        Me.tlpBrowseSqlServers.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpBrowseSqlServers.Name = "tlpBrowseSqlServers"
        Me.tlpBrowseSqlServers.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.tlpBrowseSqlServers.RowCount = 3
        Me.tlpBrowseSqlServers.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpBrowseSqlServers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpBrowseSqlServers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpBrowseSqlServers.Size = New System.Drawing.Size(318, 322)
        Me.tlpBrowseSqlServers.TabIndex = 5
        '
        'txtSqlInstanceName
        '
        Me.txtSqlInstanceName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSqlInstanceName.Location = New System.Drawing.Point(124, 156)
        Me.txtSqlInstanceName.Name = "txtSqlInstanceName"
        Me.txtSqlInstanceName.Size = New System.Drawing.Size(161, 23)
        Me.txtSqlInstanceName.TabIndex = 3
        '
        'lblSqlInstanceName
        '
        Me.lblSqlInstanceName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSqlInstanceName.AutoSize = True
        Me.lblSqlInstanceName.Location = New System.Drawing.Point(8, 159)
        Me.lblSqlInstanceName.Name = "lblSqlInstanceName"
        Me.lblSqlInstanceName.Size = New System.Drawing.Size(110, 15)
        Me.lblSqlInstanceName.TabIndex = 4
        Me.lblSqlInstanceName.Text = "SQL Instance Name"
        '
        'frmBrowseSqlServers
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(318, 322)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpBrowseSqlServers)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBrowseSqlServers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Browse SQL Servers"
        Me.grpBrowseSqlServer.ResumeLayout(False)
        Me.grpBrowseSqlServer.PerformLayout()
        Me.grpSqlSecurity.ResumeLayout(False)
        Me.grpSqlSecurity.PerformLayout()
        Me.tlpBrowseSqlServers.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBrowseSqlServer As System.Windows.Forms.GroupBox
    Friend WithEvents lstSqlServers As ListBox
    Friend WithEvents grpSqlSecurity As System.Windows.Forms.GroupBox
    Friend WithEvents txtSqlPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtSqlLoginName As System.Windows.Forms.TextBox
    Friend WithEvents lblSqlPassword As System.Windows.Forms.Label
    Friend WithEvents lblSqlLoginName As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents ttpBrowseSqlServer As System.Windows.Forms.ToolTip
    Friend WithEvents tlpBrowseSqlServers As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSqlInstanceName As Label
    Friend WithEvents txtSqlInstanceName As TextBox
End Class
