' Stand-in for Janus.Windows.TimeLine.TimeLine: a plain owner-drawn control. It binds a DataTable/DataView
' (DataSource, StartTimeMember, EndTimeMember), draws a two-row time scale from FirstDate on, the group
' headings (Groups, nested, expandable) and each row as an item bar in its group. The user selects items
' with the mouse, moves them (drag) or changes their end (drag the right edge), scrolls with the scroll
' bars or the wheel (Shift+wheel for time) and picks the first date from a calendar that drops down from
' the scale. It raises ItemRead (item read from its row), ItemDrag (cancellable), DraggingItem,
' ItemChanged, SelectedItemsChanged and FirstDateChanged.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.Janus.Windows.TimeLine

    Public Class TimeLine
        Inherits Control
        Implements ISupportInitialize

        Public Event ItemRead As EventHandler(Of ItemEventArgs)
        Public Event ItemChanged As EventHandler(Of ItemChangeEventArgs)
        Public Event ItemDrag As EventHandler(Of ItemDragEventArgs)
        Public Event DraggingItem As EventHandler(Of DraggingItemEventArgs)
        Public Event FirstDateChanged As EventHandler
        Public Event SelectedItemsChanged As EventHandler

        Private Const TierHeight As Integer = 20
        Private Const HeaderHeight As Integer = 2 * TierHeight
        Private Const GroupHeight As Integer = 20
        Private Const Indent As Integer = 14

        Private m_dataSource As Object
        Private m_view As DataView
        Private m_items As New List(Of TimeLineItem)
        Private ReadOnly m_itemByRow As New Dictionary(Of DataRow, TimeLineItem)
        Private m_needRebuild, m_rebuildPosted As Boolean
        Private m_firstDate As Date = Date.Today
        Private ReadOnly m_expanded As New Dictionary(Of String, Boolean)
        Private m_expandDefault As Boolean = True
        Private m_scrollY As Integer
        Private ReadOnly m_vScroll As New VScrollBar
        Private ReadOnly m_hScroll As New System.Windows.Forms.HScrollBar

        ' layout of the last pass (content coordinates: y from the top of the rows, before scrolling)
        Private ReadOnly m_itemRects As New Dictionary(Of TimeLineItem, Rectangle)
        Private ReadOnly m_groupRects As New List(Of KeyValuePair(Of TimeLineGroupRow, Rectangle))
        Private ReadOnly m_itemGroup As New Dictionary(Of TimeLineItem, TimeLineGroupRow)
        Private m_contentHeight As Integer

        ' mouse state
        Private m_pressItem As TimeLineItem
        Private m_pressPoint As Point
        Private m_pressOffset As TimeSpan
        Private m_resizing, m_dragging As Boolean
        Private m_dragStart, m_dragEnd As Date
        Private m_hoverItem As TimeLineItem
        Private m_hoverPoint As Point

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = Color.White
            SelectedItems = New TimeLineItemCollection(Me)
            FormatConditions = New TimeLineFormatConditionCollection(Me)
            Groups = New TimeLineGroupCollection(Me)
            BackgroundFormatStyle.Owner = Me : WorkingTimeFormatStyle.Owner = Me
            BottomTier.Owner = Me : MiddleTier.Owner = Me
            m_vScroll.Dock = DockStyle.Right
            m_hScroll.Dock = DockStyle.Bottom
            m_hScroll.Minimum = 0 : m_hScroll.Maximum = 109 : m_hScroll.LargeChange = 10 : m_hScroll.Value = 50
            Controls.Add(m_vScroll)
            Controls.Add(m_hScroll)
            AddHandler m_vScroll.ValueChanged, Sub()
                                                   m_scrollY = m_vScroll.Value
                                                   Invalidate()
                                               End Sub
            AddHandler m_hScroll.Scroll, AddressOf HScroll_Scroll
        End Sub

