<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportFilter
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
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.tlpCrystalReportFilter = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlCrystalReportFilter = New System.Windows.Forms.Panel()
        Me.grpCrystalReportFilter = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpControls = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpCrystalReportFilter.SuspendLayout()
        Me.pnlCrystalReportFilter.SuspendLayout()
        CType(Me.grpCrystalReportFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCrystalReportFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Location = New System.Drawing.Point(220, 61)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 1
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(301, 61)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'tlpCrystalReportFilter
        '
        Me.tlpCrystalReportFilter.AutoSize = True
        Me.tlpCrystalReportFilter.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpCrystalReportFilter.ColumnCount = 2
        Me.tlpCrystalReportFilter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCrystalReportFilter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpCrystalReportFilter.Controls.Add(Me.btnCancel, 1, 1)
        Me.tlpCrystalReportFilter.Controls.Add(Me.btnApply, 0, 1)
        Me.tlpCrystalReportFilter.Controls.Add(Me.pnlCrystalReportFilter, 0, 0)
        Me.tlpCrystalReportFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCrystalReportFilter.Location = New System.Drawing.Point(0, 0)
        Me.tlpCrystalReportFilter.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpCrystalReportFilter.MinimumSize = New System.Drawing.Size(384, 0)
        Me.tlpCrystalReportFilter.Name = "tlpCrystalReportFilter"
        Me.tlpCrystalReportFilter.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpCrystalReportFilter.RowCount = 2
        Me.tlpCrystalReportFilter.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCrystalReportFilter.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCrystalReportFilter.Size = New System.Drawing.Size(384, 92)
        Me.tlpCrystalReportFilter.TabIndex = 0
        '
        'pnlCrystalReportFilter
        '
        Me.pnlCrystalReportFilter.BackColor = System.Drawing.Color.White
        Me.tlpCrystalReportFilter.SetColumnSpan(Me.pnlCrystalReportFilter, 2)
        Me.pnlCrystalReportFilter.Controls.Add(Me.grpCrystalReportFilter)
        Me.pnlCrystalReportFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCrystalReportFilter.Location = New System.Drawing.Point(5, 5)
        Me.pnlCrystalReportFilter.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlCrystalReportFilter.Name = "pnlCrystalReportFilter"
        Me.pnlCrystalReportFilter.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlCrystalReportFilter.Size = New System.Drawing.Size(374, 53)
        Me.pnlCrystalReportFilter.TabIndex = 3
        '
        'grpCrystalReportFilter
        '
        Me.grpCrystalReportFilter.BackColor = System.Drawing.Color.Transparent
        Me.grpCrystalReportFilter.Controls.Add(Me.tlpControls)
        Me.grpCrystalReportFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCrystalReportFilter.Image = My.Resources.filter
        Me.grpCrystalReportFilter.Location = New System.Drawing.Point(5, 5)
        Me.grpCrystalReportFilter.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.grpCrystalReportFilter.Name = "grpCrystalReportFilter"
        Me.grpCrystalReportFilter.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.grpCrystalReportFilter.Size = New System.Drawing.Size(364, 43)
        Me.grpCrystalReportFilter.TabIndex = 0
        Me.grpCrystalReportFilter.Text = "Click Apply to run report with selected criteria"
        '
        'tlpControls
        '
        Me.tlpControls.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpControls.ColumnCount = 1
        Me.tlpControls.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpControls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpControls.Location = New System.Drawing.Point(13, 19)
        Me.tlpControls.Name = "tlpControls"
        Me.tlpControls.RowCount = 1
        Me.tlpControls.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpControls.Size = New System.Drawing.Size(338, 21)
        Me.tlpControls.TabIndex = 0
        '
        'frmCrystalReportFilter
        '
        Me.AcceptButton = Me.btnApply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(384, 92)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpCrystalReportFilter)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmCrystalReportFilter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Report Filter"
        Me.tlpCrystalReportFilter.ResumeLayout(False)
        Me.pnlCrystalReportFilter.ResumeLayout(False)
        CType(Me.grpCrystalReportFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCrystalReportFilter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpCrystalReportFilter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents grpCrystalReportFilter As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents pnlCrystalReportFilter As System.Windows.Forms.Panel
    Friend WithEvents tlpControls As System.Windows.Forms.TableLayoutPanel

End Class
