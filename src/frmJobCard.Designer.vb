<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJobCard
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
        Dim gexStatusHistory_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexJobRecord_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJobCard))
        Me.tsJobRecord = New System.Windows.Forms.ToolStrip()
        Me.tslJobCardView = New System.Windows.Forms.ToolStripLabel()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrintPreview = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditJob = New System.Windows.Forms.ToolStripButton()
        Me.upmJobCard = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.upnStatusHistory = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gexStatusHistory = New Janus.Windows.GridEX.GridEX()
        Me.upnJobRecord = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gexJobRecord = New Janus.Windows.GridEX.GridEX()
        Me.tsJobRecord.SuspendLayout()
        CType(Me.upmJobCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upnStatusHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnStatusHistory.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        CType(Me.gexStatusHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upnJobRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnJobRecord.SuspendLayout()
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.gexJobRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tsJobRecord
        '
        Me.tsJobRecord.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslJobCardView, Me.tsbClose, Me.tsbPrintPreview, Me.tsbEditJob})
        Me.tsJobRecord.Location = New System.Drawing.Point(0, 0)
        Me.tsJobRecord.Name = "tsJobRecord"
        Me.tsJobRecord.Size = New System.Drawing.Size(684, 25)
        Me.tsJobRecord.TabIndex = 2
        Me.tsJobRecord.Text = "ToolStrip1"
        '
        'tslJobCardView
        '
        Me.tslJobCardView.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslJobCardView.Name = "tslJobCardView"
        Me.tslJobCardView.Size = New System.Drawing.Size(103, 22)
        Me.tslJobCardView.Text = "Job Card View"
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
        'tsbPrintPreview
        '
        Me.tsbPrintPreview.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPrintPreview.Image = My.Resources.Resources.printer
        Me.tsbPrintPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrintPreview.Name = "tsbPrintPreview"
        Me.tsbPrintPreview.Size = New System.Drawing.Size(96, 22)
        Me.tsbPrintPreview.Text = "Print Preview"
        Me.tsbPrintPreview.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.tsbPrintPreview.ToolTipText = "Print Preview"
        '
        'tsbEditJob
        '
        Me.tsbEditJob.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbEditJob.Image = My.Resources.Resources.application_form_edit
        Me.tsbEditJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditJob.Name = "tsbEditJob"
        Me.tsbEditJob.Size = New System.Drawing.Size(68, 22)
        Me.tsbEditJob.Text = "Edit Job"
        '
        'upmJobCard
        '
        Me.upmJobCard.ContainerControl = Me
        Me.upmJobCard.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        Me.upnStatusHistory.Id = New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8")
        Me.upmJobCard.Panels.Add(Me.upnStatusHistory)
        Me.upnJobRecord.Id = New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b")
        Me.upmJobCard.Panels.Add(Me.upnJobRecord)
        '
        'Design Time Panel Info:
        '
        Me.upmJobCard.BeginPanelInfo()
        Me.upmJobCard.AddDockPanelInfo(New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(389, 581), True)
        Me.upmJobCard.AddDockPanelInfo(New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(289, 581), True)
        Me.upmJobCard.AddFloatingPanelInfo(New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmJobCard.AddFloatingPanelInfo(New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmJobCard.EndPanelInfo()
        '
        'upnStatusHistory
        '
        Me.upnStatusHistory.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnStatusHistory.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnStatusHistory.InnerContainer = Me.uiPanel1Container
        Me.upnStatusHistory.Location = New System.Drawing.Point(392, 28)
        Me.upnStatusHistory.Name = "upnStatusHistory"
        Me.upnStatusHistory.Size = New System.Drawing.Size(289, 581)
        Me.upnStatusHistory.TabIndex = 4
        Me.upnStatusHistory.Text = "Status History"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.gexStatusHistory)
        Me.uiPanel1Container.Location = New System.Drawing.Point(5, 23)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(283, 557)
        Me.uiPanel1Container.TabIndex = 0
        '
        'gexStatusHistory
        '
        Me.gexStatusHistory.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexStatusHistory.ColumnAutoResize = True
        gexStatusHistory_DesignTimeLayout.LayoutString = resources.GetString("gexStatusHistory_DesignTimeLayout.LayoutString")
        Me.gexStatusHistory.DesignTimeLayout = gexStatusHistory_DesignTimeLayout
        Me.gexStatusHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexStatusHistory.GroupByBoxVisible = False
        Me.gexStatusHistory.Location = New System.Drawing.Point(0, 0)
        Me.gexStatusHistory.Name = "gexStatusHistory"
        Me.gexStatusHistory.Size = New System.Drawing.Size(283, 557)
        Me.gexStatusHistory.TabIndex = 0
        '
        'upnJobRecord
        '
        Me.upnJobRecord.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnJobRecord.InnerContainer = Me.uiPanel0Container
        Me.upnJobRecord.Location = New System.Drawing.Point(3, 28)
        Me.upnJobRecord.Name = "upnJobRecord"
        Me.upnJobRecord.Size = New System.Drawing.Size(389, 581)
        Me.upnJobRecord.TabIndex = 4
        Me.upnJobRecord.Text = "Job Record"
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.gexJobRecord)
        Me.uiPanel0Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(387, 557)
        Me.uiPanel0Container.TabIndex = 0
        '
        'gexJobRecord
        '
        Me.gexJobRecord.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobRecord.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.gexJobRecord.CardCaptionFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Empty
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Translucent
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColorGradient = System.Drawing.Color.LightGray
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Vertical
        Me.gexJobRecord.CardSpacing = 5
        Me.gexJobRecord.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.ModernInBoldSeparator
        Me.gexJobRecord.CardWidth = 360
        Me.gexJobRecord.CenterSingleCard = False
        Me.gexJobRecord.ColumnAutoResize = True
        Me.gexJobRecord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexJobRecord.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.TabToNextColumn
        Me.gexJobRecord.ExpandableCards = False
        Me.gexJobRecord.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        gexJobRecord_Layout_0.IsCurrentLayout = True
        gexJobRecord_Layout_0.Key = "Base"
        gexJobRecord_Layout_0.LayoutString = resources.GetString("gexJobRecord_Layout_0.LayoutString")
        Me.gexJobRecord.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexJobRecord_Layout_0})
        Me.gexJobRecord.Location = New System.Drawing.Point(0, 0)
        Me.gexJobRecord.Name = "gexJobRecord"
        Me.gexJobRecord.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobRecord.ScrollBarWidth = 17
        Me.gexJobRecord.Size = New System.Drawing.Size(387, 557)
        Me.gexJobRecord.TabIndex = 1
        Me.gexJobRecord.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        Me.gexJobRecord.View = Janus.Windows.GridEX.View.CardView
        '
        'frmJobCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 612)
        Me.Controls.Add(Me.upnJobRecord)
        Me.Controls.Add(Me.upnStatusHistory)
        Me.Controls.Add(Me.tsJobRecord)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmJobCard"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.tsJobRecord.ResumeLayout(False)
        Me.tsJobRecord.PerformLayout()
        CType(Me.upmJobCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upnStatusHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnStatusHistory.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        CType(Me.gexStatusHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upnJobRecord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnJobRecord.ResumeLayout(False)
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.gexJobRecord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsJobRecord As System.Windows.Forms.ToolStrip
    Friend WithEvents tslJobCardView As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents upmJobCard As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents upnJobRecord As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents upnStatusHistory As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents gexJobRecord As Janus.Windows.GridEX.GridEX
    Friend WithEvents gexStatusHistory As Janus.Windows.GridEX.GridEX
    Friend WithEvents tsbEditJob As System.Windows.Forms.ToolStripButton
End Class
