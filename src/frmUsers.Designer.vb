<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsers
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
        Me.tlpUsers = New System.Windows.Forms.TableLayoutPanel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.ucUserSetup = New Lorrinix.dispatchGate.ucUsers()
        Me.tlpUsers.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpUsers
        '
        Me.tlpUsers.AutoSize = True
        Me.tlpUsers.ColumnCount = 2
        Me.tlpUsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpUsers.Controls.Add(Me.btnClose, 1, 1)
        Me.tlpUsers.Controls.Add(Me.btnRefresh, 0, 1)
        Me.tlpUsers.Controls.Add(Me.ucUserSetup, 0, 0)
        Me.tlpUsers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpUsers.Location = New System.Drawing.Point(0, 0)
        Me.tlpUsers.Name = "tlpUsers"
        Me.tlpUsers.Padding = New System.Windows.Forms.Padding(5)
        Me.tlpUsers.RowCount = 2
        Me.tlpUsers.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUsers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpUsers.Size = New System.Drawing.Size(684, 462)
        Me.tlpUsers.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(601, 431)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(520, 431)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'ucUserSetup
        '
        Me.tlpUsers.SetColumnSpan(Me.ucUserSetup, 2)
        Me.ucUserSetup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucUserSetup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucUserSetup.Location = New System.Drawing.Point(8, 8)
        Me.ucUserSetup.Name = "ucUserSetup"
        Me.ucUserSetup.Size = New System.Drawing.Size(668, 417)
        Me.ucUserSetup.TabIndex = 2
        '
        'frmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(684, 462)
        Me.Controls.Add(Me.tlpUsers)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "frmUsers"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Users"
        Me.tlpUsers.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpUsers As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents ucUserSetup As ucUsers

End Class
