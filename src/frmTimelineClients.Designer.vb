<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimelineClients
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
        Dim gexClients_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimelineClients))
        Me.tsClients = New System.Windows.Forms.ToolStrip()
        Me.tslSearchClients = New System.Windows.Forms.ToolStripLabel()
        Me.tstSearchClients = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbCloseClient = New System.Windows.Forms.ToolStripButton()
        Me.tsbNewClients = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditClients = New System.Windows.Forms.ToolStripButton()
        Me.tsbSelectClient = New System.Windows.Forms.ToolStripButton()
        Me.gexClients = New Janus.Windows.GridEX.GridEX()
        Me.tsClients.SuspendLayout()
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tsClients
        '
        Me.tsClients.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslSearchClients, Me.tstSearchClients, Me.tsbCloseClient, Me.tsbNewClients, Me.tsbEditClients, Me.tsbSelectClient})
        Me.tsClients.Location = New System.Drawing.Point(0, 0)
        Me.tsClients.Name = "tsClients"
        Me.tsClients.Size = New System.Drawing.Size(684, 25)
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
        Me.tstSearchClients.Size = New System.Drawing.Size(100, 25)
        '
        'tsbCloseClient
        '
        Me.tsbCloseClient.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCloseClient.Image = My.Resources.Resources.cross
        Me.tsbCloseClient.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCloseClient.Name = "tsbCloseClient"
        Me.tsbCloseClient.Size = New System.Drawing.Size(56, 22)
        Me.tsbCloseClient.Text = "Close"
        '
        'tsbNewClients
        '
        Me.tsbNewClients.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbNewClients.Image = My.Resources.Resources.group_add
        Me.tsbNewClients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewClients.Name = "tsbNewClients"
        Me.tsbNewClients.Size = New System.Drawing.Size(51, 22)
        Me.tsbNewClients.Text = "New"
        '
        'tsbEditClients
        '
        Me.tsbEditClients.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbEditClients.Image = My.Resources.Resources.group_edit
        Me.tsbEditClients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditClients.Name = "tsbEditClients"
        Me.tsbEditClients.Size = New System.Drawing.Size(47, 22)
        Me.tsbEditClients.Text = "Edit"
        '
        'tsbSelectClient
        '
        Me.tsbSelectClient.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSelectClient.Image = My.Resources.Resources.group_go
        Me.tsbSelectClient.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSelectClient.Name = "tsbSelectClient"
        Me.tsbSelectClient.Size = New System.Drawing.Size(58, 22)
        Me.tsbSelectClient.Text = "Select"
        '
        'gexClients
        '
        Me.gexClients.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexClients.ColumnAutoResize = True
        gexClients_DesignTimeLayout.LayoutString = resources.GetString("gexClients_DesignTimeLayout.LayoutString")
        Me.gexClients.DesignTimeLayout = gexClients_DesignTimeLayout
        Me.gexClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexClients.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.gexClients.GroupByBoxVisible = False
        Me.gexClients.Location = New System.Drawing.Point(0, 25)
        Me.gexClients.Name = "gexClients"
        Me.gexClients.Size = New System.Drawing.Size(684, 587)
        Me.gexClients.TabIndex = 3
        '
        'frmTimelineClients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 612)
        Me.Controls.Add(Me.gexClients)
        Me.Controls.Add(Me.tsClients)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "frmTimelineClients"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.tsClients.ResumeLayout(False)
        Me.tsClients.PerformLayout()
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsClients As System.Windows.Forms.ToolStrip
    Friend WithEvents tslSearchClients As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstSearchClients As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbCloseClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewClients As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEditClients As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSelectClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents gexClients As Janus.Windows.GridEX.GridEX
End Class
