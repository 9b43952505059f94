Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RecurrencePatternRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub SyncRecurrencePatternData(ByVal rp As DispatchGateRecurringPattern)
            Try
                With rp
                    Me.repJobRID = .repJobRID
                    If .repRequiredTime.HasValue Then
                        Me.repRequiredTime = modDispatchGateUtilities.DateStripMilliseconds(CDate(.repRequiredTime))
                    Else
                        Me.SetrepRequiredTimeNull()
                    End If
                    Me.repJobDuration = .repJobDuration
                    Me.repInitiateTime = .repInitiateTime
                    Me.repPattern = .repPattern
                    Me.repDailyPattern = .repDailyPattern
                    Me.repDailyNumOfDays = .repDailyNumOfDays
                    Me.repDaysOfWeek = .repDaysOfWeek
                    Me.repWeeklyNumOfWeeks = .repWeeklyNumOfWeeks
                    Me.repMonthlyPattern = .repMonthlyPattern
                    Me.repMonthlyDate = .repMonthlyDate
                    Me.repMonthlyNumOfMonths = .repMonthlyNumOfMonths
                    Me.repMonthlyDay = .repMonthlyDay
                    Me.repMonthlyWeekDay = .repMonthlyWeekDay
                    Me.repYearlyPattern = .repYearlyPattern
                    Me.repYearlyMonth = .repYearlyMonth
                    If .repNextOccurrence.HasValue Then
                        Me.repNextOccurrence = modDispatchGateUtilities.DateStripMilliseconds(CDate(.repNextOccurrence))
                    Else
                        Me.SetrepNextOccurrenceNull()
                    End If
                    If .repLastOccurrence.HasValue Then
                        Me.repLastOccurrence = modDispatchGateUtilities.DateStripMilliseconds(CDate(.repLastOccurrence))
                    Else
                        Me.SetrepLastOccurrenceNull()
                    End If
                    Me.repDisabled = .repDisabled
                    Me.repRecurrenceRange = .repRecurrenceRange
                    Me.repRecurrenceOccurrence = .repRecurrenceOccurrence
                    Me.repRecurrenceCount = .repRecurrenceCount
                    If .repRecurrenceEndDate.HasValue Then
                        Me.repRecurrenceEndDate = modDispatchGateUtilities.DateStripMilliseconds(CDate(.repRecurrenceEndDate))
                    Else
                        Me.SetrepRecurrenceEndDateNull()
                    End If
                End With
            Catch ex As Exception
                LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
            End Try
        End Sub
    End Class
    
End Class
