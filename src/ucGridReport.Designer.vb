<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGridReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucGridReport))
        Dim gexGridReport_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.tsReports = New System.Windows.Forms.ToolStrip()
        Me.tslReport = New System.Windows.Forms.ToolStripLabel()
        Me.tslReportsStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbSaveLayout = New System.Windows.Forms.ToolStripButton()
        Me.tsbReportsPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbIncludeClosed = New System.Windows.Forms.ToolStripButton()
        Me.tsbAllJobs = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tstClientLike = New System.Windows.Forms.ToolStripTextBox()
        Me.tslClientLike = New System.Windows.Forms.ToolStripLabel()
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbReportsRefresh = New System.Windows.Forms.ToolStripButton()
        Me.gexGridReport = New Janus.Windows.GridEX.GridEX()
        Me.tsReports.SuspendLayout()
        CType(Me.gexGridReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tsReports
        '
        Me.tsReports.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsReports.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslReport, Me.tslReportsStatus, Me.tsbClose, Me.tsbSaveLayout, Me.tsbReportsPrint, Me.tsSeparator1, Me.tsbIncludeClosed, Me.tsbAllJobs, Me.tsSeparator2, Me.tstClientLike, Me.tslClientLike, Me.tsSeparator3, Me.tsbReportsRefresh})
        Me.tsReports.Location = New System.Drawing.Point(0, 0)
        Me.tsReports.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsReports.Name = "tsReports"
        Me.tsReports.Padding = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.tsReports.Size = New System.Drawing.Size(900, 25)
        Me.tsReports.TabIndex = 6
        Me.tsReports.Text = "tsReports"
        '
        'tslReport
        '
        Me.tslReport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslReport.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslReport.Name = "tslReport"
        Me.tslReport.Size = New System.Drawing.Size(57, 22)
        Me.tslReport.Text = "Report"
        '
        'tslReportsStatus
        '
        Me.tslReportsStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslReportsStatus.ForeColor = System.Drawing.Color.ForestGreen
        Me.tslReportsStatus.Name = "tslReportsStatus"
        Me.tslReportsStatus.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tslReportsStatus.Size = New System.Drawing.Size(134, 22)
        Me.tslReportsStatus.Text = "Data Loading . . . ."
        Me.tslReportsStatus.Visible = False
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
        'tsbSaveLayout
        '
        Me.tsbSaveLayout.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSaveLayout.Image = My.Resources.Resources.table_save
        Me.tsbSaveLayout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveLayout.Name = "tsbSaveLayout"
        Me.tsbSaveLayout.Size = New System.Drawing.Size(90, 22)
        Me.tsbSaveLayout.Text = "Save Layout"
        Me.tsbSaveLayout.ToolTipText = "Log in as Admin to save report layout"
        '
        'tsbReportsPrint
        '
        Me.tsbReportsPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbReportsPrint.Image = My.Resources.Resources.printer
        Me.tsbReportsPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReportsPrint.Name = "tsbReportsPrint"
        Me.tsbReportsPrint.Size = New System.Drawing.Size(96, 22)
        Me.tsbReportsPrint.Text = "Print Preview"
        '
        'tsSeparator1
        '
        Me.tsSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsSeparator1.Name = "tsSeparator1"
        Me.tsSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbIncludeClosed
        '
        Me.tsbIncludeClosed.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbIncludeClosed.CheckOnClick = True
        Me.tsbIncludeClosed.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbIncludeClosed.Image = CType(resources.GetObject("tsbIncludeClosed.Image"), System.Drawing.Image)
        Me.tsbIncludeClosed.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbIncludeClosed.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.tsbIncludeClosed.Name = "tsbIncludeClosed"
        Me.tsbIncludeClosed.Size = New System.Drawing.Size(89, 22)
        Me.tsbIncludeClosed.Text = "Include Closed"
        '
        'tsbAllJobs
        '
        Me.tsbAllJobs.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAllJobs.CheckOnClick = True
        Me.tsbAllJobs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbAllJobs.Image = CType(resources.GetObject("tsbAllJobs.Image"), System.Drawing.Image)
        Me.tsbAllJobs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAllJobs.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.tsbAllJobs.Name = "tsbAllJobs"
        Me.tsbAllJobs.Size = New System.Drawing.Size(51, 22)
        Me.tsbAllJobs.Text = "All Jobs"
        '
        'tsSeparator2
        '
        Me.tsSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsSeparator2.Name = "tsSeparator2"
        Me.tsSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tstClientLike
        '
        Me.tstClientLike.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tstClientLike.Name = "tstClientLike"
        Me.tstClientLike.Size = New System.Drawing.Size(116, 25)
        '
        'tslClientLike
        '
        Me.tslClientLike.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tslClientLike.Name = "tslClientLike"
        Me.tslClientLike.Size = New System.Drawing.Size(65, 22)
        Me.tslClientLike.Text = "Client Like:"
        '
        'tsSeparator3
        '
        Me.tsSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsSeparator3.Name = "tsSeparator3"
        Me.tsSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbReportsRefresh
        '
        Me.tsbReportsRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbReportsRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbReportsRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReportsRefresh.Name = "tsbReportsRefresh"
        Me.tsbReportsRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbReportsRefresh.Text = "Refresh"
        '
        'gexGridReport
        '
        Me.gexGridReport.BackgroundImage = CType(resources.GetObject("gexGridReport.BackgroundImage"), System.Drawing.Image)
        Me.gexGridReport.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.gexGridReport.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.gexGridReport.CardColumnHeaderFormatStyle.BackColorGradient = System.Drawing.Color.LightGray
        Me.gexGridReport.CardColumnHeaderFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Vertical
        Me.gexGridReport.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.Horizontal
        Me.gexGridReport.CenterSingleCard = False
        gexGridReport_DesignTimeLayout.LayoutString = resources.GetString("gexGridReport_DesignTimeLayout.LayoutString")
        Me.gexGridReport.DesignTimeLayout = gexGridReport_DesignTimeLayout
        Me.gexGridReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexGridReport.ExpandableCards = False
        Me.gexGridReport.GroupByBoxVisible = False
        Me.gexGridReport.Location = New System.Drawing.Point(0, 25)
        Me.gexGridReport.Name = "gexGridReport"
        Me.gexGridReport.Size = New System.Drawing.Size(900, 455)
        Me.gexGridReport.TabIndex = 7
        Me.gexGridReport.UpdateMode = Janus.Windows.GridEX.UpdateMode.LostFocus
        '
        'ucGridReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gexGridReport)
        Me.Controls.Add(Me.tsReports)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucGridReport"
        Me.Size = New System.Drawing.Size(900, 480)
        Me.tsReports.ResumeLayout(False)
        Me.tsReports.PerformLayout()
        CType(Me.gexGridReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsReports As System.Windows.Forms.ToolStrip
    Friend WithEvents tslReport As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbReportsPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSaveLayout As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbReportsRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslReportsStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents gexGridReport As Janus.Windows.GridEX.GridEX
    Friend WithEvents tslClientLike As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstClientLike As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbAllJobs As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbIncludeClosed As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