#Region "Properties"

        Public ReadOnly Property BackgroundFormatStyle As New TimeLineFormatStyle
        Public ReadOnly Property WorkingTimeFormatStyle As New TimeLineFormatStyle
        Public ReadOnly Property BottomTier As New TimeLineTier(TimeLineInterval.Minute, "HH:mm")
        Public ReadOnly Property MiddleTier As New TimeLineTier(TimeLineInterval.Day, "D")
        Public ReadOnly Property DropDownCalendar As New TimeLineDropDownCalendar
        Public ReadOnly Property Fields As New TimeLineFieldCollection
        Public ReadOnly Property Groups As TimeLineGroupCollection
        Public ReadOnly Property FormatConditions As TimeLineFormatConditionCollection
        Public ReadOnly Property SelectedItems As TimeLineItemCollection

        Public Property StartTimeMember As String = ""
        Public Property EndTimeMember As String = ""
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Monday
        Public Property WorkWeek As DayOfWeek = DayOfWeek.Monday Or DayOfWeek.Tuesday Or DayOfWeek.Wednesday Or DayOfWeek.Thursday Or DayOfWeek.Friday
        Public Property WorkStartTime As TimeSpan = New TimeSpan(8, 0, 0)
        Public Property WorkEndTime As TimeSpan = New TimeSpan(17, 0, 0)
        Public Property GridLines As GridLines = Global.Janus.Windows.TimeLine.GridLines.Major
        Public Property HighlightCurrentTime As Boolean
        Public Property HorizontalScrollBar As HorizontalScrollBar
        Public Property ItemsLineStyle As ItemsLineStyle
        ''' <summary>Text put before each item's text.</summary>
        Public Property ItemsPrefix As String = ""
        Public Property ItemLayoutMode As ItemLayoutMode = Global.Janus.Windows.TimeLine.ItemLayoutMode.SingleColumn
        ''' <summary>Width of a bottom-tier cell in percent of the normal width.</summary>
        Public Property IntervalSize As Integer = 100
        Public Property TooltipFont As Font

        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(value As Object)
                If m_view IsNot Nothing Then RemoveHandler m_view.ListChanged, AddressOf View_ListChanged
                m_dataSource = value
                m_view = If(TypeOf value Is DataTable, CType(value, DataTable).DefaultView, TryCast(value, DataView))
                If m_view IsNot Nothing Then AddHandler m_view.ListChanged, AddressOf View_ListChanged
                m_items.Clear() : m_itemByRow.Clear() : SelectedItems.Clear()
                RebuildItems(False)
            End Set
        End Property

        ''' <summary>The first moment shown at the left of the scale.</summary>
        Public Property FirstDate As Date
            Get
                Return m_firstDate
            End Get
            Set(value As Date)
                If value = m_firstDate Then Return
                m_firstDate = value
                Invalidate()
                RaiseEvent FirstDateChanged(Me, EventArgs.Empty)
            End Set
        End Property

#End Region

#Region "Data"

        ''' <summary>Makes one field per column of the bound data.</summary>
        Public Sub RetrieveFields()
            Fields.Clear()
            If m_view Is Nothing Then Return
            For Each c As DataColumn In m_view.Table.Columns
                Fields.Add(New TimeLineField(c.ColumnName))
            Next
        End Sub

        ''' <summary>Reads all items again from the data (ItemRead for each).</summary>
        Public Sub Refetch()
            RebuildItems(False)
        End Sub

        Public Function GetItem(row As DataRow) As TimeLineItem
            EnsureItems()
            Dim item As TimeLineItem = Nothing
            If row IsNot Nothing AndAlso Not m_itemByRow.TryGetValue(row, item) Then
                RebuildItems(True)
                m_itemByRow.TryGetValue(row, item)
            End If
            Return item
        End Function

        Private Sub View_ListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType <> ListChangedType.ItemChanged Then
                m_needRebuild = True
                If IsHandleCreated AndAlso Not m_rebuildPosted Then
                    m_rebuildPosted = True
                    BeginInvoke(New MethodInvoker(Sub()
                                                      m_rebuildPosted = False
                                                      EnsureItems()
                                                  End Sub))
                End If
            End If
            Invalidate()
        End Sub

        Private Sub EnsureItems()
            If m_needRebuild Then RebuildItems(True)
        End Sub

        ''' <summary>One item per row that has a start time; an item keeps its object while its row lives.
        ''' ItemRead goes out for every item, or only for new ones when onlyNew.</summary>
        Private Sub RebuildItems(onlyNew As Boolean)
            m_needRebuild = False
            Dim items As New List(Of TimeLineItem)
            Dim fresh As New List(Of TimeLineItem)
            If m_view IsNot Nothing AndAlso m_view.Table.Columns.Contains(StartTimeMember) Then
                For i As Integer = 0 To m_view.Count - 1
                    Dim drv As DataRowView = m_view(i)
                    If Not TypeOf drv.Row(StartTimeMember) Is Date Then Continue For
                    Dim item As TimeLineItem = Nothing
                    If m_itemByRow.TryGetValue(drv.Row, item) Then
                        item.RowView = drv
                    Else
                        item = New TimeLineItem(Me, drv)
                        fresh.Add(item)
                    End If
                    item.Index = items.Count
                    items.Add(item)
                Next
            End If
            m_items = items
            m_itemByRow.Clear()
            For Each item As TimeLineItem In items
                m_itemByRow(item.RowView.Row) = item
            Next
            For Each item As TimeLineItem In New List(Of TimeLineItem)(SelectedItems.Cast(Of TimeLineItem))
                If Not m_itemByRow.ContainsValue(item) Then SelectedItems.RemoveItem(item)
            Next
            For Each item As TimeLineItem In If(onlyNew, fresh, items)
                RaiseEvent ItemRead(Me, New ItemEventArgs(item))
            Next
            Invalidate()
        End Sub

#End Region

#Region "Groups and layout"

        Public Sub ExpandGroups()
            m_expanded.Clear() : m_expandDefault = True : Invalidate()
        End Sub

        Public Sub CollapseGroups()
            m_expanded.Clear() : m_expandDefault = False : Invalidate()
        End Sub

        Private Function IsExpanded(row As TimeLineGroupRow) As Boolean
            Dim v As Boolean
            Return If(m_expanded.TryGetValue(row.Key, v), v, m_expandDefault)
        End Function

        Private Function ActiveGroups() As List(Of TimeLineGroup)
            Dim list As New List(Of TimeLineGroup)
            For Each g As TimeLineGroup In Groups
                If g.Field IsNot Nothing Then list.Add(g)
            Next
            Return list
        End Function

        Private Function BuildRows(items As List(Of TimeLineItem), groups As List(Of TimeLineGroup), level As Integer, parent As TimeLineGroupRow) As List(Of TimeLineGroupRow)
            Dim g As TimeLineGroup = groups(level)
            Dim rows As New List(Of TimeLineGroupRow)
            Dim byKey As New Dictionary(Of String, TimeLineGroupRow)
            For Each item As TimeLineItem In items
                Dim v As Object = g.ValueOf(item)
                Dim k As String = Convert.ToString(v)
                Dim r As TimeLineGroupRow = Nothing
                If Not byKey.TryGetValue(k, r) Then
                    r = New TimeLineGroupRow(g, v, parent)
                    byKey(k) = r : rows.Add(r)
                End If
                r.Items.Add(item)
            Next
            rows.Sort(Function(a, b) CompareValues(a.Value, b.Value) * If(g.SortOrder = SortOrder.Descending, -1, 1))
            If level + 1 < groups.Count Then
                For Each r As TimeLineGroupRow In rows
                    r.Children.AddRange(BuildRows(r.Items, groups, level + 1, r))
                    r.Items.Clear()
                Next
            End If
            Return rows
        End Function

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            If a Is DBNull.Value OrElse b Is DBNull.Value Then Return (a Is DBNull.Value).CompareTo(b Is DBNull.Value) * -1
            If TypeOf a Is IComparable AndAlso a.GetType() Is b.GetType() Then Return CType(a, IComparable).CompareTo(b)
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture)
        End Function

        ''' <summary>Lays out group headings and item bars from the current data.</summary>
        Private Sub DoLayout()
            EnsureItems()
            m_itemRects.Clear() : m_groupRects.Clear() : m_itemGroup.Clear()
            Dim items As New List(Of TimeLineItem)(m_items)
            items.Sort(Function(a, b) a.StartTime.CompareTo(b.StartTime))
            Dim y As Integer = 0
            Dim groups As List(Of TimeLineGroup) = ActiveGroups()
            If groups.Count = 0 Then
                PlaceItems(items, Nothing, y)
            Else
                For Each r As TimeLineGroupRow In BuildRows(items, groups, 0, Nothing)
                    PlaceGroup(r, y)
                Next
            End If
            m_contentHeight = y
        End Sub

        Private Sub PlaceGroup(row As TimeLineGroupRow, ByRef y As Integer)
            Dim top As Integer = y
            y += GroupHeight
            If IsExpanded(row) Then
                If row.Children.Count > 0 Then
                    For Each c As TimeLineGroupRow In row.Children
                        PlaceGroup(c, y)
                    Next
                Else
                    PlaceItems(row.Items, row, y)
                End If
            End If
            m_groupRects.Add(New KeyValuePair(Of TimeLineGroupRow, Rectangle)(row, New Rectangle(row.Level * Indent, top, 100000, y - top)))
        End Sub

        Private Function LaneHeight() As Integer
            Return If(ItemLayoutMode = Global.Janus.Windows.TimeLine.ItemLayoutMode.TwoColumns, 2 * Font.Height + 8, Font.Height + 8)
        End Function

        Private Sub PlaceItems(items As List(Of TimeLineItem), row As TimeLineGroupRow, ByRef y As Integer)
            Dim laneH As Integer = LaneHeight()
            Dim laneEnds As New List(Of Integer)
            For Each item As TimeLineItem In items
                Dim x1 As Integer = CInt(XOf(item.StartTime))
                Dim x2 As Integer = Math.Max(x1 + 6, CInt(XOf(item.EndTime)))
                Dim lane As Integer = laneEnds.Count
                If ItemLayoutMode <> Global.Janus.Windows.TimeLine.ItemLayoutMode.SingleColumn Then
                    lane = laneEnds.FindIndex(Function(e) e <= x1)
                    If lane < 0 Then lane = laneEnds.Count
                End If
                If lane = laneEnds.Count Then laneEnds.Add(x2) Else laneEnds(lane) = x2
                m_itemRects(item) = New Rectangle(x1, y + lane * laneH + 2, x2 - x1, laneH - 4)
                If row IsNot Nothing Then m_itemGroup(item) = row
            Next
            y += Math.Max(1, laneEnds.Count) * laneH
        End Sub

