''' <summary>An item that knows the items before and after it in a chain.</summary>
Public Interface ILinkedListNode(Of T)
    ReadOnly Property [Next]() As T
    ReadOnly Property Previous() As T
    Sub SetPrevious(previous As T)
    Sub SetNext([next] As T)
End Interface
