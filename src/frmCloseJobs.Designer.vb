Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCloseJobs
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
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.grpInputBox = New Janus.Windows.EditControls.UIGroupBox()
        Me.dtpCloseDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPrompt = New System.Windows.Forms.Label()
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
        Me.tlpInputBox.Controls.Add(Me.btnUpdate, 0, 1)
        Me.tlpInputBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInputBox.Location = New System.Drawing.Point(0, 0)
        Me.tlpInputBox.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpInputBox.Name = "tlpInputBox"
        Me.tlpInputBox.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpInputBox.RowCount = 2
        Me.tlpInputBox.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInputBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInputBox.Size = New System.Drawing.Size(284, 146)
        Me.tlpInputBox.TabIndex = 1
        '
        'pnlInput
        '
        Me.pnlInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tlpInputBox.SetColumnSpan(Me.pnlInput, 2)
        Me.pnlInput.Controls.Add(Me.grpInputBox)
        Me.pnlInput.Location = New System.Drawing.Point(5, 5)
        Me.pnlInput.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(274, 107)
        Me.pnlInput.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(201, 115)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(120, 115)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 1
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'grpInputBox
        '
        Me.grpInputBox.Controls.Add(Me.dtpCloseDate)
        Me.grpInputBox.Controls.Add(Me.lblPrompt)
        Me.grpInputBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpInputBox.Image = My.Resources.Resources.application_form_update
        Me.grpInputBox.Location = New System.Drawing.Point(0, 0)
        Me.grpInputBox.Name = "grpInputBox"
        Me.grpInputBox.Size = New System.Drawing.Size(274, 107)
        Me.grpInputBox.TabIndex = 2
        Me.grpInputBox.Text = "Close Jobs"
        '
        'dtpCloseDate
        '
        Me.dtpCloseDate.CustomFormat = ""
        Me.dtpCloseDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCloseDate.Location = New System.Drawing.Point(80, 75)
        Me.dtpCloseDate.Name = "dtpCloseDate"
        Me.dtpCloseDate.Size = New System.Drawing.Size(122, 23)
        Me.dtpCloseDate.TabIndex = 1
        '
        'lblPrompt
        '
        Me.lblPrompt.AutoSize = True
        Me.lblPrompt.Location = New System.Drawing.Point(10, 24)
        Me.lblPrompt.MaximumSize = New System.Drawing.Size(255, 0)
        Me.lblPrompt.MinimumSize = New System.Drawing.Size(246, 37)
        Me.lblPrompt.Name = "lblPrompt"
        Me.lblPrompt.Size = New System.Drawing.Size(255, 45)
        Me.lblPrompt.TabIndex = 0
        Me.lblPrompt.Text = "Click Update to set Jobs to Closed that entered a status of Complete on or before" & _
            " the date selected below."
        Me.lblPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCloseJobs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(284, 146)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpInputBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmCloseJobs"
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
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents grpInputBox As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblPrompt As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents dtpCloseDate As System.Windows.Forms.DateTimePicker
End Class
