''' <summary>
''' Small helper types: an animated loading caption, grid report settings, read-only lookup
''' snapshots built from dataset rows, an event-args wrapper, and argument and result holders for
''' client and job import and export runs. The lookup classes copy row columns once in their
''' constructors and substitute defaults for nulls, so later readers never deal with DBNull. The
''' argument classes hide their parameterless constructor, so values must be supplied when they are
''' built. The result classes are filled through setters and summarised by ToString.
''' LoadingDataInProgressText keeps a counter and a dot suffix between calls, so each
''' GetProgressText call advances its animation.
''' </summary>
Friend Class LoadingDataInProgressText
    ''' <summary>
    ''' Dot suffix written after the caption. It grows by " ." on each call and restarts as a single
    ''' "." when the counter wraps.
    ''' </summary>
    Private m_Dots As String = String.Empty
    ''' <summary>
    ''' Counts calls since the last wrap; the increment that takes it to 6 restarts the dots.
    ''' </summary>
    Private m_Counter As Integer
    ''' <summary>
    ''' Caption used by the parameterless constructor; the other constructor replaces it.
    ''' </summary>
    Private m_Text As String = "Loading Data"

    Public Sub New()

    End Sub
    Public Sub New(ByVal loadingText As String)
        m_Text = loadingText
    End Sub
    ''' <summary>
    ''' Returns the caption as it stands and only then advances the animation, so the first call
    ''' shows the bare text. With the default caption the first six calls return "Loading Data"
    ''' followed by zero to five dots. The sixth call also resets the suffix to ".", so the seventh
    ''' call returns "Loading Data ." and each later cycle runs from one to six dots.
    ''' </summary>
    Public Function GetProgressText() As String
        ' Trim removes the trailing space the format leaves when m_Dots is empty. Inner spacing is
        ' kept, which is why the first cycle shows two spaces before its dots and later cycles
        ' show one.
        Dim returnstring As String = String.Format("{0} {1}", m_Text, m_Dots).Trim
        m_Counter += 1
        ' Counter values 1 to 5 append another dot; the sixth increment wraps the counter to 0 and
        ' restarts the suffix instead.
        If m_Counter > 5 Then
            m_Dots = "."
            m_Counter = 0
        Else
            m_Dots += " ."
        End If
        Return returnstring
    End Function
