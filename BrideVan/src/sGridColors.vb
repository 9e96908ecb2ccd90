' Colour set for a data grid: the background, plain and alternate rows, their static text, tick-up
' and tick-down colours, and header colours.
Imports System.Drawing

Public Structure sGridColors

    Public GridBackground As Color
    Public RowBackground As Color
    Public AltRowBackground As Color
    Public StaticForeground As Color
    Public AltRowStaticForeground As Color
    Public TickUpForeground As Color
    Public TickUpBackground As Color
    Public TickDownForeground As Color
    Public TickDownBackground As Color
    Public HeaderBackground As Color
    Public HeaderForeground As Color

End Structure
