Imports Lorrinix.dispatchGate.DispatchGateEnums

' The Recurring tab shows each recurrence pattern through its description.
Public Class RecurringPatternTests

    <Fact>
    Public Sub DescribesEachPatternKindInWords()
        ' With repPattern left at its default, the description comes out as the every-N-days form,
        ' here "every 3 days" from repDailyNumOfDays.
        Dim p As New DispatchGateRecurringPattern With {.repRequiredTime = New Date(2026, 12, 14, 9, 30, 0), .repDailyNumOfDays = 3}
        ' The "t" format uses the current culture's short time, so every expected string is built
        ' from this value rather than a fixed time text.
        Dim time As String = p.repRequiredTime.Value.ToString("t")
        Assert.Equal(time & " every 3 days", p.GetRecurrencePatternDescription())

        p.repPattern = RecurrencePattern.MonthlyDay
        p.repMonthlyPattern = RecurrenceMonthlyDayPattern.DayOfMonth
        p.repMonthlyDay = 1
        p.repMonthlyWeekDay = 2
        Assert.Equal(time & " the 2nd Tue of every month", p.GetRecurrencePatternDescription())

        p.repPattern = RecurrencePattern.YearlyMonth
        p.repYearlyPattern = RecurrenceYearlyMonthPattern.DateOfMonth
        ' The expected "Dec" shows that repYearlyMonth counts months from zero: 11 is the twelfth
        ' month.
        p.repYearlyMonth = 11
        p.repMonthlyDate = 25
        ' A disabled pattern keeps its full wording and only gains the "Disabled " prefix.
        p.repDisabled = True
        Assert.Equal("Disabled " & time & " every Dec 25", p.GetRecurrencePatternDescription())
    End Sub

    <Fact>
    Public Sub PatternWithoutTimeSaysSo()
        Dim p As New DispatchGateRecurringPattern
        ' With no required time, this text replaces the whole description, whatever the pattern
        ' fields hold.
        Assert.Equal("Unknown required time", p.GetRecurrencePatternDescription())
    End Sub
End Class
