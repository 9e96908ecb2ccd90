''' <summary>
''' Builds a sample trade's legs on the symbol and date of the trade information. Sample legs
''' are relative: tables 2 and 3 of the samples data set (as in SavedTradeFactory) hold
''' option legs (TradeId, Call/Put, Buy/Sell, NumContracts, MonthsOut, StrikesOut) and stock legs
''' (TradeID, Buy/Sell, Quantity). Options are picked from the option chain on the trade date,
''' months counted from the initial expiration date when one is given, strikes moved by the
''' initial relative strike; stock is bought at the day's price.
''' </summary>
Public Class SampleTradeFactory
    Inherits BaseTradeFactory

    Private Const _optionTradesTableIndex As Integer = 2
    Private Const _stockTableIndex As Integer = 3

    Private ReadOnly _samples As DataSet
    Private ReadOnly _tradeInformation As TradeInformation

    Public Sub New(samples As DataSet, tradeInformation As TradeInformation)
        _samples = samples
        _tradeInformation = tradeInformation
    End Sub

    Public Overrides Function GetOptionTrades(tradeId As Integer) As IEnumerable(Of PelriRel.ProGraphics.Options.OptionTrade)
        Dim optionTradeView As New DataView(_samples.Tables(_optionTradesTableIndex))
        Dim optionTradeList As New List(Of PelriRel.ProGraphics.Options.OptionTrade)
        Dim optionChain = _tradeInformation.GetOptionChain(_tradeInformation.TradeDate)
        Dim baseDate As Date = If(_tradeInformation.InitialExpirationDate, _tradeInformation.TradeDate)
        Dim strikeShift As Integer = If(_tradeInformation.InitialRelativeStrike, 0)

        optionTradeView.RowFilter = String.Format("TradeId={0}", tradeId)
        For Each rowView As DataRowView In optionTradeView
            Dim optionRow As DataRow = rowView.Row
            Dim stockOption = optionChain.GetOption(GetOptionKind(CType(optionRow("Call/Put"), OptionTypes)), _
                                                    CType(optionRow("MonthsOut"), Integer), _
                                                    CType(optionRow("StrikesOut"), Integer) + strikeShift, _
                                                    baseDate)
            If stockOption Is Nothing Then
                Throw New InvalidOperationException(String.Format("No option of the sample trade is listed for {0} on {1:d}.", _tradeInformation.Symbol, _tradeInformation.TradeDate))
            End If
            optionTradeList.Add(GetOptionTrade(stockOption, CType(optionRow("Buy/Sell"), TradeTypes), CType(optionRow("NumContracts"), Integer)))
        Next
        Return optionTradeList
    End Function

    Public Overrides Function GetStockTrades(tradeId As Integer) As IEnumerable(Of PelriRel.ProGraphics.Options.StockTrade)
        Dim stockTradeView As New DataView(_samples.Tables(_stockTableIndex))
        Dim stockTradeList As New List(Of PelriRel.ProGraphics.Options.StockTrade)

        stockTradeView.RowFilter = "TradeID = " & tradeId
        For Each rowView As DataRowView In stockTradeView
            stockTradeList.Add(GetStockTrade(_tradeInformation.Symbol, _
                                             CType(rowView.Row("Buy/Sell"), TradeTypes), _
                                             CType(rowView.Row("Quantity"), Integer), _
                                             _tradeInformation.StockPrice, _
                                             _tradeInformation.TradeDate))
        Next
        Return stockTradeList
    End Function
End Class
