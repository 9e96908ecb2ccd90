''' <summary>
''' Turns a list of bit positions into an Integer mask by adding 1 shifted left by each position.
''' </summary>
Public Class cBitSumBuilder
    Public Shared Function BuildBitSum(ByRef p_lstNumbers As List(Of Integer)) As Integer
        Dim iResult As Integer

        For Each n As Integer In p_lstNumbers
            iResult += (1 << n)
        Next

        Return iResult
    End Function
End Class
