''' <summary>
''' A report filter prompt for a date, or a date and time: the constructor reads the field name,
''' display name and operator from the report selection, shows them as the title, and starts both
''' pickers at today with their inputs disabled. Ticking the enable box turns on the date picker,
''' and also the time picker unless the data type is "d". GetFilterCritera then joins the chosen
''' date and time and turns the operator into a SQL condition over the whole day or minute, with an
''' English wording alongside.
''' </summary>
Public Class ucDatePrompt
    Implements IReportPrompt

    Private fieldName As String
    Private options As String()
    Private displayName As String
    ''' <summary>
    ''' Stays empty if no operator is read from the options, which sends GetFilterCritera to its
    ''' Case Else branch.
    ''' </summary>
    Private [operator] As String = String.Empty

    Dim m_ReportSelection As LansatoReportSelection

    Public Sub New(ByVal reportSelection As LansatoReportSelection)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_ReportSelection = reportSelection

        'Set options
        SetPromptOptions()

    End Sub

    Private Sub SetPromptOptions()

        Try

            fieldName = m_ReportSelection.rpsFieldName
            ' Only the first ";"-separated entry is used, as the operator; any later entries are
            ' ignored here.
            options = Split(m_ReportSelection.rpsControlSQLOptions, ";")

            If options.Length > 0 Then
                'Extract the operator from the options, options are contained in the
                'database as array operators joined by ";"
                [operator] = options(0)
            End If

            displayName = m_ReportSelection.rpsSelectionDisplayName

            lblPromptTitle.Text = String.Format("{0} {1}", displayName, [operator])

            'Set the initial dates
            dtpDate.Value = Date.Today
            dtpDate.CustomFormat = LocalReportCache.ReportOverrides.ShortDateFormat
            dtpTime.Value = Date.Today
            dtpTime.CustomFormat = LocalReportCache.ReportOverrides.ShortTimeFormat

            ' Both pickers start disabled and are only turned on by chkEnableDate_CheckedChanged.
            dtpDate.Enabled = False
            dtpTime.Enabled = False

        Catch ex As Exception
            ' Failures are logged and not rethrown, so the prompt can be left partly set up, for
            ' example without its title or formats.
            LogException(ex, Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

#Region " IReportPrompt Properties/Methods "

    ''' <summary>
    ''' A report prompt must return a ReportCriteria object which can contain
    ''' both a SQLWhere and an EnglishWhere string property.
    ''' </summary>
    Public Function GetFilterCritera() As ReportCriteria Implements IReportPrompt.GetFilterCritera

        ' If the enable box is unticked, this object is returned without its SQLWhere or
        ' EnglishWhere being set.
        Dim criteria As New ReportCriteria

        If chkEnableDate.Checked Then
            With criteria

                ' The day comes from the date picker and the time of day from the time picker, so
                ' day D with a time of 14:30 gives D 14:30.
                Dim compareDate As Date = dtpDate.Value.Date + dtpTime.Value.TimeOfDay

                Select Case [operator].ToLower

                    Case "="
                        If m_ReportSelection.rpsDataType.Equals("d") Then
                            ' A "d" field matches the whole day: field BETWEEN D 00:00:00 AND D
                            ' 23:59:59, each bound wrapped in SqlDateDelimiter and the time picker
                            ' ignored.
                            .SQLWhere = String.Format("{0} BETWEEN {1}{2} 00:00:00{1} AND {1}{2} 23:59:59{1}", fieldName, SqlDateDelimiter, compareDate.ToString("yyyy-MM-dd"))
                            .EnglishWhere = String.Format("{0} equals {1}", displayName, compareDate.ToString("d"))
                        Else
                            ' Other fields match the whole chosen minute, for example 14:30:00
                            ' through 14:30:59.
                            .SQLWhere = String.Format("{0} BETWEEN {1}{2}:00{1} AND {1}{2}:59{1}", fieldName, SqlDateDelimiter, compareDate.ToString("yyyy-MM-dd HH:mm"))
                            .EnglishWhere = String.Format("{0} equals {1}", displayName, compareDate.ToString("g"))
                        End If

                    ' ">" starts after the chosen day (or minute) and "<" ends before it; ">=" and
                    ' "<=" include it.
                    Case ">=", ">"
                        If m_ReportSelection.rpsDataType.Equals("d") Then
                            .SQLWhere = String.Format("{0} {3} {1}{2} {4}{1}", fieldName, SqlDateDelimiter, compareDate.ToString("yyyy-MM-dd"), [operator], If([operator] = ">", "23:59:59", "00:00:00"))
                            ' The English wording reads "greater than" for both ">" and ">=".
                            .EnglishWhere = String.Format("{0} greater than {1}", displayName, compareDate.ToString("d"))
                        Else
                            .SQLWhere = String.Format("{0} {3} {1}{2}:{4}{1}", fieldName, SqlDateDelimiter, compareDate.ToString("yyyy-MM-dd HH:mm"), [operator], If([operator] = ">", "59", "00"))
                            .EnglishWhere = String.Format("{0} greater than {1}", displayName, compareDate.ToString("g"))
                        End If

                    Case "<=", "<"
                        If m_ReportSelection.rpsDataType.Equals("d") Then
                            .SQLWhere = String.Format("{0} {3} {1}{2} {4}{1}", fieldName, SqlDateDelimiter, compareDate.ToString("yyyy-MM-dd"), [operator], If([operator] = "<", "00:00:00", "23:59:59"))
                            ' The English wording reads "less than" for both "<" and "<=".
                            .EnglishWhere = String.Format("{0} less than {1}", displayName, compareDate.ToString("d"))
                        Else
                            .SQLWhere = String.Format("{0} {3} {1}{2}:{4}{1}", fieldName, SqlDateDelimiter, compareDate.ToString("yyyy-MM-dd HH:mm"), [operator], If([operator] = "<", "00", "59"))
                            .EnglishWhere = String.Format("{0} less than {1}", displayName, compareDate.ToString("g"))
                        End If

                    Case Else
                        .SQLWhere = String.Empty
                        .EnglishWhere = String.Empty
                        ' The method name fills {0} and the selection fills {1}, so the selection
                        ' is printed first.
                        LogMessage("Unknown operator, no filter criteria created for {1}({0})", Reflection.MethodInfo.GetCurrentMethod.Name.ToString, m_ReportSelection.ToString)

                End Select

            End With

        End If

        Return criteria

    End Function

#End Region

    Private Sub chkEnableDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableDate.CheckedChanged

        Dim checkBox As CheckBox = TryCast(sender, CheckBox)

        If checkBox IsNot Nothing Then

            dtpDate.Enabled = checkBox.Checked
            ' A "d" field compares only whole days, so its time picker stays disabled.
            If Not m_ReportSelection.rpsDataType.Equals("d") Then
                dtpTime.Enabled = checkBox.Checked
            End If
        End If

    End Sub


End Class