#End Region

#Region "Time scale"

        Private Function CellWidth() As Single
            Return Math.Max(8.0F, 60.0F * IntervalSize / 100.0F)
        End Function

        Private Function TimeArea() As Rectangle
            Return New Rectangle(0, 0, ClientSize.Width - m_vScroll.Width, ClientSize.Height - m_hScroll.Height)
        End Function

        Private Function XOf(t As Date) As Single
            Return CSng((t - m_firstDate).Ticks / BottomTier.Span.Ticks) * CellWidth()
        End Function

        Private Function TimeAt(x As Integer) As Date
            Return m_firstDate.AddTicks(CLng(x / CellWidth() * BottomTier.Span.Ticks))
        End Function

        ''' <summary>Start of the tier cell that holds t (cells counted from midnight).</summary>
        Private Shared Function CellStart(t As Date, span As TimeSpan) As Date
            Return t.Date.AddTicks(((t - t.Date).Ticks \ span.Ticks) * span.Ticks)
        End Function

        ''' <summary>The horizontal bar moves FirstDate by cells (a page for a large step) and is put back in
        ''' its middle after each step, so time can be scrolled without end either way.</summary>
        Private Sub HScroll_Scroll(sender As Object, e As ScrollEventArgs)
            Dim cells As Integer = e.NewValue - e.OldValue
            If e.Type = ScrollEventType.LargeIncrement OrElse e.Type = ScrollEventType.LargeDecrement Then cells = Math.Sign(cells) * Math.Max(1, CInt(TimeArea.Width / CellWidth()) - 1)
            If cells <> 0 Then FirstDate = CellStart(m_firstDate, BottomTier.Span).AddTicks(cells * BottomTier.Span.Ticks)
            If e.Type <> ScrollEventType.ThumbTrack AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() m_hScroll.Value = 50))
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If (ModifierKeys And Keys.Shift) = Keys.Shift Then
                FirstDate = CellStart(m_firstDate, BottomTier.Span).AddTicks(If(e.Delta > 0, -1, 1) * BottomTier.Span.Ticks)
            Else
                ScrollTo(m_scrollY - Math.Sign(e.Delta) * 3 * LaneHeight())
            End If
        End Sub

        Private Sub ScrollTo(y As Integer)
            m_vScroll.Value = Math.Max(0, Math.Min(y, Math.Max(0, m_vScroll.Maximum - m_vScroll.LargeChange + 1)))
        End Sub

        Private Sub UpdateScrollBar()
            Dim page As Integer = Math.Max(1, TimeArea.Height - HeaderHeight)
            m_vScroll.LargeChange = page
            m_vScroll.SmallChange = LaneHeight()
            m_vScroll.Maximum = Math.Max(0, m_contentHeight - 1)
            m_vScroll.Enabled = m_contentHeight > page
            If Not m_vScroll.Enabled Then m_scrollY = 0 Else m_scrollY = Math.Min(m_scrollY, m_contentHeight - page)
        End Sub

#End Region

#Region "Hit testing"

        Private Function MouseClient() As Point
            Return PointToClient(MousePosition)
        End Function

        ''' <summary>What is under the mouse pointer.</summary>
        Public Function HitTest() As TimeLineArea
            Return HitTest(MouseClient())
        End Function

        Private Function HitTest(p As Point) As TimeLineArea
            If Not TimeArea.Contains(p) Then Return TimeLineArea.Blank
            If p.Y < HeaderHeight Then Return TimeLineArea.Header
            If ItemAt(p) IsNot Nothing Then Return TimeLineArea.Item
            If GroupHeadingAt(p) IsNot Nothing Then Return TimeLineArea.GroupRow
            Return TimeLineArea.Blank
        End Function

        ''' <summary>The item under the mouse pointer, or Nothing.</summary>
        Public Function GetItemAt() As TimeLineItem
            Return ItemAt(MouseClient())
        End Function

        Public Function GetItemAt(x As Integer, y As Integer) As TimeLineItem
            Return ItemAt(New Point(x, y))
        End Function

        Private Function ItemAt(p As Point) As TimeLineItem
            If Not TimeArea.Contains(p) OrElse p.Y < HeaderHeight Then Return Nothing
            DoLayout()
            Dim c As New Point(p.X, p.Y - HeaderHeight + m_scrollY)
            For Each kv As KeyValuePair(Of TimeLineItem, Rectangle) In m_itemRects
                If kv.Value.Contains(c) Then Return kv.Key
            Next
            Return Nothing
        End Function

        Private Function GroupHeadingAt(p As Point) As TimeLineGroupRow
            DoLayout()
            Dim cy As Integer = p.Y - HeaderHeight + m_scrollY
            For Each kv As KeyValuePair(Of TimeLineGroupRow, Rectangle) In m_groupRects
                If cy >= kv.Value.Top AndAlso cy < kv.Value.Top + GroupHeight Then Return kv.Key
            Next
            Return Nothing
        End Function

        ''' <summary>The innermost group row whose area is under the mouse pointer, or Nothing.</summary>
        Public Function GetGroupRowAt() As TimeLineGroupRow
            Return GroupRowAt(MouseClient())
        End Function

        Private Function GroupRowAt(p As Point) As TimeLineGroupRow
            DoLayout()
            Dim cy As Integer = p.Y - HeaderHeight + m_scrollY
            Dim best As TimeLineGroupRow = Nothing
            For Each kv As KeyValuePair(Of TimeLineGroupRow, Rectangle) In m_groupRects
                If cy >= kv.Value.Top AndAlso cy < kv.Value.Bottom AndAlso (best Is Nothing OrElse kv.Key.Level > best.Level) Then best = kv.Key
            Next
            Return best
        End Function

        ''' <summary>The time under the mouse pointer, Nothing when it is not over the time area.</summary>
        Public Function GetDateTimeAt() As Date?
            Dim p As Point = MouseClient()
            If Not TimeArea.Contains(p) Then Return Nothing
            Return TimeAt(p.X)
        End Function

        ''' <summary>Opens the item's groups and scrolls so that it is shown.</summary>
        Public Sub EnsureVisible(item As TimeLineItem)
            If item Is Nothing Then Return
            DoLayout()
            Dim g As TimeLineGroupRow = Nothing
            If m_itemGroup.TryGetValue(item, g) Then
                While g IsNot Nothing
                    m_expanded(g.Key) = True : g = g.ParentRow
                End While
            End If
            Dim x As Single = XOf(item.StartTime)
            If x < 0 OrElse x > TimeArea.Width - CellWidth() Then FirstDate = CellStart(item.StartTime, BottomTier.Span).AddTicks(-BottomTier.Span.Ticks)
            DoLayout()
            UpdateScrollBar()
            Dim r As Rectangle
            If m_itemRects.TryGetValue(item, r) Then
                Dim page As Integer = TimeArea.Height - HeaderHeight
                If r.Top < m_scrollY OrElse r.Bottom > m_scrollY + page Then ScrollTo(r.Top - page \ 3)
            End If
            Invalidate()
        End Sub

