' Rebuilds dates from their components to drop sub-second or seconds precision, and formats text
' with a length cap.
Imports System.Globalization

Module modDispatchGateUtilities

    Friend Function DateNow() As Date
        Dim current As Date = Date.Now
        ' Rebuilding from components discards milliseconds and smaller ticks. The new value's Kind
        ' is Unspecified, not the Local that Date.Now carries.
        Dim result As New Date(current.Year, current.Month, current.Day, current.Hour, current.Minute, current.Second)
        Return result
    End Function

    Friend Function DateNowZeroSeconds() As Date
        Dim current As Date = Date.Now
        Dim result As New Date(current.Year, current.Month, current.Day, current.Hour, current.Minute, 0)
        Return result
    End Function

    Friend Function DateToday() As Date
        Dim current As Date = Date.Now
        Dim result As New Date(current.Year, current.Month, current.Day)
        Return result
    End Function

    Friend Function DateStripMilliseconds(ByVal dt As Date) As Date
        Dim result As New Date(dt.Year, dt.Month, dt.Day, dt.Hour, dt.Minute, dt.Second)
        Return result
    End Function

    Friend Function DateStripSeconds(ByVal dt As Date) As Date
        Dim result As New Date(dt.Year, dt.Month, dt.Day, dt.Hour, dt.Minute, 0)
        Return result
    End Function

    Friend Function FormatMax(ByVal text As String, ByVal maxLength As Integer, ByVal ParamArray args As Object()) As String
        Dim result As String = String.Empty
        ' Returns String.Empty when text is Nothing or maxLength is zero or negative. Example:
        ' FormatMax("Job {0}", 5, 1234) formats "Job 1234" (8 characters) and cuts it to "Job 1".
        If text IsNot Nothing AndAlso maxLength > 0 Then
            result = String.Format(CultureInfo.InvariantCulture, text, args)
            If result.Length > maxLength Then
                result = result.Substring(0, maxLength)
            End If
        End If
        Return result
    End Function

End Module
