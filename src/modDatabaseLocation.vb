' Locates and test-opens the two databases the program uses, Dispatcher and ZenveraLib, either as
' Access .accdb files in one folder or as one SQL Server catalog. SetDatabaseLocation and
' SetSqlServer both rewrite the connection strings of the same two module-level OleDb connection
' objects, open and close each once as a check, and only on success record the database type in
' SharedUserSettings and clear RunOnce. Other code reaches the connections through the Friend
' properties, which hand them back closed. GetSqlServers builds the list of server names, in the
' form server or server\instance, found by SQL Server enumeration.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.IO
Imports Janus.Windows.GridEX
Imports Lorrinix.dispatchGate.modLogging
Imports System.ComponentModel
Imports Lorrinix.Common.Business

Module modDatabaseLocation
#Region "DataBase Variables"
    ''' <summary>
    ''' Catalog name used for both the Dispatcher and ZenveraLib connections in SQL Server mode.
    ''' </summary>
    Public Const DG_SQL_DB_NAME As String = "dispatchGate"
    ''' <summary>
    ''' The only placeholder, {0}, receives the full path of the .accdb file found by
    ''' SetDatabaseLocation.
    ''' </summary>
    Public Const ACCESS_PROVIDER_STRING As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source={0};OLE DB Services=-1"
    ''' <summary>
    ''' Placeholders are filled in order as {0} server name, {1} user ID, {2} password and {3}
    ''' catalog, which is the argument order SetSqlServer passes to String.Format.
    ''' </summary>
    Public Const SQL_PROVIDER_STRING As String = "Provider=SQLOLEDB;Data Source={0};Persist Security Info=True;User ID={1};Password={2};Initial Catalog={3}"

    ''' <summary>
    ''' Stays empty until SetDatabaseLocation finds Dispatcher.accdb; SetSqlServer never changes it.
    ''' </summary>
    Private m_DispatcherDatabase As String = String.Empty
    Friend ReadOnly Property DispatcherDatabase() As String
        Get
            Return m_DispatcherDatabase
        End Get
    End Property

    ''' <summary>
    ''' Created once and reused for the module's lifetime; only its ConnectionString is replaced, so
    ''' a reference obtained earlier from DispatcherConn points at whichever database was configured
    ''' last.
    ''' </summary>
    Private m_DispatcherConn As OleDbConnection = New OleDbConnection
    Friend ReadOnly Property DispatcherConn() As OleDbConnection
        Get
            Return m_DispatcherConn
        End Get
    End Property

    ''' <summary>
    ''' Set only by SetDatabaseLocation when ZenveraLib.accdb is found, and left empty otherwise.
    ''' </summary>
    Private m_ZenveraLibDatabase As String = String.Empty
    Public ReadOnly Property ZenveraLibDatabase() As String
        Get
            Return m_ZenveraLibDatabase
        End Get
    End Property

    ''' <summary>
    ''' Shared and reused the same way as the Dispatcher connection, so both setup functions
    ''' retarget this one object.
    ''' </summary>
    Private m_ZenveraLibConn As OleDbConnection = New OleDbConnection
    Friend ReadOnly Property ZenveraLibConn() As OleDbConnection
        Get
            Return m_ZenveraLibConn
        End Get
    End Property
#End Region

