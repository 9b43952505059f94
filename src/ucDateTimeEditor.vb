''' <summary>
''' Edits one date-time value through two pickers, one formatted for the date and one for the time,
''' and copies the value from either picker into the other whenever it changes.
''' </summary>
Public Class ucDateTimeEditor

#Region "Constructors"
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A null or empty format argument falls back to a day-first date format or a 24-hour time
    ''' format, while the parameterless constructor keeps whatever the designer set.
    ''' </summary>
    Public Sub New(ByVal customDateFormat As String, ByVal customTimeFormat As String)

        ' This call is required by the designer.
        InitializeComponent()

        Try
            'DATE
            If Not String.IsNullOrEmpty(customDateFormat) Then
                Me.DatePicker.CustomFormat = customDateFormat
            Else
                Me.DatePicker.CustomFormat = "dd/MM/yyyy"
            End If
            'TIME
            If Not String.IsNullOrEmpty(customTimeFormat) Then
                Me.TimePicker.CustomFormat = customTimeFormat
            Else
                Me.TimePicker.CustomFormat = "HH:mm"
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "Event handlers"
    Private Sub TimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimePicker.ValueChanged
        ' Copies the whole value, time part included, so both pickers stay in step.
        Me.DatePicker.Value = Me.TimePicker.Value
    End Sub

    Private Sub DatePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatePicker.ValueChanged
        Me.TimePicker.Value = Me.DatePicker.Value
    End Sub
#End Region

End Class
