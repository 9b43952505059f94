' Stand-in for System.Data.OleDb (OleDbDataReader, OleDbDataAdapter): a reader over a Mono.Data.Sqlite
' reader that gives each column the .NET type of its declared SQLite type (INTEGER/LONG Integer,
' SMALLINT Short, BIT Boolean, DATETIME Date, CURRENCY/MONEY Decimal, REAL/SINGLE Single, BLOB Byte(),
' text types String; a computed column keeps the type of its value, whole numbers as Integer), and a
' DbDataAdapter whose Fill and Update run through OleDbCommand.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits Global.System.Data.Common.DbDataReader

        Private ReadOnly m_Command As SqliteCommand
        Private ReadOnly m_Reader As SqliteDataReader
        Private ReadOnly m_Connection As OleDbConnection
        Private ReadOnly m_CloseConnection As Boolean
        Private m_Types() As Type
        Private m_Declared() As Boolean
        Private m_Closed As Boolean

        Friend Sub New(ByVal command As SqliteCommand, ByVal reader As SqliteDataReader, ByVal connection As OleDbConnection, ByVal closeConnection As Boolean)
            m_Command = command
            m_Reader = reader
            m_Connection = connection
            m_CloseConnection = closeConnection
        End Sub

        ''' <summary>The .NET type for a declared SQLite column type, or Nothing for a computed column.</summary>
        Friend Shared Function DeclaredType(ByVal declared As String) As Type
            If String.IsNullOrEmpty(declared) Then Return Nothing
            Dim name As String = declared.ToUpperInvariant()
            Dim paren As Integer = name.IndexOf("("c)
            If paren >= 0 Then name = name.Substring(0, paren)
            Select Case name.Trim()
                Case "INTEGER", "INT", "LONG", "COUNTER", "AUTOINCREMENT" : Return GetType(Integer)
                Case "SMALLINT", "SHORT" : Return GetType(Short)
                Case "BYTE", "TINYINT" : Return GetType(Byte)
                Case "BIGINT" : Return GetType(Long)
                Case "BIT", "BOOLEAN", "YESNO" : Return GetType(Boolean)
                Case "DATETIME", "DATE", "TIME", "SMALLDATETIME" : Return GetType(Date)
                Case "CURRENCY", "MONEY", "DECIMAL", "NUMERIC" : Return GetType(Decimal)
                Case "REAL", "SINGLE" : Return GetType(Single)
                Case "FLOAT", "DOUBLE" : Return GetType(Double)
                Case "BLOB", "LONGBINARY", "BINARY", "VARBINARY", "IMAGE" : Return GetType(Byte())
                Case Else : Return GetType(String)
            End Select
        End Function

        Private Sub EnsureTypes()
            If m_Types IsNot Nothing Then Return
            Dim n As Integer = m_Reader.FieldCount
            ReDim m_Types(n - 1)
            ReDim m_Declared(n - 1)
            For i As Integer = 0 To n - 1
                Dim t As Type = DeclaredType(m_Reader.GetDataTypeName(i))
                m_Declared(i) = t IsNot Nothing
                If t Is Nothing Then
                    t = m_Reader.GetFieldType(i)
                    If t Is GetType(Long) Then t = GetType(Integer)
                End If
                m_Types(i) = t
            Next
        End Sub

        Friend Shared Function ConvertTo(ByVal value As Object, ByVal target As Type) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse target Is Nothing OrElse target Is GetType(Object) OrElse target.IsInstanceOfType(value) Then Return value
            Try
                If target Is GetType(Date) AndAlso TypeOf value Is String Then Return SqlDialect.ParseDate(CStr(value))
                If target Is GetType(Byte()) Then Return If(TypeOf value Is String, Text.Encoding.UTF8.GetBytes(CStr(value)), value)
                If target Is GetType(String) AndAlso TypeOf value Is Byte() Then Return Text.Encoding.UTF8.GetString(CType(value, Byte()))
                Return Convert.ChangeType(value, target, Globalization.CultureInfo.InvariantCulture)
            Catch ex As OverflowException
                Return value
            End Try
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            EnsureTypes()
            Return ConvertTo(m_Reader.GetValue(ordinal), m_Types(ordinal))
        End Function

        ''' <summary>
        ''' ExecuteScalar's value: as GetValue, but a computed column holding a date text (MIN/MAX of a
        ''' date column) is returned as a Date, as the real engines return it.
        ''' </summary>
        Friend Function ScalarValue(ByVal ordinal As Integer) As Object
            Dim v As Object = GetValue(ordinal)
            If Not m_Declared(ordinal) AndAlso TypeOf v Is String AndAlso SqlDialect.LooksLikeStoredDate(CStr(v)) Then Return SqlDialect.ParseDate(CStr(v))
            Return v
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            EnsureTypes()
            Return m_Types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return m_Reader.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return m_Reader.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return m_Reader.GetOrdinal(name)
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return m_Reader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return m_Reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return m_Closed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return m_Reader.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Try
                Return m_Reader.Read()
            Catch ex As SqliteException
                Throw OleDbException.FromSqlite(ex, m_Connection)
            End Try
        End Function

        Public Overrides Function NextResult() As Boolean
            m_Types = Nothing
            Try
                Return m_Reader.NextResult()
            Catch ex As SqliteException
                Throw OleDbException.FromSqlite(ex, m_Connection)
            End Try
        End Function

        Public Overrides Sub Close()
            If m_Closed Then Return
            m_Closed = True
            m_Reader.Close()
            m_Command.Dispose()
            If m_CloseConnection AndAlso m_Connection IsNot Nothing Then m_Connection.Close()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema As DataTable = m_Reader.GetSchemaTable()
            If schema IsNot Nothing AndAlso schema.Columns.Contains("DataType") Then
                EnsureTypes()
                For Each row As DataRow In schema.Rows
                    row("DataType") = m_Types(CInt(row("ColumnOrdinal")))
                Next
            End If
            Return schema
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New Global.System.Data.Common.DbEnumerator(Me, m_CloseConnection)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return TypeOf m_Reader.GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return CBool(ConvertTo(GetValue(ordinal), GetType(Boolean)))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(ConvertTo(GetValue(ordinal), GetType(Byte)))
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CStr(GetValue(ordinal))(0)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return CDate(ConvertTo(GetValue(ordinal), GetType(Date)))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(ConvertTo(GetValue(ordinal), GetType(Decimal)))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(ConvertTo(GetValue(ordinal), GetType(Double)))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(ConvertTo(GetValue(ordinal), GetType(Single)))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Dim v As Object = GetValue(ordinal)
            Return If(TypeOf v Is Guid, CType(v, Guid), New Guid(CStr(v)))
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(ConvertTo(GetValue(ordinal), GetType(Short)))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(ConvertTo(GetValue(ordinal), GetType(Integer)))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(ConvertTo(GetValue(ordinal), GetType(Long)))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return CStr(ConvertTo(GetValue(ordinal), GetType(String)))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim data() As Byte = CType(ConvertTo(GetValue(ordinal), GetType(Byte())), Byte())
            If buffer Is Nothing Then Return data.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            Array.Copy(data, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim data() As Char = GetString(ordinal).ToCharArray()
            If buffer Is Nothing Then Return data.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            Array.Copy(data, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function
    End Class

    ''' <summary>
    ''' Only three constructors and no RowUpdating or RowUpdated events exist here, unlike
    ''' System.Data.OleDb, whose OleDbDataAdapter also takes a command text with a connection string
    ''' and raises those events around each row Update sends.
    ''' </summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
