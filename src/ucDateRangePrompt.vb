''' <summary>
''' A prompt control that lets the user pick an optional start and end date, or date and time, for
''' one report field, and turns the choice into a SQL WHERE clause plus a readable description. The
''' constructor reads the field settings from the report selection and seeds four pickers from the
''' LocalReportCache.ReportOverrides defaults, all of them disabled. The two checkboxes switch each
''' bound on, and checking the start also checks the end. ValidateDateValue2 runs after every
''' checkbox or picker change, so the end never stays earlier than the start. GetFilterCritera
''' builds the clause from whichever bounds are checked, treating data type "dr" as date-only.
''' </summary>
Public Class ucDateRangePrompt
    Implements IReportPrompt

    Private fieldName As String
    Private options As String()
    Private displayName As String
    Private [operator] As String = String.Empty
    Private m_ReportSelection As LansatoReportSelection

    Public Sub New(reportSelection As LansatoReportSelection)

        ' This call is required by the designer.
        InitializeComponent()

        m_ReportSelection = reportSelection
        ' m_ReportSelection must be assigned before this call, because SetPromptOptions reads
        ' every setting from it.
        SetPromptOptions()
    End Sub

    Private Sub SetPromptOptions()
        Try
            fieldName = m_ReportSelection.rpsFieldName
            ' Only the first semicolon-separated entry is kept, as the operator.
            options = Split(m_ReportSelection.rpsControlSQLOptions, ";")

            If options.Length > 0 Then
                [operator] = options(0)
            End If

            displayName = m_ReportSelection.rpsSelectionDisplayName

            lblPromptTitle1.Text = String.Format("{0} From", displayName)
            lblPromptTitle2.Text = String.Format("{0} To", displayName)

            ' The override offsets are in days from today, so an offset of -7 starts the range a
            ' week ago.
            dtpDate1.Value = Date.Today.AddDays(LocalReportCache.ReportOverrides.DateFromOffset)
            dtpDate1.CustomFormat = LocalReportCache.ReportOverrides.ShortDateFormat

            ' Midnight is the fallback start time. The empty Catch keeps it when TimeFromOffset
            ' does not parse as a TimeSpan.
            Dim _time As New TimeSpan(0, 0, 0)
            Try
                _time = TimeSpan.Parse(LocalReportCache.ReportOverrides.TimeFromOffset)
            Catch ex As Exception

            End Try
            dtpTime1.Value = Date.Today + _time
            dtpTime1.CustomFormat = LocalReportCache.ReportOverrides.ShortTimeFormat

            dtpDate2.Value = Date.Today.AddDays(LocalReportCache.ReportOverrides.DateToOffset)
            dtpDate2.CustomFormat = LocalReportCache.ReportOverrides.ShortDateFormat

            ' The end time falls back to 23:59:59 so an unparsable TimeToOffset still covers the
            ' whole end day.
            Dim _time2 As New TimeSpan(23, 59, 59)
            Try
                _time2 = TimeSpan.Parse(LocalReportCache.ReportOverrides.TimeToOffset)
            Catch ex As Exception

            End Try
            dtpTime2.Value = Date.Today + _time2
            dtpTime2.CustomFormat = LocalReportCache.ReportOverrides.ShortTimeFormat

            ' The pickers stay disabled until their checkbox is checked. Until then
            ' GetFilterCritera returns empty criteria.
            dtpDate1.Enabled = False
            dtpTime1.Enabled = False
            dtpDate2.Enabled = False
            dtpTime2.Enabled = False

        Catch ex As Exception
            ' An exception here is logged and swallowed, so the controls set after the failing
            ' step keep their designer values.
            modLogging.LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub


    Public Function GetFilterCritera() As ReportCriteria Implements IReportPrompt.GetFilterCritera
        Dim filter As New ReportCriteria

#Region "Begin New Way - Date Range"

        Dim _startDate As Date? = Nothing
        Dim _endDate As Date? = Nothing

        With filter
            If chkEnableDate1.Checked Then
                ' Each bound joins the date picker's calendar day with the time picker's time of
                ' day.
                _startDate = dtpDate1.Value.Date + dtpTime1.Value.TimeOfDay
            End If

            If chkEnableDate2.Checked Then
                _endDate = dtpDate2.Value.Date + dtpTime2.Value.TimeOfDay
            End If

            If _startDate IsNot Nothing Then
                If _endDate IsNot Nothing Then
                    ' For "dr" the times are discarded and the range is widened to whole days. A
                    ' start on the 3rd and an end on the 5th give BETWEEN the 3rd at 00:00:00 AND
                    ' the 5th at 23:59:59.
                    If m_ReportSelection.rpsDataType.Equals("dr") Then
                        .SQLWhere = String.Format("{0} BETWEEN {1}{2} 00:00:00{1} AND {1}{3} 23:59:59{1}",
                                                   fieldName,
                                                   SqlDateDelimiter,
                                                   _startDate.Value.ToString("yyyy-MM-dd"),
                                                   _endDate.Value.ToString("yyyy-MM-dd"))

                        .EnglishWhere = String.Format("{0} from {1} to {2}", displayName, _startDate.Value.ToString("d"), _endDate.Value.ToString("d"))
                    Else
                        ' Only hours and minutes are formatted, so seconds are padded: 14:30 to
                        ' 16:45 becomes 14:30:00 to 16:45:59, which keeps the whole end minute.
                        .SQLWhere = String.Format("{0} BETWEEN {1}{2}:00{1} AND {1}{3}:59{1}",
                                                   fieldName,
                                                   SqlDateDelimiter,
                                                   _startDate.Value.ToString("yyyy-MM-dd HH:mm"),
                                                   _endDate.Value.ToString("yyyy-MM-dd HH:mm"))

                        .EnglishWhere = String.Format("{0} from {1} to {2}", displayName, _startDate.Value.ToString("g"), _endDate.Value.ToString("g"))
                    End If
                Else
                    If m_ReportSelection.rpsDataType.Equals("dr") Then
                        .SQLWhere = String.Format("{0} >= {1}{2} 00:00:00{1}",
                                                   fieldName,
                                                   SqlDateDelimiter,
                                                   _startDate.Value.ToString("yyyy-MM-dd"))

                        .EnglishWhere = String.Format("{0} greater than {1}", displayName, _startDate.Value.ToString("d"))
                    Else
                        .SQLWhere = String.Format("{0} >= {1}{2}:00{1}",
                                                   fieldName,
                                                   SqlDateDelimiter,
                                                   _startDate.Value.ToString("yyyy-MM-dd HH:mm"))

                        .EnglishWhere = String.Format("{0} greater than {1}", displayName, _startDate.Value.ToString("g"))
                    End If
                End If
            ElseIf _endDate IsNot Nothing Then
                If m_ReportSelection.rpsDataType.Equals("dr") Then
                    .SQLWhere = String.Format("{0} <= {1}{2} 23:59:59{1}",
                                               fieldName,
                                               SqlDateDelimiter,
                                               _endDate.Value.ToString("yyyy-MM-dd"))

                    .EnglishWhere = String.Format("{0} less than {1}", displayName, _endDate.Value.ToString("d"))
                Else
                    .SQLWhere = String.Format("{0} <= {1}{2}:59{1}",
                                               fieldName,
                                               SqlDateDelimiter,
                                               _endDate.Value.ToString("yyyy-MM-dd HH:mm"))

                    .EnglishWhere = String.Format("{0} less than {1}", displayName, _endDate.Value.ToString("g"))
                End If
            Else
                ' With neither bound checked, both strings are empty and no filter is applied.
                .SQLWhere = String.Empty
                .EnglishWhere = String.Empty
            End If
        End With
#End Region

        Return filter
    End Function

    Private Sub chkEnableDate1_CheckedChanged(sender As Object, e As EventArgs) Handles chkEnableDate1.CheckedChanged
        Dim chk As CheckBox = TryCast(sender, CheckBox)
        If chk IsNot Nothing Then
            dtpDate1.Enabled = chk.Checked
            ' For "dr" the time picker stays disabled, because its value is ignored in the SQL.
            If Not m_ReportSelection.rpsDataType.Equals("dr") Then
                dtpTime1.Enabled = chk.Checked
            End If

            If chk.Checked Then
                ' Setting this fires chkEnableDate2_CheckedChanged when the box was unchecked,
                ' which enables the end pickers.
                chkEnableDate2.Checked = True
                ValidateDateValue2()
            End If
        End If
    End Sub

    Private Sub chkEnableDate2_CheckedChanged(sender As Object, e As EventArgs) Handles chkEnableDate2.CheckedChanged
        Dim chk As CheckBox = TryCast(sender, CheckBox)
        If chk IsNot Nothing Then
            dtpDate2.Enabled = chk.Checked
            If Not m_ReportSelection.rpsDataType.Equals("dr") Then
                dtpTime2.Enabled = chk.Checked
            End If
            ValidateDateValue2()
        End If
    End Sub

    Private Sub ValidateDateValue2()
        If chkEnableDate1.Checked AndAlso chkEnableDate2.Checked Then
            ' The comparison uses the combined date and time even for "dr", where the time pickers
            ' only hold their seeded defaults.
            Dim _start As Date = dtpDate1.Value.Date + dtpTime1.Value.TimeOfDay
            Dim _end As Date = dtpDate2.Value.Date + dtpTime2.Value.TimeOfDay

            If _end < _start Then
                ' Both end pickers copy the start, which raises ValueChanged and re-enters this
                ' method. The end then equals the start, so the check passes and the calls stop.
                dtpDate2.Value = dtpDate1.Value
                dtpTime2.Value = dtpTime1.Value
            End If
        End If
    End Sub


    ''' <summary>
    ''' One handler serves all four pickers, so any edit re-checks the range order.
    ''' </summary>
    Private Sub dtpDate1_ValueChanged(sender As Object, e As EventArgs) Handles dtpDate1.ValueChanged, dtpTime1.ValueChanged, dtpDate2.ValueChanged, dtpTime2.ValueChanged
        ValidateDateValue2()
    End Sub

End Class
