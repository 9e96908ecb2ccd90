''' <summary>
''' Rebuilds the option and stock legs of a saved trade from a DataSet given to the constructor,
''' reading option rows from table index 2 and stock rows from table index 3. Each method wraps its
''' table in a DataView, filters it by trade id, converts each matching row's columns to typed
''' values, and passes them to the base class's GetOptionTrade or GetStockTrade builder. Both
''' methods read the same stored DataSet, so it must hold both tables at those positions.
''' </summary>
Public Class SavedTradeFactory
    Inherits BaseTradeFactory
#Region "Constants"
    Private Const _optionTradesTableIndex As Integer = 2
    Private Const _stockTableIndex As Integer = 3

#End Region

#Region "Variables"

    Private _savedTrades As DataSet

#End Region

#Region "Functions"

    Public Overrides Function GetOptionTrades(tradeId As Integer) As IEnumerable(Of PelriRel.ProGraphics.Options.OptionTrade)
        Dim optionTradeView As New DataView(_savedTrades.Tables(_optionTradesTableIndex))
        Dim optionTradeList As New List(Of PelriRel.ProGraphics.Options.OptionTrade)

        ' Only rows whose TradeId equals tradeId are visited; if none match, the loop does not run
        ' and an empty list is returned.
        optionTradeView.RowFilter = String.Format("TradeId={0}", tradeId)

        For intRowIndex As Integer = 0 To optionTradeView.Count - 1
            Dim optionRow As DataRow = optionTradeView(intRowIndex).Row
            ' The symbol is trimmed of surrounding spaces, and the Call/Put value is cast to
            ' OptionTypes and mapped through GetOptionKind.
            Dim optionContract As New PelriRel.ProGraphics.StockOption( _
                Trim(CType(optionRow("Symbol"), String)), _
                GetOptionKind(CType(optionRow("Call/Put"), OptionTypes)), _
                CType(optionRow("TradeDate"), Date), _
                CType(optionRow("ExpirationDate"), Date), _
                CType(optionRow("PurchasePrice"), Decimal), _
                CType(optionRow("StrikePrice"), Decimal), _
                0)
            Dim tradeType As TradeTypes = CType(optionRow("Buy/Sell"), TradeTypes)
            Dim contractCount As Integer = CType(optionRow("NumContracts"), Integer)

            optionTradeList.Add(GetOptionTrade(optionContract, tradeType, contractCount))

            optionRow = Nothing
        Next
        Return optionTradeList
    End Function

    Public Overrides Function GetStockTrades(tradeId As Integer) As IEnumerable(Of PelriRel.ProGraphics.Options.StockTrade)
        Dim stockTradeView As New DataView(_savedTrades.Tables(_stockTableIndex))
        Dim stockTradeList As New List(Of PelriRel.ProGraphics.Options.StockTrade)

        stockTradeView.RowFilter = "TradeID = " & tradeId

        For intRowIndex As Integer = 0 To stockTradeView.Count - 1
            ' Each row's columns go to GetStockTrade in the order symbol, side, quantity, price,
            ' trade date.
            stockTradeList.Add(GetStockTrade( _
                        CType(stockTradeView(intRowIndex).Row("Symbol"), String), _
                        CType(stockTradeView(intRowIndex).Row("Buy/Sell"), TradeTypes), _
                        CType(stockTradeView(intRowIndex).Row("Quantity"), Integer), _
                        CType(stockTradeView(intRowIndex).Row("Price"), Decimal), _
                        CType(stockTradeView(intRowIndex).Row("TradeDate"), Date)))
        Next
        Return stockTradeList
    End Function
#End Region

#Region "Constructors"

    ''' <summary>
    ''' The DataSet is kept by reference, so later changes to it are seen by later calls.
    ''' </summary>
    Public Sub New(savedTrades As DataSet)
        _savedTrades = savedTrades
    End Sub
#End Region
End Class
