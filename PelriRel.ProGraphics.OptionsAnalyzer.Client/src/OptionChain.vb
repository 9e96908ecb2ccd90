' Holds one symbol's options at a given stock price and answers lookups by expiration, strike and
' kind; OptionChainBuilder creates the chain either from the options service or from Black-Scholes
' prices. OptionChain picks an option by months out and strikes out in three steps:
' GetExpirationDate turns the month count into a concrete date, GetModifiedStrikesOut shifts the
' strike count around the at-the-money option, and a query then takes the closest match. The
' builder marks a chain Actual when the service returns options and Theoretical when it falls back
' to calculated ones, and PricingMode reports which.
Imports Janus.Data
Imports Janus.Windows.GridEX
Imports PelriRel.ProGraphics.Calculators
Imports PelriRel.Lib.Analysis
Imports System.Windows.Forms
Imports TeeChart
Imports PelriRel.ProGraphics.PelriRelDB

Public Class OptionChain
    Implements IOptionChain

    ''' <summary>
    ''' Used to rank strikes by distance when no option has the exact strike count, and to find an
    ''' at-the-money option when none is flagged.
    ''' </summary>
    Private ReadOnly _stockPrice As Decimal
    Private ReadOnly _optionData As IEnumerable(Of StockOption)

    Private ReadOnly _pricingMode As OptionPricingMode
    Public ReadOnly Property PricingMode As OptionPricingMode Implements IOptionChain.PricingMode
        Get
            Return _pricingMode
        End Get
    End Property

    Public Sub New(stockPrice As Decimal, pricingMode As OptionPricingMode, optionData As IEnumerable(Of StockOption))
        _stockPrice = stockPrice
        _optionData = optionData
        _pricingMode = pricingMode
    End Sub


    Public Function GetExpirationDates() As IEnumerable(Of Date) Implements IOptionChain.GetExpirationDates
        Return _optionData.[Select](Function(o) o.ExpirationDate).Distinct()
    End Function

    Public Function GetExpirationDates(optionKind As Options.OptionKind) As IEnumerable(Of Date) Implements IOptionChain.GetExpirationDates
        Return _optionData.Where(Function(o) o.OptionKind = optionKind).[Select](Function(o) o.ExpirationDate).Distinct()
    End Function

    Public Function GetStrikePrices(expirationDate As Date, optionKind As Options.OptionKind) As IEnumerable(Of Decimal) Implements IOptionChain.GetStrikePrices
        Return _optionData.Where(Function(o) o.ExpirationDate = expirationDate And o.OptionKind = optionKind).[Select](Function(o) o.StrikePrice).Distinct()
    End Function

    ''' <summary>
    ''' Months out is resolved to a date first, because the strike adjustment and both queries only
    ''' look at options of that single date. A strikesOut of 0 means at the money: an option flagged
    ''' at the money is returned if one exists, otherwise the nearest match is taken.
    ''' </summary>
    Public Function GetOption(optionKind As PelriRel.ProGraphics.Options.OptionKind, monthsOut As Integer, strikesOut As Integer, baseDate As Date) As StockOption Implements IOptionChain.GetOption
        Dim isAtTheMoneyRequested = strikesOut = 0

        Dim expirationDate = GetExpirationDate(monthsOut, optionKind, baseDate)
        strikesOut = GetModifiedStrikesOut(optionKind, expirationDate, strikesOut)

        If isAtTheMoneyRequested Then
            Dim exactMatch = (From o In _optionData Where o.IsAtTheMoney = isAtTheMoneyRequested And o.ExpirationDate = expirationDate And o.OptionKind = optionKind).Select(Function(o) o).FirstOrDefault()
            If exactMatch Is Nothing = False Then
                Return exactMatch
            End If
        End If
        ' Orders by the distance between each option's StrikesOut and the requested count, then by
        ' its strike's distance from the stock price. Example: with a request of 3, options with
        ' StrikesOut 2 and 4 tie at distance 1, and the one whose strike is closer to the stock
        ' price wins.
        Return (From o In _optionData Where o.ExpirationDate = expirationDate And o.OptionKind = optionKind Order By Math.Abs(strikesOut - o.StrikesOut), Math.Abs(_stockPrice - o.StrikePrice)).Select(Function(o) o).FirstOrDefault()
    End Function

    ''' <summary>
    ''' Widens a nonzero strike count by one when the at-the-money strike already lies on the side
    ''' the request moves toward. Example: call, stock 50, at-the-money strike 52.5, strikesOut 2
    ''' gives 3, while -2 stays -2. With no option for that date and kind, or with strikesOut 0, the
    ''' count is returned unchanged.
    ''' </summary>
    Private Function GetModifiedStrikesOut(optionKind As Options.OptionKind, expirationDate As Date, strikesOut As Integer) As Integer
        Dim atTheMoneyOption = (From o In _optionData Where o.IsAtTheMoney = True And o.ExpirationDate = expirationDate And o.OptionKind = optionKind).Select(Function(o) o).FirstOrDefault()
        If atTheMoneyOption Is Nothing Then
            ' Without a flagged option, the strike nearest the stock price stands in as at the
            ' money.
            atTheMoneyOption = (From o In _optionData Where o.ExpirationDate = expirationDate And o.OptionKind = optionKind Order By Math.Abs(_stockPrice - o.StrikePrice)).Select(Function(o) o).FirstOrDefault()
        End If
        If atTheMoneyOption Is Nothing Then Return strikesOut

        If optionKind = Options.OptionKind.Call Then
            If atTheMoneyOption.StrikePrice > _stockPrice AndAlso strikesOut > 0 Then Return strikesOut + 1
            If atTheMoneyOption.StrikePrice < _stockPrice AndAlso strikesOut < 0 Then Return strikesOut - 1
        Else
            If atTheMoneyOption.StrikePrice < _stockPrice AndAlso strikesOut < 0 Then Return strikesOut - 1
            If atTheMoneyOption.StrikePrice > _stockPrice AndAlso strikesOut > 0 Then Return strikesOut + 1
        End If

        Return strikesOut
    End Function


    ''' <summary>
    ''' Maps monthsOut to the earliest expiration in the chosen calendar month, using only dates on
    ''' or after baseDate. A monthsOut of 0 or 1 picks the first month, and values past the last
    ''' month are clamped to it. Example: dates Jan 19, Jan 26, Feb 16 and Mar 15 with monthsOut 2
    ''' give index 1, February, and so Feb 16. Returns Date.MinValue when the kind has no such
    ''' dates.
    ''' </summary>
    Private Function GetExpirationDate(monthsOut As Integer, kind As Options.OptionKind, baseDate As DateTime) As Date
        Dim x As IEnumerable(Of Date) = (From o In _optionData Where o.OptionKind = kind AndAlso o.ExpirationDate >= baseDate).[Select](Function(o) o.ExpirationDate).OrderBy(Function(ExpirationDate) ExpirationDate)

        If x.Count() > 0 Then
            x = x.Distinct()
            Dim months = (From d As Date In x Select (New Date(d.Year, d.Month, 1))).Distinct()
            Dim newMonth = Math.Max(monthsOut - 1, 0)
            newMonth = Math.Min(newMonth, months.Count() - 1)
            Dim nextMonth = months.ElementAt(newMonth)
            Return (From d As DateTime In x Where d.Month = nextMonth.Month And d.Year = nextMonth.Year).[Select](Function(d) d).Min()
        End If
        Return Date.MinValue
    End Function

    Public Function GetOption(optionKind As Options.OptionKind, expirationDate As Date, strikePrice As Decimal) As StockOption Implements IOptionChain.GetOption
        Return (From o In _optionData Where o.OptionKind = optionKind And o.ExpirationDate = expirationDate And o.StrikePrice = strikePrice).[Select](Function(o) o).FirstOrDefault()

    End Function
