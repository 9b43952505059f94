' Stand-in for System.Data.OleDb (OleDbConnection, OleDbTransaction, OleDbException, OleDbError,
' OleDbErrorCollection): the OLE DB provider classes the program uses, handing on to SQLite through
' Mono.Data.Sqlite. Which SQLite file a connection string names:
'   Provider=Microsoft.ACE.OLEDB.12.0;Data Source=<file>[;...]
'       <file> itself is a SQLite database (e.g. Dispatcher.accdb made with
'       "sqlite3 Dispatcher.accdb < db/Dispatcher.sql"). A missing file fails to open.
'   Provider=SQLOLEDB;Data Source=<server>[\<instance>];...;Initial Catalog=<catalog>
'       The SQL Server stand-in: the SQLite file <root>/<server>[/<instance>]/<catalog>.db, where
'       <root> is the folder named by the environment variable DISPATCHGATE_SQLSERVER_ROOT (default:
'       <local application data>/dispatchGate/SqlServers). Server, instance and catalog names match
'       case-insensitively. An unknown server fails to open like an unreachable one; a missing
'       catalog file fails like a catalog the login cannot open. User ID and Password are not checked.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Friend Const SqlServerRootVariable As String = "DISPATCHGATE_SQLSERVER_ROOT"

        Private m_ConnectionString As String = String.Empty
        Private m_Inner As SqliteConnection
        Private m_ProviderSource As String = String.Empty

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            m_ConnectionString = If(connectionString, String.Empty)
        End Sub

        ''' <summary>The folder holding one folder per stand-in SQL Server.</summary>
        Friend Shared ReadOnly Property SqlServerRoot As String
            Get
                Dim root As String = Environment.GetEnvironmentVariable(SqlServerRootVariable)
                If String.IsNullOrEmpty(root) Then
                    root = Global.System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "dispatchGate", "SqlServers")
                End If
                Return root
            End Get
        End Property

        Public Overrides Property ConnectionString As String
            Get
                Return m_ConnectionString
            End Get
            Set(ByVal value As String)
                m_ConnectionString = If(value, String.Empty)
            End Set
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(m_Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return GetPart(Parse(m_ConnectionString), "Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return GetPart(Parse(m_ConnectionString), "Initial Catalog")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                If m_Inner Is Nothing Then Throw New InvalidOperationException("Invalid operation. The connection is closed.")
                ' ServerVersion reports the SQLite library's version here, unlike
                ' System.Data.OleDb, where it is the version string of the database server behind
                ' the provider.
                Return m_Inner.ServerVersion
            End Get
        End Property

        Friend ReadOnly Property ProviderSource As String
            Get
                Return m_ProviderSource
            End Get
        End Property

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return m_Inner
            End Get
        End Property

        Public Overrides Sub Open()
            If m_Inner IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim file As String = ResolveDatabaseFile()
            SqlDialect.RegisterFunctions()
            Dim csb As New SqliteConnectionStringBuilder()
            csb.DataSource = file
            Dim conn As New SqliteConnection(csb.ToString())
            Try
                conn.Open()
                ' Opening does not read the file; this first read proves it is a SQLite database.
                Using check As SqliteCommand = conn.CreateCommand()
                    check.CommandText = "SELECT COUNT(*) FROM sqlite_master"
                    check.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                conn.Dispose()
                Throw New OleDbException(String.Format("Unrecognized database format '{0}'.", file), E_FAIL, "3343", 0, m_ProviderSource, ex)
            End Try
            m_Inner = conn
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If m_Inner Is Nothing Then Return
            m_Inner.Dispose()
            m_Inner = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            ' ChangeDatabase always throws in this stub, unlike System.Data.OleDb, whose
            ' OleDbConnection switches an open connection to another catalog.
            Throw New NotSupportedException("ChangeDatabase is not supported by this provider.")
        End Sub

        ''' <summary>
        ''' Every transaction here runs at Serializable whatever level is asked for, while the
        ''' IsolationLevel property still reports the requested level; System.Data.OleDb instead
        ''' passes the requested level to the provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Global.System.Data.Common.DbTransaction
            If m_Inner Is Nothing Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection. The connection's current state is closed.")
            ' SQLite takes the write lock at BEGIN IMMEDIATE, so two writers never deadlock mid-way.
            Return New OleDbTransaction(Me, m_Inner.BeginTransaction(IsolationLevel.Serializable), isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New OleDbCommand(String.Empty, Me)
        End Function

        Friend Const E_FAIL As Integer = -2147467259

        ''' <summary>Finds the SQLite file the connection string names, or fails as the real provider does.</summary>
        Private Function ResolveDatabaseFile() As String
            If String.IsNullOrEmpty(m_ConnectionString) Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim parts As Global.System.Data.Common.DbConnectionStringBuilder = Parse(m_ConnectionString)
            Dim provider As String = GetPart(parts, "Provider")
            Dim source As String = GetPart(parts, "Data Source")
            If provider.StartsWith("Microsoft.ACE.OLEDB", StringComparison.OrdinalIgnoreCase) OrElse provider.StartsWith("Microsoft.Jet.OLEDB", StringComparison.OrdinalIgnoreCase) Then
                m_ProviderSource = "Microsoft Access Database Engine"
                If source.Length = 0 OrElse Not Global.System.IO.File.Exists(source) Then
                    Throw New OleDbException(String.Format("Could not find file '{0}'.", source), E_FAIL, "3024", 0, m_ProviderSource, Nothing)
                End If
                Return source
            ElseIf provider.StartsWith("SQLOLEDB", StringComparison.OrdinalIgnoreCase) Then
                m_ProviderSource = "Microsoft OLE DB Provider for SQL Server"
                Dim folder As String = SqlServerRoot
                ' "SERVER\INSTANCE" is the folder SERVER/INSTANCE; a port after a comma is ignored.
                Dim server As String = source.Split(","c)(0).Trim()
                For Each part As String In server.Split("\"c)
                    folder = If(part.Length = 0, Nothing, FindEntry(folder, part, True))
                    If folder Is Nothing Then Exit For
                Next
                If folder Is Nothing Then
                    Throw New OleDbException("[DBNETLIB][ConnectionOpen (Connect()).]SQL Server does not exist or access denied.", E_FAIL, "08001", 17, m_ProviderSource, Nothing)
                End If
                Dim catalog As String = GetPart(parts, "Initial Catalog")
                Dim file As String = If(catalog.Length = 0, Nothing, FindEntry(folder, catalog & ".db", False))
                If file Is Nothing Then
                    Throw New OleDbException(String.Format("Cannot open database ""{0}"" requested by the login. The login failed.", catalog), E_FAIL, "42000", 4060, m_ProviderSource, Nothing)
                End If
                Return file
            ElseIf provider.Length = 0 Then
                Throw New ArgumentException("An OLE DB Provider was not specified in the ConnectionString.  An example would be, 'Provider=SQLOLEDB;'.")
            Else
                Throw New InvalidOperationException(String.Format("The '{0}' provider is not registered on the local machine.", provider))
            End If
        End Function

        ''' <summary>The folder or file called name (any case) in folder, or Nothing.</summary>
        Private Shared Function FindEntry(ByVal folder As String, ByVal name As String, ByVal wantFolder As Boolean) As String
            If Not Global.System.IO.Directory.Exists(folder) Then Return Nothing
            Dim entries() As String = If(wantFolder, Global.System.IO.Directory.GetDirectories(folder), Global.System.IO.Directory.GetFiles(folder))
            Dim exact As String = Global.System.IO.Path.Combine(folder, name)
            If Array.IndexOf(entries, exact) >= 0 Then Return exact
            For Each entry As String In entries
                If String.Equals(Global.System.IO.Path.GetFileName(entry), name, StringComparison.OrdinalIgnoreCase) Then Return entry
            Next
            Return Nothing
        End Function

        Private Shared Function Parse(ByVal connectionString As String) As Global.System.Data.Common.DbConnectionStringBuilder
            Dim b As New Global.System.Data.Common.DbConnectionStringBuilder()
            b.ConnectionString = connectionString
            Return b
        End Function

        Private Shared Function GetPart(ByVal parts As Global.System.Data.Common.DbConnectionStringBuilder, ByVal key As String) As String
            Dim value As Object = Nothing
            If parts.TryGetValue(key, value) AndAlso value IsNot Nothing Then Return value.ToString().Trim()
            Return String.Empty
        End Function
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits Global.System.Data.Common.DbTransaction

        Private ReadOnly m_Connection As OleDbConnection
        Private ReadOnly m_Level As IsolationLevel
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction, ByVal level As IsolationLevel)
            m_Connection = connection
            Me.Inner = inner
            m_Level = level
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return m_Connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return m_Level
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class OleDbException
        Inherits Global.System.Data.Common.DbException

        Private ReadOnly m_Errors As OleDbErrorCollection

        Friend Sub New(ByVal message As String, ByVal errorCode As Integer, ByVal sqlState As String, ByVal nativeError As Integer, ByVal source As String, ByVal inner As Exception)
            MyBase.New(message, inner)
            HResult = errorCode
            Me.Source = source
            m_Errors = New OleDbErrorCollection(New OleDbError(message, nativeError, sqlState))
        End Sub

        Public ReadOnly Property Errors As OleDbErrorCollection
            Get
                Return m_Errors
            End Get
        End Property

        ''' <summary>
        ''' The OLE DB error for a SQLite failure: a missing table is DB_E_NOTABLE, a busy or locked
        ''' database is the engine's "currently locked" error 3218 (which the program retries), a
        ''' unique key clash is the duplicate-values error 3022, anything else DB_E_ERRORSINCOMMAND.
        ''' </summary>
        Friend Shared Function FromSqlite(ByVal ex As SqliteException, ByVal connection As OleDbConnection) As OleDbException
            Dim detail As String = ex.Message
            Dim nl As Integer = detail.IndexOf(ControlChars.Lf)
            If nl >= 0 Then detail = detail.Substring(nl + 1).Trim()
            Dim code As Integer = CInt(ex.ErrorCode)
            Dim source As String = If(connection Is Nothing, String.Empty, connection.ProviderSource)
            If detail.StartsWith("no such table", StringComparison.OrdinalIgnoreCase) Then
                Return New OleDbException(detail, -2147217865, "3078", code, source, ex)
            ElseIf code = 5 OrElse code = 6 Then
                Return New OleDbException("Could not update; currently locked. (" & detail & ")", OleDbConnection.E_FAIL, "3218", code, source, ex)
            ElseIf code = 19 AndAlso (detail.Contains("UNIQUE") OrElse detail.Contains("PRIMARY KEY")) Then
                Return New OleDbException("The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship. (" & detail & ")", OleDbConnection.E_FAIL, "3022", code, source, ex)
            End If
            Return New OleDbException(detail, -2147217900, code.ToString(), code, source, ex)
        End Function
    End Class

    ''' <summary>
    ''' Here an error carries only Message, NativeError and SQLState, unlike System.Data.OleDb,
    ''' whose OleDbError also exposes Source.
    ''' </summary>
    Public NotInheritable Class OleDbError
        Private ReadOnly m_Message As String
        Private ReadOnly m_NativeError As Integer
        Private ReadOnly m_SqlState As String

        Friend Sub New(ByVal message As String, ByVal nativeError As Integer, ByVal sqlState As String)
            m_Message = message
            m_NativeError = nativeError
            m_SqlState = sqlState
        End Sub

        Public ReadOnly Property Message As String
            Get
                Return m_Message
            End Get
        End Property

        Public ReadOnly Property NativeError As Integer
            Get
                Return m_NativeError
            End Get
        End Property

        Public ReadOnly Property SQLState As String
            Get
                Return m_SqlState
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Only Count and the indexer exist here, so For Each over Errors does not compile; the
    ''' System.Data.OleDb collection implements ICollection and can be enumerated and copied.
    ''' </summary>
    Public NotInheritable Class OleDbErrorCollection
        Private ReadOnly m_Items As New List(Of OleDbError)

        Friend Sub New(ByVal ParamArray items() As OleDbError)
            m_Items.AddRange(items)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As OleDbError
            Get
                Return m_Items(index)
            End Get
        End Property
    End Class

End Namespace