End Class
''' <summary>
''' Mutable settings for one grid report: whether it is used, its report number, the grid key it
''' belongs to, its display name, the grouping, sorting and filter switches, and up to four grouping
''' and four sorting column numbers. A column value of 0 is what the Clear methods and null row
''' columns leave behind.
''' </summary>
Friend Class DispatchGateGridReport
    Private m_RID As Integer
    Private m_UseReport As Boolean
    Private m_ReportID As Integer
    Private m_GridKeyName As String = String.Empty
    Private m_DisplayName As String = String.Empty
    Private m_AllowGrouping As Boolean
    Private m_AllowSorting As Boolean
    Private m_ShowFilter As Boolean
    Private m_Group1Col As Integer
    Private m_Group2Col As Integer
    Private m_Group3Col As Integer
    Private m_Group4Col As Integer
    Private m_Sort1Col As Integer
    Private m_Sort2Col As Integer
    Private m_Sort3Col As Integer
    Private m_Sort4Col As Integer

    Public Property RID() As Integer
        Get
            Return m_RID
        End Get
        Set(ByVal value As Integer)
            m_RID = value
        End Set
    End Property
    Public Property UseReport() As Boolean
        Get
            Return m_UseReport
        End Get
        Set(ByVal value As Boolean)
            m_UseReport = value
        End Set
    End Property
    Public Property ReportID() As Integer
        Get
            Return m_ReportID
        End Get
        Set(ByVal value As Integer)
            m_ReportID = value
        End Set
    End Property
    Public Property GridKeyName() As String
        Get
            Return m_GridKeyName
        End Get
        Set(ByVal value As String)
            m_GridKeyName = value
        End Set
    End Property
    Public Property DisplayName() As String
        Get
            Return m_DisplayName
        End Get
        Set(ByVal value As String)
            m_DisplayName = value
        End Set
    End Property
    Public Property AllowGrouping() As Boolean
        Get
            Return m_AllowGrouping
        End Get
        Set(ByVal value As Boolean)
            m_AllowGrouping = value
        End Set
    End Property
    Public Property AllowSorting() As Boolean
        Get
            Return m_AllowSorting
        End Get
        Set(ByVal value As Boolean)
            m_AllowSorting = value
        End Set
    End Property
    Public Property ShowFilter() As Boolean
        Get
            Return m_ShowFilter
        End Get
        Set(ByVal value As Boolean)
            m_ShowFilter = value
        End Set
    End Property
    Public Property Group1Col() As Integer
        Get
            Return m_Group1Col
        End Get
        Set(ByVal value As Integer)
            m_Group1Col = value
        End Set
    End Property
    Public Property Group2Col() As Integer
        Get
            Return m_Group2Col
        End Get
        Set(ByVal value As Integer)
            m_Group2Col = value
        End Set
    End Property
    Public Property Group3Col() As Integer
        Get
            Return m_Group3Col
        End Get
        Set(ByVal value As Integer)
            m_Group3Col = value
        End Set
    End Property
    Public Property Group4Col() As Integer
        Get
            Return m_Group4Col
        End Get
        Set(ByVal value As Integer)
            m_Group4Col = value
        End Set
    End Property
    Public Property Sort1Col() As Integer
        Get
            Return m_Sort1Col
        End Get
        Set(ByVal value As Integer)
            m_Sort1Col = value
        End Set
    End Property
    Public Property Sort2Col() As Integer
        Get
            Return m_Sort2Col
        End Get
        Set(ByVal value As Integer)
            m_Sort2Col = value
        End Set
    End Property
    Public Property Sort3Col() As Integer
        Get
            Return m_Sort3Col
        End Get
        Set(ByVal value As Integer)
            m_Sort3Col = value
        End Set
    End Property
    Public Property Sort4Col() As Integer
        Get
            Return m_Sort4Col
        End Get
        Set(ByVal value As Integer)
            m_Sort4Col = value
        End Set
    End Property
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Builds an unsaved report with RID 0 and a generated name, so report number 3 yields "Report
    ''' 3". The flags stay False, the key name stays empty and every column stays 0.
    ''' </summary>
    Public Sub New(ByVal reportNumber As Integer)
        With Me
            .m_RID = 0
            .m_ReportID = reportNumber
            ' Reads m_ReportID, so this line must come after the assignment above; if the two were
            ' swapped, the name would always read "Report 0".
            .m_DisplayName = String.Format("Report {0}", m_ReportID)
        End With
    End Sub
    Public Sub New(ByVal dr As ZenveraLibDS.zenveraGridReportsRow)
        With Me
            ' grpRID is read without a null check, so the row must hold it; the other columns fall
            ' back to the field defaults when null.
            .m_RID = dr.grpRID
            If Not dr.IsgrpUseReportNull Then
                .m_UseReport = dr.grpUseReport
            End If
            If Not dr.IsgrpReportIDNull Then
                .m_ReportID = dr.grpReportID
            End If
            If Not dr.IsgrpGridKeyNameNull Then
                .m_GridKeyName = dr.grpGridKeyName
            Else
                .m_GridKeyName = String.Empty
            End If
            ' A stored name that is null or empty falls back to the generated name, which uses the
            ' ReportID set just above. A row with report ID 7 and a blank name shows "Report 7";
            ' one whose report ID is also null shows "Report 0".
            If Not dr.IsgrpDisplayNameNull AndAlso Not String.IsNullOrEmpty(dr.grpDisplayName) Then
                .m_DisplayName = dr.grpDisplayName
            Else
                .m_DisplayName = String.Format("Report {0}", m_ReportID)
            End If
            If Not dr.IsgrpAllowGroupingNull Then
                .m_AllowGrouping = dr.grpAllowGrouping
            End If
            If Not dr.IsgrpAllowSortingNull Then
                .m_AllowSorting = dr.grpAllowSorting
            End If
            If Not dr.IsgrpShowFilterNull Then
                .m_ShowFilter = dr.grpShowFilter
            End If
            If Not dr.IsgrpGroup1ColNull Then
                .m_Group1Col = dr.grpGroup1Col
            End If
            If Not dr.IsgrpGroup2ColNull Then
                .m_Group2Col = dr.grpGroup2Col
            End If
            If Not dr.IsgrpGroup3ColNull Then
                .m_Group3Col = dr.grpGroup3Col
            End If
            If Not dr.IsgrpGroup4ColNull Then
                .m_Group4Col = dr.grpGroup4Col
            End If
            If Not dr.IsgrpSort1ColNull Then
                .m_Sort1Col = dr.grpSort1Col
            End If
            If Not dr.IsgrpSort2ColNull Then
                .m_Sort2Col = dr.grpSort2Col
            End If
            If Not dr.IsgrpSort3ColNull Then
                .m_Sort3Col = dr.grpSort3Col
            End If
            If Not dr.IsgrpSort4ColNull Then
                .m_Sort4Col = dr.grpSort4Col
            End If
        End With
    End Sub
    ''' <summary>
    ''' Resets only the four sort columns to 0; the grouping columns and the AllowSorting flag keep
    ''' their values.
    ''' </summary>
    Public Sub ClearSortCols()
        m_Sort1Col = 0
        m_Sort2Col = 0
        m_Sort3Col = 0
        m_Sort4Col = 0

    End Sub
    ''' <summary>
    ''' Counterpart of ClearSortCols for grouping: only the four group columns return to 0.
    ''' </summary>
    Public Sub ClearGroupCols()
        m_Group1Col = 0
        m_Group2Col = 0
        m_Group3Col = 0
        m_Group4Col = 0
    End Sub
End Class
''' <summary>
''' Read-only client-rating snapshot; the RID must be present in the row, and a null display name
''' stays empty.
''' </summary>
Friend Class DispatchGateClientRating
    Private m_craRID As Integer
    Private m_craDisplayName As String = String.Empty

    Public ReadOnly Property craRID() As Integer
        Get
            Return m_craRID
        End Get
    End Property
    Public ReadOnly Property craDisplayName() As String
        Get
            Return m_craDisplayName
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.ClientRatingRow)
        With Me
            .m_craRID = dr.craRID
            If Not dr.IscraDisplayNameNull Then
                .m_craDisplayName = dr.craDisplayName
            End If
        End With
    End Sub
End Class
''' <summary>
''' Read-only client-status snapshot with the same null handling as the client-rating class.
''' </summary>
Friend Class DispatchGateClientStatus
    Private m_cstRID As Integer
    Private m_cstDisplayName As String = String.Empty

    Public ReadOnly Property cstRID() As Integer
        Get
            Return m_cstRID
        End Get
    End Property
    Public ReadOnly Property cstDisplayName() As String
        Get
            Return m_cstDisplayName
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.ClientStatusRow)
        With Me
            .m_cstRID = dr.cstRID
            If Not dr.IscstDisplayNameNull Then
                .m_cstDisplayName = dr.cstDisplayName
            End If
        End With
    End Sub
