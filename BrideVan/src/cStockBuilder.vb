''' <summary>
''' Creates cStock objects from rows of a dsStockInfo dataset, by stock id, by symbol or from a
''' given row. The symbol lookup doubles single quotes for the Select filter and returns a stock
''' only when exactly one row matches. A missing row gives Nothing, and each stock built here
''' carries only its id, symbol and company name.
''' </summary>
Public Class cStockBuilder

    Public Shared Function GetStock(ByVal stockId As Integer, ByVal stockDataSet As dsStockInfo) As cStock

        Return _
            GetStock(
                stockDataSet.Stock.FindByStock_ID(stockId)
            )

    End Function

    Public Shared Function GetStock(ByVal symbol As String, ByVal stockDataSet As dsStockInfo) As cStock

        Dim stockRows() As dsStockInfo.StockRow = _
            stockDataSet.Stock.Select(
                String.Format("Symbol = '{0}'", Replace(symbol, "'", "''"))
            )

        If stockRows.GetUpperBound(0) = 0 Then
            Return _
                GetStock(stockRows(0))
        End If

        Return Nothing

    End Function

    Public Shared Function GetStock(ByVal stockRow As dsStockInfo.StockRow) As cStock

        If Not stockRow Is Nothing Then

            Return _
                New cStock(
                    stockRow.Stock_ID,
                    stockRow.Symbol,
                    stockRow.CompanyName
                )

        End If

        Return Nothing

    End Function

End Class
