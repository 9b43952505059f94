' Stand-in for Janus.Windows.Schedule.Calendar: a MonthCalendar with the Janus names the program uses
' (CurrentDate, DatesRange, SelectionChanged, DatesChanged).
Imports System.ComponentModel

Namespace Global.Janus.Windows.Schedule

    ''' <summary>First and last day a calendar shows.</summary>
    Public Class DateRange
        Private ReadOnly m_start As Date, m_end As Date
        Public Sub New(start As Date, [end] As Date)
            m_start = start : m_end = [end]
        End Sub
        Public ReadOnly Property Start As Date
            Get
                Return m_start
            End Get
        End Property
        Public ReadOnly Property [End] As Date
            Get
                Return m_end
            End Get
        End Property
    End Class

    Public Class Calendar
        Inherits MonthCalendar
        Implements ISupportInitialize

        ''' <summary>Raised when another day is selected or CurrentDate is set to another value.</summary>
        Public Event SelectionChanged As EventHandler
        ''' <summary>Raised when the range of days shown changes (another month is shown).</summary>
        Public Event DatesChanged As EventHandler

        Private m_lastRange As DateRange
        Private m_settingDate As Boolean
        Private m_current As Date = Date.MinValue

        Public Sub New()
            MaxSelectionCount = 1
            Font = New Font(Font.FontFamily, 8)
        End Sub

        ''' <summary>Keeps an 8 pt font: with larger (or fractional) sizes Mono's MonthCalendar draws no day numbers.</summary>
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            If Font.Size <> 8 Then Font = New Font(Font.FontFamily, 8, Font.Style) : Return
            MyBase.OnFontChanged(e)
        End Sub

        ''' <summary>The selected day; a value set here keeps its time of day while that day stays selected.
        ''' Setting another value raises SelectionChanged.</summary>
        Public Property CurrentDate As Date
            Get
                Return If(m_current.Date = SelectionStart.Date, m_current, SelectionStart.Date)
            End Get
            Set(value As Date)
                If value = m_current AndAlso value.Date = SelectionStart.Date Then Return
                m_current = value
                If value.Date <> SelectionStart.Date Then
                    m_settingDate = True
                    Try
                        SetDate(value.Date)
                    Finally
                        m_settingDate = False
                    End Try
                End If
                RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>All days shown, including the leading and trailing days of the next months.</summary>
        Public ReadOnly Property DatesRange As DateRange
            Get
                Dim r As SelectionRange = GetDisplayRange(False)
                Return New DateRange(r.Start.Date, r.End.Date)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_lastRange = DatesRange
        End Sub

        Protected Overrides Sub OnDateChanged(drevent As DateRangeEventArgs)
            MyBase.OnDateChanged(drevent)
            Dim r As DateRange = DatesRange
            If m_lastRange Is Nothing OrElse r.Start <> m_lastRange.Start OrElse r.End <> m_lastRange.End Then
                m_lastRange = r
                RaiseEvent DatesChanged(Me, EventArgs.Empty)
            End If
            If Not m_settingDate Then
                m_current = SelectionStart.Date
                RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            End If
        End Sub

    End Class

End Namespace
