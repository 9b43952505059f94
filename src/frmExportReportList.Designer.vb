<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportReportList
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
        Me.tlpOuter = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.grpExportReports = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpInner = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSelectReport = New System.Windows.Forms.Label()
        Me.lstReports = New System.Windows.Forms.ListBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.tlpOuter.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        CType(Me.grpExportReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpExportReports.SuspendLayout()
        Me.tlpInner.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpOuter
        '
        Me.tlpOuter.AutoSize = True
        Me.tlpOuter.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpOuter.ColumnCount = 2
        Me.tlpOuter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOuter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpOuter.Controls.Add(Me.pnlInput, 0, 0)
        Me.tlpOuter.Controls.Add(Me.btnCancel, 1, 1)
        Me.tlpOuter.Controls.Add(Me.btnOK, 0, 1)
        Me.tlpOuter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpOuter.Location = New System.Drawing.Point(0, 0)
        Me.tlpOuter.Name = "tlpOuter"
        Me.tlpOuter.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpOuter.RowCount = 2
        Me.tlpOuter.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOuter.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpOuter.Size = New System.Drawing.Size(284, 188)
        Me.tlpOuter.TabIndex = 0
        '
        'pnlInput
        '
        Me.pnlInput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOuter.SetColumnSpan(Me.pnlInput, 2)
        Me.pnlInput.Controls.Add(Me.grpExportReports)
        Me.pnlInput.Location = New System.Drawing.Point(5, 5)
        Me.pnlInput.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(274, 149)
        Me.pnlInput.TabIndex = 1
        '
        'grpExportReports
        '
        Me.grpExportReports.Controls.Add(Me.tlpInner)
        Me.grpExportReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpExportReports.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.document_export
        Me.grpExportReports.Location = New System.Drawing.Point(0, 0)
        Me.grpExportReports.Name = "grpExportReports"
        Me.grpExportReports.Size = New System.Drawing.Size(274, 149)
        Me.grpExportReports.TabIndex = 2
        Me.grpExportReports.Text = "Export Excel Reports"
        '
        'tlpInner
        '
        Me.tlpInner.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpInner.ColumnCount = 1
        Me.tlpInner.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInner.Controls.Add(Me.lblSelectReport, 0, 0)
        Me.tlpInner.Controls.Add(Me.lstReports, 0, 1)
        Me.tlpInner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInner.Location = New System.Drawing.Point(3, 19)
        Me.tlpInner.Name = "tlpInner"
        Me.tlpInner.RowCount = 2
        Me.tlpInner.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInner.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInner.Size = New System.Drawing.Size(268, 127)
        Me.tlpInner.TabIndex = 0
        '
        'lblSelectReport
        '
        Me.lblSelectReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelectReport.AutoSize = True
        Me.lblSelectReport.Location = New System.Drawing.Point(3, 0)
        Me.lblSelectReport.Name = "lblSelectReport"
        Me.lblSelectReport.Padding = New System.Windows.Forms.Padding(5)
        Me.lblSelectReport.Size = New System.Drawing.Size(262, 25)
        Me.lblSelectReport.TabIndex = 0
        Me.lblSelectReport.Text = "Select report to edit..."
        '
        'lstReports
        '
        Me.lstReports.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstReports.FormattingEnabled = True
        Me.lstReports.ItemHeight = 15
        Me.lstReports.Location = New System.Drawing.Point(3, 28)
        Me.lstReports.Name = "lstReports"
        Me.lstReports.Size = New System.Drawing.Size(262, 94)
        Me.lstReports.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(201, 157)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(120, 157)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmLansatoExportReportList
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(284, 188)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpOuter)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmLansatoExportReportList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dispatchGate"
        Me.tlpOuter.ResumeLayout(False)
        Me.pnlInput.ResumeLayout(False)
        CType(Me.grpExportReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpExportReports.ResumeLayout(False)
        Me.tlpInner.ResumeLayout(False)
        Me.tlpInner.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpOuter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents grpExportReports As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpInner As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSelectReport As System.Windows.Forms.Label
    Friend WithEvents lstReports As System.Windows.Forms.ListBox
End Class
