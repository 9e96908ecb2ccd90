''' <summary>
''' Hands out decreasing IDs from a shared counter; each call returns one less than the previous.
''' </summary>
Public Class cUntrackedStocks
    Public Const UNTRACKEDSTOCKMAX_ID As Integer = -2147484
    Private Shared m_iLastAssigned_ID As Integer = UNTRACKEDSTOCKMAX_ID

    Public Shared Function GetNextUntrackedStock_ID() As Integer
        m_iLastAssigned_ID -= 1
        Return m_iLastAssigned_ID
    End Function

End Class
