' Stand-in for System.Data.OleDb (OleDbCommand, OleDbParameter, OleDbParameterCollection, OleDbType):
' runs the command text on the connection's SQLite database through Mono.Data.Sqlite, after
' SqlDialect.Translate has turned the Access/T-SQL syntax the program sends into SQLite syntax.
' Parameters are positional ("?"), bound in collection order whatever their names; dates are bound
' as text "yyyy-MM-dd HH:mm:ss", Booleans as 1/0 and Decimals as numbers, the forms the databases
' store (see db/*.sql), so they compare with stored values and with the program's SQL literals.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Only these members are defined here; their numbers match those of
    ''' System.Data.OleDb.OleDbType.
    ''' </summary>
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        VarWChar = 202
        LongVarWChar = 203
        LongVarBinary = 205
    End Enum

    Public NotInheritable Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private m_CommandText As String = String.Empty
        Private m_Connection As OleDbConnection
        Private m_Transaction As OleDbTransaction
        Private ReadOnly m_Parameters As New OleDbParameterCollection
        Private m_CommandTimeout As Integer = 30
        Private m_CommandType As CommandType = CommandType.Text
        ''' <summary>
        ''' Starts as None here, where OleDbCommand starts as Both; the value is only stored and is
        ''' never used.
        ''' </summary>
        Private m_UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Private m_DesignTimeVisible As Boolean = True
        Private m_Running As SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            m_Connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return m_CommandText
            End Get
            Set(ByVal value As String)
                m_CommandText = If(value, String.Empty)
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return m_CommandTimeout
            End Get
            Set(ByVal value As Integer)
                If value < 0 Then Throw New ArgumentException("Invalid CommandTimeout value " & value & "; the value must be >= 0.")
                m_CommandTimeout = value
            End Set
        End Property

        ''' <summary>
        ''' The command type is stored but not used, so the text always runs as SQL, unlike
        ''' OleDbCommand, which treats StoredProcedure and TableDirect text differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType
            Get
                Return m_CommandType
            End Get
            Set(ByVal value As CommandType)
                m_CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return m_DesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                m_DesignTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return m_UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                m_UpdatedRowSource = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return m_Connection
            End Get
            Set(ByVal value As OleDbConnection)
                m_Connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return m_Connection
            End Get
            Set(ByVal value As Global.System.Data.Common.DbConnection)
                m_Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return m_Transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                m_Transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As Global.System.Data.Common.DbTransaction
            Get
                Return m_Transaction
            End Get
            Set(ByVal value As Global.System.Data.Common.DbTransaction)
                m_Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Global.System.Data.Common.DbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>Commands are compiled when they run; there is nothing to prepare ahead.</summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
            Dim running As SqliteCommand = m_Running
            If running IsNot Nothing Then running.Cancel()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = BuildCommand("ExecuteNonQuery")
                Try
                    m_Running = cmd
                    Return cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw OleDbException.FromSqlite(ex, m_Connection)
                Finally
                    m_Running = Nothing
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader(CommandBehavior.Default)
                If reader.FieldCount = 0 OrElse Not reader.Read() Then Return Nothing
                Return reader.ScalarValue(0)
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmd As SqliteCommand = BuildCommand("ExecuteReader")
            Try
                ' Of the behaviour flags, only CloseConnection is honoured; flags such as
                ' SingleRow or SchemaOnly are ignored here, unlike OleDbCommand.
                Return New OleDbDataReader(cmd, cmd.ExecuteReader(), m_Connection, (behavior And CommandBehavior.CloseConnection) <> 0)
            Catch ex As SqliteException
                cmd.Dispose()
                Throw OleDbException.FromSqlite(ex, m_Connection)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Global.System.Data.Common.DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ''' <summary>The SQLite command for this command's text and input parameters.</summary>
        Private Function BuildCommand(ByVal method As String) As SqliteCommand
            If m_Connection Is Nothing Then Throw New InvalidOperationException(method & ": Connection property has not been initialized.")
            If m_Connection.State <> ConnectionState.Open Then Throw New InvalidOperationException(method & " requires an open and available Connection. The connection's current state is closed.")
            If m_CommandText.Length = 0 Then Throw New InvalidOperationException(method & ": CommandText property has not been initialized")
            Dim cmd As SqliteCommand = m_Connection.Inner.CreateCommand()
            cmd.CommandText = SqlDialect.Translate(m_CommandText)
            cmd.CommandTimeout = m_CommandTimeout
            ' There is no check that a command on a connection with a pending transaction has its
            ' Transaction set, unlike OleDbCommand, which throws InvalidOperationException in that
            ' case.
            If m_Transaction IsNot Nothing Then cmd.Transaction = m_Transaction.Inner
            For Each p As OleDbParameter In m_Parameters
                ' Output and ReturnValue parameters are left out, and no value is written back
                ' after the command runs, unlike OleDbCommand, which fills them in.
                If p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput Then
                    Dim sp As New SqliteParameter()
                    sp.Value = p.StoredValue()
                    cmd.Parameters.Add(sp)
                End If
            Next
            Return cmd
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        Private m_Name As String = String.Empty
        ''' <summary>
        ''' OleDbType stays VarWChar until it is set, whatever Value holds, unlike OleDbParameter,
        ''' which infers its type from Value when none was set.
        ''' </summary>
        Private m_OleDbType As OleDbType = OleDbType.VarWChar
        Private m_DbType As DbType = DbType.String
        Private m_Direction As ParameterDirection = ParameterDirection.Input
        Private m_IsNullable As Boolean
        Private m_Size As Integer
        Private m_SourceColumn As String = String.Empty
        Private m_SourceColumnNullMapping As Boolean
        Private m_SourceVersion As DataRowVersion = DataRowVersion.Current
        Private m_Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            m_Name = If(name, String.Empty)
            m_Value = value
        End Sub

        ''' <summary>
        ''' The precision and scale arguments are ignored here; OleDbParameter keeps them in its
        ''' Precision and Scale properties.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            m_Name = If(parameterName, String.Empty)
            OleDbType = dbType
            m_Size = size
            m_SourceColumn = If(sourceColumn, String.Empty)
            m_Direction = direction
            m_SourceVersion = sourceVersion
            m_SourceColumnNullMapping = sourceColumnNullMapping
            m_Value = value
        End Sub

        Public Overrides Property ParameterName As String
            Get
                Return m_Name
            End Get
            Set(ByVal value As String)
                m_Name = If(value, String.Empty)
            End Set
        End Property

        Public Property OleDbType As OleDbType
            Get
                Return m_OleDbType
            End Get
            Set(ByVal value As OleDbType)
                m_OleDbType = value
                m_DbType = ToDbType(value)
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Return m_DbType
            End Get
            Set(ByVal value As DbType)
                ' Setting DbType leaves OleDbType as it was, unlike OleDbParameter, where setting
                ' either one updates the other.
                m_DbType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            OleDbType = OleDbType.VarWChar
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return m_Direction
            End Get
            Set(ByVal value As ParameterDirection)
                m_Direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return m_IsNullable
            End Get
            Set(ByVal value As Boolean)
                m_IsNullable = value
            End Set
        End Property

        Public Overrides Property Size As Integer
            Get
                Return m_Size
            End Get
            Set(ByVal value As Integer)
                m_Size = value
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return m_SourceColumn
            End Get
            Set(ByVal value As String)
                m_SourceColumn = If(value, String.Empty)
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return m_SourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                m_SourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return m_SourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                m_SourceVersion = value
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return m_Value
            End Get
            Set(ByVal value As Object)
                m_Value = value
            End Set
        End Property

        ''' <summary>The value in the form the SQLite databases store it.</summary>
        Friend Function StoredValue() As Object
            Dim v As Object = m_Value
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is Date Then Return SqlDialect.DateText(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is [Enum] Then Return Convert.ToInt64(v, Globalization.CultureInfo.InvariantCulture)
            Select Case m_OleDbType
                Case OleDbType.Boolean
                    If TypeOf v Is String Then Return If(Boolean.Parse(CStr(v)), 1, 0)
                    Return If(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture) <> 0, 1, 0)
                Case OleDbType.Date
                    If TypeOf v Is String Then Return SqlDialect.DateText(Date.Parse(CStr(v), Globalization.CultureInfo.CurrentCulture))
            End Select
            If TypeOf v Is Decimal Then Return Decimal.ToDouble(CDec(v))
            If TypeOf v Is Char Then Return CStr(v)
            Return v
        End Function

        Private Shared Function ToDbType(ByVal t As OleDbType) As DbType
            Select Case t
                Case OleDbType.SmallInt : Return DbType.Int16
                Case OleDbType.Integer : Return DbType.Int32
                Case OleDbType.Single : Return DbType.Single
                Case OleDbType.Currency : Return DbType.Currency
                Case OleDbType.Date : Return DbType.DateTime
                Case OleDbType.Boolean : Return DbType.Boolean
                Case OleDbType.LongVarBinary : Return DbType.Binary
                Case Else : Return DbType.String
            End Select
        End Function
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits Global.System.Data.Common.DbParameterCollection

        Private ReadOnly m_Items As New List(Of OleDbParameter)
        Private ReadOnly m_SyncRoot As New Object

        Friend Sub New()
        End Sub

        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return m_Items(index)
            End Get
        End Property

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            If value Is Nothing Then Throw New ArgumentNullException("value")
            ' There is no check that the parameter already belongs to another collection, unlike
            ' OleDbParameterCollection, which throws ArgumentException in that case.
            m_Items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            Add(CType(value, OleDbParameter))
            Return m_Items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(CType(v, OleDbParameter))
            Next
        End Sub

        Public Overrides Sub Clear()
            m_Items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(m_Items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_Items.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As Global.System.Data.Common.DbParameter
            Return m_Items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As Global.System.Data.Common.DbParameter
            Return m_Items(RequireIndex(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return m_Items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return m_Items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            m_Items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            m_Items.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            m_Items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            m_Items.RemoveAt(RequireIndex(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Global.System.Data.Common.DbParameter)
            m_Items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Global.System.Data.Common.DbParameter)
            m_Items(RequireIndex(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return m_SyncRoot
            End Get
        End Property

        Private Function RequireIndex(ByVal parameterName As String) As Integer
            Dim i As Integer = IndexOf(parameterName)
            If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
            Return i
        End Function
    End Class

End Namespace
