<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Me.tlpOptions = New System.Windows.Forms.TableLayoutPanel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tcOptions = New System.Windows.Forms.TabControl()
        Me.tabGeneral = New System.Windows.Forms.TabPage()
        Me.grpGeneral = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpGeneral = New System.Windows.Forms.TableLayoutPanel()
        Me.chkDisplayVehicleList = New System.Windows.Forms.CheckBox()
        Me.chkDisplayJobTypeList = New System.Windows.Forms.CheckBox()
        Me.chkUsePaymentByDDL = New System.Windows.Forms.CheckBox()
        Me.chkUseFromClientDDL = New System.Windows.Forms.CheckBox()
        Me.chkUseToClientDDL = New System.Windows.Forms.CheckBox()
        Me.chkCalcDispatchTime = New System.Windows.Forms.CheckBox()
        Me.chkCalcRequiredTime = New System.Windows.Forms.CheckBox()
        Me.chkJobResponseTime = New System.Windows.Forms.CheckBox()
        Me.chkCalcJobCost = New System.Windows.Forms.CheckBox()
        Me.chkShowAccountWarning = New System.Windows.Forms.CheckBox()
        Me.lblJobDuration = New System.Windows.Forms.Label()
        Me.nudJobDurationMins = New System.Windows.Forms.NumericUpDown()
        Me.lblJobDurationMins = New System.Windows.Forms.Label()
        Me.tabAddresses = New System.Windows.Forms.TabPage()
        Me.grpAddresses = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpAddresses = New System.Windows.Forms.TableLayoutPanel()
        Me.lblDefaultPaymentBy = New System.Windows.Forms.Label()
        Me.lblDefaultSiteAddress = New System.Windows.Forms.Label()
        Me.lblDefaultZone = New System.Windows.Forms.Label()
        Me.lblDefaultSuburbLeadtime = New System.Windows.Forms.Label()
        Me.chkCopyClients = New System.Windows.Forms.CheckBox()
        Me.cboDefaultPaymentBy = New System.Windows.Forms.ComboBox()
        Me.cboDefaultSiteAddress = New System.Windows.Forms.ComboBox()
        Me.cboDefaultZone = New System.Windows.Forms.ComboBox()
        Me.cboDefaultSuburbLeadtime = New System.Windows.Forms.ComboBox()
        Me.tabEscalation = New System.Windows.Forms.TabPage()
        Me.grpEscalation = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpEscalation = New System.Windows.Forms.TableLayoutPanel()
        Me.lblApplyEscalationToStatus = New System.Windows.Forms.Label()
        Me.cboApplyEscalationToStatus = New System.Windows.Forms.ComboBox()
        Me.chkUseRequiredEscalation = New System.Windows.Forms.CheckBox()
        Me.chkUseDispatchEscalation = New System.Windows.Forms.CheckBox()
        Me.chkShowFlashingJobAlert = New System.Windows.Forms.CheckBox()
        Me.lblFirstWarning = New System.Windows.Forms.Label()
        Me.lblSecondWarning = New System.Windows.Forms.Label()
        Me.lblThirdWarning = New System.Windows.Forms.Label()
        Me.lblFinalWarning = New System.Windows.Forms.Label()
        Me.nudFirstWarning = New System.Windows.Forms.NumericUpDown()
        Me.nudSecondWarning = New System.Windows.Forms.NumericUpDown()
        Me.nudThirdWarning = New System.Windows.Forms.NumericUpDown()
        Me.nudFinalWarning = New System.Windows.Forms.NumericUpDown()
        Me.lblFinalWarningMins = New System.Windows.Forms.Label()
        Me.lblThirdWarningMins = New System.Windows.Forms.Label()
        Me.lblSecondWarningMins = New System.Windows.Forms.Label()
        Me.lblFirstWarningMins = New System.Windows.Forms.Label()
        Me.tabOther = New System.Windows.Forms.TabPage()
        Me.tlpOther = New System.Windows.Forms.TableLayoutPanel()
        Me.grpDatabaseLocation = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpDatabaseLocation = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSelectDatabaseLocation = New System.Windows.Forms.Button()
        Me.lblDatabaseLocation = New System.Windows.Forms.Label()
        Me.grpAdminCredentials = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpAdminCredentials = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAdminPassword = New System.Windows.Forms.Label()
        Me.chkPasswordProtectClients = New System.Windows.Forms.CheckBox()
        Me.txtAdminPassword = New System.Windows.Forms.TextBox()
        Me.grpGridFonts = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpSetGridFont = New System.Windows.Forms.TableLayoutPanel()
        Me.lblGridRowFont = New System.Windows.Forms.Label()
        Me.btnChooseHeaderFont = New System.Windows.Forms.Button()
        Me.btnChooseRowFont = New System.Windows.Forms.Button()
        Me.lblGridHeaderFont = New System.Windows.Forms.Label()
        Me.btnResetFont = New System.Windows.Forms.Button()
        Me.tabLocalSettings = New System.Windows.Forms.TabPage()
        Me.grpLocalSettings = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpLocalSettings = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAutoUpdateFileLocation = New System.Windows.Forms.Label()
        Me.lblLastAutoUpdateVersion = New System.Windows.Forms.Label()
        Me.nudLastAutoUpdateVersion = New System.Windows.Forms.NumericUpDown()
        Me.txtAutoUpdateFileLocation = New System.Windows.Forms.TextBox()
        Me.cboDefaultEmailAddress = New System.Windows.Forms.ComboBox()
        Me.lblDefaultEmailAddress = New System.Windows.Forms.Label()
        Me.tlpOptions.SuspendLayout()
        Me.tcOptions.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.grpGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGeneral.SuspendLayout()
        Me.tlpGeneral.SuspendLayout()
        CType(Me.nudJobDurationMins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAddresses.SuspendLayout()
        CType(Me.grpAddresses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAddresses.SuspendLayout()
        Me.tlpAddresses.SuspendLayout()
        Me.tabEscalation.SuspendLayout()
        CType(Me.grpEscalation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEscalation.SuspendLayout()
        Me.tlpEscalation.SuspendLayout()
        CType(Me.nudFirstWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSecondWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudThirdWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFinalWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOther.SuspendLayout()
        Me.tlpOther.SuspendLayout()
        CType(Me.grpDatabaseLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDatabaseLocation.SuspendLayout()
        Me.tlpDatabaseLocation.SuspendLayout()
        CType(Me.grpAdminCredentials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdminCredentials.SuspendLayout()
        Me.tlpAdminCredentials.SuspendLayout()
        CType(Me.grpGridFonts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGridFonts.SuspendLayout()
        Me.tlpSetGridFont.SuspendLayout()
        Me.tabLocalSettings.SuspendLayout()
        CType(Me.grpLocalSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLocalSettings.SuspendLayout()
        Me.tlpLocalSettings.SuspendLayout()
        CType(Me.nudLastAutoUpdateVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpOptions
        '
        Me.tlpOptions.AutoSize = True
        Me.tlpOptions.ColumnCount = 2
        Me.tlpOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpOptions.Controls.Add(Me.btnClose, 1, 1)
        Me.tlpOptions.Controls.Add(Me.tcOptions, 0, 0)
        Me.tlpOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpOptions.Location = New System.Drawing.Point(0, 0)
        Me.tlpOptions.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpOptions.Name = "tlpOptions"
        Me.tlpOptions.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpOptions.RowCount = 2
        Me.tlpOptions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOptions.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpOptions.Size = New System.Drawing.Size(464, 392)
        Me.tlpOptions.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnClose.Location = New System.Drawing.Point(381, 361)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'tcOptions
        '
        Me.tlpOptions.SetColumnSpan(Me.tcOptions, 2)
        Me.tcOptions.Controls.Add(Me.tabGeneral)
        Me.tcOptions.Controls.Add(Me.tabAddresses)
        Me.tcOptions.Controls.Add(Me.tabEscalation)
        Me.tcOptions.Controls.Add(Me.tabOther)
        Me.tcOptions.Controls.Add(Me.tabLocalSettings)
        Me.tcOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcOptions.ItemSize = New System.Drawing.Size(80, 24)
        Me.tcOptions.Location = New System.Drawing.Point(8, 8)
        Me.tcOptions.Name = "tcOptions"
        Me.tcOptions.SelectedIndex = 0
        Me.tcOptions.Size = New System.Drawing.Size(448, 347)
        Me.tcOptions.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tcOptions.TabIndex = 0
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.grpGeneral)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 28)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeneral.Size = New System.Drawing.Size(440, 315)
        Me.tabGeneral.TabIndex = 0
        Me.tabGeneral.Text = "General"
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'grpGeneral
        '
        Me.grpGeneral.Controls.Add(Me.tlpGeneral)
        Me.grpGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGeneral.Image = My.Resources.Resources.application_form
        Me.grpGeneral.Location = New System.Drawing.Point(3, 3)
        Me.grpGeneral.Name = "grpGeneral"
        Me.grpGeneral.Size = New System.Drawing.Size(434, 309)
        Me.grpGeneral.TabIndex = 0
        Me.grpGeneral.Text = "Job Record Settings"
        '
        'tlpGeneral
        '
        Me.tlpGeneral.ColumnCount = 4
        Me.tlpGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGeneral.Controls.Add(Me.chkDisplayVehicleList, 0, 0)
        Me.tlpGeneral.Controls.Add(Me.chkDisplayJobTypeList, 0, 1)
        Me.tlpGeneral.Controls.Add(Me.chkUsePaymentByDDL, 0, 2)
        Me.tlpGeneral.Controls.Add(Me.chkUseFromClientDDL, 0, 3)
        Me.tlpGeneral.Controls.Add(Me.chkUseToClientDDL, 0, 4)
        Me.tlpGeneral.Controls.Add(Me.chkCalcDispatchTime, 0, 5)
        Me.tlpGeneral.Controls.Add(Me.chkCalcRequiredTime, 0, 6)
        Me.tlpGeneral.Controls.Add(Me.chkJobResponseTime, 0, 7)
        Me.tlpGeneral.Controls.Add(Me.chkCalcJobCost, 0, 8)
        Me.tlpGeneral.Controls.Add(Me.chkShowAccountWarning, 0, 9)
        Me.tlpGeneral.Controls.Add(Me.lblJobDuration, 0, 10)
        Me.tlpGeneral.Controls.Add(Me.nudJobDurationMins, 1, 10)
        Me.tlpGeneral.Controls.Add(Me.lblJobDurationMins, 2, 10)
        Me.tlpGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGeneral.Location = New System.Drawing.Point(3, 19)
        Me.tlpGeneral.Name = "tlpGeneral"
        Me.tlpGeneral.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.tlpGeneral.RowCount = 12
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGeneral.Size = New System.Drawing.Size(428, 287)
        Me.tlpGeneral.TabIndex = 0
        '
        'chkDisplayVehicleList
        '
        Me.chkDisplayVehicleList.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDisplayVehicleList.AutoSize = True
        Me.chkDisplayVehicleList.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkDisplayVehicleList, 2)
        Me.chkDisplayVehicleList.Location = New System.Drawing.Point(13, 3)
        Me.chkDisplayVehicleList.Name = "chkDisplayVehicleList"
        Me.chkDisplayVehicleList.Size = New System.Drawing.Size(224, 19)
        Me.chkDisplayVehicleList.TabIndex = 0
        Me.chkDisplayVehicleList.Text = "Display Vehicle List"
        Me.chkDisplayVehicleList.UseVisualStyleBackColor = True
        '
        'chkDisplayJobTypeList
        '
        Me.chkDisplayJobTypeList.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDisplayJobTypeList.AutoSize = True
        Me.chkDisplayJobTypeList.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkDisplayJobTypeList, 2)
        Me.chkDisplayJobTypeList.Location = New System.Drawing.Point(13, 28)
        Me.chkDisplayJobTypeList.Name = "chkDisplayJobTypeList"
        Me.chkDisplayJobTypeList.Size = New System.Drawing.Size(224, 19)
        Me.chkDisplayJobTypeList.TabIndex = 1
        Me.chkDisplayJobTypeList.Text = "Display Job Type List"
        Me.chkDisplayJobTypeList.UseVisualStyleBackColor = True
        '
        'chkUsePaymentByDDL
        '
        Me.chkUsePaymentByDDL.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkUsePaymentByDDL.AutoSize = True
        Me.chkUsePaymentByDDL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkUsePaymentByDDL, 2)
        Me.chkUsePaymentByDDL.Location = New System.Drawing.Point(13, 53)
        Me.chkUsePaymentByDDL.Name = "chkUsePaymentByDDL"
        Me.chkUsePaymentByDDL.Size = New System.Drawing.Size(224, 19)
        Me.chkUsePaymentByDDL.TabIndex = 2
        Me.chkUsePaymentByDDL.Text = "Use Payment By Client drop down list"
        Me.chkUsePaymentByDDL.UseVisualStyleBackColor = True
        '
        'chkUseFromClientDDL
        '
        Me.chkUseFromClientDDL.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkUseFromClientDDL.AutoSize = True
        Me.chkUseFromClientDDL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkUseFromClientDDL, 2)
        Me.chkUseFromClientDDL.Location = New System.Drawing.Point(13, 78)
        Me.chkUseFromClientDDL.Name = "chkUseFromClientDDL"
        Me.chkUseFromClientDDL.Size = New System.Drawing.Size(224, 19)
        Me.chkUseFromClientDDL.TabIndex = 3
        Me.chkUseFromClientDDL.Text = "Use From Client drop down list"
        Me.chkUseFromClientDDL.UseVisualStyleBackColor = True
        '
        'chkUseToClientDDL
        '
        Me.chkUseToClientDDL.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkUseToClientDDL.AutoSize = True
        Me.chkUseToClientDDL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkUseToClientDDL, 2)
        Me.chkUseToClientDDL.Location = New System.Drawing.Point(13, 103)
        Me.chkUseToClientDDL.Name = "chkUseToClientDDL"
        Me.chkUseToClientDDL.Size = New System.Drawing.Size(224, 19)
        Me.chkUseToClientDDL.TabIndex = 4
        Me.chkUseToClientDDL.Text = "Use To Client drop down list"
        Me.chkUseToClientDDL.UseVisualStyleBackColor = True
        '
        'chkCalcDispatchTime
        '
        Me.chkCalcDispatchTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCalcDispatchTime.AutoSize = True
        Me.chkCalcDispatchTime.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkCalcDispatchTime, 3)
        Me.chkCalcDispatchTime.Location = New System.Drawing.Point(13, 128)
        Me.chkCalcDispatchTime.Name = "chkCalcDispatchTime"
        Me.chkCalcDispatchTime.Size = New System.Drawing.Size(317, 19)
        Me.chkCalcDispatchTime.TabIndex = 5
        Me.chkCalcDispatchTime.Text = "Calculate Dispatch Time from Suburb Lead Time"
        Me.chkCalcDispatchTime.UseVisualStyleBackColor = True
        '
        'chkCalcRequiredTime
        '
        Me.chkCalcRequiredTime.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkCalcRequiredTime.AutoSize = True
        Me.chkCalcRequiredTime.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkCalcRequiredTime, 3)
        Me.chkCalcRequiredTime.Location = New System.Drawing.Point(13, 153)
        Me.chkCalcRequiredTime.Name = "chkCalcRequiredTime"
        Me.chkCalcRequiredTime.Size = New System.Drawing.Size(317, 19)
        Me.chkCalcRequiredTime.TabIndex = 6
        Me.chkCalcRequiredTime.Text = "Calculate Required Time from Job Type Response Time"
        Me.chkCalcRequiredTime.UseVisualStyleBackColor = True
        '
        'chkJobResponseTime
        '
        Me.chkJobResponseTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkJobResponseTime.AutoSize = True
        Me.chkJobResponseTime.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkJobResponseTime, 3)
        Me.chkJobResponseTime.Location = New System.Drawing.Point(13, 178)
        Me.chkJobResponseTime.Name = "chkJobResponseTime"
        Me.chkJobResponseTime.Size = New System.Drawing.Size(317, 19)
        Me.chkJobResponseTime.TabIndex = 7
        Me.chkJobResponseTime.Text = "Calculate Job Response Time"
        Me.chkJobResponseTime.UseVisualStyleBackColor = True
        '
        'chkCalcJobCost
        '
        Me.chkCalcJobCost.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCalcJobCost.AutoSize = True
        Me.chkCalcJobCost.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkCalcJobCost, 3)
        Me.chkCalcJobCost.Location = New System.Drawing.Point(13, 203)
        Me.chkCalcJobCost.Name = "chkCalcJobCost"
        Me.chkCalcJobCost.Size = New System.Drawing.Size(317, 19)
        Me.chkCalcJobCost.TabIndex = 8
        Me.chkCalcJobCost.Text = "Calculate Job Cost from Clients Special Pricing"
        Me.chkCalcJobCost.UseVisualStyleBackColor = True
        '
        'chkShowAccountWarning
        '
        Me.chkShowAccountWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowAccountWarning.AutoSize = True
        Me.chkShowAccountWarning.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpGeneral.SetColumnSpan(Me.chkShowAccountWarning, 3)
        Me.chkShowAccountWarning.Location = New System.Drawing.Point(13, 228)
        Me.chkShowAccountWarning.Name = "chkShowAccountWarning"
        Me.chkShowAccountWarning.Size = New System.Drawing.Size(317, 19)
        Me.chkShowAccountWarning.TabIndex = 9
        Me.chkShowAccountWarning.Text = "Show Account Number Warning message"
        Me.chkShowAccountWarning.UseVisualStyleBackColor = True
        '
        'lblJobDuration
        '
        Me.lblJobDuration.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblJobDuration.AutoSize = True
        Me.lblJobDuration.Location = New System.Drawing.Point(13, 257)
        Me.lblJobDuration.Name = "lblJobDuration"
        Me.lblJobDuration.Size = New System.Drawing.Size(115, 15)
        Me.lblJobDuration.TabIndex = 10
        Me.lblJobDuration.Text = "Default Job Duration"
        '
        'nudJobDurationMins
        '
        Me.nudJobDurationMins.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nudJobDurationMins.Location = New System.Drawing.Point(186, 253)
        Me.nudJobDurationMins.Name = "nudJobDurationMins"
        Me.nudJobDurationMins.Size = New System.Drawing.Size(51, 23)
        Me.nudJobDurationMins.TabIndex = 11
        '
        'lblJobDurationMins
        '
        Me.lblJobDurationMins.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblJobDurationMins.AutoSize = True
        Me.lblJobDurationMins.Location = New System.Drawing.Point(243, 257)
        Me.lblJobDurationMins.Name = "lblJobDurationMins"
        Me.lblJobDurationMins.Size = New System.Drawing.Size(33, 15)
        Me.lblJobDurationMins.TabIndex = 12
        Me.lblJobDurationMins.Text = "mins"
        '
        'tabAddresses
        '
        Me.tabAddresses.Controls.Add(Me.grpAddresses)
        Me.tabAddresses.Location = New System.Drawing.Point(4, 28)
        Me.tabAddresses.Name = "tabAddresses"
        Me.tabAddresses.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAddresses.Size = New System.Drawing.Size(440, 315)
        Me.tabAddresses.TabIndex = 1
        Me.tabAddresses.Text = "Addresses"
        Me.tabAddresses.UseVisualStyleBackColor = True
        '
        'grpAddresses
        '
        Me.grpAddresses.Controls.Add(Me.tlpAddresses)
        Me.grpAddresses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpAddresses.Image = My.Resources.Resources.map
        Me.grpAddresses.Location = New System.Drawing.Point(3, 3)
        Me.grpAddresses.Name = "grpAddresses"
        Me.grpAddresses.Size = New System.Drawing.Size(434, 309)
        Me.grpAddresses.TabIndex = 0
        Me.grpAddresses.Text = "Job Record Address Settings"
        '
        'tlpAddresses
        '
        Me.tlpAddresses.ColumnCount = 4
        Me.tlpAddresses.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpAddresses.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpAddresses.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAddresses.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAddresses.Controls.Add(Me.lblDefaultPaymentBy, 0, 0)
        Me.tlpAddresses.Controls.Add(Me.lblDefaultSiteAddress, 0, 1)
        Me.tlpAddresses.Controls.Add(Me.lblDefaultZone, 0, 2)
        Me.tlpAddresses.Controls.Add(Me.chkCopyClients, 0, 5)
        Me.tlpAddresses.Controls.Add(Me.cboDefaultPaymentBy, 2, 0)
        Me.tlpAddresses.Controls.Add(Me.cboDefaultSiteAddress, 2, 1)
        Me.tlpAddresses.Controls.Add(Me.cboDefaultZone, 2, 2)
        Me.tlpAddresses.Controls.Add(Me.cboDefaultSuburbLeadtime, 2, 3)
        Me.tlpAddresses.Controls.Add(Me.cboDefaultEmailAddress, 2, 4)
        Me.tlpAddresses.Controls.Add(Me.lblDefaultSuburbLeadtime, 0, 3)
        Me.tlpAddresses.Controls.Add(Me.lblDefaultEmailAddress, 0, 4)
        Me.tlpAddresses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAddresses.Location = New System.Drawing.Point(3, 19)
        Me.tlpAddresses.Name = "tlpAddresses"
        Me.tlpAddresses.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.tlpAddresses.RowCount = 7
        Me.tlpAddresses.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAddresses.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAddresses.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAddresses.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAddresses.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAddresses.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAddresses.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAddresses.Size = New System.Drawing.Size(428, 287)
        Me.tlpAddresses.TabIndex = 0
        '
        'lblDefaultPaymentBy
        '
        Me.lblDefaultPaymentBy.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDefaultPaymentBy.AutoSize = True
        Me.lblDefaultPaymentBy.Location = New System.Drawing.Point(13, 7)
        Me.lblDefaultPaymentBy.Name = "lblDefaultPaymentBy"
        Me.lblDefaultPaymentBy.Size = New System.Drawing.Size(162, 15)
        Me.lblDefaultPaymentBy.TabIndex = 0
        Me.lblDefaultPaymentBy.Text = "Default Payment By details to"
        '
        'lblDefaultSiteAddress
        '
        Me.lblDefaultSiteAddress.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDefaultSiteAddress.AutoSize = True
        Me.lblDefaultSiteAddress.Location = New System.Drawing.Point(13, 36)
        Me.lblDefaultSiteAddress.Name = "lblDefaultSiteAddress"
        Me.lblDefaultSiteAddress.Size = New System.Drawing.Size(178, 15)
        Me.lblDefaultSiteAddress.TabIndex = 2
        Me.lblDefaultSiteAddress.Text = "Default Site Address details from"
        '
        'lblDefaultZone
        '
        Me.lblDefaultZone.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDefaultZone.AutoSize = True
        Me.lblDefaultZone.Location = New System.Drawing.Point(13, 65)
        Me.lblDefaultZone.Name = "lblDefaultZone"
        Me.lblDefaultZone.Size = New System.Drawing.Size(141, 15)
        Me.lblDefaultZone.TabIndex = 4
        Me.lblDefaultZone.Text = "Default Zone details from"
        '
        'lblDefaultSuburbLeadtime
        '
        Me.lblDefaultSuburbLeadtime.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDefaultSuburbLeadtime.AutoSize = True
        Me.lblDefaultSuburbLeadtime.Location = New System.Drawing.Point(13, 94)
        Me.lblDefaultSuburbLeadtime.Name = "lblDefaultSuburbLeadtime"
        Me.lblDefaultSuburbLeadtime.Size = New System.Drawing.Size(167, 15)
        Me.lblDefaultSuburbLeadtime.TabIndex = 6
        Me.lblDefaultSuburbLeadtime.Text = "Default Suburb Leadtime from"
        '
        'chkCopyClients
        '
        Me.chkCopyClients.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCopyClients.AutoSize = True
        Me.chkCopyClients.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpAddresses.SetColumnSpan(Me.chkCopyClients, 3)
        Me.chkCopyClients.Location = New System.Drawing.Point(13, 148)
        Me.chkCopyClients.Name = "chkCopyClients"
        Me.chkCopyClients.Size = New System.Drawing.Size(198, 19)
        Me.chkCopyClients.TabIndex = 8
        Me.chkCopyClients.Text = "Copy Client details to Job Notes"
        Me.chkCopyClients.UseVisualStyleBackColor = True
        '
        'cboDefaultPaymentBy
        '
        Me.cboDefaultPaymentBy.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpAddresses.SetColumnSpan(Me.cboDefaultPaymentBy, 2)
        Me.cboDefaultPaymentBy.FormattingEnabled = True
        Me.cboDefaultPaymentBy.Items.AddRange(New Object() {"(None)", "From Client", "To Client"})
        Me.cboDefaultPaymentBy.Location = New System.Drawing.Point(197, 3)
        Me.cboDefaultPaymentBy.Name = "cboDefaultPaymentBy"
        Me.cboDefaultPaymentBy.Size = New System.Drawing.Size(98, 23)
        Me.cboDefaultPaymentBy.TabIndex = 1
        '
        'cboDefaultSiteAddress
        '
        Me.cboDefaultSiteAddress.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpAddresses.SetColumnSpan(Me.cboDefaultSiteAddress, 2)
        Me.cboDefaultSiteAddress.FormattingEnabled = True
        Me.cboDefaultSiteAddress.Items.AddRange(New Object() {"(None)", "From Client", "To Client"})
        Me.cboDefaultSiteAddress.Location = New System.Drawing.Point(197, 32)
        Me.cboDefaultSiteAddress.Name = "cboDefaultSiteAddress"
        Me.cboDefaultSiteAddress.Size = New System.Drawing.Size(98, 23)
        Me.cboDefaultSiteAddress.TabIndex = 3
        '
        'cboDefaultZone
        '
        Me.cboDefaultZone.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpAddresses.SetColumnSpan(Me.cboDefaultZone, 2)
        Me.cboDefaultZone.FormattingEnabled = True
        Me.cboDefaultZone.Items.AddRange(New Object() {"(None)", "From Client", "To Client"})
        Me.cboDefaultZone.Location = New System.Drawing.Point(197, 61)
        Me.cboDefaultZone.Name = "cboDefaultZone"
        Me.cboDefaultZone.Size = New System.Drawing.Size(98, 23)
        Me.cboDefaultZone.TabIndex = 5
        '
        'cboDefaultSuburbLeadtime
        '
        Me.cboDefaultSuburbLeadtime.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpAddresses.SetColumnSpan(Me.cboDefaultSuburbLeadtime, 2)
        Me.cboDefaultSuburbLeadtime.FormattingEnabled = True
        Me.cboDefaultSuburbLeadtime.Items.AddRange(New Object() {"(None)", "From Client", "To Client"})
        Me.cboDefaultSuburbLeadtime.Location = New System.Drawing.Point(197, 90)
        Me.cboDefaultSuburbLeadtime.Name = "cboDefaultSuburbLeadtime"
        Me.cboDefaultSuburbLeadtime.Size = New System.Drawing.Size(98, 23)
        Me.cboDefaultSuburbLeadtime.TabIndex = 7
        '
        'tabEscalation
        '
        Me.tabEscalation.Controls.Add(Me.grpEscalation)
        Me.tabEscalation.Location = New System.Drawing.Point(4, 28)
        Me.tabEscalation.Name = "tabEscalation"
        Me.tabEscalation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEscalation.Size = New System.Drawing.Size(440, 315)
        Me.tabEscalation.TabIndex = 2
        Me.tabEscalation.Text = "Escalation"
        Me.tabEscalation.UseVisualStyleBackColor = True
        '
        'grpEscalation
        '
        Me.grpEscalation.Controls.Add(Me.tlpEscalation)
        Me.grpEscalation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpEscalation.Image = My.Resources.Resources.exclamation
        Me.grpEscalation.Location = New System.Drawing.Point(3, 3)
        Me.grpEscalation.Name = "grpEscalation"
        Me.grpEscalation.Size = New System.Drawing.Size(434, 309)
        Me.grpEscalation.TabIndex = 1
        Me.grpEscalation.Text = "Job Escalation"
        '
        'tlpEscalation
        '
        Me.tlpEscalation.ColumnCount = 5
        Me.tlpEscalation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpEscalation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpEscalation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpEscalation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpEscalation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpEscalation.Controls.Add(Me.lblApplyEscalationToStatus, 0, 3)
        Me.tlpEscalation.Controls.Add(Me.cboApplyEscalationToStatus, 2, 3)
        Me.tlpEscalation.Controls.Add(Me.chkUseRequiredEscalation, 0, 0)
        Me.tlpEscalation.Controls.Add(Me.chkUseDispatchEscalation, 0, 1)
        Me.tlpEscalation.Controls.Add(Me.chkShowFlashingJobAlert, 0, 2)
        Me.tlpEscalation.Controls.Add(Me.lblFirstWarning, 0, 4)
        Me.tlpEscalation.Controls.Add(Me.lblSecondWarning, 0, 5)
        Me.tlpEscalation.Controls.Add(Me.lblThirdWarning, 0, 6)
        Me.tlpEscalation.Controls.Add(Me.lblFinalWarning, 0, 7)
        Me.tlpEscalation.Controls.Add(Me.nudFirstWarning, 2, 4)
        Me.tlpEscalation.Controls.Add(Me.nudSecondWarning, 2, 5)
        Me.tlpEscalation.Controls.Add(Me.nudThirdWarning, 2, 6)
        Me.tlpEscalation.Controls.Add(Me.nudFinalWarning, 2, 7)
        Me.tlpEscalation.Controls.Add(Me.lblFinalWarningMins, 4, 7)
        Me.tlpEscalation.Controls.Add(Me.lblThirdWarningMins, 4, 6)
        Me.tlpEscalation.Controls.Add(Me.lblSecondWarningMins, 4, 5)
        Me.tlpEscalation.Controls.Add(Me.lblFirstWarningMins, 4, 4)
        Me.tlpEscalation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpEscalation.Location = New System.Drawing.Point(3, 19)
        Me.tlpEscalation.Name = "tlpEscalation"
        Me.tlpEscalation.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.tlpEscalation.RowCount = 9
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEscalation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpEscalation.Size = New System.Drawing.Size(428, 287)
        Me.tlpEscalation.TabIndex = 0
        '
        'lblApplyEscalationToStatus
        '
        Me.lblApplyEscalationToStatus.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblApplyEscalationToStatus.AutoSize = True
        Me.lblApplyEscalationToStatus.Location = New System.Drawing.Point(13, 82)
        Me.lblApplyEscalationToStatus.Name = "lblApplyEscalationToStatus"
        Me.lblApplyEscalationToStatus.Size = New System.Drawing.Size(212, 15)
        Me.lblApplyEscalationToStatus.TabIndex = 6
        Me.lblApplyEscalationToStatus.Text = "Apply Escalation Rules up to Job Status"
        '
        'cboApplyEscalationToStatus
        '
        Me.cboApplyEscalationToStatus.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpEscalation.SetColumnSpan(Me.cboApplyEscalationToStatus, 3)
        Me.cboApplyEscalationToStatus.FormattingEnabled = True
        Me.cboApplyEscalationToStatus.Items.AddRange(New Object() {"(None)", "From Client", "To Client"})
        Me.cboApplyEscalationToStatus.Location = New System.Drawing.Point(231, 78)
        Me.cboApplyEscalationToStatus.Name = "cboApplyEscalationToStatus"
        Me.cboApplyEscalationToStatus.Size = New System.Drawing.Size(130, 23)
        Me.cboApplyEscalationToStatus.TabIndex = 7
        '
        'chkUseRequiredEscalation
        '
        Me.chkUseRequiredEscalation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkUseRequiredEscalation.AutoSize = True
        Me.chkUseRequiredEscalation.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpEscalation.SetColumnSpan(Me.chkUseRequiredEscalation, 3)
        Me.chkUseRequiredEscalation.Location = New System.Drawing.Point(13, 3)
        Me.chkUseRequiredEscalation.Name = "chkUseRequiredEscalation"
        Me.chkUseRequiredEscalation.Size = New System.Drawing.Size(240, 19)
        Me.chkUseRequiredEscalation.TabIndex = 8
        Me.chkUseRequiredEscalation.Text = "Use Required Date Escalation Rules"
        Me.chkUseRequiredEscalation.UseVisualStyleBackColor = True
        '
        'chkUseDispatchEscalation
        '
        Me.chkUseDispatchEscalation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkUseDispatchEscalation.AutoSize = True
        Me.chkUseDispatchEscalation.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpEscalation.SetColumnSpan(Me.chkUseDispatchEscalation, 3)
        Me.chkUseDispatchEscalation.Location = New System.Drawing.Point(13, 28)
        Me.chkUseDispatchEscalation.Name = "chkUseDispatchEscalation"
        Me.chkUseDispatchEscalation.Size = New System.Drawing.Size(240, 19)
        Me.chkUseDispatchEscalation.TabIndex = 9
        Me.chkUseDispatchEscalation.Text = "Use Dispatch Date Escalation Rules"
        Me.chkUseDispatchEscalation.UseVisualStyleBackColor = True
        '
        'chkShowFlashingJobAlert
        '
        Me.chkShowFlashingJobAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowFlashingJobAlert.AutoSize = True
        Me.chkShowFlashingJobAlert.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpEscalation.SetColumnSpan(Me.chkShowFlashingJobAlert, 3)
        Me.chkShowFlashingJobAlert.Location = New System.Drawing.Point(13, 53)
        Me.chkShowFlashingJobAlert.Name = "chkShowFlashingJobAlert"
        Me.chkShowFlashingJobAlert.Size = New System.Drawing.Size(240, 19)
        Me.chkShowFlashingJobAlert.TabIndex = 10
        Me.chkShowFlashingJobAlert.Text = "Show Flashing Job Alert"
        Me.chkShowFlashingJobAlert.UseVisualStyleBackColor = True
        '
        'lblFirstWarning
        '
        Me.lblFirstWarning.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblFirstWarning.AutoSize = True
        Me.lblFirstWarning.Location = New System.Drawing.Point(13, 111)
        Me.lblFirstWarning.Name = "lblFirstWarning"
        Me.lblFirstWarning.Size = New System.Drawing.Size(107, 15)
        Me.lblFirstWarning.TabIndex = 11
        Me.lblFirstWarning.Text = "First Warning Time"
        '
        'lblSecondWarning
        '
        Me.lblSecondWarning.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblSecondWarning.AutoSize = True
        Me.lblSecondWarning.Location = New System.Drawing.Point(13, 140)
        Me.lblSecondWarning.Name = "lblSecondWarning"
        Me.lblSecondWarning.Size = New System.Drawing.Size(124, 15)
        Me.lblSecondWarning.TabIndex = 12
        Me.lblSecondWarning.Text = "Second Warning Time"
        '
        'lblThirdWarning
        '
        Me.lblThirdWarning.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblThirdWarning.AutoSize = True
        Me.lblThirdWarning.Location = New System.Drawing.Point(13, 169)
        Me.lblThirdWarning.Name = "lblThirdWarning"
        Me.lblThirdWarning.Size = New System.Drawing.Size(113, 15)
        Me.lblThirdWarning.TabIndex = 13
        Me.lblThirdWarning.Text = "Third Warning Time"
        '
        'lblFinalWarning
        '
        Me.lblFinalWarning.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblFinalWarning.AutoSize = True
        Me.lblFinalWarning.Location = New System.Drawing.Point(13, 198)
        Me.lblFinalWarning.Name = "lblFinalWarning"
        Me.lblFinalWarning.Size = New System.Drawing.Size(110, 15)
        Me.lblFinalWarning.TabIndex = 14
        Me.lblFinalWarning.Text = "Final Warning Time"
        '
        'nudFirstWarning
        '
        Me.nudFirstWarning.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpEscalation.SetColumnSpan(Me.nudFirstWarning, 2)
        Me.nudFirstWarning.Location = New System.Drawing.Point(231, 107)
        Me.nudFirstWarning.Name = "nudFirstWarning"
        Me.nudFirstWarning.Size = New System.Drawing.Size(51, 23)
        Me.nudFirstWarning.TabIndex = 15
        '
        'nudSecondWarning
        '
        Me.nudSecondWarning.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpEscalation.SetColumnSpan(Me.nudSecondWarning, 2)
        Me.nudSecondWarning.Location = New System.Drawing.Point(231, 136)
        Me.nudSecondWarning.Name = "nudSecondWarning"
        Me.nudSecondWarning.Size = New System.Drawing.Size(51, 23)
        Me.nudSecondWarning.TabIndex = 16
        '
        'nudThirdWarning
        '
        Me.nudThirdWarning.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpEscalation.SetColumnSpan(Me.nudThirdWarning, 2)
        Me.nudThirdWarning.Location = New System.Drawing.Point(231, 165)
        Me.nudThirdWarning.Name = "nudThirdWarning"
        Me.nudThirdWarning.Size = New System.Drawing.Size(51, 23)
        Me.nudThirdWarning.TabIndex = 17
        '
        'nudFinalWarning
        '
        Me.nudFinalWarning.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpEscalation.SetColumnSpan(Me.nudFinalWarning, 2)
        Me.nudFinalWarning.Location = New System.Drawing.Point(231, 194)
        Me.nudFinalWarning.Name = "nudFinalWarning"
        Me.nudFinalWarning.Size = New System.Drawing.Size(51, 23)
        Me.nudFinalWarning.TabIndex = 18
        '
        'lblFinalWarningMins
        '
        Me.lblFinalWarningMins.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblFinalWarningMins.AutoSize = True
        Me.lblFinalWarningMins.Location = New System.Drawing.Point(288, 198)
        Me.lblFinalWarningMins.Name = "lblFinalWarningMins"
        Me.lblFinalWarningMins.Size = New System.Drawing.Size(33, 15)
        Me.lblFinalWarningMins.TabIndex = 19
        Me.lblFinalWarningMins.Text = "mins"
        '
        'lblThirdWarningMins
        '
        Me.lblThirdWarningMins.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblThirdWarningMins.AutoSize = True
        Me.lblThirdWarningMins.Location = New System.Drawing.Point(288, 169)
        Me.lblThirdWarningMins.Name = "lblThirdWarningMins"
        Me.lblThirdWarningMins.Size = New System.Drawing.Size(33, 15)
        Me.lblThirdWarningMins.TabIndex = 20
        Me.lblThirdWarningMins.Text = "mins"
        '
        'lblSecondWarningMins
        '
        Me.lblSecondWarningMins.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblSecondWarningMins.AutoSize = True
        Me.lblSecondWarningMins.Location = New System.Drawing.Point(288, 140)
        Me.lblSecondWarningMins.Name = "lblSecondWarningMins"
        Me.lblSecondWarningMins.Size = New System.Drawing.Size(33, 15)
        Me.lblSecondWarningMins.TabIndex = 21
        Me.lblSecondWarningMins.Text = "mins"
        '
        'lblFirstWarningMins
        '
        Me.lblFirstWarningMins.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblFirstWarningMins.AutoSize = True
        Me.lblFirstWarningMins.Location = New System.Drawing.Point(288, 111)
        Me.lblFirstWarningMins.Name = "lblFirstWarningMins"
        Me.lblFirstWarningMins.Size = New System.Drawing.Size(33, 15)
        Me.lblFirstWarningMins.TabIndex = 22
        Me.lblFirstWarningMins.Text = "mins"
        '
        'tabOther
        '
        Me.tabOther.Controls.Add(Me.tlpOther)
        Me.tabOther.Location = New System.Drawing.Point(4, 28)
        Me.tabOther.Name = "tabOther"
        Me.tabOther.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOther.Size = New System.Drawing.Size(440, 315)
        Me.tabOther.TabIndex = 3
        Me.tabOther.Text = "Other"
        Me.tabOther.UseVisualStyleBackColor = True
        '
        'tlpOther
        '
        Me.tlpOther.AutoSize = True
        Me.tlpOther.ColumnCount = 1
        Me.tlpOther.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOther.Controls.Add(Me.grpDatabaseLocation, 0, 2)
        Me.tlpOther.Controls.Add(Me.grpAdminCredentials, 0, 1)
        Me.tlpOther.Controls.Add(Me.grpGridFonts, 0, 0)
        Me.tlpOther.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpOther.Location = New System.Drawing.Point(3, 3)
        Me.tlpOther.Name = "tlpOther"
        Me.tlpOther.RowCount = 3
        Me.tlpOther.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpOther.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpOther.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOther.Size = New System.Drawing.Size(434, 309)
        Me.tlpOther.TabIndex = 0
        '
        'grpDatabaseLocation
        '
        Me.grpDatabaseLocation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDatabaseLocation.Controls.Add(Me.tlpDatabaseLocation)
        Me.grpDatabaseLocation.Image = My.Resources.Resources.folder
        Me.grpDatabaseLocation.Location = New System.Drawing.Point(3, 214)
        Me.grpDatabaseLocation.Name = "grpDatabaseLocation"
        Me.grpDatabaseLocation.Size = New System.Drawing.Size(428, 92)
        Me.grpDatabaseLocation.TabIndex = 2
        Me.grpDatabaseLocation.Text = "Database Location"
        '
        'tlpDatabaseLocation
        '
        Me.tlpDatabaseLocation.ColumnCount = 2
        Me.tlpDatabaseLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatabaseLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDatabaseLocation.Controls.Add(Me.btnSelectDatabaseLocation, 1, 0)
        Me.tlpDatabaseLocation.Controls.Add(Me.lblDatabaseLocation, 0, 0)
        Me.tlpDatabaseLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDatabaseLocation.Location = New System.Drawing.Point(3, 19)
        Me.tlpDatabaseLocation.Name = "tlpDatabaseLocation"
        Me.tlpDatabaseLocation.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tlpDatabaseLocation.RowCount = 2
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatabaseLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDatabaseLocation.Size = New System.Drawing.Size(422, 70)
        Me.tlpDatabaseLocation.TabIndex = 1
        '
        'btnSelectDatabaseLocation
        '
        Me.btnSelectDatabaseLocation.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnSelectDatabaseLocation.Location = New System.Drawing.Point(316, 3)
        Me.btnSelectDatabaseLocation.Name = "btnSelectDatabaseLocation"
        Me.btnSelectDatabaseLocation.Size = New System.Drawing.Size(93, 23)
        Me.btnSelectDatabaseLocation.TabIndex = 3
        Me.btnSelectDatabaseLocation.Text = "Change"
        Me.btnSelectDatabaseLocation.UseVisualStyleBackColor = True
        '
        'lblDatabaseLocation
        '
        Me.lblDatabaseLocation.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDatabaseLocation.AutoSize = True
        Me.lblDatabaseLocation.Location = New System.Drawing.Point(13, 7)
        Me.lblDatabaseLocation.Name = "lblDatabaseLocation"
        Me.lblDatabaseLocation.Size = New System.Drawing.Size(104, 15)
        Me.lblDatabaseLocation.TabIndex = 4
        Me.lblDatabaseLocation.Text = "Database Location"
        '
        'grpAdminCredentials
        '
        Me.grpAdminCredentials.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAdminCredentials.Controls.Add(Me.tlpAdminCredentials)
        Me.grpAdminCredentials.Image = My.Resources.Resources.key
        Me.grpAdminCredentials.Location = New System.Drawing.Point(3, 124)
        Me.grpAdminCredentials.Name = "grpAdminCredentials"
        Me.grpAdminCredentials.Size = New System.Drawing.Size(428, 84)
        Me.grpAdminCredentials.TabIndex = 1
        Me.grpAdminCredentials.Text = "Admin Credentials"
        '
        'tlpAdminCredentials
        '
        Me.tlpAdminCredentials.ColumnCount = 4
        Me.tlpAdminCredentials.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpAdminCredentials.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpAdminCredentials.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAdminCredentials.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAdminCredentials.Controls.Add(Me.lblAdminPassword, 0, 0)
        Me.tlpAdminCredentials.Controls.Add(Me.chkPasswordProtectClients, 0, 1)
        Me.tlpAdminCredentials.Controls.Add(Me.txtAdminPassword, 2, 0)
        Me.tlpAdminCredentials.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAdminCredentials.Location = New System.Drawing.Point(3, 19)
        Me.tlpAdminCredentials.Name = "tlpAdminCredentials"
        Me.tlpAdminCredentials.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tlpAdminCredentials.RowCount = 3
        Me.tlpAdminCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAdminCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAdminCredentials.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAdminCredentials.Size = New System.Drawing.Size(422, 62)
        Me.tlpAdminCredentials.TabIndex = 1
        '
        'lblAdminPassword
        '
        Me.lblAdminPassword.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAdminPassword.AutoSize = True
        Me.lblAdminPassword.Location = New System.Drawing.Point(13, 7)
        Me.lblAdminPassword.Name = "lblAdminPassword"
        Me.lblAdminPassword.Size = New System.Drawing.Size(96, 15)
        Me.lblAdminPassword.TabIndex = 4
        Me.lblAdminPassword.Text = "Admin Password"
        '
        'chkPasswordProtectClients
        '
        Me.chkPasswordProtectClients.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkPasswordProtectClients.AutoSize = True
        Me.chkPasswordProtectClients.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tlpAdminCredentials.SetColumnSpan(Me.chkPasswordProtectClients, 3)
        Me.chkPasswordProtectClients.Location = New System.Drawing.Point(13, 32)
        Me.chkPasswordProtectClients.Name = "chkPasswordProtectClients"
        Me.chkPasswordProtectClients.Size = New System.Drawing.Size(191, 19)
        Me.chkPasswordProtectClients.TabIndex = 5
        Me.chkPasswordProtectClients.Text = "Password protect Client editing"
        Me.chkPasswordProtectClients.UseVisualStyleBackColor = True
        '
        'txtAdminPassword
        '
        Me.txtAdminPassword.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpAdminCredentials.SetColumnSpan(Me.txtAdminPassword, 2)
        Me.txtAdminPassword.Location = New System.Drawing.Point(190, 3)
        Me.txtAdminPassword.Name = "txtAdminPassword"
        Me.txtAdminPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAdminPassword.Size = New System.Drawing.Size(132, 23)
        Me.txtAdminPassword.TabIndex = 6
        '
        'grpGridFonts
        '
        Me.grpGridFonts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGridFonts.Controls.Add(Me.tlpSetGridFont)
        Me.grpGridFonts.Image = My.Resources.Resources.font
        Me.grpGridFonts.Location = New System.Drawing.Point(3, 3)
        Me.grpGridFonts.Name = "grpGridFonts"
        Me.grpGridFonts.Size = New System.Drawing.Size(428, 115)
        Me.grpGridFonts.TabIndex = 0
        Me.grpGridFonts.Text = "Set Grid Fonts"
        '
        'tlpSetGridFont
        '
        Me.tlpSetGridFont.ColumnCount = 2
        Me.tlpSetGridFont.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSetGridFont.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpSetGridFont.Controls.Add(Me.lblGridRowFont, 0, 1)
        Me.tlpSetGridFont.Controls.Add(Me.btnChooseHeaderFont, 1, 0)
        Me.tlpSetGridFont.Controls.Add(Me.btnChooseRowFont, 1, 1)
        Me.tlpSetGridFont.Controls.Add(Me.lblGridHeaderFont, 0, 0)
        Me.tlpSetGridFont.Controls.Add(Me.btnResetFont, 1, 2)
        Me.tlpSetGridFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSetGridFont.Location = New System.Drawing.Point(3, 19)
        Me.tlpSetGridFont.Name = "tlpSetGridFont"
        Me.tlpSetGridFont.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tlpSetGridFont.RowCount = 4
        Me.tlpSetGridFont.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpSetGridFont.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpSetGridFont.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpSetGridFont.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSetGridFont.Size = New System.Drawing.Size(422, 93)
        Me.tlpSetGridFont.TabIndex = 0
        '
        'lblGridRowFont
        '
        Me.lblGridRowFont.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblGridRowFont.AutoSize = True
        Me.lblGridRowFont.Location = New System.Drawing.Point(13, 36)
        Me.lblGridRowFont.Name = "lblGridRowFont"
        Me.lblGridRowFont.Size = New System.Drawing.Size(82, 15)
        Me.lblGridRowFont.TabIndex = 5
        Me.lblGridRowFont.Text = "Grid Row Font"
        '
        'btnChooseHeaderFont
        '
        Me.btnChooseHeaderFont.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnChooseHeaderFont.Location = New System.Drawing.Point(316, 3)
        Me.btnChooseHeaderFont.Name = "btnChooseHeaderFont"
        Me.btnChooseHeaderFont.Size = New System.Drawing.Size(93, 23)
        Me.btnChooseHeaderFont.TabIndex = 0
        Me.btnChooseHeaderFont.Text = "Choose Font"
        Me.btnChooseHeaderFont.UseVisualStyleBackColor = True
        '
        'btnChooseRowFont
        '
        Me.btnChooseRowFont.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnChooseRowFont.Location = New System.Drawing.Point(316, 32)
        Me.btnChooseRowFont.Name = "btnChooseRowFont"
        Me.btnChooseRowFont.Size = New System.Drawing.Size(93, 23)
        Me.btnChooseRowFont.TabIndex = 3
        Me.btnChooseRowFont.Text = "Choose Font"
        Me.btnChooseRowFont.UseVisualStyleBackColor = True
        '
        'lblGridHeaderFont
        '
        Me.lblGridHeaderFont.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblGridHeaderFont.AutoSize = True
        Me.lblGridHeaderFont.Location = New System.Drawing.Point(13, 7)
        Me.lblGridHeaderFont.Name = "lblGridHeaderFont"
        Me.lblGridHeaderFont.Size = New System.Drawing.Size(97, 15)
        Me.lblGridHeaderFont.TabIndex = 4
        Me.lblGridHeaderFont.Text = "Grid Header Font"
        '
        'btnResetFont
        '
        Me.btnResetFont.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnResetFont.Location = New System.Drawing.Point(316, 61)
        Me.btnResetFont.Name = "btnResetFont"
        Me.btnResetFont.Size = New System.Drawing.Size(93, 23)
        Me.btnResetFont.TabIndex = 6
        Me.btnResetFont.Text = "Reset Font"
        Me.btnResetFont.UseVisualStyleBackColor = True
        '
        'tabLocalSettings
        '
        Me.tabLocalSettings.Controls.Add(Me.grpLocalSettings)
        Me.tabLocalSettings.Location = New System.Drawing.Point(4, 28)
        Me.tabLocalSettings.Name = "tabLocalSettings"
        Me.tabLocalSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLocalSettings.Size = New System.Drawing.Size(440, 315)
        Me.tabLocalSettings.TabIndex = 4
        Me.tabLocalSettings.Text = "Local"
        Me.tabLocalSettings.UseVisualStyleBackColor = True
        '
        'grpLocalSettings
        '
        Me.grpLocalSettings.Controls.Add(Me.tlpLocalSettings)
        Me.grpLocalSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpLocalSettings.Image = My.Resources.Resources.wrench
        Me.grpLocalSettings.Location = New System.Drawing.Point(3, 3)
        Me.grpLocalSettings.Name = "grpLocalSettings"
        Me.grpLocalSettings.Size = New System.Drawing.Size(434, 309)
        Me.grpLocalSettings.TabIndex = 0
        Me.grpLocalSettings.Text = "Local Settings"
        '
        'tlpLocalSettings
        '
        Me.tlpLocalSettings.AutoSize = True
        Me.tlpLocalSettings.ColumnCount = 2
        Me.tlpLocalSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpLocalSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLocalSettings.Controls.Add(Me.lblAutoUpdateFileLocation, 0, 0)
        Me.tlpLocalSettings.Controls.Add(Me.lblLastAutoUpdateVersion, 0, 1)
        Me.tlpLocalSettings.Controls.Add(Me.nudLastAutoUpdateVersion, 1, 1)
        Me.tlpLocalSettings.Controls.Add(Me.txtAutoUpdateFileLocation, 1, 0)
        Me.tlpLocalSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpLocalSettings.Location = New System.Drawing.Point(3, 19)
        Me.tlpLocalSettings.Name = "tlpLocalSettings"
        Me.tlpLocalSettings.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tlpLocalSettings.RowCount = 5
        Me.tlpLocalSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLocalSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLocalSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLocalSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLocalSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLocalSettings.Size = New System.Drawing.Size(428, 287)
        Me.tlpLocalSettings.TabIndex = 0
        '
        'lblAutoUpdateFileLocation
        '
        Me.lblAutoUpdateFileLocation.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAutoUpdateFileLocation.AutoSize = True
        Me.lblAutoUpdateFileLocation.Location = New System.Drawing.Point(13, 7)
        Me.lblAutoUpdateFileLocation.Name = "lblAutoUpdateFileLocation"
        Me.lblAutoUpdateFileLocation.Size = New System.Drawing.Size(144, 15)
        Me.lblAutoUpdateFileLocation.TabIndex = 0
        Me.lblAutoUpdateFileLocation.Text = "Auto Update File Location"
        '
        'lblLastAutoUpdateVersion
        '
        Me.lblLastAutoUpdateVersion.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblLastAutoUpdateVersion.AutoSize = True
        Me.lblLastAutoUpdateVersion.Location = New System.Drawing.Point(13, 36)
        Me.lblLastAutoUpdateVersion.Name = "lblLastAutoUpdateVersion"
        Me.lblLastAutoUpdateVersion.Size = New System.Drawing.Size(140, 15)
        Me.lblLastAutoUpdateVersion.TabIndex = 1
        Me.lblLastAutoUpdateVersion.Text = "Last Auto Update Version"
        '
        'nudLastAutoUpdateVersion
        '
        Me.nudLastAutoUpdateVersion.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nudLastAutoUpdateVersion.Location = New System.Drawing.Point(163, 32)
        Me.nudLastAutoUpdateVersion.Name = "nudLastAutoUpdateVersion"
        Me.nudLastAutoUpdateVersion.Size = New System.Drawing.Size(51, 23)
        Me.nudLastAutoUpdateVersion.TabIndex = 12
        '
        'txtAutoUpdateFileLocation
        '
        Me.txtAutoUpdateFileLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAutoUpdateFileLocation.Location = New System.Drawing.Point(163, 3)
        Me.txtAutoUpdateFileLocation.Name = "txtAutoUpdateFileLocation"
        Me.txtAutoUpdateFileLocation.Size = New System.Drawing.Size(252, 23)
        Me.txtAutoUpdateFileLocation.TabIndex = 13
        '
        'cboDefaultEmailAddress
        '
        Me.cboDefaultEmailAddress.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpAddresses.SetColumnSpan(Me.cboDefaultEmailAddress, 2)
        Me.cboDefaultEmailAddress.FormattingEnabled = True
        Me.cboDefaultEmailAddress.Items.AddRange(New Object() {"(None)", "From Client", "To Client"})
        Me.cboDefaultEmailAddress.Location = New System.Drawing.Point(197, 119)
        Me.cboDefaultEmailAddress.Name = "cboDefaultEmailAddress"
        Me.cboDefaultEmailAddress.Size = New System.Drawing.Size(98, 23)
        Me.cboDefaultEmailAddress.TabIndex = 9
        '
        'lblDefaultEmailAddress
        '
        Me.lblDefaultEmailAddress.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDefaultEmailAddress.AutoSize = True
        Me.lblDefaultEmailAddress.Location = New System.Drawing.Point(13, 123)
        Me.lblDefaultEmailAddress.Name = "lblDefaultEmailAddress"
        Me.lblDefaultEmailAddress.Size = New System.Drawing.Size(151, 15)
        Me.lblDefaultEmailAddress.TabIndex = 10
        Me.lblDefaultEmailAddress.Text = "Default Email Address from"
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(464, 392)
        Me.Controls.Add(Me.tlpOptions)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.tlpOptions.ResumeLayout(False)
        Me.tcOptions.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.grpGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGeneral.ResumeLayout(False)
        Me.tlpGeneral.ResumeLayout(False)
        Me.tlpGeneral.PerformLayout()
        CType(Me.nudJobDurationMins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAddresses.ResumeLayout(False)
        CType(Me.grpAddresses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAddresses.ResumeLayout(False)
        Me.tlpAddresses.ResumeLayout(False)
        Me.tlpAddresses.PerformLayout()
        Me.tabEscalation.ResumeLayout(False)
        CType(Me.grpEscalation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEscalation.ResumeLayout(False)
        Me.tlpEscalation.ResumeLayout(False)
        Me.tlpEscalation.PerformLayout()
        CType(Me.nudFirstWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSecondWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudThirdWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFinalWarning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOther.ResumeLayout(False)
        Me.tabOther.PerformLayout()
        Me.tlpOther.ResumeLayout(False)
        CType(Me.grpDatabaseLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDatabaseLocation.ResumeLayout(False)
        Me.tlpDatabaseLocation.ResumeLayout(False)
        Me.tlpDatabaseLocation.PerformLayout()
        CType(Me.grpAdminCredentials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAdminCredentials.ResumeLayout(False)
        Me.tlpAdminCredentials.ResumeLayout(False)
        Me.tlpAdminCredentials.PerformLayout()
        CType(Me.grpGridFonts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGridFonts.ResumeLayout(False)
        Me.tlpSetGridFont.ResumeLayout(False)
        Me.tlpSetGridFont.PerformLayout()
        Me.tabLocalSettings.ResumeLayout(False)
        CType(Me.grpLocalSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLocalSettings.ResumeLayout(False)
        Me.grpLocalSettings.PerformLayout()
        Me.tlpLocalSettings.ResumeLayout(False)
        Me.tlpLocalSettings.PerformLayout()
        CType(Me.nudLastAutoUpdateVersion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpOptions As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tcOptions As System.Windows.Forms.TabControl
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tabAddresses As System.Windows.Forms.TabPage
    Friend WithEvents tabEscalation As System.Windows.Forms.TabPage
    Friend WithEvents tabOther As System.Windows.Forms.TabPage
    Friend WithEvents grpGeneral As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpGeneral As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkDisplayVehicleList As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplayJobTypeList As System.Windows.Forms.CheckBox
    Friend WithEvents chkUsePaymentByDDL As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseFromClientDDL As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseToClientDDL As System.Windows.Forms.CheckBox
    Friend WithEvents chkCalcDispatchTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkCalcRequiredTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkJobResponseTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkCalcJobCost As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowAccountWarning As System.Windows.Forms.CheckBox
    Friend WithEvents lblJobDuration As System.Windows.Forms.Label
    Friend WithEvents nudJobDurationMins As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblJobDurationMins As System.Windows.Forms.Label
    Friend WithEvents grpAddresses As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpAddresses As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblDefaultPaymentBy As System.Windows.Forms.Label
    Friend WithEvents lblDefaultSiteAddress As System.Windows.Forms.Label
    Friend WithEvents lblDefaultZone As System.Windows.Forms.Label
    Friend WithEvents lblDefaultSuburbLeadtime As System.Windows.Forms.Label
    Friend WithEvents chkCopyClients As System.Windows.Forms.CheckBox
    Friend WithEvents cboDefaultPaymentBy As System.Windows.Forms.ComboBox
    Friend WithEvents cboDefaultSiteAddress As System.Windows.Forms.ComboBox
    Friend WithEvents cboDefaultZone As System.Windows.Forms.ComboBox
    Friend WithEvents cboDefaultSuburbLeadtime As System.Windows.Forms.ComboBox
    Friend WithEvents grpEscalation As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpEscalation As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblApplyEscalationToStatus As System.Windows.Forms.Label
    Friend WithEvents chkUseRequiredEscalation As System.Windows.Forms.CheckBox
    Friend WithEvents cboApplyEscalationToStatus As System.Windows.Forms.ComboBox
    Friend WithEvents chkUseDispatchEscalation As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowFlashingJobAlert As System.Windows.Forms.CheckBox
    Friend WithEvents lblFirstWarning As System.Windows.Forms.Label
    Friend WithEvents lblSecondWarning As System.Windows.Forms.Label
    Friend WithEvents lblThirdWarning As System.Windows.Forms.Label
    Friend WithEvents lblFinalWarning As System.Windows.Forms.Label
    Friend WithEvents nudFirstWarning As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSecondWarning As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudThirdWarning As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFinalWarning As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFinalWarningMins As System.Windows.Forms.Label
    Friend WithEvents lblThirdWarningMins As System.Windows.Forms.Label
    Friend WithEvents lblSecondWarningMins As System.Windows.Forms.Label
    Friend WithEvents lblFirstWarningMins As System.Windows.Forms.Label
    Friend WithEvents tlpOther As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grpGridFonts As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents grpDatabaseLocation As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents grpAdminCredentials As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpSetGridFont As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnChooseHeaderFont As System.Windows.Forms.Button
    Friend WithEvents lblGridRowFont As System.Windows.Forms.Label
    Friend WithEvents btnChooseRowFont As System.Windows.Forms.Button
    Friend WithEvents lblGridHeaderFont As System.Windows.Forms.Label
    Friend WithEvents tlpAdminCredentials As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAdminPassword As System.Windows.Forms.Label
    Friend WithEvents chkPasswordProtectClients As System.Windows.Forms.CheckBox
    Friend WithEvents txtAdminPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnResetFont As System.Windows.Forms.Button
    Friend WithEvents tlpDatabaseLocation As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSelectDatabaseLocation As System.Windows.Forms.Button
    Friend WithEvents lblDatabaseLocation As System.Windows.Forms.Label
    Friend WithEvents tabLocalSettings As System.Windows.Forms.TabPage
    Friend WithEvents grpLocalSettings As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpLocalSettings As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAutoUpdateFileLocation As System.Windows.Forms.Label
    Friend WithEvents lblLastAutoUpdateVersion As System.Windows.Forms.Label
    Friend WithEvents nudLastAutoUpdateVersion As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtAutoUpdateFileLocation As System.Windows.Forms.TextBox
    Friend WithEvents cboDefaultEmailAddress As System.Windows.Forms.ComboBox
    Friend WithEvents lblDefaultEmailAddress As System.Windows.Forms.Label

End Class
