''' <summary>
''' Carries the counts and messages from a job import in settable properties and formats them for
''' logging through ToString. Callers fill in the line, zero-length, truncated and imported counts
''' plus the timing and message strings; nothing here computes or checks them. ToString writes four
''' labelled lines from a subset of the fields and trims the trailing line break.
''' </summary>
Friend Class ImportJobsResult

    Private m_ZeroLengthCount As Integer
    Private m_TruncatedCount As Integer
    Private m_LinesReadCount As Integer
    Private m_TotalImported As Integer

    ''' <summary>
    ''' The string fields start as empty strings rather than Nothing, so ToString on a fresh
    ''' instance prints blank values instead of failing on the TimeElapsed call.
    ''' </summary>
    Private m_ResultsMessage As String = String.Empty
    Private m_TimeElapsed As String = String.Empty
    Private m_InvalidDataMessage As String = String.Empty
    Private m_TruncatedDataMessage As String = String.Empty
    Private m_ErrorMessage As String = String.Empty

    Public Property ZeroLengthCount() As Integer
        Get
            Return m_ZeroLengthCount
        End Get
        Set(ByVal Value As Integer)
            m_ZeroLengthCount = Value
        End Set
    End Property
    Public Property TruncatedCount() As Integer
        Get
            Return m_TruncatedCount
        End Get
        Set(ByVal Value As Integer)
            m_TruncatedCount = Value
        End Set
    End Property
    Public Property LinesReadCount() As Integer
        Get
            Return m_LinesReadCount
        End Get
        Set(ByVal Value As Integer)
            m_LinesReadCount = Value
        End Set
    End Property
    Public Property TotalImported() As Integer
        Get
            Return m_TotalImported
        End Get
        Set(ByVal Value As Integer)
            m_TotalImported = Value
        End Set
    End Property

    Public Property ResultsMessage() As String
        Get
            Return m_ResultsMessage
        End Get
        Set(ByVal Value As String)
            m_ResultsMessage = Value
        End Set
    End Property

    Public Property TimeElapsed() As String
        Get
            Return m_TimeElapsed
        End Get
        Set(ByVal Value As String)
            m_TimeElapsed = Value
        End Set
    End Property

    Public Property InvalidDataMessage() As String
        Get
            Return m_InvalidDataMessage
        End Get
        Set(ByVal Value As String)
            m_InvalidDataMessage = Value
        End Set
    End Property

    Public Property TruncatedDataMessage() As String
        Get
            Return m_TruncatedDataMessage
        End Get
        Set(ByVal Value As String)
            m_TruncatedDataMessage = Value
        End Set
    End Property

    Public Property ErrorMessage() As String
        Get
            Return m_ErrorMessage
        End Get
        Set(ByVal Value As String)
            m_ErrorMessage = Value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Dim result As New Text.StringBuilder
        Try
            ' The first line holds the counts and the elapsed time; the error, invalid-data and
            ' results messages follow on their own lines. TotalImported and TruncatedDataMessage
            ' are not printed. For example, 0 zero-length, 120 lines read, "3.5" elapsed and 2
            ' truncated give "ZeroLengthCount: 0; LinesReadCount: 120; SecondsElapsed: 3.5;
            ' TruncatedCount: 2".
            result.AppendFormat("ZeroLengthCount: {0}; LinesReadCount: {1}; SecondsElapsed: {2}; TruncatedCount: {3}{4}", _
                m_ZeroLengthCount.ToString, _
                m_LinesReadCount.ToString, _
                m_TimeElapsed.ToString, _
                m_TruncatedCount.ToString, _
                vbCrLf)
            result.AppendFormat("ErrorMessage: {0}{1}", _
                m_ErrorMessage, _
                vbCrLf)
            result.AppendFormat("InvalidDataMessage: {0}{1}", _
                m_InvalidDataMessage, _
                vbCrLf)
            result.AppendFormat("ResultsMessage: {0}{1}", _
                m_ResultsMessage, _
                vbCrLf)
        Catch ex As Exception
            ' If TimeElapsed has been set to Nothing, its ToString call throws before the first
            ' line is appended. In that case the exception text and a fixed note are all that is
            ' returned.
            result.Append(ex.Message)
            result.Append("An error occurred printing out class")
        End Try
        ' Trim removes the final vbCrLf, along with any leading or trailing whitespace at the ends
        ' of the output.
        Return result.ToString.Trim
    End Function

End Class
