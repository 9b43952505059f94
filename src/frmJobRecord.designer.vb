<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJobRecord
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
        Dim GridEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEX2_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEX3_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJobRecord))
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.gexJobRecord = New Janus.Windows.GridEX.GridEX()
        Me.imgEmptyList = New System.Windows.Forms.ImageList(Me.components)
        Me.tsJobRecord = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbActions = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmDispatchNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSaveNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRefreshSupportGrids = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbSaveClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbDispatchClose = New System.Windows.Forms.ToolStripButton()
        Me.uiPanel3 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel3Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.uiPanel4 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel4Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.upmJobRecord = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.upgClients = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.upnClients = New Janus.Windows.UI.Dock.UIPanel()
        Me.UiPanelInnerContainer1 = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gexClients = New Janus.Windows.GridEX.GridEX()
        Me.tsClients = New System.Windows.Forms.ToolStrip()
        Me.tslSearchClients = New System.Windows.Forms.ToolStripLabel()
        Me.tstSearchClients = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbCloseClient = New System.Windows.Forms.ToolStripButton()
        Me.tsbNewClients = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditClients = New System.Windows.Forms.ToolStripButton()
        Me.tsbSelectClient = New System.Windows.Forms.ToolStripButton()
        Me.upgVehiclesTypes = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.upnVehicles = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel5Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gexVehicles = New Janus.Windows.GridEX.GridEX()
        Me.upnJobType = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel6Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gexJobTypes = New Janus.Windows.GridEX.GridEX()
        Me.upgJobRecord = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.upnJobRecord = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel2Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        CType(Me.gexJobRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsJobRecord.SuspendLayout()
        CType(Me.uiPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel3.SuspendLayout()
        CType(Me.uiPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel4.SuspendLayout()
        CType(Me.upmJobRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upgClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upgClients.SuspendLayout()
        CType(Me.upnClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnClients.SuspendLayout()
        Me.UiPanelInnerContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsClients.SuspendLayout()
        CType(Me.upgVehiclesTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upgVehiclesTypes.SuspendLayout()
        CType(Me.upnVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnVehicles.SuspendLayout()
        Me.uiPanel5Container.SuspendLayout()
        CType(Me.gexVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upnJobType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnJobType.SuspendLayout()
        Me.uiPanel6Container.SuspendLayout()
        CType(Me.gexJobTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upgJobRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upgJobRecord.SuspendLayout()
        CType(Me.upnJobRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnJobRecord.SuspendLayout()
        Me.uiPanel2Container.SuspendLayout()
        Me.SuspendLayout()
        '
        'gexJobRecord
        '
        Me.gexJobRecord.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobRecord.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.gexJobRecord.CardCaptionFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.[Default]
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackColorGradient = System.Drawing.Color.LightGray
        Me.gexJobRecord.CardColumnHeaderFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.ForwardDiagonal
        Me.gexJobRecord.CardSpacing = 5
        Me.gexJobRecord.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.Both
        Me.gexJobRecord.CardWidth = 413
        Me.gexJobRecord.CenterSingleCard = False
        Me.gexJobRecord.ColumnAutoResize = True
        Me.gexJobRecord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexJobRecord.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.MoveToNextCell
        Me.gexJobRecord.ExpandableCards = False
        Me.gexJobRecord.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.gexJobRecord.ImageList = Me.imgEmptyList
        GridEXLayout1.IsCurrentLayout = True
        GridEXLayout1.Key = "Base"
        GridEXLayout1.LayoutString = resources.GetString("gexJobRecord_Layout_0.LayoutString")
        Me.gexJobRecord.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {GridEXLayout1})
        Me.gexJobRecord.Location = New System.Drawing.Point(0, 0)
        Me.gexJobRecord.Name = "gexJobRecord"
        Me.gexJobRecord.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobRecord.ScrollBarWidth = 17
        Me.gexJobRecord.Size = New System.Drawing.Size(440, 557)
        Me.gexJobRecord.TabIndex = 0
        Me.gexJobRecord.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        Me.gexJobRecord.View = Janus.Windows.GridEX.View.CardView
        '
        'imgEmptyList
        '
        Me.imgEmptyList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgEmptyList.ImageSize = New System.Drawing.Size(1, 22)
        Me.imgEmptyList.TransparentColor = System.Drawing.Color.Transparent
        '
        'tsJobRecord
        '
        Me.tsJobRecord.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.tsbCancel, Me.tsbActions, Me.tsbPrint, Me.tsbSaveClose, Me.tsbDispatchClose})
        Me.tsJobRecord.Location = New System.Drawing.Point(0, 0)
        Me.tsJobRecord.Name = "tsJobRecord"
        Me.tsJobRecord.Size = New System.Drawing.Size(684, 25)
        Me.tsJobRecord.TabIndex = 1
        Me.tsJobRecord.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(83, 22)
        Me.ToolStripLabel1.Text = "Job Record"
        '
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancel.Image = My.Resources.Resources.delete
        Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Size = New System.Drawing.Size(63, 22)
        Me.tsbCancel.Text = "&Cancel"
        Me.tsbCancel.ToolTipText = "Discard Changes & Close"
        '
        'tsbActions
        '
        Me.tsbActions.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbActions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmDispatchNew, Me.tsmSaveNew, Me.tsmRefreshSupportGrids, Me.tsmPrintPreview})
        Me.tsbActions.Image = My.Resources.Resources.lightning
        Me.tsbActions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActions.Name = "tsbActions"
        Me.tsbActions.Size = New System.Drawing.Size(76, 22)
        Me.tsbActions.Text = "&Actions"
        '
        'tsmDispatchNew
        '
        Me.tsmDispatchNew.Name = "tsmDispatchNew"
        Me.tsmDispatchNew.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmDispatchNew.Size = New System.Drawing.Size(207, 22)
        Me.tsmDispatchNew.Text = "Dispatch && New"
        Me.tsmDispatchNew.ToolTipText = "Dispatch & Create New Job"
        '
        'tsmSaveNew
        '
        Me.tsmSaveNew.Name = "tsmSaveNew"
        Me.tsmSaveNew.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.tsmSaveNew.Size = New System.Drawing.Size(207, 22)
        Me.tsmSaveNew.Text = "Save && New"
        Me.tsmSaveNew.ToolTipText = "Save & Create New Job"
        '
        'tsmRefreshSupportGrids
        '
        Me.tsmRefreshSupportGrids.Name = "tsmRefreshSupportGrids"
        Me.tsmRefreshSupportGrids.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.tsmRefreshSupportGrids.Size = New System.Drawing.Size(207, 22)
        Me.tsmRefreshSupportGrids.Text = "Refresh Support Grids"
        Me.tsmRefreshSupportGrids.ToolTipText = "Refresh Support Grids Data"
        '
        'tsmPrintPreview
        '
        Me.tsmPrintPreview.Name = "tsmPrintPreview"
        Me.tsmPrintPreview.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.tsmPrintPreview.Size = New System.Drawing.Size(207, 22)
        Me.tsmPrintPreview.Text = "Print Preview"
        Me.tsmPrintPreview.ToolTipText = "Print Preview"
        '
        'tsbPrint
        '
        Me.tsbPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPrint.Image = My.Resources.Resources.printer
        Me.tsbPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrint.Name = "tsbPrint"
        Me.tsbPrint.Size = New System.Drawing.Size(52, 22)
        Me.tsbPrint.Text = "&Print"
        '
        'tsbSaveClose
        '
        Me.tsbSaveClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSaveClose.Image = My.Resources.Resources.disk
        Me.tsbSaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveClose.Name = "tsbSaveClose"
        Me.tsbSaveClose.Size = New System.Drawing.Size(96, 22)
        Me.tsbSaveClose.Text = "&Save && Close"
        Me.tsbSaveClose.ToolTipText = "Save & Close"
        '
        'tsbDispatchClose
        '
        Me.tsbDispatchClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDispatchClose.Image = My.Resources.Resources.disk_go
        Me.tsbDispatchClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDispatchClose.Name = "tsbDispatchClose"
        Me.tsbDispatchClose.Size = New System.Drawing.Size(118, 22)
        Me.tsbDispatchClose.Text = "&Dispatch && Close"
        Me.tsbDispatchClose.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.tsbDispatchClose.ToolTipText = "Dispatch & Close"
        '
        'uiPanel3
        '
        Me.uiPanel3.InnerContainer = Me.uiPanel3Container
        Me.uiPanel3.Location = New System.Drawing.Point(4, 22)
        Me.uiPanel3.Name = "uiPanel3"
        Me.uiPanel3.Size = New System.Drawing.Size(252, 255)
        Me.uiPanel3.TabIndex = 4
        Me.uiPanel3.Text = "Panel 3"
        '
        'uiPanel3Container
        '
        Me.uiPanel3Container.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel3Container.Name = "uiPanel3Container"
        Me.uiPanel3Container.Size = New System.Drawing.Size(252, 255)
        Me.uiPanel3Container.TabIndex = 0
        '
        'uiPanel4
        '
        Me.uiPanel4.InnerContainer = Me.uiPanel4Container
        Me.uiPanel4.Location = New System.Drawing.Point(4, 281)
        Me.uiPanel4.Name = "uiPanel4"
        Me.uiPanel4.Size = New System.Drawing.Size(252, 254)
        Me.uiPanel4.TabIndex = 4
        Me.uiPanel4.Text = "Panel 4"
        '
        'uiPanel4Container
        '
        Me.uiPanel4Container.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel4Container.Name = "uiPanel4Container"
        Me.uiPanel4Container.Size = New System.Drawing.Size(252, 254)
        Me.uiPanel4Container.TabIndex = 0
        '
        'upmJobRecord
        '
        Me.upmJobRecord.ContainerControl = Me
        Me.upmJobRecord.DefaultPanelSettings.AutoHideTabDisplay = Janus.Windows.UI.Dock.TabDisplayMode.ImageAndText
        Me.upmJobRecord.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        Me.upmJobRecord.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.upgClients.Id = New System.Guid("a0ac6352-794a-4105-935b-3c5a24950fed")
        Me.upgClients.StaticGroup = True
        Me.upnClients.Id = New System.Guid("7ed866dd-5bb6-4325-8391-7c8626e596e6")
        Me.upgClients.Panels.Add(Me.upnClients)
        Me.upmJobRecord.Panels.Add(Me.upgClients)
        Me.upgVehiclesTypes.Id = New System.Guid("06311b78-3f29-4840-9a4f-1c317b60e880")
        Me.upnVehicles.Id = New System.Guid("00cc9d8d-f626-43b2-b760-e5ab5327e3d7")
        Me.upgVehiclesTypes.Panels.Add(Me.upnVehicles)
        Me.upnJobType.Id = New System.Guid("3ac2b76f-8233-486a-b5e4-2c8ac8f18139")
        Me.upgVehiclesTypes.Panels.Add(Me.upnJobType)
        Me.upmJobRecord.Panels.Add(Me.upgVehiclesTypes)
        Me.upgJobRecord.Id = New System.Guid("b7dff2e0-9dfb-4299-9c20-53a67af5ecfc")
        Me.upgJobRecord.StaticGroup = True
        Me.upnJobRecord.Id = New System.Guid("1d11a3fd-1558-4343-8843-c3127452b46a")
        Me.upgJobRecord.Panels.Add(Me.upnJobRecord)
        Me.upmJobRecord.Panels.Add(Me.upgJobRecord)
        Me.upmJobRecord.BeginPanelInfo()
        Me.upmJobRecord.AddDockPanelInfo(New System.Guid("a0ac6352-794a-4105-935b-3c5a24950fed"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, Janus.Windows.UI.Dock.PanelDockStyle.Left, True, New System.Drawing.Size(284, 581), True)
        Me.upmJobRecord.AddDockPanelInfo(New System.Guid("7ed866dd-5bb6-4325-8391-7c8626e596e6"), New System.Guid("a0ac6352-794a-4105-935b-3c5a24950fed"), 405, True)
        Me.upmJobRecord.AddDockPanelInfo(New System.Guid("06311b78-3f29-4840-9a4f-1c317b60e880"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, Janus.Windows.UI.Dock.PanelDockStyle.Left, False, New System.Drawing.Size(236, 581), True)
        Me.upmJobRecord.AddDockPanelInfo(New System.Guid("00cc9d8d-f626-43b2-b760-e5ab5327e3d7"), New System.Guid("06311b78-3f29-4840-9a4f-1c317b60e880"), 288, True)
        Me.upmJobRecord.AddDockPanelInfo(New System.Guid("3ac2b76f-8233-486a-b5e4-2c8ac8f18139"), New System.Guid("06311b78-3f29-4840-9a4f-1c317b60e880"), 286, True)
        Me.upmJobRecord.AddDockPanelInfo(New System.Guid("b7dff2e0-9dfb-4299-9c20-53a67af5ecfc"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, Janus.Windows.UI.Dock.PanelDockStyle.Right, True, New System.Drawing.Size(442, 581), True)
        Me.upmJobRecord.AddDockPanelInfo(New System.Guid("1d11a3fd-1558-4343-8843-c3127452b46a"), New System.Guid("b7dff2e0-9dfb-4299-9c20-53a67af5ecfc"), 578, True)
        Me.upmJobRecord.AddFloatingPanelInfo(New System.Guid("a0ac6352-794a-4105-935b-3c5a24950fed"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmJobRecord.AddFloatingPanelInfo(New System.Guid("7ed866dd-5bb6-4325-8391-7c8626e596e6"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmJobRecord.AddFloatingPanelInfo(New System.Guid("00cc9d8d-f626-43b2-b760-e5ab5327e3d7"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmJobRecord.AddFloatingPanelInfo(New System.Guid("3ac2b76f-8233-486a-b5e4-2c8ac8f18139"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmJobRecord.AddFloatingPanelInfo(New System.Guid("b7dff2e0-9dfb-4299-9c20-53a67af5ecfc"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmJobRecord.AddFloatingPanelInfo(New System.Guid("1d11a3fd-1558-4343-8843-c3127452b46a"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmJobRecord.EndPanelInfo()
        '
        'upgClients
        '
        Me.upgClients.AllowPanelDrag = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgClients.AllowPanelDrop = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgClients.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgClients.Closed = True
        Me.upgClients.Location = New System.Drawing.Point(397, 28)
        Me.upgClients.Name = "upgClients"
        Me.upgClients.Size = New System.Drawing.Size(284, 581)
        Me.upgClients.TabIndex = 6
        Me.upgClients.Text = "Clients"
        '
        'upnClients
        '
        Me.upnClients.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnClients.InnerContainer = Me.UiPanelInnerContainer1
        Me.upnClients.Location = New System.Drawing.Point(4, 22)
        Me.upnClients.Name = "upnClients"
        Me.upnClients.Size = New System.Drawing.Size(280, 559)
        Me.upnClients.TabIndex = 0
        Me.upnClients.Text = "Panel 3"
        '
        'UiPanelInnerContainer1
        '
        Me.UiPanelInnerContainer1.Controls.Add(Me.Panel1)
        Me.UiPanelInnerContainer1.Controls.Add(Me.tsClients)
        Me.UiPanelInnerContainer1.Location = New System.Drawing.Point(1, 1)
        Me.UiPanelInnerContainer1.Name = "UiPanelInnerContainer1"
        Me.UiPanelInnerContainer1.Size = New System.Drawing.Size(278, 557)
        Me.UiPanelInnerContainer1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.gexClients)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(278, 532)
        Me.Panel1.TabIndex = 2
        '
        'gexClients
        '
        Me.gexClients.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexClients.ColumnAutoResize = True
        GridEX1_DesignTimeLayout.LayoutString = resources.GetString("gexClients_DesignTimeLayout.LayoutString")
        Me.gexClients.DesignTimeLayout = GridEX1_DesignTimeLayout
        Me.gexClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexClients.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.gexClients.GroupByBoxVisible = False
        Me.gexClients.Location = New System.Drawing.Point(0, 0)
        Me.gexClients.Name = "gexClients"
        Me.gexClients.Size = New System.Drawing.Size(278, 532)
        Me.gexClients.TabIndex = 0
        '
        'tsClients
        '
        Me.tsClients.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslSearchClients, Me.tstSearchClients, Me.tsbCloseClient, Me.tsbNewClients, Me.tsbEditClients, Me.tsbSelectClient})
        Me.tsClients.Location = New System.Drawing.Point(0, 0)
        Me.tsClients.Name = "tsClients"
        Me.tsClients.Size = New System.Drawing.Size(278, 25)
        Me.tsClients.TabIndex = 1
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
        Me.tstSearchClients.Size = New System.Drawing.Size(100, 25)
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
        'upgVehiclesTypes
        '
        Me.upgVehiclesTypes.AllowPanelDrag = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgVehiclesTypes.AllowPanelDrop = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgVehiclesTypes.Location = New System.Drawing.Point(445, 28)
        Me.upgVehiclesTypes.Name = "upgVehiclesTypes"
        Me.upgVehiclesTypes.Size = New System.Drawing.Size(236, 581)
        Me.upgVehiclesTypes.TabIndex = 7
        '
        'upnVehicles
        '
        Me.upnVehicles.AllowPanelDrag = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnVehicles.AllowPanelDrop = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnVehicles.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnVehicles.InnerContainer = Me.uiPanel5Container
        Me.upnVehicles.Location = New System.Drawing.Point(4, 0)
        Me.upnVehicles.Name = "upnVehicles"
        Me.upnVehicles.Size = New System.Drawing.Size(232, 290)
        Me.upnVehicles.TabIndex = 0
        Me.upnVehicles.Text = "Vehicles"
        '
        'uiPanel5Container
        '
        Me.uiPanel5Container.Controls.Add(Me.gexVehicles)
        Me.uiPanel5Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel5Container.Name = "uiPanel5Container"
        Me.uiPanel5Container.Size = New System.Drawing.Size(230, 266)
        Me.uiPanel5Container.TabIndex = 0
        '
        'gexVehicles
        '
        Me.gexVehicles.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexVehicles.ColumnAutoResize = True
        GridEX2_DesignTimeLayout.LayoutString = resources.GetString("gexVehicles_DesignTimeLayout.LayoutString")
        Me.gexVehicles.DesignTimeLayout = GridEX2_DesignTimeLayout
        Me.gexVehicles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexVehicles.GroupByBoxVisible = False
        Me.gexVehicles.Location = New System.Drawing.Point(0, 0)
        Me.gexVehicles.Name = "gexVehicles"
        Me.gexVehicles.Size = New System.Drawing.Size(230, 266)
        Me.gexVehicles.TabIndex = 0
        '
        'upnJobType
        '
        Me.upnJobType.AllowPanelDrag = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnJobType.AllowPanelDrop = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnJobType.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upnJobType.InnerContainer = Me.uiPanel6Container
        Me.upnJobType.Location = New System.Drawing.Point(4, 294)
        Me.upnJobType.Name = "upnJobType"
        Me.upnJobType.Size = New System.Drawing.Size(232, 287)
        Me.upnJobType.TabIndex = 1
        Me.upnJobType.Text = "Job Type"
        '
        'uiPanel6Container
        '
        Me.uiPanel6Container.Controls.Add(Me.gexJobTypes)
        Me.uiPanel6Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel6Container.Name = "uiPanel6Container"
        Me.uiPanel6Container.Size = New System.Drawing.Size(230, 263)
        Me.uiPanel6Container.TabIndex = 0
        '
        'gexJobTypes
        '
        Me.gexJobTypes.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexJobTypes.ColumnAutoResize = True
        GridEX3_DesignTimeLayout.LayoutString = resources.GetString("gexJobTypes_DesignTimeLayout.LayoutString")
        Me.gexJobTypes.DesignTimeLayout = GridEX3_DesignTimeLayout
        Me.gexJobTypes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexJobTypes.GroupByBoxVisible = False
        Me.gexJobTypes.Location = New System.Drawing.Point(0, 0)
        Me.gexJobTypes.Name = "gexJobTypes"
        Me.gexJobTypes.Size = New System.Drawing.Size(230, 263)
        Me.gexJobTypes.TabIndex = 0
        '
        'upgJobRecord
        '
        Me.upgJobRecord.AllowPanelDrag = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgJobRecord.AllowPanelDrop = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgJobRecord.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgJobRecord.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.upgJobRecord.Location = New System.Drawing.Point(3, 28)
        Me.upgJobRecord.Name = "upgJobRecord"
        Me.upgJobRecord.Size = New System.Drawing.Size(442, 581)
        Me.upgJobRecord.TabIndex = 8
        Me.upgJobRecord.Text = "Job Detail"
        '
        'upnJobRecord
        '
        Me.upnJobRecord.InnerContainer = Me.uiPanel2Container
        Me.upnJobRecord.Location = New System.Drawing.Point(0, 0)
        Me.upnJobRecord.Name = "upnJobRecord"
        Me.upnJobRecord.Size = New System.Drawing.Size(442, 581)
        Me.upnJobRecord.TabIndex = 4
        Me.upnJobRecord.Text = "Job Number"
        '
        'uiPanel2Container
        '
        Me.uiPanel2Container.Controls.Add(Me.gexJobRecord)
        Me.uiPanel2Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel2Container.Name = "uiPanel2Container"
        Me.uiPanel2Container.Size = New System.Drawing.Size(440, 557)
        Me.uiPanel2Container.TabIndex = 0
        '
        'frmJobRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 612)
        Me.Controls.Add(Me.upgJobRecord)
        Me.Controls.Add(Me.upgVehiclesTypes)
        Me.Controls.Add(Me.upgClients)
        Me.Controls.Add(Me.tsJobRecord)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmJobRecord"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.gexJobRecord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsJobRecord.ResumeLayout(False)
        Me.tsJobRecord.PerformLayout()
        CType(Me.uiPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel3.ResumeLayout(False)
        CType(Me.uiPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel4.ResumeLayout(False)
        CType(Me.upmJobRecord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upgClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upgClients.ResumeLayout(False)
        CType(Me.upnClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnClients.ResumeLayout(False)
        Me.UiPanelInnerContainer1.ResumeLayout(False)
        Me.UiPanelInnerContainer1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsClients.ResumeLayout(False)
        Me.tsClients.PerformLayout()
        CType(Me.upgVehiclesTypes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upgVehiclesTypes.ResumeLayout(False)
        CType(Me.upnVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnVehicles.ResumeLayout(False)
        Me.uiPanel5Container.ResumeLayout(False)
        CType(Me.gexVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upnJobType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnJobType.ResumeLayout(False)
        Me.uiPanel6Container.ResumeLayout(False)
        CType(Me.gexJobTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upgJobRecord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upgJobRecord.ResumeLayout(False)
        CType(Me.upnJobRecord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnJobRecord.ResumeLayout(False)
        Me.uiPanel2Container.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gexJobRecord As Janus.Windows.GridEX.GridEX
    Friend WithEvents tsJobRecord As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbDispatchClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSaveClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents uiPanel3 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel3Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanel4 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel4Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiPanelGroup1 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents upmJobRecord As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents upgJobRecord As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents upgVehiclesTypes As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents upgClients As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents upnClients As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents UiPanelInnerContainer1 As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents upnVehicles As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel5Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents upnJobType As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel6Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents upnJobRecord As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel2Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents gexVehicles As Janus.Windows.GridEX.GridEX
    Friend WithEvents tsbActions As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmDispatchNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSaveNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRefreshSupportGrids As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gexClients As Janus.Windows.GridEX.GridEX
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tsClients As System.Windows.Forms.ToolStrip
    Friend WithEvents tstSearchClients As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tslSearchClients As System.Windows.Forms.ToolStripLabel
    Friend WithEvents gexJobTypes As Janus.Windows.GridEX.GridEX
    Friend WithEvents imgEmptyList As System.Windows.Forms.ImageList
    Friend WithEvents tsbSelectClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEditClients As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCloseClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewClients As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
End Class