#End Region

#Region "Mouse and keys"

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Focus()
            m_hoverItem = Nothing
            If e.Button = MouseButtons.Left Then
                If e.Y < TierHeight AndAlso TimeArea.Contains(e.Location) Then
                    ShowDropDownCalendar()
                Else
                    Dim item As TimeLineItem = ItemAt(e.Location)
                    If item IsNot Nothing Then
                        If Not (SelectedItems.Count = 1 AndAlso SelectedItems(0) Is item) Then
                            SelectedItems.Clear() : SelectedItems.AddItem(item)
                            RaiseEvent SelectedItemsChanged(Me, EventArgs.Empty)
                        End If
                        Dim r As Rectangle = m_itemRects(item)
                        m_pressItem = item : m_pressPoint = e.Location : m_dragging = False
                        m_resizing = e.X >= r.Right - 5
                        m_pressOffset = TimeSpan.FromMinutes(Math.Floor((TimeAt(e.X) - item.StartTime).TotalMinutes))
                    Else
                        Dim heading As TimeLineGroupRow = GroupHeadingAt(e.Location)
                        If heading IsNot Nothing AndAlso HitTest(e.Location) = TimeLineArea.GroupRow Then
                            m_expanded(heading.Key) = Not IsExpanded(heading) : Invalidate()
                        ElseIf SelectedItems.Count > 0 Then
                            SelectedItems.Clear()
                            RaiseEvent SelectedItemsChanged(Me, EventArgs.Empty)
                        End If
                    End If
                End If
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If m_pressItem IsNot Nothing AndAlso Not m_dragging AndAlso
               (Math.Abs(e.X - m_pressPoint.X) > SystemInformation.DragSize.Width OrElse Math.Abs(e.Y - m_pressPoint.Y) > SystemInformation.DragSize.Height) Then
                Dim a As New ItemDragEventArgs(m_pressItem)
                RaiseEvent ItemDrag(Me, a)
                If a.Cancel Then m_pressItem = Nothing Else m_dragging = True : Capture = True
            End If
            If m_dragging Then
                Dim t As Date = TimeAt(e.X)
                t = New Date(t.Year, t.Month, t.Day, t.Hour, t.Minute, 0)
                If m_resizing Then
                    m_dragStart = m_pressItem.StartTime
                    m_dragEnd = If(t > m_dragStart, t, m_dragStart.AddMinutes(1))
                Else
                    Dim d As TimeSpan = m_pressItem.Duration
                    m_dragStart = t - m_pressOffset
                    m_dragStart = m_dragStart.AddSeconds(-m_dragStart.Second).AddMilliseconds(-m_dragStart.Millisecond)
                    m_dragEnd = m_dragStart + d
                End If
                RaiseEvent DraggingItem(Me, New DraggingItemEventArgs(m_pressItem, m_dragStart, m_dragEnd))
                Invalidate()
            Else
                Dim item As TimeLineItem = ItemAt(e.Location)
                If item IsNot m_hoverItem OrElse item IsNot Nothing Then
                    m_hoverItem = item : m_hoverPoint = e.Location : Invalidate()
                End If
                Cursor = If(item IsNot Nothing AndAlso e.X >= m_itemRects(item).Right - 5, Cursors.SizeWE, Cursors.Default)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            If m_dragging Then
                Dim item As TimeLineItem = m_pressItem
                m_dragging = False : m_pressItem = Nothing : Capture = False
                If Not m_resizing Then MoveToGroup(item, GroupRowAt(e.Location))
                item.StartTime = m_dragStart
                item.EndTime = m_dragEnd
                RaiseEvent ItemChanged(Me, New ItemChangeEventArgs(item))
                Invalidate()
            End If
            m_pressItem = Nothing
            MyBase.OnMouseUp(e)
        End Sub

        ''' <summary>Dropped in another group: the item's row takes that group's values (not for date fields,
        ''' whose value is set by the times).</summary>
        Private Sub MoveToGroup(item As TimeLineItem, target As TimeLineGroupRow)
            Dim current As TimeLineGroupRow = Nothing
            m_itemGroup.TryGetValue(item, current)
            If target Is Nothing OrElse current Is Nothing OrElse target.Key = current.Key OrElse target.Level <> current.Level Then Return
            Dim row As DataRow = item.DataRow.Row
            While target IsNot Nothing
                Dim col As DataColumn = row.Table.Columns(target.Group.Field.DataMember)
                If col IsNot Nothing AndAlso Not col.ReadOnly AndAlso col.DataType IsNot GetType(Date) Then row(col) = target.Value
                target = target.ParentRow
            End While
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            If m_hoverItem IsNot Nothing Then m_hoverItem = Nothing : Invalidate()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Escape AndAlso m_dragging Then
                m_dragging = False : m_pressItem = Nothing : Capture = False : Invalidate()
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Private Sub ShowDropDownCalendar()
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1, .BoldedDates = DropDownCalendar.BoldedDates, .Font = New Font(Font.FontFamily, 8)}
            cal.SetDate(m_firstDate.Date)
            Dim host As New ToolStripControlHost(cal) With {.Margin = Padding.Empty, .Padding = Padding.Empty}
            Dim dd As New ToolStripDropDown With {.Padding = Padding.Empty}
            dd.Items.Add(host)
            AddHandler cal.DateSelected, Sub(s, a)
                                             dd.Close()
                                             FirstDate = a.Start.Date
                                         End Sub
            AddHandler dd.Closed, Sub() dd.Dispose()
            dd.Show(Me, New Point(0, TierHeight))
        End Sub

