<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Me.tlpLoginBox = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.grpLoginBox = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpCredentials = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.tlpLoginBox.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        CType(Me.grpLoginBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLoginBox.SuspendLayout()
        Me.tlpCredentials.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpLoginBox
        '
        Me.tlpLoginBox.AutoSize = True
        Me.tlpLoginBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpLoginBox.ColumnCount = 2
        Me.tlpLoginBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLoginBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpLoginBox.Controls.Add(Me.pnlInput, 0, 0)
        Me.tlpLoginBox.Controls.Add(Me.btnCancel, 1, 1)
        Me.tlpLoginBox.Controls.Add(Me.btnOK, 0, 1)
        Me.tlpLoginBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpLoginBox.Location = New System.Drawing.Point(0, 0)
        Me.tlpLoginBox.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpLoginBox.Name = "tlpLoginBox"
        Me.tlpLoginBox.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpLoginBox.RowCount = 2
        Me.tlpLoginBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoginBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoginBox.Size = New System.Drawing.Size(303, 129)
        Me.tlpLoginBox.TabIndex = 0
        '
        'pnlInput
        '
        Me.pnlInput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpLoginBox.SetColumnSpan(Me.pnlInput, 2)
        Me.pnlInput.Controls.Add(Me.grpLoginBox)
        Me.pnlInput.Location = New System.Drawing.Point(5, 5)
        Me.pnlInput.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(293, 88)
        Me.pnlInput.TabIndex = 1
        '
        'grpLoginBox
        '
        Me.grpLoginBox.Controls.Add(Me.tlpCredentials)
        Me.grpLoginBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpLoginBox.Image = My.Resources.Resources.key
        Me.grpLoginBox.Location = New System.Drawing.Point(0, 0)
        Me.grpLoginBox.Name = "grpLoginBox"
        Me.grpLoginBox.Size = New System.Drawing.Size(293, 88)
        Me.grpLoginBox.TabIndex = 2
        Me.grpLoginBox.Text = "Login"
        '
        'tlpCredentials
        '
        Me.tlpCredentials.ColumnCount = 2
        Me.tlpCredentials.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpCredentials.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpCredentials.Controls.Add(Me.lblPassword, 0, 1)
        Me.tlpCredentials.Controls.Add(Me.txtUserName, 1, 0)
        Me.tlpCredentials.Controls.Add(Me.txtPassword, 1, 1)
        Me.tlpCredentials.Controls.Add(Me.lblUserName, 0, 0)
        Me.tlpCredentials.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCredentials.Location = New System.Drawing.Point(3, 19)
        Me.tlpCredentials.Name = "tlpCredentials"
        Me.tlpCredentials.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tlpCredentials.RowCount = 3
        Me.tlpCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCredentials.Size = New System.Drawing.Size(287, 66)
        Me.tlpCredentials.TabIndex = 2
        '
        'lblPassword
        '
        Me.lblPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(13, 36)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(65, 15)
        Me.lblPassword.TabIndex = 5
        Me.lblPassword.Text = "Password"
        '
        'txtUserName
        '
        Me.txtUserName.AcceptsReturn = True
        Me.txtUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.Location = New System.Drawing.Point(84, 3)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(190, 23)
        Me.txtUserName.TabIndex = 1
        '
        'txtPassword
        '
        Me.txtPassword.AcceptsReturn = True
        Me.txtPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(84, 32)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(190, 23)
        Me.txtPassword.TabIndex = 3
        '
        'lblUserName
        '
        Me.lblUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(13, 7)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(65, 15)
        Me.lblUserName.TabIndex = 4
        Me.lblUserName.Text = "User Name"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(220, 98)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(139, 98)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmLogin
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(303, 129)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpLoginBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmLogin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dispatchGate"
        Me.tlpLoginBox.ResumeLayout(False)
        Me.pnlInput.ResumeLayout(False)
        CType(Me.grpLoginBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLoginBox.ResumeLayout(False)
        Me.tlpCredentials.ResumeLayout(False)
        Me.tlpCredentials.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpLoginBox As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents grpLoginBox As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents tlpCredentials As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
End Class
