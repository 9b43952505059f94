<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGridCustomLabels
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
        Dim gexCustomLabels_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGridCustomLabels))
        Me.tlpCustomLabels = New System.Windows.Forms.TableLayoutPanel()
        Me.grpCustomLabels = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpGridCustomLabels = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCustomLabelsInfo = New System.Windows.Forms.Label()
        Me.gexCustomLabels = New Janus.Windows.GridEX.GridEX()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tlpCustomLabels.SuspendLayout()
        CType(Me.grpCustomLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCustomLabels.SuspendLayout()
        Me.tlpGridCustomLabels.SuspendLayout()
        CType(Me.gexCustomLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpCustomLabels
        '
        Me.tlpCustomLabels.AutoSize = True
        Me.tlpCustomLabels.ColumnCount = 2
        Me.tlpCustomLabels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCustomLabels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpCustomLabels.Controls.Add(Me.grpCustomLabels, 0, 0)
        Me.tlpCustomLabels.Controls.Add(Me.btnClose, 1, 1)
        Me.tlpCustomLabels.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCustomLabels.Location = New System.Drawing.Point(0, 0)
        Me.tlpCustomLabels.Name = "tlpCustomLabels"
        Me.tlpCustomLabels.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpCustomLabels.RowCount = 2
        Me.tlpCustomLabels.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCustomLabels.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCustomLabels.Size = New System.Drawing.Size(434, 562)
        Me.tlpCustomLabels.TabIndex = 0
        '
        'grpCustomLabels
        '
        Me.tlpCustomLabels.SetColumnSpan(Me.grpCustomLabels, 2)
        Me.grpCustomLabels.Controls.Add(Me.tlpGridCustomLabels)
        Me.grpCustomLabels.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCustomLabels.Image = My.Resources.Resources.table_gear
        Me.grpCustomLabels.Location = New System.Drawing.Point(8, 8)
        Me.grpCustomLabels.Name = "grpCustomLabels"
        Me.grpCustomLabels.Padding = New System.Windows.Forms.Padding(3)
        Me.grpCustomLabels.Size = New System.Drawing.Size(418, 517)
        Me.grpCustomLabels.TabIndex = 7
        Me.grpCustomLabels.Text = "Job Field's Custom Labels"
        '
        'tlpGridCustomLabels
        '
        Me.tlpGridCustomLabels.ColumnCount = 1
        Me.tlpGridCustomLabels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGridCustomLabels.Controls.Add(Me.lblCustomLabelsInfo, 0, 0)
        Me.tlpGridCustomLabels.Controls.Add(Me.gexCustomLabels, 0, 1)
        Me.tlpGridCustomLabels.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGridCustomLabels.Location = New System.Drawing.Point(6, 22)
        Me.tlpGridCustomLabels.Name = "tlpGridCustomLabels"
        Me.tlpGridCustomLabels.RowCount = 2
        Me.tlpGridCustomLabels.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGridCustomLabels.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGridCustomLabels.Size = New System.Drawing.Size(406, 489)
        Me.tlpGridCustomLabels.TabIndex = 3
        '
        'lblCustomLabelsInfo
        '
        Me.lblCustomLabelsInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCustomLabelsInfo.AutoSize = True
        Me.lblCustomLabelsInfo.Location = New System.Drawing.Point(3, 0)
        Me.lblCustomLabelsInfo.Name = "lblCustomLabelsInfo"
        Me.lblCustomLabelsInfo.Padding = New System.Windows.Forms.Padding(5, 5, 0, 5)
        Me.lblCustomLabelsInfo.Size = New System.Drawing.Size(400, 55)
        Me.lblCustomLabelsInfo.TabIndex = 2
        Me.lblCustomLabelsInfo.Text = "Enter a Custom Label for those fields that require a different name to be display" & _
    "ed from that of the default display name. All grids displaying the field will be " & _
    "updated."
        Me.lblCustomLabelsInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gexCustomLabels
        '
        Me.gexCustomLabels.ColumnAutoResize = True
        gexCustomLabels_DesignTimeLayout.LayoutString = resources.GetString("gexCustomLabels_DesignTimeLayout.LayoutString")
        Me.gexCustomLabels.DesignTimeLayout = gexCustomLabels_DesignTimeLayout
        Me.gexCustomLabels.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexCustomLabels.GroupByBoxVisible = False
        Me.gexCustomLabels.Location = New System.Drawing.Point(3, 58)
        Me.gexCustomLabels.Name = "gexCustomLabels"
        Me.gexCustomLabels.Size = New System.Drawing.Size(400, 428)
        Me.gexCustomLabels.TabIndex = 1
        Me.gexCustomLabels.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnClose.Location = New System.Drawing.Point(351, 531)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmGridCustomLabels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(434, 562)
        Me.Controls.Add(Me.tlpCustomLabels)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGridCustomLabels"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Grid Custom Labels"
        Me.tlpCustomLabels.ResumeLayout(False)
        CType(Me.grpCustomLabels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCustomLabels.ResumeLayout(False)
        Me.tlpGridCustomLabels.ResumeLayout(False)
        Me.tlpGridCustomLabels.PerformLayout()
        CType(Me.gexCustomLabels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents tlpCustomLabels As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpCustomLabels As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpGridCustomLabels As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCustomLabelsInfo As System.Windows.Forms.Label
    Friend WithEvents gexCustomLabels As Janus.Windows.GridEX.GridEX
End Class
