' Holds the program's settings and keeps them in an XML file through XmlSerializer.
' DispatcherSettings is built with a file path and passkey, filled by Load, and then changed
' through its properties. Most setters raise PropertyChanged, which the class handles itself by
' rewriting the whole file. Load reads into a throwaway instance and copies its fields directly,
' and m_IsLoading and m_IsPrivateCtor keep both that copy and the load itself from saving. SQL
' credentials are stored encrypted with the passkey and shown decrypted through properties kept
' out of the XML, as are fonts, which are rebuilt from a family name and size; TimelineSettings
' and TimelineGroupSettings are nested objects serialized with it, each with its own defaults.
Option Explicit On
Option Infer Off


Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Xml.Serialization
Imports System.Reflection


Public Class DispatcherSettings
  Implements INotifyPropertyChanged
  ''' <summary>
  ''' Target of the parameterless Save and of Load; only the two-argument constructor sets it, so it
  ''' stays Nothing on instances built by New() alone.
  ''' </summary>
  Private m_SettingsFileFullName As String
  ''' <summary>
  ''' True only while Load runs; the PropertyChanged handler checks it to skip saving.
  ''' </summary>
  Private m_IsLoading As Boolean
  ''' <summary>
  ''' True on instances built by New() alone, such as the copy Load deserializes into. Their
  ''' PropertyChanged handler never saves, so XmlSerializer calling the setters during
  ''' deserialization does not rewrite the file.
  ''' </summary>
  Private m_IsPrivateCtor As Boolean
  ''' <summary>
  ''' Key handed to ICE.Encrypt and ICE.Decrypt for the SQL credentials; it is not serialized, and
  ''' Load leaves it untouched.
  ''' </summary>
  Private m_Passkey As String
  'http://stackoverflow.com/questions/655384/implementing-inotifypropertychanged-does-a-better-way-exist
  Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
  Private m_DatabaseFolder As String
  Private m_LogsFolder As String
  Private m_LogFileDebugMsgs As Boolean
  Private m_LogFileMaxSize As Integer
  Private m_LogFileDaysToRetain As Integer
  Private m_RunOnce As Boolean
  ''' <summary>
  ''' Holds a DispatchGateEnums.DatabaseType value as an Integer.
  ''' </summary>
  Private m_DatabaseType As Integer
  Private m_SqlServerName As String
  ''' <summary>
  ''' This field and m_SqlPassword hold the encrypted text as stored in the file; the Decrypted
  ''' properties convert in both directions.
  ''' </summary>
  Private m_SqlUserID As String
  Private m_SqlPassword As String
  Private m_AutoRefreshToDispatch As Boolean
  Private m_AutoRefreshInterval As Integer
  ''' <summary>
  ''' The constructor does not set this field, so it starts at 0 until a file supplies a value;
  ''' m_UpdateLatestAppliedVersion behaves the same way.
  ''' </summary>
  Private m_NewJobFilter As Integer
  Private m_ShowToDispatch As Boolean
  Private m_ShowToDispatchGroupBy As Boolean
  Private m_ShowDispatched As Boolean
  Private m_ShowDispatchedGroupBy As Boolean
  Private m_ShowMessages As Boolean
  Private m_AutoRefreshDispatched As Boolean
  Private m_EditJobRefresh As Boolean
  Private m_GridSplitRatio As Integer
  Private m_LongDateFormat As String
  Private m_LongTimeFormat As String
  Private m_ShortDateFormat As String
  Private m_ShortTimeFormat As String
  Private m_HeaderFontFamily As String
  Private m_HeaderFontSize As Single
  Private m_RowFontFamily As String
  Private m_RowFontSize As Single
  Private m_MainFormSize As Size
  Private m_MainFormState As FormWindowState
  Private m_UpdateSourceFilePath As String
  Private m_UpdateLatestAppliedVersion As Integer
  Private m_GridRowHeight As Integer
  ''' <summary>
  ''' Nested settings object serialized inside this one. Edits to its own properties raise no
  ''' PropertyChanged here, so they reach the file only on a later Save.
  ''' </summary>
  Private m_Timeline As TimelineSettings

  ''' <summary>
  ''' Used by Load and XmlSerializer. It holds the first-run defaults and sets m_IsPrivateCtor, so
  ''' its setters never save (it has no file path of its own).
  ''' </summary>
  Public Sub New()
    m_IsPrivateCtor = True
    ' A relative default is taken from the folder the program starts in (a folder dialog needs it whole).
    m_DatabaseFolder = Path.GetFullPath(My.Settings.DefaultDataFolder)
    ' Logs go into a Logs subfolder of the program data folder.
    m_LogsFolder = Path.Combine(My.Settings.ProgramDataFolder, "Logs")
    m_LogFileDebugMsgs = True
    m_LogFileMaxSize = 100
    m_LogFileDaysToRetain = 31
    ' The configuration screen opens on the first run.
    m_RunOnce = True
    m_DatabaseType = DispatchGateEnums.DatabaseType.MSAccess
    m_SqlServerName = String.Empty
    m_SqlUserID = String.Empty
    m_SqlPassword = String.Empty
    m_AutoRefreshToDispatch = True
    m_AutoRefreshInterval = 60
    m_ShowToDispatch = True
    m_ShowDispatched = True
    m_ShowMessages = True
    m_AutoRefreshDispatched = True
    m_EditJobRefresh = True
    m_GridSplitRatio = 50
    m_LongDateFormat = "dddd, d MMMM yyyy"
    m_LongTimeFormat = "HH:mm:ss"
    m_ShortDateFormat = "dd/MM/yyyy"
    m_ShortTimeFormat = "HH:mm"
    m_HeaderFontFamily = "Segoe UI"
    m_HeaderFontSize = 9
    m_RowFontFamily = "Segoe UI"
    m_RowFontSize = 9
    m_MainFormSize = New Size(1024, 768)
    m_MainFormState = FormWindowState.Normal
    m_UpdateSourceFilePath = String.Empty
    m_GridRowHeight = 20
    m_Timeline = New TimelineSettings
  End Sub
  ''' <summary>
  ''' The program's settings, kept in settingsFileFullName; passkey encrypts the SQL Server
  ''' credentials. Call Load to read the file.
  ''' </summary>
  Public Sub New(settingsFileFullName As String, passkey As String)
    Me.New()
    ' From here on, setters that raise PropertyChanged save the whole file, so properties should
    ' be set only after Load; a set before it writes the defaults plus that one change over the
    ' existing file.
    m_IsPrivateCtor = False
    m_SettingsFileFullName = settingsFileFullName
    m_Passkey = passkey
  End Sub

  ''' <summary>
  ''' Writes every public read/write property not marked XmlIgnore to alternateFile as XML. The
  ''' decrypted credentials and Font objects stay out, while their encrypted and name/size forms go
  ''' in.
  ''' </summary>
  Public Sub Save(alternateFile As String)
    Try
      Dim thisFile As New FileInfo(alternateFile)
      ' The parent folder is created when it is missing, so a first save into a new folder does
      ' not fail.
      If thisFile.Exists = False AndAlso thisFile.Directory.Exists = False Then
        thisFile.Directory.Create()
      End If
      Dim thisXml As Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(Me.GetType())
      ' FileMode.Create replaces any existing file with the new content.
      Using writer As FileStream = New FileStream(thisFile.FullName, FileMode.Create)
        thisXml.Serialize(writer, Me)
      End Using
    Catch ex As Exception
      Throw
    End Try
  End Sub
  ''' <summary>
  ''' Saves to the path given at construction; the PropertyChanged handler calls this after each
  ''' notifying change.
  ''' </summary>
  Public Sub Save()
    Me.Save(m_SettingsFileFullName)
  End Sub
  ''' <summary>
  ''' Loads by deserializing into a separate instance and copying its fields, because XmlSerializer
  ''' creates a new object rather than filling this one.
  ''' </summary>
  Public Sub Load()
    Try
      m_IsLoading = True
      ' Starts from the first-run defaults, so a missing file, or one that fails to deserialize,
      ' resets this object to those defaults rather than leaving its current values.
      Dim CopyFrom As New DispatcherSettings
      Dim thisFile As New FileInfo(m_SettingsFileFullName)
      If thisFile.Exists Then
        Using sr As New StreamReader(thisFile.FullName)
          Try
            Dim x As New XmlSerializer(Me.GetType)
            ' XmlSerializer runs New() before assigning what it finds, so elements absent from the
            ' file keep their defaults.
            CopyFrom = CType(x.Deserialize(New Xml.XmlTextReader(sr)), DispatcherSettings)
          Catch lvIgnoreFileNotFound As Exception
          End Try
        End Using
      End If

      'Update members on this object
      With Me
        ' Fields are assigned directly and skip the setters, so no PropertyChanged is raised and
        ' nothing is saved while loading. Their checks are skipped too, so an AutoRefreshInterval
        ' of 10 in the file stays 10. The file path and passkey are not copied and keep this
        ' instance's values.
        .m_DatabaseFolder = CopyFrom.m_DatabaseFolder
        .m_DatabaseType = CopyFrom.m_DatabaseType
        .m_LogFileDaysToRetain = CopyFrom.m_LogFileDaysToRetain
        .m_LogFileDebugMsgs = CopyFrom.m_LogFileDebugMsgs
        .m_LogFileMaxSize = CopyFrom.m_LogFileMaxSize
        .m_LogsFolder = CopyFrom.m_LogsFolder
        .m_RunOnce = CopyFrom.m_RunOnce
        .m_AutoRefreshDispatched = CopyFrom.m_AutoRefreshDispatched
        .m_AutoRefreshInterval = CopyFrom.m_AutoRefreshInterval
        .m_AutoRefreshToDispatch = CopyFrom.m_AutoRefreshToDispatch
        .m_EditJobRefresh = CopyFrom.m_EditJobRefresh
        .m_GridSplitRatio = CopyFrom.m_GridSplitRatio
        .m_NewJobFilter = CopyFrom.m_NewJobFilter
        .m_ShowDispatched = CopyFrom.m_ShowDispatched
        .m_ShowDispatchedGroupBy = CopyFrom.m_ShowDispatchedGroupBy
        .m_ShowMessages = CopyFrom.m_ShowMessages
        .m_ShowToDispatch = CopyFrom.m_ShowToDispatch
        .m_ShowToDispatchGroupBy = CopyFrom.m_ShowToDispatchGroupBy
        .m_LongDateFormat = CopyFrom.m_LongDateFormat
        .m_LongTimeFormat = CopyFrom.m_LongTimeFormat
        .m_ShortDateFormat = CopyFrom.m_ShortDateFormat
        .m_ShortTimeFormat = CopyFrom.m_ShortTimeFormat
        .m_SqlServerName = CopyFrom.m_SqlServerName
        .m_SqlUserID = CopyFrom.m_SqlUserID
        .m_SqlPassword = CopyFrom.m_SqlPassword
        .m_HeaderFontFamily = CopyFrom.m_HeaderFontFamily
        .m_HeaderFontSize = CopyFrom.m_HeaderFontSize
        .m_RowFontFamily = CopyFrom.m_RowFontFamily
        .m_RowFontSize = CopyFrom.m_RowFontSize
        .m_MainFormSize = CopyFrom.m_MainFormSize
        .m_MainFormState = CopyFrom.m_MainFormState
        .m_UpdateLatestAppliedVersion = CopyFrom.m_UpdateLatestAppliedVersion
        .m_UpdateSourceFilePath = CopyFrom.m_UpdateSourceFilePath
        .m_GridRowHeight = CopyFrom.m_GridRowHeight
        ' The Timeline object itself is taken over from the loaded copy, not copied member by
        ' member.
        .m_Timeline = CopyFrom.m_Timeline
      End With
    Catch ex As Exception
      Throw
    Finally
      ' Cleared in Finally so that a failed load does not leave saving switched off.
      m_IsLoading = False
    End Try
  End Sub
  ''' <summary>
  ''' Handles this object's own PropertyChanged, so each notifying setter leads here. Outside Load,
  ''' on an instance that has a file path, the change is logged and the whole file is rewritten at
  ''' once.
  ''' </summary>
  Private Sub DispatcherSettings_PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Handles Me.PropertyChanged
    If m_IsLoading = False AndAlso m_IsPrivateCtor = False Then
      LogMessage("DispatcherSettings_PropertyChanged " & e.PropertyName & " (" & Reflection.MethodBase.GetCurrentMethod().Name.ToString() & ")", LogSeverity.Debug)
      Me.Save()
    End If
  End Sub
  ''' <summary>
  ''' Setters pass their own name as a string literal, so renaming a property means changing that
  ''' string too.
  ''' </summary>
  Private Sub NotifyPropertyChanged(info As String)
    RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(info))
  End Sub
  ''' <summary>
  ''' Lists each public property as "Name: value" on its own line, skipping names that contain
  ''' Decrypted so plaintext credentials never appear in the text.
  ''' </summary>
  Public Overrides Function ToString() As String
    Try
      Dim s As New StringBuilder
      Dim childProps As PropertyInfo() = Me.GetType.GetProperties()
      For Each childProp As Object In childProps
        If childProp.name.ToString().Contains("Decrypted") = False Then

          s.AppendLine()
          ' Reading HeaderFont or RowFont builds a new Font from the stored family and size, and
          ' the getter throws if that family is not installed.
          Dim propValue As Object = childProp.GetValue(Me, Nothing)
          s.AppendFormat("{0}: {1}", childProp.Name, propValue)
          ' Those Font objects are created only for this text, so they and their FontFamily are
          ' disposed here.
          If TypeOf propValue Is Font Then
            Dim propFont As Font = DirectCast(propValue, Font)
            Dim propFamily As FontFamily = propFont.FontFamily
            propFont.Dispose()
            propFamily.Dispose()
          End If
        End If
      Next
      ToString = s.ToString()
    Catch ex As System.Reflection.TargetInvocationException
      LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString())
      ' A missing-font message, matched by its start and end text, switches both families to
      ' Tahoma. Those setters notify, so outside Load the file is saved with the new names.
      If ex.InnerException IsNot Nothing AndAlso ex.InnerException.Message.StartsWith("Font") _
         AndAlso ex.InnerException.Message.EndsWith("cannot be found.") Then
        LogMessage(LogSeverity.Warning, "Updating missing font to Tahoma ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString())
        Me.HeaderFontFamily = "Tahoma"
        Me.RowFontFamily = "Tahoma"
      End If
      ' The partial list is dropped, and the type name from Object.ToString is returned instead.
      ToString = MyBase.ToString
    Catch ex As Exception
      LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString())
      ToString = MyBase.ToString
    End Try
  End Function

  ''' <summary>
  ''' Like RunOnce, DatabaseType and SqlServerName, this setter notifies only when the value
  ''' differs, so assigning the same value does not rewrite the file; most other setters notify on
  ''' every assignment.
  ''' </summary>
  Public Property DatabaseFolder As String
    Get
      Return m_DatabaseFolder
    End Get
    Set(value As String)
      ' String.Equals compares case-sensitively, so "C:\Data" and "c:\data" count as different and
      ' trigger a save.
      If m_DatabaseFolder.Equals(value) = False Then
        m_DatabaseFolder = value
        NotifyPropertyChanged("DatabaseFolder")
      End If
    End Set
  End Property
  Public Property LogsFolder As String
    Get
      Return m_LogsFolder
    End Get
    Set(value As String)
      m_LogsFolder = value
      NotifyPropertyChanged("LogsFolder")
    End Set
  End Property
  Public Property LogFileDebugMsgs As Boolean
    Get
      Return m_LogFileDebugMsgs
    End Get
    Set(value As Boolean)
      m_LogFileDebugMsgs = value
      NotifyPropertyChanged("LogFileDebugMsgs")
    End Set
  End Property
  Public Property LogFileMaxSize As Integer
    Get
      Return m_LogFileMaxSize
    End Get
    Set(value As Integer)
      m_LogFileMaxSize = value
      NotifyPropertyChanged("LogFileMaxSize")
    End Set
  End Property
  Public Property LogFileDaysToRetain As Integer
    Get
      Return m_LogFileDaysToRetain
    End Get
    Set(value As Integer)
      m_LogFileDaysToRetain = value
      NotifyPropertyChanged("LogFileDaysToRetain")
    End Set
  End Property
  Public Property RunOnce As Boolean
    Get
      Return m_RunOnce
    End Get
    Set(value As Boolean)
      If m_RunOnce.Equals(value) = False Then
        m_RunOnce = value
        NotifyPropertyChanged("RunOnce")
      End If
    End Set
  End Property
  Public Property DatabaseType As Integer
    Get
      Return m_DatabaseType
    End Get
    Set(value As Integer)
      If m_DatabaseType.Equals(value) = False Then
        m_DatabaseType = value
        NotifyPropertyChanged("DatabaseType")
      End If
    End Set
  End Property
  Public Property SqlServerName As String
    Get
      Return m_SqlServerName
    End Get
    Set(value As String)
      If m_SqlServerName.Equals(value) = False Then
        m_SqlServerName = value
        NotifyPropertyChanged("SqlServerName")
      End If
    End Set
  End Property
  Public Property SqlUserID As String
    Get
      Return m_SqlUserID
    End Get
    Set(value As String)
      m_SqlUserID = value
      NotifyPropertyChanged("SqlUserID")
    End Set
  End Property
  ''' <summary>
  ''' Plaintext view of SqlUserID, kept out of the XML. It decrypts with m_Passkey on each read, and
  ''' its setter stores the encrypted form through SqlUserID, whose notification does the saving.
  ''' </summary>
  <XmlIgnore()>
  Public Property SqlUserIDDecrypted As String
    Get
      ' An empty stored value returns an empty string without calling ICE.Decrypt.
      If String.IsNullOrEmpty(m_SqlUserID) = False Then
        SqlUserIDDecrypted = ICE.Decrypt(m_SqlUserID, m_Passkey)
      Else
        SqlUserIDDecrypted = String.Empty
      End If
    End Get
    Set(value As String)
      ' Null or empty input clears the stored value instead of encrypting it.
      If String.IsNullOrEmpty(value) = False Then
        Me.SqlUserID = ICE.Encrypt(value, m_Passkey)
      Else
        Me.SqlUserID = String.Empty
      End If
    End Set
  End Property
  Public Property SqlPassword As String
    Get
      Return m_SqlPassword
    End Get
    Set(value As String)
      m_SqlPassword = value
      NotifyPropertyChanged("SqlPassword")
    End Set
  End Property
  ''' <summary>
  ''' Same pattern as SqlUserIDDecrypted, storing through SqlPassword.
  ''' </summary>
  <XmlIgnore()>
  Public Property SqlPasswordDecrypted As String
    Get
      If String.IsNullOrEmpty(m_SqlPassword) = False Then
        SqlPasswordDecrypted = ICE.Decrypt(m_SqlPassword, m_Passkey)
      Else
        SqlPasswordDecrypted = String.Empty
      End If
    End Get
    Set(value As String)
      If String.IsNullOrEmpty(value) = False Then
        Me.SqlPassword = ICE.Encrypt(value, m_Passkey)
      Else
        Me.SqlPassword = String.Empty
      End If
    End Set
  End Property

  Public Property AutoRefreshToDispatch As Boolean
    Get
      Return m_AutoRefreshToDispatch
    End Get
    Set(value As Boolean)
      m_AutoRefreshToDispatch = value
      NotifyPropertyChanged("AutoRefreshToDispatch")
    End Set
  End Property
  Public Property AutoRefreshInterval As Integer
    Get
      Return m_AutoRefreshInterval
    End Get
    Set(value As Integer)
      ' Clamped to the range 30 to 600: 10 becomes 30, 900 becomes 600, and 120 is kept. The
      ' clamped value is notified even when it equals the current one.
      If value < 30 Then
        value = 30
      ElseIf value > 600 Then
        value = 600
      End If
      m_AutoRefreshInterval = value
      NotifyPropertyChanged("AutoRefreshInterval")
    End Set
  End Property
  Public Property NewJobFilter As Integer
    Get
      Return m_NewJobFilter
    End Get
    Set(value As Integer)
      m_NewJobFilter = value
      NotifyPropertyChanged("NewJobFilter")
    End Set
  End Property
  Public Property ShowToDispatch As Boolean
    Get
      Return m_ShowToDispatch
    End Get
    Set(value As Boolean)
      m_ShowToDispatch = value
      NotifyPropertyChanged("ShowToDispatch")
    End Set
  End Property
  Public Property ShowToDispatchGroupBy As Boolean
    Get
      Return m_ShowToDispatchGroupBy
    End Get
    Set(value As Boolean)
      m_ShowToDispatchGroupBy = value
      NotifyPropertyChanged("ShowToDispatchGroupBy")
    End Set
  End Property
  Public Property ShowDispatched As Boolean
    Get
      Return m_ShowDispatched
    End Get
    Set(value As Boolean)
      m_ShowDispatched = value
      NotifyPropertyChanged("ShowDispatched")
    End Set
  End Property
  Public Property ShowDispatchedGroupBy As Boolean
    Get
      Return m_ShowDispatchedGroupBy
    End Get
    Set(value As Boolean)
      m_ShowDispatchedGroupBy = value
      NotifyPropertyChanged("ShowDispatchedGroupBy")
    End Set
  End Property
  Public Property ShowMessages As Boolean
    Get
      Return m_ShowMessages
    End Get
    Set(value As Boolean)
      m_ShowMessages = value
      NotifyPropertyChanged("ShowMessages")
    End Set
  End Property
  Public Property AutoRefreshDispatched As Boolean
    Get
      Return m_AutoRefreshDispatched
    End Get
    Set(value As Boolean)
      m_AutoRefreshDispatched = value
      NotifyPropertyChanged("AutoRefreshDispatched")
    End Set
  End Property
  Public Property EditJobRefresh As Boolean
    Get
      Return m_EditJobRefresh
    End Get
    Set(value As Boolean)
      m_EditJobRefresh = value
      NotifyPropertyChanged("EditJobRefresh")
    End Set
  End Property
  Public Property GridSplitRatio As Integer
    Get
      Return m_GridSplitRatio
    End Get
    Set(value As Integer)
      m_GridSplitRatio = value
      NotifyPropertyChanged("GridSplitRatio")
    End Set
  End Property
  ''' <summary>
  ''' The four date and time format setters raise no PropertyChanged, so a change reaches the file
  ''' only when a later notifying change or an explicit Save writes it.
  ''' </summary>
  Public Property LongDateFormat As String
    Get
      Return m_LongDateFormat
    End Get
    Set(value As String)
      m_LongDateFormat = value
    End Set
  End Property
  Public Property LongTimeFormat As String
    Get
      Return m_LongTimeFormat
    End Get
    Set(value As String)
      m_LongTimeFormat = value
    End Set
  End Property
  ''' <summary>
  ''' Joins the long date and time formats with a space; the defaults give "dddd, d MMMM yyyy
  ''' HH:mm:ss". Being read-only, it is not written to the XML.
  ''' </summary>
  Public ReadOnly Property LongDateTimeFormat As String
    Get
      Return String.Format("{0} {1}", _
                           m_LongDateFormat, _
                           m_LongTimeFormat)
    End Get
  End Property
  Public Property ShortDateFormat As String
    Get
      Return m_ShortDateFormat
    End Get
    Set(value As String)
      m_ShortDateFormat = value
    End Set
  End Property
  Public Property ShortTimeFormat As String
    Get
      Return m_ShortTimeFormat
    End Get
    Set(value As String)
      m_ShortTimeFormat = value
    End Set
  End Property
  ''' <summary>
  ''' With the defaults this gives "dd/MM/yyyy HH:mm".
  ''' </summary>
  Public ReadOnly Property ShortDateTimeFormat As String
    Get
      Return String.Format("{0} {1}", _
                           m_ShortDateFormat, _
                           m_ShortTimeFormat)
    End Get
  End Property

  Public Property HeaderFontFamily As String
    Get
      Return m_HeaderFontFamily
    End Get
    Set(value As String)
      m_HeaderFontFamily = value
      NotifyPropertyChanged("HeaderFontFamily")
    End Set
  End Property
  Public Property HeaderFontSize As Single
    Get
      Return m_HeaderFontSize
    End Get
    Set(value As Single)
      m_HeaderFontSize = value
      NotifyPropertyChanged("HeaderFontSize")
    End Set
  End Property
  ''' <summary>
  ''' Built from HeaderFontFamily and HeaderFontSize on each read, so every call returns a new Font
  ''' that the caller owns. The setter splits a Font back into those two properties, and each of
  ''' them notifies, so one assignment saves twice.
  ''' </summary>
  <XmlIgnore()>
  Public Property HeaderFont As Font
    Get
      Return New Font(New FontFamily(m_HeaderFontFamily), m_HeaderFontSize)
    End Get
    Set(value As Font)
      Me.HeaderFontFamily = value.FontFamily.Name.ToString
      Me.HeaderFontSize = value.Size
    End Set
  End Property

  Public Property RowFontFamily As String
    Get
      Return m_RowFontFamily
    End Get
    Set(value As String)
      m_RowFontFamily = value
      NotifyPropertyChanged("RowFontFamily")
    End Set
  End Property
  Public Property RowFontSize As Single
    Get
      Return m_RowFontSize
    End Get
    Set(value As Single)
      m_RowFontSize = value
      NotifyPropertyChanged("RowFontSize")
    End Set
  End Property
  ''' <summary>
  ''' Same pattern as HeaderFont, for the row font.
  ''' </summary>
  <XmlIgnore()>
  Public Property RowFont As Font
    Get
      Return New Font(New FontFamily(m_RowFontFamily), m_RowFontSize)
    End Get
    Set(value As Font)
      Me.RowFontFamily = value.FontFamily.Name.ToString
      Me.RowFontSize = value.Size
    End Set
  End Property

  Public Property MainFormSize As Size
    Get
      Return m_MainFormSize
    End Get
    Set(value As Size)
      m_MainFormSize = value
      NotifyPropertyChanged("MainFormSize")
    End Set
  End Property
  Public Property MainFormState As FormWindowState
    Get
      Return m_MainFormState
    End Get
    Set(value As FormWindowState)
      m_MainFormState = value
      NotifyPropertyChanged("MainFormState")
    End Set
  End Property

  Public Property UpdateSourceFilePath As String
    Get
      Return m_UpdateSourceFilePath
    End Get
    Set(value As String)
      m_UpdateSourceFilePath = value
      NotifyPropertyChanged("UpdateSourceFilePath")
    End Set
  End Property
  Public Property UpdateLatestAppliedVersion As Integer
    Get
      Return m_UpdateLatestAppliedVersion
    End Get
    Set(value As Integer)
      m_UpdateLatestAppliedVersion = value
      NotifyPropertyChanged("UpdateLatestAppliedVersion")
    End Set
  End Property
  Public Property GridRowHeight As Integer
    Get
      Return m_GridRowHeight
    End Get
    Set(value As Integer)
      m_GridRowHeight = value
      NotifyPropertyChanged("GridRowHeight")
    End Set
  End Property
  ''' <summary>
  ''' The setter raises no PropertyChanged, so replacing the Timeline is not saved automatically.
  ''' </summary>
  Public Property Timeline As TimelineSettings
    Get
      Return m_Timeline
    End Get
    Set(value As TimelineSettings)
      m_Timeline = value
    End Set
  End Property

End Class
''' <summary>
''' Timeline layout options, serialized as the Timeline element of DispatcherSettings. The
''' initializers are the defaults a new instance starts with, and XmlSerializer replaces them with
''' whatever the file holds.
''' </summary>
Public Class TimelineSettings
  ''' <summary>
  ''' Stored as the Integer value of System.DayOfWeek.
  ''' </summary>
  Public Property FirstDayOfWeek As Integer = CInt(System.DayOfWeek.Monday)
  ''' <summary>
  ''' Times of day are stored as TimeSpan ticks in a Long; 8:00 is New TimeSpan(8, 0, 0).Ticks and
  ''' converts back with TimeSpan.FromTicks.
  ''' </summary>
  Public Property WorkStartTime As Long = New TimeSpan(8, 0, 0).Ticks
  Public Property WorkEndTime As Long = New TimeSpan(17, 0, 0).Ticks
  Public Property WorkWeek As Integer = 62 '(Monday - Friday)
  Public Property BottomTierCount As Integer = 30 '30 minutes
  Public Property IntervalSize As Integer = 100   'Measured in percents so 100 = 100%
  Public Property BottomTierCustomFormat As String = "HH:mm"
  Public Property ItemLayoutMode As Integer = 1   'Stack
  Public Property HighlightCurrentTime As Boolean = True
  Public Property StartTimeMember As String = "jobDTRequired"
  Public Property EndTimeMember As String = "jobDTEndTime"
  ''' <summary>
  ''' Only the first group gets a data member by default; groups 2 to 4 keep the
  ''' TimelineGroupSettings default of "None".
  ''' </summary>
  Public Property TimelineGroup1 As TimelineGroupSettings = New TimelineGroupSettings() With {.DataMember = "jobVehicle"}
  Public Property TimelineGroup2 As TimelineGroupSettings = New TimelineGroupSettings()
  Public Property TimelineGroup3 As TimelineGroupSettings = New TimelineGroupSettings()
  Public Property TimelineGroup4 As TimelineGroupSettings = New TimelineGroupSettings()
  Public Property ItemTextField As String = "jobPaymentBy"
  ''' <summary>
  ''' Comma-separated status list; this format call yields "7,8,11", and EditableStatus below yields
  ''' "1,4,20,10".
  ''' </summary>
  Public Property ExcludedStatus As String = String.Format("{0},{1},{2}", 7, 8, 11)
  Public Property EditableStatus As String = String.Format("{0},{1},{2},{3}", 1, 4, 20, 10)
  Public Property DefaultView As Boolean


  ''' <summary>
  ''' Uses the same reflection listing as DispatcherSettings.ToString; the group properties print
  ''' through TimelineGroupSettings.ToString. On any error it logs and returns the type name.
  ''' </summary>
  Public Overrides Function ToString() As String
    Try
      Dim s As New StringBuilder
      Dim childProps As PropertyInfo() = Me.GetType.GetProperties()
      For Each childProp As Object In childProps
        If childProp.name.ToString().Contains("Decrypted") = False Then

          s.AppendLine()
          s.AppendFormat("{0}: {1}", childProp.Name, childProp.GetValue(Me, Nothing))
        End If
      Next
      ToString = s.ToString()
    Catch ex As Exception
      LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString())
      ToString = MyBase.ToString
    End Try
  End Function
End Class
''' <summary>
''' One grouping level of the timeline, made of a data member name ("None" by default) and a sort
''' order.
''' </summary>
Public Class TimelineGroupSettings
  Public Property DataMember As String = "None"
  Public Property SortOrder As Integer = 0

  ''' <summary>
  ''' Lists DataMember and SortOrder by reflection; on any error it logs and returns the type name.
  ''' </summary>
  Public Overrides Function ToString() As String
    Try
      Dim s As New StringBuilder
      Dim childProps As PropertyInfo() = Me.GetType.GetProperties()
      For Each childProp As Object In childProps
        If childProp.name.ToString().Contains("Decrypted") = False Then

          s.AppendLine()
          s.AppendFormat("{0}: {1}", childProp.Name, childProp.GetValue(Me, Nothing))
        End If
      Next
      ToString = s.ToString()
    Catch ex As Exception
      LogException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString())
      ToString = MyBase.ToString
    End Try
  End Function
End Class
