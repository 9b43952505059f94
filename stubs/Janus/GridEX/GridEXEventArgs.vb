' Stand-in for Janus.Windows.GridEX (Janus GridEX grid control): the event argument classes of the events the program handles.

Imports System.ComponentModel

Namespace Global.Janus.Windows.GridEX

    Public Class RowLoadEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow
        Public Sub New(row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Class RowActionEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow
        Public Sub New(row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Class RowActionCancelEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Row As GridEXRow
        Public Sub New(row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Class ColumnActionEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public Sub New(column As GridEXColumn)
            Me.Column = column
        End Sub
    End Class

    Public Class UpdatingCellEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property InitialValue As Object
        Public Property Value As Object
        Public Sub New(column As GridEXColumn, initialValue As Object, value As Object)
            Me.Column = column
            Me.InitialValue = initialValue
            Me.Value = value
        End Sub
    End Class

    Public Class EditingCellEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property Value As Object
        Public Sub New(column As GridEXColumn, value As Object)
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

    Public Class InitCustomEditEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property Value As Object
        Public Property EditControl As Control
        Public Sub New(column As GridEXColumn, value As Object)
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

    Public Class EndCustomEditEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property CancelUpdate As Boolean
        Public Property Value As Object
        Public Sub New(column As GridEXColumn, value As Object, cancelUpdate As Boolean)
            Me.Column = column
            Me.Value = value
            Me.CancelUpdate = cancelUpdate
        End Sub
    End Class

    Public Class ErrorEventArgs
        Inherits EventArgs
        Public ReadOnly Property Exception As Exception
        Public ReadOnly Property ErrorMessage As String
        Public Property DisplayErrorMessage As Boolean = True
        Public Sub New(ex As Exception)
            Exception = ex
            ErrorMessage = ex.Message
        End Sub
    End Class

    Public Class SizingColumnEventArgs
        Inherits EventArgs
    End Class

End Namespace
