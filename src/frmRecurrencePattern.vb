' Edits one recurrence pattern held by the form. The constructor copies the pattern's fields into
' the controls. OK copies the controls back into it and hands it to the data manager as an insert
' or an update, while Delete skips that copy and sends a delete. Four radio buttons each show
' their own panel, and only the checked panel's fields are written back, so the other panels'
' fields keep their stored values. Changing the required time or initiate minutes recomputes the
' next occurrence, using appliedInitiate to undo the offset already applied. DataChanged reports
' whether the last data-layer call returned success.
Imports System.Reflection
Imports Lorrinix.Common

Partial Class frmRecurrencePattern
    ''' <summary>
    ''' The pattern being edited. It is read in LoadControlValues, written in SaveRecurrencePattern
    ''' and passed to the data manager; UpdateRecurrencePattern does no data work when it is
    ''' Nothing.
    ''' </summary>
    Private recurringPattern As DispatchGateRecurringPattern
    ''' <summary>
    ''' Chooses insert rather than update in UpdateRecurrencePattern, and keeps Delete disabled for
    ''' a pattern that has not been stored.
    ''' </summary>
    Private isNewPattern As Boolean
    ''' <summary>
    ''' Set only by the Delete button; once True, UpdateRecurrencePattern deletes instead of
    ''' inserting or updating.
    ''' </summary>
    Private deletePattern As Boolean
    ''' <summary>
    ''' Stays False while the constructor loads the controls, so the ValueChanged handlers on
    ''' required time and initiate minutes do not recompute the next occurrence from half-loaded
    ''' values.
    ''' </summary>
    Private formHasInitialized As Boolean
    ''' <summary>
    ''' Initiate minutes already subtracted from the shown next occurrence. UpdateNextOccurrence
    ''' adds them back to recover the required day. Example: shown 08:30 with 30 applied gives
    ''' 09:00; setting initiate to 45 then shows 08:15.
    ''' </summary>
    Private appliedInitiate As Decimal
    ''' <summary>
    ''' The Win32 class style that disables the window's close button, leaving the form's own
    ''' buttons as the way to close it.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Friend Sub New(ByVal rp As DispatchGateRecurringPattern, ByVal addingNewPattern As Boolean)
        MyBase.New()
        Me.InitializeComponent()

        LogMessage("Recurrence Pattern loading ({0})", "frmRecurrencePattern_New")

        recurringPattern = rp
        isNewPattern = addingNewPattern

        ' A new pattern has no stored row to delete.
        btnDelete.Enabled = (Not isNewPattern)

        LoadToolTips()
        ' Must run before LoadControlValues: checking a pattern radio there fires its
        ' CheckedChanged and shows its panel, and hiding all panels afterwards would leave none
        ' visible.
        SetPanelVisibilityAndDock()
        LoadControlValues()

        ' Set last, so the control assignments made while loading cannot trigger
        ' UpdateNextOccurrence.
        formHasInitialized = True
    End Sub

    Private Sub frmRecurrencePattern_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Fills {0} with the handler name and {1} with why the form is closing.
        LogMessage("Recurrence Pattern closing : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString())
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.LinkDemand, Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
        Get
            Dim m_Params As CreateParams = MyBase.CreateParams

            ' The style is ORed into the base parameters each time a window handle is created, so
            ' the other styles are kept.
            m_Params.ClassStyle = m_Params.ClassStyle Or CP_NOCLOSE_BUTTON
            Return m_Params
        End Get
    End Property

    Private m_DataChanged As Boolean
    ''' <summary>
    ''' True only when the last insert, update or delete call returned True. It stays False after
    ''' Cancel, and after OK when SaveRecurrencePattern failed before reaching the data layer.
    ''' </summary>
    Friend ReadOnly Property DataChanged() As Boolean
        Get
            Return m_DataChanged
        End Get
    End Property

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        LogMessage("Closing and saving recurrence pattern ({0})", MethodBase.GetCurrentMethod().Name.ToString)
        ' The form closes even when saving fails; the user has already seen the failure message by
        ' then.
        SaveRecurrencePattern()
        Me.Close()
    End Sub

    Private Sub LoadToolTips()
        With ttRecurrence
            ' The same text goes on each label and its input, so hovering over either one shows
            ' it.
            .SetToolTip(lblDuration, "Enter the duration of the job in minutes. Set to 0 if durations are not used.")
            .SetToolTip(nudDuration, "Enter the duration of the job in minutes. Set to 0 if durations are not used.")

            .SetToolTip(lblInitiate, "Enter the number of minutes before the required time that the job should be created.")
            .SetToolTip(nudInitiate, "Enter the number of minutes before the required time that the job should be created.")

            .SetToolTip(lblRequiredTime, "Enter the required time of the job.")
            .SetToolTip(dtpRequiredTime, "Enter the required time of the job.")

            .SetToolTip(btnCancel, "Close form and discard any changes made to the recurrence pattern.")
            .SetToolTip(btnDelete, "Delete the recurrence pattern.")
            .SetToolTip(btnOK, "Close form and save any changes made to the recurrence pattern.")
        End With
    End Sub

    Private Sub rdoDaily_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoDaily.CheckedChanged
        ' Each radio shows or hides only its own panel, and which panel is visible follows
        ' whichever radio is checked.
        pnlDaily.Visible = rdoDaily.Checked
    End Sub

    Private Sub rdoWeekly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeekly.CheckedChanged
        pnlWeekly.Visible = rdoWeekly.Checked
    End Sub

    Private Sub rdoMonthly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMonthly.CheckedChanged
        pnlMonthly.Visible = rdoMonthly.Checked
    End Sub

    Private Sub rdoYearly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoYearly.CheckedChanged
        pnlYearly.Visible = rdoYearly.Checked
    End Sub

    ''' <summary>
    ''' All four panels start hidden and fill the same area, so they overlay one another.
    ''' </summary>
    Private Sub SetPanelVisibilityAndDock()
        With pnlDaily
            .Visible = False
            .Dock = DockStyle.Fill
        End With

        With pnlWeekly
            .Visible = False
            .Dock = DockStyle.Fill
        End With

        With pnlMonthly
            .Visible = False
            .Dock = DockStyle.Fill
        End With

        With pnlYearly
            .Visible = False
            .Dock = DockStyle.Fill
        End With
    End Sub

    ''' <summary>
    ''' Assigning a NumericUpDown value outside its Minimum and Maximum, or a combo index past its
    ''' items, throws. Stored values must fit the controls, or the constructor fails.
    ''' </summary>
    Private Sub LoadControlValues()
        Dim syncDateTime As DateTime = DateNowZeroSeconds()
        With recurringPattern
            ' When no required time is stored, the current time with seconds zeroed is shown.
            dtpRequiredTime.Value = .repRequiredTime.GetValueOrDefault(syncDateTime)
            nudDuration.Value = .repJobDuration
            nudInitiate.Value = .repInitiateTime

            ' Checking a radio here fires its CheckedChanged, which makes that panel visible.
            rdoDaily.Checked = (.repPattern = DispatchGateEnums.RecurrencePattern.Everyday)
            rdoDailyEveryDay.Checked = (.repDailyPattern = DispatchGateEnums.RecurrenceEveryDayPattern.EveryDays)
            rdoDailyEveryWeekday.Checked = (.repDailyPattern = DispatchGateEnums.RecurrenceEveryDayPattern.EveryWeekDay)
            rdoDailyEveryWeekendDay.Checked = (.repDailyPattern = DispatchGateEnums.RecurrenceEveryDayPattern.EveryWeekendDay)
            nudEveryDay.Value = .repDailyNumOfDays

            rdoWeekly.Checked = (.repPattern = DispatchGateEnums.RecurrencePattern.SelectedDays)
            nudWeeksOn.Value = .repWeeklyNumOfWeeks
            ' repDaysOfWeek is a flag mask; each checkbox tests only its own day's bit.
            chkFriday.Checked = (.repDaysOfWeek And DispatchGateEnums.RecurrenceDays.Friday) <> 0
            chkMonday.Checked = (.repDaysOfWeek And DispatchGateEnums.RecurrenceDays.Monday) <> 0
            chkSaturday.Checked = (.repDaysOfWeek And DispatchGateEnums.RecurrenceDays.Saturday) <> 0
            chkSunday.Checked = (.repDaysOfWeek And DispatchGateEnums.RecurrenceDays.Sunday) <> 0
            chkThursday.Checked = (.repDaysOfWeek And DispatchGateEnums.RecurrenceDays.Thursday) <> 0
            chkTuesday.Checked = (.repDaysOfWeek And DispatchGateEnums.RecurrenceDays.Tuesday) <> 0
            chkWednesday.Checked = (.repDaysOfWeek And DispatchGateEnums.RecurrenceDays.Wednesday) <> 0

            rdoMonthly.Checked = (.repPattern = DispatchGateEnums.RecurrencePattern.MonthlyDay)
            rdoMonthlyDay.Checked = (.repMonthlyPattern = DispatchGateEnums.RecurrenceMonthlyDayPattern.DateOfMonth)
            rdoMonthlyThe.Checked = (.repMonthlyPattern = DispatchGateEnums.RecurrenceMonthlyDayPattern.DayOfMonth)
            ' The monthly and yearly panels load from shared fields. The day number, weekday and
            ' ordinal indexes come from the same rep fields, both month combos use repYearlyMonth,
            ' and both month counts use repMonthlyNumOfMonths.
            nudMonthlyDay.Value = .repMonthlyDate
            nudMonthlyDayMonths1.Value = .repMonthlyNumOfMonths
            cboMonthlyDay.SelectedIndex = .repMonthlyWeekDay
            cboMonthlyOrdinal.SelectedIndex = .repMonthlyDay
            nudMonthlyDayMonths2.Value = .repMonthlyNumOfMonths

            rdoYearly.Checked = (.repPattern = DispatchGateEnums.RecurrencePattern.YearlyMonth)
            rdoYearlyEvery.Checked = (.repYearlyPattern = DispatchGateEnums.RecurrenceYearlyMonthPattern.DateOfMonth)
            rdoYearlyThe.Checked = (.repYearlyPattern = DispatchGateEnums.RecurrenceYearlyMonthPattern.DayOfMonth)
            nudYearlyDay.Value = .repMonthlyDate
            cboYearlyDay.SelectedIndex = .repMonthlyWeekDay
            cboYearlyEveryMonth.SelectedIndex = .repYearlyMonth
            cboYearlyOrdinal.SelectedIndex = .repMonthlyDay
            cboYearlyTheMonth.SelectedIndex = .repYearlyMonth

            chkDisabled.Checked = .repDisabled
            dtpNextOccurrence.Value = .repNextOccurrence.GetValueOrDefault(syncDateTime)
            ' The loaded next occurrence is taken as already including these initiate minutes.
            appliedInitiate = nudInitiate.Value
            'reformat last occurrence to short form
            If (.repLastOccurrence.HasValue) Then lblLastOccurrenceDate.Text = .repLastOccurrence.Value.ToString("g")

            rdoEndAfter.Checked = (.repRecurrenceRange = DispatchGateEnums.RecurrenceRangePattern.EndAfter)
            rdoEndDate.Checked = (.repRecurrenceRange = DispatchGateEnums.RecurrenceRangePattern.EndDate)
            rdoNoEndDate.Checked = (.repRecurrenceRange = DispatchGateEnums.RecurrenceRangePattern.NoEnd)
            nudOccurrences.Value = .repRecurrenceOccurrence
            ' When no end date is stored, the picker shows the current date.
            dtpEndDate.Value = .repRecurrenceEndDate.GetValueOrDefault(ICU.DateNow())
        End With
    End Sub

    ''' <summary>
    ''' Each Select Case True takes the first checked branch, and only that branch's fields are
    ''' written. Example: a weekday daily pattern leaves repDailyNumOfDays as it was. Any exception
    ''' is logged and UpdateRecurrencePattern is skipped, with no message shown.
    ''' </summary>
    Private Sub SaveRecurrencePattern()
        Try
            LogMessage("Saving recurrence pattern changes ({0})", MethodBase.GetCurrentMethod().Name.ToString)

            With recurringPattern
                ' Job time fields are written whichever pattern is chosen.
                .repRequiredTime = dtpRequiredTime.Value
                .repInitiateTime = nudInitiate.Value
                .repJobDuration = nudDuration.Value

                'Daily Panel parameters
                Select Case True
                    Case rdoDaily.Checked
                        .repPattern = DispatchGateEnums.RecurrencePattern.Everyday
                        Select Case True
                            Case rdoDailyEveryDay.Checked
                                .repDailyPattern = DispatchGateEnums.RecurrenceEveryDayPattern.EveryDays
                                .repDailyNumOfDays = nudEveryDay.Value
                            Case rdoDailyEveryWeekday.Checked
                                .repDailyPattern = DispatchGateEnums.RecurrenceEveryDayPattern.EveryWeekDay
                            Case rdoDailyEveryWeekendDay.Checked
                                .repDailyPattern = DispatchGateEnums.RecurrenceEveryDayPattern.EveryWeekendDay
                        End Select

                    Case rdoWeekly.Checked
                        .repPattern = DispatchGateEnums.RecurrencePattern.SelectedDays
                        .repWeeklyNumOfWeeks = nudWeeksOn.Value
                        ' The mask is cleared first so unticked days are dropped. Each ticked day
                        ' then adds its flag once; for example, Monday and Friday give Monday +
                        ' Friday.
                        .repDaysOfWeek = 0
                        If chkFriday.Checked Then .repDaysOfWeek += DispatchGateEnums.RecurrenceDays.Friday
                        If chkMonday.Checked Then .repDaysOfWeek += DispatchGateEnums.RecurrenceDays.Monday
                        If chkSaturday.Checked Then .repDaysOfWeek += DispatchGateEnums.RecurrenceDays.Saturday
                        If chkSunday.Checked Then .repDaysOfWeek += DispatchGateEnums.RecurrenceDays.Sunday
                        If chkThursday.Checked Then .repDaysOfWeek += DispatchGateEnums.RecurrenceDays.Thursday
                        If chkTuesday.Checked Then .repDaysOfWeek += DispatchGateEnums.RecurrenceDays.Tuesday
                        If chkWednesday.Checked Then .repDaysOfWeek += DispatchGateEnums.RecurrenceDays.Wednesday

                    Case rdoMonthly.Checked
                        .repPattern = DispatchGateEnums.RecurrencePattern.MonthlyDay
                        Select Case True
                            Case rdoMonthlyDay.Checked
                                .repMonthlyPattern = DispatchGateEnums.RecurrenceMonthlyDayPattern.DateOfMonth
                                .repMonthlyDate = nudMonthlyDay.Value
                                .repMonthlyNumOfMonths = nudMonthlyDayMonths1.Value
                            Case rdoMonthlyThe.Checked
                                .repMonthlyPattern = DispatchGateEnums.RecurrenceMonthlyDayPattern.DayOfMonth
                                .repMonthlyWeekDay = cboMonthlyDay.SelectedIndex
                                .repMonthlyDay = cboMonthlyOrdinal.SelectedIndex
                                .repMonthlyNumOfMonths = nudMonthlyDayMonths2.Value
                        End Select

                    Case rdoYearly.Checked
                        .repPattern = DispatchGateEnums.RecurrencePattern.YearlyMonth
                        Select Case True
                            Case rdoYearlyEvery.Checked
                                .repYearlyPattern = DispatchGateEnums.RecurrenceYearlyMonthPattern.DateOfMonth
                                .repYearlyMonth = cboYearlyEveryMonth.SelectedIndex
                                ' Yearly saves write repMonthlyDate, repMonthlyWeekDay and
                                ' repMonthlyDay, the fields the monthly panel also loads from.
                                .repMonthlyDate = nudYearlyDay.Value
                            Case rdoYearlyThe.Checked
                                .repYearlyPattern = DispatchGateEnums.RecurrenceYearlyMonthPattern.DayOfMonth
                                .repMonthlyWeekDay = cboYearlyDay.SelectedIndex
                                .repMonthlyDay = cboYearlyOrdinal.SelectedIndex
                                .repYearlyMonth = cboYearlyTheMonth.SelectedIndex
                        End Select
                End Select

                ' The disabled flag and next occurrence are saved whichever pattern is chosen.
                .repDisabled = chkDisabled.Checked
                .repNextOccurrence = dtpNextOccurrence.Value

                ' The end date and occurrence count are saved only with their own range option;
                ' otherwise their previous values stay.
                Select Case True
                    Case rdoNoEndDate.Checked
                        .repRecurrenceRange = DispatchGateEnums.RecurrenceRangePattern.NoEnd
                    Case rdoEndDate.Checked
                        .repRecurrenceRange = DispatchGateEnums.RecurrenceRangePattern.EndDate
                        .repRecurrenceEndDate = dtpEndDate.Value
                    Case rdoEndAfter.Checked
                        .repRecurrenceRange = DispatchGateEnums.RecurrenceRangePattern.EndAfter
                        .repRecurrenceOccurrence = nudOccurrences.Value
                End Select
            End With

            ' Reached only when every assignment above succeeded.
            UpdateRecurrencePattern()
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Delete is checked before isNewPattern, so a delete request wins over insert or update.
    ''' </summary>
    Private Sub UpdateRecurrencePattern()
        Try
            'THE recurring pattern
            If (recurringPattern IsNot Nothing) Then
                If deletePattern Then
                    LogMessage("Deleting recurring pattern for recurring job RID [{1}] ({0})", MethodBase.GetCurrentMethod().Name.ToString, recurringPattern.repJobRID)
                    ' Deletion needs only the row id; the data manager's Boolean result becomes
                    ' DataChanged.
                    m_DataChanged = DataManager.Instance.DeleteRecurrencePattern(recurringPattern.repRID)
                Else
                    If isNewPattern Then
                        LogMessage("Inserting new recurring pattern for recurring job RID [{1}] ({0})", MethodBase.GetCurrentMethod().Name.ToString, recurringPattern.repJobRID)
                        m_DataChanged = DataManager.Instance.InsertRecurrencePattern(recurringPattern)
                    Else
                        LogMessage("Updating recurring pattern data for recurring job RID [{1}] ({0})", MethodBase.GetCurrentMethod().Name.ToString, recurringPattern.repJobRID)
                        m_DataChanged = DataManager.Instance.UpdateRecurrencePattern(recurringPattern)
                    End If
                End If

                ' m_DataChanged holds the result of the last data-layer call. An exception is
                ' logged, clears the flag and shows the same message.
                If (Not m_DataChanged) Then
                    MessageBox.Show("A problem occurred updating the recurrence pattern, the changes were unable to be saved, please try again." & ICU.NewLine(2) & "If you require assistance please contact software support.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            End If
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
            ' Cleared so the caller never reads a success left over from an earlier call.
            m_DataChanged = False
            MessageBox.Show("A problem occurred updating the recurrence pattern, the changes were unable to be saved, please try again." & ICU.NewLine(2) & "If you require assistance please contact software support.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Also fires during loading when the stored disabled flag changes the checkbox, so a disabled
    ''' pattern opens with its groups greyed out.
    ''' </summary>
    Private Sub chkDisabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDisabled.CheckedChanged
        Dim chk As CheckBox = TryCast(sender, CheckBox)
        If (chk IsNot Nothing) Then
            DisableContorlItems(Not chk.Checked)
        End If
    End Sub

    Private Sub DisableContorlItems(ByVal enable As Boolean)
        ' A True argument enables the three groups and False greys them; chkDisabled and its OK,
        ' Cancel and Delete buttons are not touched.
        grpJobTime.Enabled = enable
        grpRecurrencePattern.Enabled = enable
        grpRecurrenceRange.Enabled = enable
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without copying the controls into the pattern or calling the data manager, so
        ' DataChanged keeps its value, False unless set earlier.
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        deletePattern = True
        ' Goes straight to the data layer without SaveRecurrencePattern, so unsaved edits in the
        ' controls are not written.
        UpdateRecurrencePattern()
        Me.Close()
    End Sub

    Private Sub dtpRequiredTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpRequiredTime.ValueChanged
        ' Recomputing only after loading keeps the stored next occurrence as loaded.
        If formHasInitialized Then
            UpdateNextOccurrence()
        End If
    End Sub

    Private Sub nudInitiate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudInitiate.ValueChanged
        If formHasInitialized Then
            UpdateNextOccurrence()
        End If
    End Sub

    ''' <summary>
    ''' Example: shown 23:50 with 30 applied gives a required day one later at 00:20. With required
    ''' time 10:00 and initiate 15, the result is 09:45 on that day, and it moves to tomorrow at
    ''' 09:45 if that is not after now.
    ''' </summary>
    Private Sub UpdateNextOccurrence()
        Try
            ' Adding the old offset back recovers the day of the required time, which can fall on
            ' the next day when the offset crosses midnight.
            Dim requiredDate As Date = dtpNextOccurrence.Value.AddMinutes(appliedInitiate)
            Dim nextRecurrence As New Date(requiredDate.Year, requiredDate.Month, requiredDate.Day, _
                                           dtpRequiredTime.Value.Hour, dtpRequiredTime.Value.Minute, 0)
            'subtract initiate(preload) minutes
            nextRecurrence = nextRecurrence.AddMinutes(-nudInitiate.Value)
            'if new date before current date and time (second fix after load)
            'set next occurrence at next day same time
            If nextRecurrence <= Date.Now Then
                ' The rollover goes forward one day only, keeping the computed hour and minute.
                Dim dmrw As Date = Date.Now.AddDays(1)
                nextRecurrence = New Date(dmrw.Year, dmrw.Month, dmrw.Day, _
                                          nextRecurrence.Hour, nextRecurrence.Minute, 0)
            End If
            dtpNextOccurrence.Value = nextRecurrence
            ' Recording the offset only after the picker accepts the value lets the next change
            ' undo exactly what is shown.
            appliedInitiate = nudInitiate.Value
        Catch ex As Exception
            ' Exceptions are logged; the picker and appliedInitiate keep the values they had
            ' before the failing step.
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub
End Class