End Class
''' <summary>
''' Read-only credit-rating snapshot; a null display name leaves an empty string.
''' </summary>
Friend Class DispatchGateCreditRating
    Private m_creRID As Integer
    Private m_creDisplayName As String = String.Empty

    Public ReadOnly Property creRID() As Integer
        Get
            Return m_creRID
        End Get
    End Property
    Public ReadOnly Property creDisplayName() As String
        Get
            Return m_creDisplayName
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.CreditRatingRow)
        With Me
            .m_creRID = dr.creRID
            If Not dr.IscreDisplayNameNull Then
                .m_creDisplayName = dr.creDisplayName
            End If
        End With
    End Sub
End Class
Friend Class DispatchGateDispatchCentre
    Private m_dcrRID As Integer
    Private m_dcrName As String = String.Empty

    Public ReadOnly Property dcrRID() As Integer
        Get
            Return m_dcrRID
        End Get
    End Property
    Public ReadOnly Property dcrName() As String
        Get
            Return m_dcrName
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.DispatchCentreRow)
        With Me
            .m_dcrRID = dr.dcrRID
            If Not dr.IsdcrNameNull Then
                .m_dcrName = dr.dcrName
            Else
                ' Unlike the other lookups, a null centre name becomes the literal text "<empty>"
                ' rather than an empty string, so a comparison with String.Empty does not match
                ' it. A stored empty name is kept as empty.
                .m_dcrName = "<empty>"
            End If
        End With
    End Sub
End Class
''' <summary>
''' Public event-argument type carrying the grid report that changed. Report is Friend, so only code
''' in the same assembly can read it. The private parameterless constructor means each instance is
''' built through the Friend constructor with a report.
''' </summary>
Public Class GridReportUpdatedEventArgs
    Inherits System.EventArgs
    Private m_Report As DispatchGateGridReport
    Friend ReadOnly Property Report() As DispatchGateGridReport
        Get
            Return m_Report
        End Get
    End Property
    Friend Sub New(ByVal report As DispatchGateGridReport)
        m_Report = report
    End Sub
    Private Sub New()

    End Sub

