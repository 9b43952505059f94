' Stand-in for Janus.Windows.TimeLine (Janus TimeLine control): the enums, styles, fields, groups, format
' conditions, items, collections and event arguments the program uses. The control itself is in TimeLine.vb.
Imports System.ComponentModel

Namespace Global.Janus.Windows.TimeLine

    Public Enum BackgroundGradientMode
        None = 0
        Vertical = 1
    End Enum

    Public Enum ConditionOperator
        Equal = 0
    End Enum

    ''' <summary>Days as flags, so a work week is a combination (Monday to Friday = 62).</summary>
    <Flags>
    Public Enum DayOfWeek
        Sunday = 1
        Monday = 2
        Tuesday = 4
        Wednesday = 8
        Thursday = 16
        Friday = 32
        Saturday = 64
    End Enum

    Public Enum GridLines
        None = 0
        Major = 1
    End Enum

    ''' <summary>Day puts date values of a group into one group per calendar day.</summary>
    Public Enum GroupInterval
        [Default] = 0
        Day = 1
    End Enum

    Public Enum HorizontalScrollBar
        Both = 0
    End Enum

    ''' <summary>AutoSize packs items into as few lines as fit; SingleColumn gives each item its own
    ''' line (stacked); TwoColumns packs them into lines two text rows tall (text, then times).</summary>
    Public Enum ItemLayoutMode
        AutoSize = 0
        SingleColumn = 1
        TwoColumns = 2
    End Enum

    Public Enum ItemsLineStyle
        Rectangle = 0
    End Enum

    ''' <summary>Values as the program stores them: 0 ascending, 1 descending.</summary>
    Public Enum SortOrder
        Ascending = 0
        Descending = 1
    End Enum

    ''' <summary>What lies under the mouse.</summary>
    Public Enum TimeLineArea
        Blank = 0
        Item = 1
        GroupRow = 2
        Header = 3
    End Enum

    Public Enum TimeLineInterval
        Minute = 0
        Day = 1
    End Enum

    Public Enum TriState
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    ''' <summary>Colours and weight; Color.Empty / TriState.Default mean "not set".</summary>
    Public Class TimeLineFormatStyle
        Friend Owner As Control
        Private m_back, m_backGradient, m_fore As Color
        Private m_gradient As BackgroundGradientMode
        Private m_bold As TriState

        Public Property BackColor As Color
            Get
                Return m_back
            End Get
            Set(value As Color)
                m_back = value : Changed()
            End Set
        End Property
        Public Property BackColorGradient As Color
            Get
                Return m_backGradient
            End Get
            Set(value As Color)
                m_backGradient = value : Changed()
            End Set
        End Property
        Public Property BackgroundGradientMode As BackgroundGradientMode
            Get
                Return m_gradient
            End Get
            Set(value As BackgroundGradientMode)
                m_gradient = value : Changed()
            End Set
        End Property
        Public Property FontBold As TriState
            Get
                Return m_bold
            End Get
            Set(value As TriState)
                m_bold = value : Changed()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return m_fore
            End Get
            Set(value As Color)
                m_fore = value : Changed()
            End Set
        End Property

        Private Sub Changed()
            If Owner IsNot Nothing AndAlso Not Owner.IsDisposed Then Owner.Invalidate()
        End Sub
    End Class

    ''' <summary>A row of the time scale: Count intervals of Interval per cell, labelled with CustomFormat.</summary>
    Public Class TimeLineTier
        Friend Owner As Control
        Private m_count As Integer = 1
        Private m_format As String
        Private m_interval As TimeLineInterval

        Friend Sub New(interval As TimeLineInterval, format As String)
            m_interval = interval : m_format = format
        End Sub

        Public Property Count As Integer
            Get
                Return m_count
            End Get
            Set(value As Integer)
                m_count = Math.Max(1, value) : Changed()
            End Set
        End Property
        Public Property CustomFormat As String
            Get
                Return m_format
            End Get
            Set(value As String)
                m_format = value : Changed()
            End Set
        End Property
        Public Property Interval As TimeLineInterval
            Get
                Return m_interval
            End Get
            Set(value As TimeLineInterval)
                m_interval = value : Changed()
            End Set
        End Property

        ''' <summary>Length of one cell.</summary>
        Friend ReadOnly Property Span As TimeSpan
            Get
                Return If(m_interval = TimeLineInterval.Day, TimeSpan.FromDays(m_count), TimeSpan.FromMinutes(m_count))
            End Get
        End Property

        Private Sub Changed()
            If Owner IsNot Nothing AndAlso Not Owner.IsDisposed Then Owner.Invalidate()
        End Sub
    End Class

    ''' <summary>The calendar that drops down from the time scale header to pick the first date.</summary>
    Public Class TimeLineDropDownCalendar
        Public Property BoldedDates As Date() = New Date() {}
        Public Property Name As String = ""
    End Class

    Public Class TimeLineField
        Private ReadOnly m_dataMember As String
        Public Sub New(dataMember As String)
            m_dataMember = dataMember
        End Sub
        Public ReadOnly Property DataMember As String
            Get
                Return m_dataMember
            End Get
        End Property
    End Class

    Public Class TimeLineFieldCollection
        Implements IEnumerable
        Private ReadOnly m_list As New List(Of TimeLineField)
        Friend Sub Add(field As TimeLineField)
            m_list.Add(field)
        End Sub
        Friend Sub Clear()
            m_list.Clear()
        End Sub
        ''' <summary>The field bound to the named column, Nothing if there is none.</summary>
        Default Public ReadOnly Property Item(dataMember As String) As TimeLineField
            Get
                Return m_list.Find(Function(f) String.Equals(f.DataMember, dataMember, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_list.GetEnumerator()
        End Function
    End Class

    Public Class TimeLineFilterCondition
        Private ReadOnly m_field As TimeLineField
        Private ReadOnly m_value As Object

        ''' <summary>
        ''' This stub ignores the conditionOperator argument, so Matches only ever tests for
        ''' equality. Janus instead applies the operator the condition is built with.
        ''' </summary>
        Public Sub New(field As TimeLineField, conditionOperator As ConditionOperator, value As Object)
            m_field = field : m_value = value
        End Sub

        ''' <summary>True when the item's row holds the value in the field.</summary>
        Friend Function Matches(item As TimeLineItem) As Boolean
            If m_field Is Nothing OrElse item.DataRow Is Nothing Then Return False
            Dim row As DataRow = item.DataRow.Row
            If Not row.Table.Columns.Contains(m_field.DataMember) Then Return False
            Dim v As Object = row(m_field.DataMember)
            If v Is DBNull.Value OrElse v Is Nothing OrElse m_value Is Nothing Then Return v Is DBNull.Value AndAlso (m_value Is Nothing OrElse m_value Is DBNull.Value)
            If IsNumeric(v) AndAlso IsNumeric(m_value) Then Return CDec(v) = CDec(m_value)
            Return String.Equals(CStr(v), CStr(m_value))
        End Function
    End Class

    ''' <summary>Items whose row meets FilterCondition take FormatStyle (the item's own style still wins).</summary>
    Public Class TimeLineFormatCondition
        Public Property Key As String
        Public Property FilterCondition As TimeLineFilterCondition
        Public ReadOnly Property FormatStyle As New TimeLineFormatStyle
    End Class

    Public Class TimeLineFormatConditionCollection
        Implements IEnumerable
        Private ReadOnly m_owner As Control
        Private ReadOnly m_list As New List(Of TimeLineFormatCondition)

        Friend Sub New(owner As Control)
            m_owner = owner
        End Sub

        Public Function Add(condition As TimeLineFormatCondition) As Integer
            condition.FormatStyle.Owner = m_owner
            m_list.Add(condition)
            m_owner.Invalidate()
            Return m_list.Count - 1
        End Function

        Public Sub Clear()
            m_list.Clear()
            m_owner.Invalidate()
        End Sub

        ''' <summary>The condition with the key, Nothing if there is none.</summary>
        Default Public ReadOnly Property Item(key As String) As TimeLineFormatCondition
            Get
                Return m_list.Find(Function(c) String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_list.GetEnumerator()
        End Function
    End Class

    Public Class TimeLineGroup
        Private ReadOnly m_field As TimeLineField
        Private ReadOnly m_sortOrder As SortOrder

        Public Sub New(field As TimeLineField, sortOrder As SortOrder)
            m_field = field : m_sortOrder = sortOrder
        End Sub

        Public ReadOnly Property Field As TimeLineField
            Get
                Return m_field
            End Get
        End Property
        Public ReadOnly Property SortOrder As SortOrder
            Get
                Return m_sortOrder
            End Get
        End Property
        Public Property GroupInterval As GroupInterval

        ''' <summary>The value the item is grouped by (a date cut to its day for GroupInterval.Day).</summary>
        Friend Function ValueOf(item As TimeLineItem) As Object
            Dim row As DataRow = item.DataRow.Row
            If m_field Is Nothing OrElse Not row.Table.Columns.Contains(m_field.DataMember) Then Return DBNull.Value
            Dim v As Object = row(m_field.DataMember)
            If GroupInterval = GroupInterval.Day AndAlso TypeOf v Is Date Then Return CDate(v).Date
            Return v
        End Function
    End Class

    Public Class TimeLineGroupCollection
        Implements IEnumerable
        Private ReadOnly m_owner As Control
        Private ReadOnly m_list As New List(Of TimeLineGroup)

        Friend Sub New(owner As Control)
            m_owner = owner
        End Sub

        Public Function Add(group As TimeLineGroup) As Integer
            m_list.Add(group)
            m_owner.Invalidate()
            Return m_list.Count - 1
        End Function

        Public Sub Clear()
            m_list.Clear()
            m_owner.Invalidate()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_list.GetEnumerator()
        End Function
    End Class

    ''' <summary>One group heading (one value of one group) with its sub-groups or items.</summary>
    Public Class TimeLineGroupRow
        Private ReadOnly m_group As TimeLineGroup
        Private ReadOnly m_value As Object
        Private ReadOnly m_parent As TimeLineGroupRow
        Friend ReadOnly Key As String
        Friend ReadOnly Children As New List(Of TimeLineGroupRow)
        Friend ReadOnly Items As New List(Of TimeLineItem)

        Friend Sub New(group As TimeLineGroup, value As Object, parent As TimeLineGroupRow)
            m_group = group : m_value = value : m_parent = parent
            Key = If(parent Is Nothing, "", parent.Key & ChrW(1)) & Convert.ToString(value)
        End Sub

        Public ReadOnly Property Group As TimeLineGroup
            Get
                Return m_group
            End Get
        End Property
        Public ReadOnly Property Value As Object
            Get
                Return m_value
            End Get
        End Property
        ''' <summary>The enclosing group row, Nothing at the top level.</summary>
        Public ReadOnly Property ParentRow As TimeLineGroupRow
            Get
                Return m_parent
            End Get
        End Property

        Friend ReadOnly Property Level As Integer
            Get
                Return If(m_parent Is Nothing, 0, m_parent.Level + 1)
            End Get
        End Property

        Friend ReadOnly Property ItemCount As Integer
            Get
                Dim n As Integer = Items.Count
                For Each c As TimeLineGroupRow In Children
                    n += c.ItemCount
                Next
                Return n
            End Get
        End Property
    End Class

    ''' <summary>One bound row shown as a bar from StartTime to EndTime. Times are read from and written to
    ''' the row's StartTimeMember / EndTimeMember columns.</summary>
    Public Class TimeLineItem
        Private ReadOnly m_owner As TimeLine
        Friend RowView As DataRowView
        Private m_index As Integer
        Private m_text As String = ""

        Friend Sub New(owner As TimeLine, rowView As DataRowView)
            m_owner = owner : Me.RowView = rowView
            FormatStyle.Owner = owner : ItemBarFomatStyle.Owner = owner
        End Sub

        ''' <summary>The bound row (a DataRowView: .Row is the DataRow).</summary>
        Public ReadOnly Property DataRow As DataRowView
            Get
                Return RowView
            End Get
        End Property

        ''' <summary>Position in the timeline's item list.</summary>
        Public Property Index As Integer
            Get
                Return m_index
            End Get
            Friend Set(value As Integer)
                m_index = value
            End Set
        End Property

        Public Function GetValue(dataMember As String) As Object
            Return RowView.Row(dataMember)
        End Function

        Public Property StartTime As Date
            Get
                Return CDate(RowView.Row(m_owner.StartTimeMember))
            End Get
            Set(value As Date)
                RowView.Row(m_owner.StartTimeMember) = value
                m_owner.Invalidate()
            End Set
        End Property

        ''' <summary>The end column's value; with no end value an item lasts one bottom-tier cell.</summary>
        Public Property EndTime As Date
            Get
                Dim row As DataRow = RowView.Row
                If Not String.IsNullOrEmpty(m_owner.EndTimeMember) AndAlso row.Table.Columns.Contains(m_owner.EndTimeMember) AndAlso TypeOf row(m_owner.EndTimeMember) Is Date Then
                    Return CDate(row(m_owner.EndTimeMember))
                End If
                Return StartTime.Add(m_owner.BottomTier.Span)
            End Get
            Set(value As Date)
                RowView.Row(m_owner.EndTimeMember) = value
                m_owner.Invalidate()
            End Set
        End Property

        Public ReadOnly Property Duration As TimeSpan
            Get
                Return EndTime - StartTime
            End Get
        End Property

        Public ReadOnly Property FormatStyle As New TimeLineFormatStyle
        ''' <summary>Style of the bar at the item's left edge (name as the program spells it).</summary>
        Public ReadOnly Property ItemBarFomatStyle As New TimeLineFormatStyle

        Public Property Selected As Boolean
            Get
                Return m_owner.SelectedItems.Contains(Me)
            End Get
            Set(value As Boolean)
                If value Then m_owner.SelectedItems.AddItem(Me) Else m_owner.SelectedItems.RemoveItem(Me)
            End Set
        End Property

        Public Property Tag As Object

        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(value As String)
                m_text = If(value, "")
                m_owner.Invalidate()
            End Set
        End Property

        Public Property ToolTipText As String = ""
    End Class

    Public Class TimeLineItemCollection
        Implements IEnumerable
        Private ReadOnly m_owner As Control
        Private ReadOnly m_list As New List(Of TimeLineItem)

        Friend Sub New(owner As Control)
            m_owner = owner
        End Sub

        Friend Sub AddItem(item As TimeLineItem)
            If Not m_list.Contains(item) Then m_list.Add(item) : m_owner.Invalidate()
        End Sub

        Friend Sub RemoveItem(item As TimeLineItem)
            If m_list.Remove(item) Then m_owner.Invalidate()
        End Sub

        Public Sub Clear()
            m_list.Clear()
            m_owner.Invalidate()
        End Sub

        Public Function Contains(item As TimeLineItem) As Boolean
            Return m_list.Contains(item)
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return m_list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As TimeLineItem
            Get
                Return m_list(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_list.GetEnumerator()
        End Function
    End Class

    Public Class ItemEventArgs
        Inherits EventArgs
        Private ReadOnly m_item As TimeLineItem
        Public Sub New(item As TimeLineItem)
            m_item = item
        End Sub
        Public ReadOnly Property Item As TimeLineItem
            Get
                Return m_item
            End Get
        End Property
    End Class

    ''' <summary>ItemChanged: the user moved or resized the item (its times are already written).</summary>
    Public Class ItemChangeEventArgs
        Inherits ItemEventArgs
        Public Sub New(item As TimeLineItem)
            MyBase.New(item)
        End Sub
    End Class

    ''' <summary>ItemDrag: the user starts moving or resizing the item; Cancel stops it.</summary>
    Public Class ItemDragEventArgs
        Inherits CancelEventArgs
        Private ReadOnly m_item As TimeLineItem
        Public Sub New(item As TimeLineItem)
            m_item = item
        End Sub
        Public ReadOnly Property Item As TimeLineItem
            Get
                Return m_item
            End Get
        End Property
    End Class

    ''' <summary>DraggingItem: the item is being dragged; StartTime / EndTime are where it would land.</summary>
    Public Class DraggingItemEventArgs
        Inherits ItemEventArgs
        Private ReadOnly m_start As Date, m_end As Date
        Public Sub New(item As TimeLineItem, startTime As Date, endTime As Date)
            MyBase.New(item)
            m_start = startTime : m_end = endTime
        End Sub
        Public ReadOnly Property StartTime As Date
            Get
                Return m_start
            End Get
        End Property
        Public ReadOnly Property EndTime As Date
            Get
                Return m_end
            End Get
        End Property
    End Class

End Namespace
