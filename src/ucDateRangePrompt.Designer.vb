<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDateRangePrompt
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
        Me.tlpDateRangePrompt = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPromptTitle1 = New System.Windows.Forms.Label()
        Me.dtpDate1 = New System.Windows.Forms.DateTimePicker()
        Me.dtpTime1 = New System.Windows.Forms.DateTimePicker()
        Me.chkEnableDate1 = New System.Windows.Forms.CheckBox()
        Me.lblPromptTitle2 = New System.Windows.Forms.Label()
        Me.chkEnableDate2 = New System.Windows.Forms.CheckBox()
        Me.dtpDate2 = New System.Windows.Forms.DateTimePicker()
        Me.dtpTime2 = New System.Windows.Forms.DateTimePicker()
        Me.tlpDateRangePrompt.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpDateRangePrompt
        '
        Me.tlpDateRangePrompt.ColumnCount = 4
        Me.tlpDateRangePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpDateRangePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDateRangePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tlpDateRangePrompt.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDateRangePrompt.Controls.Add(Me.lblPromptTitle2, 0, 1)
        Me.tlpDateRangePrompt.Controls.Add(Me.lblPromptTitle1, 0, 0)
        Me.tlpDateRangePrompt.Controls.Add(Me.dtpDate1, 2, 0)
        Me.tlpDateRangePrompt.Controls.Add(Me.dtpTime1, 3, 0)
        Me.tlpDateRangePrompt.Controls.Add(Me.chkEnableDate1, 1, 0)
        Me.tlpDateRangePrompt.Controls.Add(Me.chkEnableDate2, 1, 1)
        Me.tlpDateRangePrompt.Controls.Add(Me.dtpDate2, 2, 1)
        Me.tlpDateRangePrompt.Controls.Add(Me.dtpTime2, 3, 1)
        Me.tlpDateRangePrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDateRangePrompt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlpDateRangePrompt.Location = New System.Drawing.Point(0, 0)
        Me.tlpDateRangePrompt.Name = "tlpDateRangePrompt"
        Me.tlpDateRangePrompt.RowCount = 2
        Me.tlpDateRangePrompt.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDateRangePrompt.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDateRangePrompt.Size = New System.Drawing.Size(330, 60)
        Me.tlpDateRangePrompt.TabIndex = 0
        '
        'lblPromptTitle1
        '
        Me.lblPromptTitle1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPromptTitle1.AutoSize = True
        Me.lblPromptTitle1.Location = New System.Drawing.Point(3, 7)
        Me.lblPromptTitle1.Name = "lblPromptTitle1"
        Me.lblPromptTitle1.Size = New System.Drawing.Size(114, 15)
        Me.lblPromptTitle1.TabIndex = 0
        Me.lblPromptTitle1.Text = "Date Prompt"
        '
        'dtpDate1
        '
        Me.dtpDate1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpDate1.CustomFormat = "dd/MM/yyyy"
        Me.dtpDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate1.Location = New System.Drawing.Point(144, 3)
        Me.dtpDate1.Name = "dtpDate1"
        Me.dtpDate1.Size = New System.Drawing.Size(104, 23)
        Me.dtpDate1.TabIndex = 1
        '
        'dtpTime1
        '
        Me.dtpTime1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpTime1.CustomFormat = "hh:mm tt"
        Me.dtpTime1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime1.Location = New System.Drawing.Point(254, 3)
        Me.dtpTime1.Name = "dtpTime1"
        Me.dtpTime1.ShowUpDown = True
        Me.dtpTime1.Size = New System.Drawing.Size(73, 23)
        Me.dtpTime1.TabIndex = 2
        '
        'chkEnableDate1
        '
        Me.chkEnableDate1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnableDate1.AutoSize = True
        Me.chkEnableDate1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkEnableDate1.Location = New System.Drawing.Point(123, 8)
        Me.chkEnableDate1.Name = "chkEnableDate1"
        Me.chkEnableDate1.Size = New System.Drawing.Size(15, 14)
        Me.chkEnableDate1.TabIndex = 3
        Me.chkEnableDate1.UseVisualStyleBackColor = True
        '
        'lblPromptTitle2
        '
        Me.lblPromptTitle2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPromptTitle2.AutoSize = True
        Me.lblPromptTitle2.Location = New System.Drawing.Point(3, 37)
        Me.lblPromptTitle2.Name = "lblPromptTitle2"
        Me.lblPromptTitle2.Size = New System.Drawing.Size(114, 15)
        Me.lblPromptTitle2.TabIndex = 4
        Me.lblPromptTitle2.Text = "Date Prompt"
        '
        'chkEnableDate2
        '
        Me.chkEnableDate2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnableDate2.AutoSize = True
        Me.chkEnableDate2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkEnableDate2.Location = New System.Drawing.Point(123, 38)
        Me.chkEnableDate2.Name = "chkEnableDate2"
        Me.chkEnableDate2.Size = New System.Drawing.Size(15, 14)
        Me.chkEnableDate2.TabIndex = 5
        Me.chkEnableDate2.UseVisualStyleBackColor = True
        '
        'dtpDate2
        '
        Me.dtpDate2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpDate2.CustomFormat = "dd/MM/yyyy"
        Me.dtpDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate2.Location = New System.Drawing.Point(144, 33)
        Me.dtpDate2.Name = "dtpDate2"
        Me.dtpDate2.Size = New System.Drawing.Size(104, 23)
        Me.dtpDate2.TabIndex = 6
        '
        'dtpTime2
        '
        Me.dtpTime2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpTime2.CustomFormat = "hh:mm tt"
        Me.dtpTime2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime2.Location = New System.Drawing.Point(254, 33)
        Me.dtpTime2.Name = "dtpTime2"
        Me.dtpTime2.ShowUpDown = True
        Me.dtpTime2.Size = New System.Drawing.Size(73, 23)
        Me.dtpTime2.TabIndex = 7
        '
        'ucDateRangePrompt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpDateRangePrompt)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucDateRangePrompt"
        Me.Size = New System.Drawing.Size(330, 60)
        Me.tlpDateRangePrompt.ResumeLayout(False)
        Me.tlpDateRangePrompt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpDateRangePrompt As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPromptTitle1 As System.Windows.Forms.Label
    Friend WithEvents dtpDate1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTime1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkEnableDate1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblPromptTitle2 As System.Windows.Forms.Label
    Friend WithEvents chkEnableDate2 As System.Windows.Forms.CheckBox
    Friend WithEvents dtpDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTime2 As System.Windows.Forms.DateTimePicker

End Class
