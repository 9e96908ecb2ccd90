''' <summary>
''' CompareMask tests one bit: mask 10 with lookFor 3 gives 8 And 10 = 8, so True.
''' </summary>
Public Class cMaskFunctions

    Public Const ProTraderProgramId As Integer = 2
    Public Const DeveloperProgramId As Integer = 30

    Public Shared Function CompareMask(ByVal mask As Long, ByVal lookFor As Integer) As Boolean
        Return ((2 ^ lookFor) And mask) > 0
    End Function


End Class
