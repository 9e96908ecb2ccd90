Imports PelriRel.ProGraphics.FormatProviders

Namespace Global.PelriRel.ProGraphics.Options

    ''' <summary>An option position as traded: which contract, how many and at what premium.</summary>
    Public Class OptionTrade
        Public Const SharesPerContract As Integer = 100

        Public Property Symbol As String
        Public Property TradeDate As Date
        Public Property OptionKind As OptionKind
        Public Property ExpirationDate As Date
        Public Property StrikePrice As Decimal
        Public Property Contracts As Integer
        ''' <summary>The premium per share paid (long) or received (short) on the trade date.</summary>
        Public Property StartPremium As Decimal
        Public Property PricingSource As PricingSource
        Public Property IsShort As Boolean
        Public Property StockPriceAtPurchase As Decimal

        Public ReadOnly Property Shares As Integer
            Get
                Return Contracts * SharesPerContract
            End Get
        End Property

        Public Function Copy() As OptionTrade
            Return DirectCast(MemberwiseClone(), OptionTrade)
        End Function
    End Class

    ''' <summary>A stock position as traded.</summary>
    Public Class StockTrade
        Public Property Symbol As String
        Public Property TradeDate As Date
        Public Property Shares As Integer
        Public Property Price As Decimal
        Public Property IsShort As Boolean

        Public ReadOnly Property TradeName As String
            Get
                Return String.Format("{0} {1} {2}", If(IsShort, "Sell", "Buy"), Shares, Symbol)
            End Get
        End Property

        ''' <summary>
        ''' Half the value at the trade price; a naked short position needs at least 2000.
        ''' </summary>
        Public ReadOnly Property Margin As Decimal
            Get
                Dim halfValue As Decimal = Price * Shares * 0.5D
                If IsShort Then Return Math.Max(halfValue, 2000D)
                Return halfValue
            End Get
        End Property
    End Class

    ''' <summary>
    ''' An option trade priced on an analysis date at an analysis stock price (see
    ''' OptionLegBuilder). Greeks are per share.
    ''' </summary>
    Public Class OptionLeg
        Implements ICloneable

        Private ReadOnly _formatProvider As ICustomFormatProvider

        Public Sub New(formatProvider As ICustomFormatProvider)
            _formatProvider = formatProvider
        End Sub

        Public Property OptionTrade As OptionTrade
        Public Property CurrentPremium As Decimal
        Public Property UnadjustedPremium As Decimal
        Public Property TheoreticalPremium As Decimal
        Public Property TimePremium As Decimal
        Public Property AnalysisType As AnalysisType
        Public Property Delta As Decimal
        Public Property Gamma As Decimal
        Public Property Theta As Decimal
        Public Property Vega As Decimal
        Public Property Rho As Decimal
        Public Property Lambda As Decimal
        Public Property CurrentDate As Date
        Public Property LastDateTraded As Date
        Public Property CurrentStockPrice As Decimal
        Public Property HistoricalVolatility As Decimal
        ''' <summary>Negative when no volatility gives the market premium.</summary>
        Public Property ImpliedVolatility As Decimal
        Public Property BidPrice As Decimal?
        Public Property AskPrice As Decimal?
        Public Property PricingSource As PricingSource

        ''' <summary>The trade's expiration, for the grid's in-place editor.</summary>
        Public Property ExpirationDate As Date
            Get
                Return OptionTrade.ExpirationDate
            End Get
            Set(value As Date)
                OptionTrade.ExpirationDate = value
            End Set
        End Property

        ''' <summary>The trade's strike, for the grid's in-place editor.</summary>
        Public Property StrikePrice As Decimal
            Get
                Return OptionTrade.StrikePrice
            End Get
            Set(value As Decimal)
                OptionTrade.StrikePrice = value
            End Set
        End Property

        ''' <summary>Profit (positive) or loss of the whole position at CurrentPremium.</summary>
        Public ReadOnly Property GainLoss As Decimal
            Get
                Dim perShare As Decimal = CurrentPremium - OptionTrade.StartPremium
                If OptionTrade.IsShort Then perShare = -perShare
                Return perShare * OptionTrade.Shares
            End Get
        End Property

        ''' <summary>For example "Buy 2 XYZ Mar 16 2024 $50.00 Call".</summary>
        Public ReadOnly Property TradeName As String
            Get
                With OptionTrade
                    Return String.Format(_formatProvider, "{0} {1} {2} {3:MMM dd yyyy} {4:C} {5}", If(.IsShort, "Sell", "Buy"), .Contracts, .Symbol, .ExpirationDate, .StrikePrice, .OptionKind)
                End With
            End Get
        End Property

        ''' <summary>A copy with its own copy of the trade.</summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim copy = DirectCast(MemberwiseClone(), OptionLeg)
            copy.OptionTrade = OptionTrade.Copy()
            Return copy
        End Function
    End Class

    ''' <summary>A stock trade valued on an analysis date (see StockLegBuilder).</summary>
    Public Class StockLeg
        Implements ICloneable

        Private ReadOnly _formatProvider As ICustomFormatProvider

        Public Sub New(trade As StockTrade, formatProvider As ICustomFormatProvider)
            StockTrade = trade
            _formatProvider = formatProvider
            CurrentPrice = trade.Price
            CurrentDate = trade.TradeDate
        End Sub

        Public Property StockTrade As StockTrade
        Public Property CurrentPrice As Decimal
        Public Property CurrentDate As Date
        Public Property LastDateTraded As Date
        Public Property AnalysisType As AnalysisType

        Public ReadOnly Property GainLoss As Decimal
            Get
                Dim perShare As Decimal = CurrentPrice - StockTrade.Price
                If StockTrade.IsShort Then perShare = -perShare
                Return perShare * StockTrade.Shares
            End Get
        End Property

        Public ReadOnly Property TradeName As String
            Get
                Return String.Format(_formatProvider, "{0} @ {1:C}", StockTrade.TradeName, StockTrade.Price)
            End Get
        End Property

        Public Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function
    End Class

    ''' <summary>
    ''' A strike of a theoretical chain with its kind and its place relative to the strike nearest
    ''' the stock price (StrikeValue 0; positive above, negative below, for calls and puts alike,
    ''' as OptionChain counts StrikesOut).
    ''' </summary>
    Public Class RelativeStrike
        Public Property StrikePrice As Decimal
        Public Property OptionKind As OptionKind
        Public Property IsAtTheMoney As Boolean
        Public Property StrikeValue As Integer
    End Class

    Public Class RelativeStrikeBuilder
        ''' <summary>One call and one put for every strike, numbered from the at-the-money strike.</summary>
        Public Shared Function GetRelativeStrikes(strikePrices As IEnumerable(Of Decimal), stockPrice As Decimal) As IEnumerable(Of RelativeStrike)
            Dim strikes = strikePrices.Distinct().OrderBy(Function(s) s).ToList()
            Dim result As New List(Of RelativeStrike)
            If strikes.Count = 0 Then Return result
            Dim atTheMoneyStrike = strikes.OrderBy(Function(s) Math.Abs(s - stockPrice)).First()
            Dim atTheMoneyIndex = strikes.IndexOf(atTheMoneyStrike)
            For i As Integer = 0 To strikes.Count - 1
                For Each kind In New OptionKind() {OptionKind.Call, OptionKind.Put}
                    result.Add(New RelativeStrike With {.StrikePrice = strikes(i), .OptionKind = kind, .IsAtTheMoney = (i = atTheMoneyIndex), .StrikeValue = i - atTheMoneyIndex})
                Next
            Next
            Return result
        End Function
    End Class

End Namespace
