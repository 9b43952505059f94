' Stand-in for Janus.Data.CollectionView (Janus data library): a bindable, filterable and sortable view over a
' list. The view lists the source items that pass the current filter, in the current sort order; the item
' properties are those of the source list (so it can be a ComboBox.DataSource with DisplayMember/ValueMember).

Imports System.ComponentModel

Namespace Global.Janus.Data

    ''' <summary>
    ''' Keeps a snapshot list of the source items, rebuilt by Refresh on construction and after
    ''' every ApplyFilter or ApplySort, so later changes to the source list are not seen until one
    ''' of those calls. Filtering reads the named member through TypeDescriptor and treats values as
    ''' equal when Equals holds or their strings match ignoring case. The view is read-only: the
    ''' list's own setter and mutators throw NotSupportedException. Column descriptors come from the
    ''' source, its typed indexer, or the first item.
    ''' </summary>
    Public Class CollectionView
        Implements IList, ITypedList

        Private ReadOnly _source As IEnumerable
        Private _items As New List(Of Object)
        Private _filter As Func(Of Object, Boolean)
        Private _sortMember As String
        Private _sortDirection As ListSortDirection

        Public Sub New(source As Object)
            _source = If(TryCast(source, IEnumerable), New Object() {})
            Refresh()
        End Sub

        ''' <summary>Keeps the items whose member equals (operand 0, the default) or differs from (operand 1) the value; replaces any earlier filter.</summary>
        Public Sub ApplyFilter(memberName As String, value As Object, Optional operand As Object = 0)
            Dim notEquals As Boolean = CInt(operand) = 1
            _filter = Function(item) SameValue(ReadMember(item, memberName), value) Xor notEquals
            Refresh()
        End Sub

        Public Sub ApplySort(memberName As String, direction As ListSortDirection)
            _sortMember = memberName
            _sortDirection = direction
            Refresh()
        End Sub

        Private Shared Function ReadMember(item As Object, name As String) As Object
            Dim p = TypeDescriptor.GetProperties(item).Find(name, True)
            Return If(p Is Nothing, Nothing, p.GetValue(item))
        End Function

        Private Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is Nothing AndAlso b Is Nothing
            If a.Equals(b) Then Return True
            Return String.Equals(Convert.ToString(a), Convert.ToString(b), StringComparison.OrdinalIgnoreCase)
        End Function

        Private Sub Refresh()
            Dim items = _source.Cast(Of Object)().Where(Function(i) _filter Is Nothing OrElse _filter(i)).ToList()
            If _sortMember IsNot Nothing Then
                Dim cmp = Function(x As Object, y As Object) Comparer.Default.Compare(ReadMember(x, _sortMember), ReadMember(y, _sortMember))
                items = If(_sortDirection = ListSortDirection.Ascending,
                           items.OrderBy(Function(i) i, Comparer(Of Object).Create(cmp)),
                           items.OrderByDescending(Function(i) i, Comparer(Of Object).Create(cmp))).ToList()
            End If
            _items = items
        End Sub

        Default Public Property Item(index As Integer) As Object Implements IList.Item
            Get
                Return _items(index)
            End Get
            Set(value As Object)
                Throw New NotSupportedException()
            End Set
        End Property

        Public ReadOnly Property Count As Integer Implements ICollection.Count
            Get
                Return _items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Function Contains(value As Object) As Boolean Implements IList.Contains
            Return _items.Contains(value)
        End Function

        Public Function IndexOf(value As Object) As Integer Implements IList.IndexOf
            Return _items.IndexOf(value)
        End Function

        Public ReadOnly Property IsReadOnly As Boolean Implements IList.IsReadOnly
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property IsFixedSize As Boolean Implements IList.IsFixedSize
            Get
                Return True
            End Get
        End Property

        Private ReadOnly Property SyncRoot As Object Implements ICollection.SyncRoot
            Get
                Return Me
            End Get
        End Property

        Private ReadOnly Property IsSynchronized As Boolean Implements ICollection.IsSynchronized
            Get
                Return False
            End Get
        End Property

        Private Sub CopyTo(array As Array, index As Integer) Implements ICollection.CopyTo
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Private Function Add(value As Object) As Integer Implements IList.Add
            Throw New NotSupportedException()
        End Function

        Private Sub Clear() Implements IList.Clear
            Throw New NotSupportedException()
        End Sub

        Private Sub Insert(index As Integer, value As Object) Implements IList.Insert
            Throw New NotSupportedException()
        End Sub

        Private Sub Remove(value As Object) Implements IList.Remove
            Throw New NotSupportedException()
        End Sub

        Private Sub RemoveAt(index As Integer) Implements IList.RemoveAt
            Throw New NotSupportedException()
        End Sub

        Public Function GetItemProperties(listAccessors() As PropertyDescriptor) As PropertyDescriptorCollection Implements ITypedList.GetItemProperties
            If TypeOf _source Is ITypedList Then Return CType(_source, ITypedList).GetItemProperties(listAccessors)
            Dim ix = _source.GetType().GetProperties().FirstOrDefault(Function(p) p.GetIndexParameters().Length = 1 AndAlso p.PropertyType IsNot GetType(Object))
            If ix IsNot Nothing Then Return TypeDescriptor.GetProperties(ix.PropertyType)
            Return If(_items.Count > 0, TypeDescriptor.GetProperties(_items(0)), New PropertyDescriptorCollection(Nothing))
        End Function

        Public Function GetListName(listAccessors() As PropertyDescriptor) As String Implements ITypedList.GetListName
            Return ""
        End Function
    End Class

End Namespace
