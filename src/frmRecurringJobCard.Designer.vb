<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecurringJobCard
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
        Dim gexClients_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexRecurrencePattern_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexRecurring_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecurringJobCard))
        Me.tsJobRecord = New System.Windows.Forms.ToolStrip()
        Me.tslRecurringJobCard = New System.Windows.Forms.ToolStripLabel()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrintPreview = New System.Windows.Forms.ToolStripButton()
        Me.tsbAddNewRecurrence = New System.Windows.Forms.ToolStripButton()
        Me.upmRecurringJobCard = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.upnClients = New Janus.Windows.UI.Dock.UIPanel()
        Me.upnClientContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gexClients = New Janus.Windows.GridEX.GridEX()
        Me.tsClients = New System.Windows.Forms.ToolStrip()
        Me.tslSearchClients = New System.Windows.Forms.ToolStripLabel()
        Me.tstSearchClients = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbCloseClient = New System.Windows.Forms.ToolStripButton()
        Me.tsbNewClients = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditClients = New System.Windows.Forms.ToolStripButton()
        Me.tsbSelectClient = New System.Windows.Forms.ToolStripButton()
        Me.upnRecurrence = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gexRecurrencePattern = New Janus.Windows.GridEX.GridEX()
        Me.upnRecurringJobRecord = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gexRecurring = New Janus.Windows.GridEX.GridEX()
        Me.tsJobRecord.SuspendLayout()
        CType(Me.upmRecurringJobCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upnClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnClients.SuspendLayout()
        Me.upnClientContainer.SuspendLayout()
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsClients.SuspendLayout()
        CType(Me.upnRecurrence, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnRecurrence.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        CType(Me.gexRecurrencePattern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upnRecurringJobRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnRecurringJobRecord.SuspendLayout()
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.gexRecurring, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tsJobRecord
        '
        Me.tsJobRecord.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslRecurringJobCard, Me.tsbClose, Me.tsbPrintPreview, Me.tsbAddNewRecurrence})
        Me.tsJobRecord.Location = New System.Drawing.Point(0, 0)
        Me.tsJobRecord.Name = "tsJobRecord"
        Me.tsJobRecord.Size = New System.Drawing.Size(634, 25)
        Me.tsJobRecord.TabIndex = 2
        Me.tsJobRecord.Text = "ToolStrip1"
        '
        'tslRecurringJobCard
        '
        Me.tslRecurringJobCard.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslRecurringJobCard.Name = "tslRecurringJobCard"
        Me.tslRecurringJobCard.Size = New System.Drawing.Size(150, 22)
        Me.tslRecurringJobCard.Text = "Recurring Job Record"
        '
        'tsbClose
        '
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.Image = My.Resources.Resources.cross
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(56, 22)
        Me.tsbClose.Text = "Close"
        Me.tsbClose.ToolTipText = "Close & Save Changes"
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
        'tsbAddNewRecurrence
        '
        Me.tsbAddNewRecurrence.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAddNewRecurrence.Image = My.Resources.Resources.clock_add
        Me.tsbAddNewRecurrence.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddNewRecurrence.Name = "tsbAddNewRecurrence"
        Me.tsbAddNewRecurrence.Size = New System.Drawing.Size(76, 22)
        Me.tsbAddNewRecurrence.Text = "Add New"
        Me.tsbAddNewRecurrence.ToolTipText = "Add New Recurrence Pattern"
        '
        'upmRecurringJobCard
        '
        Me.upmRecurringJobCard.ContainerControl = Me
        Me.upmRecurringJobCard.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        Me.upnClients.Id = New System.Guid("4b786868-dac9-420e-9c7e-f0cc7a84114f")
        Me.upmRecurringJobCard.Panels.Add(Me.upnClients)
        Me.upnRecurrence.Id = New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8")
        Me.upmRecurringJobCard.Panels.Add(Me.upnRecurrence)
        Me.upnRecurringJobRecord.Id = New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b")
        Me.upmRecurringJobCard.Panels.Add(Me.upnRecurringJobRecord)
        '
        'Design Time Panel Info:
        '
        Me.upmRecurringJobCard.BeginPanelInfo()
        Me.upmRecurringJobCard.AddDockPanelInfo(New System.Guid("4b786868-dac9-420e-9c7e-f0cc7a84114f"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(201, 481), True)
        Me.upmRecurringJobCard.AddDockPanelInfo(New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(288, 481), True)
        Me.upmRecurringJobCard.AddDockPanelInfo(New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(340, 481), True)
        Me.upmRecurringJobCard.AddFloatingPanelInfo(New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmRecurringJobCard.AddFloatingPanelInfo(New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmRecurringJobCard.AddFloatingPanelInfo(New System.Guid("4b786868-dac9-420e-9c7e-f0cc7a84114f"), New System.Drawing.Point(938, 426), New System.Drawing.Size(-1, -1), False)
        Me.upmRecurringJobCard.EndPanelInfo()
        '
        'upnClients
        '
        Me.upnClients.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnClients.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnClients.Closed = True
        Me.upnClients.FloatingLocation = New System.Drawing.Point(938, 426)
        Me.upnClients.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upnClients.InnerContainer = Me.upnClientContainer
        Me.upnClients.Location = New System.Drawing.Point(430, 28)
        Me.upnClients.Name = "upnClients"
        Me.upnClients.Size = New System.Drawing.Size(201, 481)
        Me.upnClients.TabIndex = 4
        Me.upnClients.Text = "Clients"
        '
        'upnClientContainer
        '
        Me.upnClientContainer.Controls.Add(Me.gexClients)
        Me.upnClientContainer.Controls.Add(Me.tsClients)
        Me.upnClientContainer.Location = New System.Drawing.Point(0, 0)
        Me.upnClientContainer.Name = "upnClientContainer"
        Me.upnClientContainer.Size = New System.Drawing.Size(201, 481)
        Me.upnClientContainer.TabIndex = 0
        '
        'gexClients
        '
        Me.gexClients.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexClients.ColumnAutoResize = True
        gexClients_DesignTimeLayout.LayoutString = resources.GetString("gexClients_DesignTimeLayout.LayoutString")
        Me.gexClients.DesignTimeLayout = gexClients_DesignTimeLayout
        Me.gexClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexClients.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gexClients.GroupByBoxVisible = False
        Me.gexClients.Location = New System.Drawing.Point(0, 25)
        Me.gexClients.Name = "gexClients"
        Me.gexClients.Size = New System.Drawing.Size(201, 456)
        Me.gexClients.TabIndex = 3
        '
        'tsClients
        '
        Me.tsClients.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslSearchClients, Me.tstSearchClients, Me.tsbCloseClient, Me.tsbNewClients, Me.tsbEditClients, Me.tsbSelectClient})
        Me.tsClients.Location = New System.Drawing.Point(0, 0)
        Me.tsClients.Name = "tsClients"
        Me.tsClients.Size = New System.Drawing.Size(201, 25)
        Me.tsClients.TabIndex = 2
        Me.tsClients.Text = "ToolStrip2"
        '
        'tslSearchClients
        '
        Me.tslSearchClients.Name = "tslSearchClients"
        Me.tslSearchClients.Size = New System.Drawing.Size(99, 22)
        Me.tslSearchClients.Text = "Search Clients for"
        '
        'tstSearchClients
        '
        Me.tstSearchClients.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tstSearchClients.Name = "tstSearchClients"
        Me.tstSearchClients.Size = New System.Drawing.Size(100, 23)
        '
        'tsbCloseClient
        '
        Me.tsbCloseClient.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCloseClient.Image = My.Resources.Resources.cross
        Me.tsbCloseClient.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCloseClient.Name = "tsbCloseClient"
        Me.tsbCloseClient.Size = New System.Drawing.Size(56, 20)
        Me.tsbCloseClient.Text = "Close"
        '
        'tsbNewClients
        '
        Me.tsbNewClients.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbNewClients.Image = My.Resources.Resources.group_add
        Me.tsbNewClients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewClients.Name = "tsbNewClients"
        Me.tsbNewClients.Size = New System.Drawing.Size(51, 20)
        Me.tsbNewClients.Text = "New"
        '
        'tsbEditClients
        '
        Me.tsbEditClients.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbEditClients.Image = My.Resources.Resources.group_edit
        Me.tsbEditClients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditClients.Name = "tsbEditClients"
        Me.tsbEditClients.Size = New System.Drawing.Size(47, 20)
        Me.tsbEditClients.Text = "Edit"
        '
        'tsbSelectClient
        '
        Me.tsbSelectClient.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSelectClient.Image = My.Resources.Resources.group_go
        Me.tsbSelectClient.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSelectClient.Name = "tsbSelectClient"
        Me.tsbSelectClient.Size = New System.Drawing.Size(58, 20)
        Me.tsbSelectClient.Text = "Select"
        '
        'upnRecurrence
        '
        Me.upnRecurrence.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnRecurrence.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnRecurrence.InnerContainer = Me.uiPanel1Container
        Me.upnRecurrence.Location = New System.Drawing.Point(343, 28)
        Me.upnRecurrence.Name = "upnRecurrence"
        Me.upnRecurrence.Size = New System.Drawing.Size(288, 481)
        Me.upnRecurrence.TabIndex = 4
        Me.upnRecurrence.Text = "Recurrence Pattern"
        Me.upnRecurrence.Visible = False
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.gexRecurrencePattern)
        Me.uiPanel1Container.Location = New System.Drawing.Point(5, 23)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(282, 457)
        Me.uiPanel1Container.TabIndex = 0
        '
        'gexRecurrencePattern
        '
        Me.gexRecurrencePattern.AllowColumnDrag = False
        Me.gexRecurrencePattern.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexRecurrencePattern.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexRecurrencePattern.ColumnAutoResize = True
        gexRecurrencePattern_DesignTimeLayout.LayoutString = resources.GetString("gexRecurrencePattern_DesignTimeLayout.LayoutString")
        Me.gexRecurrencePattern.DesignTimeLayout = gexRecurrencePattern_DesignTimeLayout
        Me.gexRecurrencePattern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexRecurrencePattern.GroupByBoxVisible = False
        Me.gexRecurrencePattern.Location = New System.Drawing.Point(0, 0)
        Me.gexRecurrencePattern.Name = "gexRecurrencePattern"
        Me.gexRecurrencePattern.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexRecurrencePattern.Size = New System.Drawing.Size(282, 457)
        Me.gexRecurrencePattern.TabIndex = 0
        '
        'upnRecurringJobRecord
        '
        Me.upnRecurringJobRecord.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnRecurringJobRecord.InnerContainer = Me.uiPanel0Container
        Me.upnRecurringJobRecord.Location = New System.Drawing.Point(3, 28)
        Me.upnRecurringJobRecord.Name = "upnRecurringJobRecord"
        Me.upnRecurringJobRecord.Size = New System.Drawing.Size(340, 481)
        Me.upnRecurringJobRecord.TabIndex = 4
        Me.upnRecurringJobRecord.Text = "Recurring Job"
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.gexRecurring)
        Me.uiPanel0Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(338, 457)
        Me.uiPanel0Container.TabIndex = 0
        '
        'gexRecurring
        '
        Me.gexRecurring.AllowColumnDrag = False
        Me.gexRecurring.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexRecurring.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.gexRecurring.CardCaptionFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.gexRecurring.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.gexRecurring.CardColumnHeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.[Overlay]
        Me.gexRecurring.CardColumnHeaderFormatStyle.BackColorGradient = System.Drawing.Color.LightGray
        Me.gexRecurring.CardColumnHeaderFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.UpwardDiagonal
        Me.gexRecurring.CardSpacing = 5
        Me.gexRecurring.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.Vertical
        Me.gexRecurring.CardWidth = 311
        Me.gexRecurring.CenterSingleCard = False
        Me.gexRecurring.ColumnAutoResize = True
        Me.gexRecurring.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexRecurring.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.MoveToNextCell
        Me.gexRecurring.ExpandableCards = False
        Me.gexRecurring.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        gexRecurring_Layout_0.IsCurrentLayout = True
        gexRecurring_Layout_0.Key = "Base"
        gexRecurring_Layout_0.LayoutString = resources.GetString("gexRecurring_Layout_0.LayoutString")
        Me.gexRecurring.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexRecurring_Layout_0})
        Me.gexRecurring.Location = New System.Drawing.Point(0, 0)
        Me.gexRecurring.Name = "gexRecurring"
        Me.gexRecurring.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexRecurring.ScrollBarWidth = 17
        Me.gexRecurring.Size = New System.Drawing.Size(338, 457)
        Me.gexRecurring.TabIndex = 1
        Me.gexRecurring.View = Janus.Windows.GridEX.View.CardView
        '
        'frmRecurringJobCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 512)
        Me.Controls.Add(Me.upnRecurringJobRecord)
        Me.Controls.Add(Me.upnRecurrence)
        Me.Controls.Add(Me.upnClients)
        Me.Controls.Add(Me.tsJobRecord)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmRecurringJobCard"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.tsJobRecord.ResumeLayout(False)
        Me.tsJobRecord.PerformLayout()
        CType(Me.upmRecurringJobCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upnClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnClients.ResumeLayout(False)
        Me.upnClientContainer.ResumeLayout(False)
        Me.upnClientContainer.PerformLayout()
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsClients.ResumeLayout(False)
        Me.tsClients.PerformLayout()
        CType(Me.upnRecurrence, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnRecurrence.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        CType(Me.gexRecurrencePattern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upnRecurringJobRecord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnRecurringJobRecord.ResumeLayout(False)
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.gexRecurring, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsJobRecord As System.Windows.Forms.ToolStrip
    Friend WithEvents tslRecurringJobCard As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents upmRecurringJobCard As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents upnRecurringJobRecord As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents upnRecurrence As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents gexRecurring As Janus.Windows.GridEX.GridEX
    Friend WithEvents gexRecurrencePattern As Janus.Windows.GridEX.GridEX
    Friend WithEvents tsbAddNewRecurrence As System.Windows.Forms.ToolStripButton
    Friend WithEvents upnClients As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents upnClientContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents tsClients As System.Windows.Forms.ToolStrip
    Friend WithEvents tslSearchClients As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstSearchClients As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbCloseClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewClients As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEditClients As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSelectClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents gexClients As Janus.Windows.GridEX.GridEX
End Class