End Class

Public Class OptionChainBuilder

    Private ReadOnly _useDividendsInTheoreticalCalculation As Boolean
    Private _timesDividendPaid As Integer


    Private ReadOnly _optionService As ServiceContracts.OptionsAnalyzer.IOptionsService = ServiceContracts.OptionsAnalyzer.ServiceProxies.OptionsServiceProxy.Instance
    ''' <summary>
    ''' The sample symbol skips the service and so always gets a theoretical chain.
    ''' </summary>
    Private Const _sampleTradeSymbol As String = "XYZ"

    Private ReadOnly _settings As IOptionsAnalyzerSettings

    Public Sub New(useDividendYield As Boolean)
        _useDividendsInTheoreticalCalculation = useDividendYield
        _settings = OptionsAnalyzerSettings.Instance
    End Sub


    Public Function BuildOptionChain(symbol As String, tradeDate As Date, stockData As OptionsAnalyzerStockDataItem) As IOptionChain

        Dim optionChain As IEnumerable(Of StockOption)
        If symbol = _sampleTradeSymbol Then
            optionChain = New List(Of StockOption)
        Else
            optionChain = _optionService.GetOptionChain(_settings.SelectedRegion, symbol, tradeDate)
        End If

        If optionChain.Count > 0 Then

            ' Only options quoted on the requested trade date have their price re-derived from the
            ' current stock price; the rest keep the service price.
            For Each o In optionChain
                If o.TradeDate = tradeDate Then
                    o.OptionPrice = o.GetAdjustedOptionPrice(stockData.StockPrice)
                End If
            Next

            Dim pricingMode = OptionPricingMode.Actual
            Dim chain = New OptionChain(stockData.StockPrice, pricingMode, optionChain)

            Return chain
        Else

            ' An empty service result means no market data, so every expiration and relative
            ' strike is priced with Black-Scholes and the chain is marked Theoretical.
            Return New OptionChain(stockData.StockPrice, OptionPricingMode.Theoretical, BuildTheoreticalOptions(symbol, tradeDate, stockData))
        End If

    End Function

    ''' <summary>
    ''' Builds the cross product of the upcoming expiration dates and the relative strikes around
    ''' the stock price, so 3 dates and 10 strikes yield 30 options. Each relative strike already
    ''' carries its kind, at-the-money flag and strike count.
    ''' </summary>
    Private Function BuildTheoreticalOptions(symbol As String, tradeDate As Date, stockData As OptionsAnalyzerStockDataItem) As IEnumerable(Of StockOption)
        Dim bsUtility = New BlackScholesUtility(_settings.SelectedRegion)
        Dim strikeCalculator = New StrikePriceCalculator()
        Dim optionChain = New List(Of StockOption)

        Dim expirationDates = bsUtility.GetNextExpirationDates(tradeDate)
        Dim strikePrices = strikeCalculator.GetTheoreticalStrikes(stockData.StockPrice)
        Dim relativeStrikes = PelriRel.ProGraphics.Options.RelativeStrikeBuilder.GetRelativeStrikes(strikePrices, stockData.StockPrice)

        For Each expirationDate As Date In expirationDates
            For Each relativeStrike As PelriRel.ProGraphics.Options.RelativeStrike In relativeStrikes
                optionChain.Add(GetStockOption(symbol, tradeDate, expirationDate, relativeStrike.StrikePrice, relativeStrike.OptionKind, stockData, relativeStrike.IsAtTheMoney, relativeStrike.StrikeValue))
            Next
        Next

        Return optionChain
    End Function

    ''' <summary>
    ''' Prices one option with the stock's T-bill rate, historical volatility and dividend yield.
    ''' Only call and put kinds are accepted; any other kind throws.
    ''' </summary>
    Private Function GetStockOption(symbol As String, tradeDate As Date, expirationDate As Date, strikePrice As Decimal, kind As Options.OptionKind, stockData As OptionsAnalyzerStockDataItem, isAtTheMoney As Boolean, strikesOut As Integer) As StockOption
        Dim bsCalculator As New BlackScholesCalculator(tradeDate, stockData.StockPrice, strikePrice, expirationDate, stockData.TbillRate, stockData.HistoricalVolatility, _useDividendsInTheoreticalCalculation, stockData.DividendYield, _timesDividendPaid)
        Dim bsValue = bsCalculator.GetValue()

        Dim optionPrice As Decimal
        Select Case kind
            Case Options.OptionKind.Call
                optionPrice = bsValue.CallValue
            Case Options.OptionKind.Put
                optionPrice = bsValue.PutValue
            Case Else
                Throw New InvalidOperationException(String.Format("Unexpected Option Kind: {0}", kind))
        End Select

        Return New StockOption(symbol, kind, tradeDate, expirationDate, optionPrice, strikePrice, strikesOut, isAtTheMoney, tradeDate)
    End Function

End Class
