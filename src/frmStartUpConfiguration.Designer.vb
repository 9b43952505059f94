<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartUpConfiguration
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStartUpConfiguration))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpStartUpConfiguration = New System.Windows.Forms.GroupBox()
        Me.rdoSqlServer = New System.Windows.Forms.RadioButton()
        Me.rdoAccess = New System.Windows.Forms.RadioButton()
        Me.txtInstructions = New System.Windows.Forms.TextBox()
        Me.tlpStartUp = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1.SuspendLayout()
        Me.grpStartUpConfiguration.SuspendLayout()
        Me.tlpStartUp.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(260, 175)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "Select"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(341, 175)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(429, 42)
        Me.Panel1.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(167, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Start Up Configuration"
        '
        'grpStartUpConfiguration
        '
        Me.grpStartUpConfiguration.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpStartUp.SetColumnSpan(Me.grpStartUpConfiguration, 2)
        Me.grpStartUpConfiguration.Controls.Add(Me.rdoSqlServer)
        Me.grpStartUpConfiguration.Controls.Add(Me.rdoAccess)
        Me.grpStartUpConfiguration.Controls.Add(Me.txtInstructions)
        Me.grpStartUpConfiguration.Location = New System.Drawing.Point(13, 8)
        Me.grpStartUpConfiguration.Name = "grpStartUpConfiguration"
        Me.grpStartUpConfiguration.Size = New System.Drawing.Size(403, 161)
        Me.grpStartUpConfiguration.TabIndex = 8
        Me.grpStartUpConfiguration.TabStop = False
        Me.grpStartUpConfiguration.Text = "Select Database Location"
        '
        'rdoSqlServer
        '
        Me.rdoSqlServer.AutoSize = True
        Me.rdoSqlServer.Location = New System.Drawing.Point(209, 136)
        Me.rdoSqlServer.Name = "rdoSqlServer"
        Me.rdoSqlServer.Size = New System.Drawing.Size(126, 17)
        Me.rdoSqlServer.TabIndex = 9
        Me.rdoSqlServer.Text = "Microsoft SQL Server"
        Me.rdoSqlServer.UseVisualStyleBackColor = True
        '
        'rdoAccess
        '
        Me.rdoAccess.AutoSize = True
        Me.rdoAccess.Location = New System.Drawing.Point(58, 136)
        Me.rdoAccess.Name = "rdoAccess"
        Me.rdoAccess.Size = New System.Drawing.Size(106, 17)
        Me.rdoAccess.TabIndex = 8
        Me.rdoAccess.Text = "Microsoft Access"
        Me.rdoAccess.UseVisualStyleBackColor = True
        '
        'txtInstructions
        '
        Me.txtInstructions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInstructions.BackColor = System.Drawing.SystemColors.Control
        Me.txtInstructions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInstructions.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstructions.Location = New System.Drawing.Point(12, 25)
        Me.txtInstructions.Multiline = True
        Me.txtInstructions.Name = "txtInstructions"
        Me.txtInstructions.Size = New System.Drawing.Size(379, 105)
        Me.txtInstructions.TabIndex = 7
        Me.txtInstructions.Text = "Start Up Configuration Instructions"
        '
        'tlpStartUp
        '
        Me.tlpStartUp.ColumnCount = 2
        Me.tlpStartUp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpStartUp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpStartUp.Controls.Add(Me.btnOK, 0, 1)
        Me.tlpStartUp.Controls.Add(Me.grpStartUpConfiguration, 0, 0)
        Me.tlpStartUp.Controls.Add(Me.btnCancel, 1, 1)
        Me.tlpStartUp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tlpStartUp.Location = New System.Drawing.Point(0, 50)
        Me.tlpStartUp.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpStartUp.Name = "tlpStartUp"
        Me.tlpStartUp.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.tlpStartUp.RowCount = 2
        Me.tlpStartUp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpStartUp.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpStartUp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpStartUp.Size = New System.Drawing.Size(429, 206)
        Me.tlpStartUp.TabIndex = 9
        '
        'frmStartUpConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(429, 256)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpStartUp)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStartUpConfiguration"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grpStartUpConfiguration.ResumeLayout(False)
        Me.grpStartUpConfiguration.PerformLayout()
        Me.tlpStartUp.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpStartUpConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents txtInstructions As System.Windows.Forms.TextBox
    Friend WithEvents rdoSqlServer As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAccess As System.Windows.Forms.RadioButton
    Friend WithEvents tlpStartUp As System.Windows.Forms.TableLayoutPanel
End Class
