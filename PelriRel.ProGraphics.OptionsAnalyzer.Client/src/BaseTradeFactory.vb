Imports PelriRel.ProGraphics.Options

''' <summary>
''' Abstract base for trade sources: subclasses implement the two lookups by trade id and can build
''' their results with the protected helpers below, which copy quote or caller data into new trade
''' objects.
''' </summary>
Public MustInherit Class BaseTradeFactory
    Implements ITradeFactory

    ''' <summary>
    ''' The symbol, share count, price and date are copied unchanged, with no range checks.
    ''' </summary>
    Protected Function GetStockTrade(ByVal symbol As String, ByVal tradeType As TradeTypes, ByVal shares As Integer, ByVal stockPrice As Decimal, ByVal tradeDate As DateTime) As StockTrade
        Dim trade As New StockTrade()
        trade.TradeDate = tradeDate
        trade.Symbol = symbol
        trade.Shares = shares
        trade.Price = stockPrice
        ' Any trade type other than OA_Short_Trade gives a long position.
        trade.IsShort = (tradeType = TradeTypes.OA_Short_Trade)
        Return trade
    End Function

    ''' <summary>
    ''' stockOption must not be Nothing, because its members are read with no check and would throw.
    ''' </summary>
    Protected Function GetOptionTrade(ByVal stockOption As StockOption, ByVal tradeType As TradeTypes, ByVal numberOfContracts As Integer) As OptionTrade
        Dim trade As New OptionTrade()
        trade.Symbol = stockOption.Symbol
        ' Trade date and starting premium come from the quote, not from the caller.
        trade.TradeDate = stockOption.TradeDate
        trade.OptionKind = stockOption.OptionKind
        trade.ExpirationDate = stockOption.ExpirationDate
        trade.StrikePrice = stockOption.StrikePrice
        ' Only the contract count comes from the caller, so position size is set separately from
        ' the quoted option.
        trade.Contracts = numberOfContracts
        trade.StartPremium = stockOption.OptionPrice
        trade.PricingSource = stockOption.PricingSource
        ' Short or long follows the same rule as in GetStockTrade.
        trade.IsShort = (tradeType = TradeTypes.OA_Short_Trade)
        Return trade
    End Function

    ''' <summary>
    ''' Only put and call are mapped; any other option type returns Nothing.
    ''' </summary>
    Protected Function GetOptionKind(ByVal optionType As OptionTypes) As OptionKind
        Select Case optionType
            Case OptionTypes.OA_Put_Option
                Return OptionKind.Put
            Case OptionTypes.OA_Call_Option
                Return OptionKind.Call
        End Select

        Return Nothing
    End Function

    ''' <summary>
    ''' Stock and option trades for one trade id are fetched by separate calls, so a caller that
    ''' needs both must make both.
    ''' </summary>
    Public MustOverride Function GetOptionTrades(ByVal tradeId As Integer) As IEnumerable(Of ProGraphics.Options.OptionTrade) Implements ITradeFactory.GetOptionTrades
    Public MustOverride Function GetStockTrades(ByVal tradeId As Integer) As IEnumerable(Of ProGraphics.Options.StockTrade) Implements ITradeFactory.GetStockTrades
End Class
