' Contract that loads the option trades and stock trades stored under one trade id.
Imports PelriRel.ProGraphics
Imports PelriRel.ProGraphics.Options

Public Interface ITradeFactory
  Function GetOptionTrades( tradeId As Integer) As IEnumerable(Of OptionTrade)
  Function GetStockTrades( tradeId As Integer) As IEnumerable(Of StockTrade)
End Interface
