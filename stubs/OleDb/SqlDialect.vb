' Stand-in for System.Data.OleDb (part): the SQL dialect layer of the OLE DB stand-in. It makes the
' Access and T-SQL text the program sends run unchanged on SQLite:
'   #yyyy-MM-dd HH:mm:ss# date literals (Access)     -> 'yyyy-MM-dd HH:mm:ss' (the stored date form)
'   SELECT [DISTINCT] TOP n ...                       -> SELECT [DISTINCT] ... LIMIT n
'   CAST(x AS DATE) (T-SQL)                           -> date(x)
'   = 'True' / <> 'False' (T-SQL bit literals)        -> = 1 / <> 0 (BIT columns hold 1/0)
'   @@IDENTITY                                        -> last_insert_rowid()
' and supplies the Access function FORMAT(value, format) to SQLite. Dates are stored as text
' "yyyy-MM-dd HH:mm:ss", so they compare and sort as text.
Imports Mono.Data.Sqlite
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class SqlDialect

        Private Shared ReadOnly s_Lock As New Object
        Private Shared s_Registered As Boolean

        Private Shared ReadOnly s_Top As New Regex("^\s*SELECT\s+(DISTINCT\s+)?TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
        Private Shared ReadOnly s_CastDate As New Regex("CAST\s*\(\s*([^()]+?)\s+AS\s+DATE\s*\)", RegexOptions.IgnoreCase)
        Private Shared ReadOnly s_BitLiteral As New Regex("(=|<>)\s*'(True|False)'", RegexOptions.IgnoreCase)
        Private Shared ReadOnly s_Identity As New Regex("@@IDENTITY\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly s_StoredDate As New Regex("^\d{4}-\d{2}-\d{2}( \d{2}:\d{2}:\d{2})?$")

        Private Sub New()
        End Sub

        Friend Shared Sub RegisterFunctions()
            SyncLock s_Lock
                If s_Registered Then Return
                SqliteFunction.RegisterFunction(GetType(AccessFormatFunction))
                s_Registered = True
            End SyncLock
        End Sub

        Friend Shared Function DateText(ByVal value As Date) As String
            Return value.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        End Function

        Friend Shared Function LooksLikeStoredDate(ByVal text As String) As Boolean
            Return s_StoredDate.IsMatch(text)
        End Function

        ''' <summary>A stored date text (or an Access/US date literal) as a Date.</summary>
        Friend Shared Function ParseDate(ByVal text As String) As Date
            Dim d As Date
            If Date.TryParseExact(text.Trim(), New String() {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-dd HH:mm", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
            Return Date.Parse(text, Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>The SQLite text for the given Access/T-SQL command text.</summary>
        Friend Shared Function Translate(ByVal sql As String) As String
            If String.IsNullOrEmpty(sql) Then Return sql
            Dim sb As New Text.StringBuilder(sql.Length + 16)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c OrElse c = """"c OrElse c = "["c Then
                    ' Quoted text and bracketed names are copied as they are.
                    Dim closing As Char = If(c = "["c, "]"c, c)
                    Dim j As Integer = i + 1
                    While j < sql.Length
                        If sql(j) = closing Then
                            If closing <> "]"c AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = closing Then
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        j += 1
                    End While
                    Dim last As Integer = Math.Min(j, sql.Length - 1)
                    sb.Append(sql, i, last - i + 1)
                    i = last + 1
                ElseIf c = "#"c Then
                    Dim j As Integer = sql.IndexOf("#"c, i + 1)
                    Dim d As Date
                    If j > i + 1 AndAlso Date.TryParse(sql.Substring(i + 1, j - i - 1), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
                        sb.Append("'"c).Append(DateText(d)).Append("'"c)
                        i = j + 1
                    Else
                        sb.Append(c)
                        i += 1
                    End If
                Else
                    sb.Append(c)
                    i += 1
                End If
            End While
            Dim text As String = sb.ToString()

            Dim top As Match = s_Top.Match(text)
            If top.Success Then
                text = "SELECT " & top.Groups(1).Value & text.Substring(top.Length).TrimEnd().TrimEnd(";"c) & " LIMIT " & top.Groups(2).Value
            End If
            text = s_CastDate.Replace(text, "date($1)")
            text = s_BitLiteral.Replace(text, Function(m As Match) m.Groups(1).Value & " " & If(String.Equals(m.Groups(2).Value, "True", StringComparison.OrdinalIgnoreCase), "1", "0"))
            text = s_Identity.Replace(text, "last_insert_rowid()")
            Return text
        End Function
    End Class

    ''' <summary>
    ''' Access's FORMAT(value, format) for SQLite. A stored date is formatted with the Access date
    ''' codes (yyyy yy mmmm mmm mm m dd d hh h nn n ss s; m after h is minutes), a number with the
    ''' .NET numeric format of the same text; anything else is returned as text.
    ''' </summary>
    <SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class AccessFormatFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim value As Object = args(0)
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Dim fmt As String = If(TypeOf args(1) Is DBNull OrElse args(1) Is Nothing, String.Empty, CStr(args(1)))
            If TypeOf value Is String AndAlso SqlDialect.LooksLikeStoredDate(CStr(value)) Then
                Return SqlDialect.ParseDate(CStr(value)).ToString(DateFormat(fmt), Globalization.CultureInfo.CurrentCulture)
            End If
            If TypeOf value Is Long OrElse TypeOf value Is Double Then
                Return Convert.ToDouble(value, Globalization.CultureInfo.InvariantCulture).ToString(fmt, Globalization.CultureInfo.CurrentCulture)
            End If
            Return Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
        End Function

        Private Shared Function DateFormat(ByVal accessFormat As String) As String
            Dim sb As New Text.StringBuilder()
            Dim afterHour As Boolean
            Dim i As Integer = 0
            While i < accessFormat.Length
                Dim c As Char = Char.ToLowerInvariant(accessFormat(i))
                Dim n As Integer = 1
                While i + n < accessFormat.Length AndAlso Char.ToLowerInvariant(accessFormat(i + n)) = c
                    n += 1
                End While
                Select Case c
                    Case "y"c
                        sb.Append(If(n >= 3, "yyyy", "yy"))
                    Case "m"c
                        sb.Append(If(afterHour AndAlso n <= 2, New String("m"c, n), New String("M"c, Math.Min(n, 4))))
                    Case "d"c
                        sb.Append(New String("d"c, Math.Min(n, 4)))
                    Case "h"c
                        sb.Append(New String("H"c, Math.Min(n, 2)))
                    Case "n"c
                        sb.Append(New String("m"c, Math.Min(n, 2)))
                    Case "s"c
                        sb.Append(New String("s"c, Math.Min(n, 2)))
                    Case Else
                        For k As Integer = 0 To n - 1
                            sb.Append("\"c).Append(accessFormat(i + k))
                        Next
                End Select
                If c = "h"c Then
                    afterHour = True
                ElseIf Char.IsLetter(c) Then
                    afterHour = False
                End If
                i += n
            End While
            Return sb.ToString()
        End Function
    End Class

End Namespace
