' Holds one recurring job schedule as plain fields behind read/write properties, and turns those
' fields into a short readable sentence. Description and GetRecurrencePatternDescription build
' that sentence from three parts: the disabled flag, the required time, and the fields chosen by
' the top-level pattern. Three shared helpers turn zero-based indexes into ordinal, weekday and
' month text. Yearly schedules reuse the monthly date, ordinal and weekday fields, so those must
' be set even when the pattern is yearly. Nothing checks whether the fields fit together; callers
' fill them in any order before asking for the description.
Imports Lorrinix.dispatchGate.DispatchGateEnums

''' <summary>
''' There is no constructor, so a new instance starts with the field defaults below.
''' </summary>
Friend Class DispatchGateRecurringPattern

    Private m_repRID As Integer
    Private m_repJobRID As Integer
    ''' <summary>
    ''' The description shows only the time of day from this value. When it is Nothing, the
    ''' description stops after the status prefix and adds an unknown-time note.
    ''' </summary>
    Private m_repRequiredTime As Nullable(Of DateTime)
    Private m_repJobDuration As Integer
    Private m_repInitiateTime As Integer
    ''' <summary>
    ''' With this default, the daily sub-pattern default and a day count of 1, a fresh instance that
    ''' has a required time describes itself as that time followed by "every day".
    ''' </summary>
    Private m_repPattern As RecurrencePattern = RecurrencePattern.Everyday
    Private m_repDailyPattern As RecurrenceEveryDayPattern = RecurrenceEveryDayPattern.EveryDays
    ''' <summary>
    ''' Exactly 1 picks the singular wording. Any other value, including 0 or a negative number,
    ''' prints as "every N days".
    ''' </summary>
    Private m_repDailyNumOfDays As Integer = 1
    Private m_repDaysOfWeek As Integer
    ''' <summary>
    ''' Exactly 1 gives "every week on selected days". Any other value is printed as the week
    ''' interval.
    ''' </summary>
    Private m_repWeeklyNumOfWeeks As Integer = 1
    Private m_repMonthlyPattern As RecurrenceMonthlyDayPattern = RecurrenceMonthlyDayPattern.DateOfMonth
    ''' <summary>
    ''' Day of month printed as a plain number, read by both the monthly date pattern and the yearly
    ''' date pattern. For example, 15 with yearly month 2 gives "every Mar 15".
    ''' </summary>
    Private m_repMonthlyDate As Integer = 1
    Private m_repMonthlyNumOfMonths As Integer = 1
    ''' <summary>
    ''' Zero-based ordinal read through GetNumericPlace, where 0 to 3 become 1st to 4th and anything
    ''' else prints as its bare number. The yearly day-of-month pattern also reads it.
    ''' </summary>
    Private m_repMonthlyDay As Integer
    ''' <summary>
    ''' Zero-based weekday index for GetDayOfWeek, where 0 is Sun and 6 is Sat. Shared by the
    ''' monthly and yearly day-of-month patterns.
    ''' </summary>
    Private m_repMonthlyWeekDay As Integer
    Private m_repYearlyPattern As RecurrenceYearlyMonthPattern = RecurrenceYearlyMonthPattern.DateOfMonth
    ''' <summary>
    ''' Zero-based month index for GetMonthOfYear, so 0 is Jan and 11 is Dec.
    ''' </summary>
    Private m_repYearlyMonth As Integer
    Private m_repNextOccurrence As Nullable(Of DateTime)
    Private m_repLastOccurrence As Nullable(Of DateTime)
    Private m_repDisabled As Boolean
    Private m_repRecurrenceRange As RecurrenceRangePattern = RecurrenceRangePattern.NoEnd
    Private m_repRecurrenceOccurrence As Integer = 1
    Private m_repRecurrenceCount As Integer
    Private m_repRecurrenceEndDate As Nullable(Of DateTime)

    Public Property repRID() As Integer
        Get
            Return m_repRID
        End Get
        Set(ByVal Value As Integer)
            m_repRID = Value
        End Set
    End Property

    Public Property repJobRID() As Integer
        Get
            Return m_repJobRID
        End Get
        Set(ByVal Value As Integer)
            m_repJobRID = Value
        End Set
    End Property

    Public Property repRequiredTime() As Nullable(Of DateTime)
        Get
            Return m_repRequiredTime
        End Get
        Set(ByVal Value As Nullable(Of DateTime))
            m_repRequiredTime = Value
        End Set
    End Property

    Public Property repJobDuration() As Integer
        Get
            Return m_repJobDuration
        End Get
        Set(ByVal Value As Integer)
            m_repJobDuration = Value
        End Set
    End Property

    Public Property repInitiateTime() As Integer
        Get
            Return m_repInitiateTime
        End Get
        Set(ByVal Value As Integer)
            m_repInitiateTime = Value
        End Set
    End Property

    Public Property repPattern() As RecurrencePattern
        Get
            Return m_repPattern
        End Get
        Set(ByVal Value As RecurrencePattern)
            m_repPattern = Value
        End Set
    End Property

    Public Property repDailyPattern() As RecurrenceEveryDayPattern
        Get
            Return m_repDailyPattern
        End Get
        Set(ByVal Value As RecurrenceEveryDayPattern)
            m_repDailyPattern = Value
        End Set
    End Property

    Public Property repDailyNumOfDays() As Integer
        Get
            Return m_repDailyNumOfDays
        End Get
        Set(ByVal Value As Integer)
            m_repDailyNumOfDays = Value
        End Set
    End Property

    Public Property repDaysOfWeek() As Integer
        Get
            Return m_repDaysOfWeek
        End Get
        Set(ByVal Value As Integer)
            m_repDaysOfWeek = Value
        End Set
    End Property

    Public Property repWeeklyNumOfWeeks() As Integer
        Get
            Return m_repWeeklyNumOfWeeks
        End Get
        Set(ByVal Value As Integer)
            m_repWeeklyNumOfWeeks = Value
        End Set
    End Property

    Public Property repMonthlyPattern() As RecurrenceMonthlyDayPattern
        Get
            Return m_repMonthlyPattern
        End Get
        Set(ByVal Value As RecurrenceMonthlyDayPattern)
            m_repMonthlyPattern = Value
        End Set
    End Property

    Public Property repMonthlyDate() As Integer
        Get
            Return m_repMonthlyDate
        End Get
        Set(ByVal Value As Integer)
            m_repMonthlyDate = Value
        End Set
    End Property

    Public Property repMonthlyNumOfMonths() As Integer
        Get
            Return m_repMonthlyNumOfMonths
        End Get
        Set(ByVal Value As Integer)
            m_repMonthlyNumOfMonths = Value
        End Set
    End Property

    Public Property repMonthlyDay() As Integer
        Get
            Return m_repMonthlyDay
        End Get
        Set(ByVal Value As Integer)
            m_repMonthlyDay = Value
        End Set
    End Property

    Public Property repMonthlyWeekDay() As Integer
        Get
            Return m_repMonthlyWeekDay
        End Get
        Set(ByVal Value As Integer)
            m_repMonthlyWeekDay = Value
        End Set
    End Property

    Public Property repYearlyPattern() As RecurrenceYearlyMonthPattern
        Get
            Return m_repYearlyPattern
        End Get
        Set(ByVal Value As RecurrenceYearlyMonthPattern)
            m_repYearlyPattern = Value
        End Set
    End Property

    Public Property repYearlyMonth() As Integer
        Get
            Return m_repYearlyMonth
        End Get
        Set(ByVal Value As Integer)
            m_repYearlyMonth = Value
        End Set
    End Property

    Public Property repNextOccurrence() As Nullable(Of DateTime)
        Get
            Return m_repNextOccurrence
        End Get
        Set(ByVal Value As Nullable(Of DateTime))
            m_repNextOccurrence = Value
        End Set
    End Property

    Public Property repLastOccurrence() As Nullable(Of DateTime)
        Get
            Return m_repLastOccurrence
        End Get
        Set(ByVal Value As Nullable(Of DateTime))
            m_repLastOccurrence = Value
        End Set
    End Property


    Public Property repDisabled() As Boolean
        Get
            Return m_repDisabled
        End Get
        Set(ByVal Value As Boolean)
            m_repDisabled = Value
        End Set
    End Property

    Public Property repRecurrenceRange() As RecurrenceRangePattern
        Get
            Return m_repRecurrenceRange
        End Get
        Set(ByVal Value As RecurrenceRangePattern)
            m_repRecurrenceRange = Value
        End Set
    End Property

    Public Property repRecurrenceOccurrence() As Integer
        Get
            Return m_repRecurrenceOccurrence
        End Get
        Set(ByVal Value As Integer)
            m_repRecurrenceOccurrence = Value
        End Set
    End Property

    Public Property repRecurrenceCount() As Integer
        Get
            Return m_repRecurrenceCount
        End Get
        Set(ByVal Value As Integer)
            m_repRecurrenceCount = Value
        End Set
    End Property

    Public Property repRecurrenceEndDate() As Nullable(Of DateTime)
        Get
            Return m_repRecurrenceEndDate
        End Get
        Set(ByVal Value As Nullable(Of DateTime))
            m_repRecurrenceEndDate = Value
        End Set
    End Property


    ''' <summary>
    ''' Rebuilds the text on every read instead of caching it, so it follows the current field
    ''' values. The property is typed as Object, but the value returned is always a String.
    ''' </summary>
    Public ReadOnly Property Description() As Object
        Get
            'format a string that describes the recurring job
            Return GetRecurrencePatternDescription()
        End Get
    End Property

    ''' <summary>
    ''' Builds the text in three stages: an optional "Disabled " prefix, the required time in the
    ''' current culture's short time format, then a phrase for the selected pattern. For example, a
    ''' disabled schedule at 09:30 with the everyday pattern and 2 days gives "Disabled 9:30 AM
    ''' every 2 days" under an en-US culture. Any exception is caught, and a generic note is
    ''' appended after whatever text was already built.
    ''' </summary>
    Friend Function GetRecurrencePatternDescription() As String
        Dim result As New Text.StringBuilder
        Try
            'add status
            If m_repDisabled Then
                result.AppendFormat("Disabled ")
            End If
            ' The required time must be present for the rest to run. Without it the method returns
            ' early, so no pattern text appears even when the pattern fields are set.
            If m_repRequiredTime.HasValue Then
                result.AppendFormat("{0} ", m_repRequiredTime.Value.ToString("t"))
            Else
                result.AppendFormat("Unknown required time")
                Return result.ToString
            End If
            With Me
                ' The inner Select Case blocks have no Case Else. An unrecognised sub-pattern
                ' therefore leaves the result as just the status and the time.
                Select Case m_repPattern
                    Case RecurrencePattern.Everyday
                        Select Case m_repDailyPattern
                            Case RecurrenceEveryDayPattern.EveryDays
                                If m_repDailyNumOfDays.Equals(1) Then
                                    result.AppendFormat("every day")
                                Else
                                    result.AppendFormat("every {0} days", m_repDailyNumOfDays)
                                End If
                            Case RecurrenceEveryDayPattern.EveryWeekDay
                                result.AppendFormat("every weekday")
                            Case RecurrenceEveryDayPattern.EveryWeekendDay
                                result.AppendFormat("every weekend day")
                        End Select
                    Case RecurrencePattern.SelectedDays
                        ' Only the week interval is described; the chosen weekdays are not spelled
                        ' out.
                        If m_repWeeklyNumOfWeeks.Equals(1) Then
                            result.AppendFormat("every week on selected days")
                        Else
                            result.AppendFormat("every {0} weeks on selected days", m_repWeeklyNumOfWeeks)
                        End If
                    Case RecurrencePattern.MonthlyDay
                        Select Case m_repMonthlyPattern
                            Case RecurrenceMonthlyDayPattern.DateOfMonth
                                If m_repMonthlyNumOfMonths.Equals(1) Then
                                    result.AppendFormat("day {0} of every month", m_repMonthlyDate)
                                Else
                                    result.AppendFormat("day {0} of every {1} months", m_repMonthlyDate, m_repMonthlyNumOfMonths)
                                End If
                            Case RecurrenceMonthlyDayPattern.DayOfMonth
                                If m_repMonthlyNumOfMonths.Equals(1) Then
                                    ' Example: ordinal 2 and weekday 1 with interval 1 give "the
                                    ' 3rd Mon of every month". With interval 3 they give "the 3rd
                                    ' Mon of every 3 months".
                                    result.AppendFormat("the {0} {1} of every month", GetNumericPlace(m_repMonthlyDay), GetDayOfWeek(m_repMonthlyWeekDay))
                                Else
                                    result.AppendFormat("the {0} {1} of every {2} months", GetNumericPlace(m_repMonthlyDay), GetDayOfWeek(m_repMonthlyWeekDay), m_repMonthlyNumOfMonths)
                                End If
                        End Select
                    Case RecurrencePattern.YearlyMonth
                        ' The yearly wording reads the monthly date, ordinal and weekday fields
                        ' and ignores the month interval.
                        Select Case m_repYearlyPattern
                            Case RecurrenceYearlyMonthPattern.DateOfMonth
                                result.AppendFormat("every {0} {1}", GetMonthOfYear(m_repYearlyMonth), m_repMonthlyDate)
                            Case RecurrenceYearlyMonthPattern.DayOfMonth
                                result.AppendFormat("the {0} {1} of every {2}", GetNumericPlace(m_repMonthlyDay), GetDayOfWeek(m_repMonthlyWeekDay), GetMonthOfYear(m_repYearlyMonth))
                        End Select
                    Case Else
                        ' AppendLine here and in the catch block adds a trailing line break that
                        ' the other branches do not add.
                        result.AppendLine("Unknown schedule pattern [" & m_repPattern.ToString & "]")
                End Select
            End With
        Catch ex As Exception
            result.AppendLine("Unknown recurrence pattern")
        End Try
        Return result.ToString
    End Function

    ''' <summary>
    ''' Index 0 maps to "1st", so stored ordinals are zero-based. Values outside 0 to 3 keep the
    ''' initial ToString text; for example, 4 returns "4" and -1 returns "-1".
    ''' </summary>
    Private Shared Function GetNumericPlace(ByVal value As Integer) As String
        Dim result As String = value.ToString
        Select Case value
            Case 0
                result = "1st"
            Case 1
                result = "2nd"
            Case 2
                result = "3rd"
            Case 3
                result = "4th"
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Returns a three-letter weekday for 0 to 6 starting at Sunday, the same order as
    ''' System.DayOfWeek. Any other value comes back as its digits.
    ''' </summary>
    Private Shared Function GetDayOfWeek(ByVal value As Integer) As String
        Dim result As String = value.ToString
        Select Case value
            Case 0
                result = "Sun"
            Case 1
                result = "Mon"
            Case 2
                result = "Tue"
            Case 3
                result = "Wed"
            Case 4
                result = "Thu"
            Case 5
                result = "Fri"
            Case 6
                result = "Sat"
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Returns a three-letter month for zero-based 0 to 11. A one-based December stored as 12 would
    ''' therefore print as "12" rather than a name.
    ''' </summary>
    Private Shared Function GetMonthOfYear(ByVal value As Integer) As String
        Dim result As String = value.ToString
        Select Case value
            Case 0
                result = "Jan"
            Case 1
                result = "Feb"
            Case 2
                result = "Mar"
            Case 3
                result = "Apr"
            Case 4
                result = "May"
            Case 5
                result = "Jun"
            Case 6
                result = "Jul"
            Case 7
                result = "Aug"
            Case 8
                result = "Sep"
            Case 9
                result = "Oct"
            Case 10
                result = "Nov"
            Case 11
                result = "Dec"
        End Select
        Return result
    End Function

End Class
