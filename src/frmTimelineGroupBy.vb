' Dialog for choosing up to four timeline grouping levels, each a job field plus an ascending or
' descending order. Load gives each of the four combo boxes its own sorted view of one job field
' list, then fills every level's combo and radio pair from the shared user settings. OK writes all
' four levels back into those same settings and closes, while Cancel closes without writing
' anything. Default changes only the controls, so its values take effect only if OK is pressed
' afterwards.
Imports Lorrinix.Common
Public Class frmTimelineGroupBy

    Private Sub btnDefault_Click(sender As Object, e As EventArgs) Handles btnDefault.Click
        LogMessage("Resetting values to default ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)

        ' Values are FieldName strings, matching the ValueMember bound during load; level 1 gets a
        ' field and levels 2 to 4 get "None".
        cboGroupByField1.SelectedValue = "jobVehicle"
        rdoAscending1.Checked = True
        cboGroupByField2.SelectedValue = "None"
        rdoAscending2.Checked = True
        cboGroupByField3.SelectedValue = "None"
        rdoAscending3.Checked = True
        cboGroupByField4.SelectedValue = "None"
        rdoAscending4.Checked = True

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        LogMessage("Closing Timeline Group By form ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        Me.Close()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        LogMessage("Closing Timeline Group By form ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)

        ' All four levels are written every time, including ones left at "None".
        With SharedUserSettings.Timeline
            .TimelineGroup1.DataMember = cboGroupByField1.SelectedValue
            ' Sort order is stored as 0 for ascending and 1 for descending, which matches the load
            ' check where only 0 means ascending.
            .TimelineGroup1.SortOrder = IIf(rdoAscending1.Checked = True, 0, 1)

            .TimelineGroup2.DataMember = cboGroupByField2.SelectedValue
            .TimelineGroup2.SortOrder = IIf(rdoAscending2.Checked = True, 0, 1)

            .TimelineGroup3.DataMember = cboGroupByField3.SelectedValue
            .TimelineGroup3.SortOrder = IIf(rdoAscending3.Checked = True, 0, 1)

            .TimelineGroup4.DataMember = cboGroupByField4.SelectedValue
            .TimelineGroup4.SortOrder = IIf(rdoAscending4.Checked = True, 0, 1)

        End With

        Me.Close()
    End Sub

    Private Sub frmTimelineGroupBy_Load(sender As Object, e As EventArgs) Handles Me.Load
        LogMessage("Timeline Group By form is loading ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)

        Dim JobFieldsView1 As CollectionView
        Dim JobFieldsView2 As CollectionView
        Dim JobFieldsView3 As CollectionView
        Dim JobFieldsView4 As CollectionView

        ' The field list is fetched once and shared. Each combo still gets its own view object,
        ' because WinForms keeps one current position per data source, and combos bound to the
        ' same source would change selection together.
        Dim sourceFields As JobSourceFields = GetJobSourceFields("None")
        JobFieldsView1 = New CollectionView(sourceFields.Fields)
        ' Sorting by DisplayName makes the drop-down list read alphabetically by the label the
        ' user sees.
        JobFieldsView1.ApplySort("DisplayName", System.ComponentModel.ListSortDirection.Ascending)

        'Group1
        Try
            With cboGroupByField1
                ' Any existing items are cleared before the combo is bound to the view.
                .Items.Clear()
                .DataSource = JobFieldsView1
                .DisplayMember = "DisplayName"
                .ValueMember = "FieldName"
                ' The saved value is set only after DisplayMember and ValueMember, so it is
                ' matched against FieldName rather than against the list items themselves.
                .SelectedValue = SharedUserSettings.Timeline.TimelineGroup1.DataMember
            End With
        Catch ex As Exception
            ' A binding failure is only logged, and load carries on, so the radio buttons for this
            ' level and the later levels are still set.
            LogMessage(LogSeverity.WARN, "Loading cboGroupByField1 errored ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try


        ' Only a stored 0 checks Ascending. Any other value, such as 1 or 2, checks Descending.
        If SharedUserSettings.Timeline.TimelineGroup1.SortOrder.Equals(0) Then
            rdoAscending1.Checked = True
        Else
            rdoDescending1.Checked = True
        End If


        'Group2
        JobFieldsView2 = New CollectionView(sourceFields.Fields)
        ' Level 2 repeats level 1's steps on its own view.
        JobFieldsView2.ApplySort("DisplayName", System.ComponentModel.ListSortDirection.Ascending)

        Try
            With cboGroupByField2
                .Items.Clear()
                .DataSource = JobFieldsView2
                .DisplayMember = "DisplayName"
                .ValueMember = "FieldName"
                .SelectedValue = SharedUserSettings.Timeline.TimelineGroup2.DataMember
            End With
        Catch ex As Exception
            LogMessage(LogSeverity.WARN, "Loading cboGroupByField2 errored ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try


        If SharedUserSettings.Timeline.TimelineGroup2.SortOrder.Equals(0) Then
            rdoAscending2.Checked = True
        Else
            rdoDescending2.Checked = True
        End If


        'Group3
        JobFieldsView3 = New CollectionView(sourceFields.Fields)
        ' Level 3 repeats the same steps on its own view.
        JobFieldsView3.ApplySort("DisplayName", System.ComponentModel.ListSortDirection.Ascending)

        Try
            With cboGroupByField3
                .Items.Clear()
                .DataSource = JobFieldsView3
                .DisplayMember = "DisplayName"
                .ValueMember = "FieldName"
                .SelectedValue = SharedUserSettings.Timeline.TimelineGroup3.DataMember
            End With
        Catch ex As Exception
            LogMessage(LogSeverity.WARN, "Loading cboGroupByField3 errored ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try


        If SharedUserSettings.Timeline.TimelineGroup3.SortOrder.Equals(0) Then
            rdoAscending3.Checked = True
        Else
            rdoDescending3.Checked = True
        End If


        'Group4
        JobFieldsView4 = New CollectionView(sourceFields.Fields)
        ' Level 4 repeats the same steps on its own view.
        JobFieldsView4.ApplySort("DisplayName", System.ComponentModel.ListSortDirection.Ascending)

        Try
            With cboGroupByField4
                .Items.Clear()
                .DataSource = JobFieldsView4
                .DisplayMember = "DisplayName"
                .ValueMember = "FieldName"
                .SelectedValue = SharedUserSettings.Timeline.TimelineGroup4.DataMember
            End With
        Catch ex As Exception
            LogMessage(LogSeverity.WARN, "Loading cboGroupByField4 errored ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try


        ' Level 4's order follows the same rule, where 0 means ascending and any other value means
        ' descending.
        If SharedUserSettings.Timeline.TimelineGroup4.SortOrder.Equals(0) Then
            rdoAscending4.Checked = True
        Else
            rdoDescending4.Checked = True
        End If

    End Sub

End Class