#End Region

#Region "Painting"

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim area As Rectangle = TimeArea()
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            DoLayout()
            UpdateScrollBar()
            Dim rows As New Rectangle(0, HeaderHeight, area.Width, area.Height - HeaderHeight)
            PaintBackground(g, rows)
            g.SetClip(rows)
            g.TranslateTransform(0, HeaderHeight - m_scrollY)
            Using f As New Font(Font, FontStyle.Bold), b As New SolidBrush(SystemColors.Control)
                For Each kv As KeyValuePair(Of TimeLineGroupRow, Rectangle) In m_groupRects
                    Dim r As TimeLineGroupRow = kv.Key
                    Dim hr As New Rectangle(0, kv.Value.Top, area.Width, GroupHeight - 1)
                    g.FillRectangle(b, hr)
                    g.DrawLine(SystemPens.ControlDark, 0, hr.Bottom, area.Width, hr.Bottom)
                    Dim text As String = String.Format("{0} {1}: {2} ({3})", If(IsExpanded(r), "-", "+"), r.Group.Field.DataMember, FormatValue(r), r.ItemCount)
                    TextRenderer.DrawText(g, text, f, New Rectangle(kv.Value.Left + 4, hr.Top, area.Width - kv.Value.Left - 4, hr.Height), SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                Next
            End Using
            For Each kv As KeyValuePair(Of TimeLineItem, Rectangle) In m_itemRects
                If kv.Value.Right >= 0 AndAlso kv.Value.Left <= area.Width Then PaintItem(g, kv.Key, kv.Value)
            Next
            If m_dragging AndAlso m_itemRects.ContainsKey(m_pressItem) Then
                Dim r As Rectangle = m_itemRects(m_pressItem)
                Dim x1 As Integer = CInt(XOf(m_dragStart))
                Dim ghost As New Rectangle(x1, r.Top, Math.Max(6, CInt(XOf(m_dragEnd)) - x1), r.Height)
                If Not m_resizing Then ghost.Y = Math.Max(0, PointToClient(MousePosition).Y - HeaderHeight + m_scrollY - r.Height \ 2)
                Using p As New Pen(Color.Black) With {.DashStyle = DashStyle.Dash}
                    g.DrawRectangle(p, ghost)
                End Using
            End If
            g.ResetTransform()
            g.ResetClip()
            If HighlightCurrentTime Then
                Dim x As Single = XOf(Date.Now)
                If x >= 0 AndAlso x <= area.Width Then g.DrawLine(Pens.Red, x, HeaderHeight, x, area.Bottom)
            End If
            PaintScale(g, area)
            If m_hoverItem IsNot Nothing AndAlso Not m_dragging AndAlso m_hoverItem.ToolTipText.Length > 0 Then PaintToolTip(g, area)
        End Sub

        Private Function FormatValue(r As TimeLineGroupRow) As String
            If r.Value Is DBNull.Value OrElse r.Value Is Nothing Then Return "(none)"
            If TypeOf r.Value Is Date AndAlso r.Group.GroupInterval = GroupInterval.Day Then Return CDate(r.Value).ToShortDateString()
            Return Convert.ToString(r.Value)
        End Function

        Private Sub PaintBackground(g As Graphics, rows As Rectangle)
            Dim bs As TimeLineFormatStyle = BackgroundFormatStyle
            Dim c1 As Color = If(bs.BackColor.IsEmpty, BackColor, bs.BackColor)
            If bs.BackgroundGradientMode = BackgroundGradientMode.Vertical AndAlso Not bs.BackColorGradient.IsEmpty Then
                Using b As New LinearGradientBrush(rows, c1, bs.BackColorGradient, LinearGradientMode.Vertical)
                    g.FillRectangle(b, rows)
                End Using
            Else
                Using b As New SolidBrush(c1)
                    g.FillRectangle(b, rows)
                End Using
            End If
            Dim lastDay As Date = TimeAt(rows.Width).Date
            If Not WorkingTimeFormatStyle.BackColor.IsEmpty Then
                Using b As New SolidBrush(WorkingTimeFormatStyle.BackColor)
                    Dim d As Date = m_firstDate.Date
                    While d <= lastDay
                        If (WorkWeek And CType(1 << CInt(d.DayOfWeek), DayOfWeek)) <> 0 Then
                            Dim x1 As Single = XOf(d + WorkStartTime), x2 As Single = XOf(d + WorkEndTime)
                            g.FillRectangle(b, x1, rows.Top, x2 - x1, rows.Height)
                        End If
                        d = d.AddDays(1)
                    End While
                End Using
            End If
            Dim t As Date = CellStart(m_firstDate, BottomTier.Span)
            Dim minor As Boolean = CellWidth() >= 12
            While XOf(t) <= rows.Width
                Dim x As Single = XOf(t)
                If GridLines = Global.Janus.Windows.TimeLine.GridLines.Major AndAlso CellStart(t, MiddleTier.Span) = t Then
                    g.DrawLine(SystemPens.ControlDark, x, rows.Top, x, rows.Bottom)
                ElseIf minor AndAlso GridLines <> Global.Janus.Windows.TimeLine.GridLines.None Then
                    g.DrawLine(SystemPens.ControlLight, x, rows.Top, x, rows.Bottom)
                End If
                t = t.Add(BottomTier.Span)
            End While
        End Sub

        Private Sub PaintScale(g As Graphics, area As Rectangle)
            g.FillRectangle(SystemBrushes.Control, 0, 0, area.Width, HeaderHeight)
            PaintTier(g, MiddleTier, 0, area.Width)
            PaintTier(g, BottomTier, TierHeight, area.Width)
            g.DrawLine(SystemPens.ControlDark, 0, HeaderHeight - 1, area.Width, HeaderHeight - 1)
        End Sub

        Private Sub PaintTier(g As Graphics, tier As TimeLineTier, top As Integer, width As Integer)
            Dim t As Date = CellStart(m_firstDate, tier.Span)
            Dim fmt As String = If(String.IsNullOrEmpty(tier.CustomFormat), If(tier.Interval = TimeLineInterval.Day, "D", "HH:mm"), tier.CustomFormat)
            While XOf(t) <= width
                Dim x1 As Integer = CInt(XOf(t)), x2 As Integer = CInt(XOf(t.Add(tier.Span)))
                Dim cell As New Rectangle(Math.Max(0, x1), top, Math.Min(width, x2) - Math.Max(0, x1), TierHeight)
                g.DrawLine(SystemPens.ControlDark, x1, top, x1, top + TierHeight)
                TextRenderer.DrawText(g, t.ToString(fmt), Font, cell, SystemColors.ControlText, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                t = t.Add(tier.Span)
            End While
        End Sub

        ''' <summary>Format conditions that match the row apply first; the item's own style wins.</summary>
        Private Function Effective(item As TimeLineItem, ByRef fore As Color, ByRef bold As Boolean) As Color
            Dim back As Color = Color.White
            fore = Color.Black : bold = False
            For Each fc As TimeLineFormatCondition In FormatConditions
                If fc.FilterCondition IsNot Nothing AndAlso fc.FilterCondition.Matches(item) Then Apply(fc.FormatStyle, back, fore, bold)
            Next
            Apply(item.FormatStyle, back, fore, bold)
            Return back
        End Function

        Private Shared Sub Apply(s As TimeLineFormatStyle, ByRef back As Color, ByRef fore As Color, ByRef bold As Boolean)
            If Not s.BackColor.IsEmpty Then back = s.BackColor
            If Not s.ForeColor.IsEmpty Then fore = s.ForeColor
            If s.FontBold <> TriState.Default Then bold = s.FontBold = TriState.True
        End Sub

        Private Sub PaintItem(g As Graphics, item As TimeLineItem, r As Rectangle)
            Dim fore As Color, bold As Boolean
            Using b As New SolidBrush(Effective(item, fore, bold))
                g.FillRectangle(b, r)
            End Using
            Using b As New SolidBrush(If(item.ItemBarFomatStyle.BackColor.IsEmpty, Color.Blue, item.ItemBarFomatStyle.BackColor))
                g.FillRectangle(b, r.Left, r.Top, Math.Min(5, r.Width), r.Height)
            End Using
            If SelectedItems.Contains(item) Then
                Using p As New Pen(SystemColors.Highlight, 2)
                    g.DrawRectangle(p, r)
                End Using
            Else
                g.DrawRectangle(Pens.Gray, r)
            End If
            Dim text As String = (ItemsPrefix & " " & item.Text).Trim()
            If ItemLayoutMode = Global.Janus.Windows.TimeLine.ItemLayoutMode.TwoColumns Then
                text &= vbCrLf & item.StartTime.ToShortTimeString() & " - " & item.EndTime.ToShortTimeString()
            End If
            ' text is drawn opaque whatever the colour's alpha (as GDI text drawing does)
            Using f As New Font(Font, If(bold, FontStyle.Bold, FontStyle.Regular))
                TextRenderer.DrawText(g, text, f, New Rectangle(r.Left + 7, r.Top, Math.Max(0, r.Width - 8), r.Height), Color.FromArgb(255, fore), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End Using
        End Sub

        Private Sub PaintToolTip(g As Graphics, area As Rectangle)
            Dim f As Font = If(TooltipFont, Font)
            Dim sz As Size = TextRenderer.MeasureText(g, m_hoverItem.ToolTipText, f)
            Dim r As New Rectangle(m_hoverPoint.X + 12, m_hoverPoint.Y + 16, sz.Width + 8, sz.Height + 6)
            If r.Right > area.Right Then r.X = Math.Max(0, area.Right - r.Width)
            If r.Bottom > area.Bottom Then r.Y = Math.Max(0, m_hoverPoint.Y - r.Height - 4)
            g.FillRectangle(SystemBrushes.Info, r)
            g.DrawRectangle(SystemPens.InfoText, r)
            TextRenderer.DrawText(g, m_hoverItem.ToolTipText, f, New Point(r.Left + 4, r.Top + 3), SystemColors.InfoText)
        End Sub

#End Region

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

    End Class

End Namespace
