<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDatePrompt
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
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpTime = New System.Windows.Forms.DateTimePicker()
        Me.chkEnableDate = New System.Windows.Forms.CheckBox()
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
        Me.tlpDatePrompt.Controls.Add(Me.dtpDate, 2, 0)
        Me.tlpDatePrompt.Controls.Add(Me.dtpTime, 3, 0)
        Me.tlpDatePrompt.Controls.Add(Me.chkEnableDate, 1, 0)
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
        Me.lblPromptTitle.Text = "Date Prompt"
        '
        'dtpDate
        '
        Me.dtpDate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(144, 3)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(104, 23)
        Me.dtpDate.TabIndex = 1
        '
        'dtpTime
        '
        Me.dtpTime.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpTime.CustomFormat = "hh:mm tt"
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime.Location = New System.Drawing.Point(254, 3)
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Size = New System.Drawing.Size(73, 23)
        Me.dtpTime.TabIndex = 2
        '
        'chkEnableDate
        '
        Me.chkEnableDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnableDate.AutoSize = True
        Me.chkEnableDate.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkEnableDate.Location = New System.Drawing.Point(123, 8)
        Me.chkEnableDate.Name = "chkEnableDate"
        Me.chkEnableDate.Size = New System.Drawing.Size(15, 14)
        Me.chkEnableDate.TabIndex = 3
        Me.chkEnableDate.UseVisualStyleBackColor = True
        '
        'ucDatePrompt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpDatePrompt)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucDatePrompt"
        Me.Size = New System.Drawing.Size(330, 30)
        Me.tlpDatePrompt.ResumeLayout(False)
        Me.tlpDatePrompt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpDatePrompt As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPromptTitle As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkEnableDate As System.Windows.Forms.CheckBox

End Class
