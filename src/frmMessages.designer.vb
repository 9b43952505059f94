<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessages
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
        Dim gexSentGrid_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessages))
        Dim gexSendCard_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim gexReceivedGrid_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim gexReceivedCard_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.tlpMessages = New System.Windows.Forms.TableLayoutPanel
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.tcMessages = New System.Windows.Forms.TabControl
        Me.tabSent = New System.Windows.Forms.TabPage
        Me.grpSent = New Janus.Windows.EditControls.UIGroupBox
        Me.tlpSent = New System.Windows.Forms.TableLayoutPanel
        Me.gexSentGrid = New Janus.Windows.GridEX.GridEX
        Me.grpSend = New Janus.Windows.EditControls.UIGroupBox
        Me.tlpSend = New System.Windows.Forms.TableLayoutPanel
        Me.chkBroadcastGroup = New System.Windows.Forms.CheckBox
        Me.btnSend = New System.Windows.Forms.Button
        Me.gexSendCard = New Janus.Windows.GridEX.GridEX
        Me.btnCancel = New System.Windows.Forms.Button
        Me.cboVehicles = New System.Windows.Forms.ComboBox
        Me.cboBroadcastGroup = New System.Windows.Forms.ComboBox
        Me.chkVehicles = New System.Windows.Forms.CheckBox
        Me.lblCharCount = New System.Windows.Forms.Label
        Me.tabReceived = New System.Windows.Forms.TabPage
        Me.grpReceived = New Janus.Windows.EditControls.UIGroupBox
        Me.tlpReceived = New System.Windows.Forms.TableLayoutPanel
        Me.gexReceivedGrid = New Janus.Windows.GridEX.GridEX
        Me.gexReceivedCard = New Janus.Windows.GridEX.GridEX
        Me.btnReply = New System.Windows.Forms.Button
        Me.tlpMessages.SuspendLayout()
        Me.tcMessages.SuspendLayout()
        Me.tabSent.SuspendLayout()
        CType(Me.grpSent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSent.SuspendLayout()
        Me.tlpSent.SuspendLayout()
        CType(Me.gexSentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSend.SuspendLayout()
        Me.tlpSend.SuspendLayout()
        CType(Me.gexSendCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReceived.SuspendLayout()
        CType(Me.grpReceived, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReceived.SuspendLayout()
        Me.tlpReceived.SuspendLayout()
        CType(Me.gexReceivedGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gexReceivedCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMessages
        '
        Me.tlpMessages.AutoSize = True
        Me.tlpMessages.ColumnCount = 2
        Me.tlpMessages.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMessages.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpMessages.Controls.Add(Me.btnClose, 1, 1)
        Me.tlpMessages.Controls.Add(Me.btnRefresh, 0, 1)
        Me.tlpMessages.Controls.Add(Me.tcMessages, 0, 0)
        Me.tlpMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMessages.Location = New System.Drawing.Point(0, 0)
        Me.tlpMessages.Name = "tlpMessages"
        Me.tlpMessages.RowCount = 2
        Me.tlpMessages.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMessages.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpMessages.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMessages.Size = New System.Drawing.Size(634, 342)
        Me.tlpMessages.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(556, 316)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(475, 316)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'tcMessages
        '
        Me.tlpMessages.SetColumnSpan(Me.tcMessages, 2)
        Me.tcMessages.Controls.Add(Me.tabSent)
        Me.tcMessages.Controls.Add(Me.tabReceived)
        Me.tcMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcMessages.ItemSize = New System.Drawing.Size(80, 24)
        Me.tcMessages.Location = New System.Drawing.Point(3, 3)
        Me.tcMessages.Name = "tcMessages"
        Me.tcMessages.Padding = New System.Drawing.Point(0, 0)
        Me.tcMessages.SelectedIndex = 0
        Me.tcMessages.Size = New System.Drawing.Size(628, 307)
        Me.tcMessages.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tcMessages.TabIndex = 2
        '
        'tabSent
        '
        Me.tabSent.Controls.Add(Me.grpSent)
        Me.tabSent.Location = New System.Drawing.Point(4, 28)
        Me.tabSent.Name = "tabSent"
        Me.tabSent.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSent.Size = New System.Drawing.Size(620, 275)
        Me.tabSent.TabIndex = 0
        Me.tabSent.Text = "Sent"
        Me.tabSent.UseVisualStyleBackColor = True
        '
        'grpSent
        '
        Me.grpSent.Controls.Add(Me.tlpSent)
        Me.grpSent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSent.Image = My.Resources.Resources.email_add
        Me.grpSent.Location = New System.Drawing.Point(3, 3)
        Me.grpSent.Name = "grpSent"
        Me.grpSent.Size = New System.Drawing.Size(614, 269)
        Me.grpSent.TabIndex = 0
        Me.grpSent.Text = "Sent Messages"
        '
        'tlpSent
        '
        Me.tlpSent.AutoSize = True
        Me.tlpSent.ColumnCount = 2
        Me.tlpSent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpSent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpSent.Controls.Add(Me.gexSentGrid, 0, 0)
        Me.tlpSent.Controls.Add(Me.grpSend, 1, 0)
        Me.tlpSent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSent.Location = New System.Drawing.Point(3, 19)
        Me.tlpSent.Name = "tlpSent"
        Me.tlpSent.RowCount = 1
        Me.tlpSent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 248.0!))
        Me.tlpSent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 248.0!))
        Me.tlpSent.Size = New System.Drawing.Size(608, 247)
        Me.tlpSent.TabIndex = 1
        '
        'gexSentGrid
        '
        Me.gexSentGrid.AllowColumnDrag = False
        Me.gexSentGrid.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexSentGrid.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexSentGrid.AutomaticSort = False
        Me.gexSentGrid.ColumnAutoResize = True
        Me.gexSentGrid.DefaultFilterRowComparison = Janus.Windows.GridEX.FilterConditionOperator.Contains
        gexSentGrid_DesignTimeLayout.LayoutString = resources.GetString("gexSentGrid_DesignTimeLayout.LayoutString")
        Me.gexSentGrid.DesignTimeLayout = gexSentGrid_DesignTimeLayout
        Me.gexSentGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexSentGrid.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.gexSentGrid.GroupByBoxVisible = False
        Me.gexSentGrid.Hierarchical = True
        Me.gexSentGrid.Location = New System.Drawing.Point(3, 3)
        Me.gexSentGrid.Name = "gexSentGrid"
        Me.gexSentGrid.RecordNavigator = True
        Me.gexSentGrid.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexSentGrid.Size = New System.Drawing.Size(298, 241)
        Me.gexSentGrid.TabIndex = 0
        '
        'grpSend
        '
        Me.grpSend.Controls.Add(Me.tlpSend)
        Me.grpSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSend.Image = My.Resources.Resources.email_edit
        Me.grpSend.Location = New System.Drawing.Point(307, 3)
        Me.grpSend.Name = "grpSend"
        Me.grpSend.Size = New System.Drawing.Size(298, 241)
        Me.grpSend.TabIndex = 3
        Me.grpSend.Text = "Send New Message"
        '
        'tlpSend
        '
        Me.tlpSend.AutoSize = True
        Me.tlpSend.ColumnCount = 3
        Me.tlpSend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpSend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpSend.Controls.Add(Me.chkBroadcastGroup, 0, 1)
        Me.tlpSend.Controls.Add(Me.btnSend, 2, 3)
        Me.tlpSend.Controls.Add(Me.gexSendCard, 0, 2)
        Me.tlpSend.Controls.Add(Me.btnCancel, 1, 3)
        Me.tlpSend.Controls.Add(Me.cboVehicles, 1, 0)
        Me.tlpSend.Controls.Add(Me.cboBroadcastGroup, 1, 1)
        Me.tlpSend.Controls.Add(Me.chkVehicles, 0, 0)
        Me.tlpSend.Controls.Add(Me.lblCharCount, 0, 3)
        Me.tlpSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSend.Location = New System.Drawing.Point(3, 19)
        Me.tlpSend.Name = "tlpSend"
        Me.tlpSend.RowCount = 4
        Me.tlpSend.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpSend.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpSend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSend.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpSend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSend.Size = New System.Drawing.Size(292, 219)
        Me.tlpSend.TabIndex = 0
        '
        'chkBroadcastGroup
        '
        Me.chkBroadcastGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkBroadcastGroup.AutoSize = True
        Me.chkBroadcastGroup.Location = New System.Drawing.Point(3, 34)
        Me.chkBroadcastGroup.Name = "chkBroadcastGroup"
        Me.chkBroadcastGroup.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.chkBroadcastGroup.Size = New System.Drawing.Size(124, 19)
        Me.chkBroadcastGroup.TabIndex = 8
        Me.chkBroadcastGroup.Text = "Broadcast Group"
        Me.chkBroadcastGroup.UseVisualStyleBackColor = True
        '
        'btnSend
        '
        Me.btnSend.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnSend.Location = New System.Drawing.Point(214, 193)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(75, 23)
        Me.btnSend.TabIndex = 2
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'gexSendCard
        '
        Me.gexSendCard.AllowColumnDrag = False
        Me.gexSendCard.CardCaptionFormatStyle.FontItalic = Janus.Windows.GridEX.TriState.True
        Me.gexSendCard.CardCaptionPrefix = "Enter Message Details"
        Me.gexSendCard.CardSpacing = 5
        Me.gexSendCard.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.None
        Me.gexSendCard.CardWidth = 272
        Me.gexSendCard.CenterSingleCard = False
        Me.tlpSend.SetColumnSpan(Me.gexSendCard, 3)
        gexSendCard_DesignTimeLayout.LayoutString = resources.GetString("gexSendCard_DesignTimeLayout.LayoutString")
        Me.gexSendCard.DesignTimeLayout = gexSendCard_DesignTimeLayout
        Me.gexSendCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexSendCard.ExpandableCards = False
        Me.gexSendCard.Hierarchical = True
        Me.gexSendCard.Location = New System.Drawing.Point(3, 61)
        Me.gexSendCard.Name = "gexSendCard"
        Me.gexSendCard.Size = New System.Drawing.Size(286, 126)
        Me.gexSendCard.TabIndex = 1
        Me.gexSendCard.View = Janus.Windows.GridEX.View.CardView
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.Location = New System.Drawing.Point(133, 193)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cboVehicles
        '
        Me.cboVehicles.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpSend.SetColumnSpan(Me.cboVehicles, 2)
        Me.cboVehicles.Enabled = False
        Me.cboVehicles.FormattingEnabled = True
        Me.cboVehicles.Location = New System.Drawing.Point(133, 3)
        Me.cboVehicles.Name = "cboVehicles"
        Me.cboVehicles.Size = New System.Drawing.Size(121, 23)
        Me.cboVehicles.TabIndex = 5
        '
        'cboBroadcastGroup
        '
        Me.cboBroadcastGroup.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpSend.SetColumnSpan(Me.cboBroadcastGroup, 2)
        Me.cboBroadcastGroup.Enabled = False
        Me.cboBroadcastGroup.FormattingEnabled = True
        Me.cboBroadcastGroup.Location = New System.Drawing.Point(133, 32)
        Me.cboBroadcastGroup.Name = "cboBroadcastGroup"
        Me.cboBroadcastGroup.Size = New System.Drawing.Size(121, 23)
        Me.cboBroadcastGroup.TabIndex = 6
        '
        'chkVehicles
        '
        Me.chkVehicles.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkVehicles.AutoSize = True
        Me.chkVehicles.Location = New System.Drawing.Point(3, 5)
        Me.chkVehicles.Name = "chkVehicles"
        Me.chkVehicles.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.chkVehicles.Size = New System.Drawing.Size(124, 19)
        Me.chkVehicles.TabIndex = 7
        Me.chkVehicles.Text = "Vehicle"
        Me.chkVehicles.UseVisualStyleBackColor = True
        '
        'lblCharCount
        '
        Me.lblCharCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCharCount.AutoSize = True
        Me.lblCharCount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCharCount.ForeColor = System.Drawing.Color.DimGray
        Me.lblCharCount.Location = New System.Drawing.Point(3, 197)
        Me.lblCharCount.Name = "lblCharCount"
        Me.lblCharCount.Size = New System.Drawing.Size(124, 15)
        Me.lblCharCount.TabIndex = 3
        Me.lblCharCount.Text = "[0 chars]"
        '
        'tabReceived
        '
        Me.tabReceived.Controls.Add(Me.grpReceived)
        Me.tabReceived.Location = New System.Drawing.Point(4, 28)
        Me.tabReceived.Name = "tabReceived"
        Me.tabReceived.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReceived.Size = New System.Drawing.Size(620, 275)
        Me.tabReceived.TabIndex = 1
        Me.tabReceived.Text = "Received"
        Me.tabReceived.UseVisualStyleBackColor = True
        '
        'grpReceived
        '
        Me.grpReceived.Controls.Add(Me.tlpReceived)
        Me.grpReceived.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpReceived.Image = My.Resources.Resources.email_open
        Me.grpReceived.Location = New System.Drawing.Point(3, 3)
        Me.grpReceived.Name = "grpReceived"
        Me.grpReceived.Size = New System.Drawing.Size(614, 269)
        Me.grpReceived.TabIndex = 0
        Me.grpReceived.Text = "Received Messages"
        '
        'tlpReceived
        '
        Me.tlpReceived.AutoSize = True
        Me.tlpReceived.ColumnCount = 2
        Me.tlpReceived.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpReceived.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpReceived.Controls.Add(Me.gexReceivedGrid, 0, 0)
        Me.tlpReceived.Controls.Add(Me.gexReceivedCard, 1, 0)
        Me.tlpReceived.Controls.Add(Me.btnReply, 1, 1)
        Me.tlpReceived.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpReceived.Location = New System.Drawing.Point(3, 19)
        Me.tlpReceived.Name = "tlpReceived"
        Me.tlpReceived.RowCount = 2
        Me.tlpReceived.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpReceived.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpReceived.Size = New System.Drawing.Size(608, 247)
        Me.tlpReceived.TabIndex = 0
        '
        'gexReceivedGrid
        '
        Me.gexReceivedGrid.AllowColumnDrag = False
        Me.gexReceivedGrid.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexReceivedGrid.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexReceivedGrid.AutomaticSort = False
        Me.gexReceivedGrid.ColumnAutoResize = True
        Me.gexReceivedGrid.DefaultFilterRowComparison = Janus.Windows.GridEX.FilterConditionOperator.Contains
        gexReceivedGrid_DesignTimeLayout.LayoutString = resources.GetString("gexReceivedGrid_DesignTimeLayout.LayoutString")
        Me.gexReceivedGrid.DesignTimeLayout = gexReceivedGrid_DesignTimeLayout
        Me.gexReceivedGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexReceivedGrid.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.gexReceivedGrid.GroupByBoxVisible = False
        Me.gexReceivedGrid.Hierarchical = True
        Me.gexReceivedGrid.Location = New System.Drawing.Point(3, 3)
        Me.gexReceivedGrid.Name = "gexReceivedGrid"
        Me.gexReceivedGrid.RecordNavigator = True
        Me.gexReceivedGrid.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.tlpReceived.SetRowSpan(Me.gexReceivedGrid, 2)
        Me.gexReceivedGrid.Size = New System.Drawing.Size(298, 241)
        Me.gexReceivedGrid.TabIndex = 0
        '
        'gexReceivedCard
        '
        Me.gexReceivedCard.AllowColumnDrag = False
        Me.gexReceivedCard.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexReceivedCard.CardCaptionFormatStyle.FontItalic = Janus.Windows.GridEX.TriState.True
        Me.gexReceivedCard.CardCaptionPrefix = "Message ID"
        Me.gexReceivedCard.CardSpacing = 5
        Me.gexReceivedCard.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.None
        Me.gexReceivedCard.CardWidth = 284
        Me.gexReceivedCard.CenterSingleCard = False
        gexReceivedCard_DesignTimeLayout.LayoutString = resources.GetString("gexReceivedCard_DesignTimeLayout.LayoutString")
        Me.gexReceivedCard.DesignTimeLayout = gexReceivedCard_DesignTimeLayout
        Me.gexReceivedCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexReceivedCard.ExpandableCards = False
        Me.gexReceivedCard.Hierarchical = True
        Me.gexReceivedCard.Location = New System.Drawing.Point(307, 3)
        Me.gexReceivedCard.Name = "gexReceivedCard"
        Me.gexReceivedCard.Size = New System.Drawing.Size(298, 212)
        Me.gexReceivedCard.TabIndex = 1
        Me.gexReceivedCard.View = Janus.Windows.GridEX.View.CardView
        '
        'btnReply
        '
        Me.btnReply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReply.Location = New System.Drawing.Point(530, 221)
        Me.btnReply.Name = "btnReply"
        Me.btnReply.Size = New System.Drawing.Size(75, 23)
        Me.btnReply.TabIndex = 2
        Me.btnReply.Text = "Reply"
        Me.btnReply.UseVisualStyleBackColor = True
        '
        'frmMessages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(634, 342)
        Me.Controls.Add(Me.tlpMessages)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMessages"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Messages"
        Me.tlpMessages.ResumeLayout(False)
        Me.tcMessages.ResumeLayout(False)
        Me.tabSent.ResumeLayout(False)
        CType(Me.grpSent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSent.ResumeLayout(False)
        Me.grpSent.PerformLayout()
        Me.tlpSent.ResumeLayout(False)
        CType(Me.gexSentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSend.ResumeLayout(False)
        Me.grpSend.PerformLayout()
        Me.tlpSend.ResumeLayout(False)
        Me.tlpSend.PerformLayout()
        CType(Me.gexSendCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReceived.ResumeLayout(False)
        CType(Me.grpReceived, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReceived.ResumeLayout(False)
        Me.grpReceived.PerformLayout()
        Me.tlpReceived.ResumeLayout(False)
        CType(Me.gexReceivedGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gexReceivedCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpMessages As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents tcMessages As System.Windows.Forms.TabControl
    Friend WithEvents tabSent As System.Windows.Forms.TabPage
    Friend WithEvents tabReceived As System.Windows.Forms.TabPage
    Friend WithEvents grpSent As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents grpReceived As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpReceived As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gexReceivedGrid As Janus.Windows.GridEX.GridEX
    Friend WithEvents gexReceivedCard As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnReply As System.Windows.Forms.Button
    Friend WithEvents tlpSent As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gexSentGrid As Janus.Windows.GridEX.GridEX
    Friend WithEvents gexSendCard As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents grpSend As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpSend As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCharCount As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cboVehicles As System.Windows.Forms.ComboBox
    Friend WithEvents cboBroadcastGroup As System.Windows.Forms.ComboBox
    Friend WithEvents chkBroadcastGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkVehicles As System.Windows.Forms.CheckBox
End Class
