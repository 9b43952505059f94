<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangePassword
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
        Me.lblNewPassword = New System.Windows.Forms.Label()
        Me.txtOldPassword = New System.Windows.Forms.TextBox()
        Me.txtNewPassword = New System.Windows.Forms.TextBox()
        Me.lblOldPassword = New System.Windows.Forms.Label()
        Me.lblConfirmPassword = New System.Windows.Forms.Label()
        Me.txtConfirmPassword = New System.Windows.Forms.TextBox()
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
        Me.tlpLoginBox.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLoginBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoginBox.Size = New System.Drawing.Size(303, 155)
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
        Me.pnlInput.Size = New System.Drawing.Size(293, 116)
        Me.pnlInput.TabIndex = 1
        '
        'grpLoginBox
        '
        Me.grpLoginBox.Controls.Add(Me.tlpCredentials)
        Me.grpLoginBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpLoginBox.Image = My.Resources.Resources.key
        Me.grpLoginBox.Location = New System.Drawing.Point(0, 0)
        Me.grpLoginBox.Name = "grpLoginBox"
        Me.grpLoginBox.Size = New System.Drawing.Size(293, 116)
        Me.grpLoginBox.TabIndex = 2
        Me.grpLoginBox.Text = "Change Password"
        '
        'tlpCredentials
        '
        Me.tlpCredentials.ColumnCount = 2
        Me.tlpCredentials.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpCredentials.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpCredentials.Controls.Add(Me.lblNewPassword, 0, 1)
        Me.tlpCredentials.Controls.Add(Me.txtOldPassword, 1, 0)
        Me.tlpCredentials.Controls.Add(Me.txtNewPassword, 1, 1)
        Me.tlpCredentials.Controls.Add(Me.lblOldPassword, 0, 0)
        Me.tlpCredentials.Controls.Add(Me.lblConfirmPassword, 0, 2)
        Me.tlpCredentials.Controls.Add(Me.txtConfirmPassword, 1, 2)
        Me.tlpCredentials.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCredentials.Location = New System.Drawing.Point(3, 19)
        Me.tlpCredentials.Name = "tlpCredentials"
        Me.tlpCredentials.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tlpCredentials.RowCount = 4
        Me.tlpCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCredentials.Size = New System.Drawing.Size(287, 94)
        Me.tlpCredentials.TabIndex = 2
        '
        'lblNewPassword
        '
        Me.lblNewPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNewPassword.AutoSize = True
        Me.lblNewPassword.Location = New System.Drawing.Point(13, 36)
        Me.lblNewPassword.Name = "lblNewPassword"
        Me.lblNewPassword.Size = New System.Drawing.Size(104, 15)
        Me.lblNewPassword.TabIndex = 5
        Me.lblNewPassword.Text = "New Password"
        '
        'txtOldPassword
        '
        Me.txtOldPassword.AcceptsReturn = True
        Me.txtOldPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOldPassword.Location = New System.Drawing.Point(123, 3)
        Me.txtOldPassword.Name = "txtOldPassword"
        Me.txtOldPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtOldPassword.Size = New System.Drawing.Size(151, 23)
        Me.txtOldPassword.TabIndex = 1
        Me.txtOldPassword.Tag = " "
        '
        'txtNewPassword
        '
        Me.txtNewPassword.AcceptsReturn = True
        Me.txtNewPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNewPassword.Location = New System.Drawing.Point(123, 32)
        Me.txtNewPassword.Name = "txtNewPassword"
        Me.txtNewPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewPassword.Size = New System.Drawing.Size(151, 23)
        Me.txtNewPassword.TabIndex = 3
        '
        'lblOldPassword
        '
        Me.lblOldPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOldPassword.AutoSize = True
        Me.lblOldPassword.Location = New System.Drawing.Point(13, 7)
        Me.lblOldPassword.Name = "lblOldPassword"
        Me.lblOldPassword.Size = New System.Drawing.Size(104, 15)
        Me.lblOldPassword.TabIndex = 4
        Me.lblOldPassword.Text = "Old Password"
        '
        'lblConfirmPassword
        '
        Me.lblConfirmPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblConfirmPassword.AutoSize = True
        Me.lblConfirmPassword.Location = New System.Drawing.Point(13, 65)
        Me.lblConfirmPassword.Name = "lblConfirmPassword"
        Me.lblConfirmPassword.Size = New System.Drawing.Size(104, 15)
        Me.lblConfirmPassword.TabIndex = 6
        Me.lblConfirmPassword.Text = "Confirm Password"
        '
        'txtConfirmPassword
        '
        Me.txtConfirmPassword.AcceptsReturn = True
        Me.txtConfirmPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtConfirmPassword.Location = New System.Drawing.Point(123, 61)
        Me.txtConfirmPassword.Name = "txtConfirmPassword"
        Me.txtConfirmPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirmPassword.Size = New System.Drawing.Size(151, 23)
        Me.txtConfirmPassword.TabIndex = 7
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(220, 124)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(139, 124)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmChangePassword
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(303, 155)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpLoginBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmChangePassword"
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
    Friend WithEvents txtOldPassword As System.Windows.Forms.TextBox
    Friend WithEvents tlpCredentials As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtNewPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblNewPassword As System.Windows.Forms.Label
    Friend WithEvents lblOldPassword As System.Windows.Forms.Label
    Friend WithEvents lblConfirmPassword As System.Windows.Forms.Label
    Friend WithEvents txtConfirmPassword As System.Windows.Forms.TextBox
End Class