End Class
''' <summary>
''' Inputs for a client import: the file name and whether to skip the first row. Both are fixed once
''' the object is built, and the private parameterless constructor forces both to be supplied.
''' </summary>
Friend Class ImportClientsArguments
    Private m_ImportFileName As String = String.Empty
    Private m_IgnoreHeaderRow As Boolean

    Public ReadOnly Property ImportFileName() As String
        Get
            Return m_ImportFileName
        End Get
    End Property
    Public ReadOnly Property IgnoreHeaderRow() As Boolean
        Get
            Return m_IgnoreHeaderRow
        End Get
    End Property


    Friend Sub New(ByVal fileName As String, ByVal ignoreHeader As Boolean)
        m_ImportFileName = fileName
        m_IgnoreHeaderRow = ignoreHeader
    End Sub
    Private Sub New()

    End Sub
End Class
''' <summary>
''' Collects the outcome of a client import. Every value is set from outside through the properties
''' and starts at 0 or an empty string.
''' </summary>
Friend Class ImportClientsResult
    Public Sub New()

    End Sub
    Private m_DuplicateCount As Integer
    Private m_ZeroLengthCount As Integer
    Private m_TruncatedCount As Integer
    Private m_LinesReadCount As Integer
        Private m_TotalImported As Integer
        Private m_ResultsMessage As String = String.Empty
    Private m_TimeElapsed As String = String.Empty
        Private m_InvalidDataMessage As String = String.Empty
        Private m_DuplicateDataMessage As String = String.Empty
        Private m_TruncatedDataMessage As String = String.Empty
        Private m_ErrorMessage As String = String.Empty


        Public Property DuplicateCount() As Integer
            Get
                Return m_DuplicateCount
            End Get
            Set(ByVal value As Integer)
                m_DuplicateCount = value
            End Set
        End Property
        Public Property ZeroLengthCount() As Integer
            Get
                Return m_ZeroLengthCount
            End Get
            Set(ByVal value As Integer)
                m_ZeroLengthCount = value
            End Set
        End Property
        Public Property TruncatedCount() As Integer
            Get
                Return m_TruncatedCount
            End Get
            Set(ByVal value As Integer)
                m_TruncatedCount = value
            End Set
        End Property
        Public Property LinesReadCount() As Integer
            Get
                Return m_LinesReadCount
            End Get
            Set(ByVal value As Integer)
                m_LinesReadCount = value
            End Set
        End Property
        Public Property TotalImported() As Integer
            Get
                Return m_TotalImported
            End Get
            Set(ByVal value As Integer)
                m_TotalImported = value
            End Set
        End Property
        Public Property ResultsMessage() As String
            Get
                Return m_ResultsMessage
            End Get
            Set(ByVal value As String)
                m_ResultsMessage = value
            End Set
        End Property
        Public Property TimeElapsed() As String
            Get
                Return m_TimeElapsed
            End Get
            Set(ByVal value As String)
                m_TimeElapsed = value
            End Set
        End Property
        Public Property InvalidDataMessage() As String
            Get
                Return m_InvalidDataMessage
            End Get
            Set(ByVal value As String)
                m_InvalidDataMessage = value
            End Set
        End Property
        Public Property DuplicateDataMessage() As String
            Get
                Return m_DuplicateDataMessage
            End Get
            Set(ByVal value As String)
                m_DuplicateDataMessage = value
            End Set
        End Property
    Public Property TruncatedDataMessage() As String
        Get
            Return m_TruncatedDataMessage
        End Get
        Set(ByVal value As String)
            m_TruncatedDataMessage = value
        End Set
    End Property
        Public Property ErrorMessage() As String
            Get
                Return m_ErrorMessage
            End Get
            Set(ByVal value As String)
                m_ErrorMessage = value
            End Set
        End Property

        ''' <summary>
        ''' Builds a multi-line summary. The first line holds the counts, with the elapsed-time text
        ''' under the label SecondsElapsed; then come the error, invalid-data and results messages,
        ''' each ending in a newline. TotalImported and the duplicate and truncated messages are not
        ''' written.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim log As New System.Text.StringBuilder
            Try

                ' The setters accept Nothing, so a null TimeElapsed makes .ToString throw a
                ' NullReferenceException, which the Catch below turns into text.
                log.AppendFormat("DuplicateCount: {0}; ZeroLengthCount: {1}; LinesReadCount: {2}; SecondsElapsed: {3}; TruncatedCount: {4}{5}", m_DuplicateCount.ToString, m_ZeroLengthCount.ToString, m_LinesReadCount.ToString, m_TimeElapsed.ToString, m_TruncatedCount.ToString, vbNewLine)

            log.AppendFormat("ErrorMessage: {0}{1}", m_ErrorMessage, vbNewLine)
                log.AppendFormat("InvalidDataMessage: {0}{1}", m_InvalidDataMessage, vbNewLine)
                log.AppendFormat("ResultsMessage: {0}{1}", m_ResultsMessage, vbNewLine)
            Catch ex As Exception
                log.Append(ex.Message)
                log.Append("An error occurred printing out class")
            End Try
            ' Trim removes the newline left after the last line.
            Return log.ToString.Trim
        End Function

End Class
''' <summary>
''' Input for a client export: only the target file name, fixed at construction.
''' </summary>
Friend Class ExportClientsArguments
    Private m_ExportFileName As String = String.Empty

    Public ReadOnly Property ExportFileName() As String
        Get
            Return m_ExportFileName
        End Get
    End Property

    Friend Sub New(ByVal fileName As String)
        m_ExportFileName = fileName
    End Sub
    Private Sub New()

    End Sub
