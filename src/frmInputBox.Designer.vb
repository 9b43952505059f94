<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputBox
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
        Me.tlpInputBox = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.grpInputBox = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblPrompt = New System.Windows.Forms.Label()
        Me.txtResponse = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.tlpInputBox.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        CType(Me.grpInputBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInputBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpInputBox
        '
        Me.tlpInputBox.AutoSize = True
        Me.tlpInputBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpInputBox.ColumnCount = 2
        Me.tlpInputBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInputBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpInputBox.Controls.Add(Me.pnlInput, 0, 0)
        Me.tlpInputBox.Controls.Add(Me.btnCancel, 1, 1)
        Me.tlpInputBox.Controls.Add(Me.btnOK, 0, 1)
        Me.tlpInputBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInputBox.Location = New System.Drawing.Point(0, 0)
        Me.tlpInputBox.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpInputBox.Name = "tlpInputBox"
        Me.tlpInputBox.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpInputBox.RowCount = 2
        Me.tlpInputBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInputBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInputBox.Size = New System.Drawing.Size(284, 126)
        Me.tlpInputBox.TabIndex = 0
        '
        'pnlInput
        '
        Me.pnlInput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpInputBox.SetColumnSpan(Me.pnlInput, 2)
        Me.pnlInput.Controls.Add(Me.grpInputBox)
        Me.pnlInput.Location = New System.Drawing.Point(5, 5)
        Me.pnlInput.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(274, 88)
        Me.pnlInput.TabIndex = 1
        '
        'grpInputBox
        '
        Me.grpInputBox.Controls.Add(Me.lblPrompt)
        Me.grpInputBox.Controls.Add(Me.txtResponse)
        Me.grpInputBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpInputBox.Image = My.Resources.Resources.information
        Me.grpInputBox.Location = New System.Drawing.Point(0, 0)
        Me.grpInputBox.Name = "grpInputBox"
        Me.grpInputBox.Size = New System.Drawing.Size(274, 88)
        Me.grpInputBox.TabIndex = 2
        Me.grpInputBox.Text = "Title"
        '
        'lblPrompt
        '
        Me.lblPrompt.AutoSize = True
        Me.lblPrompt.Location = New System.Drawing.Point(10, 19)
        Me.lblPrompt.MaximumSize = New System.Drawing.Size(246, 0)
        Me.lblPrompt.MinimumSize = New System.Drawing.Size(246, 37)
        Me.lblPrompt.Name = "lblPrompt"
        Me.lblPrompt.Size = New System.Drawing.Size(246, 37)
        Me.lblPrompt.TabIndex = 0
        Me.lblPrompt.Text = "Prompt"
        Me.lblPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtResponse
        '
        Me.txtResponse.AcceptsReturn = True
        Me.txtResponse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResponse.Location = New System.Drawing.Point(9, 59)
        Me.txtResponse.Name = "txtResponse"
        Me.txtResponse.Size = New System.Drawing.Size(259, 23)
        Me.txtResponse.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(201, 96)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(120, 96)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmInputBox
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(284, 126)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpInputBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmInputBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dispatchGate"
        Me.tlpInputBox.ResumeLayout(False)
        Me.pnlInput.ResumeLayout(False)
        CType(Me.grpInputBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInputBox.ResumeLayout(False)
        Me.grpInputBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpInputBox As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents grpInputBox As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblPrompt As System.Windows.Forms.Label
    Friend WithEvents txtResponse As System.Windows.Forms.TextBox
End Class