#Region "General Functions and Subs"
    ''' <summary>
    ''' Returns True only when both Dispatcher.accdb and ZenveraLib.accdb are found in the folder and
    ''' each opens. Every failure path shows its own message box before returning False.
    ''' </summary>
    Friend Function SetDatabaseLocation(ByVal databaseFolderPath As String) As Boolean
        Dim dgDB As DirectoryInfo
        ' A Nothing or empty path falls back to the ProgramDataFolder setting, and that folder's
        ' full path is saved as DatabaseFolder before it has been checked.
        If Not String.IsNullOrEmpty(databaseFolderPath) Then
            dgDB = New DirectoryInfo(databaseFolderPath)
        Else
            dgDB = New DirectoryInfo(My.Settings.ProgramDataFolder)
            SharedUserSettings.DatabaseFolder = dgDB.FullName
        End If

        LogMessage("Database folder fullpathname {1} ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString, dgDB.FullName)

        Dim dispatcherIsSet As Boolean, zenveraLibIsSet As Boolean
        If dgDB.Exists Then
            Try
                ' Searches only the top level of the folder, and LCase makes the name match
                ' case-insensitive, so DISPATCHER.ACCDB also matches; any other .accdb files are
                ' ignored. If an Open throws, the loop stops at once and the Catch returns False,
                ' although a path set by an earlier match stays stored.
                For Each fi As FileInfo In dgDB.GetFiles("*.accdb", SearchOption.TopDirectoryOnly)
                    Select Case LCase(fi.Name)
                        Case "dispatcher.accdb"
                            m_DispatcherDatabase = fi.FullName
                            m_DispatcherConn.ConnectionString = String.Format(ACCESS_PROVIDER_STRING, m_DispatcherDatabase)
                            DispatcherConn.Open()
                            ' The open serves only as a check that the file can be reached, so the
                            ' connection is closed again immediately.
                            If DispatcherConn.State <> ConnectionState.Closed Then DispatcherConn.Close()
                            dispatcherIsSet = True

                            ' The size is shown in megabytes: 5,242,880 bytes / 1048576 gives 5,
                            ' formatted as "5.00", while 524,288 bytes gives 0.5, formatted as
                            ' ".50" with no leading zero.
                            LogMessage("Dispatcher database fullpathname {1} Size {2}MB ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString, m_DispatcherDatabase, (fi.Length / 1048576).ToString("#.00"))

                        Case "zenveralib.accdb"
                            m_ZenveraLibDatabase = fi.FullName
                            m_ZenveraLibConn.ConnectionString = String.Format(ACCESS_PROVIDER_STRING, m_ZenveraLibDatabase)
                            ZenveraLibConn.Open()
                            If ZenveraLibConn.State <> ConnectionState.Closed Then ZenveraLibConn.Close()
                            zenveraLibIsSet = True

                            LogMessage("ZenveraLib database fullpathname {1} Size {2}MB ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString, m_ZenveraLibDatabase, (fi.Length / 1048576).ToString("#.00"))
                    End Select
                Next
            Catch ex As Exception
                LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
                MessageBox.Show("The following error occurred attempting to set up connection to the databases." & _
                                ICU.NewLine(2) & _
                                ex.Message & _
                                ICU.NewLine(2) & _
                                "Please review the log file for this application." & _
                                ICU.NewLine(2) & _
                                "If you require assistance please contact software support.", _
                                ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
        Else
            LogMessage("Database folder does not exist (SetDatabaseLocation)", LogSeverity.Critical)
            MessageBox.Show("The database folder location [" & dgDB.FullName & "] could not be found." & _
                            ICU.NewLine(2) & _
                            "Please complete the database configuration ensuring that the Dispatcher.accdb and ZenveraLib.accdb exist in the database folder.", _
                            My.Application.Info.Title, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Warning)
            Return False
        End If

        ' Reached only when the folder exists and no open threw, so this check covers a folder
        ' that is missing one or both of the two files.
        If Not dispatcherIsSet Or Not zenveraLibIsSet Then
            LogMessage("Databases do not exist dispatcherDbIsSet = " & dispatcherIsSet & " zenveraLibDbIsSet = " & zenveraLibIsSet & " (SetDatabaseLocation)", LogSeverity.Critical)
            MessageBox.Show("The required databases could not be found in the database folder location [" & dgDB.FullName & "]." & ICU.NewLine(2) & _
                            "Please complete the database configuration ensuring that the Dispatcher.accdb and ZenveraLib.accdb exist in the database folder.", _
                            My.Application.Info.Title, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Warning)
            Return False
        End If

        ' These settings are written only after both files were found and opened, so any earlier
        ' return leaves the stored database type unchanged.
        SharedUserSettings.RunOnce = False
        SharedUserSettings.DatabaseType = DispatchGateEnums.DatabaseType.MSAccess

        Return True
    End Function

    Friend Function SetSqlServer(ByVal serverName As String) As Boolean
        Dim isSet As Boolean = False
        Try
            ' Returns before any connection string is touched, so both connections keep their
            ' previous targets.
            If String.IsNullOrEmpty(serverName) Then
                MessageBox.Show("There is no SQL Server Instance specified, please reselect the SQL Server to continue." & ICU.NewLine(2) & _
                                "If you require assistance please contact software support.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If

            ' The credentials are read as decrypted settings and placed in both connection
            ' strings.
            Dim sqlUI As String = SharedUserSettings.SqlUserIDDecrypted
            Dim sqlP As String = SharedUserSettings.SqlPasswordDecrypted

            LogMessage("SQL Server instance {1} ({0})", System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString, serverName)

            ' Both connections use the same catalog and the same credentials from the settings. If
            ' the Dispatcher open throws, ZenveraLib is not tried and no settings are written.
            m_DispatcherConn.ConnectionString = String.Format(SQL_PROVIDER_STRING, serverName, sqlUI, sqlP, DG_SQL_DB_NAME)
            DispatcherConn.Open()
            If DispatcherConn.State <> ConnectionState.Closed Then DispatcherConn.Close()

            m_ZenveraLibConn.ConnectionString = String.Format(SQL_PROVIDER_STRING, serverName, sqlUI, sqlP, DG_SQL_DB_NAME)
            ZenveraLibConn.Open()
            If ZenveraLibConn.State <> ConnectionState.Closed Then ZenveraLibConn.Close()

            SharedUserSettings.RunOnce = False
            SharedUserSettings.DatabaseType = DispatchGateEnums.DatabaseType.SqlServer
            SharedUserSettings.SqlServerName = serverName

            isSet = True

        Catch ex As Exception
            ' The cursor is reset before the message box, so a wait cursor set by the caller does
            ' not stay on during the error.
            Cursor.Current = Cursors.Default
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
            MessageBox.Show("The following error occurred attempting to set up connection to the SQL Server databases." & ICU.NewLine(2) & _
                            ex.Message & ICU.NewLine(2) & _
                            "Please complete the database configuration ensuring that the SQL Server is accessible and the " & _
                            ProductFamily & " database has previously been created on that server." & ICU.NewLine(2) & _
                            "If you require assistance please contact software support.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            isSet = False
        End Try

        Return isSet
    End Function

    Private Function GetSqlServers(ByVal shouldSortList As Boolean) As List(Of System.String)
        Dim rList As New List(Of System.String)
        Dim fullSql As String
        Dim instanceSql As String

        ' The enumerator searches the network for visible SQL Server instances, and the call
        ' blocks until that search ends.
        Dim instance As SqlDataSourceEnumerator = SqlDataSourceEnumerator.Instance()
        Dim table As DataTable = instance.GetDataSources()

        For Each row As DataRow In table.Rows
            fullSql = row("ServerName").ToString
            instanceSql = row("InstanceName").ToString
            ' An empty InstanceName marks a default instance, which is shown by its server name
            ' alone; for example, ServerName SRV01 with InstanceName SQLEXPRESS becomes
            ' SRV01\SQLEXPRESS.
            If Not String.IsNullOrEmpty(instanceSql) Then
                fullSql = fullSql & String.Format("\{0}", instanceSql)
            End If
            rList.Add(fullSql)
        Next

        If shouldSortList Then
            ' Sorts with the default string comparer, so the names come back in alphabetical order
            ' instead of the order the enumerator found them.
            rList.Sort()
        End If

        Return rList
    End Function

    ''' <summary>
    ''' The public overload always asks for a sorted list.
    ''' </summary>
    Public Function GetSqlServers() As List(Of System.String)
        Return GetSqlServers(True)
    End Function

#End Region
End Module
