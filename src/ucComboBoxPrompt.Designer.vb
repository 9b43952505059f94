<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucComboBoxPrompt
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.tlpDatePrompt = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPromptTitle = New System.Windows.Forms.Label()
        Me.cboTextNumeric = New System.Windows.Forms.ComboBox()
        Me.tlpDatePrompt.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpDatePrompt
        '
        Me.tlpDatePrompt.ColumnCount = 4
        Me.tlpDatePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpDatePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDatePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tlpDatePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatePrompt.Controls.Add(Me.lblPromptTitle, 0, 0)
        Me.tlpDatePrompt.Controls.Add(Me.cboTextNumeric, 2, 0)
        Me.tlpDatePrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDatePrompt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlpDatePrompt.Location = New System.Drawing.Point(0, 0)
        Me.tlpDatePrompt.Name = "tlpDatePrompt"
        Me.tlpDatePrompt.RowCount = 1
        Me.tlpDatePrompt.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatePrompt.Size = New System.Drawing.Size(330, 30)
        Me.tlpDatePrompt.TabIndex = 0
        '
        'lblPromptTitle
        '
        Me.lblPromptTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPromptTitle.AutoSize = True
        Me.lblPromptTitle.Location = New System.Drawing.Point(3, 7)
        Me.lblPromptTitle.Name = "lblPromptTitle"
        Me.lblPromptTitle.Size = New System.Drawing.Size(114, 15)
        Me.lblPromptTitle.TabIndex = 0
        Me.lblPromptTitle.Text = "Combo Prompt"
        '
        'cboTextNumeric
        '
        Me.cboTextNumeric.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpDatePrompt.SetColumnSpan(Me.cboTextNumeric, 2)
        Me.cboTextNumeric.FormattingEnabled = True
        Me.cboTextNumeric.Location = New System.Drawing.Point(123, 4)
        Me.cboTextNumeric.Name = "cboTextNumeric"
        Me.cboTextNumeric.Size = New System.Drawing.Size(204, 23)
        Me.cboTextNumeric.TabIndex = 1
        '
        'ucComboBoxPrompt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpDatePrompt)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucComboBoxPrompt"
        Me.Size = New System.Drawing.Size(330, 30)
        Me.tlpDatePrompt.ResumeLayout(False)
        Me.tlpDatePrompt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpDatePrompt As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPromptTitle As System.Windows.Forms.Label
    Friend WithEvents cboTextNumeric As System.Windows.Forms.ComboBox

End Class
