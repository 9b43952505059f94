Imports Lorrinix.Common
Imports Lorrinix.dispatchGateJob

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents tsmCopyJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDispatchJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRecallJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCompleteJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCloseJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmListByStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGroupByVehicle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGroupByVehicleStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGroupByStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGroupByStatusVehicle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmExpandAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCollaspeAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMakeRecurringJob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuShowReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClientsClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClientsPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClientsPricing As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClientsRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClientsAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClientsCardView As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClientAddJob As System.Windows.Forms.ToolStripButton
    Friend WithEvents splClients As System.Windows.Forms.SplitContainer
    Friend WithEvents gexJobPrice As Janus.Windows.GridEX.GridEX
    Friend WithEvents tsbClientAdminLogin As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbToDispatchPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbToDispatchCardView As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbToDispatchFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewJobFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbToDispatchRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDispatchedPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDispatchedCardView As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDispatchedFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDispatchedRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClosedPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClosedCardView As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClosedFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClosedCopyJob As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClosedRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSearchPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSearchCardView As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSearchClearFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSearchRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbArchivedClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbArchivedPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbArchivedCardView As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbArchivedRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRecurringAddPattern As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRecurringClose As System.Windows.Forms.ToolStripButton
End Class
