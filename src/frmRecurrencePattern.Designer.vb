Imports Lorrinix.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecurrencePattern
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
        Me.components = New System.ComponentModel.Container()
        Me.tlpRecurrenceMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.grpJobTime = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpJobTime = New System.Windows.Forms.TableLayoutPanel()
        Me.lblRequiredTime = New System.Windows.Forms.Label()
        Me.lblDuration = New System.Windows.Forms.Label()
        Me.lblInitiate = New System.Windows.Forms.Label()
        Me.nudDuration = New System.Windows.Forms.NumericUpDown()
        Me.nudInitiate = New System.Windows.Forms.NumericUpDown()
        Me.dtpRequiredTime = New System.Windows.Forms.DateTimePicker()
        Me.grpRecurrenceRange = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpRecurrenceRange = New System.Windows.Forms.TableLayoutPanel()
        Me.nudOccurrences = New System.Windows.Forms.NumericUpDown()
        Me.lblOccurences = New System.Windows.Forms.Label()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.rdoNoEndDate = New System.Windows.Forms.RadioButton()
        Me.rdoEndAfter = New System.Windows.Forms.RadioButton()
        Me.rdoEndDate = New System.Windows.Forms.RadioButton()
        Me.lblNextOccurrence = New System.Windows.Forms.Label()
        Me.lblLastOccurence = New System.Windows.Forms.Label()
        Me.dtpNextOccurrence = New System.Windows.Forms.DateTimePicker()
        Me.lblLastOccurrenceDate = New System.Windows.Forms.Label()
        Me.grpRecurrencePattern = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpRecurrencePattern = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoYearly = New System.Windows.Forms.RadioButton()
        Me.rdoDaily = New System.Windows.Forms.RadioButton()
        Me.rdoWeekly = New System.Windows.Forms.RadioButton()
        Me.rdoMonthly = New System.Windows.Forms.RadioButton()
        Me.grpPatterns = New Janus.Windows.EditControls.UIGroupBox()
        Me.pnlYearly = New System.Windows.Forms.Panel()
        Me.tlpYearly = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoYearlyEvery = New System.Windows.Forms.RadioButton()
        Me.rdoYearlyThe = New System.Windows.Forms.RadioButton()
        Me.cboYearlyOrdinal = New System.Windows.Forms.ComboBox()
        Me.cboYearlyDay = New System.Windows.Forms.ComboBox()
        Me.lblYearlyOf = New System.Windows.Forms.Label()
        Me.cboYearlyEveryMonth = New System.Windows.Forms.ComboBox()
        Me.nudYearlyDay = New System.Windows.Forms.NumericUpDown()
        Me.cboYearlyTheMonth = New System.Windows.Forms.ComboBox()
        Me.pnlMonthly = New System.Windows.Forms.Panel()
        Me.tlpMonthly = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoMonthlyDay = New System.Windows.Forms.RadioButton()
        Me.rdoMonthlyThe = New System.Windows.Forms.RadioButton()
        Me.nudMonthlyDay = New System.Windows.Forms.NumericUpDown()
        Me.lblOfEvery1 = New System.Windows.Forms.Label()
        Me.lblMonths1 = New System.Windows.Forms.Label()
        Me.nudMonthlyDayMonths1 = New System.Windows.Forms.NumericUpDown()
        Me.cboMonthlyOrdinal = New System.Windows.Forms.ComboBox()
        Me.cboMonthlyDay = New System.Windows.Forms.ComboBox()
        Me.lblOfEvery2 = New System.Windows.Forms.Label()
        Me.lblMonths2 = New System.Windows.Forms.Label()
        Me.nudMonthlyDayMonths2 = New System.Windows.Forms.NumericUpDown()
        Me.pnlWeekly = New System.Windows.Forms.Panel()
        Me.tlpWeekly = New System.Windows.Forms.TableLayoutPanel()
        Me.chkSunday = New System.Windows.Forms.CheckBox()
        Me.chkThursday = New System.Windows.Forms.CheckBox()
        Me.chkMonday = New System.Windows.Forms.CheckBox()
        Me.chkTuesday = New System.Windows.Forms.CheckBox()
        Me.chkWednesday = New System.Windows.Forms.CheckBox()
        Me.chkFriday = New System.Windows.Forms.CheckBox()
        Me.chkSaturday = New System.Windows.Forms.CheckBox()
        Me.lblRecurEvery = New System.Windows.Forms.Label()
        Me.lblWeeksOn = New System.Windows.Forms.Label()
        Me.nudWeeksOn = New System.Windows.Forms.NumericUpDown()
        Me.pnlDaily = New System.Windows.Forms.Panel()
        Me.tlpDaily = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoDailyEveryDay = New System.Windows.Forms.RadioButton()
        Me.nudEveryDay = New System.Windows.Forms.NumericUpDown()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.rdoDailyEveryWeekday = New System.Windows.Forms.RadioButton()
        Me.rdoDailyEveryWeekendDay = New System.Windows.Forms.RadioButton()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.chkDisabled = New System.Windows.Forms.CheckBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ttRecurrence = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpRecurrenceMain.SuspendLayout()
        CType(Me.grpJobTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpJobTime.SuspendLayout()
        Me.tlpJobTime.SuspendLayout()
        CType(Me.nudDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInitiate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRecurrenceRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRecurrenceRange.SuspendLayout()
        Me.tlpRecurrenceRange.SuspendLayout()
        CType(Me.nudOccurrences, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRecurrencePattern, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRecurrencePattern.SuspendLayout()
        Me.tlpRecurrencePattern.SuspendLayout()
        CType(Me.grpPatterns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPatterns.SuspendLayout()
        Me.pnlYearly.SuspendLayout()
        Me.tlpYearly.SuspendLayout()
        CType(Me.nudYearlyDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMonthly.SuspendLayout()
        Me.tlpMonthly.SuspendLayout()
        CType(Me.nudMonthlyDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMonthlyDayMonths1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMonthlyDayMonths2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWeekly.SuspendLayout()
        Me.tlpWeekly.SuspendLayout()
        CType(Me.nudWeeksOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDaily.SuspendLayout()
        Me.tlpDaily.SuspendLayout()
        CType(Me.nudEveryDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpRecurrenceMain
        '
        Me.tlpRecurrenceMain.AutoSize = True
        Me.tlpRecurrenceMain.ColumnCount = 4
        Me.tlpRecurrenceMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRecurrenceMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRecurrenceMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRecurrenceMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRecurrenceMain.Controls.Add(Me.btnOK, 2, 3)
        Me.tlpRecurrenceMain.Controls.Add(Me.grpJobTime, 0, 0)
        Me.tlpRecurrenceMain.Controls.Add(Me.grpRecurrenceRange, 0, 2)
        Me.tlpRecurrenceMain.Controls.Add(Me.grpRecurrencePattern, 0, 1)
        Me.tlpRecurrenceMain.Controls.Add(Me.btnDelete, 1, 3)
        Me.tlpRecurrenceMain.Controls.Add(Me.chkDisabled, 0, 3)
        Me.tlpRecurrenceMain.Controls.Add(Me.btnCancel, 3, 3)
        Me.tlpRecurrenceMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpRecurrenceMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpRecurrenceMain.Name = "tlpRecurrenceMain"
        Me.tlpRecurrenceMain.RowCount = 4
        Me.tlpRecurrenceMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrenceMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrenceMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRecurrenceMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrenceMain.Size = New System.Drawing.Size(564, 342)
        Me.tlpRecurrenceMain.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.Location = New System.Drawing.Point(405, 316)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'grpJobTime
        '
        Me.tlpRecurrenceMain.SetColumnSpan(Me.grpJobTime, 4)
        Me.grpJobTime.Controls.Add(Me.tlpJobTime)
        Me.grpJobTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpJobTime.Location = New System.Drawing.Point(3, 3)
        Me.grpJobTime.Name = "grpJobTime"
        Me.grpJobTime.Size = New System.Drawing.Size(558, 53)
        Me.grpJobTime.TabIndex = 3
        Me.grpJobTime.Text = "Job Time"
        '
        'tlpJobTime
        '
        Me.tlpJobTime.AutoSize = True
        Me.tlpJobTime.ColumnCount = 6
        Me.tlpJobTime.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpJobTime.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpJobTime.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpJobTime.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpJobTime.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpJobTime.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpJobTime.Controls.Add(Me.lblRequiredTime, 0, 0)
        Me.tlpJobTime.Controls.Add(Me.lblDuration, 2, 0)
        Me.tlpJobTime.Controls.Add(Me.lblInitiate, 4, 0)
        Me.tlpJobTime.Controls.Add(Me.nudDuration, 3, 0)
        Me.tlpJobTime.Controls.Add(Me.nudInitiate, 5, 0)
        Me.tlpJobTime.Controls.Add(Me.dtpRequiredTime, 1, 0)
        Me.tlpJobTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpJobTime.Location = New System.Drawing.Point(3, 19)
        Me.tlpJobTime.Name = "tlpJobTime"
        Me.tlpJobTime.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.tlpJobTime.RowCount = 1
        Me.tlpJobTime.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpJobTime.Size = New System.Drawing.Size(552, 31)
        Me.tlpJobTime.TabIndex = 0
        '
        'lblRequiredTime
        '
        Me.lblRequiredTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRequiredTime.AutoSize = True
        Me.lblRequiredTime.Location = New System.Drawing.Point(13, 8)
        Me.lblRequiredTime.Name = "lblRequiredTime"
        Me.lblRequiredTime.Size = New System.Drawing.Size(94, 15)
        Me.lblRequiredTime.TabIndex = 0
        Me.lblRequiredTime.Text = "Required Time"
        '
        'lblDuration
        '
        Me.lblDuration.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDuration.AutoSize = True
        Me.lblDuration.Location = New System.Drawing.Point(219, 8)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(85, 15)
        Me.lblDuration.TabIndex = 1
        Me.lblDuration.Text = "Duration (min)"
        '
        'lblInitiate
        '
        Me.lblInitiate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInitiate.AutoSize = True
        Me.lblInitiate.Location = New System.Drawing.Point(386, 8)
        Me.lblInitiate.Name = "lblInitiate"
        Me.lblInitiate.Size = New System.Drawing.Size(75, 15)
        Me.lblInitiate.TabIndex = 2
        Me.lblInitiate.Text = "Initiate (min)"
        '
        'nudDuration
        '
        Me.nudDuration.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudDuration.Location = New System.Drawing.Point(310, 4)
        Me.nudDuration.Maximum = New Decimal(New Integer() {80000, 0, 0, 0})
        Me.nudDuration.Name = "nudDuration"
        Me.nudDuration.Size = New System.Drawing.Size(70, 23)
        Me.nudDuration.TabIndex = 3
        '
        'nudInitiate
        '
        Me.nudInitiate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudInitiate.Location = New System.Drawing.Point(467, 4)
        Me.nudInitiate.Maximum = New Decimal(New Integer() {10080, 0, 0, 0})
        Me.nudInitiate.Name = "nudInitiate"
        Me.nudInitiate.Size = New System.Drawing.Size(70, 23)
        Me.nudInitiate.TabIndex = 4
        '
        'dtpRequiredTime
        '
        Me.dtpRequiredTime.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpRequiredTime.CustomFormat = "hh:mm tt"
        Me.dtpRequiredTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRequiredTime.Location = New System.Drawing.Point(113, 4)
        Me.dtpRequiredTime.Name = "dtpRequiredTime"
        Me.dtpRequiredTime.ShowUpDown = True
        Me.dtpRequiredTime.Size = New System.Drawing.Size(100, 23)
        Me.dtpRequiredTime.TabIndex = 5
        '
        'grpRecurrenceRange
        '
        Me.tlpRecurrenceMain.SetColumnSpan(Me.grpRecurrenceRange, 4)
        Me.grpRecurrenceRange.Controls.Add(Me.tlpRecurrenceRange)
        Me.grpRecurrenceRange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpRecurrenceRange.Location = New System.Drawing.Point(3, 200)
        Me.grpRecurrenceRange.Name = "grpRecurrenceRange"
        Me.grpRecurrenceRange.Size = New System.Drawing.Size(558, 110)
        Me.grpRecurrenceRange.TabIndex = 5
        Me.grpRecurrenceRange.Text = "Recurrence Range"
        '
        'tlpRecurrenceRange
        '
        Me.tlpRecurrenceRange.AutoSize = True
        Me.tlpRecurrenceRange.ColumnCount = 5
        Me.tlpRecurrenceRange.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpRecurrenceRange.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.tlpRecurrenceRange.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRecurrenceRange.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRecurrenceRange.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRecurrenceRange.Controls.Add(Me.nudOccurrences, 3, 1)
        Me.tlpRecurrenceRange.Controls.Add(Me.lblOccurences, 4, 1)
        Me.tlpRecurrenceRange.Controls.Add(Me.dtpEndDate, 3, 2)
        Me.tlpRecurrenceRange.Controls.Add(Me.rdoNoEndDate, 2, 0)
        Me.tlpRecurrenceRange.Controls.Add(Me.rdoEndAfter, 2, 1)
        Me.tlpRecurrenceRange.Controls.Add(Me.rdoEndDate, 2, 2)
        Me.tlpRecurrenceRange.Controls.Add(Me.lblNextOccurrence, 0, 0)
        Me.tlpRecurrenceRange.Controls.Add(Me.lblLastOccurence, 0, 1)
        Me.tlpRecurrenceRange.Controls.Add(Me.dtpNextOccurrence, 1, 0)
        Me.tlpRecurrenceRange.Controls.Add(Me.lblLastOccurrenceDate, 1, 1)
        Me.tlpRecurrenceRange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpRecurrenceRange.Location = New System.Drawing.Point(3, 19)
        Me.tlpRecurrenceRange.Name = "tlpRecurrenceRange"
        Me.tlpRecurrenceRange.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.tlpRecurrenceRange.RowCount = 4
        Me.tlpRecurrenceRange.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrenceRange.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrenceRange.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrenceRange.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRecurrenceRange.Size = New System.Drawing.Size(552, 88)
        Me.tlpRecurrenceRange.TabIndex = 0
        '
        'nudOccurrences
        '
        Me.nudOccurrences.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudOccurrences.Location = New System.Drawing.Point(337, 32)
        Me.nudOccurrences.Maximum = New Decimal(New Integer() {1096, 0, 0, 0})
        Me.nudOccurrences.Name = "nudOccurrences"
        Me.nudOccurrences.Size = New System.Drawing.Size(50, 23)
        Me.nudOccurrences.TabIndex = 5
        '
        'lblOccurences
        '
        Me.lblOccurences.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOccurences.AutoSize = True
        Me.lblOccurences.Location = New System.Drawing.Point(393, 36)
        Me.lblOccurences.Name = "lblOccurences"
        Me.lblOccurences.Size = New System.Drawing.Size(79, 15)
        Me.lblOccurences.TabIndex = 6
        Me.lblOccurences.Text = "occurrence(s)"
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpRecurrenceRange.SetColumnSpan(Me.dtpEndDate, 2)
        Me.dtpEndDate.CustomFormat = "hh:mm tt"
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Location = New System.Drawing.Point(337, 61)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(100, 23)
        Me.dtpEndDate.TabIndex = 7
        '
        'rdoNoEndDate
        '
        Me.rdoNoEndDate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoNoEndDate.AutoSize = True
        Me.tlpRecurrenceRange.SetColumnSpan(Me.rdoNoEndDate, 2)
        Me.rdoNoEndDate.Location = New System.Drawing.Point(257, 5)
        Me.rdoNoEndDate.Name = "rdoNoEndDate"
        Me.rdoNoEndDate.Size = New System.Drawing.Size(91, 19)
        Me.rdoNoEndDate.TabIndex = 8
        Me.rdoNoEndDate.TabStop = True
        Me.rdoNoEndDate.Text = "No End Date"
        Me.rdoNoEndDate.UseVisualStyleBackColor = True
        '
        'rdoEndAfter
        '
        Me.rdoEndAfter.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoEndAfter.AutoSize = True
        Me.rdoEndAfter.Location = New System.Drawing.Point(257, 34)
        Me.rdoEndAfter.Name = "rdoEndAfter"
        Me.rdoEndAfter.Size = New System.Drawing.Size(74, 19)
        Me.rdoEndAfter.TabIndex = 9
        Me.rdoEndAfter.TabStop = True
        Me.rdoEndAfter.Text = "End After"
        Me.rdoEndAfter.UseVisualStyleBackColor = True
        '
        'rdoEndDate
        '
        Me.rdoEndDate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoEndDate.AutoSize = True
        Me.rdoEndDate.Location = New System.Drawing.Point(257, 63)
        Me.rdoEndDate.Name = "rdoEndDate"
        Me.rdoEndDate.Size = New System.Drawing.Size(72, 19)
        Me.rdoEndDate.TabIndex = 10
        Me.rdoEndDate.TabStop = True
        Me.rdoEndDate.Text = "End Date"
        Me.rdoEndDate.UseVisualStyleBackColor = True
        '
        'lblNextOccurrence
        '
        Me.lblNextOccurrence.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNextOccurrence.AutoSize = True
        Me.lblNextOccurrence.Location = New System.Drawing.Point(13, 7)
        Me.lblNextOccurrence.Name = "lblNextOccurrence"
        Me.lblNextOccurrence.Size = New System.Drawing.Size(94, 15)
        Me.lblNextOccurrence.TabIndex = 12
        Me.lblNextOccurrence.Text = "Next Occurence"
        '
        'lblLastOccurence
        '
        Me.lblLastOccurence.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLastOccurence.AutoSize = True
        Me.lblLastOccurence.Location = New System.Drawing.Point(13, 36)
        Me.lblLastOccurence.Name = "lblLastOccurence"
        Me.lblLastOccurence.Size = New System.Drawing.Size(94, 15)
        Me.lblLastOccurence.TabIndex = 13
        Me.lblLastOccurence.Text = "Last Occurence"
        '
        'dtpNextOccurrence
        '
        Me.dtpNextOccurrence.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpNextOccurrence.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNextOccurrence.Location = New System.Drawing.Point(113, 3)
        Me.dtpNextOccurrence.Name = "dtpNextOccurrence"
        Me.dtpNextOccurrence.Size = New System.Drawing.Size(100, 23)
        Me.dtpNextOccurrence.TabIndex = 14
        '
        'lblLastOccurrenceDate
        '
        Me.lblLastOccurrenceDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLastOccurrenceDate.AutoSize = True
        Me.lblLastOccurrenceDate.Location = New System.Drawing.Point(113, 36)
        Me.lblLastOccurrenceDate.Name = "lblLastOccurrenceDate"
        Me.lblLastOccurrenceDate.Size = New System.Drawing.Size(138, 15)
        Me.lblLastOccurrenceDate.TabIndex = 15
        '
        'grpRecurrencePattern
        '
        Me.tlpRecurrenceMain.SetColumnSpan(Me.grpRecurrencePattern, 4)
        Me.grpRecurrencePattern.Controls.Add(Me.tlpRecurrencePattern)
        Me.grpRecurrencePattern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpRecurrencePattern.Location = New System.Drawing.Point(3, 62)
        Me.grpRecurrencePattern.Name = "grpRecurrencePattern"
        Me.grpRecurrencePattern.Size = New System.Drawing.Size(558, 132)
        Me.grpRecurrencePattern.TabIndex = 6
        Me.grpRecurrencePattern.Text = "Recurrence Pattern"
        '
        'tlpRecurrencePattern
        '
        Me.tlpRecurrencePattern.ColumnCount = 2
        Me.tlpRecurrencePattern.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpRecurrencePattern.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRecurrencePattern.Controls.Add(Me.rdoYearly, 0, 3)
        Me.tlpRecurrencePattern.Controls.Add(Me.rdoDaily, 0, 0)
        Me.tlpRecurrencePattern.Controls.Add(Me.rdoWeekly, 0, 1)
        Me.tlpRecurrencePattern.Controls.Add(Me.rdoMonthly, 0, 2)
        Me.tlpRecurrencePattern.Controls.Add(Me.grpPatterns, 1, 0)
        Me.tlpRecurrencePattern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpRecurrencePattern.Location = New System.Drawing.Point(3, 19)
        Me.tlpRecurrencePattern.Name = "tlpRecurrencePattern"
        Me.tlpRecurrencePattern.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.tlpRecurrencePattern.RowCount = 5
        Me.tlpRecurrencePattern.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrencePattern.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrencePattern.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrencePattern.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRecurrencePattern.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRecurrencePattern.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpRecurrencePattern.Size = New System.Drawing.Size(552, 110)
        Me.tlpRecurrencePattern.TabIndex = 0
        '
        'rdoYearly
        '
        Me.rdoYearly.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoYearly.AutoSize = True
        Me.rdoYearly.Location = New System.Drawing.Point(13, 79)
        Me.rdoYearly.Name = "rdoYearly"
        Me.rdoYearly.Size = New System.Drawing.Size(57, 19)
        Me.rdoYearly.TabIndex = 13
        Me.rdoYearly.TabStop = True
        Me.rdoYearly.Text = "Yearly"
        Me.rdoYearly.UseVisualStyleBackColor = True
        '
        'rdoDaily
        '
        Me.rdoDaily.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoDaily.AutoSize = True
        Me.rdoDaily.Location = New System.Drawing.Point(13, 3)
        Me.rdoDaily.Name = "rdoDaily"
        Me.rdoDaily.Size = New System.Drawing.Size(51, 19)
        Me.rdoDaily.TabIndex = 10
        Me.rdoDaily.TabStop = True
        Me.rdoDaily.Text = "Daily"
        Me.rdoDaily.UseVisualStyleBackColor = True
        '
        'rdoWeekly
        '
        Me.rdoWeekly.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoWeekly.AutoSize = True
        Me.rdoWeekly.Location = New System.Drawing.Point(13, 28)
        Me.rdoWeekly.Name = "rdoWeekly"
        Me.rdoWeekly.Size = New System.Drawing.Size(63, 19)
        Me.rdoWeekly.TabIndex = 11
        Me.rdoWeekly.TabStop = True
        Me.rdoWeekly.Text = "Weekly"
        Me.rdoWeekly.UseVisualStyleBackColor = True
        '
        'rdoMonthly
        '
        Me.rdoMonthly.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoMonthly.AutoSize = True
        Me.rdoMonthly.Location = New System.Drawing.Point(13, 53)
        Me.rdoMonthly.Name = "rdoMonthly"
        Me.rdoMonthly.Size = New System.Drawing.Size(70, 19)
        Me.rdoMonthly.TabIndex = 12
        Me.rdoMonthly.TabStop = True
        Me.rdoMonthly.Text = "Monthly"
        Me.rdoMonthly.UseVisualStyleBackColor = True
        '
        'grpPatterns
        '
        Me.grpPatterns.Controls.Add(Me.pnlYearly)
        Me.grpPatterns.Controls.Add(Me.pnlMonthly)
        Me.grpPatterns.Controls.Add(Me.pnlWeekly)
        Me.grpPatterns.Controls.Add(Me.pnlDaily)
        Me.grpPatterns.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPatterns.Location = New System.Drawing.Point(113, 0)
        Me.grpPatterns.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.grpPatterns.Name = "grpPatterns"
        Me.tlpRecurrencePattern.SetRowSpan(Me.grpPatterns, 4)
        Me.grpPatterns.Size = New System.Drawing.Size(436, 100)
        Me.grpPatterns.TabIndex = 14
        '
        'pnlYearly
        '
        Me.pnlYearly.Controls.Add(Me.tlpYearly)
        Me.pnlYearly.Location = New System.Drawing.Point(21, 11)
        Me.pnlYearly.Name = "pnlYearly"
        Me.pnlYearly.Size = New System.Drawing.Size(417, 84)
        Me.pnlYearly.TabIndex = 3
        '
        'tlpYearly
        '
        Me.tlpYearly.ColumnCount = 7
        Me.tlpYearly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpYearly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpYearly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpYearly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpYearly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpYearly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpYearly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpYearly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpYearly.Controls.Add(Me.rdoYearlyEvery, 0, 1)
        Me.tlpYearly.Controls.Add(Me.rdoYearlyThe, 0, 2)
        Me.tlpYearly.Controls.Add(Me.cboYearlyOrdinal, 1, 2)
        Me.tlpYearly.Controls.Add(Me.cboYearlyDay, 2, 2)
        Me.tlpYearly.Controls.Add(Me.lblYearlyOf, 5, 2)
        Me.tlpYearly.Controls.Add(Me.cboYearlyEveryMonth, 1, 1)
        Me.tlpYearly.Controls.Add(Me.nudYearlyDay, 3, 1)
        Me.tlpYearly.Controls.Add(Me.cboYearlyTheMonth, 6, 2)
        Me.tlpYearly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpYearly.Location = New System.Drawing.Point(0, 0)
        Me.tlpYearly.Name = "tlpYearly"
        Me.tlpYearly.RowCount = 4
        Me.tlpYearly.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpYearly.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpYearly.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpYearly.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpYearly.Size = New System.Drawing.Size(417, 84)
        Me.tlpYearly.TabIndex = 0
        '
        'rdoYearlyEvery
        '
        Me.rdoYearlyEvery.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoYearlyEvery.AutoSize = True
        Me.rdoYearlyEvery.Location = New System.Drawing.Point(3, 19)
        Me.rdoYearlyEvery.Name = "rdoYearlyEvery"
        Me.rdoYearlyEvery.Size = New System.Drawing.Size(53, 19)
        Me.rdoYearlyEvery.TabIndex = 10
        Me.rdoYearlyEvery.TabStop = True
        Me.rdoYearlyEvery.Text = "Every"
        Me.rdoYearlyEvery.UseVisualStyleBackColor = True
        '
        'rdoYearlyThe
        '
        Me.rdoYearlyThe.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoYearlyThe.AutoSize = True
        Me.rdoYearlyThe.Location = New System.Drawing.Point(3, 47)
        Me.rdoYearlyThe.Name = "rdoYearlyThe"
        Me.rdoYearlyThe.Size = New System.Drawing.Size(45, 19)
        Me.rdoYearlyThe.TabIndex = 11
        Me.rdoYearlyThe.TabStop = True
        Me.rdoYearlyThe.Text = "The"
        Me.rdoYearlyThe.UseVisualStyleBackColor = True
        '
        'cboYearlyOrdinal
        '
        Me.cboYearlyOrdinal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cboYearlyOrdinal.FormattingEnabled = True
        Me.cboYearlyOrdinal.Items.AddRange(New Object() {"First", "Second", "Third", "Fourth"})
        Me.cboYearlyOrdinal.Location = New System.Drawing.Point(62, 46)
        Me.cboYearlyOrdinal.Name = "cboYearlyOrdinal"
        Me.cboYearlyOrdinal.Size = New System.Drawing.Size(90, 23)
        Me.cboYearlyOrdinal.TabIndex = 13
        '
        'cboYearlyDay
        '
        Me.cboYearlyDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpYearly.SetColumnSpan(Me.cboYearlyDay, 3)
        Me.cboYearlyDay.FormattingEnabled = True
        Me.cboYearlyDay.Items.AddRange(New Object() {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"})
        Me.cboYearlyDay.Location = New System.Drawing.Point(158, 46)
        Me.cboYearlyDay.Name = "cboYearlyDay"
        Me.cboYearlyDay.Size = New System.Drawing.Size(90, 23)
        Me.cboYearlyDay.TabIndex = 14
        '
        'lblYearlyOf
        '
        Me.lblYearlyOf.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYearlyOf.AutoSize = True
        Me.lblYearlyOf.Location = New System.Drawing.Point(254, 49)
        Me.lblYearlyOf.Name = "lblYearlyOf"
        Me.lblYearlyOf.Size = New System.Drawing.Size(18, 15)
        Me.lblYearlyOf.TabIndex = 15
        Me.lblYearlyOf.Text = "of"
        '
        'cboYearlyEveryMonth
        '
        Me.tlpYearly.SetColumnSpan(Me.cboYearlyEveryMonth, 2)
        Me.cboYearlyEveryMonth.FormattingEnabled = True
        Me.cboYearlyEveryMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cboYearlyEveryMonth.Location = New System.Drawing.Point(62, 17)
        Me.cboYearlyEveryMonth.Name = "cboYearlyEveryMonth"
        Me.cboYearlyEveryMonth.Size = New System.Drawing.Size(121, 23)
        Me.cboYearlyEveryMonth.TabIndex = 16
        '
        'nudYearlyDay
        '
        Me.nudYearlyDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudYearlyDay.Location = New System.Drawing.Point(189, 17)
        Me.nudYearlyDay.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudYearlyDay.Name = "nudYearlyDay"
        Me.nudYearlyDay.Size = New System.Drawing.Size(50, 23)
        Me.nudYearlyDay.TabIndex = 9
        '
        'cboYearlyTheMonth
        '
        Me.cboYearlyTheMonth.FormattingEnabled = True
        Me.cboYearlyTheMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cboYearlyTheMonth.Location = New System.Drawing.Point(278, 46)
        Me.cboYearlyTheMonth.Name = "cboYearlyTheMonth"
        Me.cboYearlyTheMonth.Size = New System.Drawing.Size(121, 23)
        Me.cboYearlyTheMonth.TabIndex = 17
        '
        'pnlMonthly
        '
        Me.pnlMonthly.Controls.Add(Me.tlpMonthly)
        Me.pnlMonthly.Location = New System.Drawing.Point(61, 7)
        Me.pnlMonthly.Name = "pnlMonthly"
        Me.pnlMonthly.Size = New System.Drawing.Size(383, 84)
        Me.pnlMonthly.TabIndex = 2
        '
        'tlpMonthly
        '
        Me.tlpMonthly.ColumnCount = 9
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMonthly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMonthly.Controls.Add(Me.rdoMonthlyDay, 0, 1)
        Me.tlpMonthly.Controls.Add(Me.rdoMonthlyThe, 0, 2)
        Me.tlpMonthly.Controls.Add(Me.nudMonthlyDay, 1, 1)
        Me.tlpMonthly.Controls.Add(Me.lblOfEvery1, 2, 1)
        Me.tlpMonthly.Controls.Add(Me.lblMonths1, 5, 1)
        Me.tlpMonthly.Controls.Add(Me.nudMonthlyDayMonths1, 4, 1)
        Me.tlpMonthly.Controls.Add(Me.cboMonthlyOrdinal, 1, 2)
        Me.tlpMonthly.Controls.Add(Me.cboMonthlyDay, 3, 2)
        Me.tlpMonthly.Controls.Add(Me.lblOfEvery2, 6, 2)
        Me.tlpMonthly.Controls.Add(Me.lblMonths2, 8, 2)
        Me.tlpMonthly.Controls.Add(Me.nudMonthlyDayMonths2, 7, 2)
        Me.tlpMonthly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMonthly.Location = New System.Drawing.Point(0, 0)
        Me.tlpMonthly.Name = "tlpMonthly"
        Me.tlpMonthly.RowCount = 4
        Me.tlpMonthly.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMonthly.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpMonthly.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpMonthly.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMonthly.Size = New System.Drawing.Size(383, 84)
        Me.tlpMonthly.TabIndex = 0
        '
        'rdoMonthlyDay
        '
        Me.rdoMonthlyDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoMonthlyDay.AutoSize = True
        Me.rdoMonthlyDay.Location = New System.Drawing.Point(3, 10)
        Me.rdoMonthlyDay.Name = "rdoMonthlyDay"
        Me.rdoMonthlyDay.Size = New System.Drawing.Size(45, 19)
        Me.rdoMonthlyDay.TabIndex = 10
        Me.rdoMonthlyDay.TabStop = True
        Me.rdoMonthlyDay.Text = "Day"
        Me.rdoMonthlyDay.UseVisualStyleBackColor = True
        '
        'rdoMonthlyThe
        '
        Me.rdoMonthlyThe.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoMonthlyThe.AutoSize = True
        Me.rdoMonthlyThe.Location = New System.Drawing.Point(3, 47)
        Me.rdoMonthlyThe.Name = "rdoMonthlyThe"
        Me.rdoMonthlyThe.Size = New System.Drawing.Size(45, 19)
        Me.rdoMonthlyThe.TabIndex = 11
        Me.rdoMonthlyThe.TabStop = True
        Me.rdoMonthlyThe.Text = "The"
        Me.rdoMonthlyThe.UseVisualStyleBackColor = True
        '
        'nudMonthlyDay
        '
        Me.nudMonthlyDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudMonthlyDay.Location = New System.Drawing.Point(54, 8)
        Me.nudMonthlyDay.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudMonthlyDay.Name = "nudMonthlyDay"
        Me.nudMonthlyDay.Size = New System.Drawing.Size(50, 23)
        Me.nudMonthlyDay.TabIndex = 9
        '
        'lblOfEvery1
        '
        Me.lblOfEvery1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOfEvery1.AutoSize = True
        Me.tlpMonthly.SetColumnSpan(Me.lblOfEvery1, 2)
        Me.lblOfEvery1.Location = New System.Drawing.Point(110, 12)
        Me.lblOfEvery1.Name = "lblOfEvery1"
        Me.lblOfEvery1.Size = New System.Drawing.Size(49, 15)
        Me.lblOfEvery1.TabIndex = 7
        Me.lblOfEvery1.Text = "of every"
        '
        'lblMonths1
        '
        Me.lblMonths1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMonths1.AutoSize = True
        Me.tlpMonthly.SetColumnSpan(Me.lblMonths1, 4)
        Me.lblMonths1.Location = New System.Drawing.Point(221, 12)
        Me.lblMonths1.Name = "lblMonths1"
        Me.lblMonths1.Size = New System.Drawing.Size(56, 15)
        Me.lblMonths1.TabIndex = 8
        Me.lblMonths1.Text = "month(s)"
        '
        'nudMonthlyDayMonths1
        '
        Me.nudMonthlyDayMonths1.Location = New System.Drawing.Point(165, 8)
        Me.nudMonthlyDayMonths1.Name = "nudMonthlyDayMonths1"
        Me.nudMonthlyDayMonths1.Size = New System.Drawing.Size(50, 23)
        Me.nudMonthlyDayMonths1.TabIndex = 12
        '
        'cboMonthlyOrdinal
        '
        Me.cboMonthlyOrdinal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpMonthly.SetColumnSpan(Me.cboMonthlyOrdinal, 2)
        Me.cboMonthlyOrdinal.FormattingEnabled = True
        Me.cboMonthlyOrdinal.Items.AddRange(New Object() {"First", "Second", "Third", "Fourth"})
        Me.cboMonthlyOrdinal.Location = New System.Drawing.Point(54, 45)
        Me.cboMonthlyOrdinal.Name = "cboMonthlyOrdinal"
        Me.cboMonthlyOrdinal.Size = New System.Drawing.Size(90, 23)
        Me.cboMonthlyOrdinal.TabIndex = 13
        '
        'cboMonthlyDay
        '
        Me.cboMonthlyDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpMonthly.SetColumnSpan(Me.cboMonthlyDay, 3)
        Me.cboMonthlyDay.FormattingEnabled = True
        Me.cboMonthlyDay.Items.AddRange(New Object() {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"})
        Me.cboMonthlyDay.Location = New System.Drawing.Point(150, 45)
        Me.cboMonthlyDay.Name = "cboMonthlyDay"
        Me.cboMonthlyDay.Size = New System.Drawing.Size(90, 23)
        Me.cboMonthlyDay.TabIndex = 14
        '
        'lblOfEvery2
        '
        Me.lblOfEvery2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOfEvery2.AutoSize = True
        Me.lblOfEvery2.Location = New System.Drawing.Point(246, 49)
        Me.lblOfEvery2.Name = "lblOfEvery2"
        Me.lblOfEvery2.Size = New System.Drawing.Size(49, 15)
        Me.lblOfEvery2.TabIndex = 15
        Me.lblOfEvery2.Text = "of every"
        '
        'lblMonths2
        '
        Me.lblMonths2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMonths2.AutoSize = True
        Me.lblMonths2.Location = New System.Drawing.Point(352, 34)
        Me.lblMonths2.Name = "lblMonths2"
        Me.lblMonths2.Size = New System.Drawing.Size(25, 45)
        Me.lblMonths2.TabIndex = 16
        Me.lblMonths2.Text = "month(s)"
        '
        'nudMonthlyDayMonths2
        '
        Me.nudMonthlyDayMonths2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudMonthlyDayMonths2.Location = New System.Drawing.Point(301, 45)
        Me.nudMonthlyDayMonths2.Name = "nudMonthlyDayMonths2"
        Me.nudMonthlyDayMonths2.Size = New System.Drawing.Size(45, 23)
        Me.nudMonthlyDayMonths2.TabIndex = 17
        '
        'pnlWeekly
        '
        Me.pnlWeekly.Controls.Add(Me.tlpWeekly)
        Me.pnlWeekly.Location = New System.Drawing.Point(32, 11)
        Me.pnlWeekly.Name = "pnlWeekly"
        Me.pnlWeekly.Size = New System.Drawing.Size(335, 87)
        Me.pnlWeekly.TabIndex = 1
        '
        'tlpWeekly
        '
        Me.tlpWeekly.ColumnCount = 4
        Me.tlpWeekly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpWeekly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpWeekly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpWeekly.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWeekly.Controls.Add(Me.chkSunday, 0, 2)
        Me.tlpWeekly.Controls.Add(Me.chkThursday, 0, 3)
        Me.tlpWeekly.Controls.Add(Me.chkMonday, 1, 2)
        Me.tlpWeekly.Controls.Add(Me.chkTuesday, 2, 2)
        Me.tlpWeekly.Controls.Add(Me.chkWednesday, 3, 2)
        Me.tlpWeekly.Controls.Add(Me.chkFriday, 1, 3)
        Me.tlpWeekly.Controls.Add(Me.chkSaturday, 2, 3)
        Me.tlpWeekly.Controls.Add(Me.lblRecurEvery, 0, 1)
        Me.tlpWeekly.Controls.Add(Me.lblWeeksOn, 2, 1)
        Me.tlpWeekly.Controls.Add(Me.nudWeeksOn, 1, 1)
        Me.tlpWeekly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWeekly.Location = New System.Drawing.Point(0, 0)
        Me.tlpWeekly.Name = "tlpWeekly"
        Me.tlpWeekly.RowCount = 5
        Me.tlpWeekly.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpWeekly.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpWeekly.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpWeekly.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpWeekly.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpWeekly.Size = New System.Drawing.Size(335, 87)
        Me.tlpWeekly.TabIndex = 0
        '
        'chkSunday
        '
        Me.chkSunday.AutoSize = True
        Me.chkSunday.Location = New System.Drawing.Point(3, 36)
        Me.chkSunday.Name = "chkSunday"
        Me.chkSunday.Size = New System.Drawing.Size(65, 19)
        Me.chkSunday.TabIndex = 0
        Me.chkSunday.Tag = "1"
        Me.chkSunday.Text = "Sunday"
        Me.chkSunday.UseVisualStyleBackColor = True
        '
        'chkThursday
        '
        Me.chkThursday.AutoSize = True
        Me.chkThursday.Location = New System.Drawing.Point(3, 61)
        Me.chkThursday.Name = "chkThursday"
        Me.chkThursday.Size = New System.Drawing.Size(75, 19)
        Me.chkThursday.TabIndex = 1
        Me.chkThursday.Tag = "16"
        Me.chkThursday.Text = "Thursday"
        Me.chkThursday.UseVisualStyleBackColor = True
        '
        'chkMonday
        '
        Me.chkMonday.AutoSize = True
        Me.chkMonday.Location = New System.Drawing.Point(84, 36)
        Me.chkMonday.Name = "chkMonday"
        Me.chkMonday.Size = New System.Drawing.Size(70, 19)
        Me.chkMonday.TabIndex = 2
        Me.chkMonday.Tag = "2"
        Me.chkMonday.Text = "Monday"
        Me.chkMonday.UseVisualStyleBackColor = True
        '
        'chkTuesday
        '
        Me.chkTuesday.AutoSize = True
        Me.chkTuesday.Location = New System.Drawing.Point(160, 36)
        Me.chkTuesday.Name = "chkTuesday"
        Me.chkTuesday.Size = New System.Drawing.Size(70, 19)
        Me.chkTuesday.TabIndex = 3
        Me.chkTuesday.Tag = "4"
        Me.chkTuesday.Text = "Tuesday"
        Me.chkTuesday.UseVisualStyleBackColor = True
        '
        'chkWednesday
        '
        Me.chkWednesday.AutoSize = True
        Me.chkWednesday.Location = New System.Drawing.Point(238, 36)
        Me.chkWednesday.Name = "chkWednesday"
        Me.chkWednesday.Size = New System.Drawing.Size(87, 19)
        Me.chkWednesday.TabIndex = 4
        Me.chkWednesday.Tag = "8"
        Me.chkWednesday.Text = "Wednesday"
        Me.chkWednesday.UseVisualStyleBackColor = True
        '
        'chkFriday
        '
        Me.chkFriday.AutoSize = True
        Me.chkFriday.Location = New System.Drawing.Point(84, 61)
        Me.chkFriday.Name = "chkFriday"
        Me.chkFriday.Size = New System.Drawing.Size(58, 19)
        Me.chkFriday.TabIndex = 5
        Me.chkFriday.Tag = "32"
        Me.chkFriday.Text = "Friday"
        Me.chkFriday.UseVisualStyleBackColor = True
        '
        'chkSaturday
        '
        Me.chkSaturday.AutoSize = True
        Me.chkSaturday.Location = New System.Drawing.Point(160, 61)
        Me.chkSaturday.Name = "chkSaturday"
        Me.chkSaturday.Size = New System.Drawing.Size(72, 19)
        Me.chkSaturday.TabIndex = 6
        Me.chkSaturday.Tag = "64"
        Me.chkSaturday.Text = "Saturday"
        Me.chkSaturday.UseVisualStyleBackColor = True
        '
        'lblRecurEvery
        '
        Me.lblRecurEvery.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRecurEvery.AutoSize = True
        Me.lblRecurEvery.Location = New System.Drawing.Point(3, 11)
        Me.lblRecurEvery.Name = "lblRecurEvery"
        Me.lblRecurEvery.Size = New System.Drawing.Size(75, 15)
        Me.lblRecurEvery.TabIndex = 7
        Me.lblRecurEvery.Text = "Recurs every"
        '
        'lblWeeksOn
        '
        Me.lblWeeksOn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblWeeksOn.AutoSize = True
        Me.tlpWeekly.SetColumnSpan(Me.lblWeeksOn, 2)
        Me.lblWeeksOn.Location = New System.Drawing.Point(160, 11)
        Me.lblWeeksOn.Name = "lblWeeksOn"
        Me.lblWeeksOn.Size = New System.Drawing.Size(67, 15)
        Me.lblWeeksOn.TabIndex = 8
        Me.lblWeeksOn.Text = "week(s) on:"
        '
        'nudWeeksOn
        '
        Me.nudWeeksOn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudWeeksOn.Location = New System.Drawing.Point(84, 7)
        Me.nudWeeksOn.Name = "nudWeeksOn"
        Me.nudWeeksOn.Size = New System.Drawing.Size(60, 23)
        Me.nudWeeksOn.TabIndex = 9
        '
        'pnlDaily
        '
        Me.pnlDaily.Controls.Add(Me.tlpDaily)
        Me.pnlDaily.Location = New System.Drawing.Point(6, 11)
        Me.pnlDaily.Name = "pnlDaily"
        Me.pnlDaily.Size = New System.Drawing.Size(199, 83)
        Me.pnlDaily.TabIndex = 0
        '
        'tlpDaily
        '
        Me.tlpDaily.ColumnCount = 3
        Me.tlpDaily.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDaily.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDaily.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.tlpDaily.Controls.Add(Me.rdoDailyEveryDay, 0, 1)
        Me.tlpDaily.Controls.Add(Me.nudEveryDay, 1, 1)
        Me.tlpDaily.Controls.Add(Me.lblDays, 2, 1)
        Me.tlpDaily.Controls.Add(Me.rdoDailyEveryWeekday, 0, 2)
        Me.tlpDaily.Controls.Add(Me.rdoDailyEveryWeekendDay, 0, 3)
        Me.tlpDaily.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDaily.Location = New System.Drawing.Point(0, 0)
        Me.tlpDaily.Name = "tlpDaily"
        Me.tlpDaily.RowCount = 5
        Me.tlpDaily.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDaily.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDaily.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDaily.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDaily.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDaily.Size = New System.Drawing.Size(199, 83)
        Me.tlpDaily.TabIndex = 0
        '
        'rdoDailyEveryDay
        '
        Me.rdoDailyEveryDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoDailyEveryDay.AutoSize = True
        Me.rdoDailyEveryDay.Location = New System.Drawing.Point(3, 7)
        Me.rdoDailyEveryDay.Name = "rdoDailyEveryDay"
        Me.rdoDailyEveryDay.Size = New System.Drawing.Size(53, 19)
        Me.rdoDailyEveryDay.TabIndex = 11
        Me.rdoDailyEveryDay.TabStop = True
        Me.rdoDailyEveryDay.Text = "Every"
        Me.rdoDailyEveryDay.UseVisualStyleBackColor = True
        '
        'nudEveryDay
        '
        Me.nudEveryDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudEveryDay.Location = New System.Drawing.Point(62, 5)
        Me.nudEveryDay.Maximum = New Decimal(New Integer() {1096, 0, 0, 0})
        Me.nudEveryDay.Name = "nudEveryDay"
        Me.nudEveryDay.Size = New System.Drawing.Size(60, 23)
        Me.nudEveryDay.TabIndex = 12
        '
        'lblDays
        '
        Me.lblDays.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDays.AutoSize = True
        Me.lblDays.Location = New System.Drawing.Point(128, 9)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(39, 15)
        Me.lblDays.TabIndex = 13
        Me.lblDays.Text = "day(s)"
        '
        'rdoDailyEveryWeekday
        '
        Me.rdoDailyEveryWeekday.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoDailyEveryWeekday.AutoSize = True
        Me.tlpDaily.SetColumnSpan(Me.rdoDailyEveryWeekday, 3)
        Me.rdoDailyEveryWeekday.Location = New System.Drawing.Point(3, 34)
        Me.rdoDailyEveryWeekday.Name = "rdoDailyEveryWeekday"
        Me.rdoDailyEveryWeekday.Size = New System.Drawing.Size(102, 19)
        Me.rdoDailyEveryWeekday.TabIndex = 14
        Me.rdoDailyEveryWeekday.TabStop = True
        Me.rdoDailyEveryWeekday.Text = "Every weekday"
        Me.rdoDailyEveryWeekday.UseVisualStyleBackColor = True
        '
        'rdoDailyEveryWeekendDay
        '
        Me.rdoDailyEveryWeekendDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rdoDailyEveryWeekendDay.AutoSize = True
        Me.tlpDaily.SetColumnSpan(Me.rdoDailyEveryWeekendDay, 3)
        Me.rdoDailyEveryWeekendDay.Location = New System.Drawing.Point(3, 59)
        Me.rdoDailyEveryWeekendDay.Name = "rdoDailyEveryWeekendDay"
        Me.rdoDailyEveryWeekendDay.Size = New System.Drawing.Size(125, 19)
        Me.rdoDailyEveryWeekendDay.TabIndex = 15
        Me.rdoDailyEveryWeekendDay.TabStop = True
        Me.rdoDailyEveryWeekendDay.Text = "Every weekend day"
        Me.rdoDailyEveryWeekendDay.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnDelete.Location = New System.Drawing.Point(324, 316)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'chkDisabled
        '
        Me.chkDisabled.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkDisabled.AutoSize = True
        Me.chkDisabled.Location = New System.Drawing.Point(3, 318)
        Me.chkDisabled.Name = "chkDisabled"
        Me.chkDisabled.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.chkDisabled.Size = New System.Drawing.Size(91, 19)
        Me.chkDisabled.TabIndex = 11
        Me.chkDisabled.Text = "Disabled"
        Me.chkDisabled.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.Location = New System.Drawing.Point(486, 316)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmRecurrencePattern
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(564, 342)
        Me.Controls.Add(Me.tlpRecurrenceMain)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRecurrencePattern"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Job Recurrence"
        Me.tlpRecurrenceMain.ResumeLayout(False)
        Me.tlpRecurrenceMain.PerformLayout()
        CType(Me.grpJobTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpJobTime.ResumeLayout(False)
        Me.grpJobTime.PerformLayout()
        Me.tlpJobTime.ResumeLayout(False)
        Me.tlpJobTime.PerformLayout()
        CType(Me.nudDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInitiate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpRecurrenceRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRecurrenceRange.ResumeLayout(False)
        Me.grpRecurrenceRange.PerformLayout()
        Me.tlpRecurrenceRange.ResumeLayout(False)
        Me.tlpRecurrenceRange.PerformLayout()
        CType(Me.nudOccurrences, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpRecurrencePattern, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRecurrencePattern.ResumeLayout(False)
        Me.tlpRecurrencePattern.ResumeLayout(False)
        Me.tlpRecurrencePattern.PerformLayout()
        CType(Me.grpPatterns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPatterns.ResumeLayout(False)
        Me.pnlYearly.ResumeLayout(False)
        Me.tlpYearly.ResumeLayout(False)
        Me.tlpYearly.PerformLayout()
        CType(Me.nudYearlyDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMonthly.ResumeLayout(False)
        Me.tlpMonthly.ResumeLayout(False)
        Me.tlpMonthly.PerformLayout()
        CType(Me.nudMonthlyDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMonthlyDayMonths1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMonthlyDayMonths2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWeekly.ResumeLayout(False)
        Me.tlpWeekly.ResumeLayout(False)
        Me.tlpWeekly.PerformLayout()
        CType(Me.nudWeeksOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDaily.ResumeLayout(False)
        Me.tlpDaily.ResumeLayout(False)
        Me.tlpDaily.PerformLayout()
        CType(Me.nudEveryDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpRecurrenceMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents grpJobTime As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents grpRecurrenceRange As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpJobTime As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblRequiredTime As System.Windows.Forms.Label
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents lblInitiate As System.Windows.Forms.Label
    Friend WithEvents ttRecurrence As System.Windows.Forms.ToolTip
    Friend WithEvents nudDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudInitiate As System.Windows.Forms.NumericUpDown
    Friend WithEvents dtpRequiredTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents tlpRecurrenceRange As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents nudOccurrences As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOccurences As System.Windows.Forms.Label
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents rdoNoEndDate As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEndAfter As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEndDate As System.Windows.Forms.RadioButton
    Friend WithEvents chkDisabled As System.Windows.Forms.CheckBox
    Friend WithEvents lblNextOccurrence As System.Windows.Forms.Label
    Friend WithEvents lblLastOccurence As System.Windows.Forms.Label
    Friend WithEvents dtpNextOccurrence As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblLastOccurrenceDate As System.Windows.Forms.Label
    Friend WithEvents grpRecurrencePattern As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpRecurrencePattern As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdoYearly As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDaily As System.Windows.Forms.RadioButton
    Friend WithEvents rdoWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMonthly As System.Windows.Forms.RadioButton
    Friend WithEvents grpPatterns As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents pnlDaily As System.Windows.Forms.Panel
    Friend WithEvents tlpDaily As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdoDailyEveryDay As System.Windows.Forms.RadioButton
    Friend WithEvents nudEveryDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents rdoDailyEveryWeekday As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDailyEveryWeekendDay As System.Windows.Forms.RadioButton
    Friend WithEvents pnlWeekly As System.Windows.Forms.Panel
    Friend WithEvents tlpWeekly As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkSunday As System.Windows.Forms.CheckBox
    Friend WithEvents chkThursday As System.Windows.Forms.CheckBox
    Friend WithEvents chkMonday As System.Windows.Forms.CheckBox
    Friend WithEvents chkTuesday As System.Windows.Forms.CheckBox
    Friend WithEvents chkWednesday As System.Windows.Forms.CheckBox
    Friend WithEvents chkFriday As System.Windows.Forms.CheckBox
    Friend WithEvents chkSaturday As System.Windows.Forms.CheckBox
    Friend WithEvents lblRecurEvery As System.Windows.Forms.Label
    Friend WithEvents lblWeeksOn As System.Windows.Forms.Label
    Friend WithEvents nudWeeksOn As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlMonthly As System.Windows.Forms.Panel
    Friend WithEvents tlpMonthly As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblOfEvery1 As System.Windows.Forms.Label
    Friend WithEvents lblMonths1 As System.Windows.Forms.Label
    Friend WithEvents nudMonthlyDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents rdoMonthlyDay As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMonthlyThe As System.Windows.Forms.RadioButton
    Friend WithEvents nudMonthlyDayMonths1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboMonthlyOrdinal As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonthlyDay As System.Windows.Forms.ComboBox
    Friend WithEvents lblOfEvery2 As System.Windows.Forms.Label
    Friend WithEvents lblMonths2 As System.Windows.Forms.Label
    Friend WithEvents nudMonthlyDayMonths2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlYearly As System.Windows.Forms.Panel
    Friend WithEvents tlpYearly As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdoYearlyEvery As System.Windows.Forms.RadioButton
    Friend WithEvents rdoYearlyThe As System.Windows.Forms.RadioButton
    Friend WithEvents cboYearlyOrdinal As System.Windows.Forms.ComboBox
    Friend WithEvents cboYearlyDay As System.Windows.Forms.ComboBox
    Friend WithEvents lblYearlyOf As System.Windows.Forms.Label
    Friend WithEvents cboYearlyEveryMonth As System.Windows.Forms.ComboBox
    Friend WithEvents nudYearlyDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboYearlyTheMonth As System.Windows.Forms.ComboBox
End Class
