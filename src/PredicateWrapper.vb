''' <summary>
''' Works like Predicate(Of T) but takes a second argument, so the value to test against is passed
''' in rather than captured.
''' </summary>
Public Delegate Function PredicateWrapperMethod(Of TItem, TArgument)(ByVal item As TItem, ByVal argument As TArgument) As Boolean
