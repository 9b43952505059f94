Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim gexClients_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim gexJobPrice_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexArchived_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexSearch_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexClosed_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexToDispatch_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexDispatched_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexMessagesCard_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexMessages_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexRecurring_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim gexRecurrencePattern_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.ssMenu = New System.Windows.Forms.StatusStrip()
        Me.tssVersion = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssF3NewJob = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssF5Refresh = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssF6Clients = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssF7ToDispatch = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssF8Dispatched = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssF9Messages = New System.Windows.Forms.ToolStripStatusLabel()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuImportClients = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuImportJobs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteClients = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewJobFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRequired1Day = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRequired2Days = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRequired3Days = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRequired5Days = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRequired10Days = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuShowToDispatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowToDispatchGroupBy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuShowDispatched = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowDispatchedGroupBy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuShowMessages = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuGridSplitRatio = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu8020 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu7030 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu6040 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu5050 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu4060 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu3070 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu2080 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAutoRefreshToDispatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAutoRefreshDispatched = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditJobRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDispatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCopyJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuJobZones = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVehicleZones = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSendMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReDispatchFailed = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCloseJobs = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuShowClients = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowTimeline = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowRecurringJobs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowArchivedJobs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExportJobs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExportClients = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparatorExport = New System.Windows.Forms.ToolStripSeparator()
        Me.tsSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuChangePassword = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsChangePasswordSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRefreshOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAdminLogin = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSupportTables = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUsers = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuGridCustomLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuJobsLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClientsLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGridColumnVisiblity = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllGridsVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuJobRecordVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToDispatchVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDispatchedVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClosedVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearchJobsVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecurringJobsVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuArchivedToolVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuClientsVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuJobReportsVisibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReport1Visibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReport2Visibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReport3Visibilty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGridColumnPostions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuJobRecordPositions = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSaveGridChanges = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSetDatabaseLocation = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMessages = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewJobFilterOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDispatchCentre = New System.Windows.Forms.ToolStripMenuItem()
        Me.imgMain = New System.Windows.Forms.ImageList(Me.components)
        Me.tabReports = New System.Windows.Forms.TabPage()
        Me.pnlReport = New System.Windows.Forms.Panel()
        Me.tcReports = New System.Windows.Forms.TabControl()
        Me.tsReports = New System.Windows.Forms.ToolStrip()
        Me.tsbReport1 = New System.Windows.Forms.ToolStripButton()
        Me.tsbReport2 = New System.Windows.Forms.ToolStripButton()
        Me.tsbReport3 = New System.Windows.Forms.ToolStripButton()
        Me.tsbReportsClose = New System.Windows.Forms.ToolStripButton()
        Me.tabClients = New System.Windows.Forms.TabPage()
        Me.pnlClients = New System.Windows.Forms.Panel()
        Me.splClients = New System.Windows.Forms.SplitContainer()
        Me.gexClients = New Janus.Windows.GridEX.GridEX()
        Me.gexJobPrice = New Janus.Windows.GridEX.GridEX()
        Me.tsClients = New System.Windows.Forms.ToolStrip()
        Me.tslClients = New System.Windows.Forms.ToolStripLabel()
        Me.tsbClientsClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbClientsPricing = New System.Windows.Forms.ToolStripButton()
        Me.tsbClientsPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbClientAddJob = New System.Windows.Forms.ToolStripButton()
        Me.tsbClientsCardView = New System.Windows.Forms.ToolStripButton()
        Me.tsbClientsAddNew = New System.Windows.Forms.ToolStripButton()
        Me.tsbClientAdminLogin = New System.Windows.Forms.ToolStripButton()
        Me.tsbClientsClearFilter = New System.Windows.Forms.ToolStripButton()
        Me.tsbClientsRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tslClientsStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tabArchived = New System.Windows.Forms.TabPage()
        Me.pnlArchived = New System.Windows.Forms.Panel()
        Me.gexArchived = New Janus.Windows.GridEX.GridEX()
        Me.tsArchived = New System.Windows.Forms.ToolStrip()
        Me.tslArchived = New System.Windows.Forms.ToolStripLabel()
        Me.tslArchivedStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tsbArchivedClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbArchivedPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbArchivedCardView = New System.Windows.Forms.ToolStripButton()
        Me.tsbArchivedRefresh = New System.Windows.Forms.ToolStripButton()
        Me.cmsDispatchGrids = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopyJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmDispatchJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCompleteJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRecallJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCloseJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmListByStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGroupByVehicle = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGroupByVehicleStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGroupByStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGroupByStatusVehicle = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmExpandAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCollaspeAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmMakeRecurringJob = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabSearch = New System.Windows.Forms.TabPage()
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.gexSearch = New Janus.Windows.GridEX.GridEX()
        Me.tsSearch = New System.Windows.Forms.ToolStrip()
        Me.tslSearch = New System.Windows.Forms.ToolStripLabel()
        Me.tslSearchStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tsbSearchPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbSearchCardView = New System.Windows.Forms.ToolStripButton()
        Me.tsbSearchClearFilter = New System.Windows.Forms.ToolStripButton()
        Me.tsbSearchRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tabClosed = New System.Windows.Forms.TabPage()
        Me.pnlClosed = New System.Windows.Forms.Panel()
        Me.gexClosed = New Janus.Windows.GridEX.GridEX()
        Me.tsClosed = New System.Windows.Forms.ToolStrip()
        Me.tslClosed = New System.Windows.Forms.ToolStripLabel()
        Me.tslClosedStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tsbClosedPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbClosedCardView = New System.Windows.Forms.ToolStripButton()
        Me.tsbClosedFilter = New System.Windows.Forms.ToolStripButton()
        Me.tsbClosedCopyJob = New System.Windows.Forms.ToolStripButton()
        Me.tsbClosedRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tabDispatch = New System.Windows.Forms.TabPage()
        Me.splMain = New System.Windows.Forms.SplitContainer()
        Me.splDispatching = New System.Windows.Forms.SplitContainer()
        Me.pnlToDispatch = New System.Windows.Forms.Panel()
        Me.gexToDispatch = New Janus.Windows.GridEX.GridEX()
        Me.tsToDispatch = New System.Windows.Forms.ToolStrip()
        Me.tslToDispatch = New System.Windows.Forms.ToolStripLabel()
        Me.tslToDispatchStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tsbToDispatchPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbToDispatchCardView = New System.Windows.Forms.ToolStripButton()
        Me.tsbToDispatchFilter = New System.Windows.Forms.ToolStripButton()
        Me.tsbNewJobFilter = New System.Windows.Forms.ToolStripButton()
        Me.tsbToDispatchRefresh = New System.Windows.Forms.ToolStripButton()
        Me.pnlDispatched = New System.Windows.Forms.Panel()
        Me.gexDispatched = New Janus.Windows.GridEX.GridEX()
        Me.tsDispatched = New System.Windows.Forms.ToolStrip()
        Me.tslDispatched = New System.Windows.Forms.ToolStripLabel()
        Me.tslDispatchedStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tsbDispatchedPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbDispatchedCardView = New System.Windows.Forms.ToolStripButton()
        Me.tsbDispatchedFilter = New System.Windows.Forms.ToolStripButton()
        Me.tsbDispatchedRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsDispatching = New System.Windows.Forms.ToolStrip()
        Me.tsbNewJob = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditJob = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopyJob = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSendMessage = New System.Windows.Forms.ToolStripButton()
        Me.tsbReceivedMessage = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSearch = New System.Windows.Forms.ToolStripButton()
        Me.tsbClients = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.gexMessagesCard = New Janus.Windows.GridEX.GridEX()
        Me.gexMessages = New Janus.Windows.GridEX.GridEX()
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tabRecurring = New System.Windows.Forms.TabPage()
        Me.scRecurring = New System.Windows.Forms.SplitContainer()
        Me.gexRecurring = New Janus.Windows.GridEX.GridEX()
        Me.pnlRecurringPattern = New System.Windows.Forms.Panel()
        Me.gexRecurrencePattern = New Janus.Windows.GridEX.GridEX()
        Me.tsRecurringPattern = New System.Windows.Forms.ToolStrip()
        Me.tsbRecurringAddPattern = New System.Windows.Forms.ToolStripButton()
        Me.tsRecurring = New System.Windows.Forms.ToolStrip()
        Me.tslRecurring = New System.Windows.Forms.ToolStripLabel()
        Me.tslRecurringStatus = New System.Windows.Forms.ToolStripLabel()
        Me.tsbRecurringClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbRecurringPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbRecurringEditJob = New System.Windows.Forms.ToolStripButton()
        Me.tsbRecurringAddNew = New System.Windows.Forms.ToolStripButton()
        Me.tsbRecurringNewJob = New System.Windows.Forms.ToolStripButton()
        Me.tsbRecurringRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tabTimeline = New System.Windows.Forms.TabPage()
        Me.cmsNewJobFilter = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmShowAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmRequired1Day = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRequired2Days = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRequired3Days = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRequired5Days = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRequired10Days = New System.Windows.Forms.ToolStripMenuItem()
        Me.ssMenu.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.tabReports.SuspendLayout()
        Me.pnlReport.SuspendLayout()
        Me.tsReports.SuspendLayout()
        Me.tabClients.SuspendLayout()
        Me.pnlClients.SuspendLayout()
        CType(Me.splClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splClients.Panel1.SuspendLayout()
        Me.splClients.Panel2.SuspendLayout()
        Me.splClients.SuspendLayout()
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gexJobPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsClients.SuspendLayout()
        Me.tabArchived.SuspendLayout()
        Me.pnlArchived.SuspendLayout()
        CType(Me.gexArchived, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsArchived.SuspendLayout()
        Me.cmsDispatchGrids.SuspendLayout()
        Me.tabSearch.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        CType(Me.gexSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsSearch.SuspendLayout()
        Me.tabClosed.SuspendLayout()
        Me.pnlClosed.SuspendLayout()
        CType(Me.gexClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsClosed.SuspendLayout()
        Me.tabDispatch.SuspendLayout()
        CType(Me.splMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splMain.Panel1.SuspendLayout()
        Me.splMain.Panel2.SuspendLayout()
        Me.splMain.SuspendLayout()
        CType(Me.splDispatching, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splDispatching.Panel1.SuspendLayout()
        Me.splDispatching.Panel2.SuspendLayout()
        Me.splDispatching.SuspendLayout()
        Me.pnlToDispatch.SuspendLayout()
        CType(Me.gexToDispatch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsToDispatch.SuspendLayout()
        Me.pnlDispatched.SuspendLayout()
        CType(Me.gexDispatched, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsDispatched.SuspendLayout()
        Me.tsDispatching.SuspendLayout()
        CType(Me.gexMessagesCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gexMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcMain.SuspendLayout()
        Me.tabRecurring.SuspendLayout()
        CType(Me.scRecurring, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scRecurring.Panel1.SuspendLayout()
        Me.scRecurring.Panel2.SuspendLayout()
        Me.scRecurring.SuspendLayout()
        CType(Me.gexRecurring, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRecurringPattern.SuspendLayout()
        CType(Me.gexRecurrencePattern, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsRecurringPattern.SuspendLayout()
        Me.tsRecurring.SuspendLayout()
        Me.cmsNewJobFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'ssMenu
        '
        Me.ssMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssVersion, Me.tssF3NewJob, Me.tssF5Refresh, Me.tssF6Clients, Me.tssF7ToDispatch, Me.tssF8Dispatched, Me.tssF9Messages})
        Me.ssMenu.Location = New System.Drawing.Point(0, 540)
        Me.ssMenu.Name = "ssMenu"
        Me.ssMenu.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.ssMenu.Size = New System.Drawing.Size(784, 22)
        Me.ssMenu.TabIndex = 0
        Me.ssMenu.Text = "statusMenu"
        '
        'tssVersion
        '
        Me.tssVersion.Name = "tssVersion"
        Me.tssVersion.Size = New System.Drawing.Size(82, 17)
        Me.tssVersion.Text = "Version 0.0.0.0"
        '
        'tssF3NewJob
        '
        Me.tssF3NewJob.Name = "tssF3NewJob"
        Me.tssF3NewJob.Size = New System.Drawing.Size(67, 17)
        Me.tssF3NewJob.Text = "F3 New Job"
        '
        'tssF5Refresh
        '
        Me.tssF5Refresh.Name = "tssF5Refresh"
        Me.tssF5Refresh.Size = New System.Drawing.Size(61, 17)
        Me.tssF5Refresh.Text = "F5 Refresh"
        '
        'tssF6Clients
        '
        Me.tssF6Clients.Name = "tssF6Clients"
        Me.tssF6Clients.Size = New System.Drawing.Size(58, 17)
        Me.tssF6Clients.Text = "F6 Clients"
        '
        'tssF7ToDispatch
        '
        Me.tssF7ToDispatch.Name = "tssF7ToDispatch"
        Me.tssF7ToDispatch.Size = New System.Drawing.Size(113, 17)
        Me.tssF7ToDispatch.Text = "F7 Hide To Dispatch"
        '
        'tssF8Dispatched
        '
        Me.tssF8Dispatched.Name = "tssF8Dispatched"
        Me.tssF8Dispatched.Size = New System.Drawing.Size(109, 17)
        Me.tssF8Dispatched.Text = "F8 Hide Dispatched"
        '
        'tssF9Messages
        '
        Me.tssF9Messages.Name = "tssF9Messages"
        Me.tssF9Messages.Size = New System.Drawing.Size(101, 17)
        Me.tssF9Messages.Text = "F9 Hide Messages"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuDispatch, Me.mnuTools, Me.mnuSetup, Me.mnuAbout, Me.mnuMessages, Me.mnuNewJobFilterOn, Me.mnuDispatchCentre})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.mnuMain.Size = New System.Drawing.Size(784, 24)
        Me.mnuMain.TabIndex = 3
        Me.mnuMain.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuImport, Me.mnuDelete, Me.tsSeparator15, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuImport
        '
        Me.mnuImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuImportClients, Me.mnuImportJobs})
        Me.mnuImport.Name = "mnuImport"
        Me.mnuImport.Size = New System.Drawing.Size(110, 22)
        Me.mnuImport.Text = "Import"
        '
        'mnuImportClients
        '
        Me.mnuImportClients.Name = "mnuImportClients"
        Me.mnuImportClients.Size = New System.Drawing.Size(149, 22)
        Me.mnuImportClients.Text = "Import Clients"
        '
        'mnuImportJobs
        '
        Me.mnuImportJobs.Name = "mnuImportJobs"
        Me.mnuImportJobs.Size = New System.Drawing.Size(149, 22)
        Me.mnuImportJobs.Text = "Import Jobs"
        '
        'mnuDelete
        '
        Me.mnuDelete.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDeleteClients})
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.Size = New System.Drawing.Size(110, 22)
        Me.mnuDelete.Text = "Delete"
        '
        'mnuDeleteClients
        '
        Me.mnuDeleteClients.Name = "mnuDeleteClients"
        Me.mnuDeleteClients.Size = New System.Drawing.Size(146, 22)
        Me.mnuDeleteClients.Text = "Delete Clients"
        '
        'tsSeparator15
        '
        Me.tsSeparator15.Name = "tsSeparator15"
        Me.tsSeparator15.Size = New System.Drawing.Size(107, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(110, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewJobFilter, Me.tsSeparator17, Me.mnuShowToDispatch, Me.mnuShowToDispatchGroupBy, Me.tsSeparator18, Me.mnuShowDispatched, Me.mnuShowDispatchedGroupBy, Me.tsSeparator19, Me.mnuShowMessages, Me.tsSeparator20, Me.mnuGridSplitRatio, Me.tsSeparator21, Me.mnuAutoRefreshToDispatch, Me.mnuAutoRefreshDispatched, Me.mnuEditJobRefresh, Me.tsSeparator22, Me.mnuRefresh})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "View"
        '
        'mnuNewJobFilter
        '
        Me.mnuNewJobFilter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowAll, Me.tsSeparator16, Me.mnuRequired1Day, Me.mnuRequired2Days, Me.mnuRequired3Days, Me.mnuRequired5Days, Me.mnuRequired10Days})
        Me.mnuNewJobFilter.Name = "mnuNewJobFilter"
        Me.mnuNewJobFilter.Size = New System.Drawing.Size(243, 22)
        Me.mnuNewJobFilter.Text = "New Job Filter"
        '
        'mnuShowAll
        '
        Me.mnuShowAll.CheckOnClick = True
        Me.mnuShowAll.Name = "mnuShowAll"
        Me.mnuShowAll.Size = New System.Drawing.Size(191, 22)
        Me.mnuShowAll.Tag = "0"
        Me.mnuShowAll.Text = "Show All"
        '
        'tsSeparator16
        '
        Me.tsSeparator16.Name = "tsSeparator16"
        Me.tsSeparator16.Size = New System.Drawing.Size(188, 6)
        '
        'mnuRequired1Day
        '
        Me.mnuRequired1Day.Name = "mnuRequired1Day"
        Me.mnuRequired1Day.Size = New System.Drawing.Size(191, 22)
        Me.mnuRequired1Day.Tag = "1"
        Me.mnuRequired1Day.Text = "Required Date Today"
        '
        'mnuRequired2Days
        '
        Me.mnuRequired2Days.Name = "mnuRequired2Days"
        Me.mnuRequired2Days.Size = New System.Drawing.Size(191, 22)
        Me.mnuRequired2Days.Tag = "2"
        Me.mnuRequired2Days.Text = "Required Date 2 Days"
        '
        'mnuRequired3Days
        '
        Me.mnuRequired3Days.Name = "mnuRequired3Days"
        Me.mnuRequired3Days.Size = New System.Drawing.Size(191, 22)
        Me.mnuRequired3Days.Tag = "3"
        Me.mnuRequired3Days.Text = "Required Date 3 Days"
        '
        'mnuRequired5Days
        '
        Me.mnuRequired5Days.Name = "mnuRequired5Days"
        Me.mnuRequired5Days.Size = New System.Drawing.Size(191, 22)
        Me.mnuRequired5Days.Tag = "5"
        Me.mnuRequired5Days.Text = "Required Date 5 Days"
        '
        'mnuRequired10Days
        '
        Me.mnuRequired10Days.Name = "mnuRequired10Days"
        Me.mnuRequired10Days.Size = New System.Drawing.Size(191, 22)
        Me.mnuRequired10Days.Tag = "10"
        Me.mnuRequired10Days.Text = "Required Date 10 Days"
        '
        'tsSeparator17
        '
        Me.tsSeparator17.Name = "tsSeparator17"
        Me.tsSeparator17.Size = New System.Drawing.Size(240, 6)
        '
        'mnuShowToDispatch
        '
        Me.mnuShowToDispatch.CheckOnClick = True
        Me.mnuShowToDispatch.Name = "mnuShowToDispatch"
        Me.mnuShowToDispatch.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuShowToDispatch.Size = New System.Drawing.Size(243, 22)
        Me.mnuShowToDispatch.Text = "Show To Dispatch"
        '
        'mnuShowToDispatchGroupBy
        '
        Me.mnuShowToDispatchGroupBy.CheckOnClick = True
        Me.mnuShowToDispatchGroupBy.Name = "mnuShowToDispatchGroupBy"
        Me.mnuShowToDispatchGroupBy.Size = New System.Drawing.Size(243, 22)
        Me.mnuShowToDispatchGroupBy.Text = "Show To Dispatch Group By Box"
        '
        'tsSeparator18
        '
        Me.tsSeparator18.Name = "tsSeparator18"
        Me.tsSeparator18.Size = New System.Drawing.Size(240, 6)
        '
        'mnuShowDispatched
        '
        Me.mnuShowDispatched.CheckOnClick = True
        Me.mnuShowDispatched.Name = "mnuShowDispatched"
        Me.mnuShowDispatched.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuShowDispatched.Size = New System.Drawing.Size(243, 22)
        Me.mnuShowDispatched.Text = "Show Dispatched"
        '
        'mnuShowDispatchedGroupBy
        '
        Me.mnuShowDispatchedGroupBy.CheckOnClick = True
        Me.mnuShowDispatchedGroupBy.Name = "mnuShowDispatchedGroupBy"
        Me.mnuShowDispatchedGroupBy.Size = New System.Drawing.Size(243, 22)
        Me.mnuShowDispatchedGroupBy.Text = "Show Dispatched Group By Box"
        '
        'tsSeparator19
        '
        Me.tsSeparator19.Name = "tsSeparator19"
        Me.tsSeparator19.Size = New System.Drawing.Size(240, 6)
        '
        'mnuShowMessages
        '
        Me.mnuShowMessages.CheckOnClick = True
        Me.mnuShowMessages.Name = "mnuShowMessages"
        Me.mnuShowMessages.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.mnuShowMessages.Size = New System.Drawing.Size(243, 22)
        Me.mnuShowMessages.Text = "Show Messages"
        '
        'tsSeparator20
        '
        Me.tsSeparator20.Name = "tsSeparator20"
        Me.tsSeparator20.Size = New System.Drawing.Size(240, 6)
        '
        'mnuGridSplitRatio
        '
        Me.mnuGridSplitRatio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu8020, Me.mnu7030, Me.mnu6040, Me.mnu5050, Me.mnu4060, Me.mnu3070, Me.mnu2080})
        Me.mnuGridSplitRatio.Name = "mnuGridSplitRatio"
        Me.mnuGridSplitRatio.Size = New System.Drawing.Size(243, 22)
        Me.mnuGridSplitRatio.Text = "Grid Split Ratio"
        '
        'mnu8020
        '
        Me.mnu8020.Name = "mnu8020"
        Me.mnu8020.Size = New System.Drawing.Size(103, 22)
        Me.mnu8020.Tag = "80"
        Me.mnu8020.Text = "80/20"
        '
        'mnu7030
        '
        Me.mnu7030.Name = "mnu7030"
        Me.mnu7030.Size = New System.Drawing.Size(103, 22)
        Me.mnu7030.Tag = "70"
        Me.mnu7030.Text = "70/30"
        '
        'mnu6040
        '
        Me.mnu6040.Name = "mnu6040"
        Me.mnu6040.Size = New System.Drawing.Size(103, 22)
        Me.mnu6040.Tag = "60"
        Me.mnu6040.Text = "60/40"
        '
        'mnu5050
        '
        Me.mnu5050.Name = "mnu5050"
        Me.mnu5050.Size = New System.Drawing.Size(103, 22)
        Me.mnu5050.Tag = "50"
        Me.mnu5050.Text = "50/50"
        '
        'mnu4060
        '
        Me.mnu4060.Name = "mnu4060"
        Me.mnu4060.Size = New System.Drawing.Size(103, 22)
        Me.mnu4060.Tag = "40"
        Me.mnu4060.Text = "40/60"
        '
        'mnu3070
        '
        Me.mnu3070.Name = "mnu3070"
        Me.mnu3070.Size = New System.Drawing.Size(103, 22)
        Me.mnu3070.Tag = "30"
        Me.mnu3070.Text = "30/70"
        '
        'mnu2080
        '
        Me.mnu2080.Name = "mnu2080"
        Me.mnu2080.Size = New System.Drawing.Size(103, 22)
        Me.mnu2080.Tag = "20"
        Me.mnu2080.Text = "20/80"
        '
        'tsSeparator21
        '
        Me.tsSeparator21.Name = "tsSeparator21"
        Me.tsSeparator21.Size = New System.Drawing.Size(240, 6)
        '
        'mnuAutoRefreshToDispatch
        '
        Me.mnuAutoRefreshToDispatch.CheckOnClick = True
        Me.mnuAutoRefreshToDispatch.Name = "mnuAutoRefreshToDispatch"
        Me.mnuAutoRefreshToDispatch.Size = New System.Drawing.Size(243, 22)
        Me.mnuAutoRefreshToDispatch.Text = "Auto Refresh To Dispatch {0}"
        '
        'mnuAutoRefreshDispatched
        '
        Me.mnuAutoRefreshDispatched.CheckOnClick = True
        Me.mnuAutoRefreshDispatched.Name = "mnuAutoRefreshDispatched"
        Me.mnuAutoRefreshDispatched.Size = New System.Drawing.Size(243, 22)
        Me.mnuAutoRefreshDispatched.Text = "Auto Refresh Dispatched {0}"
        '
        'mnuEditJobRefresh
        '
        Me.mnuEditJobRefresh.CheckOnClick = True
        Me.mnuEditJobRefresh.Name = "mnuEditJobRefresh"
        Me.mnuEditJobRefresh.Size = New System.Drawing.Size(243, 22)
        Me.mnuEditJobRefresh.Text = "Edit Job Refresh {0}"
        '
        'tsSeparator22
        '
        Me.tsSeparator22.Name = "tsSeparator22"
        Me.tsSeparator22.Size = New System.Drawing.Size(240, 6)
        '
        'mnuRefresh
        '
        Me.mnuRefresh.Name = "mnuRefresh"
        Me.mnuRefresh.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuRefresh.Size = New System.Drawing.Size(243, 22)
        Me.mnuRefresh.Text = "Refresh"
        '
        'mnuDispatch
        '
        Me.mnuDispatch.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewJob, Me.mnuEditJob, Me.mnuCopyJob, Me.tsSeparator4, Me.mnuJobZones, Me.mnuVehicleZones, Me.tsSeparator5, Me.mnuSendMessage})
        Me.mnuDispatch.Name = "mnuDispatch"
        Me.mnuDispatch.Size = New System.Drawing.Size(65, 20)
        Me.mnuDispatch.Text = "Dispatch"
        '
        'mnuNewJob
        '
        Me.mnuNewJob.Name = "mnuNewJob"
        Me.mnuNewJob.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.mnuNewJob.Size = New System.Drawing.Size(149, 22)
        Me.mnuNewJob.Text = "New Job"
        '
        'mnuEditJob
        '
        Me.mnuEditJob.Name = "mnuEditJob"
        Me.mnuEditJob.Size = New System.Drawing.Size(149, 22)
        Me.mnuEditJob.Text = "Edit Job"
        '
        'mnuCopyJob
        '
        Me.mnuCopyJob.Name = "mnuCopyJob"
        Me.mnuCopyJob.Size = New System.Drawing.Size(149, 22)
        Me.mnuCopyJob.Text = "Copy"
        '
        'tsSeparator4
        '
        Me.tsSeparator4.Name = "tsSeparator4"
        Me.tsSeparator4.Size = New System.Drawing.Size(146, 6)
        '
        'mnuJobZones
        '
        Me.mnuJobZones.Name = "mnuJobZones"
        Me.mnuJobZones.Size = New System.Drawing.Size(149, 22)
        Me.mnuJobZones.Text = "Job Zones"
        '
        'mnuVehicleZones
        '
        Me.mnuVehicleZones.Name = "mnuVehicleZones"
        Me.mnuVehicleZones.Size = New System.Drawing.Size(149, 22)
        Me.mnuVehicleZones.Text = "Vehicle Zones"
        '
        'tsSeparator5
        '
        Me.tsSeparator5.Name = "tsSeparator5"
        Me.tsSeparator5.Size = New System.Drawing.Size(146, 6)
        '
        'mnuSendMessage
        '
        Me.mnuSendMessage.Name = "mnuSendMessage"
        Me.mnuSendMessage.Size = New System.Drawing.Size(149, 22)
        Me.mnuSendMessage.Text = "Send Message"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReDispatchFailed, Me.mnuCloseJobs, Me.tsSeparator6, Me.mnuShowClients, Me.mnuShowTimeline, Me.mnuShowRecurringJobs, Me.mnuShowArchivedJobs, Me.mnuShowReports, Me.tsSeparator7, Me.mnuExport, Me.tsSeparator24, Me.mnuChangePassword, Me.tsChangePasswordSeparator, Me.mnuRefreshOptions})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(48, 20)
        Me.mnuTools.Text = "Tools"
        '
        'mnuReDispatchFailed
        '
        Me.mnuReDispatchFailed.Name = "mnuReDispatchFailed"
        Me.mnuReDispatchFailed.Size = New System.Drawing.Size(198, 22)
        Me.mnuReDispatchFailed.Text = "Re-Dispatch Failed Jobs"
        '
        'mnuCloseJobs
        '
        Me.mnuCloseJobs.Name = "mnuCloseJobs"
        Me.mnuCloseJobs.Size = New System.Drawing.Size(198, 22)
        Me.mnuCloseJobs.Text = "Close Jobs"
        '
        'tsSeparator6
        '
        Me.tsSeparator6.Name = "tsSeparator6"
        Me.tsSeparator6.Size = New System.Drawing.Size(195, 6)
        '
        'mnuShowClients
        '
        Me.mnuShowClients.Name = "mnuShowClients"
        Me.mnuShowClients.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuShowClients.Size = New System.Drawing.Size(198, 22)
        Me.mnuShowClients.Text = "Show Clients"
        '
        'mnuShowTimeline
        '
        Me.mnuShowTimeline.Name = "mnuShowTimeline"
        Me.mnuShowTimeline.ShortcutKeyDisplayString = ""
        Me.mnuShowTimeline.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.mnuShowTimeline.Size = New System.Drawing.Size(198, 22)
        Me.mnuShowTimeline.Text = "Show Timeline"
        '
        'mnuShowRecurringJobs
        '
        Me.mnuShowRecurringJobs.Name = "mnuShowRecurringJobs"
        Me.mnuShowRecurringJobs.Size = New System.Drawing.Size(198, 22)
        Me.mnuShowRecurringJobs.Text = "Show Recurring Jobs"
        '
        'mnuShowArchivedJobs
        '
        Me.mnuShowArchivedJobs.Name = "mnuShowArchivedJobs"
        Me.mnuShowArchivedJobs.Size = New System.Drawing.Size(198, 22)
        Me.mnuShowArchivedJobs.Text = "Show Archived Jobs"
        '
        'mnuShowReports
        '
        Me.mnuShowReports.Name = "mnuShowReports"
        Me.mnuShowReports.Size = New System.Drawing.Size(198, 22)
        Me.mnuShowReports.Text = "Show Reports"
        '
        'tsSeparator7
        '
        Me.tsSeparator7.Name = "tsSeparator7"
        Me.tsSeparator7.Size = New System.Drawing.Size(195, 6)
        '
        'mnuExport
        '
        Me.mnuExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExportJobs, Me.mnuExportClients, Me.tsSeparatorExport})
        Me.mnuExport.Name = "mnuExport"
        Me.mnuExport.Size = New System.Drawing.Size(198, 22)
        Me.mnuExport.Text = "Export"
        '
        'mnuExportJobs
        '
        Me.mnuExportJobs.Name = "mnuExportJobs"
        Me.mnuExportJobs.Size = New System.Drawing.Size(146, 22)
        Me.mnuExportJobs.Text = "Export Jobs"
        '
        'mnuExportClients
        '
        Me.mnuExportClients.Name = "mnuExportClients"
        Me.mnuExportClients.Size = New System.Drawing.Size(146, 22)
        Me.mnuExportClients.Text = "Export Clients"
        '
        'tsSeparatorExport
        '
        Me.tsSeparatorExport.Name = "tsSeparatorExport"
        Me.tsSeparatorExport.Size = New System.Drawing.Size(143, 6)
        '
        'tsSeparator24
        '
        Me.tsSeparator24.Name = "tsSeparator24"
        Me.tsSeparator24.Size = New System.Drawing.Size(195, 6)
        '
        'mnuChangePassword
        '
        Me.mnuChangePassword.Name = "mnuChangePassword"
        Me.mnuChangePassword.Size = New System.Drawing.Size(198, 22)
        Me.mnuChangePassword.Text = "Change Password"
        '
        'tsChangePasswordSeparator
        '
        Me.tsChangePasswordSeparator.Name = "tsChangePasswordSeparator"
        Me.tsChangePasswordSeparator.Size = New System.Drawing.Size(195, 6)
        '
        'mnuRefreshOptions
        '
        Me.mnuRefreshOptions.Name = "mnuRefreshOptions"
        Me.mnuRefreshOptions.Size = New System.Drawing.Size(198, 22)
        Me.mnuRefreshOptions.Text = "Refresh Options"
        '
        'mnuSetup
        '
        Me.mnuSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAdminLogin, Me.tsSeparator8, Me.mnuSupportTables, Me.mnuOptions, Me.mnuUsers, Me.tsSeparator9, Me.mnuGridCustomLabels, Me.mnuGridColumnVisiblity, Me.mnuGridColumnPostions, Me.tsSeparator12, Me.mnuSetDatabaseLocation})
        Me.mnuSetup.Name = "mnuSetup"
        Me.mnuSetup.Size = New System.Drawing.Size(49, 20)
        Me.mnuSetup.Text = "Setup"
        '
        'mnuAdminLogin
        '
        Me.mnuAdminLogin.Name = "mnuAdminLogin"
        Me.mnuAdminLogin.Size = New System.Drawing.Size(190, 22)
        Me.mnuAdminLogin.Text = "Admin Login"
        '
        'tsSeparator8
        '
        Me.tsSeparator8.Name = "tsSeparator8"
        Me.tsSeparator8.Size = New System.Drawing.Size(187, 6)
        '
        'mnuSupportTables
        '
        Me.mnuSupportTables.Name = "mnuSupportTables"
        Me.mnuSupportTables.Size = New System.Drawing.Size(190, 22)
        Me.mnuSupportTables.Text = "Support Tables"
        '
        'mnuOptions
        '
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(190, 22)
        Me.mnuOptions.Text = "Options"
        '
        'mnuUsers
        '
        Me.mnuUsers.Name = "mnuUsers"
        Me.mnuUsers.Size = New System.Drawing.Size(190, 22)
        Me.mnuUsers.Text = "Users"
        '
        'tsSeparator9
        '
        Me.tsSeparator9.Name = "tsSeparator9"
        Me.tsSeparator9.Size = New System.Drawing.Size(187, 6)
        '
        'mnuGridCustomLabels
        '
        Me.mnuGridCustomLabels.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuJobsLabels, Me.mnuClientsLabels})
        Me.mnuGridCustomLabels.Name = "mnuGridCustomLabels"
        Me.mnuGridCustomLabels.Size = New System.Drawing.Size(190, 22)
        Me.mnuGridCustomLabels.Text = "Grid Custom Labels"
        '
        'mnuJobsLabels
        '
        Me.mnuJobsLabels.Name = "mnuJobsLabels"
        Me.mnuJobsLabels.Size = New System.Drawing.Size(110, 22)
        Me.mnuJobsLabels.Text = "Jobs"
        '
        'mnuClientsLabels
        '
        Me.mnuClientsLabels.Name = "mnuClientsLabels"
        Me.mnuClientsLabels.Size = New System.Drawing.Size(110, 22)
        Me.mnuClientsLabels.Text = "Clients"
        '
        'mnuGridColumnVisiblity
        '
        Me.mnuGridColumnVisiblity.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAllGridsVisibilty, Me.tsSeparator14, Me.mnuJobRecordVisibilty, Me.mnuToDispatchVisibilty, Me.mnuDispatchedVisibilty, Me.mnuClosedVisibilty, Me.mnuSearchJobsVisibilty, Me.mnuRecurringJobsVisibilty, Me.mnuArchivedToolVisibilty, Me.tsSeparator10, Me.mnuClientsVisibilty, Me.tsSeparator11, Me.mnuJobReportsVisibilty})
        Me.mnuGridColumnVisiblity.Name = "mnuGridColumnVisiblity"
        Me.mnuGridColumnVisiblity.Size = New System.Drawing.Size(190, 22)
        Me.mnuGridColumnVisiblity.Text = "Grid Column Visiblity"
        '
        'mnuAllGridsVisibilty
        '
        Me.mnuAllGridsVisibilty.Name = "mnuAllGridsVisibilty"
        Me.mnuAllGridsVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuAllGridsVisibilty.Text = "All Grids"
        '
        'tsSeparator14
        '
        Me.tsSeparator14.Name = "tsSeparator14"
        Me.tsSeparator14.Size = New System.Drawing.Size(148, 6)
        '
        'mnuJobRecordVisibilty
        '
        Me.mnuJobRecordVisibilty.Name = "mnuJobRecordVisibilty"
        Me.mnuJobRecordVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuJobRecordVisibilty.Text = "Job Record"
        '
        'mnuToDispatchVisibilty
        '
        Me.mnuToDispatchVisibilty.Name = "mnuToDispatchVisibilty"
        Me.mnuToDispatchVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuToDispatchVisibilty.Text = "To Dispatch"
        '
        'mnuDispatchedVisibilty
        '
        Me.mnuDispatchedVisibilty.Name = "mnuDispatchedVisibilty"
        Me.mnuDispatchedVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuDispatchedVisibilty.Text = "Dispatched"
        '
        'mnuClosedVisibilty
        '
        Me.mnuClosedVisibilty.Name = "mnuClosedVisibilty"
        Me.mnuClosedVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuClosedVisibilty.Text = "Closed"
        '
        'mnuSearchJobsVisibilty
        '
        Me.mnuSearchJobsVisibilty.Name = "mnuSearchJobsVisibilty"
        Me.mnuSearchJobsVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuSearchJobsVisibilty.Text = "Search Jobs"
        '
        'mnuRecurringJobsVisibilty
        '
        Me.mnuRecurringJobsVisibilty.Name = "mnuRecurringJobsVisibilty"
        Me.mnuRecurringJobsVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuRecurringJobsVisibilty.Text = "Recurring Jobs"
        '
        'mnuArchivedToolVisibilty
        '
        Me.mnuArchivedToolVisibilty.Name = "mnuArchivedToolVisibilty"
        Me.mnuArchivedToolVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuArchivedToolVisibilty.Text = "Archived"
        '
        'tsSeparator10
        '
        Me.tsSeparator10.Name = "tsSeparator10"
        Me.tsSeparator10.Size = New System.Drawing.Size(148, 6)
        '
        'mnuClientsVisibilty
        '
        Me.mnuClientsVisibilty.Name = "mnuClientsVisibilty"
        Me.mnuClientsVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuClientsVisibilty.Text = "Clients"
        '
        'tsSeparator11
        '
        Me.tsSeparator11.Name = "tsSeparator11"
        Me.tsSeparator11.Size = New System.Drawing.Size(148, 6)
        '
        'mnuJobReportsVisibilty
        '
        Me.mnuJobReportsVisibilty.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReport1Visibilty, Me.mnuReport2Visibilty, Me.mnuReport3Visibilty})
        Me.mnuJobReportsVisibilty.Name = "mnuJobReportsVisibilty"
        Me.mnuJobReportsVisibilty.Size = New System.Drawing.Size(151, 22)
        Me.mnuJobReportsVisibilty.Text = "Job Reports"
        '
        'mnuReport1Visibilty
        '
        Me.mnuReport1Visibilty.Name = "mnuReport1Visibilty"
        Me.mnuReport1Visibilty.Size = New System.Drawing.Size(118, 22)
        Me.mnuReport1Visibilty.Text = "Report 1"
        '
        'mnuReport2Visibilty
        '
        Me.mnuReport2Visibilty.Name = "mnuReport2Visibilty"
        Me.mnuReport2Visibilty.Size = New System.Drawing.Size(118, 22)
        Me.mnuReport2Visibilty.Text = "Report 2"
        '
        'mnuReport3Visibilty
        '
        Me.mnuReport3Visibilty.Name = "mnuReport3Visibilty"
        Me.mnuReport3Visibilty.Size = New System.Drawing.Size(118, 22)
        Me.mnuReport3Visibilty.Text = "Report 3"
        '
        'mnuGridColumnPostions
        '
        Me.mnuGridColumnPostions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuJobRecordPositions, Me.tsSeparator23, Me.mnuSaveGridChanges})
        Me.mnuGridColumnPostions.Name = "mnuGridColumnPostions"
        Me.mnuGridColumnPostions.Size = New System.Drawing.Size(190, 22)
        Me.mnuGridColumnPostions.Text = "Grid Column Postions"
        '
        'mnuJobRecordPositions
        '
        Me.mnuJobRecordPositions.Name = "mnuJobRecordPositions"
        Me.mnuJobRecordPositions.Size = New System.Drawing.Size(172, 22)
        Me.mnuJobRecordPositions.Text = "Job Record"
        '
        'tsSeparator23
        '
        Me.tsSeparator23.Name = "tsSeparator23"
        Me.tsSeparator23.Size = New System.Drawing.Size(169, 6)
        '
        'mnuSaveGridChanges
        '
        Me.mnuSaveGridChanges.Name = "mnuSaveGridChanges"
        Me.mnuSaveGridChanges.Size = New System.Drawing.Size(172, 22)
        Me.mnuSaveGridChanges.Text = "Save Grid Changes"
        '
        'tsSeparator12
        '
        Me.tsSeparator12.Name = "tsSeparator12"
        Me.tsSeparator12.Size = New System.Drawing.Size(187, 6)
        '
        'mnuSetDatabaseLocation
        '
        Me.mnuSetDatabaseLocation.Name = "mnuSetDatabaseLocation"
        Me.mnuSetDatabaseLocation.Size = New System.Drawing.Size(190, 22)
        Me.mnuSetDatabaseLocation.Text = "Set Database Location"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(52, 20)
        Me.mnuAbout.Text = "About"
        '
        'mnuMessages
        '
        Me.mnuMessages.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuMessages.Image = My.Resources.Resources.email
        Me.mnuMessages.Name = "mnuMessages"
        Me.mnuMessages.Size = New System.Drawing.Size(144, 20)
        Me.mnuMessages.Text = "{0} Unread Messages"
        '
        'mnuNewJobFilterOn
        '
        Me.mnuNewJobFilterOn.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuNewJobFilterOn.Image = My.Resources.Resources.filter
        Me.mnuNewJobFilterOn.Name = "mnuNewJobFilterOn"
        Me.mnuNewJobFilterOn.Size = New System.Drawing.Size(130, 20)
        Me.mnuNewJobFilterOn.Text = "New Job Filter ON"
        '
        'mnuDispatchCentre
        '
        Me.mnuDispatchCentre.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuDispatchCentre.Image = My.Resources.Resources.filter_yellow
        Me.mnuDispatchCentre.Name = "mnuDispatchCentre"
        Me.mnuDispatchCentre.Size = New System.Drawing.Size(119, 20)
        Me.mnuDispatchCentre.Text = "Dispatch Centre"
        '
        'imgMain
        '
        Me.imgMain.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgMain.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgMain.TransparentColor = System.Drawing.Color.Transparent
        '
        'tabReports
        '
        Me.tabReports.Controls.Add(Me.pnlReport)
        Me.tabReports.Controls.Add(Me.tsReports)
        Me.tabReports.Location = New System.Drawing.Point(4, 34)
        Me.tabReports.Name = "tabReports"
        Me.tabReports.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReports.Size = New System.Drawing.Size(776, 478)
        Me.tabReports.TabIndex = 5
        Me.tabReports.Text = "    Reports    "
        Me.tabReports.UseVisualStyleBackColor = True
        '
        'pnlReport
        '
        Me.pnlReport.Controls.Add(Me.tcReports)
        Me.pnlReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlReport.Location = New System.Drawing.Point(3, 57)
        Me.pnlReport.Name = "pnlReport"
        Me.pnlReport.Size = New System.Drawing.Size(770, 418)
        Me.pnlReport.TabIndex = 1
        '
        'tcReports
        '
        Me.tcReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcReports.Location = New System.Drawing.Point(0, 0)
        Me.tcReports.Name = "tcReports"
        Me.tcReports.SelectedIndex = 0
        Me.tcReports.Size = New System.Drawing.Size(770, 418)
        Me.tcReports.TabIndex = 0
        '
        'tsReports
        '
        Me.tsReports.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsReports.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.tsReports.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbReport1, Me.tsbReport2, Me.tsbReport3, Me.tsbReportsClose})
        Me.tsReports.Location = New System.Drawing.Point(3, 3)
        Me.tsReports.Margin = New System.Windows.Forms.Padding(3)
        Me.tsReports.Name = "tsReports"
        Me.tsReports.Padding = New System.Windows.Forms.Padding(0)
        Me.tsReports.Size = New System.Drawing.Size(770, 54)
        Me.tsReports.TabIndex = 0
        Me.tsReports.Text = "ToolStrip1"
        '
        'tsbReport1
        '
        Me.tsbReport1.Image = My.Resources.Resources.application_view_columns
        Me.tsbReport1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReport1.Name = "tsbReport1"
        Me.tsbReport1.Size = New System.Drawing.Size(55, 51)
        Me.tsbReport1.Text = "Report 1"
        Me.tsbReport1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbReport2
        '
        Me.tsbReport2.Image = My.Resources.Resources.application_view_columns
        Me.tsbReport2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReport2.Name = "tsbReport2"
        Me.tsbReport2.Size = New System.Drawing.Size(55, 51)
        Me.tsbReport2.Text = "Report 2"
        Me.tsbReport2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbReport3
        '
        Me.tsbReport3.Image = My.Resources.Resources.application_view_columns
        Me.tsbReport3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReport3.Name = "tsbReport3"
        Me.tsbReport3.Size = New System.Drawing.Size(55, 51)
        Me.tsbReport3.Text = "Report 3"
        Me.tsbReport3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbReportsClose
        '
        Me.tsbReportsClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbReportsClose.Image = My.Resources.Resources.cross
        Me.tsbReportsClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbReportsClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReportsClose.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.tsbReportsClose.Name = "tsbReportsClose"
        Me.tsbReportsClose.Size = New System.Drawing.Size(40, 51)
        Me.tsbReportsClose.Text = "Close"
        Me.tsbReportsClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tabClients
        '
        Me.tabClients.Controls.Add(Me.pnlClients)
        Me.tabClients.Controls.Add(Me.tsClients)
        Me.tabClients.Location = New System.Drawing.Point(4, 34)
        Me.tabClients.Name = "tabClients"
        Me.tabClients.Padding = New System.Windows.Forms.Padding(3)
        Me.tabClients.Size = New System.Drawing.Size(776, 478)
        Me.tabClients.TabIndex = 4
        Me.tabClients.Text = "    Clients    "
        Me.tabClients.UseVisualStyleBackColor = True
        '
        'pnlClients
        '
        Me.pnlClients.Controls.Add(Me.splClients)
        Me.pnlClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlClients.Location = New System.Drawing.Point(3, 28)
        Me.pnlClients.Name = "pnlClients"
        Me.pnlClients.Size = New System.Drawing.Size(770, 447)
        Me.pnlClients.TabIndex = 6
        '
        'splClients
        '
        Me.splClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splClients.Location = New System.Drawing.Point(0, 0)
        Me.splClients.Name = "splClients"
        '
        'splClients.Panel1
        '
        Me.splClients.Panel1.Controls.Add(Me.gexClients)
        '
        'splClients.Panel2
        '
        Me.splClients.Panel2.Controls.Add(Me.gexJobPrice)
        Me.splClients.Size = New System.Drawing.Size(770, 447)
        Me.splClients.SplitterDistance = 476
        Me.splClients.TabIndex = 6
        '
        'gexClients
        '
        Me.gexClients.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexClients.FilterMode = Janus.Windows.GridEX.FilterMode.Advanced
        Me.gexClients.GroupByBoxVisible = False
        gexClients_Layout_0.IsCurrentLayout = True
        gexClients_Layout_0.Key = "Base"
        gexClients_Layout_0.LayoutString = resources.GetString("gexClients_Layout_0.LayoutString")
        Me.gexClients.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexClients_Layout_0})
        Me.gexClients.Location = New System.Drawing.Point(0, 0)
        Me.gexClients.Margin = New System.Windows.Forms.Padding(0)
        Me.gexClients.Name = "gexClients"
        Me.gexClients.RecordNavigator = True
        Me.gexClients.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexClients.Size = New System.Drawing.Size(476, 447)
        Me.gexClients.TabIndex = 5
        '
        'gexJobPrice
        '
        Me.gexJobPrice.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobPrice.AllowColumnDrag = False
        Me.gexJobPrice.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobPrice.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexJobPrice.ColumnAutoResize = True
        gexJobPrice_DesignTimeLayout.LayoutString = resources.GetString("gexJobPrice_DesignTimeLayout.LayoutString")
        Me.gexJobPrice.DesignTimeLayout = gexJobPrice_DesignTimeLayout
        Me.gexJobPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexJobPrice.GroupByBoxVisible = False
        Me.gexJobPrice.Location = New System.Drawing.Point(0, 0)
        Me.gexJobPrice.Name = "gexJobPrice"
        Me.gexJobPrice.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexJobPrice.Size = New System.Drawing.Size(290, 447)
        Me.gexJobPrice.TabIndex = 1
        Me.gexJobPrice.TableHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        '
        'tsClients
        '
        Me.tsClients.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsClients.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslClients, Me.tsbClientsClose, Me.tsbClientsPricing, Me.tsbClientsPrint, Me.tsbClientAddJob, Me.tsbClientsCardView, Me.tsbClientsAddNew, Me.tsbClientAdminLogin, Me.tsbClientsClearFilter, Me.tsbClientsRefresh, Me.tslClientsStatus})
        Me.tsClients.Location = New System.Drawing.Point(3, 3)
        Me.tsClients.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsClients.Name = "tsClients"
        Me.tsClients.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsClients.Size = New System.Drawing.Size(770, 25)
        Me.tsClients.TabIndex = 5
        Me.tsClients.Text = "ToolStrip2"
        '
        'tslClients
        '
        Me.tslClients.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslClients.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslClients.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslClients.Name = "tslClients"
        Me.tslClients.Size = New System.Drawing.Size(56, 22)
        Me.tslClients.Text = "Clients"
        '
        'tsbClientsClose
        '
        Me.tsbClientsClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientsClose.Image = My.Resources.Resources.cross
        Me.tsbClientsClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientsClose.Name = "tsbClientsClose"
        Me.tsbClientsClose.Size = New System.Drawing.Size(56, 22)
        Me.tsbClientsClose.Text = "Close"
        Me.tsbClientsClose.ToolTipText = "Close Clients"
        '
        'tsbClientsPricing
        '
        Me.tsbClientsPricing.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientsPricing.Image = My.Resources.Resources.money_dollar
        Me.tsbClientsPricing.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientsPricing.Name = "tsbClientsPricing"
        Me.tsbClientsPricing.Size = New System.Drawing.Size(64, 22)
        Me.tsbClientsPricing.Text = "Pricing"
        Me.tsbClientsPricing.ToolTipText = "Show Special Pricing"
        '
        'tsbClientsPrint
        '
        Me.tsbClientsPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientsPrint.Image = My.Resources.Resources.printer
        Me.tsbClientsPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientsPrint.Name = "tsbClientsPrint"
        Me.tsbClientsPrint.Size = New System.Drawing.Size(96, 22)
        Me.tsbClientsPrint.Text = "Print Preview"
        '
        'tsbClientAddJob
        '
        Me.tsbClientAddJob.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientAddJob.Image = My.Resources.Resources.application_form_add
        Me.tsbClientAddJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientAddJob.Name = "tsbClientAddJob"
        Me.tsbClientAddJob.Size = New System.Drawing.Size(72, 22)
        Me.tsbClientAddJob.Text = "New Job"
        Me.tsbClientAddJob.ToolTipText = "Add New Job for Client"
        '
        'tsbClientsCardView
        '
        Me.tsbClientsCardView.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientsCardView.Image = My.Resources.Resources.application_form
        Me.tsbClientsCardView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientsCardView.Name = "tsbClientsCardView"
        Me.tsbClientsCardView.Size = New System.Drawing.Size(80, 22)
        Me.tsbClientsCardView.Text = "Card View"
        '
        'tsbClientsAddNew
        '
        Me.tsbClientsAddNew.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientsAddNew.Image = My.Resources.Resources.add
        Me.tsbClientsAddNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientsAddNew.Name = "tsbClientsAddNew"
        Me.tsbClientsAddNew.Size = New System.Drawing.Size(76, 22)
        Me.tsbClientsAddNew.Text = "Add New"
        '
        'tsbClientAdminLogin
        '
        Me.tsbClientAdminLogin.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientAdminLogin.Image = My.Resources.Resources.key
        Me.tsbClientAdminLogin.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientAdminLogin.Name = "tsbClientAdminLogin"
        Me.tsbClientAdminLogin.Size = New System.Drawing.Size(96, 22)
        Me.tsbClientAdminLogin.Text = "Admin Login"
        Me.tsbClientAdminLogin.ToolTipText = "Log in as Admin to allow editing"
        '
        'tsbClientsClearFilter
        '
        Me.tsbClientsClearFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientsClearFilter.Image = My.Resources.Resources.filter_grey
        Me.tsbClientsClearFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientsClearFilter.Name = "tsbClientsClearFilter"
        Me.tsbClientsClearFilter.Size = New System.Drawing.Size(83, 22)
        Me.tsbClientsClearFilter.Text = "Clear Filter"
        '
        'tsbClientsRefresh
        '
        Me.tsbClientsRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClientsRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbClientsRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClientsRefresh.Name = "tsbClientsRefresh"
        Me.tsbClientsRefresh.Size = New System.Drawing.Size(66, 20)
        Me.tsbClientsRefresh.Text = "Refresh"
        '
        'tslClientsStatus
        '
        Me.tslClientsStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslClientsStatus.ForeColor = System.Drawing.Color.ForestGreen
        Me.tslClientsStatus.Name = "tslClientsStatus"
        Me.tslClientsStatus.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tslClientsStatus.Size = New System.Drawing.Size(134, 17)
        Me.tslClientsStatus.Text = "Data Loading . . . ."
        '
        'tabArchived
        '
        Me.tabArchived.Controls.Add(Me.pnlArchived)
        Me.tabArchived.Controls.Add(Me.tsArchived)
        Me.tabArchived.Location = New System.Drawing.Point(4, 34)
        Me.tabArchived.Name = "tabArchived"
        Me.tabArchived.Padding = New System.Windows.Forms.Padding(3)
        Me.tabArchived.Size = New System.Drawing.Size(776, 478)
        Me.tabArchived.TabIndex = 1
        Me.tabArchived.Text = "  Archived  "
        Me.tabArchived.UseVisualStyleBackColor = True
        '
        'pnlArchived
        '
        Me.pnlArchived.Controls.Add(Me.gexArchived)
        Me.pnlArchived.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlArchived.Location = New System.Drawing.Point(3, 28)
        Me.pnlArchived.Name = "pnlArchived"
        Me.pnlArchived.Size = New System.Drawing.Size(770, 447)
        Me.pnlArchived.TabIndex = 6
        '
        'gexArchived
        '
        Me.gexArchived.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexArchived.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexArchived.FilterMode = Janus.Windows.GridEX.FilterMode.Advanced
        gexArchived_Layout_0.IsCurrentLayout = True
        gexArchived_Layout_0.Key = "Base"
        gexArchived_Layout_0.LayoutString = resources.GetString("gexArchived_Layout_0.LayoutString")
        Me.gexArchived.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexArchived_Layout_0})
        Me.gexArchived.Location = New System.Drawing.Point(0, 0)
        Me.gexArchived.Margin = New System.Windows.Forms.Padding(0)
        Me.gexArchived.Name = "gexArchived"
        Me.gexArchived.RecordNavigator = True
        Me.gexArchived.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexArchived.Size = New System.Drawing.Size(770, 447)
        Me.gexArchived.TabIndex = 5
        '
        'tsArchived
        '
        Me.tsArchived.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsArchived.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslArchived, Me.tslArchivedStatus, Me.tsbArchivedClose, Me.tsbArchivedPrint, Me.tsbArchivedCardView, Me.tsbArchivedRefresh})
        Me.tsArchived.Location = New System.Drawing.Point(3, 3)
        Me.tsArchived.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsArchived.Name = "tsArchived"
        Me.tsArchived.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsArchived.Size = New System.Drawing.Size(770, 25)
        Me.tsArchived.TabIndex = 5
        Me.tsArchived.Text = "ToolStrip2"
        '
        'tslArchived
        '
        Me.tslArchived.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslArchived.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslArchived.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslArchived.Name = "tslArchived"
        Me.tslArchived.Size = New System.Drawing.Size(71, 22)
        Me.tslArchived.Text = "Archived"
        '
        'tslArchivedStatus
        '
        Me.tslArchivedStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslArchivedStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslArchivedStatus.Name = "tslArchivedStatus"
        Me.tslArchivedStatus.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tslArchivedStatus.Size = New System.Drawing.Size(115, 22)
        Me.tslArchivedStatus.Text = "(Job # 123456)"
        '
        'tsbArchivedClose
        '
        Me.tsbArchivedClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbArchivedClose.Image = My.Resources.Resources.cross
        Me.tsbArchivedClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbArchivedClose.Name = "tsbArchivedClose"
        Me.tsbArchivedClose.Size = New System.Drawing.Size(56, 22)
        Me.tsbArchivedClose.Text = "Close"
        '
        'tsbArchivedPrint
        '
        Me.tsbArchivedPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbArchivedPrint.Image = My.Resources.Resources.printer
        Me.tsbArchivedPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbArchivedPrint.Name = "tsbArchivedPrint"
        Me.tsbArchivedPrint.Size = New System.Drawing.Size(96, 22)
        Me.tsbArchivedPrint.Text = "Print Preview"
        '
        'tsbArchivedCardView
        '
        Me.tsbArchivedCardView.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbArchivedCardView.Image = My.Resources.Resources.application_form
        Me.tsbArchivedCardView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbArchivedCardView.Name = "tsbArchivedCardView"
        Me.tsbArchivedCardView.Size = New System.Drawing.Size(80, 22)
        Me.tsbArchivedCardView.Text = "Card View"
        '
        'tsbArchivedRefresh
        '
        Me.tsbArchivedRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbArchivedRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbArchivedRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbArchivedRefresh.Name = "tsbArchivedRefresh"
        Me.tsbArchivedRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbArchivedRefresh.Text = "Refresh"
        '
        'cmsDispatchGrids
        '
        Me.cmsDispatchGrids.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopyJob, Me.cmsSeparator4, Me.tsmDispatchJob, Me.tsmCompleteJob, Me.tsmRecallJob, Me.tsmCloseJob, Me.cmsSeparator2, Me.tsmListByStatus, Me.tsmGroupByVehicle, Me.tsmGroupByVehicleStatus, Me.tsmGroupByStatus, Me.tsmGroupByStatusVehicle, Me.cmsSeparator3, Me.tsmExpandAll, Me.tsmCollaspeAll, Me.cmsSeparator1, Me.tsmMakeRecurringJob})
        Me.cmsDispatchGrids.Name = "cmsDispatchGrids"
        Me.cmsDispatchGrids.Size = New System.Drawing.Size(203, 314)
        '
        'tsmCopyJob
        '
        Me.tsmCopyJob.Name = "tsmCopyJob"
        Me.tsmCopyJob.Size = New System.Drawing.Size(202, 22)
        Me.tsmCopyJob.Text = "Copy Job"
        '
        'cmsSeparator4
        '
        Me.cmsSeparator4.Name = "cmsSeparator4"
        Me.cmsSeparator4.Size = New System.Drawing.Size(199, 6)
        '
        'tsmDispatchJob
        '
        Me.tsmDispatchJob.Name = "tsmDispatchJob"
        Me.tsmDispatchJob.Size = New System.Drawing.Size(202, 22)
        Me.tsmDispatchJob.Text = "Dispatch"
        '
        'tsmCompleteJob
        '
        Me.tsmCompleteJob.Name = "tsmCompleteJob"
        Me.tsmCompleteJob.Size = New System.Drawing.Size(202, 22)
        Me.tsmCompleteJob.Text = "Complete"
        '
        'tsmRecallJob
        '
        Me.tsmRecallJob.Name = "tsmRecallJob"
        Me.tsmRecallJob.Size = New System.Drawing.Size(202, 22)
        Me.tsmRecallJob.Text = "Recall"
        '
        'tsmCloseJob
        '
        Me.tsmCloseJob.Name = "tsmCloseJob"
        Me.tsmCloseJob.Size = New System.Drawing.Size(202, 22)
        Me.tsmCloseJob.Text = "Closed"
        '
        'cmsSeparator2
        '
        Me.cmsSeparator2.Name = "cmsSeparator2"
        Me.cmsSeparator2.Size = New System.Drawing.Size(199, 6)
        '
        'tsmListByStatus
        '
        Me.tsmListByStatus.Name = "tsmListByStatus"
        Me.tsmListByStatus.Size = New System.Drawing.Size(202, 22)
        Me.tsmListByStatus.Text = "List By Status (Default)"
        '
        'tsmGroupByVehicle
        '
        Me.tsmGroupByVehicle.Name = "tsmGroupByVehicle"
        Me.tsmGroupByVehicle.Size = New System.Drawing.Size(202, 22)
        Me.tsmGroupByVehicle.Text = "Group By Vehicle"
        '
        'tsmGroupByVehicleStatus
        '
        Me.tsmGroupByVehicleStatus.Name = "tsmGroupByVehicleStatus"
        Me.tsmGroupByVehicleStatus.Size = New System.Drawing.Size(202, 22)
        Me.tsmGroupByVehicleStatus.Text = "Group By Vehicle, Status"
        '
        'tsmGroupByStatus
        '
        Me.tsmGroupByStatus.Name = "tsmGroupByStatus"
        Me.tsmGroupByStatus.Size = New System.Drawing.Size(202, 22)
        Me.tsmGroupByStatus.Text = "Group By Status"
        '
        'tsmGroupByStatusVehicle
        '
        Me.tsmGroupByStatusVehicle.Name = "tsmGroupByStatusVehicle"
        Me.tsmGroupByStatusVehicle.Size = New System.Drawing.Size(202, 22)
        Me.tsmGroupByStatusVehicle.Text = "Group By Status, Vehicle"
        '
        'cmsSeparator3
        '
        Me.cmsSeparator3.Name = "cmsSeparator3"
        Me.cmsSeparator3.Size = New System.Drawing.Size(199, 6)
        '
        'tsmExpandAll
        '
        Me.tsmExpandAll.Name = "tsmExpandAll"
        Me.tsmExpandAll.Size = New System.Drawing.Size(202, 22)
        Me.tsmExpandAll.Text = "Expand All"
        '
        'tsmCollaspeAll
        '
        Me.tsmCollaspeAll.Name = "tsmCollaspeAll"
        Me.tsmCollaspeAll.Size = New System.Drawing.Size(202, 22)
        Me.tsmCollaspeAll.Text = "Collaspe All"
        '
        'cmsSeparator1
        '
        Me.cmsSeparator1.Name = "cmsSeparator1"
        Me.cmsSeparator1.Size = New System.Drawing.Size(199, 6)
        '
        'tsmMakeRecurringJob
        '
        Me.tsmMakeRecurringJob.Name = "tsmMakeRecurringJob"
        Me.tsmMakeRecurringJob.Size = New System.Drawing.Size(202, 22)
        Me.tsmMakeRecurringJob.Text = "Make Recurring Job"
        '
        'tabSearch
        '
        Me.tabSearch.Controls.Add(Me.pnlSearch)
        Me.tabSearch.Controls.Add(Me.tsSearch)
        Me.tabSearch.Location = New System.Drawing.Point(4, 34)
        Me.tabSearch.Name = "tabSearch"
        Me.tabSearch.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSearch.Size = New System.Drawing.Size(776, 478)
        Me.tabSearch.TabIndex = 2
        Me.tabSearch.Text = "    Search    "
        Me.tabSearch.UseVisualStyleBackColor = True
        '
        'pnlSearch
        '
        Me.pnlSearch.Controls.Add(Me.gexSearch)
        Me.pnlSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSearch.Location = New System.Drawing.Point(3, 28)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(770, 447)
        Me.pnlSearch.TabIndex = 6
        '
        'gexSearch
        '
        Me.gexSearch.ContextMenuStrip = Me.cmsDispatchGrids
        Me.gexSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexSearch.FilterMode = Janus.Windows.GridEX.FilterMode.Advanced
        Me.gexSearch.FilterRowUpdateMode = Janus.Windows.GridEX.FilterRowUpdateMode.WhenValueChanges
        Me.gexSearch.GroupByBoxVisible = False
        gexSearch_Layout_0.IsCurrentLayout = True
        gexSearch_Layout_0.Key = "Base"
        gexSearch_Layout_0.LayoutString = resources.GetString("gexSearch_Layout_0.LayoutString")
        Me.gexSearch.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexSearch_Layout_0})
        Me.gexSearch.Location = New System.Drawing.Point(0, 0)
        Me.gexSearch.Margin = New System.Windows.Forms.Padding(0)
        Me.gexSearch.Name = "gexSearch"
        Me.gexSearch.RecordNavigator = True
        Me.gexSearch.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexSearch.Size = New System.Drawing.Size(770, 447)
        Me.gexSearch.TabIndex = 4
        '
        'tsSearch
        '
        Me.tsSearch.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsSearch.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslSearch, Me.tslSearchStatus, Me.tsbSearchPrint, Me.tsbSearchCardView, Me.tsbSearchClearFilter, Me.tsbSearchRefresh})
        Me.tsSearch.Location = New System.Drawing.Point(3, 3)
        Me.tsSearch.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsSearch.Name = "tsSearch"
        Me.tsSearch.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsSearch.Size = New System.Drawing.Size(770, 25)
        Me.tsSearch.TabIndex = 5
        Me.tsSearch.Text = "ToolStrip2"
        '
        'tslSearch
        '
        Me.tslSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslSearch.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslSearch.Name = "tslSearch"
        Me.tslSearch.Size = New System.Drawing.Size(91, 22)
        Me.tslSearch.Text = "Search Jobs"
        '
        'tslSearchStatus
        '
        Me.tslSearchStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslSearchStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslSearchStatus.Name = "tslSearchStatus"
        Me.tslSearchStatus.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tslSearchStatus.Size = New System.Drawing.Size(20, 22)
        '
        'tsbSearchPrint
        '
        Me.tsbSearchPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSearchPrint.Image = My.Resources.Resources.printer
        Me.tsbSearchPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSearchPrint.Name = "tsbSearchPrint"
        Me.tsbSearchPrint.Size = New System.Drawing.Size(96, 22)
        Me.tsbSearchPrint.Text = "Print Preview"
        '
        'tsbSearchCardView
        '
        Me.tsbSearchCardView.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSearchCardView.Image = My.Resources.Resources.application_form
        Me.tsbSearchCardView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSearchCardView.Name = "tsbSearchCardView"
        Me.tsbSearchCardView.Size = New System.Drawing.Size(80, 22)
        Me.tsbSearchCardView.Text = "Card View"
        '
        'tsbSearchClearFilter
        '
        Me.tsbSearchClearFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSearchClearFilter.Image = My.Resources.Resources.filter_grey
        Me.tsbSearchClearFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSearchClearFilter.Name = "tsbSearchClearFilter"
        Me.tsbSearchClearFilter.Size = New System.Drawing.Size(83, 22)
        Me.tsbSearchClearFilter.Text = "Clear Filter"
        '
        'tsbSearchRefresh
        '
        Me.tsbSearchRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSearchRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbSearchRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSearchRefresh.Name = "tsbSearchRefresh"
        Me.tsbSearchRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbSearchRefresh.Text = "Refresh"
        '
        'tabClosed
        '
        Me.tabClosed.Controls.Add(Me.pnlClosed)
        Me.tabClosed.Controls.Add(Me.tsClosed)
        Me.tabClosed.Location = New System.Drawing.Point(4, 34)
        Me.tabClosed.Name = "tabClosed"
        Me.tabClosed.Padding = New System.Windows.Forms.Padding(3)
        Me.tabClosed.Size = New System.Drawing.Size(776, 478)
        Me.tabClosed.TabIndex = 0
        Me.tabClosed.Text = "    Closed    "
        Me.tabClosed.UseVisualStyleBackColor = True
        '
        'pnlClosed
        '
        Me.pnlClosed.Controls.Add(Me.gexClosed)
        Me.pnlClosed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlClosed.Location = New System.Drawing.Point(3, 28)
        Me.pnlClosed.Name = "pnlClosed"
        Me.pnlClosed.Size = New System.Drawing.Size(770, 447)
        Me.pnlClosed.TabIndex = 5
        '
        'gexClosed
        '
        Me.gexClosed.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexClosed.ContextMenuStrip = Me.cmsDispatchGrids
        Me.gexClosed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexClosed.FilterRowUpdateMode = Janus.Windows.GridEX.FilterRowUpdateMode.WhenValueChanges
        Me.gexClosed.GroupByBoxVisible = False
        gexClosed_Layout_0.IsCurrentLayout = True
        gexClosed_Layout_0.Key = "Base"
        gexClosed_Layout_0.LayoutString = resources.GetString("gexClosed_Layout_0.LayoutString")
        Me.gexClosed.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexClosed_Layout_0})
        Me.gexClosed.Location = New System.Drawing.Point(0, 0)
        Me.gexClosed.Margin = New System.Windows.Forms.Padding(0)
        Me.gexClosed.Name = "gexClosed"
        Me.gexClosed.RecordNavigator = True
        Me.gexClosed.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexClosed.SelectionMode = Janus.Windows.GridEX.SelectionMode.SingleSelection
        Me.gexClosed.Size = New System.Drawing.Size(770, 447)
        Me.gexClosed.TabIndex = 3
        '
        'tsClosed
        '
        Me.tsClosed.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsClosed.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslClosed, Me.tslClosedStatus, Me.tsbClosedPrint, Me.tsbClosedCardView, Me.tsbClosedFilter, Me.tsbClosedCopyJob, Me.tsbClosedRefresh})
        Me.tsClosed.Location = New System.Drawing.Point(3, 3)
        Me.tsClosed.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsClosed.Name = "tsClosed"
        Me.tsClosed.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsClosed.Size = New System.Drawing.Size(770, 25)
        Me.tsClosed.TabIndex = 4
        Me.tsClosed.Text = "ToolStrip2"
        '
        'tslClosed
        '
        Me.tslClosed.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslClosed.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslClosed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslClosed.Name = "tslClosed"
        Me.tslClosed.Size = New System.Drawing.Size(55, 22)
        Me.tslClosed.Text = "Closed"
        '
        'tslClosedStatus
        '
        Me.tslClosedStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslClosedStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslClosedStatus.Name = "tslClosedStatus"
        Me.tslClosedStatus.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tslClosedStatus.Size = New System.Drawing.Size(115, 22)
        Me.tslClosedStatus.Text = "(Job # 123456)"
        '
        'tsbClosedPrint
        '
        Me.tsbClosedPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClosedPrint.Image = My.Resources.Resources.printer
        Me.tsbClosedPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClosedPrint.Name = "tsbClosedPrint"
        Me.tsbClosedPrint.Size = New System.Drawing.Size(96, 22)
        Me.tsbClosedPrint.Text = "Print Preview"
        '
        'tsbClosedCardView
        '
        Me.tsbClosedCardView.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClosedCardView.Image = My.Resources.Resources.application_form
        Me.tsbClosedCardView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClosedCardView.Name = "tsbClosedCardView"
        Me.tsbClosedCardView.Size = New System.Drawing.Size(80, 22)
        Me.tsbClosedCardView.Text = "Card View"
        '
        'tsbClosedFilter
        '
        Me.tsbClosedFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClosedFilter.Image = My.Resources.Resources.filter_grey
        Me.tsbClosedFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClosedFilter.Name = "tsbClosedFilter"
        Me.tsbClosedFilter.Size = New System.Drawing.Size(85, 22)
        Me.tsbClosedFilter.Text = "Show Filter"
        '
        'tsbClosedCopyJob
        '
        Me.tsbClosedCopyJob.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClosedCopyJob.Image = My.Resources.Resources.application_cascade
        Me.tsbClosedCopyJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClosedCopyJob.Name = "tsbClosedCopyJob"
        Me.tsbClosedCopyJob.Size = New System.Drawing.Size(76, 22)
        Me.tsbClosedCopyJob.Text = "Copy Job"
        '
        'tsbClosedRefresh
        '
        Me.tsbClosedRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClosedRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbClosedRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClosedRefresh.Name = "tsbClosedRefresh"
        Me.tsbClosedRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbClosedRefresh.Text = "Refresh"
        '
        'tabDispatch
        '
        Me.tabDispatch.Controls.Add(Me.splMain)
        Me.tabDispatch.Location = New System.Drawing.Point(4, 34)
        Me.tabDispatch.Name = "tabDispatch"
        Me.tabDispatch.Size = New System.Drawing.Size(776, 478)
        Me.tabDispatch.TabIndex = 6
        Me.tabDispatch.Text = "    Dispatch    "
        Me.tabDispatch.UseVisualStyleBackColor = True
        '
        'splMain
        '
        Me.splMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splMain.Location = New System.Drawing.Point(0, 0)
        Me.splMain.Name = "splMain"
        Me.splMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splMain.Panel1
        '
        Me.splMain.Panel1.Controls.Add(Me.splDispatching)
        Me.splMain.Panel1.Controls.Add(Me.tsDispatching)
        '
        'splMain.Panel2
        '
        Me.splMain.Panel2.Controls.Add(Me.gexMessagesCard)
        Me.splMain.Panel2.Controls.Add(Me.gexMessages)
        Me.splMain.Size = New System.Drawing.Size(776, 478)
        Me.splMain.SplitterDistance = 363
        Me.splMain.TabIndex = 1
        '
        'splDispatching
        '
        Me.splDispatching.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splDispatching.Location = New System.Drawing.Point(0, 54)
        Me.splDispatching.Name = "splDispatching"
        Me.splDispatching.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splDispatching.Panel1
        '
        Me.splDispatching.Panel1.Controls.Add(Me.pnlToDispatch)
        Me.splDispatching.Panel1.Controls.Add(Me.tsToDispatch)
        '
        'splDispatching.Panel2
        '
        Me.splDispatching.Panel2.Controls.Add(Me.pnlDispatched)
        Me.splDispatching.Panel2.Controls.Add(Me.tsDispatched)
        Me.splDispatching.Size = New System.Drawing.Size(776, 309)
        Me.splDispatching.SplitterDistance = 173
        Me.splDispatching.TabIndex = 0
        '
        'pnlToDispatch
        '
        Me.pnlToDispatch.Controls.Add(Me.gexToDispatch)
        Me.pnlToDispatch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlToDispatch.Location = New System.Drawing.Point(0, 25)
        Me.pnlToDispatch.Name = "pnlToDispatch"
        Me.pnlToDispatch.Size = New System.Drawing.Size(776, 148)
        Me.pnlToDispatch.TabIndex = 4
        '
        'gexToDispatch
        '
        Me.gexToDispatch.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexToDispatch.ContextMenuStrip = Me.cmsDispatchGrids
        Me.gexToDispatch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexToDispatch.GroupByBoxVisible = False
        gexToDispatch_Layout_0.IsCurrentLayout = True
        gexToDispatch_Layout_0.Key = "Base"
        gexToDispatch_Layout_0.LayoutString = resources.GetString("gexToDispatch_Layout_0.LayoutString")
        Me.gexToDispatch.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexToDispatch_Layout_0})
        Me.gexToDispatch.Location = New System.Drawing.Point(0, 0)
        Me.gexToDispatch.Margin = New System.Windows.Forms.Padding(0)
        Me.gexToDispatch.Name = "gexToDispatch"
        Me.gexToDispatch.RecordNavigator = True
        Me.gexToDispatch.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexToDispatch.SelectionMode = Janus.Windows.GridEX.SelectionMode.SingleSelection
        Me.gexToDispatch.Size = New System.Drawing.Size(776, 148)
        Me.gexToDispatch.TabIndex = 2
        Me.gexToDispatch.UpdateMode = Janus.Windows.GridEX.UpdateMode.BoundControl
        '
        'tsToDispatch
        '
        Me.tsToDispatch.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsToDispatch.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslToDispatch, Me.tslToDispatchStatus, Me.tsbToDispatchPrint, Me.tsbToDispatchCardView, Me.tsbToDispatchFilter, Me.tsbNewJobFilter, Me.tsbToDispatchRefresh})
        Me.tsToDispatch.Location = New System.Drawing.Point(0, 0)
        Me.tsToDispatch.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsToDispatch.Name = "tsToDispatch"
        Me.tsToDispatch.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsToDispatch.Size = New System.Drawing.Size(776, 25)
        Me.tsToDispatch.TabIndex = 3
        Me.tsToDispatch.Text = "ToolStrip2"
        '
        'tslToDispatch
        '
        Me.tslToDispatch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslToDispatch.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslToDispatch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslToDispatch.Name = "tslToDispatch"
        Me.tslToDispatch.Size = New System.Drawing.Size(92, 22)
        Me.tslToDispatch.Text = "To Dispatch"
        '
        'tslToDispatchStatus
        '
        Me.tslToDispatchStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslToDispatchStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslToDispatchStatus.Name = "tslToDispatchStatus"
        Me.tslToDispatchStatus.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tslToDispatchStatus.Size = New System.Drawing.Size(115, 22)
        Me.tslToDispatchStatus.Text = "(Job # 123456)"
        '
        'tsbToDispatchPrint
        '
        Me.tsbToDispatchPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbToDispatchPrint.Image = My.Resources.Resources.printer
        Me.tsbToDispatchPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbToDispatchPrint.Name = "tsbToDispatchPrint"
        Me.tsbToDispatchPrint.Size = New System.Drawing.Size(96, 22)
        Me.tsbToDispatchPrint.Text = "Print Preview"
        '
        'tsbToDispatchCardView
        '
        Me.tsbToDispatchCardView.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbToDispatchCardView.Image = My.Resources.Resources.application_form
        Me.tsbToDispatchCardView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbToDispatchCardView.Name = "tsbToDispatchCardView"
        Me.tsbToDispatchCardView.Size = New System.Drawing.Size(80, 22)
        Me.tsbToDispatchCardView.Text = "Card View"
        '
        'tsbToDispatchFilter
        '
        Me.tsbToDispatchFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbToDispatchFilter.Image = My.Resources.Resources.filter_grey
        Me.tsbToDispatchFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbToDispatchFilter.Name = "tsbToDispatchFilter"
        Me.tsbToDispatchFilter.Size = New System.Drawing.Size(85, 22)
        Me.tsbToDispatchFilter.Text = "Show Filter"
        '
        'tsbNewJobFilter
        '
        Me.tsbNewJobFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbNewJobFilter.Image = My.Resources.Resources.filter
        Me.tsbNewJobFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewJobFilter.Name = "tsbNewJobFilter"
        Me.tsbNewJobFilter.Size = New System.Drawing.Size(101, 22)
        Me.tsbNewJobFilter.Text = "New Job Filter"
        '
        'tsbToDispatchRefresh
        '
        Me.tsbToDispatchRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbToDispatchRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbToDispatchRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbToDispatchRefresh.Name = "tsbToDispatchRefresh"
        Me.tsbToDispatchRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbToDispatchRefresh.Text = "Refresh"
        '
        'pnlDispatched
        '
        Me.pnlDispatched.Controls.Add(Me.gexDispatched)
        Me.pnlDispatched.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDispatched.Location = New System.Drawing.Point(0, 25)
        Me.pnlDispatched.Name = "pnlDispatched"
        Me.pnlDispatched.Size = New System.Drawing.Size(776, 107)
        Me.pnlDispatched.TabIndex = 5
        '
        'gexDispatched
        '
        Me.gexDispatched.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexDispatched.ContextMenuStrip = Me.cmsDispatchGrids
        Me.gexDispatched.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexDispatched.GroupByBoxVisible = False
        gexDispatched_Layout_0.IsCurrentLayout = True
        gexDispatched_Layout_0.Key = "Base"
        gexDispatched_Layout_0.LayoutString = resources.GetString("gexDispatched_Layout_0.LayoutString")
        Me.gexDispatched.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexDispatched_Layout_0})
        Me.gexDispatched.Location = New System.Drawing.Point(0, 0)
        Me.gexDispatched.Name = "gexDispatched"
        Me.gexDispatched.RecordNavigator = True
        Me.gexDispatched.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexDispatched.SelectionMode = Janus.Windows.GridEX.SelectionMode.SingleSelection
        Me.gexDispatched.Size = New System.Drawing.Size(776, 107)
        Me.gexDispatched.TabIndex = 2
        '
        'tsDispatched
        '
        Me.tsDispatched.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsDispatched.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslDispatched, Me.tslDispatchedStatus, Me.tsbDispatchedPrint, Me.tsbDispatchedCardView, Me.tsbDispatchedFilter, Me.tsbDispatchedRefresh})
        Me.tsDispatched.Location = New System.Drawing.Point(0, 0)
        Me.tsDispatched.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsDispatched.Name = "tsDispatched"
        Me.tsDispatched.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsDispatched.Size = New System.Drawing.Size(776, 25)
        Me.tsDispatched.TabIndex = 4
        Me.tsDispatched.Text = "ToolStrip2"
        '
        'tslDispatched
        '
        Me.tslDispatched.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslDispatched.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslDispatched.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslDispatched.Name = "tslDispatched"
        Me.tslDispatched.Size = New System.Drawing.Size(87, 22)
        Me.tslDispatched.Text = "Dispatched"
        '
        'tslDispatchedStatus
        '
        Me.tslDispatchedStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslDispatchedStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslDispatchedStatus.Name = "tslDispatchedStatus"
        Me.tslDispatchedStatus.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tslDispatchedStatus.Size = New System.Drawing.Size(115, 22)
        Me.tslDispatchedStatus.Text = "(Job # 123456)"
        '
        'tsbDispatchedPrint
        '
        Me.tsbDispatchedPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDispatchedPrint.Image = My.Resources.Resources.printer
        Me.tsbDispatchedPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDispatchedPrint.Name = "tsbDispatchedPrint"
        Me.tsbDispatchedPrint.Size = New System.Drawing.Size(96, 22)
        Me.tsbDispatchedPrint.Text = "Print Preview"
        '
        'tsbDispatchedCardView
        '
        Me.tsbDispatchedCardView.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDispatchedCardView.Image = My.Resources.Resources.application_form
        Me.tsbDispatchedCardView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDispatchedCardView.Name = "tsbDispatchedCardView"
        Me.tsbDispatchedCardView.Size = New System.Drawing.Size(80, 22)
        Me.tsbDispatchedCardView.Text = "Card View"
        '
        'tsbDispatchedFilter
        '
        Me.tsbDispatchedFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDispatchedFilter.Image = My.Resources.Resources.filter_grey
        Me.tsbDispatchedFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDispatchedFilter.Name = "tsbDispatchedFilter"
        Me.tsbDispatchedFilter.Size = New System.Drawing.Size(85, 22)
        Me.tsbDispatchedFilter.Text = "Show Filter"
        '
        'tsbDispatchedRefresh
        '
        Me.tsbDispatchedRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDispatchedRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbDispatchedRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDispatchedRefresh.Name = "tsbDispatchedRefresh"
        Me.tsbDispatchedRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbDispatchedRefresh.Text = "Refresh"
        '
        'tsDispatching
        '
        Me.tsDispatching.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsDispatching.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsDispatching.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.tsDispatching.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNewJob, Me.tsbEditJob, Me.tsbCopyJob, Me.tsSeparator1, Me.tsbSendMessage, Me.tsbReceivedMessage, Me.tsSeparator2, Me.tsbSearch, Me.tsbClients, Me.tsSeparator3})
        Me.tsDispatching.Location = New System.Drawing.Point(0, 0)
        Me.tsDispatching.Margin = New System.Windows.Forms.Padding(3)
        Me.tsDispatching.Name = "tsDispatching"
        Me.tsDispatching.Padding = New System.Windows.Forms.Padding(0)
        Me.tsDispatching.Size = New System.Drawing.Size(776, 54)
        Me.tsDispatching.TabIndex = 0
        Me.tsDispatching.Text = "ToolStrip2"
        '
        'tsbNewJob
        '
        Me.tsbNewJob.Image = My.Resources.Resources.application_form_add
        Me.tsbNewJob.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbNewJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewJob.Name = "tsbNewJob"
        Me.tsbNewJob.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsbNewJob.Size = New System.Drawing.Size(76, 51)
        Me.tsbNewJob.Text = "New Job"
        Me.tsbNewJob.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbEditJob
        '
        Me.tsbEditJob.Image = My.Resources.Resources.application_form_edit
        Me.tsbEditJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditJob.Name = "tsbEditJob"
        Me.tsbEditJob.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsbEditJob.Size = New System.Drawing.Size(72, 51)
        Me.tsbEditJob.Text = "Edit Job"
        Me.tsbEditJob.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbCopyJob
        '
        Me.tsbCopyJob.Image = My.Resources.Resources.application_cascade
        Me.tsbCopyJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopyJob.Name = "tsbCopyJob"
        Me.tsbCopyJob.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsbCopyJob.Size = New System.Drawing.Size(80, 51)
        Me.tsbCopyJob.Text = "Copy Job"
        Me.tsbCopyJob.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsSeparator1
        '
        Me.tsSeparator1.Name = "tsSeparator1"
        Me.tsSeparator1.Size = New System.Drawing.Size(6, 54)
        '
        'tsbSendMessage
        '
        Me.tsbSendMessage.Image = My.Resources.Resources.email_add
        Me.tsbSendMessage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSendMessage.Name = "tsbSendMessage"
        Me.tsbSendMessage.Size = New System.Drawing.Size(86, 51)
        Me.tsbSendMessage.Text = "Send Message"
        Me.tsbSendMessage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbReceivedMessage
        '
        Me.tsbReceivedMessage.Image = My.Resources.Resources.email_open
        Me.tsbReceivedMessage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReceivedMessage.Name = "tsbReceivedMessage"
        Me.tsbReceivedMessage.Size = New System.Drawing.Size(86, 51)
        Me.tsbReceivedMessage.Text = "Read Message"
        Me.tsbReceivedMessage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsSeparator2
        '
        Me.tsSeparator2.Name = "tsSeparator2"
        Me.tsSeparator2.Size = New System.Drawing.Size(6, 54)
        '
        'tsbSearch
        '
        Me.tsbSearch.Image = My.Resources.Resources.application_form_magnify
        Me.tsbSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSearch.Name = "tsbSearch"
        Me.tsbSearch.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsbSearch.Size = New System.Drawing.Size(66, 51)
        Me.tsbSearch.Text = "Search"
        Me.tsbSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbClients
        '
        Me.tsbClients.Image = My.Resources.Resources.group
        Me.tsbClients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClients.Name = "tsbClients"
        Me.tsbClients.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsbClients.Size = New System.Drawing.Size(67, 51)
        Me.tsbClients.Text = "Clients"
        Me.tsbClients.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsSeparator3
        '
        Me.tsSeparator3.Name = "tsSeparator3"
        Me.tsSeparator3.Size = New System.Drawing.Size(6, 54)
        '
        'gexMessagesCard
        '
        Me.gexMessagesCard.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexMessagesCard.CardCaptionPrefix = "Date Time : "
        Me.gexMessagesCard.CardHeaders = False
        Me.gexMessagesCard.CardSpacing = 3
        Me.gexMessagesCard.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.Both
        Me.gexMessagesCard.CardWidth = 303
        Me.gexMessagesCard.ColumnAutoResize = True
        gexMessagesCard_DesignTimeLayout.LayoutString = resources.GetString("gexMessagesCard_DesignTimeLayout.LayoutString")
        Me.gexMessagesCard.DesignTimeLayout = gexMessagesCard_DesignTimeLayout
        Me.gexMessagesCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexMessagesCard.ExpandableCards = False
        Me.gexMessagesCard.ExpandableGroups = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexMessagesCard.GroupByBoxVisible = False
        Me.gexMessagesCard.Location = New System.Drawing.Point(463, 0)
        Me.gexMessagesCard.Name = "gexMessagesCard"
        Me.gexMessagesCard.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexMessagesCard.Size = New System.Drawing.Size(313, 111)
        Me.gexMessagesCard.TabIndex = 1
        Me.gexMessagesCard.View = Janus.Windows.GridEX.View.CardView
        '
        'gexMessages
        '
        Me.gexMessages.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexMessages.ColumnAutoResize = True
        gexMessages_DesignTimeLayout.LayoutString = resources.GetString("gexMessages_DesignTimeLayout.LayoutString")
        Me.gexMessages.DesignTimeLayout = gexMessages_DesignTimeLayout
        Me.gexMessages.Dock = System.Windows.Forms.DockStyle.Left
        Me.gexMessages.GroupByBoxVisible = False
        Me.gexMessages.ImageList = Me.imgMain
        Me.gexMessages.Location = New System.Drawing.Point(0, 0)
        Me.gexMessages.Name = "gexMessages"
        Me.gexMessages.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexMessages.Size = New System.Drawing.Size(463, 111)
        Me.gexMessages.TabIndex = 0
        '
        'tcMain
        '
        Me.tcMain.Controls.Add(Me.tabDispatch)
        Me.tcMain.Controls.Add(Me.tabClosed)
        Me.tcMain.Controls.Add(Me.tabSearch)
        Me.tcMain.Controls.Add(Me.tabClients)
        Me.tcMain.Controls.Add(Me.tabRecurring)
        Me.tcMain.Controls.Add(Me.tabArchived)
        Me.tcMain.Controls.Add(Me.tabReports)
        Me.tcMain.Controls.Add(Me.tabTimeline)
        Me.tcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcMain.ItemSize = New System.Drawing.Size(74, 30)
        Me.tcMain.Location = New System.Drawing.Point(0, 24)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.Padding = New System.Drawing.Point(0, 0)
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(784, 516)
        Me.tcMain.TabIndex = 2
        '
        'tabRecurring
        '
        Me.tabRecurring.Controls.Add(Me.scRecurring)
        Me.tabRecurring.Controls.Add(Me.tsRecurring)
        Me.tabRecurring.Location = New System.Drawing.Point(4, 34)
        Me.tabRecurring.Name = "tabRecurring"
        Me.tabRecurring.Size = New System.Drawing.Size(776, 478)
        Me.tabRecurring.TabIndex = 7
        Me.tabRecurring.Text = "  Recurring  "
        Me.tabRecurring.UseVisualStyleBackColor = True
        '
        'scRecurring
        '
        Me.scRecurring.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scRecurring.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.scRecurring.Location = New System.Drawing.Point(0, 25)
        Me.scRecurring.Name = "scRecurring"
        '
        'scRecurring.Panel1
        '
        Me.scRecurring.Panel1.Controls.Add(Me.gexRecurring)
        '
        'scRecurring.Panel2
        '
        Me.scRecurring.Panel2.Controls.Add(Me.pnlRecurringPattern)
        Me.scRecurring.Size = New System.Drawing.Size(776, 453)
        Me.scRecurring.SplitterDistance = 536
        Me.scRecurring.TabIndex = 7
        '
        'gexRecurring
        '
        Me.gexRecurring.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexRecurring.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexRecurring.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexRecurring.FilterMode = Janus.Windows.GridEX.FilterMode.Advanced
        Me.gexRecurring.GroupByBoxVisible = False
        gexRecurring_Layout_0.IsCurrentLayout = True
        gexRecurring_Layout_0.Key = "Base"
        gexRecurring_Layout_0.LayoutString = resources.GetString("gexRecurring_Layout_0.LayoutString")
        Me.gexRecurring.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexRecurring_Layout_0})
        Me.gexRecurring.Location = New System.Drawing.Point(0, 0)
        Me.gexRecurring.Margin = New System.Windows.Forms.Padding(0)
        Me.gexRecurring.Name = "gexRecurring"
        Me.gexRecurring.RecordNavigator = True
        Me.gexRecurring.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexRecurring.Size = New System.Drawing.Size(536, 453)
        Me.gexRecurring.TabIndex = 6
        '
        'pnlRecurringPattern
        '
        Me.pnlRecurringPattern.Controls.Add(Me.gexRecurrencePattern)
        Me.pnlRecurringPattern.Controls.Add(Me.tsRecurringPattern)
        Me.pnlRecurringPattern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRecurringPattern.Location = New System.Drawing.Point(0, 0)
        Me.pnlRecurringPattern.Name = "pnlRecurringPattern"
        Me.pnlRecurringPattern.Size = New System.Drawing.Size(236, 453)
        Me.pnlRecurringPattern.TabIndex = 0
        '
        'gexRecurrencePattern
        '
        Me.gexRecurrencePattern.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexRecurrencePattern.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexRecurrencePattern.ColumnAutoResize = True
        gexRecurrencePattern_DesignTimeLayout.LayoutString = resources.GetString("gexRecurrencePattern_DesignTimeLayout.LayoutString")
        Me.gexRecurrencePattern.DesignTimeLayout = gexRecurrencePattern_DesignTimeLayout
        Me.gexRecurrencePattern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexRecurrencePattern.GroupByBoxVisible = False
        Me.gexRecurrencePattern.Location = New System.Drawing.Point(0, 30)
        Me.gexRecurrencePattern.Name = "gexRecurrencePattern"
        Me.gexRecurrencePattern.RecordNavigator = True
        Me.gexRecurrencePattern.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexRecurrencePattern.Size = New System.Drawing.Size(236, 423)
        Me.gexRecurrencePattern.TabIndex = 1
        Me.gexRecurrencePattern.TableHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        '
        'tsRecurringPattern
        '
        Me.tsRecurringPattern.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsRecurringPattern.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRecurringAddPattern})
        Me.tsRecurringPattern.Location = New System.Drawing.Point(0, 0)
        Me.tsRecurringPattern.Name = "tsRecurringPattern"
        Me.tsRecurringPattern.Padding = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.tsRecurringPattern.Size = New System.Drawing.Size(236, 30)
        Me.tsRecurringPattern.TabIndex = 0
        Me.tsRecurringPattern.Text = "ToolStrip1"
        '
        'tsbRecurringAddPattern
        '
        Me.tsbRecurringAddPattern.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRecurringAddPattern.Image = My.Resources.Resources.clock_add
        Me.tsbRecurringAddPattern.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRecurringAddPattern.Name = "tsbRecurringAddPattern"
        Me.tsbRecurringAddPattern.Size = New System.Drawing.Size(138, 20)
        Me.tsbRecurringAddPattern.Text = "Add New Recurrence"
        '
        'tsRecurring
        '
        Me.tsRecurring.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsRecurring.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslRecurring, Me.tslRecurringStatus, Me.tsbRecurringClose, Me.tsbRecurringPrint, Me.tsbRecurringEditJob, Me.tsbRecurringAddNew, Me.tsbRecurringNewJob, Me.tsbRecurringRefresh})
        Me.tsRecurring.Location = New System.Drawing.Point(0, 0)
        Me.tsRecurring.Margin = New System.Windows.Forms.Padding(0, 3, 0, 1)
        Me.tsRecurring.Name = "tsRecurring"
        Me.tsRecurring.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tsRecurring.Size = New System.Drawing.Size(776, 25)
        Me.tsRecurring.TabIndex = 6
        Me.tsRecurring.Text = "ToolStrip2"
        '
        'tslRecurring
        '
        Me.tslRecurring.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslRecurring.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslRecurring.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslRecurring.Name = "tslRecurring"
        Me.tslRecurring.Size = New System.Drawing.Size(113, 22)
        Me.tslRecurring.Text = "Recurring Jobs"
        '
        'tslRecurringStatus
        '
        Me.tslRecurringStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslRecurringStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tslRecurringStatus.Name = "tslRecurringStatus"
        Me.tslRecurringStatus.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.tslRecurringStatus.Size = New System.Drawing.Size(84, 22)
        Me.tslRecurringStatus.Text = "(Job ID 1)"
        '
        'tsbRecurringClose
        '
        Me.tsbRecurringClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRecurringClose.Image = My.Resources.Resources.cross
        Me.tsbRecurringClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRecurringClose.Name = "tsbRecurringClose"
        Me.tsbRecurringClose.Size = New System.Drawing.Size(56, 22)
        Me.tsbRecurringClose.Text = "Close"
        '
        'tsbRecurringPrint
        '
        Me.tsbRecurringPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRecurringPrint.Image = My.Resources.Resources.printer
        Me.tsbRecurringPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRecurringPrint.Name = "tsbRecurringPrint"
        Me.tsbRecurringPrint.Size = New System.Drawing.Size(96, 22)
        Me.tsbRecurringPrint.Text = "Print Preview"
        '
        'tsbRecurringEditJob
        '
        Me.tsbRecurringEditJob.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRecurringEditJob.Image = My.Resources.Resources.pencil
        Me.tsbRecurringEditJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRecurringEditJob.Name = "tsbRecurringEditJob"
        Me.tsbRecurringEditJob.Size = New System.Drawing.Size(68, 22)
        Me.tsbRecurringEditJob.Text = "Edit Job"
        Me.tsbRecurringEditJob.ToolTipText = "Edit Recurring Job"
        '
        'tsbRecurringAddNew
        '
        Me.tsbRecurringAddNew.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRecurringAddNew.Image = My.Resources.Resources.add
        Me.tsbRecurringAddNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRecurringAddNew.Name = "tsbRecurringAddNew"
        Me.tsbRecurringAddNew.Size = New System.Drawing.Size(76, 22)
        Me.tsbRecurringAddNew.Text = "Add New"
        Me.tsbRecurringAddNew.ToolTipText = "Add New Recurring Job"
        '
        'tsbRecurringNewJob
        '
        Me.tsbRecurringNewJob.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRecurringNewJob.Image = My.Resources.Resources.application_form_add
        Me.tsbRecurringNewJob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRecurringNewJob.Name = "tsbRecurringNewJob"
        Me.tsbRecurringNewJob.Size = New System.Drawing.Size(109, 22)
        Me.tsbRecurringNewJob.Text = "Create New Job"
        Me.tsbRecurringNewJob.ToolTipText = "Create New Job from selected recurring job"
        '
        'tsbRecurringRefresh
        '
        Me.tsbRecurringRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRecurringRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbRecurringRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRecurringRefresh.Name = "tsbRecurringRefresh"
        Me.tsbRecurringRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbRecurringRefresh.Text = "Refresh"
        '
        'tabTimeline
        '
        Me.tabTimeline.Location = New System.Drawing.Point(4, 34)
        Me.tabTimeline.Name = "tabTimeline"
        Me.tabTimeline.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTimeline.Size = New System.Drawing.Size(776, 478)
        Me.tabTimeline.TabIndex = 8
        Me.tabTimeline.Text = "    Timeline    "
        Me.tabTimeline.UseVisualStyleBackColor = True
        '
        'cmsNewJobFilter
        '
        Me.cmsNewJobFilter.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmShowAll, Me.tsSeparator13, Me.tsmRequired1Day, Me.tsmRequired2Days, Me.tsmRequired3Days, Me.tsmRequired5Days, Me.tsmRequired10Days})
        Me.cmsNewJobFilter.Name = "cmsNewJobFilter"
        Me.cmsNewJobFilter.ShowCheckMargin = True
        Me.cmsNewJobFilter.ShowImageMargin = False
        Me.cmsNewJobFilter.Size = New System.Drawing.Size(192, 142)
        '
        'tsmShowAll
        '
        Me.tsmShowAll.Name = "tsmShowAll"
        Me.tsmShowAll.Size = New System.Drawing.Size(191, 22)
        Me.tsmShowAll.Tag = "0"
        Me.tsmShowAll.Text = "Show All"
        '
        'tsSeparator13
        '
        Me.tsSeparator13.Name = "tsSeparator13"
        Me.tsSeparator13.Size = New System.Drawing.Size(188, 6)
        '
        'tsmRequired1Day
        '
        Me.tsmRequired1Day.Name = "tsmRequired1Day"
        Me.tsmRequired1Day.Size = New System.Drawing.Size(191, 22)
        Me.tsmRequired1Day.Tag = "1"
        Me.tsmRequired1Day.Text = "Required Date Today"
        '
        'tsmRequired2Days
        '
        Me.tsmRequired2Days.Name = "tsmRequired2Days"
        Me.tsmRequired2Days.Size = New System.Drawing.Size(191, 22)
        Me.tsmRequired2Days.Tag = "2"
        Me.tsmRequired2Days.Text = "Required Date 2 Days"
        '
        'tsmRequired3Days
        '
        Me.tsmRequired3Days.Name = "tsmRequired3Days"
        Me.tsmRequired3Days.Size = New System.Drawing.Size(191, 22)
        Me.tsmRequired3Days.Tag = "3"
        Me.tsmRequired3Days.Text = "Required Date 3 Days"
        '
        'tsmRequired5Days
        '
        Me.tsmRequired5Days.Name = "tsmRequired5Days"
        Me.tsmRequired5Days.Size = New System.Drawing.Size(191, 22)
        Me.tsmRequired5Days.Tag = "5"
        Me.tsmRequired5Days.Text = "Required Date 5 Days"
        '
        'tsmRequired10Days
        '
        Me.tsmRequired10Days.Name = "tsmRequired10Days"
        Me.tsmRequired10Days.Size = New System.Drawing.Size(191, 22)
        Me.tsmRequired10Days.Tag = "10"
        Me.tsmRequired10Days.Text = "Required Date 10 Days"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.tcMain)
        Me.Controls.Add(Me.ssMenu)
        Me.Controls.Add(Me.mnuMain)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dispatcher"
        Me.ssMenu.ResumeLayout(False)
        Me.ssMenu.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.tabReports.ResumeLayout(False)
        Me.tabReports.PerformLayout()
        Me.pnlReport.ResumeLayout(False)
        Me.tsReports.ResumeLayout(False)
        Me.tsReports.PerformLayout()
        Me.tabClients.ResumeLayout(False)
        Me.tabClients.PerformLayout()
        Me.pnlClients.ResumeLayout(False)
        Me.splClients.Panel1.ResumeLayout(False)
        Me.splClients.Panel2.ResumeLayout(False)
        CType(Me.splClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splClients.ResumeLayout(False)
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gexJobPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsClients.ResumeLayout(False)
        Me.tsClients.PerformLayout()
        Me.tabArchived.ResumeLayout(False)
        Me.tabArchived.PerformLayout()
        Me.pnlArchived.ResumeLayout(False)
        CType(Me.gexArchived, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsArchived.ResumeLayout(False)
        Me.tsArchived.PerformLayout()
        Me.cmsDispatchGrids.ResumeLayout(False)
        Me.tabSearch.ResumeLayout(False)
        Me.tabSearch.PerformLayout()
        Me.pnlSearch.ResumeLayout(False)
        CType(Me.gexSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsSearch.ResumeLayout(False)
        Me.tsSearch.PerformLayout()
        Me.tabClosed.ResumeLayout(False)
        Me.tabClosed.PerformLayout()
        Me.pnlClosed.ResumeLayout(False)
        CType(Me.gexClosed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsClosed.ResumeLayout(False)
        Me.tsClosed.PerformLayout()
        Me.tabDispatch.ResumeLayout(False)
        Me.splMain.Panel1.ResumeLayout(False)
        Me.splMain.Panel1.PerformLayout()
        Me.splMain.Panel2.ResumeLayout(False)
        CType(Me.splMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splMain.ResumeLayout(False)
        Me.splDispatching.Panel1.ResumeLayout(False)
        Me.splDispatching.Panel1.PerformLayout()
        Me.splDispatching.Panel2.ResumeLayout(False)
        Me.splDispatching.Panel2.PerformLayout()
        CType(Me.splDispatching, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splDispatching.ResumeLayout(False)
        Me.pnlToDispatch.ResumeLayout(False)
        CType(Me.gexToDispatch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsToDispatch.ResumeLayout(False)
        Me.tsToDispatch.PerformLayout()
        Me.pnlDispatched.ResumeLayout(False)
        CType(Me.gexDispatched, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsDispatched.ResumeLayout(False)
        Me.tsDispatched.PerformLayout()
        Me.tsDispatching.ResumeLayout(False)
        Me.tsDispatching.PerformLayout()
        CType(Me.gexMessagesCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gexMessages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcMain.ResumeLayout(False)
        Me.tabRecurring.ResumeLayout(False)
        Me.tabRecurring.PerformLayout()
        Me.scRecurring.Panel1.ResumeLayout(False)
        Me.scRecurring.Panel2.ResumeLayout(False)
        CType(Me.scRecurring, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scRecurring.ResumeLayout(False)
        CType(Me.gexRecurring, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRecurringPattern.ResumeLayout(False)
        Me.pnlRecurringPattern.PerformLayout()
        CType(Me.gexRecurrencePattern, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsRecurringPattern.ResumeLayout(False)
        Me.tsRecurringPattern.PerformLayout()
        Me.tsRecurring.ResumeLayout(False)
        Me.tsRecurring.PerformLayout()
        Me.cmsNewJobFilter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
