' Options dialog that copies the global Options and SharedUserSettings values into its controls
' when built, then writes each user change straight back as it happens, with no separate save
' step. One handler per control kind serves many controls and picks the target field by comparing
' the sender's Name. Every handler checks formHasInitialized, so the assignments made while
' loading are not echoed back into the settings. The escalation checkboxes also recompute which
' warning controls are enabled. The font buttons refresh the preview labels and notify frmMain,
' and the database button may restart the whole application.
Imports System.Reflection

Public Class frmOptions

    ''' <summary>
    ''' 	Simply closes the form.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing raises FormClosing, which logs the close reason; no values are saved here
        ' because every change was already stored by the change handlers.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stays False while the constructor fills the controls. Setting Checked, SelectedIndex or
    ''' Value there raises the change events, and every handler checks this flag first so those
    ''' loads are not written back to Options or SharedUserSettings.
    ''' </summary>
    Private formHasInitialized As Boolean

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        ' The method name is passed as a literal, so the log reads "Options loading
        ' (frmOptions_New)".
        LogMessage("Options loading ({0})", "frmOptions_New")

        ' EnableEscalationControls reads the Options fields rather than the checkboxes, so it
        ' gives the same result either way, but both must run before the flag below turns the
        ' handlers on.
        LoadControlValues()
        EnableEscalationControls()

        SetFontLabels()

        ' Set last, so only changes the user makes from here on reach the handlers.
        formHasInitialized = True

    End Sub

    Private Sub frmOptions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The format puts argument {1} first, so the log reads like "Options closing : UserClosing
        ' (frmOptions_FormClosing)".
        LogMessage("Options closing : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString)
    End Sub

    ''' <summary>
    ''' Each label shows the font's name and size and is drawn in that font, giving a live preview.
    ''' Runs at construction and after any font change.
    ''' </summary>
    Private Sub SetFontLabels()
        With SharedUserSettings
            ' For example, a 9 point Segoe UI header font gives "Grid Header Font Segoe UI 9".
            lblGridHeaderFont.Text = String.Format("Grid Header Font {0} {1}", .HeaderFont.Name, .HeaderFont.Size)
            lblGridHeaderFont.Font = .HeaderFont

            lblGridRowFont.Text = String.Format("Grid Row Font {0} {1}", .RowFont.Name, .RowFont.Size)
            lblGridRowFont.Font = .RowFont
        End With
    End Sub

    ''' <summary>
    ''' Lets the user pick the grid header font; the row font button below follows the same steps
    ''' for RowFont.
    ''' </summary>
    Private Sub btnChooseHeaderFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseHeaderFont.Click
        Try
            Using dlgFontDialog As New FontDialog


                With dlgFontDialog
                    .ShowEffects = False
                    .ShowColor = False
                    .AllowScriptChange = False
                    .AllowSimulations = False
                    .AllowVectorFonts = False
                    .AllowVerticalFonts = False

                    ' The dialog opens on the current header font, so cancelling leaves the
                    ' setting untouched.
                    .Font = SharedUserSettings.HeaderFont

                    If .ShowDialog().Equals(DialogResult.OK) Then
                        ' Only the name and size are copied into a new Font, so any style picked
                        ' in the dialog is dropped and the font is regular in points.
                        SharedUserSettings.HeaderFont = New Font(.Font.Name, .Font.Size)
                        Me.SetFontLabels()
                        ' Runs after the setting is stored, so frmMain sees the new font when it
                        ' is told.
                        frmMain.GridFontsUpdated()
                    End If
                End With
            End Using
        Catch exf As ArgumentException
            ' FontDialog can throw ArgumentException for a font it cannot handle. The setting is
            ' then left unchanged, and the user gets the message plus two blank lines and a prompt
            ' to choose another font.
            LogMessage("{1} ({0})", MethodBase.GetCurrentMethod().Name.ToString, exf.Message)
            MessageBox.Show(exf.Message & ICU.NewLine(2) & "Please select a different font.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Any other failure is only logged; the user sees nothing, and the font may or may not
            ' have been stored, depending on where it failed.
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    Private Sub btnChooseRowFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseRowFont.Click
        Try
            Using dlgFontDialog As New FontDialog
                With dlgFontDialog
                    .ShowEffects = False
                    .ShowColor = False
                    .AllowScriptChange = False
                    .AllowSimulations = False
                    .AllowVectorFonts = False
                    .AllowVerticalFonts = False

                    ' The dialog starts from the current row font; the rest mirrors the header
                    ' font handler, including dropping the style.
                    .Font = SharedUserSettings.RowFont

                    If .ShowDialog().Equals(DialogResult.OK) Then
                        SharedUserSettings.RowFont = New Font(.Font.Name, .Font.Size)
                        Me.SetFontLabels()
                        frmMain.GridFontsUpdated()
                    End If
                End With
            End Using
        Catch exf As ArgumentException
            LogMessage("{1} ({0})", MethodBase.GetCurrentMethod().Name.ToString, exf.Message)
            MessageBox.Show(exf.Message & ICU.NewLine(2) & "Please select a different font.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    Private Sub btnResetFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetFont.Click
        'Reset the grid fonts to the default of Segoe UI 9
        SharedUserSettings.HeaderFont = New Font("Segoe UI", 9)
        SharedUserSettings.RowFont = New Font("Segoe UI", 9)

        ' The labels are refreshed and frmMain is notified in the same order as after a dialog
        ' choice.
        Me.SetFontLabels()
        frmMain.GridFontsUpdated()
    End Sub

    ''' <summary>
    ''' Copies each stored value into its control. Any exception stops the remaining assignments and
    ''' is only logged, so the form can open with later controls left at their designer defaults.
    ''' </summary>
    Private Sub LoadControlValues()

        Try
            With Options

                chkCalcDispatchTime.Checked = .optCalcLeadTime
                chkCalcJobCost.Checked = .optJRAutoCost
                chkCalcRequiredTime.Checked = .optCalcResponseTime
                chkCopyClients.Checked = .optClientsDetailsToNotes
                chkDisplayJobTypeList.Checked = .optShowJRTypes
                chkDisplayVehicleList.Checked = .optShowJRVehicles
                chkJobResponseTime.Checked = .optCalcJobResponseTime
                chkPasswordProtectClients.Checked = .optProtectClients
                chkShowAccountWarning.Checked = .optAccNumWarning
                chkShowFlashingJobAlert.Checked = .optShowJobsAlert
                chkUseDispatchEscalation.Checked = .optDispatchTimeEscaln
                chkUseFromClientDDL.Checked = .optUseFromDDL
                chkUsePaymentByDDL.Checked = .optUsePaymentByDDL
                chkUseRequiredEscalation.Checked = .optRequiredTimeEscaln
                chkUseToClientDDL.Checked = .optUseToDDL

                ' Created on demand so the status combo always has a JobStatuses source to bind.
                If SupportEntities Is Nothing Then
                    SupportEntities = New SupportTableData
                End If

                With cboApplyEscalationToStatus
                    ' DisplayMember and ValueMember are set before DataSource so the binding uses
                    ' them from the start, and SelectedValue is set after it so there are items to
                    ' match against.
                    .DisplayMember = "susDisplayName"
                    .ValueMember = "susRID"
                    .DataSource = SupportEntities.JobStatuses
                    .IntegralHeight = False
                    ' This uses Options explicitly because the inner With block points at the
                    ' combo box.
                    .SelectedValue = Options.optResponseStatus
                End With

                ' The stored integers are item positions. A value below -1 or past the last item
                ' makes SelectedIndex throw ArgumentOutOfRangeException, which skips every
                ' assignment after it.
                cboDefaultPaymentBy.SelectedIndex = .optClientDetails
                cboDefaultSiteAddress.SelectedIndex = .optFullAddress
                cboDefaultSuburbLeadtime.SelectedIndex = .optSuburbLeadtime
                cboDefaultZone.SelectedIndex = .optZoneDetails
                cboDefaultEmailAddress.SelectedIndex = .optClientEmailAddress

                ' The database type picks both the group's caption and icon and whether the server
                ' name or the folder path is shown.
                If SharedUserSettings.DatabaseType.Equals(DispatchGateEnums.DatabaseType.SqlServer) Then
                    grpDatabaseLocation.Text = "SQL Server Instance"
                    grpDatabaseLocation.Image = My.Resources.database_server

                    lblDatabaseLocation.Text = SharedUserSettings.SqlServerName
                Else
                    grpDatabaseLocation.Text = "Database Location"
                    grpDatabaseLocation.Image = My.Resources.folder

                    lblDatabaseLocation.Text = SharedUserSettings.DatabaseFolder
                End If

                ' A stored number outside a NumericUpDown's Minimum or Maximum throws, with the
                ' same effect as a bad combo index.
                nudFinalWarning.Value = .optFinalWarning
                nudFirstWarning.Value = .optFirstWarning
                nudJobDurationMins.Value = .optJobDuration
                nudSecondWarning.Value = .optSecondWarning
                nudThirdWarning.Value = .optThirdWarning

                ' The admin password is read from the database through DataManager, not from
                ' Options.
                txtAdminPassword.Text = DataManager.Instance.GetAdminPassword

                txtAutoUpdateFileLocation.Text = SharedUserSettings.UpdateSourceFilePath
                nudLastAutoUpdateVersion.Value = SharedUserSettings.UpdateLatestAppliedVersion

            End With
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the enabled state of the escalation controls from the Options fields, so callers must
    ''' update Options before calling it.
    ''' </summary>
    Private Sub EnableEscalationControls()

        With Options

            ' The two escalation modes are kept exclusive: each checkbox stays enabled if it is on
            ' or the other is off. With dispatch on and required off, the required checkbox gets
            ' False Or Not True, which is False, so it is disabled. With both off, both are
            ' enabled, and if both were stored on, both stay enabled.
            chkUseDispatchEscalation.Enabled = .optDispatchTimeEscaln Or Not .optRequiredTimeEscaln
            chkUseRequiredEscalation.Enabled = .optRequiredTimeEscaln Or Not .optDispatchTimeEscaln
            ' The flashing alert only makes sense with some form of escalation turned on.
            chkShowFlashingJobAlert.Enabled = .optDispatchTimeEscaln Or .optRequiredTimeEscaln

            ' The status a job must reach applies only to required-time escalation.
            lblApplyEscalationToStatus.Enabled = .optRequiredTimeEscaln
            cboApplyEscalationToStatus.Enabled = .optRequiredTimeEscaln

            ' The final and third warnings serve both modes, while the first and second below
            ' apply only to dispatch escalation.
            lblFinalWarning.Enabled = .optDispatchTimeEscaln Or .optRequiredTimeEscaln
            lblFinalWarningMins.Enabled = .optDispatchTimeEscaln Or .optRequiredTimeEscaln
            nudFinalWarning.Enabled = .optDispatchTimeEscaln Or .optRequiredTimeEscaln

            lblFirstWarning.Enabled = .optDispatchTimeEscaln
            lblFirstWarningMins.Enabled = .optDispatchTimeEscaln
            nudFirstWarning.Enabled = .optDispatchTimeEscaln

            lblSecondWarning.Enabled = .optDispatchTimeEscaln
            lblSecondWarningMins.Enabled = .optDispatchTimeEscaln
            nudSecondWarning.Enabled = .optDispatchTimeEscaln

            lblThirdWarning.Enabled = .optDispatchTimeEscaln Or .optRequiredTimeEscaln
            lblThirdWarningMins.Enabled = .optDispatchTimeEscaln Or .optRequiredTimeEscaln
            nudThirdWarning.Enabled = .optDispatchTimeEscaln Or .optRequiredTimeEscaln
        End With
    End Sub

    ''' <summary>
    ''' One handler for all fifteen option checkboxes. It matches the sender's Name against each
    ''' control's Name and copies Checked into the matching Options field, so a new checkbox needs
    ''' both a Handles entry and a Case.
    ''' </summary>
    Private Sub chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalcDispatchTime.CheckedChanged, chkCalcJobCost.CheckedChanged, chkCalcRequiredTime.CheckedChanged, chkCopyClients.CheckedChanged, chkDisplayJobTypeList.CheckedChanged, chkDisplayVehicleList.CheckedChanged, chkJobResponseTime.CheckedChanged, chkPasswordProtectClients.CheckedChanged, chkShowAccountWarning.CheckedChanged, chkShowFlashingJobAlert.CheckedChanged, chkUseDispatchEscalation.CheckedChanged, chkUseFromClientDDL.CheckedChanged, chkUsePaymentByDDL.CheckedChanged, chkUseRequiredEscalation.CheckedChanged, chkUseToClientDDL.CheckedChanged
        If formHasInitialized Then
            Try

                With Options

                    ' A sender that is not a CheckBox gives Nothing and is ignored.
                    Dim chk As CheckBox = TryCast(sender, CheckBox)

                    If chk IsNot Nothing Then
                        Select Case chk.Name
                            Case chkCalcDispatchTime.Name
                                .optCalcLeadTime = chk.Checked

                            Case chkCalcJobCost.Name
                                .optJRAutoCost = chk.Checked

                            Case chkCalcRequiredTime.Name
                                .optCalcResponseTime = chk.Checked

                            Case chkCopyClients.Name
                                .optClientsDetailsToNotes = chk.Checked

                            Case chkDisplayJobTypeList.Name
                                .optShowJRTypes = chk.Checked

                            Case chkDisplayVehicleList.Name
                                .optShowJRVehicles = chk.Checked

                            Case chkJobResponseTime.Name
                                .optCalcJobResponseTime = chk.Checked

                            Case chkPasswordProtectClients.Name
                                .optProtectClients = chk.Checked

                            Case chkShowAccountWarning.Name
                                .optAccNumWarning = chk.Checked

                            Case chkShowFlashingJobAlert.Name
                                .optShowJobsAlert = chk.Checked

                            Case chkUseDispatchEscalation.Name
                                .optDispatchTimeEscaln = chk.Checked
                                ' Turning off either escalation also unchecks the flashing alert,
                                ' even if the other mode is still on. That re-enters this handler
                                ' for the alert checkbox, which stores False in optShowJobsAlert
                                ' because the flag is already True.
                                If Not chk.Checked Then
                                    chkShowFlashingJobAlert.Checked = False
                                End If

                                ' Called after the Options field changes, because the enabling
                                ' rules read Options and not the checkbox.
                                EnableEscalationControls()

                            Case chkUseFromClientDDL.Name
                                .optUseFromDDL = chk.Checked

                            Case chkUsePaymentByDDL.Name
                                .optUsePaymentByDDL = chk.Checked

                            Case chkUseRequiredEscalation.Name
                                .optRequiredTimeEscaln = chk.Checked
                                If Not chk.Checked Then
                                    chkShowFlashingJobAlert.Checked = False
                                End If

                                EnableEscalationControls()

                            Case chkUseToClientDDL.Name
                                .optUseToDDL = chk.Checked

                            Case Else
                                ' Reached only when a checkbox is wired to this handler without a
                                ' matching Case; its value is then not saved.
                                LogMessage(LogSeverity.Critical, "Unknown [{1}] option not updated on Options form ({0})", MethodBase.GetCurrentMethod().Name.ToString, chk.Name)
                        End Select
                    End If
                End With
            Catch ex As Exception
                LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Text values are stored when focus leaves the box rather than on every keystroke, so a
    ''' half-typed password is never checked or saved.
    ''' </summary>
    Private Sub txt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdminPassword.Leave, txtAutoUpdateFileLocation.Leave
        If formHasInitialized Then
            Try
                Dim txt As TextBox = TryCast(sender, TextBox)
                If txt IsNot Nothing Then
                    Select Case txt.Name
                        Case txtAdminPassword.Name
                            ' Length is measured after trimming, so "  abcd  " counts as 4
                            ' characters and is rejected. Rejected text stays in the box and
                            ' nothing is stored.
                            If String.IsNullOrEmpty(txt.Text.Trim) OrElse txt.Text.Trim.Length < 5 Then
                                MessageBox.Show("Please enter a password of at least 5 characters in length.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Else
                                ' The trimmed password goes to the database, and a False return
                                ' from SetAdminPassword is reported as a failed save.
                                If Not DataManager.Instance.SetAdminPassword(txt.Text.Trim) Then
                                    MessageBox.Show("The change in password was unable to be saved to the database.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                End If
                            End If

                        Case txtAutoUpdateFileLocation.Name
                            ' The path is stored trimmed and unchecked, though the box itself
                            ' still shows whatever spaces were typed.
                            SharedUserSettings.UpdateSourceFilePath = txt.Text.Trim

                        Case Else
                            LogMessage(LogSeverity.Critical, "Unknown [{1}] option not updated on Options form ({0})", MethodBase.GetCurrentMethod().Name.ToString, txt.Name)
                    End Select
                End If
            Catch ex As Exception
                LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stores the bound susRID of the chosen job status as the status that required-time escalation
    ''' applies to.
    ''' </summary>
    Private Sub cboApplyEscalationToStatus_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboApplyEscalationToStatus.SelectedValueChanged
        If formHasInitialized Then
            Try
                Dim cbo As ComboBox = TryCast(sender, ComboBox)
                If cbo IsNot Nothing Then

                    ' CInt of Nothing is 0 in Visual Basic, so clearing the selection stores 0.
                    Options.optResponseStatus = CInt(cbo.SelectedValue)

                End If
            Catch ex As Exception
                LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stores the combo's position rather than its text, so the order of items in each list must
    ''' match what the option values mean: choosing the third item stores 2.
    ''' </summary>
    Private Sub cbo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDefaultPaymentBy.SelectedIndexChanged, cboDefaultSiteAddress.SelectedIndexChanged, cboDefaultSuburbLeadtime.SelectedIndexChanged, cboDefaultZone.SelectedIndexChanged, cboDefaultEmailAddress.SelectedIndexChanged
        If formHasInitialized Then

            Try
                Dim cbo As ComboBox = TryCast(sender, ComboBox)
                If cbo IsNot Nothing Then
                    Select Case cbo.Name
                        Case cboDefaultPaymentBy.Name
                            Options.optClientDetails = cbo.SelectedIndex

                        Case cboDefaultSiteAddress.Name
                            Options.optFullAddress = cbo.SelectedIndex

                        Case cboDefaultSuburbLeadtime.Name
                            Options.optSuburbLeadtime = cbo.SelectedIndex

                        Case cboDefaultZone.Name
                            Options.optZoneDetails = cbo.SelectedIndex

                        Case cboDefaultEmailAddress.Name
                            Options.optClientEmailAddress = cbo.SelectedIndex

                        Case Else
                            LogMessage(LogSeverity.Critical, "Unknown [{1}] option not updated on Options form ({0})", MethodBase.GetCurrentMethod().Name.ToString, cbo.Name)
                    End Select
                End If
            Catch ex As Exception
                LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each value is stored as soon as it changes, through spin buttons or typing, rather than when
    ''' the form closes.
    ''' </summary>
    Private Sub nud_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFinalWarning.ValueChanged, nudFirstWarning.ValueChanged, nudJobDurationMins.ValueChanged, nudSecondWarning.ValueChanged, nudThirdWarning.ValueChanged, nudLastAutoUpdateVersion.ValueChanged
        If formHasInitialized Then

            Try
                Dim nud As NumericUpDown = TryCast(sender, NumericUpDown)
                If nud IsNot Nothing Then
                    Select Case nud.Name
                        Case nudFinalWarning.Name
                            ' Convert.ToInt32 on a Decimal rounds to the nearest whole number,
                            ' with halves going to the even one, so 2.5 becomes 2 if the control
                            ' allows decimals.
                            Options.optFinalWarning = Convert.ToInt32(nud.Value)

                        Case nudFirstWarning.Name
                            Options.optFirstWarning = Convert.ToInt32(nud.Value)

                        Case nudJobDurationMins.Name
                            Options.optJobDuration = Convert.ToInt32(nud.Value)

                        Case nudSecondWarning.Name
                            Options.optSecondWarning = Convert.ToInt32(nud.Value)

                        Case nudThirdWarning.Name
                            Options.optThirdWarning = Convert.ToInt32(nud.Value)

                        Case nudLastAutoUpdateVersion.Name
                            ' The version number belongs to SharedUserSettings, unlike the
                            ' Options-backed warning and duration values.
                            SharedUserSettings.UpdateLatestAppliedVersion = Convert.ToInt32(nud.Value)

                        Case Else
                            LogMessage(LogSeverity.Critical, "Unknown [{1}] option not updated on Options form ({0})", MethodBase.GetCurrentMethod().Name.ToString, nud.Name)

                    End Select
                End If
            Catch ex As Exception
                LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' 	Called when [click database selector].
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub btnSelectDatabaseLocation_Click(sender As Object, e As System.EventArgs) Handles btnSelectDatabaseLocation.Click
        ' The database settings dialog is modal, and its Restart property is read after it closes,
        ' whichever way it was closed.
        Using frmDbSettings As New frmDatabaseSettings
            frmDbSettings.ShowDialog()

            If frmDbSettings.Restart Then
                ' Application.Restart shuts the application down and starts a new instance, so
                ' nothing after this point in the current session should be relied on.
                LogMessage("Database settings were updated, forcing application to be restarted ({0})", MethodBase.GetCurrentMethod().Name.ToString)

                ' Something has changed that the app must be restarted for
                Application.Restart()
            End If
        End Using
    End Sub
End Class
