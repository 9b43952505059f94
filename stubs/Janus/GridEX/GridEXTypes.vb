' Stand-in for Janus.Windows.GridEX (Janus GridEX grid control): layout, table, column, row, cell, style,
' filter, group, sort, selection and value-list classes. Rows and cells read and write the grid's bound items.

Imports System.ComponentModel

Namespace Global.Janus.Windows.GridEX

    ''' <summary>A designer layout. As a grid's DesignTimeLayout, the columns its layout string names (Janus's
    ''' GridEXLayoutData: RootTable, Columns, a ColumnN element per column with its settings as elements) join the
    ''' root table; other columns still come from the data.</summary>
    Public Class GridEXLayout
        Public Property Key As String
        Public Property IsCurrentLayout As Boolean
        Public Property LayoutString As String

        Friend Sub ApplyTo(table As GridEXTable)
            If String.IsNullOrWhiteSpace(LayoutString) Then Return
            ' This stub applies only the leaf settings of the root table's columns. A Janus layout
            ' also restores other settings it carries, such as sort keys and groups.
            Dim columns = Xml.Linq.XElement.Parse(LayoutString).Element("RootTable")?.Element("Columns")
            If columns Is Nothing Then Return
            For Each c In columns.Elements()
                Dim col = table.Columns(If(c.Element("Key")?.Value, CStr(c.Attribute("ID"))))
                For Each setting In c.Elements().Where(Function(e) Not e.HasElements)
                    Dim p = TypeDescriptor.GetProperties(col).Find(setting.Name.LocalName, False)
                    If p IsNot Nothing AndAlso Not p.IsReadOnly Then p.SetValue(col, p.Converter.ConvertFromInvariantString(setting.Value))
                Next
            Next
        End Sub
    End Class

    Public Class GridEXLayoutCollection
        Inherits List(Of GridEXLayout)
    End Class

    Public Class GridEXFormatStyle
        Public Property Key As String
        Public Property BackColor As Color = Color.Empty
        Public Property BackColorGradient As Color = Color.Empty
        Public Property BackColorAlphaMode As AlphaMode
        Public Property BackgroundGradientMode As BackgroundGradientMode
        Public Property ForeColor As Color = Color.Empty
        Public Property Font As Font
        Public Property FontBold As TriState = TriState.Empty
        Public Property FontItalic As TriState = TriState.Empty
        Public Property FontSize As Single
        Public Property TextAlignment As TextAlignment
        Public Property LineAlignment As TextAlignment

        ''' <summary>Applies this style's colours and font to a DataGridView cell style.</summary>
        Friend Sub ApplyTo(cs As DataGridViewCellStyle, baseFont As Font)
            If Not BackColor.IsEmpty Then cs.BackColor = BackColor
            If Not ForeColor.IsEmpty Then cs.ForeColor = ForeColor
            Dim f As Font = If(Font, If(cs.Font, baseFont))
            If f Is Nothing Then Return
            Dim st As FontStyle = f.Style
            If FontBold = TriState.True Then st = st Or FontStyle.Bold
            If FontBold = TriState.False Then st = st And Not FontStyle.Bold
            If FontItalic = TriState.True Then st = st Or FontStyle.Italic
            If FontItalic = TriState.False Then st = st And Not FontStyle.Italic
            Dim size As Single = If(FontSize > 0, FontSize, f.Size)
            If Font Is Nothing AndAlso st = f.Style AndAlso size = f.Size Then Return
            Dim key As String = f.Name & "|" & size & "|" & CInt(st)
            SyncLock _fonts
                If Not _fonts.ContainsKey(key) Then _fonts(key) = New Font(f.FontFamily, size, st)
                cs.Font = _fonts(key)
            End SyncLock
        End Sub

        Private Shared ReadOnly _fonts As New Dictionary(Of String, Font)
    End Class

    Public Class GridEXFormatStyleCollection
        Inherits List(Of GridEXFormatStyle)

        Default Public Overloads ReadOnly Property Item(key As String) As GridEXFormatStyle
            Get
                Return Me.FirstOrDefault(Function(s) String.Equals(s.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class GridEXValueListItem
        Public Property Value As Object
        Public Property Text As String
        Public Sub New(value As Object, text As String)
            Me.Value = value
            Me.Text = text
        End Sub
    End Class

    ''' <summary>Value-to-text list of a column.</summary>
    Public Class GridEXValueListItemCollection
        Inherits List(Of GridEXValueListItem)

        Public Overloads Function Add(value As Object, text As String) As GridEXValueListItem
            Dim it As New GridEXValueListItem(value, text)
            MyBase.Add(it)
            Return it
        End Function

        ''' <summary>The item whose text is the given text.</summary>
        Default Public Overloads ReadOnly Property Item(text As String) As GridEXValueListItem
            Get
                Return Me.FirstOrDefault(Function(i) String.Equals(i.Text, text, StringComparison.CurrentCultureIgnoreCase))
            End Get
        End Property

        Public Sub PopulateValueList(list As Object, valueMember As String, displayMember As String)
            For Each o As Object In CType(list, IEnumerable)
                Add(GridEX.ReadMember(o, valueMember), Convert.ToString(GridEX.ReadMember(o, displayMember)))
            Next
        End Sub

        Friend Function TextOf(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return value
            For Each it As GridEXValueListItem In Me
                If it.Value IsNot Nothing AndAlso (it.Value.Equals(value) OrElse String.Equals(Convert.ToString(it.Value), Convert.ToString(value))) Then Return it.Text
            Next
            Return value
        End Function
    End Class

    Public Class GridEXColumn
        Friend Table As GridEXTable
        Private _visible As Boolean = True
        Private _width As Integer = 100
        Private _caption As String
        Private _position As Integer = -1

        Public Sub New(key As String)
            Me.Key = key
            DataMember = key
        End Sub

        Public Property Key As String
        Public Property DataMember As String
        Public Property BoundMode As ColumnBoundMode = ColumnBoundMode.Bound
        Public Property DataTypeCode As TypeCode = TypeCode.Object
        Private _editType As EditType = EditType.TextBox
        Private _filterEditType As FilterEditType = FilterEditType.TextBox
        Private _hasValueList As Boolean

        Public Property EditType As EditType
            Get
                Return _editType
            End Get
            Set(value As EditType)
                _editType = value
                Changed()
            End Set
        End Property

        Public Property FilterEditType As FilterEditType
            Get
                Return _filterEditType
            End Get
            Set(value As FilterEditType)
                _filterEditType = value
                Changed()
            End Set
        End Property

        Public Property HasValueList As Boolean
            Get
                Return _hasValueList
            End Get
            Set(value As Boolean)
                _hasValueList = value
                Changed()
            End Set
        End Property

        Public Property FormatString As String
        Public Property ValueList As New GridEXValueListItemCollection
        Public Property EditValueList As GridEXValueListItemCollection
        Public Property DropDown As GridEXDropDown
        Public Property CellStyle As New GridEXFormatStyle
        Public Property HeaderStyle As New GridEXFormatStyle
        Public Property WordWrap As Boolean
        Public Property MaxLines As Integer = 1
        Public Property MinLines As Integer = 1
        Public Property MaxLength As Integer
        Public Property DefaultValue As Object
        Public Property EmptyStringValue As String
        Public Property InputMask As String
        Public Property EditTarget As EditTarget
        Public Property ButtonStyle As ButtonStyle
        Public Property ButtonImage As Image
        Public Property ButtonDisplayMode As CellButtonDisplayMode
        Public Property ButtonToolTipText As String
        Public Property CompareTarget As ColumnCompareTarget
        Public Property ColumnType As ColumnType
        Public Property DefaultFilterRowComparison As FilterConditionOperator = FilterConditionOperator.Equal
        Public Property DefaultGroupFormatString As String
        Public Property TotalFormatString As String
        Public Property HeaderToolTip As String
        Public Property ShowInFieldChooser As Boolean = True
        Public Property CardViewCaptionVisible As Boolean = True
        Public Property Tag As Object

        Public Property Caption As String
            Get
                Return If(_caption, Key)
            End Get
            Set(value As String)
                _caption = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed()
            End Set
        End Property

        ''' <summary>Index in the table's column collection.</summary>
        Public ReadOnly Property Index As Integer
            Get
                Return If(Table Is Nothing, -1, Table.Columns.IndexOf(Me))
            End Get
        End Property

        ''' <summary>Display order of the column.</summary>
        Public Property Position As Integer
            Get
                Return If(_position < 0, Index, _position)
            End Get
            Set(value As Integer)
                If Table Is Nothing Then _position = value : Return
                Dim ordered = Table.Columns.Cast(Of GridEXColumn)().OrderBy(Function(c) c.Position).ThenBy(Function(c) c.Index).ToList()
                ordered.Remove(Me)
                ordered.Insert(Math.Max(0, Math.Min(value, ordered.Count)), Me)
                For i As Integer = 0 To ordered.Count - 1
                    ordered(i)._position = i
                Next
                Changed()
            End Set
        End Property

        Friend ReadOnly Property HasPosition As Boolean
            Get
                Return _position >= 0
            End Get
        End Property

        Friend Sub SetPositionQuiet(value As Integer)
            _position = value
        End Sub

        Friend Sub SetWidthQuiet(value As Integer)
            _width = value
        End Sub

        Friend ReadOnly Property EffectiveValueList As GridEXValueListItemCollection
            Get
                If DropDown IsNot Nothing AndAlso DropDown.ReplaceValues Then Return DropDown.Items
                If HasValueList Then Return ValueList
                Return Nothing
            End Get
        End Property

        Private Sub Changed()
            If Table IsNot Nothing AndAlso Table.Grid IsNot Nothing Then Table.Grid.LayoutChanged()
        End Sub
    End Class

    Public Class GridEXColumnCollection
        Implements IEnumerable
        Private ReadOnly _list As New List(Of GridEXColumn)
        Private ReadOnly _table As GridEXTable

        Friend Sub New(table As GridEXTable)
            _table = table
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridEXColumn
            Get
                Return _list(index)
            End Get
        End Property

        ''' <summary>The column with this key; created (unbound until data has the field) when it does not exist yet.</summary>
        Default Public ReadOnly Property Item(key As String) As GridEXColumn
            Get
                If key Is Nothing Then Return Nothing
                Dim c = Find(key)
                If c Is Nothing Then c = Add(key)
                Return c
            End Get
        End Property

        Friend Function Find(key As String) As GridEXColumn
            Return _list.FirstOrDefault(Function(x) String.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>The column a sort or group names; one the table lacks is made hidden (sorted or grouped on, not shown).</summary>
        Friend Function KeyColumn(key As String) As GridEXColumn
            Return If(Find(key), Add(New GridEXColumn(key) With {.Visible = False}))
        End Function

        Public Function Add(key As String) As GridEXColumn
            Dim c As New GridEXColumn(key)
            Return Add(c)
        End Function

        Public Function Add(column As GridEXColumn) As GridEXColumn
            column.Table = _table
            _list.Add(column)
            If _table.Grid IsNot Nothing Then _table.Grid.ColumnAdded(column)
            Return column
        End Function

        Public Sub Clear()
            _list.Clear()
            If _table.Grid IsNot Nothing Then _table.Grid.LayoutChanged()
        End Sub

        ''' <summary>Puts the columns in the order of the given field names (others after), unless the program positioned them.</summary>
        Friend Sub OrderByFields(names As List(Of String))
            If _list.Any(Function(c) c.HasPosition) Then Return
            Dim ordered = _list.OrderBy(Function(c)
                                            Dim i = names.FindIndex(Function(n) String.Equals(n, c.Key, StringComparison.OrdinalIgnoreCase))
                                            Return If(i < 0, Integer.MaxValue, i)
                                        End Function).ToList()
            _list.Clear()
            _list.AddRange(ordered)
        End Sub

        Friend Function IndexOf(c As GridEXColumn) As Integer
            Return _list.IndexOf(c)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.ToList().GetEnumerator()
        End Function
    End Class

    Public Class GridEXTable
        Friend Grid As GridEX
        Private _filter As GridEXFilterCondition

        Friend Sub New(grid As GridEX)
            Me.Grid = grid
            Columns = New GridEXColumnCollection(Me)
            SortKeys = New GridEXSortKeyCollection(Me)
            Groups = New GridEXGroupCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridEXColumnCollection
        Public ReadOnly Property SortKeys As GridEXSortKeyCollection
        Public ReadOnly Property Groups As GridEXGroupCollection
        Public ReadOnly Property ChildTables As New GridEXTableCollection
        Public Property Caption As String
        Private _allowEdit As InheritableBoolean = InheritableBoolean.Default
        ''' <summary>Setting it makes the grid's cells editable or read-only.</summary>
        Public Property AllowEdit As InheritableBoolean
            Get
                Return _allowEdit
            End Get
            Set(value As InheritableBoolean)
                _allowEdit = value
                If Grid IsNot Nothing Then Grid.LayoutChanged()
            End Set
        End Property
        Public Property PreviewRow As Boolean
        Public Property PreviewRowMember As String
        Public Property RowHeight As Integer

        Public Property FilterCondition As GridEXFilterCondition
            Get
                Return _filter
            End Get
            Set(value As GridEXFilterCondition)
                _filter = value
                If Grid IsNot Nothing Then Grid.RequestRefetch()
            End Set
        End Property
    End Class

    ''' <summary>Child tables of a hierarchical grid: created on first access; the grid shows the i-th below its rows.</summary>
    Public Class GridEXTableCollection
        Private ReadOnly _list As New List(Of GridEXTable)
        Default Public ReadOnly Property Item(index As Integer) As GridEXTable
            Get
                While _list.Count <= index
                    _list.Add(New GridEXTable(Nothing))
                End While
                Return _list(index)
            End Get
        End Property
    End Class

    Public Class GridEXSortKey
        Friend Owner As GridEXSortKeyCollection
        Public Property Column As GridEXColumn
        Public Property SortOrder As SortOrder = SortOrder.Ascending
        Public ReadOnly Property Index As Integer
            Get
                Return Owner.IndexOf(Me)
            End Get
        End Property
    End Class

    Public Class GridEXSortKeyCollection
        Inherits List(Of GridEXSortKey)
        Private ReadOnly _table As GridEXTable

        Friend Sub New(table As GridEXTable)
            _table = table
        End Sub

        Public Overloads Function Add(columnKey As String, order As SortOrder) As GridEXSortKey
            Return Add(_table.Columns.KeyColumn(columnKey), order)
        End Function

        Public Overloads Function Add(column As GridEXColumn, Optional order As SortOrder = SortOrder.Ascending) As GridEXSortKey
            Dim k As New GridEXSortKey With {.Owner = Me, .Column = column, .SortOrder = order}
            MyBase.Add(k)
            If _table.Grid IsNot Nothing Then _table.Grid.RequestRefetch()
            Return k
        End Function

        Public Overloads Sub Clear()
            MyBase.Clear()
            If _table.Grid IsNot Nothing Then _table.Grid.RequestRefetch()
        End Sub
    End Class

    Public Class GridEXCustomGroup
        Public Property CustomGroupType As CustomGroupType
        Public Property CompositeColumns As GridEXColumn()
    End Class

    ''' <summary>A grouping: rows sorted by the group columns, a group row above each group's rows.</summary>
    Public Class GridEXGroup
        Friend Owner As GridEXGroupCollection
        Public Property Column As GridEXColumn
        Public Property SortOrder As SortOrder = SortOrder.Ascending
        Public Property CustomGroup As GridEXCustomGroup

        Public Sub New()
        End Sub

        Public Sub New(customGroup As GridEXCustomGroup)
            Me.CustomGroup = customGroup
            If customGroup.CompositeColumns IsNot Nothing AndAlso customGroup.CompositeColumns.Length > 0 Then Column = customGroup.CompositeColumns(0)
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return Owner.IndexOf(Me)
            End Get
        End Property

        Friend ReadOnly Property SortColumns As GridEXColumn()
            Get
                If CustomGroup IsNot Nothing AndAlso CustomGroup.CompositeColumns IsNot Nothing Then Return CustomGroup.CompositeColumns
                Return If(Column Is Nothing, New GridEXColumn() {}, New GridEXColumn() {Column})
            End Get
        End Property
    End Class

    Public Class GridEXGroupCollection
        Inherits List(Of GridEXGroup)
        Private ReadOnly _table As GridEXTable

        Friend Sub New(table As GridEXTable)
            _table = table
        End Sub

        Public Overloads Function Add(group As GridEXGroup) As GridEXGroup
            group.Owner = Me
            MyBase.Add(group)
            If _table.Grid IsNot Nothing Then _table.Grid.RequestRefetch()
            Return group
        End Function

        Public Overloads Function Add(column As GridEXColumn, Optional order As SortOrder = SortOrder.Ascending) As GridEXGroup
            Return Add(New GridEXGroup With {.Column = column, .SortOrder = order})
        End Function

        Public Overloads Function Add(columnKey As String, order As SortOrder) As GridEXGroup
            Return Add(_table.Columns.KeyColumn(columnKey), order)
        End Function

        Public Overloads Sub Clear()
            MyBase.Clear()
            If _table.Grid IsNot Nothing Then _table.Grid.RequestRefetch()
        End Sub
    End Class

    ''' <summary>A filter: a column condition, optionally combined with further conditions.</summary>
    Public Class GridEXFilterCondition
        Public Property Column As GridEXColumn
        Public Property ConditionOperator As ConditionOperator
        Public Property Value1 As Object
        Private ReadOnly _conditions As New List(Of KeyValuePair(Of LogicalOperator, GridEXFilterCondition))

        Public Sub New()
        End Sub

        Public Sub New(column As GridEXColumn, conditionOperator As ConditionOperator, value1 As Object)
            Me.Column = column
            Me.ConditionOperator = conditionOperator
            Me.Value1 = value1
        End Sub

        Public Function AddCondition(logicalOperator As LogicalOperator, condition As GridEXFilterCondition) As GridEXFilterCondition
            _conditions.Add(New KeyValuePair(Of LogicalOperator, GridEXFilterCondition)(logicalOperator, condition))
            Return condition
        End Function

        Friend Function Evaluate(grid As GridEX, item As Object) As Boolean
            Dim result As Boolean
            Dim first As Boolean = True
            If Column IsNot Nothing Then
                result = Compare(grid.ReadCell(item, Column, True), ConditionOperator, Value1)
                first = False
            End If
            For Each kv In _conditions
                Dim r As Boolean = kv.Value.Evaluate(grid, item)
                If first Then
                    result = r : first = False
                ElseIf kv.Key = LogicalOperator.Or Then
                    result = result OrElse r
                Else
                    result = result AndAlso r
                End If
            Next
            Return first OrElse result
        End Function

        Friend Shared Function Compare(value As Object, op As ConditionOperator, target As Object) As Boolean
            If target Is Nothing OrElse TypeOf target Is DBNull Then Return True
            Dim s As String = If(value Is Nothing OrElse TypeOf value Is DBNull, "", Convert.ToString(value))
            Dim t As String = Convert.ToString(target)
            Select Case op
                Case ConditionOperator.Contains
                    Return s.IndexOf(t, StringComparison.CurrentCultureIgnoreCase) >= 0
                Case ConditionOperator.BeginsWith
                    Return s.StartsWith(t, StringComparison.CurrentCultureIgnoreCase)
            End Select
            If TypeOf target Is Date AndAlso TypeOf value Is Date Then Return CDate(value).Date = CDate(target).Date
            If IsNumeric(s) AndAlso IsNumeric(t) Then Return CDec(s) = CDec(t)
            Return String.Equals(s, t, StringComparison.CurrentCultureIgnoreCase)
        End Function
    End Class

    ''' <summary>A record row of the grid (or its filter row).</summary>
    Public Class GridEXRow
        Private ReadOnly _grid As GridEX
        Private _style As GridEXFormatStyle

        Friend Sub New(grid As GridEX, item As Object, position As Integer, rowType As RowType)
            _grid = grid
            DataRow = item
            RowIndex = position
            Me.RowType = rowType
            Cells = New GridEXCellCollection(Me)
        End Sub

        Friend ReadOnly Property Grid As GridEX
            Get
                Return _grid
            End Get
        End Property

        ''' <summary>The bound item itself (DataRowView for tables, the object for lists).</summary>
        Public ReadOnly Property DataRow As Object
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property RowType As RowType
        Public ReadOnly Property Cells As GridEXCellCollection
        Public Property Expanded As Boolean

        Public Property RowStyle As GridEXFormatStyle
            Get
                Return _style
            End Get
            Set(value As GridEXFormatStyle)
                _style = value
                If DataRow IsNot Nothing Then _grid.SetRowStyle(DataRow, value)
            End Set
        End Property

        Public Sub BeginEdit()
            Dim ed = TryCast(DataRow, IEditableObject)
            If ed IsNot Nothing Then ed.BeginEdit()
        End Sub

        Public Sub EndEdit()
            Dim ed = TryCast(DataRow, IEditableObject)
            If ed IsNot Nothing Then ed.EndEdit()
            _grid.RowEditDone()
        End Sub

        ''' <summary>Drops the pending (not yet committed) edit of this row.</summary>
        Public Sub CancelEdit()
            _grid.CancelCurrentEdit(DataRow)
            Dim drv = TryCast(DataRow, DataRowView)
            If drv IsNot Nothing Then
                If drv.IsEdit Then drv.CancelEdit()
            ElseIf TypeOf DataRow Is IEditableObject Then
                CType(DataRow, IEditableObject).CancelEdit()
            End If
            _grid.RowEditDone()
        End Sub
    End Class

    Public Class GridEXCell
        Private ReadOnly _row As GridEXRow

        Friend Sub New(row As GridEXRow, column As GridEXColumn)
            _row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property Row As GridEXRow
            Get
                Return _row
            End Get
        End Property

        Public Property Value As Object
            Get
                If _row.RowType = RowType.FilterRow Then Return _row.Grid.FilterValue(Column)
                If _row.DataRow Is Nothing Then Return Nothing
                Return _row.Grid.ReadCell(_row.DataRow, Column, False)
            End Get
            Set(value As Object)
                If _row.RowType = RowType.FilterRow Then
                    _row.Grid.SetFilterValue(Column, value)
                ElseIf _row.DataRow IsNot Nothing Then
                    _row.Grid.WriteCell(_row.DataRow, Column, value, True)
                End If
            End Set
        End Property

        Public Property FormatStyle As GridEXFormatStyle
            Get
                Return _row.Grid.GetCellStyle(_row.DataRow, Column)
            End Get
            Set(value As GridEXFormatStyle)
                _row.Grid.SetCellStyle(_row.DataRow, Column, value)
            End Set
        End Property

        Public Property ImageIndex As Integer
            Get
                Return _row.Grid.GetCellImage(_row.DataRow, Column)
            End Get
            Set(value As Integer)
                _row.Grid.SetCellImage(_row.DataRow, Column, value)
            End Set
        End Property
    End Class

    Public Class GridEXCellCollection
        Implements IEnumerable
        Private ReadOnly _row As GridEXRow

        Friend Sub New(row As GridEXRow)
            _row = row
        End Sub

        Default Public ReadOnly Property Item(key As String) As GridEXCell
            Get
                Return New GridEXCell(_row, _row.Grid.RootTable.Columns(key))
            End Get
        End Property

        Default Public ReadOnly Property Item(column As GridEXColumn) As GridEXCell
            Get
                Return New GridEXCell(_row, column)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim l As New List(Of GridEXCell)
            For Each c As GridEXColumn In _row.Grid.RootTable.Columns
                l.Add(New GridEXCell(_row, c))
            Next
            Return l.GetEnumerator()
        End Function
    End Class

    Public Class GridEXSelectedItem
        Private ReadOnly _grid As GridEX
        Friend Sub New(grid As GridEX, position As Integer)
            _grid = grid
            Me.Position = position
        End Sub
        Public ReadOnly Property Position As Integer
        Public ReadOnly Property RowType As RowType
            Get
                ' This stub returns a fixed value: every selected item reports Record. In Janus, a
                ' selected group header or other non-record row reports its own RowType.
                Return RowType.Record
            End Get
        End Property
        Public Function GetRow() As GridEXRow
            Return _grid.GetRow(Position)
        End Function
    End Class

    Public Class GridEXSelectedItemCollection
        Inherits List(Of GridEXSelectedItem)
    End Class

    ''' <summary>A drop-down list attached to a column; with ReplaceValues the cell shows DisplayMember for the stored ValueMember.</summary>
    Public Class GridEXDropDown
        Private _source As Object
        Private _valueMember As String
        Private _displayMember As String
        Private _items As GridEXValueListItemCollection
        Public Property Key As String
        Public Property GridLines As GridLines
        Public Property ColumnHeaders As InheritableBoolean
        Public Property ReplaceValues As Boolean
        Public ReadOnly Property Columns As New GridEXColumnCollection(New GridEXTable(Nothing))

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = value
                _items = Nothing
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = value
                _items = Nothing
            End Set
        End Property

        Public Sub SetDataBinding(dataSource As Object, dataMember As String)
            _source = GridEX.ResolveList(dataSource, dataMember)
            _items = Nothing
        End Sub

        ''' <summary>Value-to-text pairs (ValueMember to DisplayMember) of the bound list, read once.</summary>
        Friend ReadOnly Property Items As GridEXValueListItemCollection
            Get
                If _items Is Nothing Then
                    _items = New GridEXValueListItemCollection
                    If TypeOf _source Is IEnumerable AndAlso _valueMember IsNot Nothing Then _items.PopulateValueList(_source, _valueMember, If(_displayMember, _valueMember))
                End If
                Return _items
            End Get
        End Property
    End Class

    Public Class GridEXDropDownCollection
        Inherits List(Of GridEXDropDown)

        Public Overloads Function Add(key As String) As GridEXDropDown
            Dim d As New GridEXDropDown With {.Key = key}
            MyBase.Add(d)
            Return d
        End Function

        Default Public Overloads ReadOnly Property Item(key As String) As GridEXDropDown
            Get
                Return Me.FirstOrDefault(Function(d) String.Equals(d.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace
