''' <summary>
''' Sort directions and split button selection states, each enum starting at 0.
''' </summary>
Public Enum SortDirections
    Ascending
    Descending
End Enum

Public Enum SplitButtonStates
    Selected
    All
    TopX
End Enum
