<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGridColumnPosition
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
        Dim gexColumnPosition_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGridColumnPosition))
        Me.tlpColumnPosition = New System.Windows.Forms.TableLayoutPanel()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpColumnPosition = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpGridColumnPosition = New System.Windows.Forms.TableLayoutPanel()
        Me.lblColumnPositionInfo = New System.Windows.Forms.Label()
        Me.gexColumnPosition = New Janus.Windows.GridEX.GridEX()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.tlpColumnPosition.SuspendLayout()
        CType(Me.grpColumnPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpColumnPosition.SuspendLayout()
        Me.tlpGridColumnPosition.SuspendLayout()
        CType(Me.gexColumnPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpColumnPosition
        '
        Me.tlpColumnPosition.AutoSize = True
        Me.tlpColumnPosition.ColumnCount = 3
        Me.tlpColumnPosition.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpColumnPosition.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumnPosition.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpColumnPosition.Controls.Add(Me.btnView, 0, 1)
        Me.tlpColumnPosition.Controls.Add(Me.btnClose, 1, 1)
        Me.tlpColumnPosition.Controls.Add(Me.grpColumnPosition, 0, 0)
        Me.tlpColumnPosition.Controls.Add(Me.btnCancel, 2, 1)
        Me.tlpColumnPosition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpColumnPosition.Location = New System.Drawing.Point(0, 0)
        Me.tlpColumnPosition.Name = "tlpColumnPosition"
        Me.tlpColumnPosition.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpColumnPosition.RowCount = 2
        Me.tlpColumnPosition.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumnPosition.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpColumnPosition.Size = New System.Drawing.Size(784, 362)
        Me.tlpColumnPosition.TabIndex = 0
        '
        'btnView
        '
        Me.btnView.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnView.Location = New System.Drawing.Point(8, 331)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 9
        Me.btnView.Text = "Card View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnClose.Location = New System.Drawing.Point(620, 331)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpColumnPosition
        '
        Me.tlpColumnPosition.SetColumnSpan(Me.grpColumnPosition, 3)
        Me.grpColumnPosition.Controls.Add(Me.tlpGridColumnPosition)
        Me.grpColumnPosition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpColumnPosition.Image = My.Resources.Resources.table_gear
        Me.grpColumnPosition.Location = New System.Drawing.Point(8, 8)
        Me.grpColumnPosition.Name = "grpColumnPosition"
        Me.grpColumnPosition.Padding = New System.Windows.Forms.Padding(3)
        Me.grpColumnPosition.Size = New System.Drawing.Size(768, 317)
        Me.grpColumnPosition.TabIndex = 7
        Me.grpColumnPosition.Text = "Grid Column Position"
        '
        'tlpGridColumnPosition
        '
        Me.tlpGridColumnPosition.ColumnCount = 1
        Me.tlpGridColumnPosition.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGridColumnPosition.Controls.Add(Me.lblColumnPositionInfo, 0, 0)
        Me.tlpGridColumnPosition.Controls.Add(Me.gexColumnPosition, 0, 1)
        Me.tlpGridColumnPosition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGridColumnPosition.Location = New System.Drawing.Point(6, 22)
        Me.tlpGridColumnPosition.Name = "tlpGridColumnPosition"
        Me.tlpGridColumnPosition.RowCount = 2
        Me.tlpGridColumnPosition.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGridColumnPosition.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGridColumnPosition.Size = New System.Drawing.Size(756, 289)
        Me.tlpGridColumnPosition.TabIndex = 3
        '
        'lblColumnPositionInfo
        '
        Me.lblColumnPositionInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblColumnPositionInfo.AutoSize = True
        Me.lblColumnPositionInfo.Location = New System.Drawing.Point(3, 0)
        Me.lblColumnPositionInfo.Name = "lblColumnPositionInfo"
        Me.lblColumnPositionInfo.Padding = New System.Windows.Forms.Padding(5, 5, 0, 5)
        Me.lblColumnPositionInfo.Size = New System.Drawing.Size(750, 40)
        Me.lblColumnPositionInfo.TabIndex = 2
        Me.lblColumnPositionInfo.Text = "Select the column headers to drag the column into the required position. Click an" & _
    "d drag the right edge of the column header to set the required width of the colu" & _
    "mn. Changes will be saved on Close."
        Me.lblColumnPositionInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gexColumnPosition
        '
        Me.gexColumnPosition.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.gexColumnPosition.CardColumnHeaderFormatStyle.BackColorGradient = System.Drawing.Color.LightGray
        Me.gexColumnPosition.CardColumnHeaderFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Central
        Me.gexColumnPosition.CardViewGridlines = Janus.Windows.GridEX.CardViewGridlines.Horizontal
        Me.gexColumnPosition.CenterSingleCard = False
        gexColumnPosition_DesignTimeLayout.LayoutString = resources.GetString("gexColumnPosition_DesignTimeLayout.LayoutString")
        Me.gexColumnPosition.DesignTimeLayout = gexColumnPosition_DesignTimeLayout
        Me.gexColumnPosition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexColumnPosition.ExpandableCards = False
        Me.gexColumnPosition.GroupByBoxVisible = False
        Me.gexColumnPosition.Location = New System.Drawing.Point(3, 43)
        Me.gexColumnPosition.Name = "gexColumnPosition"
        Me.gexColumnPosition.Size = New System.Drawing.Size(750, 243)
        Me.gexColumnPosition.TabIndex = 1
        Me.gexColumnPosition.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.Location = New System.Drawing.Point(701, 331)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmGridColumnPosition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(784, 362)
        Me.Controls.Add(Me.tlpColumnPosition)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGridColumnPosition"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Grid Column Position"
        Me.tlpColumnPosition.ResumeLayout(False)
        CType(Me.grpColumnPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpColumnPosition.ResumeLayout(False)
        Me.tlpGridColumnPosition.ResumeLayout(False)
        Me.tlpGridColumnPosition.PerformLayout()
        CType(Me.gexColumnPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpColumnPosition As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpColumnPosition As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpGridColumnPosition As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblColumnPositionInfo As System.Windows.Forms.Label
    Friend WithEvents gexColumnPosition As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
End Class
