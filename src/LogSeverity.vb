''' <summary>
''' Values do not rise with severity: Warning 5 is above Critical 2, and the two separator entries
''' sit between them, so a numeric comparison does not rank severity.
''' </summary>
Public Enum LogSeverity As Integer
    ' Summary:
    '     Lowest Severity for debugging purposes
    Debug = 0
    '
    ' Summary:
    '     Static information mainly used for audit trail purposes
    Information = 1
    '
    ' Summary:
    '     Process has failed critically.
    Critical = 2
    '
    ' Summary:
    '     Used to split groups of entries when viewing and can also be used to identify
    '     point of failure when debugging
    LineBreak = 3
    '
    ' Summary:
    '     *Only used by the file target as header and footer information.
    DottedLine = 4
    '
    ' Summary:
    '     Entry being a warning is neither critical to the process however stating that
    '     something that should be taken into account is not correct
    Warning = 5
    '
    ' Summary:
    '     Other names callers use for the members above: a failure is logged as Critical,
    '     an alert as a Warning.
    [Error] = Critical
    HadErrors = Critical
    WARN = Warning
    Alert = Warning
End Enum
