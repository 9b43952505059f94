<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoBox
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
        Me.btnTwo = New System.Windows.Forms.Button()
        Me.btnOne = New System.Windows.Forms.Button()
        Me.tlpInfoBox = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlInfoBox = New System.Windows.Forms.Panel()
        Me.grpInfoBox = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.tlpInfoBox.SuspendLayout()
        Me.pnlInfoBox.SuspendLayout()
        CType(Me.grpInfoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInfoBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTwo
        '
        Me.btnTwo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTwo.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnTwo.Location = New System.Drawing.Point(320, 61)
        Me.btnTwo.Name = "btnTwo"
        Me.btnTwo.Size = New System.Drawing.Size(75, 23)
        Me.btnTwo.TabIndex = 1
        Me.btnTwo.Text = "OK"
        Me.btnTwo.UseVisualStyleBackColor = True
        '
        'btnOne
        '
        Me.btnOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOne.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOne.Location = New System.Drawing.Point(401, 61)
        Me.btnOne.Name = "btnOne"
        Me.btnOne.Size = New System.Drawing.Size(75, 23)
        Me.btnOne.TabIndex = 0
        Me.btnOne.Text = "Cancel"
        Me.btnOne.UseVisualStyleBackColor = True
        '
        'tlpInfoBox
        '
        Me.tlpInfoBox.AutoSize = True
        Me.tlpInfoBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpInfoBox.ColumnCount = 2
        Me.tlpInfoBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInfoBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpInfoBox.Controls.Add(Me.btnOne, 1, 1)
        Me.tlpInfoBox.Controls.Add(Me.btnTwo, 0, 1)
        Me.tlpInfoBox.Controls.Add(Me.pnlInfoBox, 0, 0)
        Me.tlpInfoBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInfoBox.Location = New System.Drawing.Point(0, 0)
        Me.tlpInfoBox.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpInfoBox.Name = "tlpInfoBox"
        Me.tlpInfoBox.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpInfoBox.RowCount = 2
        Me.tlpInfoBox.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInfoBox.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInfoBox.Size = New System.Drawing.Size(484, 92)
        Me.tlpInfoBox.TabIndex = 0
        '
        'pnlInfoBox
        '
        Me.pnlInfoBox.BackColor = System.Drawing.Color.White
        Me.tlpInfoBox.SetColumnSpan(Me.pnlInfoBox, 2)
        Me.pnlInfoBox.Controls.Add(Me.grpInfoBox)
        Me.pnlInfoBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInfoBox.Location = New System.Drawing.Point(5, 5)
        Me.pnlInfoBox.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlInfoBox.Name = "pnlInfoBox"
        Me.pnlInfoBox.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlInfoBox.Size = New System.Drawing.Size(474, 53)
        Me.pnlInfoBox.TabIndex = 3
        '
        'grpInfoBox
        '
        Me.grpInfoBox.BackColor = System.Drawing.Color.Transparent
        Me.grpInfoBox.Controls.Add(Me.lblMessage)
        Me.grpInfoBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpInfoBox.Image = My.Resources.Resources.information
        Me.grpInfoBox.Location = New System.Drawing.Point(5, 5)
        Me.grpInfoBox.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.grpInfoBox.Name = "grpInfoBox"
        Me.grpInfoBox.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.grpInfoBox.Size = New System.Drawing.Size(464, 43)
        Me.grpInfoBox.TabIndex = 0
        Me.grpInfoBox.Text = "Title"
        '
        'lblMessage
        '
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(13, 19)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(438, 21)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Text = "...message text goes here"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmInfoBox
        '
        Me.AcceptButton = Me.btnTwo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnOne
        Me.ClientSize = New System.Drawing.Size(484, 92)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpInfoBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmInfoBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dispatchGate"
        Me.tlpInfoBox.ResumeLayout(False)
        Me.pnlInfoBox.ResumeLayout(False)
        CType(Me.grpInfoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInfoBox.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpInfoBox As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOne As System.Windows.Forms.Button
    Friend WithEvents btnTwo As System.Windows.Forms.Button
    Friend WithEvents grpInfoBox As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents pnlInfoBox As System.Windows.Forms.Panel
End Class
