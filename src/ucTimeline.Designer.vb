Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Janus.Windows.Common
Imports Janus.Windows.GridEX
Imports Janus.Windows.Schedule
Imports Janus.Windows.TimeLine
Imports Janus.Windows.UI.Dock

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTimeline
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
        Me.components = New System.ComponentModel.Container()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTimeline))
        Me.tsTimeline = New System.Windows.Forms.ToolStrip()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tss1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbGroupBy = New System.Windows.Forms.ToolStripButton()
        Me.tsbExpandAll = New System.Windows.Forms.ToolStripButton()
        Me.tsbCollapseAll = New System.Windows.Forms.ToolStripButton()
        Me.tss2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.tstFindJobNumber = New System.Windows.Forms.ToolStripTextBox()
        Me.tss3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbOptions = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tmlTimeline = New Janus.Windows.TimeLine.TimeLine()
        Me.upmTimeline = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiPanel2 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel2Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.calDateSelector = New Janus.Windows.Schedule.Calendar()
        Me.uiPanel3 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel3Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gexJobRecord = New Janus.Windows.GridEX.GridEX()
        Me.uiPanel1 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.ttpTimeline = New System.Windows.Forms.ToolTip(Me.components)
        Me.jstTimeline = New Janus.Windows.Common.JanusSuperTip(Me.components)
        Me.tsbNewJob = New System.Windows.Forms.ToolStripButton()
        Me.tsTimeline.SuspendLayout()
        CType(Me.tmlTimeline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upmTimeline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel2.SuspendLayout()
        Me.uiPanel2Container.SuspendLayout()
        CType(Me.calDateSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel3.SuspendLayout()
        Me.uiPanel3Container.SuspendLayout()
        CType(Me.gexJobRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel1.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsTimeline
        '
        Me.tsTimeline.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefresh, Me.tsbNewJob, Me.tsbSave, Me.tss1, Me.tsbGroupBy, Me.tsbExpandAll, Me.tsbCollapseAll, Me.tss2, Me.tsbFind, Me.tstFindJobNumber, Me.tss3, Me.tsbOptions, Me.tsbClose})
        Me.tsTimeline.Location = New System.Drawing.Point(0, 0)
        Me.tsTimeline.Name = "tsTimeline"
        Me.tsTimeline.Size = New System.Drawing.Size(882, 25)
        Me.tsTimeline.TabIndex = 0
        Me.tsTimeline.Text = "Timeline"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbRefresh.Text = "Refresh"
        Me.tsbRefresh.ToolTipText = "Save pending changes and refresh Timeline data"
        '
        'tsbSave
        '
        Me.tsbSave.Image = My.Resources.Resources.disk
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(100, 22)
        Me.tsbSave.Text = "Save Changes"
        Me.tsbSave.ToolTipText = "Save pending data changes"
        '
        'tss1
        '
        Me.tss1.Name = "tss1"
        Me.tss1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbGroupBy
        '
        Me.tsbGroupBy.Image = My.Resources.Resources.node_tree
        Me.tsbGroupBy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGroupBy.Name = "tsbGroupBy"
        Me.tsbGroupBy.Size = New System.Drawing.Size(76, 22)
        Me.tsbGroupBy.Text = "Group By"
        Me.tsbGroupBy.ToolTipText = "Display Group By settings"
        '
        'tsbExpandAll
        '
        Me.tsbExpandAll.Image = My.Resources.Resources.bullet_toggle_plus
        Me.tsbExpandAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExpandAll.Name = "tsbExpandAll"
        Me.tsbExpandAll.Size = New System.Drawing.Size(82, 22)
        Me.tsbExpandAll.Text = "Expand All"
        Me.tsbExpandAll.ToolTipText = "Expand All Timeline Groups"
        '
        'tsbCollapseAll
        '
        Me.tsbCollapseAll.Image = My.Resources.Resources.bullet_toggle_minus
        Me.tsbCollapseAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCollapseAll.Name = "tsbCollapseAll"
        Me.tsbCollapseAll.Size = New System.Drawing.Size(89, 22)
        Me.tsbCollapseAll.Text = "Collaspe All"
        Me.tsbCollapseAll.ToolTipText = "Collaspe All Timeline Groups"
        '
        'tss2
        '
        Me.tss2.Name = "tss2"
        Me.tss2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbFind
        '
        Me.tsbFind.Image = My.Resources.Resources.find
        Me.tsbFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Size = New System.Drawing.Size(50, 22)
        Me.tsbFind.Text = "Find"
        Me.tsbFind.ToolTipText = "Find by Job Number"
        '
        'tstFindJobNumber
        '
        Me.tstFindJobNumber.Name = "tstFindJobNumber"
        Me.tstFindJobNumber.Size = New System.Drawing.Size(100, 25)
        Me.tstFindJobNumber.ToolTipText = "Enter Job Number to find"
        '
        'tss3
        '
        Me.tss3.Name = "tss3"
        Me.tss3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbOptions
        '
        Me.tsbOptions.Image = My.Resources.Resources.wrench
        Me.tsbOptions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOptions.Name = "tsbOptions"
        Me.tsbOptions.Size = New System.Drawing.Size(69, 22)
        Me.tsbOptions.Text = "Options"
        Me.tsbOptions.ToolTipText = "Display Timeline settings"
        '
        'tsbClose
        '
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.Image = My.Resources.Resources.cross
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tsbClose.Size = New System.Drawing.Size(56, 22)
        Me.tsbClose.Text = "Close"
        Me.tsbClose.ToolTipText = "Close Timeline Tab"
        '
        'tmlTimeline
        '
        Me.tmlTimeline.BackgroundFormatStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tmlTimeline.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.tmlTimeline.BackgroundFormatStyle.BackgroundGradientMode = Janus.Windows.TimeLine.BackgroundGradientMode.Vertical
        Me.tmlTimeline.BottomTier.Count = 60
        Me.tmlTimeline.BottomTier.CustomFormat = "HH:mm"
        Me.tmlTimeline.BottomTier.Interval = Janus.Windows.TimeLine.TimeLineInterval.Minute
        Me.tmlTimeline.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tmlTimeline.DropDownCalendar.Name = ""
        Me.tmlTimeline.FirstDate = New Date(2016, 11, 22, 0, 0, 0, 0)
        Me.tmlTimeline.GridLines = Janus.Windows.TimeLine.GridLines.Major
        Me.tmlTimeline.HighlightCurrentTime = True
        Me.tmlTimeline.HorizontalScrollBar = Janus.Windows.TimeLine.HorizontalScrollBar.Both
        Me.tmlTimeline.ItemsLineStyle = Janus.Windows.TimeLine.ItemsLineStyle.Rectangle
        Me.tmlTimeline.ItemsPrefix = "Job No:"
        Me.tmlTimeline.Location = New System.Drawing.Point(0, 0)
        Me.tmlTimeline.MiddleTier.Interval = Janus.Windows.TimeLine.TimeLineInterval.Day
        Me.tmlTimeline.Name = "tmlTimeline"
        Me.tmlTimeline.Size = New System.Drawing.Size(421, 403)
        Me.tmlTimeline.TabIndex = 0
        Me.tmlTimeline.Text = "TimeLine1"
        Me.tmlTimeline.TooltipFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmlTimeline.WorkingTimeFormatStyle.BackColor = System.Drawing.Color.White
        '
        'upmTimeline
        '
        Me.upmTimeline.ContainerControl = Me
        Me.upmTimeline.DockingStyleMode = Janus.Windows.UI.Dock.DockingStyleMode.Win2003
        Me.upmTimeline.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.uiPanel0.Id = New System.Guid("bde25306-a7d9-4793-9cbd-01e37cdbb597")
        Me.uiPanel0.StaticGroup = True
        Me.uiPanel2.Id = New System.Guid("240882d3-e66e-4539-b1d9-5e515b2028e4")
        Me.uiPanel0.Panels.Add(Me.uiPanel2)
        Me.uiPanel3.Id = New System.Guid("8517a6ff-572a-4acf-b713-33f933d630d5")
        Me.uiPanel0.Panels.Add(Me.uiPanel3)
        Me.upmTimeline.Panels.Add(Me.uiPanel0)
        Me.uiPanel1.Id = New System.Guid("8bef4508-54d0-4a83-a285-7cfd71bb5fb8")
        Me.upmTimeline.Panels.Add(Me.uiPanel1)
        '
        'Design Time Panel Info:
        '
        Me.upmTimeline.BeginPanelInfo()
        Me.upmTimeline.AddDockPanelInfo(New System.Guid("bde25306-a7d9-4793-9cbd-01e37cdbb597"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, Janus.Windows.UI.Dock.PanelDockStyle.Left, True, New System.Drawing.Size(453, 405), True)
        Me.upmTimeline.AddDockPanelInfo(New System.Guid("240882d3-e66e-4539-b1d9-5e515b2028e4"), New System.Guid("bde25306-a7d9-4793-9cbd-01e37cdbb597"), 175, True)
        Me.upmTimeline.AddDockPanelInfo(New System.Guid("8517a6ff-572a-4acf-b713-33f933d630d5"), New System.Guid("bde25306-a7d9-4793-9cbd-01e37cdbb597"), 197, True)
        Me.upmTimeline.AddDockPanelInfo(New System.Guid("8bef4508-54d0-4a83-a285-7cfd71bb5fb8"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(423, 405), True)
        Me.upmTimeline.AddFloatingPanelInfo(New System.Guid("bde25306-a7d9-4793-9cbd-01e37cdbb597"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmTimeline.AddFloatingPanelInfo(New System.Guid("240882d3-e66e-4539-b1d9-5e515b2028e4"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmTimeline.AddFloatingPanelInfo(New System.Guid("8517a6ff-572a-4acf-b713-33f933d630d5"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmTimeline.AddFloatingPanelInfo(New System.Guid("8bef4508-54d0-4a83-a285-7cfd71bb5fb8"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmTimeline.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionHeight = 30
        Me.uiPanel0.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel0.Location = New System.Drawing.Point(3, 28)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(453, 405)
        Me.uiPanel0.TabIndex = 4
        '
        'uiPanel2
        '
        Me.uiPanel2.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanel2.InnerContainer = Me.uiPanel2Container
        Me.uiPanel2.Location = New System.Drawing.Point(0, 29)
        Me.uiPanel2.MaximumSize = New System.Drawing.Size(-1, 175)
        Me.uiPanel2.Name = "uiPanel2"
        Me.uiPanel2.Size = New System.Drawing.Size(449, 175)
        Me.uiPanel2.TabIndex = 4
        Me.uiPanel2.Text = "Calendar"
        '
        'uiPanel2Container
        '
        Me.uiPanel2Container.Controls.Add(Me.calDateSelector)
        Me.uiPanel2Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel2Container.Name = "uiPanel2Container"
        Me.uiPanel2Container.Size = New System.Drawing.Size(447, 151)
        Me.uiPanel2Container.TabIndex = 0
        '
        'calDateSelector
        '
        Me.calDateSelector.AutoSize = False
        Me.calDateSelector.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calDateSelector.Location = New System.Drawing.Point(0, 0)
        Me.calDateSelector.Name = "calDateSelector"
        Me.calDateSelector.Size = New System.Drawing.Size(447, 151)
        Me.calDateSelector.TabIndex = 0
        '
        'uiPanel3
        '
        Me.uiPanel3.InnerContainer = Me.uiPanel3Container
        Me.uiPanel3.Location = New System.Drawing.Point(0, 208)
        Me.uiPanel3.Name = "uiPanel3"
        Me.uiPanel3.Size = New System.Drawing.Size(449, 197)
        Me.uiPanel3.TabIndex = 4
        Me.uiPanel3.Text = "Job Record"
        '
        'uiPanel3Container
        '
        Me.uiPanel3Container.Controls.Add(Me.gexJobRecord)
        Me.uiPanel3Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel3Container.Name = "uiPanel3Container"
        Me.uiPanel3Container.Size = New System.Drawing.Size(447, 173)
        Me.uiPanel3Container.TabIndex = 0
        '
        'gexJobRecord
        '
        Me.gexJobRecord.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobRecord.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.gexJobRecord.CardCaptionFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.UseAlpha
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColorGradient = System.Drawing.Color.LightGray
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.ForwardDiagonal
        Me.gexJobRecord.CardSpacing = 5
        Me.gexJobRecord.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.Both
        Me.gexJobRecord.CardWidth = 420
        Me.gexJobRecord.CenterSingleCard = False
        Me.gexJobRecord.ColumnAutoResize = True
        Me.gexJobRecord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexJobRecord.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.ControlEnterCurrentCell
        Me.gexJobRecord.ExpandableCards = False
        Me.gexJobRecord.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        GridEXLayout1.IsCurrentLayout = True
        GridEXLayout1.Key = "Base"
        GridEXLayout1.LayoutString = resources.GetString("gexJobRecord_Layout_0.LayoutString")
        Me.gexJobRecord.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {GridEXLayout1})
        Me.gexJobRecord.Location = New System.Drawing.Point(0, 0)
        Me.gexJobRecord.Name = "gexJobRecord"
        Me.gexJobRecord.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobRecord.ScrollBarWidth = 17
        Me.gexJobRecord.Size = New System.Drawing.Size(447, 173)
        Me.gexJobRecord.TabIndex = 2
        Me.gexJobRecord.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        Me.gexJobRecord.View = Janus.Windows.GridEX.View.CardView
        '
        'uiPanel1
        '
        Me.uiPanel1.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel1.InnerContainer = Me.uiPanel1Container
        Me.uiPanel1.Location = New System.Drawing.Point(456, 28)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Size = New System.Drawing.Size(423, 405)
        Me.uiPanel1.TabIndex = 4
        Me.uiPanel1.Text = "Panel 1"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.tmlTimeline)
        Me.uiPanel1Container.Location = New System.Drawing.Point(1, 1)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(421, 403)
        Me.uiPanel1Container.TabIndex = 0
        '
        'jstTimeline
        '
        Me.jstTimeline.AutoPopDelay = 500
        Me.jstTimeline.ImageList = Nothing
        '
        'tsbNewJob
        '
        Me.tsbNewJob.Image = My.Resources.Resources.application_form_add
        Me.tsbNewJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewJob.Name = "tsbNewJob"
        Me.tsbNewJob.Size = New System.Drawing.Size(72, 22)
        Me.tsbNewJob.Text = "New Job"
        Me.tsbNewJob.ToolTipText = "Create New Job"
        '
        'ucTimeline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.uiPanel1)
        Me.Controls.Add(Me.uiPanel0)
        Me.Controls.Add(Me.tsTimeline)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucTimeline"
        Me.Size = New System.Drawing.Size(882, 436)
        Me.tsTimeline.ResumeLayout(False)
        Me.tsTimeline.PerformLayout()
        CType(Me.tmlTimeline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upmTimeline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel2.ResumeLayout(False)
        Me.uiPanel2Container.ResumeLayout(False)
        CType(Me.calDateSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel3.ResumeLayout(False)
        Me.uiPanel3Container.ResumeLayout(False)
        CType(Me.gexJobRecord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel1.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsTimeline As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tmlTimeline As TimeLine
    Friend WithEvents upmTimeline As UIPanelManager
    Friend WithEvents uiPanel1 As UIPanel
    Friend WithEvents uiPanel1Container As UIPanelInnerContainer
    Friend WithEvents uiPanel0 As UIPanelGroup
    Friend WithEvents uiPanel2 As UIPanel
    Friend WithEvents uiPanel2Container As UIPanelInnerContainer
    Friend WithEvents uiPanel3 As UIPanel
    Friend WithEvents uiPanel3Container As UIPanelInnerContainer
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents calDateSelector As Calendar
    Friend WithEvents gexJobRecord As GridEX
    Friend WithEvents ttpTimeline As System.Windows.Forms.ToolTip
    Friend WithEvents jstTimeline As JanusSuperTip
    Friend WithEvents tsbSave As ToolStripButton
    Friend WithEvents tsbGroupBy As ToolStripButton
    Friend WithEvents tsbExpandAll As ToolStripButton
    Friend WithEvents tsbCollapseAll As ToolStripButton
    Friend WithEvents tsbFind As ToolStripButton
    Friend WithEvents tstFindJobNumber As ToolStripTextBox
    Friend WithEvents tss1 As ToolStripSeparator
    Friend WithEvents tss2 As ToolStripSeparator
    Friend WithEvents tss3 As ToolStripSeparator
    Friend WithEvents tsbOptions As ToolStripButton
    Friend WithEvents tsbNewJob As ToolStripButton
End Class
