''' <summary>
''' Column names for the legs in the analysis tables, by the leg's index. They never clash with
''' the fixed columns (StockPrice, Date, NetProfit...).
''' </summary>
Public NotInheritable Class TradeNameGenerator
    Private Sub New()
    End Sub

    Public Shared Function GetUniqueOptionTradeName(index As Integer) As String
        Return "Option" & index
    End Function

    Public Shared Function GetUniqueStockTradeName(index As Integer) As String
        Return "Stock" & index
    End Function
End Class
