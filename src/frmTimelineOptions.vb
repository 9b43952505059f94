' Lets the user view and change the timeline and working-hours preferences stored on
' SharedUserSettings.Timeline. On load, LoadWorkingDefaults and LoadTimelineDefaults copy the
' stored values into the controls and fill the lists they choose from. OK writes the controls back
' through SaveWorkingDefaults and SaveTimelineDefaults and then closes. Default changes only the
' controls, so nothing is stored until OK, and Cancel discards both edits and resets. The reset
' methods choose among items that the load methods bound, so loading has to come first.
Imports Lorrinix.dispatchGateJob
Imports Janus.Windows.TimeLine

Public Class frmTimelineOptions

    Private Sub frmTimelineOptions_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LogMessage("Timeline Options form is loading ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        ' The combo boxes and checked lists are filled here, and btnDefault_Click relies on those
        ' items being present.
        LoadWorkingDefaults()
        LoadTimelineDefaults()
        btnCancel.Select()
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        LogMessage("Closing Timeline Options form ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        ' Nothing is validated before saving, so whatever the controls show is written, including
        ' a reset made earlier with Default.
        SaveWorkingDefaults()
        SaveTimelineDefaults()
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        LogMessage("Closing Timeline Options form ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        Me.Close()

    End Sub

    Private Sub btnDefault_Click(sender As System.Object, e As System.EventArgs) Handles btnDefault.Click
        LogMessage("Resetting values to default ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        ' Only the controls change; SharedUserSettings keeps its values until OK saves them.
        ResetWorkingDefaults()
        ResetTimeDefaults()

    End Sub

#Region "TimelineDefaults"

    ''' <summary>
    ''' Start and end times are stored as ticks since midnight, and adding them to today gives the
    ''' pickers a time of day to show; for example, 8 hours is 288,000,000,000 ticks, which shows as
    ''' 08:00. SaveWorkingDefaults reverses this with TimeOfDay.Ticks.
    ''' </summary>
    Private Sub LoadWorkingDefaults()
        ' Working Hours Start & Stop Timee
        dtpStartTime.Value = Date.Today.AddTicks(SharedUserSettings.Timeline.WorkStartTime)
        dtpStopTime.Value = Date.Today.AddTicks(SharedUserSettings.Timeline.WorkEndTime)

        ' Work Week
        chkSunday.Checked = chkSunday.Tag And SharedUserSettings.Timeline.WorkWeek
        ' WorkWeek is read as a bit mask and each checkbox Tag as that day's bit. A nonzero And
        ' result converts to True, so if a Tag held 2 and WorkWeek were 62, then 2 And 62 = 2 and
        ' the box is checked.
        chkMonday.Checked = chkMonday.Tag And SharedUserSettings.Timeline.WorkWeek
        chkTuesday.Checked = chkTuesday.Tag And SharedUserSettings.Timeline.WorkWeek
        chkWednesday.Checked = chkWednesday.Tag And SharedUserSettings.Timeline.WorkWeek
        chkThursday.Checked = chkThursday.Tag And SharedUserSettings.Timeline.WorkWeek
        chkFriday.Checked = chkFriday.Tag And SharedUserSettings.Timeline.WorkWeek
        chkSaturday.Checked = chkSaturday.Tag And SharedUserSettings.Timeline.WorkWeek

        ' First Day of Week
        With cboFirstDayOfWeek
            ' Clearing first keeps a repeated load from adding each day twice.
            .Items.Clear()
            .Items.Add(DayOfWeek.Sunday)
            .Items.Add(DayOfWeek.Monday)
            .Items.Add(DayOfWeek.Tuesday)
            .Items.Add(DayOfWeek.Wednesday)
            .Items.Add(DayOfWeek.Thursday)
            .Items.Add(DayOfWeek.Friday)
            .Items.Add(DayOfWeek.Saturday)
            ' Enum.Parse accepts either the day name or its number as a string and throws on
            ' anything else. The boxed DayOfWeek it returns matches one of the items added above.
            .SelectedItem = [Enum].Parse(GetType(DayOfWeek), SharedUserSettings.Timeline.FirstDayOfWeek)
        End With

        chkHighlightOnCurrentTime.Checked = SharedUserSettings.Timeline.HighlightCurrentTime

    End Sub

    Private Sub ResetWorkingDefaults()
        ' Working Hours Start & Stop Timee
        dtpStartTime.Value = Date.Today.AddTicks(New TimeSpan(8, 0, 0).Ticks)
        ' Stop time defaults to 17:00, paired with the 08:00 start above.
        dtpStopTime.Value = Date.Today.AddTicks(New TimeSpan(17, 0, 0).Ticks)

        ' Work Week that defaults Monday-Friday
        chkSunday.Checked = False
        chkMonday.Checked = True
        chkTuesday.Checked = True
        chkWednesday.Checked = True
        chkThursday.Checked = True
        chkFriday.Checked = True
        chkSaturday.Checked = False

        ' First Day of Week Default to Sunday
        cboFirstDayOfWeek.SelectedItem = DayOfWeek.Sunday

        chkHighlightOnCurrentTime.Checked = True

    End Sub

    Private Sub SaveWorkingDefaults()
        With SharedUserSettings.Timeline
            ' Working Hours Start & Stop Timee
            .WorkStartTime = dtpStartTime.Value.TimeOfDay.Ticks
            .WorkEndTime = dtpStopTime.Value.TimeOfDay.Ticks

            ' Work Week
            Dim workWeekValue As Integer
            ' Each checked day adds its Tag. When the Tags are distinct single bits, the sum
            ' equals a bitwise Or, and the And test in LoadWorkingDefaults recovers every day.
            workWeekValue += IIf(chkSunday.Checked, chkSunday.Tag, 0)
            workWeekValue += IIf(chkMonday.Checked, chkMonday.Tag, 0)
            workWeekValue += IIf(chkTuesday.Checked, chkTuesday.Tag, 0)
            workWeekValue += IIf(chkWednesday.Checked, chkWednesday.Tag, 0)
            workWeekValue += IIf(chkThursday.Checked, chkThursday.Tag, 0)
            workWeekValue += IIf(chkFriday.Checked, chkFriday.Tag, 0)
            workWeekValue += IIf(chkSaturday.Checked, chkSaturday.Tag, 0)

            ' For example, if only Monday (Tag 2) and Tuesday (Tag 4) were checked, 6 is stored
            ' here.
            .WorkWeek = workWeekValue

            ' First Day of Week
            .FirstDayOfWeek = cboFirstDayOfWeek.SelectedItem

            .HighlightCurrentTime = chkHighlightOnCurrentTime.Checked

        End With

    End Sub

    ''' <summary>
    ''' Fills the timeline controls from settings: two fixed value lists, the layout enum, the job
    ''' field list and two status checklists.
    ''' </summary>
    Private Sub LoadTimelineDefaults()
        ' Set Default View based on user default
        chkSetAsDefaultView.Checked = SharedUserSettings.Timeline.DefaultView

        ' Define available timeline Interval (minutes) options
        Dim intervalMinutesDataSource As New List(Of KeyValuePair(Of String, Integer))
        ' Key is the text shown and Value is the number stored. Each list is rebuilt on every
        ' load.
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("60", 60))
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("30", 30))
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("20", 20))
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("10", 10))
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("5", 5))
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("4", 4))
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("3", 3))
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("2", 2))
        intervalMinutesDataSource.Add(New KeyValuePair(Of String, Integer)("1", 1))

        With cboTimelineMinutes
            .DataSource = intervalMinutesDataSource
            .DisplayMember = "Key"
            .ValueMember = "Value"

            ' Set after DisplayMember and ValueMember so that the stored minutes are matched
            ' against Value; for example, 30 selects the "30" entry.
            .SelectedValue = SharedUserSettings.Timeline.BottomTierCount
        End With

        ' Define Timeline Size Options
        Dim timelineSizeDataSource As New List(Of KeyValuePair(Of String, Integer))
        timelineSizeDataSource.Add(New KeyValuePair(Of String, Integer)("25%", 25))
        timelineSizeDataSource.Add(New KeyValuePair(Of String, Integer)("50%", 50))
        timelineSizeDataSource.Add(New KeyValuePair(Of String, Integer)("75%", 75))
        timelineSizeDataSource.Add(New KeyValuePair(Of String, Integer)("100%", 100))
        timelineSizeDataSource.Add(New KeyValuePair(Of String, Integer)("200%", 200))
        timelineSizeDataSource.Add(New KeyValuePair(Of String, Integer)("500%", 500))
        timelineSizeDataSource.Add(New KeyValuePair(Of String, Integer)("750%", 750))
        timelineSizeDataSource.Add(New KeyValuePair(Of String, Integer)("1000%", 1000))

        With cboTimelineSize
            .DataSource = timelineSizeDataSource
            .DisplayMember = "Key"
            .ValueMember = "Value"

            ' IntervalSize holds the percentage number, so 100 selects "100%".
            .SelectedValue = SharedUserSettings.Timeline.IntervalSize
        End With

        ' Set combobox to TimelineDefault with the appropriate Interval Facet selected
        cboTimelineFormat.SelectedItem = SharedUserSettings.Timeline.BottomTierCustomFormat

        ' Other timeline defaults
        With cboTimelineLayout
            .Items.Clear()
            .Items.Add(ItemLayoutMode.TwoColumns)
            .Items.Add(ItemLayoutMode.SingleColumn)
            .Items.Add(ItemLayoutMode.AutoSize)
            ' The parse rules are the same as for FirstDayOfWeek above: a name or number string,
            ' and anything else throws.
            .SelectedItem = [Enum].Parse(GetType(ItemLayoutMode), SharedUserSettings.Timeline.ItemLayoutMode)
        End With

        ' The fields come back sorted by DisplayName. ItemTextField is matched against FieldName,
        ' which SaveTimelineDefaults stores.
        Dim jobFields As JobSourceFields = GetJobSourceFields("None")
        Dim jobFieldsDataSource As New CollectionView(jobFields.Fields)
        jobFieldsDataSource.ApplySort("DisplayName", ComponentModel.ListSortDirection.Ascending)

        With cboTimelineItemTextField
            .Items.Clear()
            .DataSource = jobFieldsDataSource
            .DisplayMember = "DisplayName"
            .ValueMember = "FieldName"

            .SelectedValue = SharedUserSettings.Timeline.ItemTextField
        End With

        ' The statuses are sorted by susDisplayName before filtering, so both checklists keep
        ' alphabetical order.
        Dim jobStatusDataSource As New CollectionView(SupportEntities.JobStatuses)
        jobStatusDataSource.ApplySort("susDisplayName", System.ComponentModel.ListSortDirection.Ascending)
        Dim editableStatusDataSource As New List(Of DispatchGateJobStatus)
        Dim excludedStatusDataSource As New List(Of DispatchGateJobStatus)

        For Each stat As DispatchGateJobStatus In jobStatusDataSource
            ' Only statuses with susGP1 or susGP2 set are offered. Each qualifying status goes
            ' into both lists, so the two checklists always show the same set. Each list is a
            ' separate instance, so each control has its own binding.
            If stat.susGP1 OrElse stat.susGP2 Then
                editableStatusDataSource.Add(stat)
                excludedStatusDataSource.Add(stat)
            End If
        Next

        With clbEditableStatus
            .ClearSelected()
            .DataSource = editableStatusDataSource
            .DisplayMember = "susDisplayName"
            .ValueMember = "susRID"
            ' Each item is selected in turn to read its susRID as SelectedValue, which is then
            ' looked up in the stored comma-separated list. The comparison is an exact string
            ' match, so "4" matches but " 4" does not. Items are only ever checked here, never
            ' unchecked.
            For i As Integer = 0 To .Items.Count - 1
                .SelectedIndex = i
                If Array.IndexOf(SharedUserSettings.Timeline.EditableStatus.Split(","c), .SelectedValue.ToString) >= 0 Then
                    .SetItemChecked(i, True)
                End If
            Next
            ' The loop moved the selection, so it is set back to the first item when the loop
            ' ends.
            .SelectedIndex = 0
        End With

        With clbExcludedStatus
            .ClearSelected()
            .DataSource = excludedStatusDataSource
            .DisplayMember = "susDisplayName"
            .ValueMember = "susRID"
            For i As Integer = 0 To .Items.Count - 1
                .SelectedIndex = i
                ' The same matching is done against ExcludedStatus, and one status may be checked
                ' in both lists.
                If Array.IndexOf(SharedUserSettings.Timeline.ExcludedStatus.Split(","c), .SelectedValue.ToString) >= 0 Then
                    .SetItemChecked(i, True)
                End If
            Next
            .SelectedIndex = 0
        End With

    End Sub

    Private Sub ResetTimeDefaults()
        chkSetAsDefaultView.Checked = False
        ' These values pick entries from the lists bound in LoadTimelineDefaults: 60 is the "60"
        ' minutes item and 100 is "100%".
        cboTimelineMinutes.SelectedValue = 60
        cboTimelineSize.SelectedValue = 100
        cboTimelineFormat.SelectedItem = "HH:mm"

        cboTimelineLayout.SelectedItem = ItemLayoutMode.SingleColumn

        ' This only takes effect if jobPaymentBy is among the bound job fields' FieldName values.
        cboTimelineItemTextField.SelectedValue = "jobPaymentBy"

        ' Set editable status based on default values 1, 4, 20 and 10
        Dim editableIndexes() As String = {1, 4, 20, 10}
        ' The integer literals are converted to strings so they can be compared with susRID text.
        ' Unlike loading, every item not in the set is unchecked, so the result is exactly the
        ' default set.
        With clbEditableStatus
            .ClearSelected()
            For i As Integer = 0 To .Items.Count - 1
                .SelectedIndex = i
                If Array.IndexOf(editableIndexes, .SelectedValue.ToString) >= 0 Then
                    .SetItemChecked(i, True)
                Else
                    .SetItemChecked(i, False)
                End If
            Next
            .SelectedIndex = 0
        End With

        'Set excluded status based on default values 7, 8 and 11
        Dim excludedIndexes() As String = {7, 8, 11}
        ' Statuses 7, 8 and 11 end up checked and all others unchecked. A default status that
        ' susGP1 and susGP2 filtered out stays absent.
        With clbExcludedStatus
            .ClearSelected()
            For i As Integer = 0 To .Items.Count - 1
                .SelectedIndex = i
                If Array.IndexOf(excludedIndexes, .SelectedValue.ToString) >= 0 Then
                    .SetItemChecked(i, True)
                Else
                    .SetItemChecked(i, False)
                End If
            Next
            .SelectedIndex = 0
        End With

    End Sub

    ''' <summary>
    ''' Writes the timeline controls to SharedUserSettings.Timeline, including the size percentage,
    ''' the layout enum and the FieldName of the item text field.
    ''' </summary>
    Private Sub SaveTimelineDefaults()
        With SharedUserSettings.Timeline

            ' Interval (minute)
            .BottomTierCount = cboTimelineMinutes.SelectedValue
            ' The format is whatever item is selected in cboTimelineFormat; this form does not
            ' fill that list.
            .BottomTierCustomFormat = cboTimelineFormat.SelectedItem

            ' Set Default View
            .DefaultView = chkSetAsDefaultView.Checked

            ' Set Status codes for edit and excluded
            Dim editableStatus As New List(Of String)
            ' CheckedItems yields the bound DispatchGateJobStatus objects, so each susRID is read
            ' directly. Joining with a bare comma matches the Split used when loading; for
            ' example, checked statuses 1, 4 and 10 become "1,4,10".
            For Each stat As DispatchGateJobStatus In Me.clbEditableStatus.CheckedItems
                editableStatus.Add(stat.susRID.ToString)
            Next
            .EditableStatus = String.Join(",", editableStatus.ToArray)

            Dim excludedStatus As New List(Of String)
            ' Excluded statuses are saved the same way. Nothing stops a status from being both
            ' editable and excluded.
            For Each stat As DispatchGateJobStatus In Me.clbExcludedStatus.CheckedItems
                excludedStatus.Add(stat.susRID.ToString)
            Next
            .ExcludedStatus = String.Join(",", excludedStatus.ToArray)

            ' Timeline Size modifier
            .IntervalSize = cboTimelineSize.SelectedValue

            ' Item Layout
            .ItemLayoutMode = cboTimelineLayout.SelectedItem

            '  Item Description Field
            .ItemTextField = cboTimelineItemTextField.SelectedValue

        End With

    End Sub

#End Region

End Class
