' Writes the application's log through the My.Application.Log default file writer, held by one
' shared LansatoLog instance that the modLogging module forwards to. SetupLogFile must run first:
' it creates the logs folder, deletes old log files, configures the writer, stores it in _Logger
' and writes startup lines. The LogMessage overloads replace numbered placeholders and then reach
' the single-message overload, which filters by severity, skips repeats and flushes after each
' write. LogException and LogApplicationInfo build their text and write through that same
' overload. The logging methods catch and discard their own errors.
Imports System.IO
Imports System.Runtime.CompilerServices

Friend NotInheritable Class LansatoLog

    ''' <summary>
    ''' Created on the first read of Instance; the private constructor keeps this the only instance.
    ''' </summary>
    Private Shared m_Instance As LansatoLog
    Friend Shared ReadOnly Property Instance As LansatoLog
        Get
            If (m_Instance Is Nothing) Then
                m_Instance = New LansatoLog
            End If
            Return m_Instance
        End Get
    End Property

    Private Sub New()
        ' Set sensible defaults
        ' Days To Retain Log File 
        _DaysToRetainLogFile = 31
        ' 100* 1048576 = 100 MB
        _LogFileMaxSize = 100
        ' Log debug messages
        _LogDebugMessages = True
    End Sub


    Private _DaysToRetainLogFile As Integer
    Private _LogFileMaxSize As Integer
    ''' <summary>
    ''' Read by LogMessage to decide whether Debug and DottedLine entries are written, and replaced
    ''' by every SetupLogFile call.
    ''' </summary>
    Private _LogDebugMessages As Boolean

    ''' <summary>
    ''' Stays Nothing until SetupLogFile gets past its folder checks; until then LogMessage fails
    ''' inside its Try and the message is dropped.
    ''' </summary>
    Private _Logger As Logging.FileLogTraceListener

    ''' <summary>
    ''' _DaysToRetainLogFile and _LogFileMaxSize are set only in the constructor, so the shorter
    ''' overloads always pass 31 days and 100 MB. They also pass the current debug setting, which
    ''' keeps it unchanged.
    ''' </summary>
    Friend Function SetupLogFile(ByVal logsFolder As String) As Boolean

        Return SetupLogFile(logsFolder, String.Empty, String.Empty, _DaysToRetainLogFile, _LogFileMaxSize, _LogDebugMessages)

    End Function

    Friend Function SetupLogFile(ByVal logsFolder As String, ByVal applicationName As String, ByVal logFileName As String) As Boolean

        Return SetupLogFile(logsFolder, applicationName, logFileName, _DaysToRetainLogFile, _LogFileMaxSize, _LogDebugMessages)

    End Function


    Friend Function SetupLogFile(ByVal logsFolder As String, ByVal applicationName As String, ByVal logFileName As String, ByVal daysToRetainLogFiles As Integer, ByVal logFileMaxSize As Integer, ByVal logDebugMessages As Boolean) As Boolean

        ' cleanup the log files

        If String.IsNullOrEmpty(logsFolder) Then
            Throw New ArgumentException("The logs folder name can not be empty")
        End If

        ' Stored before the folder checks, so a call that returns False still changes the debug
        ' setting.
        _LogDebugMessages = logDebugMessages

        Dim newLogFileName As String

        Dim logDirectory As New DirectoryInfo(logsFolder)

        ' Needs to be determined within this function or the log file name could be setup wrongly from the calling function.
        newLogFileName = My.Application.Info.Title

        ' An empty logFileName falls back to the application title, which also becomes the prefix
        ' for the cleanup search below.
        If Not String.IsNullOrEmpty(logFileName) Then
            newLogFileName = logFileName
        End If

        Dim newApplicationName As String

        ' default is the name of the app
        newApplicationName = My.Application.Info.Title

        If Not String.IsNullOrEmpty(applicationName) Then
            ' set the name of the app otherwise
            newApplicationName = applicationName
        End If

        If (Not logDirectory.Exists) Then
            Try
                logDirectory.Create()
            Catch ex As Exception

                MessageBox.Show("The Logs folder " & logDirectory.FullName & " does not exist and is unable to be created" & vbNewLine & ex.ToString, newApplicationName, MessageBoxButtons.OK, MessageBoxIcon.Error)

                Return False

            End Try

        End If

        For Each file As FileInfo In logDirectory.GetFiles(newLogFileName & "*.log")

            ' The cut-off is midnight today minus the retention days. With 31, a file created 32
            ' days ago is deleted and one created 30 days ago is kept. A value of 0 removes every
            ' matching file created before today.
            If file.CreationTime < DateAdd(DateInterval.Day, -daysToRetainLogFiles, Today) Then
                Try
                    file.Delete()
                Catch ex As Exception

                    ' if this log file cannot be deleted this is not going to break the entire functionality
                    ' Nothing we can do here

                End Try
            End If
        Next file

        With My.Application.Log.DefaultFileLogWriter
            .Append = True
            .BaseFileName = newLogFileName
            .Location = Logging.LogFileLocation.Custom
            .CustomLocation = logDirectory.FullName
            ' When the writer's disk space limit is reached, new messages are dropped instead of
            ' raising an error.
            .DiskSpaceExhaustedBehavior = Logging.DiskSpaceExhaustedOption.DiscardMessages
            ' With a daily schedule the writer adds the date to BaseFileName, giving one file per
            ' day, which is why cleanup matches by prefix.
            .LogFileCreationSchedule = Logging.LogFileCreationScheduleOption.Daily
            ' Converts megabytes to bytes: 100 gives 104,857,600. The product is Integer
            ' arithmetic, so logFileMaxSize must stay at or below 2047.
            .MaxFileSize = logFileMaxSize * 1048576
        End With

        ' default log file initialization is here.
        _Logger = My.Application.Log.DefaultFileLogWriter

        ' log some application info to show 
        ' app is started and information on application version and os
        ' is provided

        LogApplicationInfo(newApplicationName)

        Return True

    End Function

    ''' <summary>
    ''' Replaces {0}, {1} and so on with the arguments by plain text substitution: "Loaded {0} of
    ''' {1}" with 3 and 5 gives "Loaded 3 of 5". Unlike String.Format, specifiers such as {0:N2} are
    ''' not replaced and stray braces stay as they are. The result is trimmed before logging.
    ''' </summary>
    Friend Sub LogMessage(ByVal severity As LogSeverity, ByVal format As String, ByVal ParamArray args() As Object)
        ' first attempt to replace having function in it
        Try
            'http://stackoverflow.com/questions/589436/string-format-with-variable-placeholders
            Dim formatted = format
            Try
                For i = 0 To args.Length - 1
                    ' If an argument is Nothing, ToString throws here and the inner Catch ends
                    ' substitution, keeping the replacements made so far.
                    formatted = formatted.Replace("{" & i & "}", args(i).ToString)
                Next
            Catch
            End Try
            LogMessage(formatted.Trim, severity)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same substitution as the overload above, always at Debug severity, so nothing is written
    ''' while debug messages are off.
    ''' </summary>
    Friend Sub LogMessage(ByVal format As String, ByVal ParamArray args() As Object)
        ' first attempt to replace having function in it
        Try
            'http://stackoverflow.com/questions/589436/string-format-with-variable-placeholders
            Dim formatted = format
            Try
                For i = 0 To args.Length - 1
                    formatted = formatted.Replace("{" & i & "}", args(i).ToString)
                Next
            Catch
            End Try
            LogMessage(formatted.Trim, LogSeverity.Debug)
        Catch

        End Try

    End Sub

    Friend Sub LogMessage(ByVal message As String, Optional ByVal severity As LogSeverity = LogSeverity.Debug)

        Try

            ' to prevent recursive calls if _Logger.flush is an error
            ' then this calls to LogMessage
            ' avoid recursive loops
            Static psOLDMsg As String

            ' don't allow duplicated messages
            If message = psOLDMsg Then
                Exit Sub
            End If

            ' The static keeps the last message across calls, so only a message identical to the
            ' one just before it is skipped; the same text after a different one is written again.
            ' It is updated before the severity filter, so a suppressed Debug message still counts
            ' as the last one.
            psOLDMsg = message

            With _Logger

                Select Case severity

                    Case LogSeverity.Debug
                        If _LogDebugMessages Then
                            ' WriteLine(message, category) puts the category first, so the
                            ' timestamp and level lead each line.
                            .WriteLine(message, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " Debug ")
                        End If

                    Case LogSeverity.Information
                        .WriteLine(message, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " Info  ")

                    Case LogSeverity.Critical
                        .WriteLine(message, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " Critical ")

                    Case LogSeverity.LineBreak
                        ' LineBreak ignores the message text and is written whatever the debug
                        ' setting, unlike DottedLine below.
                        .WriteLine(New String("-"c, 76))

                    Case LogSeverity.DottedLine
                        If _LogDebugMessages Then
                            .WriteLine(New String("."c, 48), DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " Debug ")
                        End If

                    Case LogSeverity.Warning
                        .WriteLine(message, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " Warning ")

                End Select

                ' Flushing after each entry puts every line on disk as soon as it is logged.
                .Flush()

            End With

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Writes up to three Critical lines, each tagged with methodName: exception type and message,
    ''' the inner exception's message, and the stack trace. Only the first level of inner exception
    ''' is logged, and a Nothing ex writes nothing.
    ''' </summary>
    Friend Sub LogException(ByVal ex As Exception, ByVal methodName As String)
        Try
            If ex IsNot Nothing Then
                Dim exceptionType As String = ex.GetType.ToString

                Dim logMessage As String = String.Format("{0} - {1} ({2})", exceptionType, ex.Message, methodName)

                Me.LogMessage(logMessage, LogSeverity.Critical)

                'log the inner exception
                If ex.InnerException IsNot Nothing Then

                    logMessage = String.Format("{0} ({1})", ex.InnerException.Message, methodName)
                    Me.LogMessage(logMessage, LogSeverity.Critical)

                End If

                If ex.StackTrace IsNot Nothing AndAlso Not String.IsNullOrEmpty(ex.StackTrace) Then

                    logMessage = String.Format("{0} ({1})", ex.StackTrace, methodName)

                    Me.LogMessage(logMessage, LogSeverity.Critical)

                End If
            End If
        Catch exi As Exception

        End Try
    End Sub

    Friend Sub LogApplicationInfo(ByVal applicationInfoTitle As String)
        Try

            ' Called at the end of SetupLogFile, so each log session opens with version, operating
            ' system, memory and machine details at Information level.
            LogMessage("Application " & applicationInfoTitle & " Version " & My.Application.Info.Version.ToString, LogSeverity.Information)

            With My.Computer
                ' TotalPhysicalMemory is a byte count.
                LogMessage(String.Concat(.Info.OSFullName, " ", .Info.OSVersion, " Memory ", CStr(.Info.TotalPhysicalMemory)), LogSeverity.Information)

                LogMessage(String.Concat("Computer Name ", .Name,
                                         " User ", My.User.Name,
                                         " Network Available ", CStr(.Network.IsAvailable)), LogSeverity.Information)

            End With

        Catch

        End Try

    End Sub

