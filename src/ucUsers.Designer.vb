<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUsers
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim gexUsers_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucUsers))
        Me.grpUsers = New Janus.Windows.EditControls.UIGroupBox()
        Me.tlpUserSettings = New System.Windows.Forms.TableLayoutPanel()
        Me.chkPasswordProtectClients = New System.Windows.Forms.CheckBox()
        Me.gexUsers = New Janus.Windows.GridEX.GridEX()
        Me.chkEnableUserLogins = New System.Windows.Forms.CheckBox()
        Me.chkUseDispatchCentres = New System.Windows.Forms.CheckBox()
        CType(Me.grpUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUsers.SuspendLayout()
        Me.tlpUserSettings.SuspendLayout()
        CType(Me.gexUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpUsers
        '
        Me.grpUsers.Controls.Add(Me.tlpUserSettings)
        Me.grpUsers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpUsers.Location = New System.Drawing.Point(0, 0)
        Me.grpUsers.Name = "grpUsers"
        Me.grpUsers.Size = New System.Drawing.Size(470, 345)
        Me.grpUsers.TabIndex = 0
        Me.grpUsers.Text = "User Setup"
        '
        'tlpUserSettings
        '
        Me.tlpUserSettings.ColumnCount = 2
        Me.tlpUserSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpUserSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUserSettings.Controls.Add(Me.chkPasswordProtectClients, 0, 3)
        Me.tlpUserSettings.Controls.Add(Me.gexUsers, 0, 0)
        Me.tlpUserSettings.Controls.Add(Me.chkEnableUserLogins, 0, 1)
        Me.tlpUserSettings.Controls.Add(Me.chkUseDispatchCentres, 0, 2)
        Me.tlpUserSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpUserSettings.Location = New System.Drawing.Point(3, 19)
        Me.tlpUserSettings.Name = "tlpUserSettings"
        Me.tlpUserSettings.Padding = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.tlpUserSettings.RowCount = 4
        Me.tlpUserSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUserSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpUserSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpUserSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpUserSettings.Size = New System.Drawing.Size(464, 323)
        Me.tlpUserSettings.TabIndex = 0
        '
        'chkPasswordProtectClients
        '
        Me.chkPasswordProtectClients.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPasswordProtectClients.Location = New System.Drawing.Point(8, 298)
        Me.chkPasswordProtectClients.Name = "chkPasswordProtectClients"
        Me.chkPasswordProtectClients.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPasswordProtectClients.Size = New System.Drawing.Size(209, 22)
        Me.chkPasswordProtectClients.TabIndex = 3
        Me.chkPasswordProtectClients.Text = "Password protect Client editing"
        Me.chkPasswordProtectClients.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPasswordProtectClients.UseVisualStyleBackColor = True
        '
        'gexUsers
        '
        Me.gexUsers.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexUsers.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexUsers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gexUsers.AutomaticSort = False
        Me.gexUsers.ColumnAutoResize = True
        Me.gexUsers.ColumnAutoSizeMode = Janus.Windows.GridEX.ColumnAutoSizeMode.DisplayedCellsAndHeader
        Me.tlpUserSettings.SetColumnSpan(Me.gexUsers, 2)
        gexUsers_DesignTimeLayout.LayoutString = resources.GetString("gexUsers_DesignTimeLayout.LayoutString")
        Me.gexUsers.DesignTimeLayout = gexUsers_DesignTimeLayout
        Me.gexUsers.GroupByBoxVisible = False
        Me.gexUsers.Location = New System.Drawing.Point(8, 8)
        Me.gexUsers.Name = "gexUsers"
        Me.gexUsers.RecordNavigator = True
        Me.gexUsers.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexUsers.Size = New System.Drawing.Size(448, 228)
        Me.gexUsers.TabIndex = 0
        Me.gexUsers.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        '
        'chkEnableUserLogins
        '
        Me.chkEnableUserLogins.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnableUserLogins.Location = New System.Drawing.Point(8, 242)
        Me.chkEnableUserLogins.Name = "chkEnableUserLogins"
        Me.chkEnableUserLogins.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkEnableUserLogins.Size = New System.Drawing.Size(209, 22)
        Me.chkEnableUserLogins.TabIndex = 1
        Me.chkEnableUserLogins.Text = "Enable User Logins for Dispatcher"
        Me.chkEnableUserLogins.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEnableUserLogins.UseVisualStyleBackColor = True
        '
        'chkUseDispatchCentres
        '
        Me.chkUseDispatchCentres.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkUseDispatchCentres.Enabled = False
        Me.chkUseDispatchCentres.Location = New System.Drawing.Point(8, 270)
        Me.chkUseDispatchCentres.Name = "chkUseDispatchCentres"
        Me.chkUseDispatchCentres.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkUseDispatchCentres.Size = New System.Drawing.Size(209, 22)
        Me.chkUseDispatchCentres.TabIndex = 2
        Me.chkUseDispatchCentres.Text = "Enable Dispatch Centres"
        Me.chkUseDispatchCentres.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUseDispatchCentres.UseVisualStyleBackColor = True
        '
        'ucUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpUsers)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucUsers"
        Me.Size = New System.Drawing.Size(470, 345)
        CType(Me.grpUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUsers.ResumeLayout(False)
        Me.tlpUserSettings.ResumeLayout(False)
        CType(Me.gexUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpUsers As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gexUsers As Janus.Windows.GridEX.GridEX
    Friend WithEvents chkUseDispatchCentres As System.Windows.Forms.CheckBox
    Friend WithEvents tlpUserSettings As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkEnableUserLogins As System.Windows.Forms.CheckBox
    Friend WithEvents chkPasswordProtectClients As System.Windows.Forms.CheckBox

End Class
