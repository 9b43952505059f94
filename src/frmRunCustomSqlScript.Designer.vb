<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRunCustomSqlScript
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
        Me.tlpInputBox = New System.Windows.Forms.TableLayoutPanel()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.grpEditCustomSql = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpEditCustomSQLScript = New System.Windows.Forms.TableLayoutPanel()
        Me.dataFiles = New System.Windows.Forms.DataGridView()
        Me.Database = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SQLText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblCreatedFor = New System.Windows.Forms.Label()
        Me.txtCreatedFor = New System.Windows.Forms.TextBox()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.grpRunCustomSql = New Janus.Windows.EditControls.UIGroupBox()
        Me.txtFileContents = New System.Windows.Forms.TextBox()
        Me.btnSaveAs = New System.Windows.Forms.Button()
        Me.btnAddNew = New System.Windows.Forms.Button()
        Me.lblF2Show = New System.Windows.Forms.Label()
        Me.lblF2Hide = New System.Windows.Forms.Label()
        Me.tlpInputBox.SuspendLayout()
        CType(Me.grpEditCustomSql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEditCustomSql.SuspendLayout()
        Me.tlpEditCustomSQLScript.SuspendLayout()
        CType(Me.dataFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRunCustomSql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRunCustomSql.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpInputBox
        '
        Me.tlpInputBox.AutoSize = True
        Me.tlpInputBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpInputBox.ColumnCount = 4
        Me.tlpInputBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInputBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpInputBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpInputBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpInputBox.Controls.Add(Me.lblF2Hide, 0, 3)
        Me.tlpInputBox.Controls.Add(Me.btnLoad, 1, 3)
        Me.tlpInputBox.Controls.Add(Me.grpEditCustomSql, 0, 2)
        Me.tlpInputBox.Controls.Add(Me.btnRun, 1, 1)
        Me.tlpInputBox.Controls.Add(Me.btnClose, 3, 1)
        Me.tlpInputBox.Controls.Add(Me.btnSelect, 1, 1)
        Me.tlpInputBox.Controls.Add(Me.grpRunCustomSql, 0, 0)
        Me.tlpInputBox.Controls.Add(Me.btnSaveAs, 3, 3)
        Me.tlpInputBox.Controls.Add(Me.btnAddNew, 2, 3)
        Me.tlpInputBox.Controls.Add(Me.lblF2Show, 0, 1)
        Me.tlpInputBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInputBox.Location = New System.Drawing.Point(0, 0)
        Me.tlpInputBox.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpInputBox.Name = "tlpInputBox"
        Me.tlpInputBox.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpInputBox.RowCount = 4
        Me.tlpInputBox.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInputBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInputBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInputBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInputBox.Size = New System.Drawing.Size(584, 362)
        Me.tlpInputBox.TabIndex = 2
        '
        'btnLoad
        '
        Me.btnLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoad.Location = New System.Drawing.Point(339, 331)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 7
        Me.btnLoad.Text = "Load..."
        Me.btnLoad.UseVisualStyleBackColor = True
        Me.btnLoad.Visible = False
        '
        'grpEditCustomSql
        '
        Me.tlpInputBox.SetColumnSpan(Me.grpEditCustomSql, 4)
        Me.grpEditCustomSql.Controls.Add(Me.tlpEditCustomSQLScript)
        Me.grpEditCustomSql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpEditCustomSql.Image = My.Resources.Resources.table_gear
        Me.grpEditCustomSql.Location = New System.Drawing.Point(8, 175)
        Me.grpEditCustomSql.Name = "grpEditCustomSql"
        Me.grpEditCustomSql.Size = New System.Drawing.Size(568, 150)
        Me.grpEditCustomSql.TabIndex = 6
        Me.grpEditCustomSql.Text = "Edit Custom SQL Script"
        Me.grpEditCustomSql.Visible = False
        '
        'tlpEditCustomSQLScript
        '
        Me.tlpEditCustomSQLScript.ColumnCount = 2
        Me.tlpEditCustomSQLScript.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpEditCustomSQLScript.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpEditCustomSQLScript.Controls.Add(Me.dataFiles, 0, 1)
        Me.tlpEditCustomSQLScript.Controls.Add(Me.lblCreatedFor, 0, 0)
        Me.tlpEditCustomSQLScript.Controls.Add(Me.txtCreatedFor, 1, 0)
        Me.tlpEditCustomSQLScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpEditCustomSQLScript.Location = New System.Drawing.Point(3, 19)
        Me.tlpEditCustomSQLScript.Name = "tlpEditCustomSQLScript"
        Me.tlpEditCustomSQLScript.Padding = New System.Windows.Forms.Padding(10, 0, 5, 5)
        Me.tlpEditCustomSQLScript.RowCount = 2
        Me.tlpEditCustomSQLScript.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpEditCustomSQLScript.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpEditCustomSQLScript.Size = New System.Drawing.Size(562, 128)
        Me.tlpEditCustomSQLScript.TabIndex = 0
        '
        'dataFiles
        '
        Me.dataFiles.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dataFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataFiles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Database, Me.SQLText})
        Me.tlpEditCustomSQLScript.SetColumnSpan(Me.dataFiles, 2)
        Me.dataFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dataFiles.Location = New System.Drawing.Point(13, 32)
        Me.dataFiles.Name = "dataFiles"
        Me.dataFiles.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dataFiles.Size = New System.Drawing.Size(541, 88)
        Me.dataFiles.TabIndex = 5
        '
        'Database
        '
        Me.Database.DataPropertyName = "Database"
        Me.Database.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.Database.FillWeight = 25.0!
        Me.Database.HeaderText = "Database"
        Me.Database.Items.AddRange(New Object() {"ZenveraLib", "Dispatcher"})
        Me.Database.Name = "Database"
        Me.Database.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Database.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'SQLText
        '
        Me.SQLText.DataPropertyName = "SQLText"
        Me.SQLText.HeaderText = "SQL Text"
        Me.SQLText.Name = "SQLText"
        '
        'lblCreatedFor
        '
        Me.lblCreatedFor.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCreatedFor.AutoSize = True
        Me.lblCreatedFor.Location = New System.Drawing.Point(13, 7)
        Me.lblCreatedFor.Name = "lblCreatedFor"
        Me.lblCreatedFor.Size = New System.Drawing.Size(68, 15)
        Me.lblCreatedFor.TabIndex = 0
        Me.lblCreatedFor.Text = "Created For"
        '
        'txtCreatedFor
        '
        Me.txtCreatedFor.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCreatedFor.Location = New System.Drawing.Point(87, 3)
        Me.txtCreatedFor.Name = "txtCreatedFor"
        Me.txtCreatedFor.Size = New System.Drawing.Size(467, 23)
        Me.txtCreatedFor.TabIndex = 2
        '
        'btnRun
        '
        Me.btnRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRun.Location = New System.Drawing.Point(339, 146)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(75, 23)
        Me.btnRun.TabIndex = 2
        Me.btnRun.Text = "Run"
        Me.btnRun.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(501, 146)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(420, 146)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 1
        Me.btnSelect.Text = "Select..."
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'grpRunCustomSql
        '
        Me.tlpInputBox.SetColumnSpan(Me.grpRunCustomSql, 4)
        Me.grpRunCustomSql.Controls.Add(Me.txtFileContents)
        Me.grpRunCustomSql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpRunCustomSql.Image = My.Resources.Resources.table_gear
        Me.grpRunCustomSql.Location = New System.Drawing.Point(8, 8)
        Me.grpRunCustomSql.Name = "grpRunCustomSql"
        Me.grpRunCustomSql.Size = New System.Drawing.Size(568, 132)
        Me.grpRunCustomSql.TabIndex = 2
        Me.grpRunCustomSql.Text = "Run Custom SQL Script"
        '
        'txtFileContents
        '
        Me.txtFileContents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFileContents.Enabled = False
        Me.txtFileContents.Location = New System.Drawing.Point(3, 19)
        Me.txtFileContents.Multiline = True
        Me.txtFileContents.Name = "txtFileContents"
        Me.txtFileContents.Size = New System.Drawing.Size(562, 110)
        Me.txtFileContents.TabIndex = 0
        '
        'btnSaveAs
        '
        Me.btnSaveAs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveAs.Location = New System.Drawing.Point(501, 331)
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveAs.TabIndex = 3
        Me.btnSaveAs.Text = "Save As..."
        Me.btnSaveAs.UseVisualStyleBackColor = True
        Me.btnSaveAs.Visible = False
        '
        'btnAddNew
        '
        Me.btnAddNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddNew.Location = New System.Drawing.Point(420, 331)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNew.TabIndex = 5
        Me.btnAddNew.Text = "Add New"
        Me.btnAddNew.UseVisualStyleBackColor = True
        Me.btnAddNew.Visible = False
        '
        'lblF2Show
        '
        Me.lblF2Show.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblF2Show.AutoSize = True
        Me.lblF2Show.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF2Show.ForeColor = System.Drawing.Color.Gray
        Me.lblF2Show.Location = New System.Drawing.Point(8, 157)
        Me.lblF2Show.Name = "lblF2Show"
        Me.lblF2Show.Size = New System.Drawing.Size(172, 15)
        Me.lblF2Show.TabIndex = 8
        Me.lblF2Show.Text = "F2 Show Edit Custom SQL Script"
        '
        'lblF2Hide
        '
        Me.lblF2Hide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblF2Hide.AutoSize = True
        Me.lblF2Hide.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF2Hide.ForeColor = System.Drawing.Color.Gray
        Me.lblF2Hide.Location = New System.Drawing.Point(8, 342)
        Me.lblF2Hide.Name = "lblF2Hide"
        Me.lblF2Hide.Size = New System.Drawing.Size(169, 15)
        Me.lblF2Hide.TabIndex = 9
        Me.lblF2Hide.Text = "F2 Hide Edit Custom SQL Script"
        Me.lblF2Hide.Visible = False
        '
        'frmRunCustomSqlScript
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpInputBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmRunCustomSqlScript"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dispatchGate"
        Me.tlpInputBox.ResumeLayout(False)
        Me.tlpInputBox.PerformLayout()
        CType(Me.grpEditCustomSql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEditCustomSql.ResumeLayout(False)
        Me.tlpEditCustomSQLScript.ResumeLayout(False)
        Me.tlpEditCustomSQLScript.PerformLayout()
        CType(Me.dataFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpRunCustomSql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRunCustomSql.ResumeLayout(False)
        Me.grpRunCustomSql.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpInputBox As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grpRunCustomSql As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnRun As System.Windows.Forms.Button
    Friend WithEvents txtFileContents As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveAs As System.Windows.Forms.Button
    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents grpEditCustomSql As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpEditCustomSQLScript As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCreatedFor As System.Windows.Forms.Label
    Friend WithEvents txtCreatedFor As System.Windows.Forms.TextBox
    Friend WithEvents dataFiles As System.Windows.Forms.DataGridView
    Friend WithEvents Database As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents SQLText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblF2Show As System.Windows.Forms.Label
    Friend WithEvents lblF2Hide As System.Windows.Forms.Label
End Class
