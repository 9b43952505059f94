Imports System.ComponentModel

Friend Module DispatchGateEnums

#Region "Enums"

#Region "Access"

    ''' <summary>
    ''' Current Access level dispatchGate desktop application has been configured.
    ''' <remarks>
    ''' Selectively used by dispatchGate desktop application to differentiate the GUI being presented.
    ''' e.g. The Dispatch & SandBox screen has an additional Panel that is only shown if the login user has
    ''' been defined to be an administrator.
    ''' </remarks>
    ''' </summary>
    Friend Enum AccessLevel As Integer
        ''' <summary>Application is currently disabled from all access.</summary>
        Disabled = 0
        ''' <summary>Application has been limited in access and functionality.</summary>
        Limited = 1
        ''' <summary>Application has been configured for full functional use.</summary>
        Full = 2
        ''' <summary>Used for debugging purposes only.</summary>
        Administrator = 3
    End Enum

#End Region

#Region "Clients"

    Public Enum SelectClientFieldID
        None = 0
        ''' <summary>
        ''' Values start at 4, so FromClient and ToClient do not match ClientSource, where they are
        ''' 1 and 2. Convert between the two by name, not by casting.
        ''' </summary>
        FromClient = 4
        ToClient = 5
        PaymentBy = 6
    End Enum

    ''' <summary>
    ''' Client Source Code Flag
    ''' </summary>
    Friend Enum ClientSource As Integer
        None = 0
        FromClient = 1
        ToClient = 2
    End Enum

    Friend Enum ClientVehicle As Integer
        None = 0
        Default1 = 1
        Default2 = 2
    End Enum

#End Region

#Region "Custom Labels"

    Friend Enum CustomLabelTableName
        Jobs
        Clients
    End Enum

#End Region

#Region "Data Access"

    Public Enum DataResult
        ''' <summary>
        ''' OK is 0, so a variable of this type that has not been assigned reads as OK.
        ''' </summary>
        OK = 0
        Failed = 1
        NoPrivledges = 2
        ExceptionThrown = 3
    End Enum

    ''' <summary>
    ''' Enumerates the databases used by dispatchGate
    ''' </summary>
    Friend Enum DatabaseName
        Dispatcher
        [ZenveraLib]
        [ZenveraLibData]
    End Enum

    Friend Enum DatabaseType
        MSAccess
        SqlServer
    End Enum

#End Region

#Region "Dispatch Gate"

    Friend Enum DispatchGateDialogResult
        OK
        Cancel
        Button1
        Button2
    End Enum

#End Region

#Region "Emails"

    '''' <summary>
    '''' Status of a recurrence job during transition notification process
    '''' </summary>
    Friend Enum EmailStatus As Short
        <Description("No Email")> NoEmail = 0
        <Description("Send Email")> SendEmail = 1
        <Description("Email Sent")> EmailSent = 2
        <Description("Email Error")> EmailError = 3
    End Enum

#End Region

#Region "EngineType"
    Friend Enum EngineType
        None
        MessageMedia
        Email
        Navman
        Wipath
        SmarTrak
        Scanner
        ScannerII
        EmailAlerts
        FieldAgent

        ''' <summary>
        ''' The members above take implicit values from None 0 to FieldAgent 9. Inserting one shifts
        ''' those after it, but ScannerAndEmail stays 62.
        ''' </summary>
        ScannerAndEmail = 62
    End Enum
#End Region

#Region "Excel Export"

    ''' <summary>
    ''' Export templates available
    ''' </summary>
    Friend Enum ImportExportTemplate
        ''' <summary>
        ''' The later members follow on as 2, 3 and 4. No member is 0, so an unset value names no
        ''' template.
        ''' </summary>
        ImportClients = 1
        ExportClients
        ImportJobs
        ExportJobs
    End Enum

#End Region

#Region "FieldAgent"

    Friend Enum FieldAgentMessageType
        ''' <summary>
        ''' The names are lowercase, so ToString gives these exact spellings and Enum.Parse matches
        ''' them case-sensitively by default.
        ''' </summary>
        recv
        sent
        read
    End Enum

#End Region

#Region "Filters"

    Friend Enum FilterOperand

        Equals 'Equals =
        NotEquals ' Does Not Equal <>

    End Enum

#End Region

#Region "Lorrinix Objects"

    ''' <summary>
    ''' Enumerates lorrinix objects that can be obtained
    ''' </summary>
    Public Enum LorrinixObjectsType
        None
        LicenceByteData
        ExportReport
    End Enum

#End Region

