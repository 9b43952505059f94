<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class frmAbout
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.tlpAbout = New System.Windows.Forms.TableLayoutPanel()
        Me.lblApplicationTitle = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.btnLogs = New System.Windows.Forms.Button()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.grpRegistration = New System.Windows.Forms.GroupBox()
        Me.lblRegistrationKey = New System.Windows.Forms.Label()
        Me.lblRegistrationPeriod = New System.Windows.Forms.Label()
        Me.txtRegistrationKey = New System.Windows.Forms.TextBox()
        Me.lblTrademark = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpAbout.SuspendLayout()
        Me.grpRegistration.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpAbout
        '
        Me.tlpAbout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpAbout.BackColor = System.Drawing.Color.Transparent
        Me.tlpAbout.ColumnCount = 3
        Me.tlpAbout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAbout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpAbout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpAbout.Controls.Add(Me.lblApplicationTitle, 0, 0)
        Me.tlpAbout.Controls.Add(Me.lblCopyright, 0, 2)
        Me.tlpAbout.Controls.Add(Me.btnLogs, 0, 5)
        Me.tlpAbout.Controls.Add(Me.btnAccept, 1, 5)
        Me.tlpAbout.Controls.Add(Me.btnOK, 2, 5)
        Me.tlpAbout.Controls.Add(Me.grpRegistration, 0, 4)
        Me.tlpAbout.Controls.Add(Me.lblTrademark, 0, 3)
        Me.tlpAbout.Controls.Add(Me.lblVersion, 0, 1)
        Me.tlpAbout.Location = New System.Drawing.Point(0, 67)
        Me.tlpAbout.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpAbout.Name = "tlpAbout"
        Me.tlpAbout.Padding = New System.Windows.Forms.Padding(10, 10, 10, 5)
        Me.tlpAbout.RowCount = 6
        Me.tlpAbout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAbout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAbout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAbout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAbout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAbout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAbout.Size = New System.Drawing.Size(442, 215)
        Me.tlpAbout.TabIndex = 1
        '
        'lblApplicationTitle
        '
        Me.lblApplicationTitle.BackColor = System.Drawing.Color.Transparent
        Me.tlpAbout.SetColumnSpan(Me.lblApplicationTitle, 3)
        Me.lblApplicationTitle.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApplicationTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblApplicationTitle.Location = New System.Drawing.Point(13, 10)
        Me.lblApplicationTitle.Name = "lblApplicationTitle"
        Me.lblApplicationTitle.Size = New System.Drawing.Size(416, 25)
        Me.lblApplicationTitle.TabIndex = 3
        Me.lblApplicationTitle.Text = "ApplicationTitle"
        Me.lblApplicationTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCopyright
        '
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.tlpAbout.SetColumnSpan(Me.lblCopyright, 3)
        Me.lblCopyright.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCopyright.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCopyright.Location = New System.Drawing.Point(13, 58)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCopyright.Size = New System.Drawing.Size(416, 17)
        Me.lblCopyright.TabIndex = 12
        Me.lblCopyright.Text = "Copyright"
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLogs
        '
        Me.btnLogs.BackColor = System.Drawing.SystemColors.Control
        Me.btnLogs.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnLogs.Location = New System.Drawing.Point(13, 184)
        Me.btnLogs.Name = "btnLogs"
        Me.btnLogs.Size = New System.Drawing.Size(75, 23)
        Me.btnLogs.TabIndex = 2
        Me.btnLogs.Text = "Logs"
        Me.ToolTip.SetToolTip(Me.btnLogs, "Click to view Log Files")
        Me.btnLogs.UseVisualStyleBackColor = False
        '
        'btnAccept
        '
        Me.btnAccept.BackColor = System.Drawing.SystemColors.Control
        Me.btnAccept.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAccept.Location = New System.Drawing.Point(273, 184)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(75, 23)
        Me.btnAccept.TabIndex = 3
        Me.btnAccept.Text = "Accept"
        Me.ToolTip.SetToolTip(Me.btnAccept, "Click to close Accept new registration")
        Me.btnAccept.UseVisualStyleBackColor = False
        Me.btnAccept.Visible = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Location = New System.Drawing.Point(354, 184)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.ToolTip.SetToolTip(Me.btnOK, "Click to close About form")
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'grpRegistration
        '
        Me.grpRegistration.BackColor = System.Drawing.Color.Transparent
        Me.tlpAbout.SetColumnSpan(Me.grpRegistration, 3)
        Me.grpRegistration.Controls.Add(Me.lblRegistrationKey)
        Me.grpRegistration.Controls.Add(Me.lblRegistrationPeriod)
        Me.grpRegistration.Controls.Add(Me.txtRegistrationKey)
        Me.grpRegistration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpRegistration.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grpRegistration.Location = New System.Drawing.Point(13, 95)
        Me.grpRegistration.Name = "grpRegistration"
        Me.grpRegistration.Size = New System.Drawing.Size(416, 83)
        Me.grpRegistration.TabIndex = 2
        Me.grpRegistration.TabStop = False
        Me.grpRegistration.Text = " Registration "
        '
        'lblRegistrationKey
        '
        Me.lblRegistrationKey.AutoSize = True
        Me.lblRegistrationKey.Location = New System.Drawing.Point(7, 53)
        Me.lblRegistrationKey.Name = "lblRegistrationKey"
        Me.lblRegistrationKey.Size = New System.Drawing.Size(92, 15)
        Me.lblRegistrationKey.TabIndex = 5
        Me.lblRegistrationKey.Text = "Registration Key"
        '
        'lblRegistrationPeriod
        '
        Me.lblRegistrationPeriod.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistrationPeriod.Location = New System.Drawing.Point(7, 20)
        Me.lblRegistrationPeriod.Name = "lblRegistrationPeriod"
        Me.lblRegistrationPeriod.Size = New System.Drawing.Size(403, 15)
        Me.lblRegistrationPeriod.TabIndex = 3
        Me.lblRegistrationPeriod.Text = "Unregistered"
        Me.lblRegistrationPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRegistrationKey
        '
        Me.txtRegistrationKey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRegistrationKey.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegistrationKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegistrationKey.Location = New System.Drawing.Point(114, 48)
        Me.txtRegistrationKey.Name = "txtRegistrationKey"
        Me.txtRegistrationKey.Size = New System.Drawing.Size(296, 23)
        Me.txtRegistrationKey.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.txtRegistrationKey, "Enter registration key here, it is advisible to copy and paste into this text box" & _
                "")
        '
        'lblTrademark
        '
        Me.tlpAbout.SetColumnSpan(Me.lblTrademark, 3)
        Me.lblTrademark.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrademark.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTrademark.Location = New System.Drawing.Point(13, 75)
        Me.lblTrademark.Name = "lblTrademark"
        Me.lblTrademark.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTrademark.Size = New System.Drawing.Size(416, 17)
        Me.lblTrademark.TabIndex = 13
        Me.lblTrademark.Text = "Trademark"
        Me.lblTrademark.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.tlpAbout.SetColumnSpan(Me.lblVersion, 3)
        Me.lblVersion.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblVersion.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblVersion.Location = New System.Drawing.Point(13, 35)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVersion.Size = New System.Drawing.Size(416, 23)
        Me.lblVersion.TabIndex = 11
        Me.lblVersion.Text = "Version {0}"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(444, 283)
        Me.Controls.Add(Me.tlpAbout)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.tlpAbout.ResumeLayout(False)
        Me.grpRegistration.ResumeLayout(False)
        Me.grpRegistration.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpAbout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents grpRegistration As System.Windows.Forms.GroupBox
    Friend WithEvents txtRegistrationKey As System.Windows.Forms.TextBox
    Friend WithEvents lblRegistrationKey As System.Windows.Forms.Label
    Friend WithEvents lblRegistrationPeriod As System.Windows.Forms.Label
    Friend WithEvents btnLogs As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents lblTrademark As System.Windows.Forms.Label

End Class
