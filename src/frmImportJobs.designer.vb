<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportJobs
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
        Dim gexJobFieldPositions_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportJobs))
        Me.tlpImportClients = New System.Windows.Forms.TableLayoutPanel
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.grpSelectJobFile = New Janus.Windows.EditControls.UIGroupBox
        Me.btnFileSelect = New System.Windows.Forms.Button
        Me.lblImportFile = New System.Windows.Forms.Label
        Me.txtImportFileFullName = New System.Windows.Forms.TextBox
        Me.grpImportFilePreview = New Janus.Windows.EditControls.UIGroupBox
        Me.gexJobFilePreview = New Janus.Windows.GridEX.GridEX
        Me.grpImportFieldPositions = New Janus.Windows.EditControls.UIGroupBox
        Me.lblImportInfo = New System.Windows.Forms.Label
        Me.gexJobFieldPositions = New Janus.Windows.GridEX.GridEX
        Me.chkIgnoreHeaderRow = New System.Windows.Forms.CheckBox
        Me.lblImportProgress = New System.Windows.Forms.Label
        Me.tlpImportClients.SuspendLayout()
        CType(Me.grpSelectJobFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSelectJobFile.SuspendLayout()
        CType(Me.grpImportFilePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpImportFilePreview.SuspendLayout()
        CType(Me.gexJobFilePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpImportFieldPositions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpImportFieldPositions.SuspendLayout()
        CType(Me.gexJobFieldPositions, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tlpImportClients.Controls.Add(Me.btnClose, 3, 3)
        Me.tlpImportClients.Controls.Add(Me.btnImport, 2, 3)
        Me.tlpImportClients.Controls.Add(Me.btnReset, 0, 3)
        Me.tlpImportClients.Controls.Add(Me.grpSelectJobFile, 0, 0)
        Me.tlpImportClients.Controls.Add(Me.grpImportFilePreview, 0, 1)
        Me.tlpImportClients.Controls.Add(Me.grpImportFieldPositions, 0, 2)
        Me.tlpImportClients.Controls.Add(Me.lblImportProgress, 1, 3)
        Me.tlpImportClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpImportClients.Location = New System.Drawing.Point(0, 0)
        Me.tlpImportClients.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpImportClients.Name = "tlpImportClients"
        Me.tlpImportClients.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpImportClients.RowCount = 4
        Me.tlpImportClients.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpImportClients.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpImportClients.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpImportClients.RowStyles.Add(New System.Windows.Forms.RowStyle)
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
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Enabled = False
        Me.btnImport.Location = New System.Drawing.Point(380, 567)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(75, 24)
        Me.btnImport.TabIndex = 1
        Me.btnImport.Text = "Import"
        Me.btnImport.UseVisualStyleBackColor = True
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
        'grpSelectJobFile
        '
        Me.tlpImportClients.SetColumnSpan(Me.grpSelectJobFile, 4)
        Me.grpSelectJobFile.Controls.Add(Me.btnFileSelect)
        Me.grpSelectJobFile.Controls.Add(Me.lblImportFile)
        Me.grpSelectJobFile.Controls.Add(Me.txtImportFileFullName)
        Me.grpSelectJobFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSelectJobFile.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.application_form_add
        Me.grpSelectJobFile.Location = New System.Drawing.Point(8, 8)
        Me.grpSelectJobFile.Name = "grpSelectJobFile"
        Me.grpSelectJobFile.Padding = New System.Windows.Forms.Padding(3)
        Me.grpSelectJobFile.Size = New System.Drawing.Size(528, 55)
        Me.grpSelectJobFile.TabIndex = 4
        Me.grpSelectJobFile.Text = "Select Job File"
        '
        'btnFileSelect
        '
        Me.btnFileSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileSelect.BackColor = System.Drawing.Color.White
        Me.btnFileSelect.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnFileSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFileSelect.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.folder
        Me.btnFileSelect.Location = New System.Drawing.Point(474, 22)
        Me.btnFileSelect.Name = "btnFileSelect"
        Me.btnFileSelect.Size = New System.Drawing.Size(35, 23)
        Me.btnFileSelect.TabIndex = 3
        Me.btnFileSelect.UseVisualStyleBackColor = False
        '
        'lblImportFile
        '
        Me.lblImportFile.AutoSize = True
        Me.lblImportFile.Location = New System.Drawing.Point(9, 28)
        Me.lblImportFile.Name = "lblImportFile"
        Me.lblImportFile.Size = New System.Drawing.Size(64, 15)
        Me.lblImportFile.TabIndex = 2
        Me.lblImportFile.Text = "Import File"
        '
        'txtImportFileFullName
        '
        Me.txtImportFileFullName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtImportFileFullName.BackColor = System.Drawing.SystemColors.Control
        Me.txtImportFileFullName.Enabled = False
        Me.txtImportFileFullName.Location = New System.Drawing.Point(76, 22)
        Me.txtImportFileFullName.Name = "txtImportFileFullName"
        Me.txtImportFileFullName.Size = New System.Drawing.Size(433, 23)
        Me.txtImportFileFullName.TabIndex = 0
        '
        'grpImportFilePreview
        '
        Me.tlpImportClients.SetColumnSpan(Me.grpImportFilePreview, 4)
        Me.grpImportFilePreview.Controls.Add(Me.gexJobFilePreview)
        Me.grpImportFilePreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpImportFilePreview.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.file_extension_txt
        Me.grpImportFilePreview.Location = New System.Drawing.Point(8, 69)
        Me.grpImportFilePreview.Name = "grpImportFilePreview"
        Me.grpImportFilePreview.Padding = New System.Windows.Forms.Padding(3)
        Me.grpImportFilePreview.Size = New System.Drawing.Size(528, 140)
        Me.grpImportFilePreview.TabIndex = 5
        Me.grpImportFilePreview.Text = "Import File Preview"
        '
        'gexJobFilePreview
        '
        Me.gexJobFilePreview.AllowColumnDrag = False
        Me.gexJobFilePreview.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gexJobFilePreview.AutomaticSort = False
        Me.gexJobFilePreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gexJobFilePreview.GroupByBoxVisible = False
        Me.gexJobFilePreview.Location = New System.Drawing.Point(6, 22)
        Me.gexJobFilePreview.Name = "gexJobFilePreview"
        Me.gexJobFilePreview.Size = New System.Drawing.Size(516, 112)
        Me.gexJobFilePreview.TabIndex = 0
        '
        'grpImportFieldPositions
        '
        Me.tlpImportClients.SetColumnSpan(Me.grpImportFieldPositions, 4)
        Me.grpImportFieldPositions.Controls.Add(Me.lblImportInfo)
        Me.grpImportFieldPositions.Controls.Add(Me.gexJobFieldPositions)
        Me.grpImportFieldPositions.Controls.Add(Me.chkIgnoreHeaderRow)
        Me.grpImportFieldPositions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpImportFieldPositions.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.table_import
        Me.grpImportFieldPositions.Location = New System.Drawing.Point(8, 215)
        Me.grpImportFieldPositions.Name = "grpImportFieldPositions"
        Me.grpImportFieldPositions.Padding = New System.Windows.Forms.Padding(3)
        Me.grpImportFieldPositions.Size = New System.Drawing.Size(528, 346)
        Me.grpImportFieldPositions.TabIndex = 6
        Me.grpImportFieldPositions.Text = "Import Field Column Position"
        '
        'lblImportInfo
        '
        Me.lblImportInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblImportInfo.Location = New System.Drawing.Point(9, 22)
        Me.lblImportInfo.Name = "lblImportInfo"
        Me.lblImportInfo.Size = New System.Drawing.Size(510, 37)
        Me.lblImportInfo.TabIndex = 2
        Me.lblImportInfo.Text = "Enter the column position of the data in the import file for those fields that are" & _
            " to be imported." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the Database Field Name has no data and nothing is" & _
            " to be imported then enter a 0."
        Me.lblImportInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gexJobFieldPositions
        '
        Me.gexJobFieldPositions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gexJobFieldPositions.ColumnAutoResize = True
        gexJobFieldPositions_DesignTimeLayout.LayoutString = resources.GetString("gexJobFieldPositions_DesignTimeLayout.LayoutString")
        Me.gexJobFieldPositions.DesignTimeLayout = gexJobFieldPositions_DesignTimeLayout
        Me.gexJobFieldPositions.GroupByBoxVisible = False
        Me.gexJobFieldPositions.Location = New System.Drawing.Point(6, 87)
        Me.gexJobFieldPositions.Name = "gexJobFieldPositions"
        Me.gexJobFieldPositions.Size = New System.Drawing.Size(516, 253)
        Me.gexJobFieldPositions.TabIndex = 1
        Me.gexJobFieldPositions.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        '
        'chkIgnoreHeaderRow
        '
        Me.chkIgnoreHeaderRow.AutoSize = True
        Me.chkIgnoreHeaderRow.Location = New System.Drawing.Point(12, 62)
        Me.chkIgnoreHeaderRow.Name = "chkIgnoreHeaderRow"
        Me.chkIgnoreHeaderRow.Size = New System.Drawing.Size(127, 19)
        Me.chkIgnoreHeaderRow.TabIndex = 1
        Me.chkIgnoreHeaderRow.Text = "Ignore Header Row"
        Me.chkIgnoreHeaderRow.UseVisualStyleBackColor = True
        '
        'lblImportProgress
        '
        Me.lblImportProgress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblImportProgress.AutoSize = True
        Me.lblImportProgress.Location = New System.Drawing.Point(89, 571)
        Me.lblImportProgress.Name = "lblImportProgress"
        Me.lblImportProgress.Padding = New System.Windows.Forms.Padding(0, 0, 0, 8)
        Me.lblImportProgress.Size = New System.Drawing.Size(0, 23)
        Me.lblImportProgress.TabIndex = 7
        '
        'frmImportJobs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(544, 599)
        Me.Controls.Add(Me.tlpImportClients)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "frmImportJobs"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import Jobs"
        Me.tlpImportClients.ResumeLayout(False)
        Me.tlpImportClients.PerformLayout()
        CType(Me.grpSelectJobFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSelectJobFile.ResumeLayout(False)
        Me.grpSelectJobFile.PerformLayout()
        CType(Me.grpImportFilePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpImportFilePreview.ResumeLayout(False)
        CType(Me.gexJobFilePreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpImportFieldPositions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpImportFieldPositions.ResumeLayout(False)
        Me.grpImportFieldPositions.PerformLayout()
        CType(Me.gexJobFieldPositions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpImportClients As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents grpSelectJobFile As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblImportFile As System.Windows.Forms.Label
    Friend WithEvents chkIgnoreHeaderRow As System.Windows.Forms.CheckBox
    Friend WithEvents txtImportFileFullName As System.Windows.Forms.TextBox
    Friend WithEvents grpImportFilePreview As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gexJobFilePreview As Janus.Windows.GridEX.GridEX
    Friend WithEvents grpImportFieldPositions As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnFileSelect As System.Windows.Forms.Button
    Friend WithEvents gexJobFieldPositions As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblImportInfo As System.Windows.Forms.Label
    Friend WithEvents lblImportProgress As System.Windows.Forms.Label
End Class
