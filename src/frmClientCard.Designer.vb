<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientCard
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
        Me.components = New System.ComponentModel.Container
        Dim gexJobPrice_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim gexClients_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientCard))
        Me.tsJobRecord = New System.Windows.Forms.ToolStrip
        Me.tslClientCardView = New System.Windows.Forms.ToolStripLabel
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton
        Me.tsbShowPricing = New System.Windows.Forms.ToolStripButton
        Me.tsbPrintPreview = New System.Windows.Forms.ToolStripButton
        Me.upmClientCard = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.upnSpecialPricing = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.gexJobPrice = New Janus.Windows.GridEX.GridEX
        Me.upnClientRecord = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.gexClients = New Janus.Windows.GridEX.GridEX
        Me.tsJobRecord.SuspendLayout()
        CType(Me.upmClientCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upnSpecialPricing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnSpecialPricing.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        CType(Me.gexJobPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upnClientRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.upnClientRecord.SuspendLayout()
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tsJobRecord
        '
        Me.tsJobRecord.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslClientCardView, Me.tsbClose, Me.tsbCancel, Me.tsbShowPricing, Me.tsbPrintPreview})
        Me.tsJobRecord.Location = New System.Drawing.Point(0, 0)
        Me.tsJobRecord.Name = "tsJobRecord"
        Me.tsJobRecord.Size = New System.Drawing.Size(684, 25)
        Me.tsJobRecord.TabIndex = 2
        Me.tsJobRecord.Text = "ToolStrip1"
        '
        'tslClientCardView
        '
        Me.tslClientCardView.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslClientCardView.Name = "tslClientCardView"
        Me.tslClientCardView.Size = New System.Drawing.Size(118, 22)
        Me.tslClientCardView.Text = "Client Card View"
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
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancel.Image = My.Resources.Resources.arrow_undo
        Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Size = New System.Drawing.Size(63, 22)
        Me.tsbCancel.Text = "Cancel"
        Me.tsbCancel.ToolTipText = "Cancel Changes"
        '
        'tsbShowPricing
        '
        Me.tsbShowPricing.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbShowPricing.Image = My.Resources.Resources.money_dollar
        Me.tsbShowPricing.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbShowPricing.Name = "tsbShowPricing"
        Me.tsbShowPricing.Size = New System.Drawing.Size(64, 22)
        Me.tsbShowPricing.Text = "Pricing"
        Me.tsbShowPricing.ToolTipText = "Show Special Pricing"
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
        'upmClientCard
        '
        Me.upmClientCard.ContainerControl = Me
        Me.upmClientCard.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        Me.upnSpecialPricing.Id = New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8")
        Me.upmClientCard.Panels.Add(Me.upnSpecialPricing)
        Me.upnClientRecord.Id = New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b")
        Me.upmClientCard.Panels.Add(Me.upnClientRecord)
        '
        'Design Time Panel Info:
        '
        Me.upmClientCard.BeginPanelInfo()
        Me.upmClientCard.AddDockPanelInfo(New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(390, 581), True)
        Me.upmClientCard.AddDockPanelInfo(New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(288, 581), True)
        Me.upmClientCard.AddFloatingPanelInfo(New System.Guid("81a1076d-2975-4664-955f-7d8dc8098da8"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmClientCard.AddFloatingPanelInfo(New System.Guid("90365ede-478f-4cad-b009-e042e1156a5b"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.upmClientCard.EndPanelInfo()
        '
        'upnSpecialPricing
        '
        Me.upnSpecialPricing.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.upnSpecialPricing.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.upnSpecialPricing.InnerContainer = Me.uiPanel1Container
        Me.upnSpecialPricing.Location = New System.Drawing.Point(393, 28)
        Me.upnSpecialPricing.Name = "upnSpecialPricing"
        Me.upnSpecialPricing.Size = New System.Drawing.Size(288, 581)
        Me.upnSpecialPricing.TabIndex = 4
        Me.upnSpecialPricing.Text = "Special Pricing"
        Me.upnSpecialPricing.Visible = False
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.gexJobPrice)
        Me.uiPanel1Container.Location = New System.Drawing.Point(5, 23)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(282, 557)
        Me.uiPanel1Container.TabIndex = 0
        '
        'gexJobPrice
        '
        Me.gexJobPrice.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.gexJobPrice.AllowColumnDrag = False
        Me.gexJobPrice.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.gexJobPrice.ColumnAutoResize = True
        gexJobPrice_DesignTimeLayout.LayoutString = resources.GetString("gexJobPrice_DesignTimeLayout.LayoutString")
        Me.gexJobPrice.DesignTimeLayout = gexJobPrice_DesignTimeLayout
        Me.gexJobPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexJobPrice.GroupByBoxVisible = False
        Me.gexJobPrice.Location = New System.Drawing.Point(0, 0)
        Me.gexJobPrice.Name = "gexJobPrice"
        Me.gexJobPrice.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.gexJobPrice.Size = New System.Drawing.Size(282, 557)
        Me.gexJobPrice.TabIndex = 0
        '
        'upnClientRecord
        '
        Me.upnClientRecord.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.upnClientRecord.InnerContainer = Me.uiPanel0Container
        Me.upnClientRecord.Location = New System.Drawing.Point(3, 28)
        Me.upnClientRecord.Name = "upnClientRecord"
        Me.upnClientRecord.Size = New System.Drawing.Size(390, 581)
        Me.upnClientRecord.TabIndex = 4
        Me.upnClientRecord.Text = "Client Record"
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.gexClients)
        Me.uiPanel0Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(388, 557)
        Me.uiPanel0Container.TabIndex = 0
        '
        'gexClients
        '
        Me.gexClients.AllowColumnDrag = False
        Me.gexClients.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.gexClients.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.gexClients.CardCaptionFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.gexClients.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.gexClients.CardColumnHeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.None
        Me.gexClients.CardColumnHeaderFormatStyle.BackColorGradient = System.Drawing.Color.LightGray
        Me.gexClients.CardColumnHeaderFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Vertical
        Me.gexClients.CardSpacing = 5
        Me.gexClients.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.ColumnsOnly
        Me.gexClients.CardWidth = 361
        Me.gexClients.CenterSingleCard = False
        Me.gexClients.ColumnAutoResize = True
        Me.gexClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexClients.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.MoveToNextCell
        Me.gexClients.ExpandableCards = False
        Me.gexClients.FilterMode = Janus.Windows.GridEX.FilterMode.Excel2007
        gexClients_Layout_0.IsCurrentLayout = True
        gexClients_Layout_0.Key = "Base"
        gexClients_Layout_0.LayoutString = resources.GetString("gexClients_Layout_0.LayoutString")
        Me.gexClients.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {gexClients_Layout_0})
        Me.gexClients.Location = New System.Drawing.Point(0, 0)
        Me.gexClients.Name = "gexClients"
        Me.gexClients.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.gexClients.ScrollBarWidth = 17
        Me.gexClients.Size = New System.Drawing.Size(388, 557)
        Me.gexClients.TabIndex = 1
        Me.gexClients.View = Janus.Windows.GridEX.View.CardView
        '
        'frmClientCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 612)
        Me.Controls.Add(Me.upnClientRecord)
        Me.Controls.Add(Me.upnSpecialPricing)
        Me.Controls.Add(Me.tsJobRecord)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmClientCard"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.tsJobRecord.ResumeLayout(False)
        Me.tsJobRecord.PerformLayout()
        CType(Me.upmClientCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upnSpecialPricing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnSpecialPricing.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        CType(Me.gexJobPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upnClientRecord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.upnClientRecord.ResumeLayout(False)
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.gexClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsJobRecord As System.Windows.Forms.ToolStrip
    Friend WithEvents tslClientCardView As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents upmClientCard As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents upnClientRecord As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents upnSpecialPricing As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents gexClients As Janus.Windows.GridEX.GridEX
    Friend WithEvents gexJobPrice As Janus.Windows.GridEX.GridEX
    Friend WithEvents tsbShowPricing As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
End Class
