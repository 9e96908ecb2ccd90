''' <summary>
''' Sets and tests single bits in integer masks, where bit position p becomes the value 2 raised to
''' p, converted to the mask's type (position 3 gives 8). AddToMask ORs that bit into the caller's
''' variable by reference, and CheckMask ANDs it and reports whether the result is above zero.
''' </summary>
Public Class BitMaskSupport
    Public Shared Sub AddToMask(ByRef p_CurrentMask As Long, ByVal p_ToAdd As Byte)
        p_CurrentMask = p_CurrentMask Or CLng(2 ^ p_ToAdd)
    End Sub
    Public Shared Sub AddToMask(ByRef p_CurrentMask As Integer, ByVal p_ToAdd As Byte)
        p_CurrentMask = p_CurrentMask Or CInt(2 ^ p_ToAdd)
    End Sub
    Public Shared Sub AddToMask(ByRef p_CurrentMask As Short, ByVal p_ToAdd As Byte)
        p_CurrentMask = p_CurrentMask Or CShort(2 ^ p_ToAdd)
    End Sub
    Public Shared Function CheckMask(ByVal p_CurrentMask As Integer, ByVal p_ToCheck As Byte) As Boolean
        Return (p_CurrentMask And CInt(2 ^ p_ToCheck)) > 0
    End Function
    Public Shared Function CheckMask(ByVal p_CurrentMask As Short, ByVal p_ToCheck As Byte) As Boolean
        Return (p_CurrentMask And CShort(2 ^ p_ToCheck)) > 0
    End Function
End Class
