<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCrystalMaintenance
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
        Me.components = New System.ComponentModel.Container
        Dim gexCrystalMaintenance_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCrystalMaintenance))
        Me.tsCrystalMaintenance = New System.Windows.Forms.ToolStrip
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton
        Me.tsbSaveChanges = New System.Windows.Forms.ToolStripButton
        Me.tsdExportReports = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsmExportAll = New System.Windows.Forms.ToolStripMenuItem
        Me.tsExportSelected = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAddReport = New System.Windows.Forms.ToolStripButton
        Me.tsbAddSelection = New System.Windows.Forms.ToolStripButton
        Me.tsbAddSortOrder = New System.Windows.Forms.ToolStripButton
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbReloadReports = New System.Windows.Forms.ToolStripButton
        Me.tsbImportReports = New System.Windows.Forms.ToolStripButton
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsdOverrides = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsmExportOverrides = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmImportOverrides = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDeleteOverrides = New System.Windows.Forms.ToolStripMenuItem
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.gexCrystalMaintenance = New Janus.Windows.GridEX.GridEX
        Me.ZenveraReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenveraLibDS = New Lorrinix.dispatchGate.ZenveraLibDS
        Me.ZenveraReportsTableAdapter = New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportsTableAdapter
        Me.tsCrystalMaintenance.SuspendLayout()
        CType(Me.gexCrystalMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenveraReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenveraLibDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tsCrystalMaintenance
        '
        Me.tsCrystalMaintenance.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefresh, Me.tsbSaveChanges, Me.tsdExportReports, Me.tsSeparator1, Me.tsbAddReport, Me.tsbAddSelection, Me.tsbAddSortOrder, Me.tsSeparator2, Me.tsbReloadReports, Me.tsbImportReports, Me.tsSeparator3, Me.tsdOverrides, Me.tsbClose})
        Me.tsCrystalMaintenance.Location = New System.Drawing.Point(0, 0)
        Me.tsCrystalMaintenance.Name = "tsCrystalMaintenance"
        Me.tsCrystalMaintenance.Size = New System.Drawing.Size(1100, 25)
        Me.tsCrystalMaintenance.TabIndex = 0
        Me.tsCrystalMaintenance.Text = "ToolStrip1"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(66, 22)
        Me.tsbRefresh.Text = "Refresh"
        '
        'tsbSaveChanges
        '
        Me.tsbSaveChanges.Image = My.Resources.Resources.disk
        Me.tsbSaveChanges.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveChanges.Name = "tsbSaveChanges"
        Me.tsbSaveChanges.Size = New System.Drawing.Size(100, 22)
        Me.tsbSaveChanges.Text = "Save Changes"
        '
        'tsdExportReports
        '
        Me.tsdExportReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmExportAll, Me.tsExportSelected})
        Me.tsdExportReports.Image = My.Resources.Resources.document_export
        Me.tsdExportReports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsdExportReports.Name = "tsdExportReports"
        Me.tsdExportReports.Size = New System.Drawing.Size(112, 22)
        Me.tsdExportReports.Text = "Export Reports"
        '
        'tsmExportAll
        '
        Me.tsmExportAll.Name = "tsmExportAll"
        Me.tsmExportAll.Size = New System.Drawing.Size(154, 22)
        Me.tsmExportAll.Text = "Export All"
        '
        'tsExportSelected
        '
        Me.tsExportSelected.Name = "tsExportSelected"
        Me.tsExportSelected.Size = New System.Drawing.Size(154, 22)
        Me.tsExportSelected.Text = "Export Selected"
        '
        'tsSeparator1
        '
        Me.tsSeparator1.Name = "tsSeparator1"
        Me.tsSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbAddReport
        '
        Me.tsbAddReport.Image = My.Resources.Resources.page_white_add
        Me.tsbAddReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddReport.Name = "tsbAddReport"
        Me.tsbAddReport.Size = New System.Drawing.Size(87, 22)
        Me.tsbAddReport.Text = "Add Report"
        '
        'tsbAddSelection
        '
        Me.tsbAddSelection.Image = My.Resources.Resources.filter_add
        Me.tsbAddSelection.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddSelection.Name = "tsbAddSelection"
        Me.tsbAddSelection.Size = New System.Drawing.Size(100, 22)
        Me.tsbAddSelection.Text = "Add Selection"
        '
        'tsbAddSortOrder
        '
        Me.tsbAddSortOrder.Image = My.Resources.Resources.sort_add
        Me.tsbAddSortOrder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddSortOrder.Name = "tsbAddSortOrder"
        Me.tsbAddSortOrder.Size = New System.Drawing.Size(106, 22)
        Me.tsbAddSortOrder.Text = "Add Sort Order"
        '
        'tsSeparator2
        '
        Me.tsSeparator2.Name = "tsSeparator2"
        Me.tsSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbReloadReports
        '
        Me.tsbReloadReports.Image = My.Resources.Resources.lightning
        Me.tsbReloadReports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReloadReports.Name = "tsbReloadReports"
        Me.tsbReloadReports.Size = New System.Drawing.Size(106, 22)
        Me.tsbReloadReports.Text = "Reload Reports"
        '
        'tsbImportReports
        '
        Me.tsbImportReports.Image = My.Resources.Resources.document_import
        Me.tsbImportReports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImportReports.Name = "tsbImportReports"
        Me.tsbImportReports.Size = New System.Drawing.Size(106, 22)
        Me.tsbImportReports.Text = "Import Reports"
        '
        'tsSeparator3
        '
        Me.tsSeparator3.Name = "tsSeparator3"
        Me.tsSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsdOverrides
        '
        Me.tsdOverrides.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmExportOverrides, Me.tsmImportOverrides, Me.tsmDeleteOverrides})
        Me.tsdOverrides.Image = My.Resources.Resources.arrow_step_over
        Me.tsdOverrides.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsdOverrides.Name = "tsdOverrides"
        Me.tsdOverrides.Size = New System.Drawing.Size(86, 22)
        Me.tsdOverrides.Text = "Overrides"
        '
        'tsmExportOverrides
        '
        Me.tsmExportOverrides.Name = "tsmExportOverrides"
        Me.tsmExportOverrides.Size = New System.Drawing.Size(163, 22)
        Me.tsmExportOverrides.Text = "Export Overrides"
        '
        'tsmImportOverrides
        '
        Me.tsmImportOverrides.Name = "tsmImportOverrides"
        Me.tsmImportOverrides.Size = New System.Drawing.Size(163, 22)
        Me.tsmImportOverrides.Text = "Import Overrides"
        '
        'tsmDeleteOverrides
        '
        Me.tsmDeleteOverrides.Name = "tsmDeleteOverrides"
        Me.tsmDeleteOverrides.Size = New System.Drawing.Size(163, 22)
        Me.tsmDeleteOverrides.Text = "Delete Overrides"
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
        'gexCrystalMaintenance
        '
        Me.gexCrystalMaintenance.AllowColumnDrag = False
        Me.gexCrystalMaintenance.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexCrystalMaintenance.AutomaticSort = False
        Me.gexCrystalMaintenance.ColumnAutoResize = True
        Me.gexCrystalMaintenance.DataSource = Me.ZenveraReportsBindingSource
        gexCrystalMaintenance_DesignTimeLayout.LayoutString = resources.GetString("gexCrystalMaintenance_DesignTimeLayout.LayoutString")
        Me.gexCrystalMaintenance.DesignTimeLayout = gexCrystalMaintenance_DesignTimeLayout
        Me.gexCrystalMaintenance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexCrystalMaintenance.GroupByBoxVisible = False
        Me.gexCrystalMaintenance.Hierarchical = True
        Me.gexCrystalMaintenance.Location = New System.Drawing.Point(0, 25)
        Me.gexCrystalMaintenance.Name = "gexCrystalMaintenance"
        Me.gexCrystalMaintenance.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexCrystalMaintenance.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.gexCrystalMaintenance.Size = New System.Drawing.Size(1100, 350)
        Me.gexCrystalMaintenance.TabIndex = 1
        '
        'ZenveraReportsBindingSource
        '
        Me.ZenveraReportsBindingSource.DataMember = "zenveraReports"
        Me.ZenveraReportsBindingSource.DataSource = Me.ZenveraLibDS
        '
        'ZenveraLibDS
        '
        Me.ZenveraLibDS.DataSetName = "ZenveraLibDS"
        Me.ZenveraLibDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZenveraReportsTableAdapter
        '
        Me.ZenveraReportsTableAdapter.ClearBeforeFill = True
        '
        'ucCrystalMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gexCrystalMaintenance)
        Me.Controls.Add(Me.tsCrystalMaintenance)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucCrystalMaintenance"
        Me.Size = New System.Drawing.Size(1100, 375)
        Me.tsCrystalMaintenance.ResumeLayout(False)
        Me.tsCrystalMaintenance.PerformLayout()
        CType(Me.gexCrystalMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenveraReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenveraLibDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsCrystalMaintenance As System.Windows.Forms.ToolStrip
    Friend WithEvents gexCrystalMaintenance As Janus.Windows.GridEX.GridEX
    Friend WithEvents ZenveraReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZenveraLibDS As Lorrinix.dispatchGate.ZenveraLibDS
    Friend WithEvents ZenveraReportsTableAdapter As Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportsTableAdapter
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSaveChanges As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsdExportReports As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExportAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsExportSelected As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbAddReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAddSelection As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAddSortOrder As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbReloadReports As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbImportReports As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsdOverrides As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmExportOverrides As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmImportOverrides As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDeleteOverrides As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton

End Class
