<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportClients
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
        Dim gexClientFieldPositions_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExportClients))
        Me.tlpImportClients = New System.Windows.Forms.TableLayoutPanel
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.grpExportFieldPositions = New Janus.Windows.EditControls.UIGroupBox
        Me.tlpColumnPostions = New System.Windows.Forms.TableLayoutPanel
        Me.lblExportInfo = New System.Windows.Forms.Label
        Me.gexClientFieldPositions = New Janus.Windows.GridEX.GridEX
        Me.lblExportProgress = New System.Windows.Forms.Label
        Me.ttExportClients = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpImportClients.SuspendLayout()
        CType(Me.grpExportFieldPositions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpExportFieldPositions.SuspendLayout()
        Me.tlpColumnPostions.SuspendLayout()
        CType(Me.gexClientFieldPositions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpImportClients
        '
        Me.tlpImportClients.AutoSize = True
        Me.tlpImportClients.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpImportClients.ColumnCount = 4
        Me.tlpImportClients.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpImportClients.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpImportClients.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpImportClients.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpImportClients.Controls.Add(Me.btnClose, 3, 2)
        Me.tlpImportClients.Controls.Add(Me.btnExport, 2, 2)
        Me.tlpImportClients.Controls.Add(Me.btnReset, 0, 2)
        Me.tlpImportClients.Controls.Add(Me.grpExportFieldPositions, 0, 0)
        Me.tlpImportClients.Controls.Add(Me.lblExportProgress, 0, 1)
        Me.tlpImportClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpImportClients.Location = New System.Drawing.Point(0, 0)
        Me.tlpImportClients.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpImportClients.Name = "tlpImportClients"
        Me.tlpImportClients.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpImportClients.RowCount = 3
        Me.tlpImportClients.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpImportClients.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpImportClients.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpImportClients.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpImportClients.Size = New System.Drawing.Size(544, 599)
        Me.tlpImportClients.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(461, 567)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 24)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(380, 567)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 24)
        Me.btnExport.TabIndex = 1
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReset.Location = New System.Drawing.Point(8, 567)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 24)
        Me.btnReset.TabIndex = 2
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'grpExportFieldPositions
        '
        Me.tlpImportClients.SetColumnSpan(Me.grpExportFieldPositions, 4)
        Me.grpExportFieldPositions.Controls.Add(Me.tlpColumnPostions)
        Me.grpExportFieldPositions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpExportFieldPositions.Image = My.Resources.table_export
        Me.grpExportFieldPositions.Location = New System.Drawing.Point(8, 8)
        Me.grpExportFieldPositions.Name = "grpExportFieldPositions"
        Me.grpExportFieldPositions.Padding = New System.Windows.Forms.Padding(3)
        Me.grpExportFieldPositions.Size = New System.Drawing.Size(528, 528)
        Me.grpExportFieldPositions.TabIndex = 6
        Me.grpExportFieldPositions.Text = "Export Field Column Position"
        '
        'tlpColumnPostions
        '
        Me.tlpColumnPostions.ColumnCount = 1
        Me.tlpColumnPostions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumnPostions.Controls.Add(Me.lblExportInfo, 0, 0)
        Me.tlpColumnPostions.Controls.Add(Me.gexClientFieldPositions, 0, 1)
        Me.tlpColumnPostions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpColumnPostions.Location = New System.Drawing.Point(6, 22)
        Me.tlpColumnPostions.Name = "tlpColumnPostions"
        Me.tlpColumnPostions.RowCount = 2
        Me.tlpColumnPostions.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpColumnPostions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumnPostions.Size = New System.Drawing.Size(516, 500)
        Me.tlpColumnPostions.TabIndex = 3
        '
        'lblExportInfo
        '
        Me.lblExportInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExportInfo.AutoSize = True
        Me.lblExportInfo.Location = New System.Drawing.Point(3, 0)
        Me.lblExportInfo.Name = "lblExportInfo"
        Me.lblExportInfo.Padding = New System.Windows.Forms.Padding(5, 5, 0, 5)
        Me.lblExportInfo.Size = New System.Drawing.Size(510, 40)
        Me.lblExportInfo.TabIndex = 2
        Me.lblExportInfo.Text = "Enter the column position of the data for those fields that are to be exported. I" & _
            "f the Database Field Name has no data or is not required to be exported then ent" & _
            "er a 0."
        Me.lblExportInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gexClientFieldPositions
        '
        Me.gexClientFieldPositions.ColumnAutoResize = True
        gexClientFieldPositions_DesignTimeLayout.LayoutString = resources.GetString("gexClientFieldPositions_DesignTimeLayout.LayoutString")
        Me.gexClientFieldPositions.DesignTimeLayout = gexClientFieldPositions_DesignTimeLayout
        Me.gexClientFieldPositions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexClientFieldPositions.GroupByBoxVisible = False
        Me.gexClientFieldPositions.Location = New System.Drawing.Point(3, 43)
        Me.gexClientFieldPositions.Name = "gexClientFieldPositions"
        Me.gexClientFieldPositions.Size = New System.Drawing.Size(510, 454)
        Me.gexClientFieldPositions.TabIndex = 1
        Me.gexClientFieldPositions.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        '
        'lblExportProgress
        '
        Me.lblExportProgress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExportProgress.AutoSize = True
        Me.tlpImportClients.SetColumnSpan(Me.lblExportProgress, 4)
        Me.lblExportProgress.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExportProgress.Location = New System.Drawing.Point(8, 539)
        Me.lblExportProgress.Name = "lblExportProgress"
        Me.lblExportProgress.Padding = New System.Windows.Forms.Padding(10, 5, 5, 5)
        Me.lblExportProgress.Size = New System.Drawing.Size(528, 25)
        Me.lblExportProgress.TabIndex = 7
        Me.lblExportProgress.Visible = False
        '
        'frmExportClients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(544, 599)
        Me.Controls.Add(Me.tlpImportClients)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "frmExportClients"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export Clients"
        Me.tlpImportClients.ResumeLayout(False)
        Me.tlpImportClients.PerformLayout()
        CType(Me.grpExportFieldPositions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpExportFieldPositions.ResumeLayout(False)
        Me.tlpColumnPostions.ResumeLayout(False)
        Me.tlpColumnPostions.PerformLayout()
        CType(Me.gexClientFieldPositions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpImportClients As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents grpExportFieldPositions As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gexClientFieldPositions As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblExportInfo As System.Windows.Forms.Label
    Friend WithEvents lblExportProgress As System.Windows.Forms.Label
    Friend WithEvents tlpColumnPostions As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ttExportClients As System.Windows.Forms.ToolTip
End Class
