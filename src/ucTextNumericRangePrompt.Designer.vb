<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTextNumericRangePrompt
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
		Me.tlpTextNumericRangePrompt = New System.Windows.Forms.TableLayoutPanel()
		Me.lblPromptTitle2 = New System.Windows.Forms.Label()
		Me.lblPromptTitle1 = New System.Windows.Forms.Label()
		Me.txtTextNumeric1 = New System.Windows.Forms.TextBox()
		Me.txtTextNumeric2 = New System.Windows.Forms.TextBox()
		Me.tlpTextNumericRangePrompt.SuspendLayout()
		Me.SuspendLayout()
		'
		'tlpTextNumericRangePrompt
		'
		Me.tlpTextNumericRangePrompt.ColumnCount = 4
		Me.tlpTextNumericRangePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
		Me.tlpTextNumericRangePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
		Me.tlpTextNumericRangePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
		Me.tlpTextNumericRangePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
		Me.tlpTextNumericRangePrompt.Controls.Add(Me.lblPromptTitle2, 0, 1)
		Me.tlpTextNumericRangePrompt.Controls.Add(Me.lblPromptTitle1, 0, 0)
		Me.tlpTextNumericRangePrompt.Controls.Add(Me.txtTextNumeric1, 2, 0)
		Me.tlpTextNumericRangePrompt.Controls.Add(Me.txtTextNumeric2, 2, 1)
		Me.tlpTextNumericRangePrompt.Dock = System.Windows.Forms.DockStyle.Fill
		Me.tlpTextNumericRangePrompt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tlpTextNumericRangePrompt.Location = New System.Drawing.Point(0, 0)
		Me.tlpTextNumericRangePrompt.Name = "tlpTextNumericRangePrompt"
		Me.tlpTextNumericRangePrompt.RowCount = 2
		Me.tlpTextNumericRangePrompt.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.tlpTextNumericRangePrompt.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.tlpTextNumericRangePrompt.Size = New System.Drawing.Size(330, 60)
		Me.tlpTextNumericRangePrompt.TabIndex = 0
		'
		'lblPromptTitle2
		'
		Me.lblPromptTitle2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblPromptTitle2.AutoSize = True
		Me.lblPromptTitle2.Location = New System.Drawing.Point(3, 37)
		Me.lblPromptTitle2.Name = "lblPromptTitle2"
		Me.lblPromptTitle2.Size = New System.Drawing.Size(114, 15)
		Me.lblPromptTitle2.TabIndex = 3
		Me.lblPromptTitle2.Text = "Text Prompt"
		'
		'lblPromptTitle1
		'
		Me.lblPromptTitle1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblPromptTitle1.AutoSize = True
		Me.lblPromptTitle1.Location = New System.Drawing.Point(3, 7)
		Me.lblPromptTitle1.Name = "lblPromptTitle1"
		Me.lblPromptTitle1.Size = New System.Drawing.Size(114, 15)
		Me.lblPromptTitle1.TabIndex = 0
		Me.lblPromptTitle1.Text = "Text Prompt"
		'
		'txtTextNumeric1
		'
		Me.txtTextNumeric1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpTextNumericRangePrompt.SetColumnSpan(Me.txtTextNumeric1, 2)
		Me.txtTextNumeric1.Location = New System.Drawing.Point(123, 3)
		Me.txtTextNumeric1.MaxLength = 30
		Me.txtTextNumeric1.Name = "txtTextNumeric1"
		Me.txtTextNumeric1.Size = New System.Drawing.Size(204, 23)
		Me.txtTextNumeric1.TabIndex = 1
		'
		'txtTextNumeric2
		'
		Me.txtTextNumeric2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpTextNumericRangePrompt.SetColumnSpan(Me.txtTextNumeric2, 2)
		Me.txtTextNumeric2.Location = New System.Drawing.Point(123, 33)
		Me.txtTextNumeric2.MaxLength = 30
		Me.txtTextNumeric2.Name = "txtTextNumeric2"
		Me.txtTextNumeric2.Size = New System.Drawing.Size(204, 23)
		Me.txtTextNumeric2.TabIndex = 2
		'
		'ucTextNumericRangePrompt
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.tlpTextNumericRangePrompt)
		Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "ucTextNumericRangePrompt"
		Me.Size = New System.Drawing.Size(330, 60)
		Me.tlpTextNumericRangePrompt.ResumeLayout(False)
		Me.tlpTextNumericRangePrompt.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents tlpTextNumericRangePrompt As TableLayoutPanel
	Friend WithEvents lblPromptTitle1 As Label
	Friend WithEvents txtTextNumeric1 As TextBox
	Friend WithEvents lblPromptTitle2 As System.Windows.Forms.Label
	Friend WithEvents txtTextNumeric2 As System.Windows.Forms.TextBox

End Class
