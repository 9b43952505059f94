<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGridColumnVisibility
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
        Dim gexColumnVisibility_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGridColumnVisibility))
        Me.tlpColumnVisibility = New System.Windows.Forms.TableLayoutPanel()
        Me.grpColumnVisibility = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpGridColumnVisibility = New System.Windows.Forms.TableLayoutPanel()
        Me.lblColumnVisibilityInfo = New System.Windows.Forms.Label()
        Me.gexColumnVisibility = New Janus.Windows.GridEX.GridEX()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tlpColumnVisibility.SuspendLayout()
        CType(Me.grpColumnVisibility, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpColumnVisibility.SuspendLayout()
        Me.tlpGridColumnVisibility.SuspendLayout()
        CType(Me.gexColumnVisibility, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpColumnVisibility
        '
        Me.tlpColumnVisibility.AutoSize = True
        Me.tlpColumnVisibility.ColumnCount = 2
        Me.tlpColumnVisibility.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumnVisibility.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpColumnVisibility.Controls.Add(Me.grpColumnVisibility, 0, 0)
        Me.tlpColumnVisibility.Controls.Add(Me.btnClose, 1, 1)
        Me.tlpColumnVisibility.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpColumnVisibility.Location = New System.Drawing.Point(0, 0)
        Me.tlpColumnVisibility.Name = "tlpColumnVisibility"
        Me.tlpColumnVisibility.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpColumnVisibility.RowCount = 2
        Me.tlpColumnVisibility.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumnVisibility.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpColumnVisibility.Size = New System.Drawing.Size(434, 562)
        Me.tlpColumnVisibility.TabIndex = 0
        '
        'grpColumnVisibility
        '
        Me.tlpColumnVisibility.SetColumnSpan(Me.grpColumnVisibility, 2)
        Me.grpColumnVisibility.Controls.Add(Me.tlpGridColumnVisibility)
        Me.grpColumnVisibility.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpColumnVisibility.Image = My.Resources.Resources.table_gear
        Me.grpColumnVisibility.Location = New System.Drawing.Point(8, 8)
        Me.grpColumnVisibility.Name = "grpColumnVisibility"
        Me.grpColumnVisibility.Padding = New System.Windows.Forms.Padding(3)
        Me.grpColumnVisibility.Size = New System.Drawing.Size(418, 517)
        Me.grpColumnVisibility.TabIndex = 7
        Me.grpColumnVisibility.Text = "Grid Column Visibility"
        '
        'tlpGridColumnVisibility
        '
        Me.tlpGridColumnVisibility.ColumnCount = 1
        Me.tlpGridColumnVisibility.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGridColumnVisibility.Controls.Add(Me.lblColumnVisibilityInfo, 0, 0)
        Me.tlpGridColumnVisibility.Controls.Add(Me.gexColumnVisibility, 0, 1)
        Me.tlpGridColumnVisibility.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGridColumnVisibility.Location = New System.Drawing.Point(6, 22)
        Me.tlpGridColumnVisibility.Name = "tlpGridColumnVisibility"
        Me.tlpGridColumnVisibility.RowCount = 2
        Me.tlpGridColumnVisibility.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGridColumnVisibility.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGridColumnVisibility.Size = New System.Drawing.Size(406, 489)
        Me.tlpGridColumnVisibility.TabIndex = 3
        '
        'lblColumnVisibilityInfo
        '
        Me.lblColumnVisibilityInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblColumnVisibilityInfo.AutoSize = True
        Me.lblColumnVisibilityInfo.Location = New System.Drawing.Point(3, 0)
        Me.lblColumnVisibilityInfo.Name = "lblColumnVisibilityInfo"
        Me.lblColumnVisibilityInfo.Padding = New System.Windows.Forms.Padding(5, 5, 0, 5)
        Me.lblColumnVisibilityInfo.Size = New System.Drawing.Size(400, 55)
        Me.lblColumnVisibilityInfo.TabIndex = 2
        Me.lblColumnVisibilityInfo.Text = "Select the fields to be displayed in the grid by checking the Show check box. Pos" & _
            "itioning of the columns can be completed on the grid by dragging the columns."
        Me.lblColumnVisibilityInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gexColumnVisibility
        '
        Me.gexColumnVisibility.ColumnAutoResize = True
        gexColumnVisibility_DesignTimeLayout.LayoutString = resources.GetString("gexColumnVisibility_DesignTimeLayout.LayoutString")
        Me.gexColumnVisibility.DesignTimeLayout = gexColumnVisibility_DesignTimeLayout
        Me.gexColumnVisibility.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexColumnVisibility.GroupByBoxVisible = False
        Me.gexColumnVisibility.Location = New System.Drawing.Point(3, 58)
        Me.gexColumnVisibility.Name = "gexColumnVisibility"
        Me.gexColumnVisibility.Size = New System.Drawing.Size(400, 428)
        Me.gexColumnVisibility.TabIndex = 1
        Me.gexColumnVisibility.UpdateMode = Janus.Windows.GridEX.UpdateMode.RowUpdate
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
        'frmGridColumnVisibility
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(434, 562)
        Me.Controls.Add(Me.tlpColumnVisibility)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGridColumnVisibility"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Grid Column Visibility"
        Me.tlpColumnVisibility.ResumeLayout(False)
        CType(Me.grpColumnVisibility, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpColumnVisibility.ResumeLayout(False)
        Me.tlpGridColumnVisibility.ResumeLayout(False)
        Me.tlpGridColumnVisibility.PerformLayout()
        CType(Me.gexColumnVisibility, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpColumnVisibility As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpColumnVisibility As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpGridColumnVisibility As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblColumnVisibilityInfo As System.Windows.Forms.Label
    Friend WithEvents gexColumnVisibility As Janus.Windows.GridEX.GridEX
End Class
