Imports PelriRel.ProGraphics.Options

Namespace ProGraphics

    ''' <summary>
    ''' One option contract of a chain as quoted (or priced) on its trade date.
    ''' </summary>
    Public Class StockOption

        Public Property Symbol As String
        Public Property OptionKind As OptionKind
        Public Property TradeDate As Date
        Public Property ExpirationDate As Date
        Public Property OptionPrice As Decimal
        Public Property StrikePrice As Decimal
        ''' <summary>Strikes away from the money: 0 at the money, positive out, negative in.</summary>
        Public Property StrikesOut As Integer
        Public Property IsAtTheMoney As Boolean
        Public Property LastDateTraded As Date
        Public Property BidPrice As Decimal
        Public Property AskPrice As Decimal
        Public Property PricingSource As PricingSource = PricingSource.Current

        Public Sub New(symbol As String, optionKind As OptionKind, tradeDate As Date, expirationDate As Date, optionPrice As Decimal, strikePrice As Decimal, strikesOut As Integer)
            Me.New(symbol, optionKind, tradeDate, expirationDate, optionPrice, strikePrice, strikesOut, strikesOut = 0, tradeDate)
        End Sub

        Public Sub New(symbol As String, optionKind As OptionKind, tradeDate As Date, expirationDate As Date, optionPrice As Decimal, strikePrice As Decimal, strikesOut As Integer, isAtTheMoney As Boolean, lastDateTraded As Date)
            Me.Symbol = symbol
            Me.OptionKind = optionKind
            Me.TradeDate = tradeDate
            Me.ExpirationDate = expirationDate
            Me.OptionPrice = optionPrice
            Me.StrikePrice = strikePrice
            Me.StrikesOut = strikesOut
            Me.IsAtTheMoney = isAtTheMoney
            Me.LastDateTraded = lastDateTraded
        End Sub

        ''' <summary>
        ''' The quoted price brought in line with the given stock price: a quote below the
        ''' option's intrinsic value at that price (a stale quote) is raised to the intrinsic
        ''' value; any other quote is returned as it is.
        ''' </summary>
        Public Function GetAdjustedOptionPrice(stockPrice As Decimal) As Decimal
            Dim intrinsicValue As Decimal
            If OptionKind = OptionKind.Call Then
                intrinsicValue = stockPrice - StrikePrice
            Else
                intrinsicValue = StrikePrice - stockPrice
            End If
            Return Math.Max(OptionPrice, intrinsicValue)
        End Function

    End Class

End Namespace
