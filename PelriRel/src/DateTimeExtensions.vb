Imports System.Runtime.CompilerServices

Public Module DateTimeExtensions

    ''' <summary>The start of the given day.</summary>
    <Extension()>
    Public Function Midnight(value As Date) As Date
        Return value.Date
    End Function

End Module
