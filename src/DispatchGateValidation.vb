Imports System.Text

''' <summary>
''' Keeps text within its column's length and remembers every value it had to cut.
''' </summary>
Friend Class DispatchGateValidation
    Private m_Messages As New StringBuilder

    ''' <summary>
    ''' Returns the value cut to maxLength (Nothing becomes an empty string); a cut value is
    ''' recorded for ToString.
    ''' </summary>
    Friend Function ValidateLength(ByVal fieldName As String, ByVal value As String, ByVal maxLength As Integer) As String
        If value Is Nothing Then Return String.Empty
        If value.Length <= maxLength Then Return value
        Dim truncated As String = value.Substring(0, maxLength)
        m_Messages.AppendFormat("{0} [{1}] to [{2}]{3}", fieldName, value, truncated, ControlChars.NewLine)
        Return truncated
    End Function

    ''' <summary>
    ''' Every truncation recorded so far, one per line; empty when there were none.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return m_Messages.ToString()
    End Function
End Class