End Class
''' <summary>
''' Outcome of a client export, filled through setters; FilePath is stored but not included in
''' ToString.
''' </summary>
Friend Class ExportClientsResult
    Public Sub New()

    End Sub
    Private m_TotalExported As Integer
    Private m_ResultsMessage As String = String.Empty
    Private m_TimeElapsed As String = String.Empty
    Private m_ErrorMessage As String = String.Empty
    Private m_FilePath As String = String.Empty


    Public Property TotalExported() As Integer
        Get
            Return m_TotalExported
        End Get
        Set(ByVal value As Integer)
            m_TotalExported = value
        End Set
    End Property
    Public Property ResultsMessage() As String
        Get
            Return m_ResultsMessage
        End Get
        Set(ByVal value As String)
            m_ResultsMessage = value
        End Set
    End Property
    Public Property TimeElapsed() As String
        Get
            Return m_TimeElapsed
        End Get
        Set(ByVal value As String)
            m_TimeElapsed = value
        End Set
    End Property
    Public Property ErrorMessage() As String
        Get
            Return m_ErrorMessage
        End Get
        Set(ByVal value As String)
            m_ErrorMessage = value
        End Set
    End Property

    Public Property FilePath() As String
        Get
            Return m_FilePath
        End Get
        Set(ByVal value As String)
            m_FilePath = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Dim log As New System.Text.StringBuilder
        Try

            ' The exported total is written under the label LinesReadCount. As in the import
            ' result, a null TimeElapsed throws here and the exception is handled in the Catch.
            log.AppendFormat("LinesReadCount: {0}; SecondsElapsed: {1}{2}", m_TotalExported.ToString, m_TimeElapsed.ToString, vbNewLine)
            ' The error line appears only when a message is set, so an export without an error
            ' shows just the counts line and the results line.
            If Not String.IsNullOrEmpty(m_ErrorMessage) Then
                log.AppendFormat("ErrorMessage: {0}{1}", m_ErrorMessage, vbNewLine)
            End If
            log.AppendFormat("ResultsMessage: {0}{1}", m_ResultsMessage, vbNewLine)
        Catch ex As Exception
            log.Append(ex.Message)
            log.Append("An error occurred printing out class")
        End Try
        Return log.ToString.Trim
    End Function
