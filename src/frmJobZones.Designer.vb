<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJobZones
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
        Dim gexByZone_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJobZones))
        Dim gexByVehicle_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.tlpJobZones = New System.Windows.Forms.TableLayoutPanel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.splJobZones = New System.Windows.Forms.SplitContainer()
        Me.grpByZone = New Janus.Windows.EditControls.UIGroupBox()
        Me.gexByZone = New Janus.Windows.GridEX.GridEX()
        Me.cmsByZones = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmExpandAllZones = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCollaspeAllZones = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmClearSortZones = New System.Windows.Forms.ToolStripMenuItem()
        Me.grpByVehicle = New Janus.Windows.EditControls.UIGroupBox()
        Me.gexByVehicle = New Janus.Windows.GridEX.GridEX()
        Me.cmsByVehicles = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmClearSortVehicles = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlpJobZones.SuspendLayout()
        Me.splJobZones.Panel1.SuspendLayout()
        Me.splJobZones.Panel2.SuspendLayout()
        Me.splJobZones.SuspendLayout()
        CType(Me.grpByZone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpByZone.SuspendLayout()
        CType(Me.gexByZone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsByZones.SuspendLayout()
        CType(Me.grpByVehicle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpByVehicle.SuspendLayout()
        CType(Me.gexByVehicle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsByVehicles.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpJobZones
        '
        Me.tlpJobZones.AutoSize = True
        Me.tlpJobZones.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpJobZones.ColumnCount = 2
        Me.tlpJobZones.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpJobZones.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpJobZones.Controls.Add(Me.btnRefresh, 0, 1)
        Me.tlpJobZones.Controls.Add(Me.btnClose, 1, 1)
        Me.tlpJobZones.Controls.Add(Me.splJobZones, 0, 0)
        Me.tlpJobZones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpJobZones.Location = New System.Drawing.Point(0, 0)
        Me.tlpJobZones.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpJobZones.Name = "tlpJobZones"
        Me.tlpJobZones.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpJobZones.RowCount = 2
        Me.tlpJobZones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpJobZones.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpJobZones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpJobZones.Size = New System.Drawing.Size(434, 462)
        Me.tlpJobZones.TabIndex = 0
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(270, 431)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(351, 431)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'splJobZones
        '
        Me.tlpJobZones.SetColumnSpan(Me.splJobZones, 2)
        Me.splJobZones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splJobZones.Location = New System.Drawing.Point(8, 8)
        Me.splJobZones.Name = "splJobZones"
        Me.splJobZones.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splJobZones.Panel1
        '
        Me.splJobZones.Panel1.Controls.Add(Me.grpByZone)
        '
        'splJobZones.Panel2
        '
        Me.splJobZones.Panel2.Controls.Add(Me.grpByVehicle)
        Me.splJobZones.Size = New System.Drawing.Size(418, 417)
        Me.splJobZones.SplitterDistance = 244
        Me.splJobZones.TabIndex = 2
        '
        'grpByZone
        '
        Me.grpByZone.Controls.Add(Me.gexByZone)
        Me.grpByZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpByZone.Image = My.Resources.Resources.map
        Me.grpByZone.Location = New System.Drawing.Point(0, 0)
        Me.grpByZone.Name = "grpByZone"
        Me.grpByZone.Size = New System.Drawing.Size(418, 244)
        Me.grpByZone.TabIndex = 1
        Me.grpByZone.Text = "Active Jobs By Zone"
        '
        'gexByZone
        '
        Me.gexByZone.AllowColumnDrag = False
        Me.gexByZone.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexByZone.ColumnAutoResize = True
        Me.gexByZone.ContextMenuStrip = Me.cmsByZones
        gexByZone_DesignTimeLayout.LayoutString = resources.GetString("gexByZone_DesignTimeLayout.LayoutString")
        Me.gexByZone.DesignTimeLayout = gexByZone_DesignTimeLayout
        Me.gexByZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexByZone.GroupByBoxVisible = False
        Me.gexByZone.Location = New System.Drawing.Point(3, 19)
        Me.gexByZone.Name = "gexByZone"
        Me.gexByZone.Size = New System.Drawing.Size(412, 222)
        Me.gexByZone.TabIndex = 0
        '
        'cmsByZones
        '
        Me.cmsByZones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmExpandAllZones, Me.tsmCollaspeAllZones, Me.tsmSeparator1, Me.tsmClearSortZones})
        Me.cmsByZones.Name = "cmsJobZones"
        Me.cmsByZones.Size = New System.Drawing.Size(137, 76)
        '
        'tsmExpandAllZones
        '
        Me.tsmExpandAllZones.Name = "tsmExpandAllZones"
        Me.tsmExpandAllZones.Size = New System.Drawing.Size(136, 22)
        Me.tsmExpandAllZones.Text = "Expand All"
        '
        'tsmCollaspeAllZones
        '
        Me.tsmCollaspeAllZones.Name = "tsmCollaspeAllZones"
        Me.tsmCollaspeAllZones.Size = New System.Drawing.Size(136, 22)
        Me.tsmCollaspeAllZones.Text = "Collaspe All"
        '
        'tsmSeparator1
        '
        Me.tsmSeparator1.Name = "tsmSeparator1"
        Me.tsmSeparator1.Size = New System.Drawing.Size(133, 6)
        '
        'tsmClearSortZones
        '
        Me.tsmClearSortZones.Name = "tsmClearSortZones"
        Me.tsmClearSortZones.Size = New System.Drawing.Size(136, 22)
        Me.tsmClearSortZones.Text = "Clear Sort"
        '
        'grpByVehicle
        '
        Me.grpByVehicle.Controls.Add(Me.gexByVehicle)
        Me.grpByVehicle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpByVehicle.Image = My.Resources.Resources.lorry
        Me.grpByVehicle.Location = New System.Drawing.Point(0, 0)
        Me.grpByVehicle.Name = "grpByVehicle"
        Me.grpByVehicle.Size = New System.Drawing.Size(418, 169)
        Me.grpByVehicle.TabIndex = 1
        Me.grpByVehicle.Text = "Active Jobs By Vehicle"
        '
        'gexByVehicle
        '
        Me.gexByVehicle.AllowColumnDrag = False
        Me.gexByVehicle.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexByVehicle.ColumnAutoResize = True
        Me.gexByVehicle.ContextMenuStrip = Me.cmsByVehicles
        gexByVehicle_DesignTimeLayout.LayoutString = resources.GetString("gexByVehicle_DesignTimeLayout.LayoutString")
        Me.gexByVehicle.DesignTimeLayout = gexByVehicle_DesignTimeLayout
        Me.gexByVehicle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexByVehicle.GroupByBoxVisible = False
        Me.gexByVehicle.Location = New System.Drawing.Point(3, 19)
        Me.gexByVehicle.Name = "gexByVehicle"
        Me.gexByVehicle.Size = New System.Drawing.Size(412, 147)
        Me.gexByVehicle.TabIndex = 0
        '
        'cmsByVehicles
        '
        Me.cmsByVehicles.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClearSortVehicles})
        Me.cmsByVehicles.Name = "cmsJobZones"
        Me.cmsByVehicles.Size = New System.Drawing.Size(126, 26)
        '
        'tsmClearSortVehicles
        '
        Me.tsmClearSortVehicles.Name = "tsmClearSortVehicles"
        Me.tsmClearSortVehicles.Size = New System.Drawing.Size(125, 22)
        Me.tsmClearSortVehicles.Text = "Clear Sort"
        '
        'frmJobZones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 462)
        Me.Controls.Add(Me.tlpJobZones)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "frmJobZones"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Job Zones"
        Me.TopMost = True
        Me.tlpJobZones.ResumeLayout(False)
        Me.splJobZones.Panel1.ResumeLayout(False)
        Me.splJobZones.Panel2.ResumeLayout(False)
        Me.splJobZones.ResumeLayout(False)
        CType(Me.grpByZone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpByZone.ResumeLayout(False)
        CType(Me.gexByZone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsByZones.ResumeLayout(False)
        CType(Me.grpByVehicle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpByVehicle.ResumeLayout(False)
        CType(Me.gexByVehicle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsByVehicles.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpJobZones As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents splJobZones As System.Windows.Forms.SplitContainer
    Friend WithEvents gexByZone As Janus.Windows.GridEX.GridEX
    Friend WithEvents gexByVehicle As Janus.Windows.GridEX.GridEX
    Friend WithEvents grpByVehicle As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents grpByZone As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents cmsByZones As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmExpandAllZones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCollaspeAllZones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClearSortZones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsByVehicles As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmClearSortVehicles As System.Windows.Forms.ToolStripMenuItem
End Class
