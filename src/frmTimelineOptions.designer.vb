<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimelineOptions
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
        Me.tlpTimelineOptions = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDefault = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.grpWorkingDefaults = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpWorkingDefaults = New System.Windows.Forms.TableLayoutPanel()
        Me.dtpStartTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpStopTime = New System.Windows.Forms.DateTimePicker()
        Me.lblWorkingHours = New System.Windows.Forms.Label()
        Me.lblWorkWeek = New System.Windows.Forms.Label()
        Me.lblStartTime = New System.Windows.Forms.Label()
        Me.lblStopTime = New System.Windows.Forms.Label()
        Me.chkSunday = New System.Windows.Forms.CheckBox()
        Me.chkMonday = New System.Windows.Forms.CheckBox()
        Me.chkTuesday = New System.Windows.Forms.CheckBox()
        Me.chkWednesday = New System.Windows.Forms.CheckBox()
        Me.chkThursday = New System.Windows.Forms.CheckBox()
        Me.chkFriday = New System.Windows.Forms.CheckBox()
        Me.chkSaturday = New System.Windows.Forms.CheckBox()
        Me.lblFirstDayOfWeek = New System.Windows.Forms.Label()
        Me.cboFirstDayOfWeek = New System.Windows.Forms.ComboBox()
        Me.chkHighlightOnCurrentTime = New System.Windows.Forms.CheckBox()
        Me.grpTimelineDefaults = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpTimelineDefaults = New System.Windows.Forms.TableLayoutPanel()
        Me.chkSetAsDefaultView = New System.Windows.Forms.CheckBox()
        Me.lblIntervalMinutes = New System.Windows.Forms.Label()
        Me.cboTimelineMinutes = New System.Windows.Forms.ComboBox()
        Me.cboTimelineSize = New System.Windows.Forms.ComboBox()
        Me.lblIntervalSize = New System.Windows.Forms.Label()
        Me.cboTimelineFormat = New System.Windows.Forms.ComboBox()
        Me.lblTimeFormat = New System.Windows.Forms.Label()
        Me.lblItemLayout = New System.Windows.Forms.Label()
        Me.lblItemDescription = New System.Windows.Forms.Label()
        Me.cboTimelineLayout = New System.Windows.Forms.ComboBox()
        Me.cboTimelineItemTextField = New System.Windows.Forms.ComboBox()
        Me.lblEditableStatus = New System.Windows.Forms.Label()
        Me.lblExcludedStatus = New System.Windows.Forms.Label()
        Me.clbEditableStatus = New System.Windows.Forms.CheckedListBox()
        Me.clbExcludedStatus = New System.Windows.Forms.CheckedListBox()
        Me.tlpTimelineOptions.SuspendLayout()
        CType(Me.grpWorkingDefaults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWorkingDefaults.SuspendLayout()
        Me.tlpWorkingDefaults.SuspendLayout()
        CType(Me.grpTimelineDefaults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTimelineDefaults.SuspendLayout()
        Me.tlpTimelineDefaults.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpTimelineOptions
        '
        Me.tlpTimelineOptions.AutoSize = True
        Me.tlpTimelineOptions.ColumnCount = 3
        Me.tlpTimelineOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTimelineOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpTimelineOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpTimelineOptions.Controls.Add(Me.btnDefault, 2, 2)
        Me.tlpTimelineOptions.Controls.Add(Me.btnCancel, 1, 2)
        Me.tlpTimelineOptions.Controls.Add(Me.btnOK, 0, 2)
        Me.tlpTimelineOptions.Controls.Add(Me.grpWorkingDefaults, 0, 0)
        Me.tlpTimelineOptions.Controls.Add(Me.grpTimelineDefaults, 0, 1)
        Me.tlpTimelineOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTimelineOptions.Location = New System.Drawing.Point(0, 0)
        Me.tlpTimelineOptions.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpTimelineOptions.Name = "tlpTimelineOptions"
        Me.tlpTimelineOptions.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpTimelineOptions.RowCount = 3
        Me.tlpTimelineOptions.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineOptions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTimelineOptions.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineOptions.Size = New System.Drawing.Size(469, 604)
        Me.tlpTimelineOptions.TabIndex = 0
        '
        'btnDefault
        '
        Me.btnDefault.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnDefault.Location = New System.Drawing.Point(386, 573)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(75, 23)
        Me.btnDefault.TabIndex = 3
        Me.btnDefault.Text = "Default"
        Me.btnDefault.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(305, 573)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(224, 573)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'grpWorkingDefaults
        '
        Me.tlpTimelineOptions.SetColumnSpan(Me.grpWorkingDefaults, 3)
        Me.grpWorkingDefaults.Controls.Add(Me.tlpWorkingDefaults)
        Me.grpWorkingDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpWorkingDefaults.Image = My.Resources.Resources.calendar
        Me.grpWorkingDefaults.Location = New System.Drawing.Point(8, 8)
        Me.grpWorkingDefaults.Name = "grpWorkingDefaults"
        Me.grpWorkingDefaults.Size = New System.Drawing.Size(453, 222)
        Me.grpWorkingDefaults.TabIndex = 0
        Me.grpWorkingDefaults.Text = "Working Defaults"
        '
        'tlpWorkingDefaults
        '
        Me.tlpWorkingDefaults.AutoSize = True
        Me.tlpWorkingDefaults.ColumnCount = 7
        Me.tlpWorkingDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpWorkingDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWorkingDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpWorkingDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWorkingDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpWorkingDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWorkingDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWorkingDefaults.Controls.Add(Me.dtpStartTime, 3, 0)
        Me.tlpWorkingDefaults.Controls.Add(Me.dtpStopTime, 3, 1)
        Me.tlpWorkingDefaults.Controls.Add(Me.lblWorkingHours, 0, 0)
        Me.tlpWorkingDefaults.Controls.Add(Me.lblWorkWeek, 0, 2)
        Me.tlpWorkingDefaults.Controls.Add(Me.lblStartTime, 2, 0)
        Me.tlpWorkingDefaults.Controls.Add(Me.lblStopTime, 2, 1)
        Me.tlpWorkingDefaults.Controls.Add(Me.chkSunday, 2, 2)
        Me.tlpWorkingDefaults.Controls.Add(Me.chkMonday, 4, 2)
        Me.tlpWorkingDefaults.Controls.Add(Me.chkTuesday, 6, 2)
        Me.tlpWorkingDefaults.Controls.Add(Me.chkWednesday, 2, 3)
        Me.tlpWorkingDefaults.Controls.Add(Me.chkThursday, 4, 3)
        Me.tlpWorkingDefaults.Controls.Add(Me.chkFriday, 6, 3)
        Me.tlpWorkingDefaults.Controls.Add(Me.chkSaturday, 2, 4)
        Me.tlpWorkingDefaults.Controls.Add(Me.lblFirstDayOfWeek, 0, 5)
        Me.tlpWorkingDefaults.Controls.Add(Me.cboFirstDayOfWeek, 2, 5)
        Me.tlpWorkingDefaults.Controls.Add(Me.chkHighlightOnCurrentTime, 0, 6)
        Me.tlpWorkingDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWorkingDefaults.Location = New System.Drawing.Point(3, 19)
        Me.tlpWorkingDefaults.Name = "tlpWorkingDefaults"
        Me.tlpWorkingDefaults.Padding = New System.Windows.Forms.Padding(20, 0, 10, 0)
        Me.tlpWorkingDefaults.RowCount = 8
        Me.tlpWorkingDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpWorkingDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpWorkingDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpWorkingDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpWorkingDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpWorkingDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpWorkingDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpWorkingDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWorkingDefaults.Size = New System.Drawing.Size(447, 200)
        Me.tlpWorkingDefaults.TabIndex = 0
        '
        'dtpStartTime
        '
        Me.dtpStartTime.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpWorkingDefaults.SetColumnSpan(Me.dtpStartTime, 2)
        Me.dtpStartTime.CustomFormat = "HH:mm"
        Me.dtpStartTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartTime.Location = New System.Drawing.Point(240, 3)
        Me.dtpStartTime.Name = "dtpStartTime"
        Me.dtpStartTime.ShowUpDown = True
        Me.dtpStartTime.Size = New System.Drawing.Size(66, 23)
        Me.dtpStartTime.TabIndex = 2
        Me.dtpStartTime.Value = New Date(2016, 12, 15, 7, 0, 0, 0)
        '
        'dtpStopTime
        '
        Me.dtpStopTime.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpWorkingDefaults.SetColumnSpan(Me.dtpStopTime, 2)
        Me.dtpStopTime.CustomFormat = "HH:mm"
        Me.dtpStopTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStopTime.Location = New System.Drawing.Point(240, 32)
        Me.dtpStopTime.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.dtpStopTime.Name = "dtpStopTime"
        Me.dtpStopTime.ShowUpDown = True
        Me.dtpStopTime.Size = New System.Drawing.Size(66, 23)
        Me.dtpStopTime.TabIndex = 4
        Me.dtpStopTime.Value = New Date(2016, 12, 15, 17, 30, 0, 0)
        '
        'lblWorkingHours
        '
        Me.lblWorkingHours.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWorkingHours.AutoSize = True
        Me.lblWorkingHours.Location = New System.Drawing.Point(23, 7)
        Me.lblWorkingHours.Name = "lblWorkingHours"
        Me.lblWorkingHours.Size = New System.Drawing.Size(98, 15)
        Me.lblWorkingHours.TabIndex = 0
        Me.lblWorkingHours.Text = "Working Hours"
        '
        'lblWorkWeek
        '
        Me.lblWorkWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWorkWeek.AutoSize = True
        Me.lblWorkWeek.Location = New System.Drawing.Point(23, 67)
        Me.lblWorkWeek.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblWorkWeek.Name = "lblWorkWeek"
        Me.lblWorkWeek.Size = New System.Drawing.Size(98, 15)
        Me.lblWorkWeek.TabIndex = 5
        Me.lblWorkWeek.Text = "Work Week"
        '
        'lblStartTime
        '
        Me.lblStartTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStartTime.AutoSize = True
        Me.lblStartTime.Location = New System.Drawing.Point(147, 7)
        Me.lblStartTime.Name = "lblStartTime"
        Me.lblStartTime.Size = New System.Drawing.Size(87, 15)
        Me.lblStartTime.TabIndex = 1
        Me.lblStartTime.Text = "Start"
        '
        'lblStopTime
        '
        Me.lblStopTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStopTime.AutoSize = True
        Me.lblStopTime.Location = New System.Drawing.Point(147, 37)
        Me.lblStopTime.Name = "lblStopTime"
        Me.lblStopTime.Size = New System.Drawing.Size(87, 15)
        Me.lblStopTime.TabIndex = 3
        Me.lblStopTime.Text = "Stop"
        '
        'chkSunday
        '
        Me.chkSunday.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSunday.AutoSize = True
        Me.chkSunday.Location = New System.Drawing.Point(147, 63)
        Me.chkSunday.Name = "chkSunday"
        Me.chkSunday.Size = New System.Drawing.Size(87, 19)
        Me.chkSunday.TabIndex = 6
        Me.chkSunday.Tag = "1"
        Me.chkSunday.Text = "Sunday"
        Me.chkSunday.UseVisualStyleBackColor = True
        '
        'chkMonday
        '
        Me.chkMonday.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMonday.AutoSize = True
        Me.chkMonday.Location = New System.Drawing.Point(260, 63)
        Me.chkMonday.Name = "chkMonday"
        Me.chkMonday.Size = New System.Drawing.Size(75, 19)
        Me.chkMonday.TabIndex = 7
        Me.chkMonday.Tag = "2"
        Me.chkMonday.Text = "Monday"
        Me.chkMonday.UseVisualStyleBackColor = True
        '
        'chkTuesday
        '
        Me.chkTuesday.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkTuesday.AutoSize = True
        Me.chkTuesday.Location = New System.Drawing.Point(361, 63)
        Me.chkTuesday.Name = "chkTuesday"
        Me.chkTuesday.Size = New System.Drawing.Size(73, 19)
        Me.chkTuesday.TabIndex = 8
        Me.chkTuesday.Tag = "4"
        Me.chkTuesday.Text = "Tuesday"
        Me.chkTuesday.UseVisualStyleBackColor = True
        '
        'chkWednesday
        '
        Me.chkWednesday.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkWednesday.AutoSize = True
        Me.chkWednesday.Location = New System.Drawing.Point(147, 88)
        Me.chkWednesday.Name = "chkWednesday"
        Me.chkWednesday.Size = New System.Drawing.Size(87, 19)
        Me.chkWednesday.TabIndex = 9
        Me.chkWednesday.Tag = "8"
        Me.chkWednesday.Text = "Wednesday"
        Me.chkWednesday.UseVisualStyleBackColor = True
        '
        'chkThursday
        '
        Me.chkThursday.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkThursday.AutoSize = True
        Me.chkThursday.Location = New System.Drawing.Point(260, 88)
        Me.chkThursday.Name = "chkThursday"
        Me.chkThursday.Size = New System.Drawing.Size(75, 19)
        Me.chkThursday.TabIndex = 10
        Me.chkThursday.Tag = "16"
        Me.chkThursday.Text = "Thursday"
        Me.chkThursday.UseVisualStyleBackColor = True
        '
        'chkFriday
        '
        Me.chkFriday.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFriday.AutoSize = True
        Me.chkFriday.Location = New System.Drawing.Point(361, 88)
        Me.chkFriday.Name = "chkFriday"
        Me.chkFriday.Size = New System.Drawing.Size(73, 19)
        Me.chkFriday.TabIndex = 11
        Me.chkFriday.Tag = "32"
        Me.chkFriday.Text = "Friday"
        Me.chkFriday.UseVisualStyleBackColor = True
        '
        'chkSaturday
        '
        Me.chkSaturday.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSaturday.AutoSize = True
        Me.chkSaturday.Location = New System.Drawing.Point(147, 113)
        Me.chkSaturday.Name = "chkSaturday"
        Me.chkSaturday.Size = New System.Drawing.Size(87, 19)
        Me.chkSaturday.TabIndex = 12
        Me.chkSaturday.Tag = "64"
        Me.chkSaturday.Text = "Saturday"
        Me.chkSaturday.UseVisualStyleBackColor = True
        '
        'lblFirstDayOfWeek
        '
        Me.lblFirstDayOfWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstDayOfWeek.AutoSize = True
        Me.lblFirstDayOfWeek.Location = New System.Drawing.Point(23, 146)
        Me.lblFirstDayOfWeek.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblFirstDayOfWeek.Name = "lblFirstDayOfWeek"
        Me.lblFirstDayOfWeek.Size = New System.Drawing.Size(98, 15)
        Me.lblFirstDayOfWeek.TabIndex = 13
        Me.lblFirstDayOfWeek.Text = "First Day of Week"
        '
        'cboFirstDayOfWeek
        '
        Me.cboFirstDayOfWeek.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpWorkingDefaults.SetColumnSpan(Me.cboFirstDayOfWeek, 3)
        Me.cboFirstDayOfWeek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFirstDayOfWeek.FormattingEnabled = True
        Me.cboFirstDayOfWeek.Location = New System.Drawing.Point(147, 140)
        Me.cboFirstDayOfWeek.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboFirstDayOfWeek.Name = "cboFirstDayOfWeek"
        Me.cboFirstDayOfWeek.Size = New System.Drawing.Size(159, 23)
        Me.cboFirstDayOfWeek.TabIndex = 14
        '
        'chkHighlightOnCurrentTime
        '
        Me.chkHighlightOnCurrentTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHighlightOnCurrentTime.AutoSize = True
        Me.tlpWorkingDefaults.SetColumnSpan(Me.chkHighlightOnCurrentTime, 4)
        Me.chkHighlightOnCurrentTime.Location = New System.Drawing.Point(23, 173)
        Me.chkHighlightOnCurrentTime.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.chkHighlightOnCurrentTime.Name = "chkHighlightOnCurrentTime"
        Me.chkHighlightOnCurrentTime.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHighlightOnCurrentTime.Size = New System.Drawing.Size(231, 19)
        Me.chkHighlightOnCurrentTime.TabIndex = 15
        Me.chkHighlightOnCurrentTime.Text = "Highlight on Current Time"
        Me.chkHighlightOnCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHighlightOnCurrentTime.UseVisualStyleBackColor = True
        '
        'grpTimelineDefaults
        '
        Me.tlpTimelineOptions.SetColumnSpan(Me.grpTimelineDefaults, 3)
        Me.grpTimelineDefaults.Controls.Add(Me.tlpTimelineDefaults)
        Me.grpTimelineDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpTimelineDefaults.Image = My.Resources.Resources.node_tree
        Me.grpTimelineDefaults.Location = New System.Drawing.Point(8, 236)
        Me.grpTimelineDefaults.Name = "grpTimelineDefaults"
        Me.grpTimelineDefaults.Size = New System.Drawing.Size(453, 331)
        Me.grpTimelineDefaults.TabIndex = 0
        Me.grpTimelineDefaults.Text = "Timeline Defaults"
        '
        'tlpTimelineDefaults
        '
        Me.tlpTimelineDefaults.AutoSize = True
        Me.tlpTimelineDefaults.ColumnCount = 7
        Me.tlpTimelineDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpTimelineDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpTimelineDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpTimelineDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpTimelineDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpTimelineDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpTimelineDefaults.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpTimelineDefaults.Controls.Add(Me.chkSetAsDefaultView, 0, 0)
        Me.tlpTimelineDefaults.Controls.Add(Me.lblIntervalMinutes, 0, 1)
        Me.tlpTimelineDefaults.Controls.Add(Me.cboTimelineMinutes, 2, 1)
        Me.tlpTimelineDefaults.Controls.Add(Me.cboTimelineSize, 2, 2)
        Me.tlpTimelineDefaults.Controls.Add(Me.lblIntervalSize, 0, 2)
        Me.tlpTimelineDefaults.Controls.Add(Me.cboTimelineFormat, 2, 3)
        Me.tlpTimelineDefaults.Controls.Add(Me.lblTimeFormat, 0, 3)
        Me.tlpTimelineDefaults.Controls.Add(Me.lblItemLayout, 0, 4)
        Me.tlpTimelineDefaults.Controls.Add(Me.lblItemDescription, 0, 5)
        Me.tlpTimelineDefaults.Controls.Add(Me.cboTimelineLayout, 2, 4)
        Me.tlpTimelineDefaults.Controls.Add(Me.cboTimelineItemTextField, 2, 5)
        Me.tlpTimelineDefaults.Controls.Add(Me.clbEditableStatus, 2, 6)
        Me.tlpTimelineDefaults.Controls.Add(Me.clbExcludedStatus, 2, 9)
        Me.tlpTimelineDefaults.Controls.Add(Me.lblEditableStatus, 0, 6)
        Me.tlpTimelineDefaults.Controls.Add(Me.lblExcludedStatus, 0, 9)
        Me.tlpTimelineDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTimelineDefaults.Location = New System.Drawing.Point(3, 19)
        Me.tlpTimelineDefaults.Name = "tlpTimelineDefaults"
        Me.tlpTimelineDefaults.Padding = New System.Windows.Forms.Padding(20, 5, 10, 0)
        Me.tlpTimelineDefaults.RowCount = 13
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpTimelineDefaults.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpTimelineDefaults.Size = New System.Drawing.Size(447, 309)
        Me.tlpTimelineDefaults.TabIndex = 0
        '
        'chkSetAsDefaultView
        '
        Me.chkSetAsDefaultView.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkSetAsDefaultView.AutoSize = True
        Me.tlpTimelineDefaults.SetColumnSpan(Me.chkSetAsDefaultView, 5)
        Me.chkSetAsDefaultView.Location = New System.Drawing.Point(23, 8)
        Me.chkSetAsDefaultView.Name = "chkSetAsDefaultView"
        Me.chkSetAsDefaultView.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSetAsDefaultView.Size = New System.Drawing.Size(231, 19)
        Me.chkSetAsDefaultView.TabIndex = 0
        Me.chkSetAsDefaultView.Text = "Set Timeline as Dispatcher default view"
        Me.chkSetAsDefaultView.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSetAsDefaultView.UseVisualStyleBackColor = True
        '
        'lblIntervalMinutes
        '
        Me.lblIntervalMinutes.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIntervalMinutes.AutoSize = True
        Me.lblIntervalMinutes.Location = New System.Drawing.Point(23, 37)
        Me.lblIntervalMinutes.Name = "lblIntervalMinutes"
        Me.lblIntervalMinutes.Size = New System.Drawing.Size(100, 15)
        Me.lblIntervalMinutes.TabIndex = 1
        Me.lblIntervalMinutes.Text = "Interval (minutes)"
        '
        'cboTimelineMinutes
        '
        Me.cboTimelineMinutes.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTimelineMinutes.FormattingEnabled = True
        Me.cboTimelineMinutes.Location = New System.Drawing.Point(149, 33)
        Me.cboTimelineMinutes.Name = "cboTimelineMinutes"
        Me.cboTimelineMinutes.Size = New System.Drawing.Size(77, 23)
        Me.cboTimelineMinutes.TabIndex = 2
        Me.cboTimelineMinutes.Tag = ""
        '
        'cboTimelineSize
        '
        Me.cboTimelineSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTimelineSize.FormattingEnabled = True
        Me.cboTimelineSize.Location = New System.Drawing.Point(149, 62)
        Me.cboTimelineSize.Name = "cboTimelineSize"
        Me.cboTimelineSize.Size = New System.Drawing.Size(77, 23)
        Me.cboTimelineSize.TabIndex = 4
        Me.cboTimelineSize.Tag = ""
        '
        'lblIntervalSize
        '
        Me.lblIntervalSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIntervalSize.AutoSize = True
        Me.lblIntervalSize.Location = New System.Drawing.Point(23, 66)
        Me.lblIntervalSize.Name = "lblIntervalSize"
        Me.lblIntervalSize.Size = New System.Drawing.Size(100, 15)
        Me.lblIntervalSize.TabIndex = 3
        Me.lblIntervalSize.Text = "Interval Size"
        '
        'cboTimelineFormat
        '
        Me.cboTimelineFormat.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTimelineFormat.FormattingEnabled = True
        Me.cboTimelineFormat.Items.AddRange(New Object() {"HH:mm", "h:mm tt", "hh:mm tt", "H:mm"})
        Me.cboTimelineFormat.Location = New System.Drawing.Point(149, 91)
        Me.cboTimelineFormat.Name = "cboTimelineFormat"
        Me.cboTimelineFormat.Size = New System.Drawing.Size(77, 23)
        Me.cboTimelineFormat.TabIndex = 6
        Me.cboTimelineFormat.Tag = ""
        '
        'lblTimeFormat
        '
        Me.lblTimeFormat.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTimeFormat.AutoSize = True
        Me.lblTimeFormat.Location = New System.Drawing.Point(23, 95)
        Me.lblTimeFormat.Name = "lblTimeFormat"
        Me.lblTimeFormat.Size = New System.Drawing.Size(100, 15)
        Me.lblTimeFormat.TabIndex = 5
        Me.lblTimeFormat.Text = "Time Format"
        '
        'lblItemLayout
        '
        Me.lblItemLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblItemLayout.AutoSize = True
        Me.lblItemLayout.Location = New System.Drawing.Point(23, 124)
        Me.lblItemLayout.Name = "lblItemLayout"
        Me.lblItemLayout.Size = New System.Drawing.Size(100, 15)
        Me.lblItemLayout.TabIndex = 7
        Me.lblItemLayout.Text = "Item Layout"
        '
        'lblItemDescription
        '
        Me.lblItemDescription.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblItemDescription.AutoSize = True
        Me.lblItemDescription.Location = New System.Drawing.Point(23, 153)
        Me.lblItemDescription.Name = "lblItemDescription"
        Me.lblItemDescription.Size = New System.Drawing.Size(100, 15)
        Me.lblItemDescription.TabIndex = 9
        Me.lblItemDescription.Text = "Item Description"
        '
        'cboTimelineLayout
        '
        Me.cboTimelineLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpTimelineDefaults.SetColumnSpan(Me.cboTimelineLayout, 3)
        Me.cboTimelineLayout.FormattingEnabled = True
        Me.cboTimelineLayout.Location = New System.Drawing.Point(149, 120)
        Me.cboTimelineLayout.Name = "cboTimelineLayout"
        Me.cboTimelineLayout.Size = New System.Drawing.Size(180, 23)
        Me.cboTimelineLayout.TabIndex = 8
        '
        'cboTimelineItemTextField
        '
        Me.cboTimelineItemTextField.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpTimelineDefaults.SetColumnSpan(Me.cboTimelineItemTextField, 3)
        Me.cboTimelineItemTextField.FormattingEnabled = True
        Me.cboTimelineItemTextField.Location = New System.Drawing.Point(149, 149)
        Me.cboTimelineItemTextField.Name = "cboTimelineItemTextField"
        Me.cboTimelineItemTextField.Size = New System.Drawing.Size(180, 23)
        Me.cboTimelineItemTextField.TabIndex = 10
        '
        'lblEditableStatus
        '
        Me.lblEditableStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEditableStatus.AutoSize = True
        Me.lblEditableStatus.Location = New System.Drawing.Point(23, 180)
        Me.lblEditableStatus.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblEditableStatus.Name = "lblEditableStatus"
        Me.lblEditableStatus.Size = New System.Drawing.Size(100, 15)
        Me.lblEditableStatus.TabIndex = 11
        Me.lblEditableStatus.Text = "Editable Status"
        '
        'lblExcludedStatus
        '
        Me.lblExcludedStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExcludedStatus.AutoSize = True
        Me.lblExcludedStatus.Location = New System.Drawing.Point(23, 247)
        Me.lblExcludedStatus.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblExcludedStatus.Name = "lblExcludedStatus"
        Me.lblExcludedStatus.Size = New System.Drawing.Size(100, 15)
        Me.lblExcludedStatus.TabIndex = 13
        Me.lblExcludedStatus.Text = "Excluded Status"
        '
        'clbEditableStatus
        '
        Me.clbEditableStatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clbEditableStatus.CheckOnClick = True
        Me.tlpTimelineDefaults.SetColumnSpan(Me.clbEditableStatus, 3)
        Me.clbEditableStatus.FormattingEnabled = True
        Me.clbEditableStatus.IntegralHeight = False
        Me.clbEditableStatus.Location = New System.Drawing.Point(149, 178)
        Me.clbEditableStatus.Name = "clbEditableStatus"
        Me.tlpTimelineDefaults.SetRowSpan(Me.clbEditableStatus, 3)
        Me.clbEditableStatus.Size = New System.Drawing.Size(180, 61)
        Me.clbEditableStatus.TabIndex = 12
        '
        'clbExcludedStatus
        '
        Me.clbExcludedStatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clbExcludedStatus.CheckOnClick = True
        Me.tlpTimelineDefaults.SetColumnSpan(Me.clbExcludedStatus, 3)
        Me.clbExcludedStatus.FormattingEnabled = True
        Me.clbExcludedStatus.IntegralHeight = False
        Me.clbExcludedStatus.Location = New System.Drawing.Point(149, 245)
        Me.clbExcludedStatus.Name = "clbExcludedStatus"
        Me.tlpTimelineDefaults.SetRowSpan(Me.clbExcludedStatus, 3)
        Me.clbExcludedStatus.Size = New System.Drawing.Size(180, 61)
        Me.clbExcludedStatus.TabIndex = 14
        '
        'frmTimelineOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(469, 604)
        Me.Controls.Add(Me.tlpTimelineOptions)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTimelineOptions"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Timeline Options"
        Me.tlpTimelineOptions.ResumeLayout(False)
        CType(Me.grpWorkingDefaults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWorkingDefaults.ResumeLayout(False)
        Me.grpWorkingDefaults.PerformLayout()
        Me.tlpWorkingDefaults.ResumeLayout(False)
        Me.tlpWorkingDefaults.PerformLayout()
        CType(Me.grpTimelineDefaults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTimelineDefaults.ResumeLayout(False)
        Me.grpTimelineDefaults.PerformLayout()
        Me.tlpTimelineDefaults.ResumeLayout(False)
        Me.tlpTimelineDefaults.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpTimelineOptions As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents grpWorkingDefaults As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents grpTimelineDefaults As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpWorkingDefaults As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpTimelineDefaults As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblWorkingHours As System.Windows.Forms.Label
    Friend WithEvents lblStartTime As System.Windows.Forms.Label
    Friend WithEvents lblStopTime As System.Windows.Forms.Label
    Friend WithEvents dtpStartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpStopTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblWorkWeek As System.Windows.Forms.Label
    Friend WithEvents chkSunday As System.Windows.Forms.CheckBox
    Friend WithEvents chkMonday As System.Windows.Forms.CheckBox
    Friend WithEvents chkTuesday As System.Windows.Forms.CheckBox
    Friend WithEvents chkWednesday As System.Windows.Forms.CheckBox
    Friend WithEvents chkThursday As System.Windows.Forms.CheckBox
    Friend WithEvents chkFriday As System.Windows.Forms.CheckBox
    Friend WithEvents chkSaturday As System.Windows.Forms.CheckBox
    Friend WithEvents lblFirstDayOfWeek As System.Windows.Forms.Label
    Friend WithEvents cboFirstDayOfWeek As System.Windows.Forms.ComboBox
    Friend WithEvents chkHighlightOnCurrentTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetAsDefaultView As System.Windows.Forms.CheckBox
    Friend WithEvents lblIntervalMinutes As System.Windows.Forms.Label
    Friend WithEvents cboTimelineMinutes As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimelineSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblIntervalSize As System.Windows.Forms.Label
    Friend WithEvents cboTimelineFormat As System.Windows.Forms.ComboBox
    Friend WithEvents lblTimeFormat As System.Windows.Forms.Label
    Friend WithEvents lblItemLayout As System.Windows.Forms.Label
    Friend WithEvents lblItemDescription As System.Windows.Forms.Label
    Friend WithEvents cboTimelineLayout As System.Windows.Forms.ComboBox
    Friend WithEvents cboTimelineItemTextField As System.Windows.Forms.ComboBox
    Friend WithEvents lblEditableStatus As System.Windows.Forms.Label
    Friend WithEvents lblExcludedStatus As System.Windows.Forms.Label
    Friend WithEvents clbEditableStatus As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbExcludedStatus As System.Windows.Forms.CheckedListBox
End Class
