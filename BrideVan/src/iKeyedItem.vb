''' <summary>
''' An item that a keyed collection can look up by its key.
''' </summary>
Public Interface iKeyedItem(Of T)

    ReadOnly Property Key() As T

End Interface
