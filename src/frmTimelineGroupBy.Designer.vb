<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimelineGroupBy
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
        Me.tlpGroupBy = New System.Windows.Forms.TableLayoutPanel()
        Me.grpGroup4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpGroup4 = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoAscending4 = New System.Windows.Forms.RadioButton()
        Me.rdoDescending4 = New System.Windows.Forms.RadioButton()
        Me.cboGroupByField4 = New System.Windows.Forms.ComboBox()
        Me.grpGroup3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpGroup3 = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoAscending3 = New System.Windows.Forms.RadioButton()
        Me.rdoDescending3 = New System.Windows.Forms.RadioButton()
        Me.cboGroupByField3 = New System.Windows.Forms.ComboBox()
        Me.grpGroup2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpGroup2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoAscending2 = New System.Windows.Forms.RadioButton()
        Me.rdoDescending2 = New System.Windows.Forms.RadioButton()
        Me.cboGroupByField2 = New System.Windows.Forms.ComboBox()
        Me.btnDefault = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.grpGroup1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpGroup1 = New System.Windows.Forms.TableLayoutPanel()
        Me.rdoAscending1 = New System.Windows.Forms.RadioButton()
        Me.rdoDescending1 = New System.Windows.Forms.RadioButton()
        Me.cboGroupByField1 = New System.Windows.Forms.ComboBox()
        Me.tlpGroupBy.SuspendLayout()
        CType(Me.grpGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGroup4.SuspendLayout()
        Me.tlpGroup4.SuspendLayout()
        CType(Me.grpGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGroup3.SuspendLayout()
        Me.tlpGroup3.SuspendLayout()
        CType(Me.grpGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGroup2.SuspendLayout()
        Me.tlpGroup2.SuspendLayout()
        CType(Me.grpGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGroup1.SuspendLayout()
        Me.tlpGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpGroupBy
        '
        Me.tlpGroupBy.ColumnCount = 3
        Me.tlpGroupBy.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGroupBy.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGroupBy.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGroupBy.Controls.Add(Me.grpGroup4, 0, 3)
        Me.tlpGroupBy.Controls.Add(Me.grpGroup3, 0, 2)
        Me.tlpGroupBy.Controls.Add(Me.grpGroup2, 0, 1)
        Me.tlpGroupBy.Controls.Add(Me.btnDefault, 2, 4)
        Me.tlpGroupBy.Controls.Add(Me.btnCancel, 1, 4)
        Me.tlpGroupBy.Controls.Add(Me.btnOK, 0, 4)
        Me.tlpGroupBy.Controls.Add(Me.grpGroup1, 0, 0)
        Me.tlpGroupBy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGroupBy.Location = New System.Drawing.Point(0, 0)
        Me.tlpGroupBy.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpGroupBy.Name = "tlpGroupBy"
        Me.tlpGroupBy.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpGroupBy.RowCount = 5
        Me.tlpGroupBy.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroupBy.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroupBy.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroupBy.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroupBy.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroupBy.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpGroupBy.Size = New System.Drawing.Size(375, 397)
        Me.tlpGroupBy.TabIndex = 0
        '
        'grpGroup4
        '
        Me.tlpGroupBy.SetColumnSpan(Me.grpGroup4, 3)
        Me.grpGroup4.Controls.Add(Me.tlpGroup4)
        Me.grpGroup4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGroup4.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.bullet_toggle_plus
        Me.grpGroup4.Location = New System.Drawing.Point(8, 272)
        Me.grpGroup4.Name = "grpGroup4"
        Me.grpGroup4.Size = New System.Drawing.Size(359, 82)
        Me.grpGroup4.TabIndex = 6
        Me.grpGroup4.Text = "Then by"
        '
        'tlpGroup4
        '
        Me.tlpGroup4.AutoSize = True
        Me.tlpGroup4.ColumnCount = 2
        Me.tlpGroup4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGroup4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGroup4.Controls.Add(Me.rdoAscending4, 1, 0)
        Me.tlpGroup4.Controls.Add(Me.rdoDescending4, 1, 1)
        Me.tlpGroup4.Controls.Add(Me.cboGroupByField4, 0, 0)
        Me.tlpGroup4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGroup4.Location = New System.Drawing.Point(3, 19)
        Me.tlpGroup4.Name = "tlpGroup4"
        Me.tlpGroup4.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpGroup4.RowCount = 2
        Me.tlpGroup4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroup4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroup4.Size = New System.Drawing.Size(353, 60)
        Me.tlpGroup4.TabIndex = 0
        '
        'rdoAscending4
        '
        Me.rdoAscending4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAscending4.AutoSize = True
        Me.rdoAscending4.Location = New System.Drawing.Point(258, 8)
        Me.rdoAscending4.Name = "rdoAscending4"
        Me.rdoAscending4.Size = New System.Drawing.Size(87, 19)
        Me.rdoAscending4.TabIndex = 0
        Me.rdoAscending4.TabStop = True
        Me.rdoAscending4.Text = "Ascending"
        Me.rdoAscending4.UseVisualStyleBackColor = True
        '
        'rdoDescending4
        '
        Me.rdoDescending4.AutoSize = True
        Me.rdoDescending4.Location = New System.Drawing.Point(258, 33)
        Me.rdoDescending4.Name = "rdoDescending4"
        Me.rdoDescending4.Size = New System.Drawing.Size(87, 19)
        Me.rdoDescending4.TabIndex = 1
        Me.rdoDescending4.TabStop = True
        Me.rdoDescending4.Text = "Descending"
        Me.rdoDescending4.UseVisualStyleBackColor = True
        '
        'cboGroupByField4
        '
        Me.cboGroupByField4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboGroupByField4.FormattingEnabled = True
        Me.cboGroupByField4.Location = New System.Drawing.Point(15, 18)
        Me.cboGroupByField4.Margin = New System.Windows.Forms.Padding(10)
        Me.cboGroupByField4.Name = "cboGroupByField4"
        Me.tlpGroup4.SetRowSpan(Me.cboGroupByField4, 2)
        Me.cboGroupByField4.Size = New System.Drawing.Size(230, 23)
        Me.cboGroupByField4.TabIndex = 2
        '
        'grpGroup3
        '
        Me.tlpGroupBy.SetColumnSpan(Me.grpGroup3, 3)
        Me.grpGroup3.Controls.Add(Me.tlpGroup3)
        Me.grpGroup3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGroup3.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.bullet_toggle_plus
        Me.grpGroup3.Location = New System.Drawing.Point(8, 184)
        Me.grpGroup3.Name = "grpGroup3"
        Me.grpGroup3.Size = New System.Drawing.Size(359, 82)
        Me.grpGroup3.TabIndex = 5
        Me.grpGroup3.Text = "Then by"
        '
        'tlpGroup3
        '
        Me.tlpGroup3.AutoSize = True
        Me.tlpGroup3.ColumnCount = 2
        Me.tlpGroup3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGroup3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGroup3.Controls.Add(Me.rdoAscending3, 1, 0)
        Me.tlpGroup3.Controls.Add(Me.rdoDescending3, 1, 1)
        Me.tlpGroup3.Controls.Add(Me.cboGroupByField3, 0, 0)
        Me.tlpGroup3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGroup3.Location = New System.Drawing.Point(3, 19)
        Me.tlpGroup3.Name = "tlpGroup3"
        Me.tlpGroup3.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpGroup3.RowCount = 2
        Me.tlpGroup3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroup3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroup3.Size = New System.Drawing.Size(353, 60)
        Me.tlpGroup3.TabIndex = 0
        '
        'rdoAscending3
        '
        Me.rdoAscending3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAscending3.AutoSize = True
        Me.rdoAscending3.Location = New System.Drawing.Point(258, 8)
        Me.rdoAscending3.Name = "rdoAscending3"
        Me.rdoAscending3.Size = New System.Drawing.Size(87, 19)
        Me.rdoAscending3.TabIndex = 0
        Me.rdoAscending3.TabStop = True
        Me.rdoAscending3.Text = "Ascending"
        Me.rdoAscending3.UseVisualStyleBackColor = True
        '
        'rdoDescending3
        '
        Me.rdoDescending3.AutoSize = True
        Me.rdoDescending3.Location = New System.Drawing.Point(258, 33)
        Me.rdoDescending3.Name = "rdoDescending3"
        Me.rdoDescending3.Size = New System.Drawing.Size(87, 19)
        Me.rdoDescending3.TabIndex = 1
        Me.rdoDescending3.TabStop = True
        Me.rdoDescending3.Text = "Descending"
        Me.rdoDescending3.UseVisualStyleBackColor = True
        '
        'cboGroupByField3
        '
        Me.cboGroupByField3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboGroupByField3.FormattingEnabled = True
        Me.cboGroupByField3.Location = New System.Drawing.Point(15, 18)
        Me.cboGroupByField3.Margin = New System.Windows.Forms.Padding(10)
        Me.cboGroupByField3.Name = "cboGroupByField3"
        Me.tlpGroup3.SetRowSpan(Me.cboGroupByField3, 2)
        Me.cboGroupByField3.Size = New System.Drawing.Size(230, 23)
        Me.cboGroupByField3.TabIndex = 2
        '
        'grpGroup2
        '
        Me.tlpGroupBy.SetColumnSpan(Me.grpGroup2, 3)
        Me.grpGroup2.Controls.Add(Me.tlpGroup2)
        Me.grpGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGroup2.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.bullet_toggle_plus
        Me.grpGroup2.Location = New System.Drawing.Point(8, 96)
        Me.grpGroup2.Name = "grpGroup2"
        Me.grpGroup2.Size = New System.Drawing.Size(359, 82)
        Me.grpGroup2.TabIndex = 4
        Me.grpGroup2.Text = "Then by"
        '
        'tlpGroup2
        '
        Me.tlpGroup2.AutoSize = True
        Me.tlpGroup2.ColumnCount = 2
        Me.tlpGroup2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGroup2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGroup2.Controls.Add(Me.rdoAscending2, 1, 0)
        Me.tlpGroup2.Controls.Add(Me.rdoDescending2, 1, 1)
        Me.tlpGroup2.Controls.Add(Me.cboGroupByField2, 0, 0)
        Me.tlpGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGroup2.Location = New System.Drawing.Point(3, 19)
        Me.tlpGroup2.Name = "tlpGroup2"
        Me.tlpGroup2.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpGroup2.RowCount = 2
        Me.tlpGroup2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroup2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroup2.Size = New System.Drawing.Size(353, 60)
        Me.tlpGroup2.TabIndex = 0
        '
        'rdoAscending2
        '
        Me.rdoAscending2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAscending2.AutoSize = True
        Me.rdoAscending2.Location = New System.Drawing.Point(258, 8)
        Me.rdoAscending2.Name = "rdoAscending2"
        Me.rdoAscending2.Size = New System.Drawing.Size(87, 19)
        Me.rdoAscending2.TabIndex = 0
        Me.rdoAscending2.TabStop = True
        Me.rdoAscending2.Text = "Ascending"
        Me.rdoAscending2.UseVisualStyleBackColor = True
        '
        'rdoDescending2
        '
        Me.rdoDescending2.AutoSize = True
        Me.rdoDescending2.Location = New System.Drawing.Point(258, 33)
        Me.rdoDescending2.Name = "rdoDescending2"
        Me.rdoDescending2.Size = New System.Drawing.Size(87, 19)
        Me.rdoDescending2.TabIndex = 1
        Me.rdoDescending2.TabStop = True
        Me.rdoDescending2.Text = "Descending"
        Me.rdoDescending2.UseVisualStyleBackColor = True
        '
        'cboGroupByField2
        '
        Me.cboGroupByField2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboGroupByField2.FormattingEnabled = True
        Me.cboGroupByField2.Location = New System.Drawing.Point(15, 18)
        Me.cboGroupByField2.Margin = New System.Windows.Forms.Padding(10)
        Me.cboGroupByField2.Name = "cboGroupByField2"
        Me.tlpGroup2.SetRowSpan(Me.cboGroupByField2, 2)
        Me.cboGroupByField2.Size = New System.Drawing.Size(230, 23)
        Me.cboGroupByField2.TabIndex = 2
        '
        'btnDefault
        '
        Me.btnDefault.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnDefault.Location = New System.Drawing.Point(292, 363)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(75, 23)
        Me.btnDefault.TabIndex = 0
        Me.btnDefault.Text = "Default"
        Me.btnDefault.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(211, 363)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(130, 363)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'grpGroup1
        '
        Me.tlpGroupBy.SetColumnSpan(Me.grpGroup1, 3)
        Me.grpGroup1.Controls.Add(Me.tlpGroup1)
        Me.grpGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGroup1.Image = Global.Lorrinix.dispatchGate.My.Resources.Resources.bullet_toggle_plus
        Me.grpGroup1.Location = New System.Drawing.Point(8, 8)
        Me.grpGroup1.Name = "grpGroup1"
        Me.grpGroup1.Size = New System.Drawing.Size(359, 82)
        Me.grpGroup1.TabIndex = 3
        Me.grpGroup1.Text = "Group items by"
        '
        'tlpGroup1
        '
        Me.tlpGroup1.AutoSize = True
        Me.tlpGroup1.ColumnCount = 2
        Me.tlpGroup1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGroup1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpGroup1.Controls.Add(Me.rdoAscending1, 1, 0)
        Me.tlpGroup1.Controls.Add(Me.rdoDescending1, 1, 1)
        Me.tlpGroup1.Controls.Add(Me.cboGroupByField1, 0, 0)
        Me.tlpGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGroup1.Location = New System.Drawing.Point(3, 19)
        Me.tlpGroup1.Name = "tlpGroup1"
        Me.tlpGroup1.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpGroup1.RowCount = 2
        Me.tlpGroup1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroup1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpGroup1.Size = New System.Drawing.Size(353, 60)
        Me.tlpGroup1.TabIndex = 0
        '
        'rdoAscending1
        '
        Me.rdoAscending1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAscending1.AutoSize = True
        Me.rdoAscending1.Location = New System.Drawing.Point(258, 8)
        Me.rdoAscending1.Name = "rdoAscending1"
        Me.rdoAscending1.Size = New System.Drawing.Size(87, 19)
        Me.rdoAscending1.TabIndex = 0
        Me.rdoAscending1.TabStop = True
        Me.rdoAscending1.Text = "Ascending"
        Me.rdoAscending1.UseVisualStyleBackColor = True
        '
        'rdoDescending1
        '
        Me.rdoDescending1.AutoSize = True
        Me.rdoDescending1.Location = New System.Drawing.Point(258, 33)
        Me.rdoDescending1.Name = "rdoDescending1"
        Me.rdoDescending1.Size = New System.Drawing.Size(87, 19)
        Me.rdoDescending1.TabIndex = 1
        Me.rdoDescending1.TabStop = True
        Me.rdoDescending1.Text = "Descending"
        Me.rdoDescending1.UseVisualStyleBackColor = True
        '
        'cboGroupByField1
        '
        Me.cboGroupByField1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboGroupByField1.FormattingEnabled = True
        Me.cboGroupByField1.Location = New System.Drawing.Point(15, 19)
        Me.cboGroupByField1.Margin = New System.Windows.Forms.Padding(10)
        Me.cboGroupByField1.Name = "cboGroupByField1"
        Me.tlpGroup1.SetRowSpan(Me.cboGroupByField1, 2)
        Me.cboGroupByField1.Size = New System.Drawing.Size(230, 23)
        Me.cboGroupByField1.TabIndex = 2
        '
        'frmTimelineGroupBy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 397)
        Me.Controls.Add(Me.tlpGroupBy)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTimelineGroupBy"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Timeline Group By"
        Me.tlpGroupBy.ResumeLayout(False)
        CType(Me.grpGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGroup4.ResumeLayout(False)
        Me.grpGroup4.PerformLayout()
        Me.tlpGroup4.ResumeLayout(False)
        Me.tlpGroup4.PerformLayout()
        CType(Me.grpGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGroup3.ResumeLayout(False)
        Me.grpGroup3.PerformLayout()
        Me.tlpGroup3.ResumeLayout(False)
        Me.tlpGroup3.PerformLayout()
        CType(Me.grpGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGroup2.ResumeLayout(False)
        Me.grpGroup2.PerformLayout()
        Me.tlpGroup2.ResumeLayout(False)
        Me.tlpGroup2.PerformLayout()
        CType(Me.grpGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGroup1.ResumeLayout(False)
        Me.grpGroup1.PerformLayout()
        Me.tlpGroup1.ResumeLayout(False)
        Me.tlpGroup1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpGroupBy As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents grpGroup1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpGroup1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdoAscending1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDescending1 As System.Windows.Forms.RadioButton
    Friend WithEvents cboGroupByField1 As System.Windows.Forms.ComboBox
    Friend WithEvents grpGroup4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpGroup4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdoAscending4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDescending4 As System.Windows.Forms.RadioButton
    Friend WithEvents cboGroupByField4 As System.Windows.Forms.ComboBox
    Friend WithEvents grpGroup3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpGroup3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdoAscending3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDescending3 As System.Windows.Forms.RadioButton
    Friend WithEvents cboGroupByField3 As System.Windows.Forms.ComboBox
    Friend WithEvents grpGroup2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tlpGroup2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdoAscending2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDescending2 As System.Windows.Forms.RadioButton
    Friend WithEvents cboGroupByField2 As System.Windows.Forms.ComboBox
End Class
