<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportReportProgress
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
        Me.tlpExportReportProgress = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.grpExportReportProgress = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblPrompt = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.pbReportProgress = New System.Windows.Forms.ProgressBar()
        Me.tlpExportReportProgress.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        CType(Me.grpExportReportProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpExportReportProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpExportReportProgress
        '
        Me.tlpExportReportProgress.AutoSize = True
        Me.tlpExportReportProgress.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpExportReportProgress.ColumnCount = 2
        Me.tlpExportReportProgress.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpExportReportProgress.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpExportReportProgress.Controls.Add(Me.pnlInput, 0, 0)
        Me.tlpExportReportProgress.Controls.Add(Me.btnClose, 1, 1)
        Me.tlpExportReportProgress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpExportReportProgress.Location = New System.Drawing.Point(0, 0)
        Me.tlpExportReportProgress.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpExportReportProgress.Name = "tlpExportReportProgress"
        Me.tlpExportReportProgress.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpExportReportProgress.RowCount = 2
        Me.tlpExportReportProgress.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpExportReportProgress.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpExportReportProgress.Size = New System.Drawing.Size(331, 132)
        Me.tlpExportReportProgress.TabIndex = 1
        '
        'pnlInput
        '
        Me.pnlInput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpExportReportProgress.SetColumnSpan(Me.pnlInput, 2)
        Me.pnlInput.Controls.Add(Me.grpExportReportProgress)
        Me.pnlInput.Location = New System.Drawing.Point(5, 5)
        Me.pnlInput.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(321, 88)
        Me.pnlInput.TabIndex = 1
        '
        'grpExportReportProgress
        '
        Me.grpExportReportProgress.Controls.Add(Me.pbReportProgress)
        Me.grpExportReportProgress.Controls.Add(Me.lblPrompt)
        Me.grpExportReportProgress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpExportReportProgress.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.information
        Me.grpExportReportProgress.Location = New System.Drawing.Point(0, 0)
        Me.grpExportReportProgress.Name = "grpExportReportProgress"
        Me.grpExportReportProgress.Size = New System.Drawing.Size(321, 88)
        Me.grpExportReportProgress.TabIndex = 2
        Me.grpExportReportProgress.Text = "Exporting Report"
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
        Me.lblPrompt.Text = "Exporting report to Excel..."
        Me.lblPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(248, 101)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pbReportProgress
        '
        Me.pbReportProgress.Location = New System.Drawing.Point(13, 59)
        Me.pbReportProgress.Name = "pbReportProgress"
        Me.pbReportProgress.Size = New System.Drawing.Size(301, 15)
        Me.pbReportProgress.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbReportProgress.TabIndex = 1
        '
        'frmExportReportProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(331, 132)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpExportReportProgress)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmExportReportProgress"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dispatchGate"
        Me.tlpExportReportProgress.ResumeLayout(False)
        Me.pnlInput.ResumeLayout(False)
        CType(Me.grpExportReportProgress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpExportReportProgress.ResumeLayout(False)
        Me.grpExportReportProgress.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpExportReportProgress As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents grpExportReportProgress As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents pbReportProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lblPrompt As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
