' Stand-in for Janus.Windows.GridEX.GridEX (Janus GridEX grid control): a Control hosting a DataGridView in
' virtual mode over the bound list (DataTable/DataView, BindingSource, List(Of T), CollectionView). Columns come
' from the code-built layout, the designer's layout string or, where the table has none, the data's fields; rows,
' cells, values, filter row, sorting, grouping (a header row per group above its rows), card view (one record as
' caption/value rows), child tables (grids below a hierarchical grid showing the current record's child rows) and
' the grid events are driven by the user's actions.

Imports System.ComponentModel

Namespace Global.Janus.Windows.GridEX

    Public Class GridEX
        Inherits Control
        Implements ISupportInitialize

        Public Event AddingRecord As CancelEventHandler
        Public Event RecordAdded As EventHandler
        Public Event RecordUpdated As EventHandler
        Public Event RecordsDeleted As EventHandler
        Public Event DeletingRecords As CancelEventHandler
        Public Event DeletingRecord As EventHandler(Of RowActionCancelEventArgs)
        Public Event CellUpdated As EventHandler(Of ColumnActionEventArgs)
        Public Event CellEdited As EventHandler(Of ColumnActionEventArgs)
        Public Event ColumnButtonClick As EventHandler(Of ColumnActionEventArgs)
        Public Event ColumnMoved As EventHandler(Of ColumnActionEventArgs)
        Public Event SizingColumn As EventHandler(Of SizingColumnEventArgs)
        Public Event UpdatingCell As EventHandler(Of UpdatingCellEventArgs)
        Public Event EditingCell As EventHandler(Of EditingCellEventArgs)
        Public Event InitCustomEdit As EventHandler(Of InitCustomEditEventArgs)
        Public Event EndCustomEdit As EventHandler(Of EndCustomEditEventArgs)
        Public Event [Error] As EventHandler(Of ErrorEventArgs)
        Public Event FilterApplied As EventHandler
        Public Event LoadingRow As EventHandler(Of RowLoadEventArgs)
        Public Event FormattingRow As EventHandler(Of RowLoadEventArgs)
        Public Event RowDoubleClick As EventHandler(Of RowActionEventArgs)
        Public Event SelectionChanged As EventHandler

        Private ReadOnly _dgv As New DataGridView
        Private ReadOnly _filterDgv As New DataGridView
        Private _dataSource As Object
        Private _list As IList
        Private _props As PropertyDescriptorCollection
        Private ReadOnly _propCache As New Dictionary(Of String, PropertyDescriptor)(StringComparer.OrdinalIgnoreCase)
        Private _items As New List(Of Object)
        Private _pos As Integer = -1
        Private _newItem As Object
        Private _rowDirty As Boolean
        Private _dirty As Boolean
        Private _layoutDirty As Boolean
        Private _building As Boolean
        Private _initializing As Boolean
        Private _inLoadingRow As Boolean
        Private _inRecordUpdated As Boolean
        Private _suppressList As Boolean
        Private _inPush As Boolean
        Private _refetchQueued As Boolean
        Private _cardCols As New List(Of GridEXColumn)
        Private ReadOnly _extra As New Dictionary(Of Object, Dictionary(Of String, Object))
        Private ReadOnly _rowStyles As New Dictionary(Of Object, GridEXFormatStyle)
        Private ReadOnly _cellStyles As New Dictionary(Of Object, Dictionary(Of String, GridEXFormatStyle))
        Private ReadOnly _cellImages As New Dictionary(Of Object, Dictionary(Of String, Integer))
        Private ReadOnly _filterValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private _formattedRow As Integer = -1
        Private _view As View = View.TableView
        Private _filterMode As FilterMode = FilterMode.None
        Private _allowEdit As InheritableBoolean = InheritableBoolean.True
        Private _allowAddNew As InheritableBoolean = InheritableBoolean.False
        Private _allowDelete As InheritableBoolean = InheritableBoolean.False
        Private _rowHeaders As InheritableBoolean = InheritableBoolean.False
        Private _selectionMode As SelectionMode = SelectionMode.SingleSelection
        Private _columnAutoResize As Boolean
        Private _allowColumnDrag As Boolean = True
        Private _pressedColumn As DataGridViewColumn
        Private _pressedWidth As Integer
        Private _cm As CurrencyManager
        Private _rows As List(Of Object)
        Private ReadOnly _groupRows As New List(Of GroupRow)
        Private ReadOnly _collapsed As New HashSet(Of String)

        Public Sub New()
            RootTable = New GridEXTable(Me)
            For Each g As DataGridView In {_dgv, _filterDgv}
                g.VirtualMode = True
                g.AutoGenerateColumns = False
                g.AllowUserToAddRows = False
                g.AllowUserToDeleteRows = False
                g.AllowUserToResizeRows = False
                g.RowHeadersVisible = False
                g.BackgroundColor = SystemColors.Window
                g.BorderStyle = Global.System.Windows.Forms.BorderStyle.None
                g.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            Next
            _dgv.Dock = DockStyle.Fill
            _dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _dgv.MultiSelect = False
            _filterDgv.Dock = DockStyle.Top
            _filterDgv.ColumnHeadersVisible = False
            _filterDgv.ScrollBars = ScrollBars.None
            _filterDgv.SelectionMode = DataGridViewSelectionMode.CellSelect
            _filterDgv.Visible = False
            Controls.Add(_dgv)
            Controls.Add(_filterDgv)
            Size = New Size(300, 200)

            AddHandler _dgv.CellValueNeeded, AddressOf Dgv_CellValueNeeded
            AddHandler _dgv.CellValuePushed, AddressOf Dgv_CellValuePushed
            AddHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            AddHandler _dgv.CellParsing, AddressOf Dgv_CellParsing
            AddHandler _dgv.RowPrePaint, Sub(s, e) _formattedRow = -1
            AddHandler _dgv.RowPrePaint, AddressOf Dgv_RowPrePaint
            AddHandler _dgv.CellMouseDown, AddressOf Dgv_CellMouseDown
            AddHandler _dgv.CellPainting, AddressOf Dgv_CellPainting
            AddHandler _dgv.CellMouseClick, AddressOf Dgv_CellMouseClick
            AddHandler _dgv.CellDoubleClick, AddressOf Dgv_CellDoubleClick
            AddHandler _dgv.SelectionChanged, Sub(s, e) If GroupAt(If(_dgv.CurrentCell?.RowIndex, -1)) Is Nothing Then Dgv_SelectionChanged(s, e)
            AddHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            AddHandler _dgv.RowValidated, AddressOf Dgv_RowValidated
            AddHandler _dgv.CancelRowEdit, Sub(s, e) If _newItem IsNot Nothing Then BeginInvokeSafe(AddressOf CancelNew)
            AddHandler _dgv.KeyDown, AddressOf Dgv_KeyDown
            AddHandler _dgv.CellEnter, Sub(s, e)
                                           If _view = View.CardView AndAlso e.ColumnIndex = 0 AndAlso Not _building Then
                                               BeginInvokeSafe(Sub()
                                                                   If e.RowIndex < _dgv.RowCount AndAlso _dgv.ColumnCount > 1 Then _dgv.CurrentCell = _dgv.Rows(e.RowIndex).Cells(1)
                                                               End Sub)
                                           End If
                                       End Sub
            AddHandler _dgv.CurrentCellDirtyStateChanged, Sub(s, e) If _dgv.IsCurrentCellDirty AndAlso TypeOf _dgv.CurrentCell Is DataGridViewCheckBoxCell Then _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            AddHandler _dgv.ColumnHeaderMouseClick, AddressOf Dgv_ColumnHeaderMouseClick
            AddHandler _dgv.ColumnWidthChanged, AddressOf Dgv_ColumnWidthChanged
            AddHandler _dgv.Resize, AddressOf Dgv_Resize
            AddHandler _dgv.MouseDown, AddressOf Dgv_MouseDown
            AddHandler _dgv.MouseUp, AddressOf Dgv_MouseUp
            AddHandler _dgv.DataError, Sub(s, e)
                                           e.ThrowException = False
                                           If e.Exception IsNot Nothing AndAlso (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then RaiseError(e.Exception)
                                       End Sub
            AddHandler _dgv.Scroll, Sub(s, e) If e.ScrollOrientation = ScrollOrientation.HorizontalScroll Then _filterDgv.HorizontalScrollingOffset = _dgv.HorizontalScrollingOffset
            AddHandler _dgv.Click, Sub(s, e) OnClick(e)
            AddHandler _dgv.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler _dgv.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler _dgv.EditingControlShowing, Sub(s, e)
                                                       RemoveHandler e.Control.KeyUp, AddressOf Editor_KeyUp
                                                       AddHandler e.Control.KeyUp, AddressOf Editor_KeyUp
                                                   End Sub
            AddHandler _filterDgv.CellValueNeeded, Sub(s, e) e.Value = FilterValue(TryCast(_filterDgv.Columns(e.ColumnIndex).Tag, GridEXColumn))
            AddHandler _filterDgv.CellValuePushed, Sub(s, e) SetFilterValue(TryCast(_filterDgv.Columns(e.ColumnIndex).Tag, GridEXColumn), e.Value, True)
            AddHandler _filterDgv.CellEnter, Sub(s, e) _pos = -2
            AddHandler _filterDgv.DataError, Sub(s, e) e.ThrowException = False
        End Sub

#Region "Properties"

        Public ReadOnly Property RootTable As GridEXTable
        Public Property FormatStyles As New GridEXFormatStyleCollection
        Public ReadOnly Property Layouts As New GridEXLayoutCollection
        Public ReadOnly Property DropDowns As New GridEXDropDownCollection
        Public Property CardCaptionFormatStyle As New GridEXFormatStyle
        Public Property CardColumnHeaderFormatStyle As New GridEXFormatStyle
        Public Property CardCaptionPrefix As String
        Public Property CardHeaders As Boolean = True
        ''' <summary>
        ''' CardSpacing, CardWidth, CenterSingleCard and ExpandableCards are only stored in this
        ''' stub, whose card view shows one record as caption/value rows. GridEX uses these settings
        ''' to lay out the cards it shows.
        ''' </summary>
        Public Property CardSpacing As Integer
        Public Property CardViewGridlines As CardViewGridlines
        Public Property CardWidth As Integer
        Public Property CenterSingleCard As Boolean
        Public Property ExpandableCards As Boolean
        Public Property ExpandableGroups As InheritableBoolean
        Public Property AllowRemoveColumns As InheritableBoolean
        Public Property AutomaticSort As Boolean = True
        Public Property BackgroundImageDrawMode As BackgroundImageDrawMode
        ''' <summary>
        ''' BorderStyle is only stored in this stub. No border is drawn, because the inner grids are
        ''' set to BorderStyle None. GridEX draws its border in the style set here.
        ''' </summary>
        Public Property BorderStyle As BorderStyle
        Public Property ColumnAutoSizeMode As ColumnAutoSizeMode
        Public Property DataChanged As Boolean
        Public Property DefaultFilterRowComparison As FilterConditionOperator
        Public Property EnterKeyBehavior As EnterKeyBehavior
        Public Property FilterRowUpdateMode As FilterRowUpdateMode
        ''' <summary>
        ''' GridLines is only stored in this stub: the inner DataGridView keeps its own cell borders
        ''' whatever this is set to. GridEX draws the lines this value names.
        ''' </summary>
        Public Property GridLines As GridLines = GridLines.Both
        ''' <summary>
        ''' GroupByBoxVisible is only stored in this stub. Groups come only from RootTable.Groups,
        ''' and no group-by box is drawn. GridEX shows that box above its rows, and column headers
        ''' are dragged into it to group by them.
        ''' </summary>
        Public Property GroupByBoxVisible As Boolean = True
        Public Property ImageList As ImageList
        Public Property KeepRowSettings As Boolean
        ''' <summary>
        ''' RecordNavigator is only stored in this stub, and no navigation bar is shown. GridEX
        ''' shows a record navigator bar when this is True.
        ''' </summary>
        Public Property RecordNavigator As Boolean
        Public Property ScrollBarWidth As Integer
        Public Property TableHeaders As InheritableBoolean
        Public Property UpdateMode As UpdateMode = UpdateMode.RowUpdate
        Public Shadows Property UseCompatibleTextRendering As Boolean

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If InvokeRequired Then Invoke(New Action(AddressOf Bind)) Else Bind()
            End Set
        End Property

        Public Property View As View
            Get
                Return _view
            End Get
            Set(value As View)
                _view = value
                LayoutChanged()
            End Set
        End Property

        Public Property FilterMode As FilterMode
            Get
                Return _filterMode
            End Get
            Set(value As FilterMode)
                _filterMode = value
                LayoutChanged()
            End Set
        End Property

        Public Property AllowEdit As InheritableBoolean
            Get
                Return _allowEdit
            End Get
            Set(value As InheritableBoolean)
                _allowEdit = value
                LayoutChanged()
            End Set
        End Property

        Public Property AllowAddNew As InheritableBoolean
            Get
                Return _allowAddNew
            End Get
            Set(value As InheritableBoolean)
                _allowAddNew = value
                LayoutChanged()
            End Set
        End Property

        Public Property AllowDelete As InheritableBoolean
            Get
                Return _allowDelete
            End Get
            Set(value As InheritableBoolean)
                _allowDelete = value
            End Set
        End Property

        Public Property RowHeaders As InheritableBoolean
            Get
                Return _rowHeaders
            End Get
            Set(value As InheritableBoolean)
                _rowHeaders = value
                LayoutChanged()
            End Set
        End Property

        Public Property SelectionMode As SelectionMode
            Get
                Return _selectionMode
            End Get
            Set(value As SelectionMode)
                _selectionMode = value
                _dgv.MultiSelect = value <> SelectionMode.SingleSelection
            End Set
        End Property

        Public Property ColumnAutoResize As Boolean
            Get
                Return _columnAutoResize
            End Get
            Set(value As Boolean)
                _columnAutoResize = value
                LayoutChanged()
            End Set
        End Property

        Public Property AllowColumnDrag As Boolean
            Get
                Return _allowColumnDrag
            End Get
            Set(value As Boolean)
                _allowColumnDrag = value
                _dgv.AllowUserToOrderColumns = value
            End Set
        End Property

        ''' <summary>EditOn while a cell is being edited; setting EditOn starts editing the current cell.</summary>
        Public Property EditMode As EditMode
            Get
                Return If(_dgv.IsCurrentCellInEditMode, EditMode.EditOn, EditMode.NoEdit)
            End Get
            Set(value As EditMode)
                If value = EditMode.EditOn AndAlso _dgv.CurrentCell IsNot Nothing Then
                    _dgv.BeginEdit(True)
                ElseIf value <> EditMode.EditOn AndAlso _dgv.IsCurrentCellInEditMode Then
                    _dgv.EndEdit()
                End If
            End Set
        End Property

        ''' <summary>Current position: 0..RowCount-1 for records, -1 none, -2 the filter row.</summary>
        Public Property Row As Integer
            Get
                EnsureFresh()
                Return _pos
            End Get
            Set(value As Integer)
                EnsureFresh()
                If value = -2 Then
                    _pos = -2
                    Return
                End If
                If value >= _items.Count Then value = _items.Count - 1
                MoveTo(value)
            End Set
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                EnsureFresh()
                Return _items.Count
            End Get
        End Property

        Public ReadOnly Property CurrentRow As GridEXRow
            Get
                EnsureFresh()
                If _pos = -2 Then Return New GridEXRow(Me, Nothing, -2, RowType.FilterRow)
                If _newItem IsNot Nothing AndAlso _pos = _items.Count Then Return New GridEXRow(Me, _newItem, _pos, RowType.NewRecord)
                If _pos >= 0 AndAlso _pos < _items.Count Then Return GetRow(_pos)
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CurrentColumn As GridEXColumn
            Get
                If _dgv.CurrentCell Is Nothing Then Return Nothing
                If _view = View.CardView Then Return If(_dgv.CurrentCell.RowIndex < _cardCols.Count, _cardCols(_dgv.CurrentCell.RowIndex), Nothing)
                Return TryCast(_dgv.Columns(_dgv.CurrentCell.ColumnIndex).Tag, GridEXColumn)
            End Get
        End Property

        Public ReadOnly Property SelectedItems As GridEXSelectedItemCollection
            Get
                EnsureFresh()
                Dim sel As New GridEXSelectedItemCollection
                If _view = View.TableView Then
                    For Each r As DataGridViewRow In _dgv.SelectedRows
                        Dim p = PosOf(r.Index)
                        If p >= 0 AndAlso p < _items.Count Then sel.Add(New GridEXSelectedItem(Me, p))
                    Next
                    sel.Sort(Function(a, b) a.Position.CompareTo(b.Position))
                End If
                If sel.Count = 0 AndAlso _pos >= 0 AndAlso _pos < _items.Count Then sel.Add(New GridEXSelectedItem(Me, _pos))
                Return sel
            End Get
        End Property

        Public Property FirstRow As Integer
            Get
                Return If(_view = View.TableView, Math.Max(0, _dgv.FirstDisplayedScrollingRowIndex), 0)
            End Get
            Set(value As Integer)
                Try
                    If _view = View.TableView AndAlso value >= 0 AndAlso value < _dgv.RowCount Then _dgv.FirstDisplayedScrollingRowIndex = value
                Catch
                End Try
            End Set
        End Property

        Public Property VerticalScrollPosition As Integer
            Get
                Return FirstRow
            End Get
            Set(value As Integer)
                FirstRow = value
            End Set
        End Property

#End Region

#Region "Methods"

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            LayoutChanged()
            If _dataSource IsNot Nothing Then Bind() Else If _dirty Then Refetch()
        End Sub

        Public Function GetRow() As GridEXRow
            Return CurrentRow
        End Function

        Public Function GetRow(position As Integer) As GridEXRow
            EnsureFresh()
            If position < 0 OrElse position >= _items.Count Then Return Nothing
            Return New GridEXRow(Me, _items(position), position, RowType.Record)
        End Function

        Public Function GetRows() As GridEXRow()
            EnsureFresh()
            Return Enumerable.Range(0, _items.Count).Select(Function(i) New GridEXRow(Me, _items(i), i, RowType.Record)).ToArray()
        End Function

        Public Function GetValue(columnKey As String) As Object
            Return GetValue(RootTable.Columns(columnKey))
        End Function

        Public Function GetValue(column As GridEXColumn) As Object
            Dim r = CurrentRow
            If r Is Nothing OrElse column Is Nothing Then Return Nothing
            ' The cell being edited gives the text being typed.
            If Not _inPush AndAlso column Is CurrentColumn AndAlso TypeOf _dgv.EditingControl Is TextBox Then Return _dgv.EditingControl.Text
            Return r.Cells(column).Value
        End Function

        ''' <summary>Writes a value in the current row (or the filter row); UpdateData then reports the record as updated.</summary>
        Public Sub SetValue(columnKey As String, value As Object)
            Dim col = RootTable.Columns(columnKey)
            Dim r = CurrentRow
            If r Is Nothing Then Return
            If r.RowType = RowType.FilterRow Then
                SetFilterValue(col, value, False)
            Else
                WriteCell(r.DataRow, col, value, False)
                _rowDirty = True
                DataChanged = True
            End If
        End Sub

        ''' <summary>Commits the edit in progress and reports a changed or new record.</summary>
        Public Function UpdateData() As Boolean
            Try
                If _dgv.IsCurrentCellInEditMode AndAlso Not _inPush Then _dgv.EndEdit()
                If _filterDgv.IsCurrentCellInEditMode Then _filterDgv.EndEdit()
            Catch ex As Exception
                RaiseError(ex)
                Return False
            End Try
            FlushRow()
            For Each g In _childGrids
                g.UpdateData()
            Next
            Return True
        End Function

        ''' <summary>Reloads the rows from the bound list (filters and sort applied).</summary>
        Public Sub Refetch()
            If InvokeRequired Then
                Invoke(New Action(AddressOf Refetch))
                Return
            End If
            If _initializing OrElse _inPush Then
                RequestRefetch()
                Return
            End If
            _dirty = False
            Dim current As Object = If(_pos >= 0 AndAlso _pos < _items.Count, _items(_pos), Nothing)
            Dim items As New List(Of Object)
            If _list IsNot Nothing Then
                For Each it As Object In _list
                    If it IsNot _newItem AndAlso Passes(it) Then items.Add(it)
                Next
            End If
            Dim keys As New List(Of KeyValuePair(Of GridEXColumn, SortOrder))
            For Each g As GridEXGroup In RootTable.Groups
                For Each c In g.SortColumns
                    keys.Add(New KeyValuePair(Of GridEXColumn, SortOrder)(c, g.SortOrder))
                Next
            Next
            For Each k As GridEXSortKey In RootTable.SortKeys
                If k.Column IsNot Nothing Then keys.Add(New KeyValuePair(Of GridEXColumn, SortOrder)(k.Column, k.SortOrder))
            Next
            If keys.Count > 0 Then
                Dim idx = items.Select(Function(it, i) New KeyValuePair(Of Object, Integer)(it, i)).ToList()
                idx.Sort(Function(a, b)
                             For Each k In keys
                                 Dim c = CompareValues(ReadCell(a.Key, k.Key, k.Key.CompareTarget = ColumnCompareTarget.Text), ReadCell(b.Key, k.Key, k.Key.CompareTarget = ColumnCompareTarget.Text))
                                 If c <> 0 Then Return If(k.Value = SortOrder.Descending, -c, c)
                             Next
                             Return a.Value.CompareTo(b.Value)
                         End Function)
                items = idx.Select(Function(kv) kv.Key).ToList()
            End If
            _items = items
            ' Styles and the values LoadingRow gives bound cells are made again as the rows load.
            _rowStyles.Clear() : _cellStyles.Clear() : _cellImages.Clear()
            If _props IsNot Nothing Then
                For Each d In _extra.Values
                    For Each k In d.Keys.Where(Function(n) _props.Find(n, True) IsNot Nothing).ToList()
                        d.Remove(k)
                    Next
                Next
            End If
            _inLoadingRow = True
            Try
                For i As Integer = 0 To _items.Count - 1
                    RaiseEvent LoadingRow(Me, New RowLoadEventArgs(New GridEXRow(Me, _items(i), i, RowType.Record)))
                Next
            Finally
                _inLoadingRow = False
            End Try
            Dim newPos As Integer = If(current IsNot Nothing, _items.IndexOf(current), -1)
            If newPos < 0 AndAlso _pos <> -2 Then newPos = If(_items.Count = 0, -1, Math.Max(0, Math.Min(_pos, _items.Count - 1)))
            SyncRows()
            If _pos <> -2 Then MoveTo(newPos, True)
            _dgv.Invalidate()
        End Sub

        ''' <summary>Rebuilds the column set from the bound data's fields.</summary>
        Public Sub RetrieveStructure()
            RootTable.Columns.Clear()
            AddDataColumns()
            LayoutChanged()
        End Sub

        Public Sub RemoveFilters()
            _filterValues.Clear()
            RootTable.FilterCondition = Nothing
            _filterDgv.Invalidate()
        End Sub

        Public Function Find(column As GridEXColumn, conditionOperator As ConditionOperator, value As Object, startRow As Integer, increment As Integer) As Boolean
            EnsureFresh()
            If increment = 0 Then increment = 1
            Dim i As Integer = If(startRow < 0, If(increment > 0, 0, _items.Count - 1), startRow + increment)
            While i >= 0 AndAlso i < _items.Count
                If GridEXFilterCondition.Compare(ReadCell(_items(i), column, False), conditionOperator, value) Then
                    MoveTo(i)
                    Return True
                End If
                i += increment
            End While
            Return False
        End Function

        Public Function HitTest() As GridArea
            Dim p = _dgv.PointToClient(MousePosition)
            Dim h = _dgv.HitTest(p.X, p.Y)
            Select Case h.Type
                Case DataGridViewHitTestType.Cell : Return GridArea.Cell
                Case DataGridViewHitTestType.ColumnHeader : Return GridArea.ColumnHeader
                Case DataGridViewHitTestType.RowHeader : Return GridArea.RowHeader
            End Select
            Return GridArea.Nowhere
        End Function

        ''' <summary>Shows the rows of every group.</summary>
        Public Sub ExpandGroups()
            _collapsed.Clear()
            ShowGroups()
        End Sub

        ''' <summary>Hides the rows of every group: only the outer group rows stay.</summary>
        Public Sub CollapseGroups()
            EnsureFresh()
            BuildGroupRows()
            _collapsed.UnionWith(_groupRows.Select(Function(g) g.Key))
            ShowGroups()
        End Sub

        ''' <summary>Redraws the grid; a list that sends no change notices is read again, so the grid shows its current items.</summary>
        Public Overrides Sub Refresh()
            If _list IsNot Nothing AndAlso Not TypeOf _list Is IBindingList Then Refetch()
            MyBase.Refresh()
        End Sub

#End Region

#Region "Data access"

        ''' <summary>Reads a named member of a list item (DataRowView column or object property).</summary>
        Friend Shared Function ReadMember(item As Object, name As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(name) Then Return Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then Return If(drv.Row.Table.Columns.Contains(name), drv(name), Nothing)
            Dim dr = TryCast(item, DataRow)
            If dr IsNot Nothing Then Return If(dr.Table.Columns.Contains(name), dr(name), Nothing)
            Dim p = TypeDescriptor.GetProperties(item).Find(name, True)
            Return If(p Is Nothing, Nothing, p.GetValue(item))
        End Function

        ''' <summary>The list behind a data source (a DataTable gives its DefaultView, a DataSet the member table's).</summary>
        Friend Shared Function ResolveList(source As Object, member As String) As IList
            If TypeOf source Is DataSet AndAlso Not String.IsNullOrEmpty(member) Then Return CType(source, DataSet).Tables(member).DefaultView
            If TypeOf source Is IListSource Then source = CType(source, IListSource).GetList()
            If TypeOf source Is IList Then Return CType(source, IList)
            If TypeOf source Is IEnumerable Then Return CType(source, IEnumerable).Cast(Of Object)().ToList()
            Return Nothing
        End Function

        ''' <summary>The item type of a list: its typed indexer's type, else its first item's type.</summary>
        Friend Shared Function ItemType(list As IList) As Type
            If list Is Nothing Then Return Nothing
            Dim ix = list.GetType().GetProperties().FirstOrDefault(Function(p) p.GetIndexParameters().Length = 1 AndAlso p.GetIndexParameters()(0).ParameterType Is GetType(Integer) AndAlso p.PropertyType IsNot GetType(Object))
            If ix IsNot Nothing Then Return ix.PropertyType
            Return If(list.Count > 0 AndAlso list(0) IsNot Nothing, list(0).GetType(), Nothing)
        End Function

        ''' <summary>The bindable properties of a list's items.</summary>
        Friend Shared Function ItemProperties(list As IList) As PropertyDescriptorCollection
            If list Is Nothing Then Return Nothing
            If TypeOf list Is ITypedList Then Return CType(list, ITypedList).GetItemProperties(Nothing)
            Dim t = ItemType(list)
            Return If(t Is Nothing, Nothing, TypeDescriptor.GetProperties(t))
        End Function

        Private Shared Function RowKey(item As Object) As Object
            Dim drv = TryCast(item, DataRowView)
            Return If(drv IsNot Nothing, drv.Row, item)
        End Function

        Private Function PropOf(item As Object, column As GridEXColumn) As PropertyDescriptor
            If column Is Nothing OrElse column.BoundMode = ColumnBoundMode.Unbound Then Return Nothing
            Dim name As String = If(String.IsNullOrEmpty(column.DataMember), column.Key, column.DataMember)
            Dim p As PropertyDescriptor = Nothing
            If _props IsNot Nothing AndAlso Not _propCache.TryGetValue(name, p) Then
                p = _props.Find(name, True)
                _propCache(name) = p
            End If
            If p Is Nothing AndAlso item IsNot Nothing Then p = TypeDescriptor.GetProperties(item).Find(name, True)
            Return p
        End Function

        ''' <summary>The value of a cell; display=True gives the value-list text.</summary>
        Friend Function ReadCell(item As Object, column As GridEXColumn, display As Boolean) As Object
            If item Is Nothing OrElse column Is Nothing Then Return Nothing
            ' A row removed by a refill can still be painted before the grid refetches.
            If TypeOf item Is DataRowView AndAlso DirectCast(item, DataRowView).Row.RowState = DataRowState.Detached AndAlso Not DirectCast(item, DataRowView).IsNew Then Return Nothing
            Dim v As Object = Nothing
            Dim d As Dictionary(Of String, Object) = Nothing
            If _extra.TryGetValue(RowKey(item), d) AndAlso d.ContainsKey(column.Key) Then
                v = d(column.Key)
            Else
                Dim p = PropOf(item, column)
                If p IsNot Nothing Then v = p.GetValue(item)
            End If
            If display Then
                Dim vl = column.EffectiveValueList
                If vl IsNot Nothing Then v = vl.TextOf(v)
            End If
            Return v
        End Function

        ''' <summary>Writes a cell: to the bound item, or kept by the grid for unbound columns and for values set while rows load.</summary>
        Friend Sub WriteCell(item As Object, column As GridEXColumn, value As Object, fromCell As Boolean)
            If item Is Nothing OrElse column Is Nothing Then Return
            Dim key = RowKey(item)
            Dim p = PropOf(item, column)
            If p Is Nothing OrElse (fromCell AndAlso _inLoadingRow) Then
                Dim d As Dictionary(Of String, Object) = Nothing
                If Not _extra.TryGetValue(key, d) Then
                    d = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    _extra(key) = d
                End If
                d(column.Key) = value
            Else
                If _extra.ContainsKey(key) Then _extra(key).Remove(column.Key)
                Dim t As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                If value Is Nothing OrElse TypeOf value Is DBNull OrElse (TypeOf value Is String AndAlso value = "" AndAlso t IsNot GetType(String)) Then
                    value = If(TypeOf item Is DataRowView, CObj(DBNull.Value), Nothing)
                ElseIf Not t.IsInstanceOfType(value) AndAlso t IsNot GetType(Object) Then
                    value = If(t.IsEnum, [Enum].ToObject(t, value), Convert.ChangeType(value, t))
                End If
                Dim drv = TryCast(item, DataRowView)
                If drv IsNot Nothing AndAlso Not drv.IsNew AndAlso drv.Row.Table.Columns.Contains(p.Name) Then
                    drv.Row(p.Name) = value   ' straight into the row (Mono's DataRowView setter would leave it in a pending edit)
                Else
                    p.SetValue(item, value)
                End If
            End If
            If Not _inLoadingRow Then _dgv.Invalidate()
        End Sub

        Friend Function FilterValue(column As GridEXColumn) As Object
            Dim v As Object = Nothing
            If column IsNot Nothing Then _filterValues.TryGetValue(column.Key, v)
            Return v
        End Function

        ''' <summary>Sets a filter-row value (typed as the column's data), filters the rows and raises FilterApplied for user edits.</summary>
        Friend Sub SetFilterValue(column As GridEXColumn, value As Object, Optional byUser As Boolean = False)
            If column Is Nothing Then Return
            If TypeOf value Is String Then
                Dim s As String = CStr(value).Trim()
                Dim d As Date, b As Boolean
                If s = "" Then
                    value = Nothing
                ElseIf column.DataTypeCode = TypeCode.DateTime AndAlso Date.TryParse(s, d) Then
                    value = d
                ElseIf column.DataTypeCode = TypeCode.Boolean AndAlso Boolean.TryParse(s, b) Then
                    value = b
                End If
            End If
            If value Is Nothing OrElse TypeOf value Is DBNull Then _filterValues.Remove(column.Key) Else _filterValues(column.Key) = value
            _pos = -2
            If byUser Then
                BeginInvokeSafe(Sub()
                                    Refetch()
                                    _pos = -2
                                    RaiseEvent FilterApplied(Me, EventArgs.Empty)
                                End Sub)
            End If
        End Sub

        Private Function Passes(item As Object) As Boolean
            If RootTable.FilterCondition IsNot Nothing AndAlso Not RootTable.FilterCondition.Evaluate(Me, item) Then Return False
            If _filterMode = FilterMode.None Then Return True
            For Each kv In _filterValues
                Dim col = RootTable.Columns.Find(kv.Key)
                If col Is Nothing Then Continue For
                Dim op As ConditionOperator = ConditionOperator.Equal
                If TypeOf kv.Value Is String AndAlso (col.DefaultFilterRowComparison = FilterConditionOperator.Contains OrElse col.DataTypeCode = TypeCode.String OrElse col.EffectiveValueList IsNot Nothing) Then op = ConditionOperator.Contains
                If Not GridEXFilterCondition.Compare(ReadCell(item, col, True), op, kv.Value) Then Return False
            Next
            Return True
        End Function

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim an As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim bn As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If an OrElse bn Then Return If(an, If(bn, 0, -1), 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return CType(a, IComparable).CompareTo(b)
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Friend Sub SetRowStyle(item As Object, style As GridEXFormatStyle)
            _rowStyles(RowKey(item)) = style
            If Not _inLoadingRow AndAlso _formattedRow < 0 Then _dgv.Invalidate()
        End Sub

        Friend Function GetCellStyle(item As Object, column As GridEXColumn) As GridEXFormatStyle
            Dim d As Dictionary(Of String, GridEXFormatStyle) = Nothing
            If item IsNot Nothing AndAlso column IsNot Nothing AndAlso _cellStyles.TryGetValue(RowKey(item), d) AndAlso d.ContainsKey(column.Key) Then Return d(column.Key)
            Return Nothing
        End Function

        Friend Sub SetCellStyle(item As Object, column As GridEXColumn, style As GridEXFormatStyle)
            If item Is Nothing OrElse column Is Nothing Then Return
            Dim d As Dictionary(Of String, GridEXFormatStyle) = Nothing
            If Not _cellStyles.TryGetValue(RowKey(item), d) Then
                d = New Dictionary(Of String, GridEXFormatStyle)(StringComparer.OrdinalIgnoreCase)
                _cellStyles(RowKey(item)) = d
            End If
            d(column.Key) = style
        End Sub

        Friend Function GetCellImage(item As Object, column As GridEXColumn) As Integer
            Dim d As Dictionary(Of String, Integer) = Nothing
            If item IsNot Nothing AndAlso column IsNot Nothing AndAlso _cellImages.TryGetValue(RowKey(item), d) AndAlso d.ContainsKey(column.Key) Then Return d(column.Key)
            Return -1
        End Function

        Friend Sub SetCellImage(item As Object, column As GridEXColumn, index As Integer)
            If item Is Nothing OrElse column Is Nothing Then Return
            Dim d As Dictionary(Of String, Integer) = Nothing
            If Not _cellImages.TryGetValue(RowKey(item), d) Then
                d = New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
                _cellImages(RowKey(item)) = d
            End If
            d(column.Key) = index
        End Sub

        ''' <summary>Cancels the cell edit in progress when it is on this item's row.</summary>
        Friend Sub CancelCurrentEdit(item As Object)
            If _inLoadingRow OrElse Not _dgv.IsCurrentCellInEditMode OrElse ItemAt(_dgv.CurrentCell.RowIndex) IsNot item Then Return
            _dgv.CancelEdit()
            _dgv.EndEdit()
            _rowDirty = False
        End Sub

        Friend Sub RowEditDone()
            If Not _inLoadingRow Then _dgv.Invalidate()
        End Sub

#End Region

#Region "Binding and layout"

        Private Sub Bind()
            Dim bl = TryCast(_list, IBindingList)
            If bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf List_ListChanged
            _list = Nothing
            _props = Nothing
            _propCache.Clear()
            _newItem = Nothing
            _pos = -1
            _extra.Clear() : _rowStyles.Clear() : _cellStyles.Clear() : _cellImages.Clear()
            If _dataSource IsNot Nothing Then
                _list = ResolveList(_dataSource, Nothing)
                _props = ItemProperties(_list)
                bl = TryCast(_list, IBindingList)
                If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf List_ListChanged
            End If
            AddDataColumns()
            Refetch()
            HookCurrency()
        End Sub

        ''' <summary>Follows the form's CurrencyManager for the data source, so grids bound to the same data share the current record.</summary>
        Private Sub HookCurrency()
            If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf Cm_PositionChanged
            _cm = Nothing
            If _dataSource Is Nothing OrElse BindingContext Is Nothing Then Return
            Try
                _cm = TryCast(BindingContext(_dataSource), CurrencyManager)
            Catch
            End Try
            If _cm IsNot Nothing Then AddHandler _cm.PositionChanged, AddressOf Cm_PositionChanged
        End Sub

        Private Sub Cm_PositionChanged(sender As Object, e As EventArgs)
            If _cm.Position < 0 OrElse _cm.Position >= _cm.Count Then Return
            Dim idx = _items.IndexOf(_cm.List(_cm.Position))
            If idx >= 0 AndAlso idx <> _pos Then MoveTo(idx)
        End Sub

        Private Sub SyncCurrency()
            If _cm Is Nothing OrElse _pos < 0 OrElse _pos >= _items.Count Then Return
            ' A list without change notices may have shrunk under the CurrencyManager; Mono's throws on any move from
            ' a position past the list's end, so it is left alone until its position is inside the list again.
            If _cm.Position >= _cm.Count Then Return
            Dim idx = _cm.List.IndexOf(_items(_pos))
            If idx >= 0 AndAlso _cm.Position <> idx Then _cm.Position = idx
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            HookCurrency()
        End Sub

        ''' <summary>Types the table's columns from the data's fields. The fields become columns when the table has none, when the
        ''' grid has a designer layout (most layout strings here are empty) or shows a child table; code-built columns are kept.</summary>
        Private Sub AddDataColumns()
            If _props Is Nothing Then Return
            Dim makeColumns As Boolean = RootTable.Columns.Count = 0 OrElse DesignTimeLayout IsNot Nothing OrElse _isChild
            Dim table As DataTable = Nothing
            Dim dv = TryCast(_list, DataView)
            If dv IsNot Nothing Then table = dv.Table
            For Each p As PropertyDescriptor In _props
                If GetType(IList).IsAssignableFrom(p.PropertyType) Then Continue For
                Dim col = RootTable.Columns.Find(p.Name)
                Dim isNew As Boolean = col Is Nothing
                If isNew AndAlso Not makeColumns Then Continue For
                If isNew Then col = New GridEXColumn(p.Name)
                Dim t As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                If col.DataTypeCode = TypeCode.Object Then col.DataTypeCode = Type.GetTypeCode(t)
                If t Is GetType(Boolean) AndAlso col.EditType = EditType.TextBox Then col.EditType = EditType.CheckBox : col.FilterEditType = FilterEditType.CheckBox
                If table IsNot Nothing AndAlso table.Columns.Contains(p.Name) AndAlso table.Columns(p.Name).MaxLength > 0 Then col.MaxLength = table.Columns(p.Name).MaxLength
                If isNew Then RootTable.Columns.Add(col)
            Next
            RootTable.Columns.OrderByFields(_props.Cast(Of PropertyDescriptor)().Select(Function(p) p.Name).ToList())
        End Sub

        Private Sub List_ListChanged(sender As Object, e As ListChangedEventArgs)
            If _suppressList Then Return
            If e.ListChangedType = ListChangedType.ItemChanged Then
                _dgv.Invalidate()
                Return
            End If
            If e.ListChangedType = ListChangedType.ItemAdded AndAlso _newItem IsNot Nothing Then Return
            ' A reset of the data drops the pending new record.
            If e.ListChangedType = ListChangedType.Reset AndAlso _newItem IsNot Nothing Then CancelNew()
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged OrElse e.ListChangedType = ListChangedType.PropertyDescriptorAdded Then
                _props = ItemProperties(_list)
                _propCache.Clear()
                AddDataColumns()
            End If
            RequestRefetch()
        End Sub

        ''' <summary>Marks the rows stale: they are reloaded once, when next read or shown.</summary>
        Friend Sub RequestRefetch()
            _dirty = True
            If IsHandleCreated AndAlso Not _refetchQueued AndAlso Not _initializing Then
                _refetchQueued = True
                BeginInvokeSafe(Sub()
                                    _refetchQueued = False
                                    If _dirty Then Refetch()
                                End Sub)
            End If
        End Sub

        Private Sub EnsureFresh()
            If _dirty AndAlso Not _initializing Then Refetch()
        End Sub

        Private Sub BeginInvokeSafe(action As Action)
            If IsHandleCreated AndAlso Not IsDisposed Then BeginInvoke(action) Else action()
        End Sub

        Friend Sub ColumnAdded(column As GridEXColumn)
            If column.DataTypeCode = TypeCode.Object AndAlso _props IsNot Nothing Then
                Dim p = _props.Find(If(column.DataMember, column.Key), True)
                If p IsNot Nothing Then column.DataTypeCode = Type.GetTypeCode(If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            End If
            LayoutChanged()
        End Sub

        ''' <summary>Schedules a rebuild of the shown columns.</summary>
        Friend Sub LayoutChanged()
            If _layoutDirty Then Return
            _layoutDirty = True
            If IsHandleCreated AndAlso Not _initializing Then BeginInvokeSafe(AddressOf BuildColumns)
        End Sub

        ''' <summary>Leaving the grid commits the edit in progress and the changed record.</summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            Try
                If _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
            Catch ex As Exception
                RaiseError(ex)
            End Try
            FlushRow()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _layoutDirty AndAlso Not _initializing Then BuildColumns()
        End Sub

        Private Function ColumnEditable(col As GridEXColumn) As Boolean
            If _allowEdit = InheritableBoolean.False OrElse RootTable.AllowEdit = InheritableBoolean.False Then Return False
            If col.EditType = EditType.NoEdit Then Return False
            Dim p = PropOf(Nothing, col)
            Return p Is Nothing OrElse Not p.IsReadOnly OrElse TypeOf _list Is DataView
        End Function

        Private Function MakeCell(col As GridEXColumn, forEdit As Boolean) As DataGridViewCell
            Dim vl = col.EffectiveValueList
            If col.DataTypeCode = TypeCode.Boolean OrElse col.ColumnType = ColumnType.CheckBox Then Return New DataGridViewCheckBoxCell()
            If forEdit AndAlso vl IsNot Nothing AndAlso vl.Count > 0 AndAlso (col.EditType = EditType.Combo OrElse col.EditType = EditType.DropDownList OrElse col.EditType = EditType.AutoComplete) Then
                Dim cb As New DataGridViewComboBoxCell With {.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing, .FlatStyle = FlatStyle.Flat}
                For Each it In If(col.EditValueList, vl)
                    If Not cb.Items.Contains(it.Text) Then cb.Items.Add(it.Text)
                Next
                Return cb
            End If
            Return New DataGridViewTextBoxCell()
        End Function

        Private Sub BuildColumns()
            _layoutDirty = False
            If _initializing OrElse IsDisposed Then Return
            EnsureFresh()
            _building = True
            Try
                If _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit()
                _dgv.Rows.Clear()
                _dgv.Columns.Clear()
                _filterDgv.Rows.Clear()
                _filterDgv.Columns.Clear()
                Dim ordered = RootTable.Columns.Cast(Of GridEXColumn)().OrderBy(Function(c) c.Position).ThenBy(Function(c) c.Index).ToList()
                Dim canEdit As Boolean = _allowEdit <> InheritableBoolean.False AndAlso RootTable.AllowEdit <> InheritableBoolean.False
                _dgv.ReadOnly = Not canEdit
                _dgv.RowHeadersVisible = _rowHeaders = InheritableBoolean.True
                _dgv.AllowUserToOrderColumns = _allowColumnDrag AndAlso _view = View.TableView
                If _view = View.CardView Then
                    _cardCols = ordered.Where(Function(c) c.Visible).ToList()
                    _dgv.ColumnHeadersVisible = False
                    _dgv.AllowUserToAddRows = False
                    _dgv.SelectionMode = DataGridViewSelectionMode.CellSelect
                    _dgv.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                    Dim cap As New DataGridViewTextBoxColumn With {.ReadOnly = True, .Width = 150, .SortMode = DataGridViewColumnSortMode.NotSortable}
                    If Not CardColumnHeaderFormatStyle.BackColor.IsEmpty Then cap.DefaultCellStyle.BackColor = CardColumnHeaderFormatStyle.BackColor
                    cap.DefaultCellStyle.Font = New Font(Font, FontStyle.Bold)
                    Dim val As New DataGridViewTextBoxColumn With {.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill, .SortMode = DataGridViewColumnSortMode.NotSortable}
                    val.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                    _dgv.Columns.Add(cap)
                    _dgv.Columns.Add(val)
                    _filterDgv.Visible = False
                Else
                    _cardCols.Clear()
                    _dgv.ColumnHeadersVisible = True
                    _dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    _dgv.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
                    _dgv.AllowUserToAddRows = _allowAddNew = InheritableBoolean.True AndAlso canEdit
                    If RootTable.RowHeight > 0 Then _dgv.RowTemplate.Height = RootTable.RowHeight
                    For Each c In ordered
                        Dim dc As New DataGridViewColumn(MakeCell(c, True)) With {
                            .Tag = c, .HeaderText = c.Caption, .Visible = c.Visible, .Width = Math.Max(5, c.Width),
                            .ReadOnly = Not ColumnEditable(c), .SortMode = DataGridViewColumnSortMode.Programmatic}
                        If _columnAutoResize Then dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill : dc.FillWeight = Math.Max(1, c.Width) : dc.MinimumWidth = 60
                        If Not String.IsNullOrEmpty(c.FormatString) Then dc.DefaultCellStyle.Format = c.FormatString
                        If c.WordWrap Then dc.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        If c.HeaderToolTip IsNot Nothing Then dc.ToolTipText = c.HeaderToolTip
                        c.HeaderStyle.ApplyTo(dc.HeaderCell.Style, Font)
                        _dgv.Columns.Add(dc)
                        Dim fcell As DataGridViewCell = New DataGridViewTextBoxCell()
                        Dim fvl = c.EffectiveValueList
                        If fvl IsNot Nothing AndAlso fvl.Count > 0 AndAlso (c.FilterEditType = FilterEditType.Combo OrElse c.FilterEditType = FilterEditType.DropDownList) Then
                            Dim fcb As New DataGridViewComboBoxCell With {.FlatStyle = FlatStyle.Flat}
                            fcb.Items.Add("")
                            For Each it In fvl
                                If Not fcb.Items.Contains(it.Text) Then fcb.Items.Add(it.Text)
                            Next
                            fcell = fcb
                        End If
                        Dim fc As New DataGridViewColumn(fcell) With {.Tag = c, .Visible = c.Visible, .Width = dc.Width, .SortMode = DataGridViewColumnSortMode.NotSortable}
                        If _columnAutoResize Then fc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill : fc.FillWeight = dc.FillWeight : fc.MinimumWidth = 60
                        _filterDgv.Columns.Add(fc)
                    Next
                    _filterDgv.RowHeadersVisible = _dgv.RowHeadersVisible
                    _filterDgv.RowHeadersWidth = _dgv.RowHeadersWidth
                    Dim showFilter As Boolean = _filterMode <> FilterMode.None AndAlso _filterDgv.Columns.Count > 0
                    _filterDgv.Visible = showFilter
                    If showFilter Then
                        _filterDgv.RowCount = 1
                        _filterDgv.Height = _filterDgv.Rows(0).Height + 2
                    End If
                    For Each k As GridEXSortKey In RootTable.SortKeys
                        For Each dc As DataGridViewColumn In _dgv.Columns
                            If dc.Tag Is k.Column Then dc.HeaderCell.SortGlyphDirection = If(k.SortOrder = SortOrder.Descending, Global.System.Windows.Forms.SortOrder.Descending, Global.System.Windows.Forms.SortOrder.Ascending)
                        Next
                    Next
                End If
            Finally
                _building = False
            End Try
            SyncRows()
            MoveTo(_pos, True)
        End Sub

        ''' <summary>Sets the DataGridView's row count from the current rows.</summary>
        Private Sub SyncRows()
            BuildGroupRows()
            If _layoutDirty OrElse _dgv.Columns.Count = 0 Then Return
            _building = True
            Try
                If _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit()
                If _view = View.CardView Then
                    If _dgv.RowCount <> _cardCols.Count Then
                        _dgv.Rows.Clear()
                        If _cardCols.Count > 0 Then _dgv.RowCount = _cardCols.Count
                    End If
                    Dim canEdit As Boolean = Not _dgv.ReadOnly AndAlso _pos >= 0 AndAlso _pos < _items.Count
                    For i As Integer = 0 To _cardCols.Count - 1
                        Dim r = _dgv.Rows(i)
                        r.Cells(1) = MakeCell(_cardCols(i), True)
                        r.Cells(1).ReadOnly = Not (canEdit AndAlso ColumnEditable(_cardCols(i)))
                        If Not String.IsNullOrEmpty(_cardCols(i).FormatString) Then r.Cells(1).Style.Format = _cardCols(i).FormatString
                    Next
                    If _cardCols.Count > 0 AndAlso (_dgv.CurrentCell Is Nothing OrElse _dgv.CurrentCell.ColumnIndex = 0) Then _dgv.CurrentCell = _dgv.Rows(If(_dgv.CurrentCell Is Nothing, 0, _dgv.CurrentCell.RowIndex)).Cells(1)
                Else
                    Dim n As Integer = If(_rows, _items).Count + If(_newItem IsNot Nothing, 1, 0)
                    If _dgv.AllowUserToAddRows Then n += 1
                    _dgv.Rows.Clear()
                    If n > 0 Then _dgv.RowCount = n
                End If
            Catch ex As InvalidOperationException
            Finally
                _building = False
            End Try
            _dgv.Invalidate()
        End Sub

        Private Sub MoveTo(position As Integer, Optional quiet As Boolean = False)
            ' Moving off a changed record commits it first (RecordUpdated / RecordAdded see it as the current row).
            If Not quiet AndAlso position <> _pos AndAlso _pos >= 0 AndAlso (_rowDirty OrElse _newItem IsNot Nothing) Then FlushRow()
            Dim old = _pos
            _pos = position
            If _pos >= 0 AndAlso _pos < _items.Count Then
                SyncCurrency()
            End If
            If _view = View.TableView AndAlso Not _layoutDirty AndAlso _dgv.Columns.Count > 0 Then
                _building = True
                Try
                    Dim r = RowOf(_pos)
                    If _pos >= 0 AndAlso r >= 0 AndAlso r < _dgv.RowCount Then
                        Dim ci = If(_dgv.CurrentCell IsNot Nothing AndAlso _dgv.Columns(_dgv.CurrentCell.ColumnIndex).Visible, _dgv.CurrentCell.ColumnIndex, _dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.Index).DefaultIfEmpty(-1).First())
                        If ci >= 0 Then
                            _dgv.CurrentCell = _dgv.Rows(r).Cells(ci)
                            _dgv.ClearSelection()
                            _dgv.Rows(r).Selected = True
                        End If
                    ElseIf _pos < 0 Then
                        _dgv.ClearSelection()
                    End If
                Catch ex As InvalidOperationException
                Finally
                    _building = False
                End Try
            ElseIf _view = View.CardView Then
                SyncRows()
            End If
            _dgv.Invalidate()
            SyncChildren()
            If Not quiet OrElse old <> _pos Then RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

#End Region

#Region "Groups"

        ''' <summary>A group row: its level, the group values down to it (its key), its caption and record count.</summary>
        Private Class GroupRow
            Public Level As Integer
            Public Key As String
            Public Caption As String
            Public Count As Integer

            Public ReadOnly Property Text As String
                Get
                    Return Caption & " (" & Count & ")"
                End Get
            End Property
        End Class

        ''' <summary>With groups (table view) the table shows a row per group above its records (sorted by the group
        ''' columns); the records of a collapsed group, and its inner groups, are left out.</summary>
        Private Sub BuildGroupRows()
            _rows = Nothing
            _groupRows.Clear()
            Dim groups = RootTable.Groups.ToList()
            If groups.Count = 0 OrElse _view <> View.TableView Then Return
            _rows = New List(Of Object)
            Dim open(groups.Count - 1) As GroupRow
            For i As Integer = 0 To _items.Count - 1
                Dim item = _items(i)
                Dim key As String = ""
                Dim isNew As Boolean = False, hidden As Boolean = False
                For l As Integer = 0 To groups.Count - 1
                    Dim cols = groups(l).SortColumns
                    Dim shown = If(cols.Any(Function(c) c.Visible), cols.Where(Function(c) c.Visible).ToArray(), cols)
                    key &= vbTab & String.Join(vbLf, cols.Select(Function(c) c.Key & "=" & Convert.ToString(ReadCell(item, c, True))))
                    If isNew OrElse open(l) Is Nothing OrElse open(l).Key <> key Then
                        isNew = True
                        open(l) = New GroupRow With {.Level = l, .Key = key, .Caption = String.Join(", ", shown.Select(Function(c) c.Caption & ": " & Convert.ToString(ReadCell(item, c, True))))}
                        _groupRows.Add(open(l))
                        If Not hidden Then _rows.Add(open(l))
                    End If
                    open(l).Count += 1
                    hidden = hidden OrElse _collapsed.Contains(key)
                Next
                If Not hidden Then _rows.Add(i)
            Next
        End Sub

        ''' <summary>The record position shown on a row of the table (-1 on a group row; rows after the shown ones are the new record's).</summary>
        Private Function PosOf(rowIndex As Integer) As Integer
            If _rows Is Nothing OrElse rowIndex < 0 Then Return rowIndex
            If rowIndex >= _rows.Count Then Return _items.Count + rowIndex - _rows.Count
            Return If(TypeOf _rows(rowIndex) Is Integer, CInt(_rows(rowIndex)), -1)
        End Function

        ''' <summary>The table row of a record position (-1 while its group is collapsed).</summary>
        Private Function RowOf(position As Integer) As Integer
            If _rows Is Nothing OrElse position < 0 Then Return position
            If position >= _items.Count Then Return _rows.Count + position - _items.Count
            Return _rows.IndexOf(position)
        End Function

        Private Function GroupAt(rowIndex As Integer) As GroupRow
            If _rows Is Nothing OrElse rowIndex < 0 OrElse rowIndex >= _rows.Count Then Return Nothing
            Return TryCast(_rows(rowIndex), GroupRow)
        End Function

        ''' <summary>Lays the rows out again after groups open or close; the current record stays current.</summary>
        Private Sub ShowGroups()
            SyncRows()
            MoveTo(_pos, True)
        End Sub

        ''' <summary>Draws a group row across the table: an expand box, then its caption and count.</summary>
        Private Sub Dgv_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs)
            Dim g = GroupAt(e.RowIndex)
            If g Is Nothing Then Return
            Dim b = e.RowBounds
            e.Graphics.FillRectangle(SystemBrushes.Control, b)
            e.Graphics.DrawLine(SystemPens.ControlDark, b.Left, b.Bottom - 1, b.Right, b.Bottom - 1)
            Dim box As New Rectangle(b.Left + 4 + g.Level * 16, b.Top + (b.Height - 9) \ 2, 8, 8)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, box)
            e.Graphics.DrawLine(SystemPens.ControlText, box.Left + 2, box.Top + 4, box.Right - 2, box.Top + 4)
            If _collapsed.Contains(g.Key) Then e.Graphics.DrawLine(SystemPens.ControlText, box.Left + 4, box.Top + 2, box.Left + 4, box.Bottom - 2)
            TextRenderer.DrawText(e.Graphics, g.Text, _dgv.Font, New Rectangle(box.Right + 6, b.Top, Math.Max(0, b.Right - box.Right - 6), b.Height), SystemColors.ControlText,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            e.Handled = True
        End Sub

#End Region

#Region "Editing"

        Private Function ItemAt(rowIndex As Integer) As Object
            If _view = View.CardView Then Return If(_pos >= 0 AndAlso _pos < _items.Count, _items(_pos), Nothing)
            rowIndex = PosOf(rowIndex)
            If rowIndex >= 0 AndAlso rowIndex < _items.Count Then Return _items(rowIndex)
            If rowIndex = _items.Count Then Return _newItem
            Return Nothing
        End Function

        Private Function ColumnAt(rowIndex As Integer, columnIndex As Integer) As GridEXColumn
            If _view = View.CardView Then Return If(columnIndex = 1 AndAlso rowIndex >= 0 AndAlso rowIndex < _cardCols.Count, _cardCols(rowIndex), Nothing)
            If columnIndex < 0 OrElse columnIndex >= _dgv.Columns.Count OrElse GroupAt(rowIndex) IsNot Nothing Then Return Nothing
            Return TryCast(_dgv.Columns(columnIndex).Tag, GridEXColumn)
        End Function

        ''' <summary>The cell kind at a position (the column's template in table view, so rows stay shared).</summary>
        Private Function CellAt(rowIndex As Integer, columnIndex As Integer) As DataGridViewCell
            If _view = View.CardView Then Return _dgv.Rows(rowIndex).Cells(columnIndex)
            Return _dgv.Columns(columnIndex).CellTemplate
        End Function

        Private Sub Dgv_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            If _view = View.CardView AndAlso e.ColumnIndex = 0 Then
                If e.RowIndex < _cardCols.Count Then e.Value = _cardCols(e.RowIndex).Caption
                Return
            End If
            Dim g = GroupAt(e.RowIndex)
            If g IsNot Nothing AndAlso Not TypeOf CellAt(e.RowIndex, e.ColumnIndex) Is DataGridViewCheckBoxCell Then e.Value = g.Text
            Dim col = ColumnAt(e.RowIndex, e.ColumnIndex)
            Dim item = ItemAt(e.RowIndex)
            If col Is Nothing OrElse item Is Nothing Then Return
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            Dim v = ReadCell(item, col, TypeOf cell Is DataGridViewComboBoxCell)
            If TypeOf cell Is DataGridViewCheckBoxCell AndAlso Not TypeOf v Is Boolean Then v = False
            e.Value = v
        End Sub

        Private Sub Dgv_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim item = ItemAt(e.RowIndex)
            If item Is Nothing Then Return
            If _formattedRow <> e.RowIndex AndAlso Not (_view = View.CardView AndAlso _formattedRow >= 0) Then
                _formattedRow = e.RowIndex
                _inLoadingRow = True
                Try
                    RaiseEvent FormattingRow(Me, New RowLoadEventArgs(New GridEXRow(Me, item, If(_view = View.CardView, _pos, e.RowIndex), RowType.Record)))
                Finally
                    _inLoadingRow = False
                End Try
            End If
            Dim col = ColumnAt(e.RowIndex, e.ColumnIndex)
            If col IsNot Nothing Then col.CellStyle.ApplyTo(e.CellStyle, Font)
            Dim rs As GridEXFormatStyle = Nothing
            If _rowStyles.TryGetValue(RowKey(item), rs) AndAlso rs IsNot Nothing Then rs.ApplyTo(e.CellStyle, Font)
            If col Is Nothing Then Return
            Dim cs = GetCellStyle(item, col)
            If cs IsNot Nothing Then cs.ApplyTo(e.CellStyle, Font)
            If TypeOf CellAt(e.RowIndex, e.ColumnIndex) Is DataGridViewTextBoxCell Then
                Dim vl = col.EffectiveValueList
                If vl IsNot Nothing AndAlso e.Value IsNot Nothing AndAlso Not TypeOf e.Value Is DBNull Then
                    e.Value = Convert.ToString(vl.TextOf(e.Value))
                    e.FormattingApplied = True
                ElseIf TypeOf e.Value Is IFormattable AndAlso Not String.IsNullOrEmpty(col.FormatString) Then
                    e.Value = CType(e.Value, IFormattable).ToString(col.FormatString, Nothing)
                    e.FormattingApplied = True
                End If
            End If
        End Sub

        Private Sub Dgv_CellParsing(sender As Object, e As DataGridViewCellParsingEventArgs)
            Dim col = ColumnAt(e.RowIndex, e.ColumnIndex)
            If col Is Nothing OrElse Not TypeOf e.Value Is String Then Return
            Dim vl = col.EffectiveValueList
            If vl IsNot Nothing Then
                Dim it = If(col.EditValueList, vl)(CStr(e.Value))
                If it Is Nothing Then it = vl(CStr(e.Value))
                If it IsNot Nothing Then e.Value = it.Value : e.ParsingApplied = True
            End If
        End Sub

        Private Sub Dgv_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim col = ColumnAt(e.RowIndex, e.ColumnIndex)
            Dim item = ItemAt(e.RowIndex)
            If col Is Nothing OrElse item Is Nothing Then Return
            Dim newValue = e.Value
            If TypeOf CellAt(e.RowIndex, e.ColumnIndex) Is DataGridViewComboBoxCell AndAlso TypeOf newValue Is String Then
                Dim it = If(col.EditValueList, col.EffectiveValueList)?(CStr(newValue))
                If it Is Nothing AndAlso col.EffectiveValueList IsNot Nothing Then it = col.EffectiveValueList(CStr(newValue))
                If it IsNot Nothing Then newValue = it.Value
            End If
            _inPush = True
            Try
                UserUpdate(item, col, newValue)
            Finally
                _inPush = False
            End Try
        End Sub

        ''' <summary>A value entered by the user: UpdatingCell (may change or cancel), write, CellUpdated, CellEdited.</summary>
        Private Sub UserUpdate(item As Object, col As GridEXColumn, newValue As Object)
            If IsDBNullOrNothing(newValue) OrElse (TypeOf newValue Is String AndAlso CStr(newValue) = "" AndAlso col.DataTypeCode <> TypeCode.String) Then
                newValue = If(TypeOf item Is DataRowView, CObj(DBNull.Value), Nothing)
            End If
            Dim initial = ReadCell(item, col, False)
            If Object.Equals(initial, newValue) OrElse (IsDBNullOrNothing(initial) AndAlso IsDBNullOrNothing(newValue)) Then Return
            Dim args As New UpdatingCellEventArgs(col, initial, newValue)
            RaiseEvent UpdatingCell(Me, args)
            If args.Cancel Then Return
            Try
                _suppressList = True
                WriteCell(item, col, args.Value, False)
            Catch ex As Exception
                RaiseError(ex)
                Return
            Finally
                _suppressList = False
            End Try
            _rowDirty = True
            DataChanged = True
            RaiseEvent CellUpdated(Me, New ColumnActionEventArgs(col))
            RaiseEvent CellEdited(Me, New ColumnActionEventArgs(col))
            If UpdateMode = UpdateMode.CellUpdate Then BeginInvokeSafe(AddressOf FlushRow)
        End Sub

        Private Shared Function IsDBNullOrNothing(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        ''' <summary>Commits a pending new record or reports an updated one.</summary>
        Private Sub FlushRow()
            If _newItem IsNot Nothing Then
                CommitNew()
            ElseIf _rowDirty AndAlso Not _inRecordUpdated Then
                _rowDirty = False
                _inRecordUpdated = True
                Try
                    RaiseEvent RecordUpdated(Me, EventArgs.Empty)
                Finally
                    _inRecordUpdated = False
                End Try
                DataChanged = False
            End If
        End Sub

        Private Sub RaiseError(ex As Exception)
            Dim args As New ErrorEventArgs(ex)
            RaiseEvent [Error](Me, args)
            If args.DisplayErrorMessage Then MessageBox.Show(args.ErrorMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        Private Sub Dgv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            If _building Then Return
            ' Editing the new-record row starts its pending record (the row may predate the data source).
            If _view = View.TableView AndAlso PosOf(e.RowIndex) = _items.Count Then StartNew()
            Dim col = ColumnAt(e.RowIndex, e.ColumnIndex)
            Dim item = ItemAt(e.RowIndex)
            If col Is Nothing Then e.Cancel = True : Return
            Dim args As New EditingCellEventArgs(col, ReadCell(item, col, False))
            RaiseEvent EditingCell(Me, args)
            If args.Cancel Then e.Cancel = True : Return
            If item IsNot Nothing AndAlso (col.EditType = EditType.DateTimePicker OrElse col.EditType = EditType.CalendarDropDown OrElse col.EditType = EditType.Custom) Then
                Dim ie As New InitCustomEditEventArgs(col, args.Value)
                RaiseEvent InitCustomEdit(Me, ie)
                If ie.EditControl IsNot Nothing Then
                    e.Cancel = True
                    ShowCustomEditor(item, col, ie.EditControl, _dgv.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False))
                End If
            End If
        End Sub

        ''' <summary>Shows a program-supplied editor under the cell; closing it by clicking away commits (EndCustomEdit), Escape cancels.</summary>
        Private Sub ShowCustomEditor(item As Object, col As GridEXColumn, editor As Control, cellRect As Rectangle)
            Dim host As New ToolStripControlHost(editor) With {.AutoSize = False, .Size = editor.Size, .Margin = Padding.Empty, .Padding = Padding.Empty}
            Dim drop As New ToolStripDropDown With {.Padding = Padding.Empty}
            drop.Items.Add(host)
            AddHandler drop.Closed, Sub(s, e)
                                        drop.Items.Remove(host)
                                        Dim ee As New EndCustomEditEventArgs(col, ReadCell(item, col, False), e.CloseReason = ToolStripDropDownCloseReason.Keyboard)
                                        RaiseEvent EndCustomEdit(Me, ee)
                                        If Not ee.CancelUpdate Then UserUpdate(item, col, ee.Value)
                                        BeginInvokeSafe(Sub() drop.Dispose())
                                    End Sub
            drop.Show(_dgv, New Point(cellRect.Left, cellRect.Bottom))
        End Sub

        ''' <summary>Starts the pending new record when the user first edits the new-record row (entering the row starts nothing).</summary>
        Private Sub StartNew()
            If _building OrElse _newItem IsNot Nothing OrElse _list Is Nothing Then Return
            _suppressList = True
            Try
                Dim bl = TryCast(_list, IBindingList)
                If bl IsNot Nothing AndAlso bl.AllowNew Then
                    _newItem = bl.AddNew()
                Else
                    _newItem = Activator.CreateInstance(ItemType(_list))
                End If
            Catch ex As Exception
                RaiseError(ex)
            Finally
                _suppressList = False
            End Try
            If _newItem Is Nothing Then Return
            For Each c As GridEXColumn In RootTable.Columns
                If c.DefaultValue IsNot Nothing Then
                    Try
                        WriteCell(_newItem, c, c.DefaultValue, False)
                    Catch
                    End Try
                End If
            Next
            _pos = _items.Count
        End Sub

        Private Sub Dgv_RowValidated(sender As Object, e As DataGridViewCellEventArgs)
            If _building Then Return
            If _newItem IsNot Nothing AndAlso PosOf(e.RowIndex) = _items.Count Then
                BeginInvokeSafe(AddressOf CommitNew)
            ElseIf _rowDirty Then
                BeginInvokeSafe(AddressOf FlushRow)
            End If
        End Sub

        ''' <summary>AddingRecord (may cancel), then the new item joins the list and RecordAdded is raised; a new-record row
        ''' left with nothing typed in it adds nothing.</summary>
        Private Sub CommitNew()
            If _newItem Is Nothing Then Return
            If _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
            If Not _rowDirty Then
                CancelNew()
                Return
            End If
            Dim item = _newItem
            _pos = _items.Count
            Dim args As New CancelEventArgs
            RaiseEvent AddingRecord(Me, args)
            If args.Cancel Then
                CancelNew()
                Return
            End If
            _suppressList = True
            Try
                If TypeOf item Is IEditableObject AndAlso TypeOf _list Is IBindingList Then
                    CType(item, IEditableObject).EndEdit()
                    If TypeOf _list Is ICancelAddNew Then CType(_list, ICancelAddNew).EndNew(_list.IndexOf(item))
                ElseIf TypeOf _list Is ICancelAddNew Then
                    CType(_list, ICancelAddNew).EndNew(_list.IndexOf(item))
                ElseIf Not _list.Contains(item) Then
                    _list.Add(item)
                End If
            Catch ex As Exception
                RaiseError(ex)
                _suppressList = False
                CancelNew()
                Return
            Finally
                _suppressList = False
            End Try
            _newItem = Nothing
            _rowDirty = False
            Refetch()
            Dim idx = _items.IndexOf(item)
            If idx >= 0 Then MoveTo(idx)
            RaiseEvent RecordAdded(Me, EventArgs.Empty)
        End Sub

        Private Sub CancelNew()
            If _newItem Is Nothing Then Return
            Dim item = _newItem
            _newItem = Nothing
            _suppressList = True
            Try
                If TypeOf _list Is ICancelAddNew AndAlso _list.Contains(item) Then
                    CType(_list, ICancelAddNew).CancelNew(_list.IndexOf(item))
                ElseIf TypeOf item Is IEditableObject Then
                    CType(item, IEditableObject).CancelEdit()
                End If
            Catch
            Finally
                _suppressList = False
            End Try
            _rowDirty = False
            Refetch()
        End Sub

        ''' <summary>Keys typed into a cell's editor reach the grid's KeyUp as well.</summary>
        Private Sub Editor_KeyUp(sender As Object, e As KeyEventArgs)
            OnKeyUp(e)
        End Sub

        Private Sub Dgv_KeyDown(sender As Object, e As KeyEventArgs)
            OnKeyDown(e)
            If e.KeyCode = Keys.Delete AndAlso Not _dgv.IsCurrentCellInEditMode AndAlso _allowDelete = InheritableBoolean.True AndAlso _view = View.TableView Then
                e.Handled = True
                DeleteSelected()
            End If
        End Sub

        ''' <summary>DeletingRecords (may cancel), DeletingRecord per row (may cancel), delete, RecordsDeleted.</summary>
        Private Sub DeleteSelected()
            Dim sel = SelectedItems
            If sel.Count = 0 Then Return
            Dim args As New CancelEventArgs
            RaiseEvent DeletingRecords(Me, args)
            If args.Cancel Then Return
            Dim deleted As Boolean
            _suppressList = True
            Try
                For Each s In sel
                    If s.Position >= _items.Count Then Continue For
                    Dim r = New GridEXRow(Me, _items(s.Position), s.Position, RowType.Record)
                    Dim ra As New RowActionCancelEventArgs(r)
                    RaiseEvent DeletingRecord(Me, ra)
                    If ra.Cancel Then Continue For
                    Try
                        If TypeOf r.DataRow Is DataRowView Then
                            CType(r.DataRow, DataRowView).Delete()
                        Else
                            _list.Remove(r.DataRow)
                        End If
                        deleted = True
                    Catch ex As Exception
                        RaiseError(ex)
                    End Try
                Next
            Finally
                _suppressList = False
            End Try
            If Not deleted Then Return
            Refetch()
            RaiseEvent RecordsDeleted(Me, EventArgs.Empty)
        End Sub

#End Region

#Region "User actions"

        Private Sub Dgv_SelectionChanged(sender As Object, e As EventArgs)
            If _building OrElse _view = View.CardView Then Return
            Dim p = If(_dgv.CurrentCell Is Nothing, -1, PosOf(_dgv.CurrentCell.RowIndex))
            If p >= _items.Count AndAlso _newItem Is Nothing Then p = -1
            Dim old = _pos
            _pos = If(p > _items.Count, -1, p)
            If old <> _pos AndAlso old >= 0 Then
                If _newItem IsNot Nothing AndAlso old = _items.Count Then
                    ' Added once the table stays off its row (as an edit in the row ends, Mono's table passes through the row below).
                    BeginInvokeSafe(Sub() If _pos <> _items.Count Then CommitNew())
                ElseIf _rowDirty Then
                    ' RecordUpdated sees the row being left as the current row, as in Janus.
                    Dim target = _pos
                    _pos = old
                    FlushRow()
                    _pos = target
                End If
            End If
            If _pos >= 0 AndAlso _pos < _items.Count Then
                SyncCurrency()
            End If
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Dgv_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 Then Return
            Dim r = CurrentRow
            If _view = View.TableView Then r = GetRow(PosOf(e.RowIndex))
            If r IsNot Nothing Then BeginInvokeSafe(Sub() RaiseEvent RowDoubleClick(Me, New RowActionEventArgs(r)))
        End Sub

        Private Function ButtonRect(col As GridEXColumn, cellBounds As Rectangle) As Rectangle
            If col Is Nothing OrElse col.ButtonStyle = ButtonStyle.NoButton Then Return Rectangle.Empty
            Dim w As Integer = If(col.ButtonImage IsNot Nothing, col.ButtonImage.Width + 4, 18)
            Return New Rectangle(cellBounds.Right - w - 1, cellBounds.Top + 1, w, cellBounds.Height - 3)
        End Function

        Private Sub Dgv_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim col = ColumnAt(e.RowIndex, e.ColumnIndex)
            Dim item = ItemAt(e.RowIndex)
            If col Is Nothing OrElse item Is Nothing Then Return
            Dim img As Integer = GetCellImage(item, col)
            Dim br = ButtonRect(col, e.CellBounds)
            ' A list cell shows its item's text (Mono draws a shared combo cell's text nowhere).
            Dim list As Boolean = TypeOf CellAt(e.RowIndex, e.ColumnIndex) Is DataGridViewComboBoxCell
            If img < 0 AndAlso br.IsEmpty AndAlso Not list Then Return
            e.Paint(e.ClipBounds, If(list, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground, DataGridViewPaintParts.All))
            If list Then
                Dim sel As Boolean = (e.State And DataGridViewElementStates.Selected) <> 0
                TextRenderer.DrawText(e.Graphics, Convert.ToString(e.FormattedValue), e.CellStyle.Font, Rectangle.Inflate(e.CellBounds, -2, 0),
                                      If(sel, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            End If
            If img >= 0 AndAlso ImageList IsNot Nothing AndAlso img < ImageList.Images.Count Then
                e.Graphics.DrawImage(ImageList.Images(img), e.CellBounds.Left + 2, e.CellBounds.Top + Math.Max(0, (e.CellBounds.Height - ImageList.ImageSize.Height) \ 2))
            End If
            If Not br.IsEmpty Then
                If col.ButtonImage IsNot Nothing Then
                    e.Graphics.DrawImage(col.ButtonImage, br.Left + 2, br.Top + Math.Max(0, (br.Height - col.ButtonImage.Height) \ 2))
                Else
                    ControlPaint.DrawButton(e.Graphics, br, ButtonState.Normal)
                End If
            End If
            e.Handled = True
        End Sub

        ''' <summary>A click on a group row shows or hides its rows; a click on a data row leaves the filter row, though the
        ''' table may still have that row as its current one.</summary>
        Private Sub Dgv_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim p = PosOf(e.RowIndex)
            If _pos = -2 AndAlso _view = View.TableView AndAlso p >= 0 AndAlso p < _items.Count Then MoveTo(p)
            Dim g = GroupAt(e.RowIndex)
            If g Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
            If Not _collapsed.Remove(g.Key) Then _collapsed.Add(g.Key)
            BeginInvokeSafe(AddressOf ShowGroups)
        End Sub

        Private Sub Dgv_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim col = ColumnAt(e.RowIndex, e.ColumnIndex)
            Dim bounds = _dgv.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            Dim br = ButtonRect(col, New Rectangle(0, 0, bounds.Width, bounds.Height))
            If Not br.IsEmpty AndAlso br.Contains(e.Location) Then BeginInvokeSafe(Sub() RaiseEvent ColumnButtonClick(Me, New ColumnActionEventArgs(col)))
        End Sub

        Private Sub Dgv_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If Not AutomaticSort OrElse e.Button <> MouseButtons.Left OrElse _view <> View.TableView Then Return
            If _pressedColumn IsNot Nothing AndAlso _pressedColumn.Index <> e.ColumnIndex Then Return   ' the end of a drag, not a click
            Dim col = ColumnAt(-1, e.ColumnIndex)
            If col Is Nothing Then Return
            Dim order As SortOrder = SortOrder.Ascending
            If RootTable.SortKeys.Count > 0 AndAlso RootTable.SortKeys(0).Column Is col AndAlso RootTable.SortKeys(0).SortOrder = SortOrder.Ascending Then order = SortOrder.Descending
            RootTable.SortKeys.Clear()
            RootTable.SortKeys.Add(col, order)
            For Each dc As DataGridViewColumn In _dgv.Columns
                dc.HeaderCell.SortGlyphDirection = If(dc.Index <> e.ColumnIndex, Global.System.Windows.Forms.SortOrder.None, If(order = SortOrder.Ascending, Global.System.Windows.Forms.SortOrder.Ascending, Global.System.Windows.Forms.SortOrder.Descending))
            Next
        End Sub

        Private Sub Dgv_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _building Then Return
            If e.Column.Index < _filterDgv.Columns.Count Then _filterDgv.Columns(e.Column.Index).Width = e.Column.Width
            Dim col = TryCast(e.Column.Tag, GridEXColumn)
            If col Is Nothing OrElse _pressedColumn Is Nothing Then Return
            col.SetWidthQuiet(e.Column.Width)
            RaiseEvent SizingColumn(Me, New SizingColumnEventArgs)
        End Sub

        ''' <summary>A table that grows scrolls back as far as its rows leave room (Mono's table shows its rows from its scroll
        ''' bar's position, kept while the bar is hidden).</summary>
        Private Sub Dgv_Resize(sender As Object, e As EventArgs)
            Dim bar = _dgv.Controls.OfType(Of VScrollBar)().FirstOrDefault()
            If bar Is Nothing Then Return
            Dim room = _dgv.ClientSize.Height - If(_dgv.ColumnHeadersVisible, _dgv.ColumnHeadersHeight, 0) - _dgv.Controls.OfType(Of HScrollBar)().Where(Function(b) b.Visible).Sum(Function(b) b.Height)
            bar.Value = Math.Max(0, Math.Min(bar.Value, _dgv.Rows.GetRowsHeight(DataGridViewElementStates.Visible) - room))
        End Sub

        ''' <summary>A press on a column header: dragging its border sizes the column (Mono sets the width after the button
        ''' is let go), dragging the header onto another one moves the column there (Mono's table does not).</summary>
        Private Sub Dgv_MouseDown(sender As Object, e As MouseEventArgs)
            Dim h = _dgv.HitTest(e.X, e.Y)
            _pressedColumn = If(h.Type = DataGridViewHitTestType.ColumnHeader AndAlso h.ColumnIndex >= 0, _dgv.Columns(h.ColumnIndex), Nothing)
            If _pressedColumn IsNot Nothing Then _pressedWidth = _pressedColumn.Width
        End Sub

        Private Sub Dgv_MouseUp(sender As Object, e As MouseEventArgs)
            Dim pressed = _pressedColumn
            If pressed Is Nothing Then Return
            Dim h = _dgv.HitTest(e.X, e.Y)
            BeginInvokeSafe(Sub()
                                If pressed.Width = _pressedWidth AndAlso _dgv.AllowUserToOrderColumns AndAlso h.Type = DataGridViewHitTestType.ColumnHeader AndAlso h.ColumnIndex >= 0 AndAlso h.ColumnIndex <> pressed.Index Then
                                    MoveColumn(pressed, _dgv.Columns(h.ColumnIndex))
                                End If
                                _pressedColumn = Nothing
                            End Sub)
        End Sub

        ''' <summary>Puts a column at the place of another (the columns between shift over), then raises ColumnMoved. Each
        ''' column in turn is put after all the others (Mono's table renumbers its columns at each DisplayIndex set, two at
        ''' one index keeping their earlier order).</summary>
        Private Sub MoveColumn(moved As DataGridViewColumn, target As DataGridViewColumn)
            Dim order = _dgv.Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim at = order.IndexOf(target)
            order.Remove(moved)
            order.Insert(at, moved)
            For i As Integer = 0 To order.Count - 1
                order(i).DisplayIndex = order.Count
                If order(i).Index < _filterDgv.Columns.Count Then _filterDgv.Columns(order(i).Index).DisplayIndex = order.Count
                Dim c = TryCast(order(i).Tag, GridEXColumn)
                If c IsNot Nothing Then c.SetPositionQuiet(i)
            Next
            If moved.Tag IsNot Nothing Then RaiseEvent ColumnMoved(Me, New ColumnActionEventArgs(CType(moved.Tag, GridEXColumn)))
        End Sub

#End Region

#Region "Designer layout"

        Private _designTimeLayout As GridEXLayout

        ''' <summary>The designer's layout: the columns its layout string names join the root table.</summary>
        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return _designTimeLayout
            End Get
            Set(value As GridEXLayout)
                _designTimeLayout = value
                If value IsNot Nothing Then value.ApplyTo(RootTable)
            End Set
        End Property

#End Region

#Region "Child tables"

        Private _hierarchical As Boolean
        Private ReadOnly _childGrids As New List(Of GridEX)
        Private _childParent As Object
        Private _isChild As Boolean

        ''' <summary>A grid showing a child table (its columns and value lists are that table's; the designer's layout names all its fields).</summary>
        Friend Sub New(table As GridEXTable)
            Me.New()
            _isChild = True
            RootTable = table
            table.Grid = Me
        End Sub

        ''' <summary>A hierarchical grid shows the child rows of its current record below its own rows.</summary>
        Public Property Hierarchical As Boolean
            Get
                Return _hierarchical
            End Get
            Set(value As Boolean)
                If value AndAlso Not _hierarchical Then AddHandler SelectionChanged, AddressOf SyncChildren
                _hierarchical = value
            End Set
        End Property

        ''' <summary>Binds a grid per child list of the bound items (a DataSet relation: ChildTables(i) for the i-th) to the
        ''' current record's child rows; they can be edited, added and deleted as in this grid.</summary>
        Private Sub SyncChildren()
            If Not _hierarchical OrElse _props Is Nothing Then Return
            Dim item = If(_pos >= 0 AndAlso _pos < _items.Count, _items(_pos), Nothing)
            Dim lists = _props.Cast(Of PropertyDescriptor)().Where(Function(p) GetType(IList).IsAssignableFrom(p.PropertyType) AndAlso Not p.PropertyType.IsArray).ToList()
            If item Is _childParent AndAlso _childGrids.Count = lists.Count Then Return
            _childParent = item
            For i As Integer = 0 To lists.Count - 1
                If i = _childGrids.Count Then
                    _childGrids.Add(New GridEX(RootTable.ChildTables(i)) With {.Dock = DockStyle.Bottom, .Height = 120, .AllowEdit = _allowEdit, .AllowAddNew = _allowAddNew, .AllowDelete = _allowDelete})
                    Controls.Add(_childGrids(i))
                Else
                    _childGrids(i).UpdateData()
                End If
                _childGrids(i).DataSource = If(item Is Nothing, Nothing, lists(i).GetValue(item))
            Next
        End Sub

#End Region

    End Class

End Namespace
