<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucExportReportMaintenance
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
		Dim gexReportColumns_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucExportReportMaintenance))
		Dim gexSelectionPromptCriteria_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim gexFormattedFields_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Me.tlpExportMaintenance = New System.Windows.Forms.TableLayoutPanel()
		Me.lblReportName = New System.Windows.Forms.Label()
		Me.txtReportName = New System.Windows.Forms.TextBox()
		Me.lblShowZeros = New System.Windows.Forms.Label()
		Me.lblColumnWidth = New System.Windows.Forms.Label()
		Me.lblDateFormat = New System.Windows.Forms.Label()
		Me.lblToolTip = New System.Windows.Forms.Label()
		Me.txtDateFormat = New System.Windows.Forms.TextBox()
		Me.txtTooltip = New System.Windows.Forms.TextBox()
		Me.chkShowZeros = New System.Windows.Forms.CheckBox()
		Me.nudColumnWidth = New System.Windows.Forms.NumericUpDown()
		Me.lblFontSize = New System.Windows.Forms.Label()
		Me.lblHeaderFontSize = New System.Windows.Forms.Label()
		Me.nudFontSize = New System.Windows.Forms.NumericUpDown()
		Me.nudHeaderFontSize = New System.Windows.Forms.NumericUpDown()
		Me.txtFilterLabelText = New System.Windows.Forms.TextBox()
		Me.lblReportIcon = New System.Windows.Forms.Label()
		Me.lblSQLSelect = New System.Windows.Forms.Label()
		Me.txtSQLSelect = New System.Windows.Forms.TextBox()
		Me.lblSQLWhere = New System.Windows.Forms.Label()
		Me.txtSQLWhere = New System.Windows.Forms.TextBox()
		Me.lblSQLOrderBy = New System.Windows.Forms.Label()
		Me.txtSQLOrderBy = New System.Windows.Forms.TextBox()
		Me.lblReportColumns = New System.Windows.Forms.Label()
		Me.gexReportColumns = New Janus.Windows.GridEX.GridEX()
		Me.lblSelectionPromptCriteria = New System.Windows.Forms.Label()
		Me.lblFormattedFields = New System.Windows.Forms.Label()
		Me.gexSelectionPromptCriteria = New Janus.Windows.GridEX.GridEX()
		Me.gexFormattedFields = New Janus.Windows.GridEX.GridEX()
		Me.lblFilterLabelText = New System.Windows.Forms.Label()
		Me.picIcon = New System.Windows.Forms.PictureBox()
		Me.txtReportIcon = New System.Windows.Forms.TextBox()
		Me.pnlExportMaintenance = New System.Windows.Forms.Panel()
		Me.tsExportMaintenance = New System.Windows.Forms.ToolStrip()
		Me.tsbNew = New System.Windows.Forms.ToolStripButton()
		Me.tsbOpen = New System.Windows.Forms.ToolStripButton()
		Me.tsbSave = New System.Windows.Forms.ToolStripButton()
		Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
		Me.tsbLoadFromDatabase = New System.Windows.Forms.ToolStripButton()
		Me.tsbSaveToDatabase = New System.Windows.Forms.ToolStripButton()
		Me.tsbDeleteFromDatabase = New System.Windows.Forms.ToolStripButton()
		Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
		Me.tsbLoadIcon = New System.Windows.Forms.ToolStripButton()
		Me.tsbClose = New System.Windows.Forms.ToolStripButton()
		Me.tsbReloadReports = New System.Windows.Forms.ToolStripButton()
		Me.tlpExportMaintenance.SuspendLayout()
		CType(Me.nudColumnWidth, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.nudFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.nudHeaderFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.gexReportColumns, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.gexSelectionPromptCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.gexFormattedFields, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlExportMaintenance.SuspendLayout()
		Me.tsExportMaintenance.SuspendLayout()
		Me.SuspendLayout()
		'
		'tlpExportMaintenance
		'
		Me.tlpExportMaintenance.AutoScroll = True
		Me.tlpExportMaintenance.AutoSize = True
		Me.tlpExportMaintenance.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.tlpExportMaintenance.ColumnCount = 8
		Me.tlpExportMaintenance.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
		Me.tlpExportMaintenance.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
		Me.tlpExportMaintenance.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
		Me.tlpExportMaintenance.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
		Me.tlpExportMaintenance.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
		Me.tlpExportMaintenance.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
		Me.tlpExportMaintenance.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
		Me.tlpExportMaintenance.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
		Me.tlpExportMaintenance.Controls.Add(Me.lblReportName, 0, 0)
		Me.tlpExportMaintenance.Controls.Add(Me.txtReportName, 1, 0)
		Me.tlpExportMaintenance.Controls.Add(Me.lblShowZeros, 3, 0)
		Me.tlpExportMaintenance.Controls.Add(Me.lblColumnWidth, 3, 1)
		Me.tlpExportMaintenance.Controls.Add(Me.lblDateFormat, 0, 1)
		Me.tlpExportMaintenance.Controls.Add(Me.lblToolTip, 0, 2)
		Me.tlpExportMaintenance.Controls.Add(Me.txtDateFormat, 1, 1)
		Me.tlpExportMaintenance.Controls.Add(Me.txtTooltip, 1, 2)
		Me.tlpExportMaintenance.Controls.Add(Me.chkShowZeros, 4, 0)
		Me.tlpExportMaintenance.Controls.Add(Me.nudColumnWidth, 4, 1)
		Me.tlpExportMaintenance.Controls.Add(Me.lblFontSize, 5, 0)
		Me.tlpExportMaintenance.Controls.Add(Me.lblHeaderFontSize, 5, 1)
		Me.tlpExportMaintenance.Controls.Add(Me.nudFontSize, 6, 0)
		Me.tlpExportMaintenance.Controls.Add(Me.nudHeaderFontSize, 6, 1)
		Me.tlpExportMaintenance.Controls.Add(Me.txtFilterLabelText, 6, 2)
		Me.tlpExportMaintenance.Controls.Add(Me.lblReportIcon, 0, 3)
		Me.tlpExportMaintenance.Controls.Add(Me.lblSQLSelect, 0, 4)
		Me.tlpExportMaintenance.Controls.Add(Me.txtSQLSelect, 1, 4)
		Me.tlpExportMaintenance.Controls.Add(Me.lblSQLWhere, 0, 5)
		Me.tlpExportMaintenance.Controls.Add(Me.txtSQLWhere, 1, 5)
		Me.tlpExportMaintenance.Controls.Add(Me.lblSQLOrderBy, 0, 6)
		Me.tlpExportMaintenance.Controls.Add(Me.txtSQLOrderBy, 1, 6)
		Me.tlpExportMaintenance.Controls.Add(Me.lblReportColumns, 0, 7)
		Me.tlpExportMaintenance.Controls.Add(Me.gexReportColumns, 1, 7)
		Me.tlpExportMaintenance.Controls.Add(Me.lblSelectionPromptCriteria, 0, 8)
		Me.tlpExportMaintenance.Controls.Add(Me.lblFormattedFields, 0, 9)
		Me.tlpExportMaintenance.Controls.Add(Me.gexSelectionPromptCriteria, 1, 8)
		Me.tlpExportMaintenance.Controls.Add(Me.gexFormattedFields, 1, 9)
		Me.tlpExportMaintenance.Controls.Add(Me.lblFilterLabelText, 5, 2)
		Me.tlpExportMaintenance.Controls.Add(Me.picIcon, 1, 3)
		Me.tlpExportMaintenance.Controls.Add(Me.txtReportIcon, 2, 3)
		Me.tlpExportMaintenance.Dock = System.Windows.Forms.DockStyle.Fill
		Me.tlpExportMaintenance.Location = New System.Drawing.Point(0, 0)
		Me.tlpExportMaintenance.Name = "tlpExportMaintenance"
		Me.tlpExportMaintenance.RowCount = 10
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle())
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle())
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle())
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle())
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle())
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle())
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle())
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
		Me.tlpExportMaintenance.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
		Me.tlpExportMaintenance.Size = New System.Drawing.Size(818, 668)
		Me.tlpExportMaintenance.TabIndex = 0
		'
		'lblReportName
		'
		Me.lblReportName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblReportName.AutoSize = True
		Me.lblReportName.Location = New System.Drawing.Point(3, 7)
		Me.lblReportName.Name = "lblReportName"
		Me.lblReportName.Size = New System.Drawing.Size(139, 15)
		Me.lblReportName.TabIndex = 0
		Me.lblReportName.Text = "Report Name"
		'
		'txtReportName
		'
		Me.txtReportName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpExportMaintenance.SetColumnSpan(Me.txtReportName, 2)
		Me.txtReportName.Location = New System.Drawing.Point(148, 3)
		Me.txtReportName.Name = "txtReportName"
		Me.txtReportName.Size = New System.Drawing.Size(144, 23)
		Me.txtReportName.TabIndex = 15
		'
		'lblShowZeros
		'
		Me.lblShowZeros.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblShowZeros.AutoSize = True
		Me.lblShowZeros.Location = New System.Drawing.Point(298, 7)
		Me.lblShowZeros.Name = "lblShowZeros"
		Me.lblShowZeros.Size = New System.Drawing.Size(85, 15)
		Me.lblShowZeros.TabIndex = 8
		Me.lblShowZeros.Text = "Show Zeros"
		'
		'lblColumnWidth
		'
		Me.lblColumnWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblColumnWidth.AutoSize = True
		Me.lblColumnWidth.Location = New System.Drawing.Point(298, 36)
		Me.lblColumnWidth.Name = "lblColumnWidth"
		Me.lblColumnWidth.Size = New System.Drawing.Size(85, 15)
		Me.lblColumnWidth.TabIndex = 3
		Me.lblColumnWidth.Text = "Column Width"
		'
		'lblDateFormat
		'
		Me.lblDateFormat.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDateFormat.AutoSize = True
		Me.lblDateFormat.Location = New System.Drawing.Point(3, 36)
		Me.lblDateFormat.Name = "lblDateFormat"
		Me.lblDateFormat.Size = New System.Drawing.Size(139, 15)
		Me.lblDateFormat.TabIndex = 2
		Me.lblDateFormat.Text = "Date Format"
		'
		'lblToolTip
		'
		Me.lblToolTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblToolTip.AutoSize = True
		Me.lblToolTip.Location = New System.Drawing.Point(3, 65)
		Me.lblToolTip.Name = "lblToolTip"
		Me.lblToolTip.Size = New System.Drawing.Size(139, 15)
		Me.lblToolTip.TabIndex = 7
		Me.lblToolTip.Text = "ToolTip"
		'
		'txtDateFormat
		'
		Me.txtDateFormat.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpExportMaintenance.SetColumnSpan(Me.txtDateFormat, 2)
		Me.txtDateFormat.Location = New System.Drawing.Point(148, 32)
		Me.txtDateFormat.Name = "txtDateFormat"
		Me.txtDateFormat.Size = New System.Drawing.Size(144, 23)
		Me.txtDateFormat.TabIndex = 17
		Me.txtDateFormat.Text = "dd MMM yy HH:mm"
		'
		'txtTooltip
		'
		Me.txtTooltip.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpExportMaintenance.SetColumnSpan(Me.txtTooltip, 4)
		Me.txtTooltip.Location = New System.Drawing.Point(148, 61)
		Me.txtTooltip.Name = "txtTooltip"
		Me.txtTooltip.Size = New System.Drawing.Size(335, 23)
		Me.txtTooltip.TabIndex = 18
		'
		'chkShowZeros
		'
		Me.chkShowZeros.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkShowZeros.AutoSize = True
		Me.chkShowZeros.Checked = True
		Me.chkShowZeros.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkShowZeros.Location = New System.Drawing.Point(389, 3)
		Me.chkShowZeros.Name = "chkShowZeros"
		Me.chkShowZeros.Padding = New System.Windows.Forms.Padding(0, 5, 0, 4)
		Me.chkShowZeros.Size = New System.Drawing.Size(94, 23)
		Me.chkShowZeros.TabIndex = 23
		Me.chkShowZeros.UseVisualStyleBackColor = True
		'
		'nudColumnWidth
		'
		Me.nudColumnWidth.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.nudColumnWidth.DecimalPlaces = 1
		Me.nudColumnWidth.Location = New System.Drawing.Point(389, 32)
		Me.nudColumnWidth.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.nudColumnWidth.Name = "nudColumnWidth"
		Me.nudColumnWidth.Size = New System.Drawing.Size(56, 23)
		Me.nudColumnWidth.TabIndex = 28
		Me.nudColumnWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.nudColumnWidth.Value = New Decimal(New Integer() {12, 0, 0, 0})
		'
		'lblFontSize
		'
		Me.lblFontSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblFontSize.AutoSize = True
		Me.lblFontSize.Location = New System.Drawing.Point(489, 7)
		Me.lblFontSize.Name = "lblFontSize"
		Me.lblFontSize.Size = New System.Drawing.Size(95, 15)
		Me.lblFontSize.TabIndex = 4
		Me.lblFontSize.Text = "Font Size"
		'
		'lblHeaderFontSize
		'
		Me.lblHeaderFontSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblHeaderFontSize.AutoSize = True
		Me.lblHeaderFontSize.Location = New System.Drawing.Point(489, 36)
		Me.lblHeaderFontSize.Name = "lblHeaderFontSize"
		Me.lblHeaderFontSize.Size = New System.Drawing.Size(95, 15)
		Me.lblHeaderFontSize.TabIndex = 5
		Me.lblHeaderFontSize.Text = "Header Font Size"
		'
		'nudFontSize
		'
		Me.nudFontSize.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.nudFontSize.DecimalPlaces = 1
		Me.nudFontSize.Location = New System.Drawing.Point(590, 3)
		Me.nudFontSize.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
		Me.nudFontSize.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
		Me.nudFontSize.Name = "nudFontSize"
		Me.nudFontSize.Size = New System.Drawing.Size(56, 23)
		Me.nudFontSize.TabIndex = 27
		Me.nudFontSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.nudFontSize.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'nudHeaderFontSize
		'
		Me.nudHeaderFontSize.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.nudHeaderFontSize.DecimalPlaces = 1
		Me.nudHeaderFontSize.Location = New System.Drawing.Point(590, 32)
		Me.nudHeaderFontSize.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
		Me.nudHeaderFontSize.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
		Me.nudHeaderFontSize.Name = "nudHeaderFontSize"
		Me.nudHeaderFontSize.Size = New System.Drawing.Size(56, 23)
		Me.nudHeaderFontSize.TabIndex = 26
		Me.nudHeaderFontSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.nudHeaderFontSize.Value = New Decimal(New Integer() {11, 0, 0, 0})
		'
		'txtFilterLabelText
		'
		Me.txtFilterLabelText.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtFilterLabelText.Location = New System.Drawing.Point(590, 61)
		Me.txtFilterLabelText.Name = "txtFilterLabelText"
		Me.txtFilterLabelText.Size = New System.Drawing.Size(94, 23)
		Me.txtFilterLabelText.TabIndex = 19
		Me.txtFilterLabelText.Text = "Filter:"
		'
		'lblReportIcon
		'
		Me.lblReportIcon.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblReportIcon.AutoSize = True
		Me.lblReportIcon.Location = New System.Drawing.Point(3, 94)
		Me.lblReportIcon.Name = "lblReportIcon"
		Me.lblReportIcon.Size = New System.Drawing.Size(139, 15)
		Me.lblReportIcon.TabIndex = 1
		Me.lblReportIcon.Text = "Report Icon"
		'
		'lblSQLSelect
		'
		Me.lblSQLSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblSQLSelect.AutoSize = True
		Me.lblSQLSelect.Location = New System.Drawing.Point(3, 145)
		Me.lblSQLSelect.Name = "lblSQLSelect"
		Me.lblSQLSelect.Size = New System.Drawing.Size(139, 15)
		Me.lblSQLSelect.TabIndex = 9
		Me.lblSQLSelect.Text = "SQL Select"
		'
		'txtSQLSelect
		'
		Me.txtSQLSelect.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpExportMaintenance.SetColumnSpan(Me.txtSQLSelect, 7)
		Me.txtSQLSelect.Location = New System.Drawing.Point(148, 119)
		Me.txtSQLSelect.Multiline = True
		Me.txtSQLSelect.Name = "txtSQLSelect"
		Me.txtSQLSelect.Size = New System.Drawing.Size(667, 68)
		Me.txtSQLSelect.TabIndex = 20
		'
		'lblSQLWhere
		'
		Me.lblSQLWhere.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblSQLWhere.AutoSize = True
		Me.lblSQLWhere.Location = New System.Drawing.Point(3, 197)
		Me.lblSQLWhere.Name = "lblSQLWhere"
		Me.lblSQLWhere.Size = New System.Drawing.Size(139, 15)
		Me.lblSQLWhere.TabIndex = 10
		Me.lblSQLWhere.Text = "SQL Where"
		'
		'txtSQLWhere
		'
		Me.txtSQLWhere.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpExportMaintenance.SetColumnSpan(Me.txtSQLWhere, 6)
		Me.txtSQLWhere.Location = New System.Drawing.Point(148, 193)
		Me.txtSQLWhere.Name = "txtSQLWhere"
		Me.txtSQLWhere.Size = New System.Drawing.Size(536, 23)
		Me.txtSQLWhere.TabIndex = 21
		'
		'lblSQLOrderBy
		'
		Me.lblSQLOrderBy.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblSQLOrderBy.AutoSize = True
		Me.lblSQLOrderBy.Location = New System.Drawing.Point(3, 226)
		Me.lblSQLOrderBy.Name = "lblSQLOrderBy"
		Me.lblSQLOrderBy.Size = New System.Drawing.Size(139, 15)
		Me.lblSQLOrderBy.TabIndex = 11
		Me.lblSQLOrderBy.Text = "SQL Order By"
		'
		'txtSQLOrderBy
		'
		Me.txtSQLOrderBy.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpExportMaintenance.SetColumnSpan(Me.txtSQLOrderBy, 6)
		Me.txtSQLOrderBy.Location = New System.Drawing.Point(148, 222)
		Me.txtSQLOrderBy.Name = "txtSQLOrderBy"
		Me.txtSQLOrderBy.Size = New System.Drawing.Size(536, 23)
		Me.txtSQLOrderBy.TabIndex = 22
		'
		'lblReportColumns
		'
		Me.lblReportColumns.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblReportColumns.AutoSize = True
		Me.lblReportColumns.Location = New System.Drawing.Point(3, 330)
		Me.lblReportColumns.Name = "lblReportColumns"
		Me.lblReportColumns.Size = New System.Drawing.Size(139, 15)
		Me.lblReportColumns.TabIndex = 12
		Me.lblReportColumns.Text = "Report Columns"
		'
		'gexReportColumns
		'
		Me.gexReportColumns.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexReportColumns.AllowColumnDrag = False
		Me.gexReportColumns.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexReportColumns.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.gexReportColumns.AutomaticSort = False
		Me.gexReportColumns.ColumnAutoResize = True
		Me.tlpExportMaintenance.SetColumnSpan(Me.gexReportColumns, 7)
		gexReportColumns_DesignTimeLayout.LayoutString = resources.GetString("gexReportColumns_DesignTimeLayout.LayoutString")
		Me.gexReportColumns.DesignTimeLayout = gexReportColumns_DesignTimeLayout
		Me.gexReportColumns.GroupByBoxVisible = False
		Me.gexReportColumns.Location = New System.Drawing.Point(148, 251)
		Me.gexReportColumns.Name = "gexReportColumns"
		Me.gexReportColumns.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexReportColumns.Size = New System.Drawing.Size(667, 174)
		Me.gexReportColumns.TabIndex = 29
		'
		'lblSelectionPromptCriteria
		'
		Me.lblSelectionPromptCriteria.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblSelectionPromptCriteria.AutoSize = True
		Me.lblSelectionPromptCriteria.Location = New System.Drawing.Point(3, 490)
		Me.lblSelectionPromptCriteria.Name = "lblSelectionPromptCriteria"
		Me.lblSelectionPromptCriteria.Size = New System.Drawing.Size(139, 15)
		Me.lblSelectionPromptCriteria.TabIndex = 14
		Me.lblSelectionPromptCriteria.Text = "Selection Prompt Criteria"
		'
		'lblFormattedFields
		'
		Me.lblFormattedFields.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblFormattedFields.AutoSize = True
		Me.lblFormattedFields.Location = New System.Drawing.Point(3, 610)
		Me.lblFormattedFields.Name = "lblFormattedFields"
		Me.lblFormattedFields.Size = New System.Drawing.Size(139, 15)
		Me.lblFormattedFields.TabIndex = 13
		Me.lblFormattedFields.Text = "Formatted Fields"
		'
		'gexSelectionPromptCriteria
		'
		Me.gexSelectionPromptCriteria.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexSelectionPromptCriteria.AllowColumnDrag = False
		Me.gexSelectionPromptCriteria.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexSelectionPromptCriteria.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.gexSelectionPromptCriteria.ColumnAutoResize = True
		Me.tlpExportMaintenance.SetColumnSpan(Me.gexSelectionPromptCriteria, 7)
		gexSelectionPromptCriteria_DesignTimeLayout.LayoutString = resources.GetString("gexSelectionPromptCriteria_DesignTimeLayout.LayoutString")
		Me.gexSelectionPromptCriteria.DesignTimeLayout = gexSelectionPromptCriteria_DesignTimeLayout
		Me.gexSelectionPromptCriteria.GroupByBoxVisible = False
		Me.gexSelectionPromptCriteria.Location = New System.Drawing.Point(148, 431)
		Me.gexSelectionPromptCriteria.Name = "gexSelectionPromptCriteria"
		Me.gexSelectionPromptCriteria.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexSelectionPromptCriteria.Size = New System.Drawing.Size(667, 134)
		Me.gexSelectionPromptCriteria.TabIndex = 31
		'
		'gexFormattedFields
		'
		Me.gexFormattedFields.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexFormattedFields.AllowColumnDrag = False
		Me.gexFormattedFields.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexFormattedFields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.gexFormattedFields.ColumnAutoResize = True
		Me.tlpExportMaintenance.SetColumnSpan(Me.gexFormattedFields, 7)
		gexFormattedFields_DesignTimeLayout.LayoutString = resources.GetString("gexFormattedFields_DesignTimeLayout.LayoutString")
		Me.gexFormattedFields.DesignTimeLayout = gexFormattedFields_DesignTimeLayout
		Me.gexFormattedFields.GroupByBoxVisible = False
		Me.gexFormattedFields.Location = New System.Drawing.Point(148, 571)
		Me.gexFormattedFields.Name = "gexFormattedFields"
		Me.gexFormattedFields.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
		Me.gexFormattedFields.Size = New System.Drawing.Size(667, 94)
		Me.gexFormattedFields.TabIndex = 30
		'
		'lblFilterLabelText
		'
		Me.lblFilterLabelText.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblFilterLabelText.AutoSize = True
		Me.lblFilterLabelText.Location = New System.Drawing.Point(489, 65)
		Me.lblFilterLabelText.Name = "lblFilterLabelText"
		Me.lblFilterLabelText.Size = New System.Drawing.Size(95, 15)
		Me.lblFilterLabelText.TabIndex = 6
		Me.lblFilterLabelText.Text = "Filter Label Text"
		'
		'picIcon
		'
		Me.picIcon.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.picIcon.Location = New System.Drawing.Point(145, 89)
		Me.picIcon.Margin = New System.Windows.Forms.Padding(0)
		Me.picIcon.Name = "picIcon"
		Me.picIcon.Size = New System.Drawing.Size(24, 24)
		Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picIcon.TabIndex = 32
		Me.picIcon.TabStop = False
		'
		'txtReportIcon
		'
		Me.txtReportIcon.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tlpExportMaintenance.SetColumnSpan(Me.txtReportIcon, 6)
		Me.txtReportIcon.Location = New System.Drawing.Point(198, 90)
		Me.txtReportIcon.Name = "txtReportIcon"
		Me.txtReportIcon.ReadOnly = True
		Me.txtReportIcon.Size = New System.Drawing.Size(617, 23)
		Me.txtReportIcon.TabIndex = 16
		'
		'pnlExportMaintenance
		'
		Me.pnlExportMaintenance.AutoScroll = True
		Me.pnlExportMaintenance.Controls.Add(Me.tlpExportMaintenance)
		Me.pnlExportMaintenance.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlExportMaintenance.Location = New System.Drawing.Point(0, 25)
		Me.pnlExportMaintenance.Name = "pnlExportMaintenance"
		Me.pnlExportMaintenance.Size = New System.Drawing.Size(818, 668)
		Me.pnlExportMaintenance.TabIndex = 2
		'
		'tsExportMaintenance
		'
		Me.tsExportMaintenance.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbOpen, Me.tsbSave, Me.tsSeparator1, Me.tsbLoadFromDatabase, Me.tsbSaveToDatabase, Me.tsbDeleteFromDatabase, Me.tsSeparator2, Me.tsbLoadIcon, Me.tsbClose, Me.tsbReloadReports})
		Me.tsExportMaintenance.Location = New System.Drawing.Point(0, 0)
		Me.tsExportMaintenance.Name = "tsExportMaintenance"
		Me.tsExportMaintenance.Size = New System.Drawing.Size(818, 25)
		Me.tsExportMaintenance.TabIndex = 1
		Me.tsExportMaintenance.Text = "ToolStrip1"
		'
		'tsbNew
		'
		Me.tsbNew.Image = My.Resources.Resources.page_add
		Me.tsbNew.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbNew.Name = "tsbNew"
		Me.tsbNew.Size = New System.Drawing.Size(51, 22)
		Me.tsbNew.Text = "New"
		'
		'tsbOpen
		'
		Me.tsbOpen.Image = My.Resources.Resources.folder
		Me.tsbOpen.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbOpen.Name = "tsbOpen"
		Me.tsbOpen.Size = New System.Drawing.Size(56, 22)
		Me.tsbOpen.Text = "Open"
		'
		'tsbSave
		'
		Me.tsbSave.Image = My.Resources.Resources.disk
		Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbSave.Name = "tsbSave"
		Me.tsbSave.Size = New System.Drawing.Size(67, 22)
		Me.tsbSave.Text = "Save As"
		'
		'tsSeparator1
		'
		Me.tsSeparator1.Name = "tsSeparator1"
		Me.tsSeparator1.Size = New System.Drawing.Size(6, 25)
		'
		'tsbLoadFromDatabase
		'
		Me.tsbLoadFromDatabase.Image = My.Resources.Resources.folder_database
		Me.tsbLoadFromDatabase.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbLoadFromDatabase.Name = "tsbLoadFromDatabase"
		Me.tsbLoadFromDatabase.Size = New System.Drawing.Size(135, 22)
		Me.tsbLoadFromDatabase.Text = "Load From Database"
		'
		'tsbSaveToDatabase
		'
		Me.tsbSaveToDatabase.Image = My.Resources.Resources.database_save
		Me.tsbSaveToDatabase.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbSaveToDatabase.Name = "tsbSaveToDatabase"
		Me.tsbSaveToDatabase.Size = New System.Drawing.Size(119, 22)
		Me.tsbSaveToDatabase.Text = "Save To Database"
		'
		'tsbDeleteFromDatabase
		'
		Me.tsbDeleteFromDatabase.Image = My.Resources.Resources.database_delete
		Me.tsbDeleteFromDatabase.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbDeleteFromDatabase.Name = "tsbDeleteFromDatabase"
		Me.tsbDeleteFromDatabase.Size = New System.Drawing.Size(142, 22)
		Me.tsbDeleteFromDatabase.Text = "Delete From Database"
		'
		'tsSeparator2
		'
		Me.tsSeparator2.Name = "tsSeparator2"
		Me.tsSeparator2.Size = New System.Drawing.Size(6, 25)
		'
		'tsbLoadIcon
		'
		Me.tsbLoadIcon.Image = My.Resources.Resources.folder_image
		Me.tsbLoadIcon.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbLoadIcon.Name = "tsbLoadIcon"
		Me.tsbLoadIcon.Size = New System.Drawing.Size(79, 22)
		Me.tsbLoadIcon.Text = "Load Icon"
		'
		'tsbClose
		'
		Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
		Me.tsbClose.Image = My.Resources.Resources.cross
		Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbClose.Name = "tsbClose"
		Me.tsbClose.Size = New System.Drawing.Size(56, 22)
		Me.tsbClose.Text = "Close"
		'
		'tsbReloadReports
		'
		Me.tsbReloadReports.Image = My.Resources.Resources.lightning
		Me.tsbReloadReports.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbReloadReports.Name = "tsbReloadReports"
		Me.tsbReloadReports.Size = New System.Drawing.Size(106, 20)
		Me.tsbReloadReports.Text = "Reload Reports"
		'
		'ucExportReportMaintenance
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.pnlExportMaintenance)
		Me.Controls.Add(Me.tsExportMaintenance)
		Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "ucExportReportMaintenance"
		Me.Size = New System.Drawing.Size(818, 693)
		Me.tlpExportMaintenance.ResumeLayout(False)
		Me.tlpExportMaintenance.PerformLayout()
		CType(Me.nudColumnWidth, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nudFontSize, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nudHeaderFontSize, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gexReportColumns, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gexSelectionPromptCriteria, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gexFormattedFields, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlExportMaintenance.ResumeLayout(False)
		Me.pnlExportMaintenance.PerformLayout()
		Me.tsExportMaintenance.ResumeLayout(False)
		Me.tsExportMaintenance.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents tlpExportMaintenance As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents pnlExportMaintenance As System.Windows.Forms.Panel
	Friend WithEvents lblReportName As System.Windows.Forms.Label
	Friend WithEvents lblReportIcon As System.Windows.Forms.Label
	Friend WithEvents lblDateFormat As System.Windows.Forms.Label
	Friend WithEvents lblColumnWidth As System.Windows.Forms.Label
	Friend WithEvents lblFontSize As System.Windows.Forms.Label
	Friend WithEvents lblHeaderFontSize As System.Windows.Forms.Label
	Friend WithEvents lblFilterLabelText As System.Windows.Forms.Label
	Friend WithEvents lblToolTip As System.Windows.Forms.Label
	Friend WithEvents lblShowZeros As System.Windows.Forms.Label
	Friend WithEvents lblSQLSelect As System.Windows.Forms.Label
	Friend WithEvents lblSQLWhere As System.Windows.Forms.Label
	Friend WithEvents lblSQLOrderBy As System.Windows.Forms.Label
	Friend WithEvents lblReportColumns As System.Windows.Forms.Label
	Friend WithEvents lblFormattedFields As System.Windows.Forms.Label
	Friend WithEvents lblSelectionPromptCriteria As System.Windows.Forms.Label
	Friend WithEvents txtReportName As System.Windows.Forms.TextBox
	Friend WithEvents txtReportIcon As System.Windows.Forms.TextBox
	Friend WithEvents txtDateFormat As System.Windows.Forms.TextBox
	Friend WithEvents txtTooltip As System.Windows.Forms.TextBox
	Friend WithEvents txtFilterLabelText As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLSelect As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLWhere As System.Windows.Forms.TextBox
	Friend WithEvents txtSQLOrderBy As System.Windows.Forms.TextBox
	Friend WithEvents chkShowZeros As System.Windows.Forms.CheckBox
	Friend WithEvents nudHeaderFontSize As System.Windows.Forms.NumericUpDown
	Friend WithEvents nudFontSize As System.Windows.Forms.NumericUpDown
	Friend WithEvents nudColumnWidth As System.Windows.Forms.NumericUpDown
	Friend WithEvents tsExportMaintenance As System.Windows.Forms.ToolStrip
	Friend WithEvents gexReportColumns As Janus.Windows.GridEX.GridEX
	Friend WithEvents gexSelectionPromptCriteria As Janus.Windows.GridEX.GridEX
	Friend WithEvents gexFormattedFields As Janus.Windows.GridEX.GridEX
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbLoadIcon As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbLoadFromDatabase As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSaveToDatabase As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDeleteFromDatabase As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbReloadReports As System.Windows.Forms.ToolStripButton
End Class
