''' <summary>
''' Works like Predicate(Of T) but takes a second argument, so the value to test against is passed
''' in rather than captured.
''' </summary>
Public Delegate Function PredicateWrapperMethod(Of TItem, TArgument)(ByVal item As TItem, ByVal argument As TArgument) As Boolean

''' <summary>
''' Turns a PredicateWrapperMethod and its argument into a Predicate(Of T) for List.Find, e.g.
''' list.Find(PredicateWrapper(Of T, A).ToPredicate(New PredicateWrapper(Of T, A)(value, AddressOf Match))).
''' </summary>
Public Class PredicateWrapper(Of TItem, TArgument)
    Private m_Argument As TArgument
    Private m_Method As PredicateWrapperMethod(Of TItem, TArgument)

    Public Sub New(ByVal argument As TArgument, ByVal method As PredicateWrapperMethod(Of TItem, TArgument))
        m_Argument = argument
        m_Method = method
    End Sub

    Private Function Match(ByVal item As TItem) As Boolean
        Return m_Method(item, m_Argument)
    End Function

    Public Shared Function ToPredicate(ByVal wrapper As PredicateWrapper(Of TItem, TArgument)) As Predicate(Of TItem)
        Return AddressOf wrapper.Match
    End Function
End Class
