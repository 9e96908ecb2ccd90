' Stand-in for the enumerations of the GridEX grid control that the analyzer client sets.

Public Enum InheritableBoolean
    [True]
    [False]
End Enum

Public Enum TriState
    Empty
    [True]
End Enum

Public Enum TextAlignment
    Empty
    Near
    Far
End Enum

Public Enum BorderStyle
    None
    Flat
    Sunken
End Enum

Public Enum ColumnAutoSizeMode
    DisplayedCellsAndHeader
End Enum

Public Enum ButtonAppearance
    Regular
End Enum

Public Enum Appearance
    Flat
End Enum

Public Enum GridLineStyle
    Solid
End Enum

<Flags()>
Public Enum ThemedArea
    None = 0
End Enum

<Flags()>
Public Enum GridEXOwnerDrawnArea
    None = 0
End Enum

Public Enum FilterMode
    Automatic
End Enum

Public Enum View
    TableView
    CardView
End Enum

''' <summary>None leaves the cell being edited.</summary>
Public Enum EditMode
    None
    EditOn
End Enum

Public Enum ColumnType
    Text
    Link
    PictureBox
End Enum

''' <summary>NoEdit makes a column read-only; Custom has the InitCustomEdit handler give the editor.</summary>
Public Enum EditType
    [Default]
    NoEdit
    Custom
End Enum

Public Enum ButtonStyle
    NoButton
    ButtonImage
End Enum

Public Enum ConditionOperator
    Equal
End Enum

Public Enum SortOrder
    None
End Enum

Public Enum NumericEditMode
    Value
    BasicEditor
    Decimal1
End Enum

Public Enum NumericEditFormatMask
    General
    Currency
    Percent
    [Decimal]
End Enum
