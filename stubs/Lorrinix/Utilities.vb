' Stand-in for the maker's Lorrinix.Common Utilities class (the program's ICU object): dates, new
' lines, bounded string formatting and cutting, null handling, telephone cleaning, old log-file
' clean-up, and the LogMessage / LogException events the program handles.
' Written from the program's calls only.
Namespace Global.Lorrinix

    Public Class LorrinixLogEventArgs
        Inherits EventArgs
        Public Sub New(message As String)
            Me.Message = message
        End Sub
        Public ReadOnly Property Message As String
    End Class

    Public Class LorrinixExceptionEventArgs
        Inherits EventArgs
        Public Sub New(exception As Exception, methodName As String)
            Me.Exception = exception
            Me.MethodName = methodName
        End Sub
        Public ReadOnly Property Exception As Exception
        Public ReadOnly Property MethodName As String
    End Class

    Public Class Utilities

        Public Event LogMessage As EventHandler(Of LorrinixLogEventArgs)
        Public Event LogException As EventHandler(Of LorrinixExceptionEventArgs)

        ''' <summary>The access key is not checked.</summary>
        Public Sub New(accessKey As String)
        End Sub

        Public Function NewLine(Optional count As Integer = 1) As String
            Return String.Concat(Enumerable.Repeat(vbCrLf, Math.Max(count, 0)))
        End Function

        ''' <summary>Now, to the whole second.</summary>
        Public Function DateNow() As Date
            Dim n As Date = Date.Now
            Return n.AddTicks(-(n.Ticks Mod TimeSpan.TicksPerSecond))
        End Function

        Public Function DateToday() As Date
            Return Date.Today
        End Function

        ''' <summary>String.Format, cut to maxLength characters.</summary>
        Public Function FormatEx(format As String, maxLength As Integer, ParamArray args() As Object) As String
            Dim s As String = String.Format(format, args)
            If maxLength > 0 AndAlso s.Length > maxLength Then s = s.Substring(0, maxLength)
            Return s
        End Function

        Public Function NullToString(value As Object, Optional defaultValue As String = "") As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return defaultValue
            Return value.ToString()
        End Function

        Public Function DBNullToNothing(value As Object) As Object
            If TypeOf value Is DBNull Then Return Nothing
            Return value
        End Function

        ''' <summary>value held within [min, max].</summary>
        Public Function GetMaxOrMin(value As Integer, min As Integer, max As Integer) As Integer
            Return Math.Max(min, Math.Min(max, value))
        End Function

        ''' <summary>value cut to maxLength; truncatedCount goes up by one when it was cut.</summary>
        Public Function Substring(value As String, maxLength As Integer, ByRef truncatedCount As Integer) As String
            If value Is Nothing Then Return String.Empty
            If value.Length <= maxLength Then Return value
            truncatedCount += 1
            Return value.Substring(0, maxLength)
        End Function

        ''' <summary>Keeps the digits only; keepLeadingPlus keeps a leading "+", keepSpaces keeps spaces.</summary>
        Public Function CleanTelephoneNumber(value As String, keepLeadingPlus As Boolean, keepSpaces As Boolean) As String
            If String.IsNullOrEmpty(value) Then Return String.Empty
            Dim sb As New System.Text.StringBuilder
            Dim t As String = value.Trim()
            For i As Integer = 0 To t.Length - 1
                Dim c As Char = t(i)
                If Char.IsDigit(c) OrElse (keepSpaces AndAlso c = " "c) OrElse (keepLeadingPlus AndAlso c = "+"c AndAlso i = 0) Then sb.Append(c)
            Next
            Return sb.ToString().Trim()
        End Function

        ''' <summary>Deletes the files in folder whose names start with fileNamePrefix and that were
        ''' last written more than daysToKeep days ago. Errors are reported through LogException.</summary>
        Public Sub DeleteOldLogFiles(folder As System.IO.DirectoryInfo, fileNamePrefix As String, daysToKeep As Integer)
            Try
                If folder Is Nothing OrElse Not folder.Exists Then Return
                Dim limit As Date = Date.Now.AddDays(-daysToKeep)
                For Each fi As System.IO.FileInfo In folder.GetFiles(fileNamePrefix & "*")
                    If fi.LastWriteTime < limit Then
                        fi.Delete()
                        RaiseEvent LogMessage(Me, New LorrinixLogEventArgs("Deleted old log file " & fi.FullName))
                    End If
                Next
            Catch ex As Exception
                RaiseEvent LogException(Me, New LorrinixExceptionEventArgs(ex, "DeleteOldLogFiles"))
            End Try
        End Sub

    End Class

End Namespace
