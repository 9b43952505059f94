Imports System.Linq.Expressions
Imports System.Reflection

''' <summary>
''' Conversions between database rows, grid cell values and the program's own objects.
''' </summary>
Friend NotInheritable Class ClassHelper

    Private Sub New()
        'This class cannot be instantiated
    End Sub

    ''' <summary>
    ''' Returns Nothing for Nothing or DBNull, otherwise the value itself, so a grid cell or column
    ''' value can be assigned straight to a Nullable variable.
    ''' </summary>
    Friend Shared Function DBNullToNothing(ByVal value As Object) As Object
        If value Is Nothing OrElse Convert.IsDBNull(value) Then Return Nothing
        Return value
    End Function

    Friend Shared Function CInheritableBool(ByVal value As Boolean) As Janus.Windows.GridEX.InheritableBoolean
        If value Then Return Janus.Windows.GridEX.InheritableBoolean.True
        Return Janus.Windows.GridEX.InheritableBoolean.False
    End Function

    Friend Shared Function CJobRecord(ByVal row As DispatcherDS.JobsStatusLinkedRow) As DispatchGateJobRecord
        Return CopyRowToObject(row, New DispatchGateJobRecord)
    End Function

    Friend Shared Function CJobRecord(ByVal row As DispatcherDS.RecurringJobsRow) As DispatchGateJobRecord
        Return CopyRowToObject(row, New DispatchGateJobRecord)
    End Function

    Friend Shared Function CJobRecord(ByVal row As DispatcherDS.ArchivedJobsRow) As DispatchGateJobRecord
        Return CopyRowToObject(row, New DispatchGateJobRecord)
    End Function

    Friend Shared Function CRecurringPattern(ByVal row As DispatcherDS.RecurrencePatternRow) As DispatchGateRecurringPattern
        Return CopyRowToObject(row, New DispatchGateRecurringPattern)
    End Function

    Friend Shared Function CStatusHistory(ByVal row As DispatcherDS.ArchivedStatusHistoryRow) As DispatchGateStatusHistory
        Return CopyRowToObject(row, New DispatchGateStatusHistory)
    End Function

    Friend Shared Function CStatusHistory(ByVal row As DispatcherDS.StatusHistoryRow) As DispatchGateStatusHistory
        Return CopyRowToObject(row, New DispatchGateStatusHistory)
    End Function

    ''' <summary>
    ''' The name of the member a lambda reads, e.g. Function(e) e.jobVehicle gives "jobVehicle",
    ''' which is the grid column key of that field.
    ''' </summary>
    Friend Shared Function GetColumnKey(Of TEntity, TResult)(ByVal selector As Expression(Of Func(Of TEntity, TResult))) As String
        Dim body As Expression = selector.Body
        ' A value-type member read through a conversion arrives wrapped in a Convert node.
        If TypeOf body Is UnaryExpression Then body = DirectCast(body, UnaryExpression).Operand
        Return DirectCast(body, MemberExpression).Member.Name
    End Function

    ''' <summary>
    ''' Copies each column of the row into the writable property of the same name. A null column
    ''' leaves the property at its default (Nothing for text and dates).
    ''' </summary>
    Private Shared Function CopyRowToObject(Of T)(ByVal row As DataRow, ByVal target As T) As T
        If row Is Nothing Then Return Nothing
        For Each pi As PropertyInfo In GetType(T).GetProperties()
            If pi.CanWrite AndAlso row.Table.Columns.Contains(pi.Name) AndAlso Not row.IsNull(pi.Name) Then
                Dim value As Object = row(pi.Name)
                Dim valueType As Type = If(Nullable.GetUnderlyingType(pi.PropertyType), pi.PropertyType)
                If valueType.IsEnum Then
                    value = [Enum].ToObject(valueType, value)
                Else
                    value = Convert.ChangeType(value, valueType)
                End If
                pi.SetValue(target, value, Nothing)
            End If
        Next
        Return target
    End Function

End Class
