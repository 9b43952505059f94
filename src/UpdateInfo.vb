' Holds the settings of an update package and writes or reads them as XML through XmlSerializer.
' These settings are a version number, a list of files to process and several folder paths. Save
' serializes the whole object to a file and creates its folder if needed. Load deserializes into a
' fresh instance and then copies every field onto the current one. As a result, a missing or
' undeserializable file resets this object to its defaults rather than leaving earlier values in
' place. Each entry in Files is an UpdateFileInfo, written into the same document.
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

<Serializable()> _
Public Class UpdateInfo

    Private m_version As Integer
    <XmlAttribute("version")> _
    Public Property Version() As Integer
        Get
            Return Me.m_version
        End Get
        Set(ByVal value As Integer)
            Me.m_version = value
        End Set
    End Property

    ''' <summary>
    ''' Because XmlElement is applied to a list, XmlSerializer writes each item as its own files
    ''' element with no wrapping element around them, and reads them back the same way.
    ''' </summary>
    Private m_files As List(Of UpdateFileInfo) = New List(Of UpdateFileInfo)
    <XmlElement("files")> _
    Public Property Files() As List(Of UpdateFileInfo)
        Get
            Return Me.m_files
        End Get
        Set(ByVal value As List(Of UpdateFileInfo))
            Me.m_files = value
        End Set
    End Property


    Private m_RestartApplicationPath As String = String.Empty
    <XmlElement("restartapplicationpath")> _
    Public Property RestartApplicationPath() As String
        Get
            Return Me.m_RestartApplicationPath
        End Get
        Set(ByVal value As String)
            Me.m_RestartApplicationPath = value
        End Set
    End Property


    Private m_FileSourceFolderPath As String = String.Empty
    <XmlElement("filessourcefolderpath")> _
    Public Property FilesSourceFolderPath() As String
        Get
            Return Me.m_FileSourceFolderPath
        End Get
        Set(ByVal value As String)
            Me.m_FileSourceFolderPath = value
        End Set
    End Property

    ''' <summary>
    ''' This default is what Load copies back when the file is missing or cannot be deserialized.
    ''' </summary>
    Private m_LogsFolderPath As String = "C:\ProgramData\Lorrinix\AutoUpdater Logs"
    <XmlElement("logsfolderpath")> _
    Public Property LogsFolderPath() As String
        Get
            Return Me.m_LogsFolderPath
        End Get
        Set(ByVal value As String)
            Me.m_LogsFolderPath = value
        End Set
    End Property


    Private m_ApplicationFolderPath As String = String.Empty
    <XmlElement("applicationfolderpath")> _
    Public Property ApplicationFolderPath() As String
        Get
            Return Me.m_ApplicationFolderPath
        End Get
        Set(ByVal value As String)
            Me.m_ApplicationFolderPath = value
        End Set
    End Property

    Private m_ProgramDataFolderPath As String = String.Empty
    <XmlElement("programdatafolderpath")> _
    Public Property ProgramDataFolderPath() As String
        Get
            Return Me.m_ProgramDataFolderPath
        End Get
        Set(ByVal value As String)
            Me.m_ProgramDataFolderPath = value
        End Set
    End Property

    Private m_ProductTitle As String = String.Empty
    <XmlElement("producttitle")> _
    Public Property ProductTitle() As String
        Get
            Return Me.m_ProductTitle
        End Get
        Set(ByVal value As String)
            Me.m_ProductTitle = value
        End Set
    End Property

    Public Sub Save(ByVal updateFilePath As String)

        Try
            Dim updateFile As New IO.FileInfo(updateFilePath)
            ' The folder is created only when neither the file nor its folder exists.
            ' FileMode.Create then overwrites any existing file, so a save always replaces the
            ' whole document.
            If ((Not updateFile.Exists) AndAlso (Not updateFile.Directory.Exists)) Then
                updateFile.Directory.Create()
            End If
            Dim serializer As New XmlSerializer(Me.GetType)
            Using fs As New IO.FileStream(updateFile.FullName, IO.FileMode.Create)
                serializer.Serialize(fs, Me)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Public Sub Load(ByVal updateFilePath As String)

        Try
            Dim loadedUpdateInfo As New UpdateInfo
            Dim updateFile As New IO.FileInfo(updateFilePath)
            If updateFile.Exists Then
                ' Opening the reader sits outside the inner Try, so errors opening the file reach
                ' the caller. Only deserialization failures are caught, written to debug output
                ' and replaced by the defaults.
                Using sr As New IO.StreamReader(updateFile.FullName)
                    Try
                        Dim serializer As New XmlSerializer(Me.GetType)
                        loadedUpdateInfo = DirectCast(serializer.Deserialize(sr), UpdateInfo)
                    Catch ex As Exception
                        Debug.WriteLine(ex.ToString)
                    End Try
                End Using
            End If
            With Me
                ' Me takes over the loaded instance's list object itself rather than a copy of its
                ' items.
                .m_files = loadedUpdateInfo.m_files
                .m_FileSourceFolderPath = loadedUpdateInfo.m_FileSourceFolderPath
                .m_LogsFolderPath = loadedUpdateInfo.m_LogsFolderPath
                .m_ProductTitle = loadedUpdateInfo.m_ProductTitle
                .m_ProgramDataFolderPath = loadedUpdateInfo.m_ProgramDataFolderPath
                .m_ApplicationFolderPath = loadedUpdateInfo.m_ApplicationFolderPath
                .m_RestartApplicationPath = loadedUpdateInfo.m_RestartApplicationPath
                .m_version = loadedUpdateInfo.m_version
            End With
        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class

''' <summary>
''' One file entry of an update: a name, a destination, an integer action code and an overwrite
''' flag, each serialized as its own child element. It has only the implicit parameterless
''' constructor, which XmlSerializer requires.
''' </summary>
Public Class UpdateFileInfo

    Private m_FileName As String = String.Empty
    <XmlElement("filename")> _
    Public Property FileName() As String
        Get
            Return Me.m_FileName
        End Get
        Set(ByVal value As String)
            Me.m_FileName = value
        End Set
    End Property


    Private m_FileDestination As String = String.Empty
    <XmlElement("filedestination")> _
    Public Property FileDestination() As String
        Get
            Return Me.m_FileDestination
        End Get
        Set(ByVal value As String)
            Me.m_FileDestination = value
        End Set
    End Property


    Private m_FileAction As Integer
    <XmlElement("fileaction")> _
    Public Property FileAction() As Integer
        Get
            Return Me.m_FileAction
        End Get
        Set(ByVal value As Integer)
            Me.m_FileAction = value
        End Set
    End Property


    Private m_ForceOverwrite As Boolean
    <XmlElement("forceoverwrite")> _
    Public Property ForceOverwrite() As Boolean
        Get
            Return Me.m_ForceOverwrite
        End Get
        Set(ByVal value As Boolean)
            Me.m_ForceOverwrite = value
        End Set
    End Property
    ''' <summary>
    ''' Builds a one-line description. For example, name a.dll, destination bin, action 1 and
    ''' overwrite True give File [a.dll] destination [bin] action [1] force overwrite [True].
    ''' </summary>
    Public Overrides Function ToString() As String
        Return String.Format("File [{0}] destination [{1}] action [{2}] force overwrite [{3}]", m_FileName, m_FileDestination, m_FileAction, m_ForceOverwrite.ToString)
    End Function

End Class