End Class

''' <summary>
''' Lets callers log without going through LansatoLog.Instance.
''' </summary>
Friend Module modLogging

    ''' <summary>
    ''' Each module member forwards to the shared instance, creating it on first use.
    ''' </summary>
    Friend Function SetupLogFile(ByVal logsFolder As String) As Boolean

        Return LansatoLog.Instance.SetupLogFile(logsFolder)

    End Function

    Friend Function SetupLogFile(ByVal logsFolder As String, ByVal applicationName As String, ByVal logFileName As String) As Boolean

        Return LansatoLog.Instance.SetupLogFile(logsFolder, applicationName, logFileName)

    End Function

    Friend Function SetupLogFile(ByVal logsFolder As String, ByVal applicationName As String, ByVal logFileName As String, ByVal daysToRetainLogFiles As Integer, ByVal logFileMaxSize As Integer, ByVal logDebugMessages As Boolean) As Boolean

        Return LansatoLog.Instance.SetupLogFile(logsFolder, applicationName, logFileName, daysToRetainLogFiles, logFileMaxSize, logDebugMessages)

    End Function


    Friend Sub LogMessage(ByVal severity As LogSeverity, ByVal format As String, ByVal ParamArray args() As Object)

        LansatoLog.Instance.LogMessage(severity, format, args)

    End Sub

    Friend Sub LogMessage(ByVal format As String, ByVal ParamArray args() As Object)

        LansatoLog.Instance.LogMessage(format, args)

    End Sub

    Friend Sub LogMessage(ByVal message As String, Optional ByVal severity As LogSeverity = LogSeverity.Debug)

        LansatoLog.Instance.LogMessage(message, severity)

    End Sub

    Friend Sub LogException(ByVal ex As Exception, ByVal methodName As String)

        LansatoLog.Instance.LogException(ex, methodName)

    End Sub

    Friend Sub LogApplicationInfo(ByVal applicationInfoTitle As String)

        LansatoLog.Instance.LogApplicationInfo(applicationInfoTitle)

    End Sub
End Module
