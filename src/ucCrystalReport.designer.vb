<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCrystalReport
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
        Me.tsReports = New System.Windows.Forms.ToolStrip()
        Me.tslReport = New System.Windows.Forms.ToolStripLabel()
        Me.tslReportsStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbZoom = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmPageWidth = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmWholePage = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm150 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCustomize = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.tsbCloseView = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbGoToPage = New System.Windows.Forms.ToolStripButton()
        Me.tsbLast = New System.Windows.Forms.ToolStripButton()
        Me.tsbNext = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrevious = New System.Windows.Forms.ToolStripButton()
        Me.tsbFirst = New System.Windows.Forms.ToolStripButton()
        Me.tsbGroupTree = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbExport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsbExportToExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbExportToPDF = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.crViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.tsReports.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsReports
        '
        Me.tsReports.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsReports.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslReport, Me.tslReportsStatus, Me.tsbClose, Me.tsbZoom, Me.tsbFind, Me.tsbCloseView, Me.tsSeparator1, Me.tsbGoToPage, Me.tsbLast, Me.tsbNext, Me.tsbPrevious, Me.tsbFirst, Me.tsbGroupTree, Me.tsSeparator2, Me.tsbPrint, Me.tsbExport, Me.tsSeparator3, Me.tsbRefresh})
        Me.tsReports.Location = New System.Drawing.Point(0, 0)
        Me.tsReports.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsReports.Name = "tsReports"
        Me.tsReports.Padding = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.tsReports.Size = New System.Drawing.Size(990, 25)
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
        'tsbZoom
        '
        Me.tsbZoom.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbZoom.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmPageWidth, Me.tsmWholePage, Me.tsm400, Me.tsm300, Me.tsm200, Me.tsm150, Me.tsm100, Me.tsm75, Me.tsm50, Me.tsm25, Me.tsmCustomize})
        Me.tsbZoom.Image = My.Resources.Resources.magnifier_zoom_in
        Me.tsbZoom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbZoom.Name = "tsbZoom"
        Me.tsbZoom.Size = New System.Drawing.Size(68, 22)
        Me.tsbZoom.Text = "Zoom"
        '
        'tsmPageWidth
        '
        Me.tsmPageWidth.Name = "tsmPageWidth"
        Me.tsmPageWidth.Size = New System.Drawing.Size(139, 22)
        Me.tsmPageWidth.Tag = "1"
        Me.tsmPageWidth.Text = "Page Width"
        '
        'tsmWholePage
        '
        Me.tsmWholePage.Name = "tsmWholePage"
        Me.tsmWholePage.Size = New System.Drawing.Size(139, 22)
        Me.tsmWholePage.Tag = "2"
        Me.tsmWholePage.Text = "Whole Page"
        '
        'tsm400
        '
        Me.tsm400.Name = "tsm400"
        Me.tsm400.Size = New System.Drawing.Size(139, 22)
        Me.tsm400.Tag = "400"
        Me.tsm400.Text = "400%"
        '
        'tsm300
        '
        Me.tsm300.Name = "tsm300"
        Me.tsm300.Size = New System.Drawing.Size(139, 22)
        Me.tsm300.Tag = "300"
        Me.tsm300.Text = "300%"
        '
        'tsm200
        '
        Me.tsm200.Name = "tsm200"
        Me.tsm200.Size = New System.Drawing.Size(139, 22)
        Me.tsm200.Tag = "200"
        Me.tsm200.Text = "200%"
        '
        'tsm150
        '
        Me.tsm150.Name = "tsm150"
        Me.tsm150.Size = New System.Drawing.Size(139, 22)
        Me.tsm150.Tag = "150"
        Me.tsm150.Text = "150%"
        '
        'tsm100
        '
        Me.tsm100.Name = "tsm100"
        Me.tsm100.Size = New System.Drawing.Size(139, 22)
        Me.tsm100.Tag = "100"
        Me.tsm100.Text = "100%"
        '
        'tsm75
        '
        Me.tsm75.Name = "tsm75"
        Me.tsm75.Size = New System.Drawing.Size(139, 22)
        Me.tsm75.Tag = "75"
        Me.tsm75.Text = "75%"
        '
        'tsm50
        '
        Me.tsm50.Name = "tsm50"
        Me.tsm50.Size = New System.Drawing.Size(139, 22)
        Me.tsm50.Tag = "50"
        Me.tsm50.Text = "50%"
        '
        'tsm25
        '
        Me.tsm25.Name = "tsm25"
        Me.tsm25.Size = New System.Drawing.Size(139, 22)
        Me.tsm25.Tag = "25"
        Me.tsm25.Text = "25%"
        '
        'tsmCustomize
        '
        Me.tsmCustomize.Name = "tsmCustomize"
        Me.tsmCustomize.Size = New System.Drawing.Size(139, 22)
        Me.tsmCustomize.Tag = "0"
        Me.tsmCustomize.Text = "Customize..."
        '
        'tsbFind
        '
        Me.tsbFind.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbFind.Image = My.Resources.Resources.document_inspector
        Me.tsbFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Size = New System.Drawing.Size(50, 22)
        Me.tsbFind.Text = "Find"
        '
        'tsbCloseView
        '
        Me.tsbCloseView.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCloseView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCloseView.Image = My.Resources.Resources.document_vertical
        Me.tsbCloseView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCloseView.Name = "tsbCloseView"
        Me.tsbCloseView.Size = New System.Drawing.Size(23, 22)
        Me.tsbCloseView.Text = "Close View"
        Me.tsbCloseView.ToolTipText = "Close the currently displayed report view"
        '
        'tsSeparator1
        '
        Me.tsSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsSeparator1.Name = "tsSeparator1"
        Me.tsSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbGoToPage
        '
        Me.tsbGoToPage.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbGoToPage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGoToPage.Image = My.Resources.Resources.resultset_goto
        Me.tsbGoToPage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGoToPage.Name = "tsbGoToPage"
        Me.tsbGoToPage.Size = New System.Drawing.Size(23, 22)
        Me.tsbGoToPage.Text = "Go To Page"
        Me.tsbGoToPage.ToolTipText = "Go to the specific page of the report"
        '
        'tsbLast
        '
        Me.tsbLast.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbLast.Image = My.Resources.Resources.resultset_last
        Me.tsbLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbLast.Name = "tsbLast"
        Me.tsbLast.Size = New System.Drawing.Size(23, 22)
        Me.tsbLast.Text = "Last Page"
        Me.tsbLast.ToolTipText = "Go to the last page of the report"
        '
        'tsbNext
        '
        Me.tsbNext.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNext.Image = My.Resources.Resources.resultset_next
        Me.tsbNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNext.Name = "tsbNext"
        Me.tsbNext.Size = New System.Drawing.Size(23, 22)
        Me.tsbNext.Text = "Next Page"
        Me.tsbNext.ToolTipText = "Go to the next page of the report"
        '
        'tsbPrevious
        '
        Me.tsbPrevious.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPrevious.Image = My.Resources.Resources.resultset_previous
        Me.tsbPrevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrevious.Name = "tsbPrevious"
        Me.tsbPrevious.Size = New System.Drawing.Size(23, 22)
        Me.tsbPrevious.Text = "Previouse Page"
        Me.tsbPrevious.ToolTipText = "Go to the previous page of the report"
        '
        'tsbFirst
        '
        Me.tsbFirst.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbFirst.Image = My.Resources.Resources.resultset_first
        Me.tsbFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFirst.Name = "tsbFirst"
        Me.tsbFirst.Size = New System.Drawing.Size(23, 22)
        Me.tsbFirst.Text = "First Page"
        Me.tsbFirst.ToolTipText = "Go to the first page of the report"
        '
        'tsbGroupTree
        '
        Me.tsbGroupTree.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbGroupTree.CheckOnClick = True
        Me.tsbGroupTree.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGroupTree.Image = My.Resources.Resources.node_tree
        Me.tsbGroupTree.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGroupTree.Name = "tsbGroupTree"
        Me.tsbGroupTree.Size = New System.Drawing.Size(23, 22)
        Me.tsbGroupTree.Text = "Group Tree"
        Me.tsbGroupTree.ToolTipText = "Toggle the Group Tree on report view below"
        '
        'tsSeparator2
        '
        Me.tsSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsSeparator2.Name = "tsSeparator2"
        Me.tsSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbPrint
        '
        Me.tsbPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPrint.Image = My.Resources.Resources.printer
        Me.tsbPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrint.Name = "tsbPrint"
        Me.tsbPrint.Size = New System.Drawing.Size(52, 22)
        Me.tsbPrint.Text = "Print"
        '
        'tsbExport
        '
        Me.tsbExport.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbExportToExcel, Me.tsbExportToPDF})
        Me.tsbExport.Image = My.Resources.Resources.document_export
        Me.tsbExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExport.Name = "tsbExport"
        Me.tsbExport.Size = New System.Drawing.Size(69, 22)
        Me.tsbExport.Text = "Export"
        Me.tsbExport.ToolTipText = "Export report data to a file"
        '
        'tsbExportToExcel
        '
        Me.tsbExportToExcel.Image = My.Resources.Resources.file_extension_xls
        Me.tsbExportToExcel.Name = "tsbExportToExcel"
        Me.tsbExportToExcel.Size = New System.Drawing.Size(152, 22)
        Me.tsbExportToExcel.Text = "To Excel"
        '
        'tsbExportToPDF
        '
        Me.tsbExportToPDF.Image = My.Resources.Resources.file_extension_pdf
        Me.tsbExportToPDF.Name = "tsbExportToPDF"
        Me.tsbExportToPDF.Size = New System.Drawing.Size(152, 22)
        Me.tsbExportToPDF.Text = "To PDF"
        '
        'tsSeparator3
        '
        Me.tsSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsSeparator3.Name = "tsSeparator3"
        Me.tsSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbRefresh
        '
        Me.tsbRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbRefresh.Text = "Refresh"
        '
        'crViewer
        '
        Me.crViewer.ActiveViewIndex = -1
        Me.crViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crViewer.Cursor = System.Windows.Forms.Cursors.Default
        Me.crViewer.DisplayToolbar = False
        Me.crViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crViewer.Location = New System.Drawing.Point(0, 25)
        Me.crViewer.Name = "crViewer"
        Me.crViewer.Size = New System.Drawing.Size(990, 455)
        Me.crViewer.TabIndex = 7
        Me.crViewer.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'ucCrystalReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.crViewer)
        Me.Controls.Add(Me.tsReports)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucCrystalReport"
        Me.Size = New System.Drawing.Size(990, 480)
        Me.tsReports.ResumeLayout(False)
        Me.tsReports.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsReports As System.Windows.Forms.ToolStrip
    Friend WithEvents tslReport As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslReportsStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCloseView As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGoToPage As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGroupTree As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbZoom As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents crViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents tsmPageWidth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWholePage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm150 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCustomize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbExport As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsbExportToExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbExportToPDF As System.Windows.Forms.ToolStripMenuItem

End Class
