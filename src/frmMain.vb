' Holds the controls and working state of the main dispatch window as one part of a partial form
' class. The to-dispatch, dispatched, closed, archived, messages and recurring lists each get an
' OleDb connection, a typed table adapter and a typed data table, and search gets an adapter and a
' table. Six lists also get a loading-text object and a timer, and four of them get a flag for
' whether their first load has run. Selected rows are kept as integer RID values so that a row can
' be found again after its table is refilled. Fields marked WithEvents let handler methods in the
' class attach through Handles clauses.
Imports Lorrinix.Common
Imports Lorrinix.Common.Common

Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.UI.Docking
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' GridEX grids are data-bound, so they show the table given as their data source, and changes
    ''' belong in that table rather than in the grid.
    ''' </summary>
    Friend WithEvents gexClients As Janus.Windows.GridEX.GridEX
    Friend WithEvents gexArchived As Janus.Windows.GridEX.GridEX
    Friend WithEvents gexSearch As Janus.Windows.GridEX.GridEX
    ''' <summary>
    ''' Each list has one status label. The recurring list's label is declared with the recurring
    ''' tab's controls further down.
    ''' </summary>
    Friend WithEvents tslClientsStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslToDispatchStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslDispatchedStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslArchivedStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslSearchStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslClosedStatus As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' mnuImportJobs, the second import item, is declared further down next to the export items.
    ''' </summary>
    Friend WithEvents mnuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImportClients As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteClients As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSetup As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Works alongside userAuthenticated, which, as a Boolean field, starts False until code sets
    ''' it.
    ''' </summary>
    Friend WithEvents mnuAdminLogin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDispatch As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Show All item and the day-count items (1, 2, 3, 5 and 10) filter new jobs. The tsm
    ''' fields below repeat the same choices, so adding or removing a day count means editing both
    ''' sets.
    ''' </summary>
    Friend WithEvents mnuNewJobFilter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRequired1Day As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRequired2Days As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRequired3Days As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRequired5Days As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRequired10Days As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Repeats the mnuRequired items for a ContextMenuStrip, so the same filter can be picked
    ''' without the main menu.
    ''' </summary>
    Friend WithEvents cmsNewJobFilter As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmShowAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmRequired1Day As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRequired2Days As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRequired3Days As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRequired5Days As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRequired10Days As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuShowToDispatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowToDispatchGroupBy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuShowDispatched As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowDispatchedGroupBy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuShowMessages As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator20 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The seven ratio items step in tens from 80/20 to 20/80.
    ''' </summary>
    Friend WithEvents mnuGridSplitRatio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu8020 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu7030 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu6040 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu5050 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu4060 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu3070 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu2080 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator21 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These toggles can keep their on or off state in the Checked property of a ToolStripMenuItem.
    ''' </summary>
    Friend WithEvents mnuAutoRefreshToDispatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAutoRefreshDispatched As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditJobRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCopyJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuJobZones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVehicleZones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSendMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReDispatchFailed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCloseJobs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuShowClients As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowRecurringJobs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowArchivedJobs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSupportTables As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGridCustomLabels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGridColumnPostions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSetDatabaseLocation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuJobsLabels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClientsLabels As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' There is one visibility item per grid or record view, and mnuAllGridsVisibilty is declared
    ''' with the recurring controls.
    ''' </summary>
    Friend WithEvents mnuGridColumnVisiblity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToDispatchVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDispatchedVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClosedVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuJobRecordVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchJobsVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuArchivedToolVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecurringJobsVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuClientsVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuJobRecordPositions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuJobReportsVisibilty As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The three report visibility items match the three report buttons on tsReports.
    ''' </summary>
    Friend WithEvents mnuReport1Visibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReport2Visibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReport3Visibilty As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The recurring tab holds a split container with the recurring jobs grid and a pattern panel
    ''' containing its own grid and tool strip.
    ''' </summary>
    Friend WithEvents tabRecurring As System.Windows.Forms.TabPage
    Friend WithEvents tsRecurring As System.Windows.Forms.ToolStrip
    Friend WithEvents tslRecurring As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslRecurringStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents scRecurring As System.Windows.Forms.SplitContainer
    Friend WithEvents gexRecurring As Janus.Windows.GridEX.GridEX
    Friend WithEvents pnlRecurringPattern As System.Windows.Forms.Panel
    Friend WithEvents tsRecurringPattern As System.Windows.Forms.ToolStrip
    Friend WithEvents gexRecurrencePattern As Janus.Windows.GridEX.GridEX
    Friend WithEvents tsSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAllGridsVisibilty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsDispatchGrids As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsbRecurringPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRecurringAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRecurringEditJob As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRecurringNewJob As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRecurringRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator23 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Goes with the per-grid ColChanged flags near the end of the class.
    ''' </summary>
    Friend WithEvents mnuSaveGridChanges As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRefreshOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsReports As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbReport1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbReport2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbReport3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlReport As System.Windows.Forms.Panel
    Friend WithEvents tcReports As System.Windows.Forms.TabControl
    ''' <summary>
    ''' tcReports is a TabControl inside pnlReport, so several reports can be open as tabs at once.
    ''' </summary>
    Friend WithEvents tsbReportsClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuImportJobs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDispatchCentre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUsers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuChangePassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsChangePasswordSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClientsClearFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExportJobs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExportClients As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparatorExport As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tabTimeline As System.Windows.Forms.TabPage
    Friend WithEvents mnuShowTimeline As System.Windows.Forms.ToolStripMenuItem

    'Databse connections
    Private connToDispatch As OleDbConnection
    ''' <summary>
    ''' An OleDbConnection must not be used by two threads at the same moment, so lists filled by
    ''' separate background workers each need their own connection.
    ''' </summary>
    Private connDispatched As OleDbConnection
    Private connClosed As OleDbConnection
    Private connArchived As OleDbConnection
    Private connMessages As OleDbConnection
    Private connRecurring As OleDbConnection

    'Table Data Adapters
    Private taToDispatch As DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
    ''' <summary>
    ''' The to-dispatch, dispatched, closed and search adapters share one generated type. They
    ''' return the same columns and differ only in how each one is used.
    ''' </summary>
    Private taDispatched As DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
    Private taClosed As DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
    Private taArchived As DispatcherDSTableAdapters.ArchivedJobsTableAdapter
    Private taMessages As DispatcherDSTableAdapters.MemosTableAdapter
    Private taRecurring As DispatcherDSTableAdapters.RecurringJobsTableAdapter
    Private taSearch As DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter

    'Data Tables
    Private dtToDispatch As DispatcherDS.JobsStatusLinkedDataTable
    ''' <summary>
    ''' Each typed table is the row store for one list. Refilling it replaces what a bound grid
    ''' shows, which is why selections are saved as RID values first.
    ''' </summary>
    Private dtDispatched As DispatcherDS.JobsStatusLinkedDataTable
    Private dtClosed As DispatcherDS.JobsStatusLinkedDataTable
    Private dtArchived As DispatcherDS.ArchivedJobsDataTable
    Private dtMessages As DispatcherDS.MemosDataTable
    Private dtRecurring As DispatcherDS.RecurringJobsDataTable
    Private dtSearch As DispatcherDS.JobsStatusLinkedDataTable

    ''' <summary>
    ''' False until set. Handlers that fire while the form is still being built can test it to skip
    ''' work.
    ''' </summary>
    Private formHasLoaded As Boolean
    ''' <summary>
    ''' Refers to whichever jobs grid is current. It is Nothing until assigned, so code that uses it
    ''' has to allow for that case.
    ''' </summary>
    Private focusedJobsGrid As Janus.Windows.GridEX.GridEX

    Private userAuthenticated As Boolean

    'Records selected before datasource table is updated
    Private selectedToDispatchRID As Integer
    ''' <summary>
    ''' These Integer fields start at zero, so zero means no RID has been recorded yet.
    ''' </summary>
    Private selectedDispatchedRID As Integer

    'During the refresh process show a message
    Private loadingToDispatchText As LoadingDataInProgressText
    ''' <summary>
    ''' Each loading-text object is paired with a timer. The timer's Tick event reaches handlers
    ''' through WithEvents.
    ''' </summary>
    Friend WithEvents tmrToDispatchLoading As Timer

    Private loadingDispatchedText As LoadingDataInProgressText
    Friend WithEvents tmrDispatchedLoading As Timer

    Private loadingClosedText As LoadingDataInProgressText
    Friend WithEvents tmrClosed As Timer
    ''' <summary>
    ''' False until the closed list has loaded once. The closed, archived, clients and recurring
    ''' lists each have a flag like this.
    ''' </summary>
    Private initialClosedDataLoaded As Boolean

    Private loadingArchivedText As LoadingDataInProgressText
    Friend WithEvents tmrArchived As Timer
    Private initialArchivedDataLoaded As Boolean

    Private loadingClientsText As LoadingDataInProgressText
    Friend WithEvents tmrClients As Timer
    Private initialClientsDataLoaded As Boolean

    ''' <summary>
    ''' Keeps the client grid's selection across a reload in the same way as the job RID fields.
    ''' </summary>
    Private selectedClientRID As Integer

    Private loadingRecurringText As LoadingDataInProgressText
    Friend WithEvents tmrRecurring As Timer
    Private initialRecurringDataLoaded As Boolean

    ''' <summary>
    ''' Holds the recurring grid's selected row across a reload. It starts at zero.
    ''' </summary>
    Private selectedRecurringJobRID As Integer

    ''' <summary>
    ''' A BackgroundWorker runs DoWork on a pool thread and raises RunWorkerCompleted on the thread
    ''' that started it. A table filled in DoWork should therefore only be bound to a grid from the
    ''' completed handler.
    ''' </summary>
    Friend WithEvents bgwDispatched As BackgroundWorker
    Friend WithEvents bgwMessages As BackgroundWorker
    Friend WithEvents bgwClosed As BackgroundWorker

    ''' <summary>
    ''' These two Booleans start False and belong to the to-dispatch and dispatched tables
    ''' respectively.
    ''' </summary>
    Private updatingToDispatchData As Boolean
    Private updatingDispatchedData As Boolean

#Region "Grid Sub Menus"

    ''' <summary>
    ''' Child-form references stay Nothing until a form is created and assigned. WithEvents lets
    ''' this form handle their events.
    ''' </summary>
    Friend WithEvents frmJzs As frmJobZones
    Friend WithEvents frmVzs As frmVehicleZones
    Friend WithEvents frmMsg As frmMessages
    Friend WithEvents frmJC As frmJobCard
    ''' <summary>
    ''' Holds the RID of a client just created, separate from selectedClientRID, so the new row can
    ''' be located once the client table is reloaded.
    ''' </summary>
    Private newClientRID As Integer
    ''' <summary>
    ''' Holds a client object as a DispatchGateClient, next to the price table and the edit
    ''' permission flag.
    ''' </summary>
    Private selectedClient As DispatchGateClient
    ''' <summary>
    ''' A typed price table. It is Nothing until it is created or filled.
    ''' </summary>
    Private dtPrice As DispatcherDS.PriceDataTable
    ''' <summary>
    ''' False by default, so client editing stays off until code sets it.
    ''' </summary>
    Private allowClientEdit As Boolean
    ''' <summary>
    ''' The recurring-job counterpart of newClientRID, used together with selectedRecurringJob and
    ''' dtPattern.
    ''' </summary>
    Private newRecurringJobRID As Integer
    Private selectedRecurringJob As DispatchGateJobRecord
    ''' <summary>
    ''' A typed recurrence pattern table that sits beside the gexRecurrencePattern grid on the
    ''' recurring tab.
    ''' </summary>
    Private dtPattern As DispatcherDS.RecurrencePatternDataTable
#End Region

    ''' <summary>
    ''' There is one Boolean per grid, and each starts False. They can be checked before layouts are
    ''' written back, such as through mnuSaveGridChanges.
    ''' </summary>
    Private gexArchivedColChanged As Boolean
    Private gexClientsColChanged As Boolean
    Private gexClosedColChanged As Boolean
    Private gexDispatchedColChanged As Boolean
    Private gexRecurringColChanged As Boolean
    Private gexToDispatchColChanged As Boolean

    ''' <summary>
    ''' A Boolean that starts False.
    ''' </summary>
    Private statusUnchanged As Boolean

End Class