End Class
''' <summary>
''' Inputs for a job export: the target file, the job status to export, the status to write back,
''' and the UpdateAsExported flag, all fixed at construction.
''' </summary>
Friend Class ExportJobsArguments
    Private m_ExportFileName As String = String.Empty
    Private m_ExportStatus As DispatchGateEnums.JobStatus
    Private m_UpdateStatus As DispatchGateEnums.JobStatus
    Private m_UpdateAsExported As Boolean


    Public ReadOnly Property ExportFileName() As String
        Get
            Return m_ExportFileName
        End Get
    End Property
    Public ReadOnly Property ExportStatus() As DispatchGateEnums.JobStatus
        Get
            Return m_ExportStatus
        End Get
    End Property
    Public ReadOnly Property UpdateStatus() As DispatchGateEnums.JobStatus
        Get
            Return m_UpdateStatus
        End Get
    End Property
    Public ReadOnly Property UpdateAsExported() As Boolean
        Get
            Return m_UpdateAsExported
        End Get
    End Property


    Friend Sub New(ByVal fileName As String, ByVal exportStatus As DispatchGateEnums.JobStatus, ByVal updateStatus As DispatchGateEnums.JobStatus, updateAsExported As Boolean)
        m_ExportFileName = fileName
        m_ExportStatus = exportStatus
        m_UpdateStatus = updateStatus
        m_UpdateAsExported = updateAsExported
    End Sub
    Private Sub New()

    End Sub
End Class
''' <summary>
''' Inputs for a job import. The file name and the header-skip flag are fixed at construction, while
''' AllowBlankClient can also be changed afterwards through its setter.
''' </summary>
Friend Class ImportJobsArguments
    Private m_ImportFileName As String = String.Empty
    Private m_IgnoreHeaderRow As Boolean
    Private m_AllowBlankClient As Boolean

    Public ReadOnly Property ImportFileName() As String
        Get
            Return m_ImportFileName
        End Get
    End Property
    Public ReadOnly Property IgnoreHeaderRow() As Boolean
        Get
            Return m_IgnoreHeaderRow
        End Get
    End Property
    Public Property AllowBlankClient() As Boolean
        Get
            Return m_AllowBlankClient
        End Get
        Set(ByVal value As Boolean)
            m_AllowBlankClient = value
        End Set
    End Property


    Friend Sub New(ByVal fileName As String, ByVal ignoreHeader As Boolean, ByVal allowNoClient As Boolean)
        m_ImportFileName = fileName
        m_IgnoreHeaderRow = ignoreHeader
        m_AllowBlankClient = allowNoClient
    End Sub
    Private Sub New()
    End Sub
End Class