#Region "Jobs"

    Friend Enum MaintenanceTaskType
        None
        ''' <summary>
        ''' None carries no Description attribute, unlike every other member.
        ''' </summary>
        <Description("Close Jobs")> CloseJobs
        <Description("Purge Deleted Jobs")> PurgeDeletedJobs
        <Description("Purge Sent & Received Messages")> PurgeMessages
        <Description("Purge Old Log Files")> DeleteOldLogFiles
        <Description("Backup Databases")> BackupDatabases
        <Description("Compact Databases")> CompactDatabases
        <Description("Archive Jobs")> ArchiveJobs
        <Description("Purge Archived Jobs")> PurgeArchivedJobs
        <Description("SQL Full Data Backup")> SQLFullDataBackup
        <Description("SQL Differential Data Backup")> SQLDifferentialDataBackup
        <Description("SQL Index Maintenance")> SQLIndexMaintenance
    End Enum

    Friend Enum JobExportStatus
        None
        InProgress
        Exported
    End Enum

    Friend Enum JobStatus
        None
        NewJob
        Dispatch
        Received
        Declined
        Accepted
        Started
        Complete
        Closed
        Recall
        Recalled
        Cancelled
        Stalled
        Immediate
        UserDefined1
        UserDefined2
        UserDefined3
        UserDefined4
        UserDefined5
        ''' <summary>
        ''' Implicit values run from None 0 to UserDefined5 18, leaving 19 unused. Adding two
        ''' members above Failed would give two names the value 20, which Visual Basic allows
        ''' without error.
        ''' </summary>
        Failed = 20 '(Messagemedia) Delivery failed to recipient
        NoShow = 21                ' Not used
        NoDebtor = 22              ' Not used
        Dispatching = 23
        Recalling = 24
        Deleted = 25
        WaitingOnDevice = 26

    End Enum

#End Region

#Region "Login"

    Public Enum LoginRequiredResult
        ''' <summary>
        ''' No is 0, so an unassigned result reads as No.
        ''' </summary>
        No
        Yes
        [Error]
    End Enum

    Friend Enum LoginResult
        None
        Success
        InvalidUserName
        InvalidPassword
        InvalidAccess
        Failed
        Cancelled
        TooManyAttempts
        LoggedOut
    End Enum

#End Region

#Region "Memo"

    '''' <summary>
    '''' Message icon selection
    '''' </summary>
    '''' <remarks>
    '''' In the order of the listview control icon position which are referenced in the memo system.
    '''' This is not a problem with image key names.
    '''' </remarks>
    Friend Enum MessageIcon
        General
        Incoming
        Outgoing
        Warning
        Critical
        MailSent
        MailReceived
    End Enum

    Friend Enum MemoStatus
        Send 'Outgoing initiated
        Sent 'Outgoing Sent
        Received 'Incoming received
        Read 'Status Read
        ''' <summary>
        ''' Send to Read take 0 to 3, and 4 is unused.
        ''' </summary>
        Warning = 5 'Outgoing Unable to send warning
        [Error] = 6 ' Outgoing Unable to send error
    End Enum
#End Region

#Region "Recurrence"

    ''' <summary>
    ''' Recurrence Selected Days
    ''' </summary>
    <Flags()> Friend Enum RecurrenceDays
        None = 0
        ''' <summary>
        ''' Each day is a single bit, and days combine with Or, so Monday Or Friday is 34. In
        ''' System.DayOfWeek Sunday is 0, so a day's bit here is 1 shifted left by its DayOfWeek
        ''' value; for example, Wednesday 3 gives 8.
        ''' </summary>
        Sunday = 1
        Monday = 2
        Tuesday = 4
        Wednesday = 8
        Thursday = 16
        Friday = 32
        Saturday = 64
    End Enum

    Friend Enum RecurrencePattern
        ''' <summary>
        ''' As the first member its value is 0, which is also the value of an unassigned variable.
        ''' </summary>
        <Description("Every Day")> Everyday 'Default option
        <Description("Selected Days")> SelectedDays
        <Description("Monthly on specified date")> MonthlyDay
        <Description("Yearly on specified date")> YearlyMonth
    End Enum

    Friend Enum RecurrenceEveryDayPattern
        EveryDays
        EveryWeekDay
        EveryWeekendDay

    End Enum

    Friend Enum RecurrenceMonthlyDayPattern
        DateOfMonth
        DayOfMonth
    End Enum

    '''' <summary>
    '''' Selected Pattern Range Type
    '''' </summary>
    Friend Enum RecurrenceRangePattern
        NoEnd
        EndAfter
        EndDate
    End Enum

    Friend Enum RecurrenceYearlyMonthPattern
        DateOfMonth
        DayOfMonth
    End Enum

#End Region

#Region "Return Data Types"

    ''' <summary>
    ''' Data field types
    ''' </summary>
    Friend Enum ReturnDataType
        None
        NumericLong
        Text
        NumericSingle
        CascadeText
        CascadeMemo
        [Date]
        YesNo
        CurrencyLong
        CurrencySingle
        Mileage
        SignOnGlass
        Camera
    End Enum

#End Region

#Region "System Messaging"


    Friend Enum SysMsgSeverity

        ''' <summary>
        ''' Critical is 0 and Informational is 2, the reverse of LogSeverity, where Critical is 2,
        ''' so values cannot be cast from one to the other.
        ''' </summary>
        Critical
        Warning
        Informational

    End Enum

#End Region

#End Region

    Friend Enum GridName As Integer
        All
        gexArchived
        gexClients
        gexClosed
        gexDispatched
        gexJobRecord
        gexRecurring
        gexReport1
        gexReport2
        gexReport3
        gexSearch
        gexToDispatch

    End Enum

End Module
