Imports PelriRel.ProGraphics.Options
Imports PelriRel.ProGraphics.OptionsAnalyzer.HtmlUtilities
''' <summary>
''' Contains the Legs, computes aggregate information for this list of Legs.
''' </summary>
''' <remarks>The Legs do have the capability to compute their own greeks etc. The motivation
''' behind this class creating a facade to clsOptionLeg and OptionTrade, is to compute
''' information that is dependent on the aggregate information of the list of Legs.
''' Examples are: 
''' The Total Delta = d(OptionPlay)/d(Stock) = sum(d(OptionLeg)/d(Stock), i.e. the sum of the
''' partial derivatives of the individual Leg values.  TotalCost is just the sum of the
''' start prices for the legs since they represent the market value for the options as they are
''' precisely priced at the start of the trade.</remarks>
Public Class clsOptionPlays
    Implements IOptionPlays


    Private ReadOnly _optionLegBuilder As IOptionLegBuilder
    Private ReadOnly _stockLegBuilder As IStockLegBuilder
    Private ReadOnly _stockDataRepository As IOptionsAnalyzerStockDataRepository
    ''' <summary>
    ''' The legs are kept as the sequence passed in. Every Count and total enumerates it again, so a
    ''' lazy query would run again each time.
    ''' </summary>
    Private ReadOnly _optionLegs As IEnumerable(Of OptionLeg)
    Private ReadOnly _stockLegs As IEnumerable(Of StockLeg)
    ''' <summary>
    ''' These stay unset until UpdateLegs runs, so CurrentStockData is Nothing before the first
    ''' update.
    ''' </summary>
    Private _currentDataItem As OptionsAnalyzerStockDataItem
    Private _currentDate As DateTime
    Private _currentStockPrice As Decimal
    Private ReadOnly _pricingMode As OptionPricingMode

    Public Sub New(optionLegs As IEnumerable(Of OptionLeg), stockLegs As IEnumerable(Of StockLeg), optionLegBuilder As IOptionLegBuilder, stockDataRepository As IOptionsAnalyzerStockDataRepository, pricingMode As OptionPricingMode, stockLegBuilder As IStockLegBuilder)
        _optionLegs = optionLegs
        _stockLegs = stockLegs
        _optionLegBuilder = optionLegBuilder
        _stockDataRepository = stockDataRepository
        _pricingMode = pricingMode
        _stockLegBuilder = stockLegBuilder
    End Sub

    Public Sub New(optionLegs As IEnumerable(Of OptionLeg), stockLegs As IEnumerable(Of StockLeg), pricingMode As OptionPricingMode)
        Me.New(optionLegs, stockLegs, New OptionLegBuilder(), OptionsAnalyzerStockDataRepository.Instance(), pricingMode, New StockLegBuilder())
    End Sub

    Public ReadOnly Property OptionLegs As IEnumerable(Of OptionLeg) Implements IOptionPlays.OptionLegs
        Get
            Return _optionLegs
        End Get
    End Property

    Public ReadOnly Property StockLegs As IEnumerable(Of StockLeg) Implements IOptionPlays.StockLegs
        Get
            Return _stockLegs
        End Get
    End Property

    Public ReadOnly Property OptionLegBuilder As IOptionLegBuilder Implements IOptionPlays.OptionLegBuilder
        Get
            Return _optionLegBuilder
        End Get
    End Property

    Public Function DaysTilExpiration(currentDate As DateTime) As Long Implements IOptionPlays.DaysTilExpiration
        If NumOptionTrades > 0 Then
            ' A play with only stock legs returns 0 here, not its six-month horizon. The value is
            ' negative once currentDate is past the earliest expiry.
            DaysTilExpiration = DateDiff(DateInterval.Day, currentDate, Me.MinExpireDate)
        Else
            DaysTilExpiration = 0
        End If
    End Function


    Public Property CurrentGraphType As GraphType Implements IOptionPlays.CurrentGraphType

    ''' <summary>
    ''' Computes/returns the minimum expiration date for all legs in the current play
    ''' </summary>
    ''' <returns>DateType equal to minimum expiration date in current play</returns>
    Public ReadOnly Property MinExpireDate As DateTime Implements IOptionPlays.MinExpireDate
        Get
            ' Return the earliest expiration date
            If _optionLegs.Count > 0 Then
                ' When options exist, stock legs are ignored, and the earliest option expiry
                ' bounds the play.
                Return (From x In _optionLegs Select x.OptionTrade.ExpirationDate).Min
            ElseIf _stockLegs.Count > 0 Then
                ' A play with only stock legs gets a horizon six months after its earliest stock
                ' trade. DateAdd clamps to month end, so a trade on the 31st lands on the last day
                ' of a shorter month.
                Return DateAdd(DateInterval.Month, 6.0, (From x In _stockLegs Select x.StockTrade.TradeDate).Min())
            Else
                Return DateTime.MinValue
            End If
        End Get
    End Property


    ''' <summary>
    ''' Returns the maximum trade date for all legs within the OptionPlay instance. If there
    ''' are no legs, this method returns DateTime.MinValue
    ''' </summary>
    Public ReadOnly Property MaxTradeDate As DateTime Implements IOptionPlays.MaxTradeDate
        Get
            If _optionLegs.Count > 0 Then
                Dim maxOptionsTradeDate As DateTime = (From x In _optionLegs Select x.OptionTrade.TradeDate).Max
                Dim stockTradeDate As DateTime = DateTime.MinValue
                If _stockLegs.Count > 0 Then
                    stockTradeDate = (From x In _stockLegs Select x.StockTrade.TradeDate).Max
                End If
                ' The stock date starts at MinValue, so the option date wins when there are no
                ' stock legs.
                If maxOptionsTradeDate > stockTradeDate Then Return maxOptionsTradeDate
                Return stockTradeDate
            ElseIf _stockLegs.Count > 0 Then
                Return (From x In _stockLegs Select x.StockTrade.TradeDate).Max
            Else
                Return DateTime.MinValue
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the total Delta value for the OptionPlay aggregated from the individual
    ''' option legs, i.e., Sum(DeltaLeg[i])
    ''' </summary>
    Public ReadOnly Property TotalDelta As Decimal Implements IOptionPlays.TotalDelta
        Get
            '  Call Sum and Select
            Dim totalOptionDelta = (From x In _optionLegs Select x.Delta * x.OptionTrade.Shares).Sum()
            ' Each stock share counts as one delta, negative when short. For example, 100 shares
            ' short add -100.
            totalOptionDelta += (From x In _stockLegs Select If(x.StockTrade.IsShort, -1 * x.StockTrade.Shares, x.StockTrade.Shares)).Sum
            Return totalOptionDelta
        End Get
    End Property

    ''' <summary>
    ''' Returns the total Time value for the OptionPlay aggregated from the individual
    ''' option legs.
    ''' </summary>
    Public ReadOnly Property TotalTimePremium As Decimal Implements IOptionPlays.TotalTimePremium
        Get
            '  Call Sum and Select
            Return (From x In _optionLegs Select x.TimePremium).Sum()
        End Get
    End Property

    ''' <summary>
    ''' Returns the total Gamma value for the OptionPlay aggregated from the individual
    ''' option legs, i.e., Sum(GammaLeg[i])
    ''' </summary>
    Public ReadOnly Property TotalGamma As Decimal Implements IOptionPlays.TotalGamma
        Get
            '  Call Sum and Select
            Return (From x In _optionLegs Select x.Gamma * x.OptionTrade.Shares).Sum()
        End Get
    End Property

    ''' <summary>
    ''' Returns the total Theta value for the OptionPlay aggregated from the individual
    ''' option legs, i.e., Sum(ThetaLeg[i])
    ''' </summary>
    Public ReadOnly Property TotalTheta As Decimal Implements IOptionPlays.TotalTheta
        Get
            '  Call Sum and Select
            Return (From x In _optionLegs Select x.Theta * x.OptionTrade.Shares).Sum()
        End Get
    End Property

    ''' <summary>
    ''' Returns the total Vega value for the OptionPlay aggregated from the individual
    ''' option legs, i.e., Sum(VegaLeg[i])
    ''' </summary>
    Public ReadOnly Property TotalVega As Decimal Implements IOptionPlays.TotalVega
        Get
            '  Call Sum and Select
            Return (From x In _optionLegs Select x.Vega * x.OptionTrade.Shares).Sum()
        End Get
    End Property

    ''' <summary>
    ''' Returns the total Rho value for the OptionPlay aggregated from the individual
    ''' option legs, i.e., Sum(RhoLeg[i])
    ''' </summary>
    Public ReadOnly Property TotalRho As Decimal Implements IOptionPlays.TotalRho
        Get
            '  Call Sum and Select
            Return (From x In _optionLegs Select x.Rho * x.OptionTrade.Shares).Sum()
        End Get
    End Property

    ''' <summary>
    ''' Returns the total cost of the OptionPlay (i.e., Sum(PriceLeg[i])) when
    ''' the legs were added.  This value is normally negative and represents the
    ''' total net cost to put on the play on the day it was created. It does not
    ''' represent the theoretical at the current simulation stage.
    ''' </summary>
    Public ReadOnly Property TotalCost As Decimal Implements IOptionPlays.TotalCost
        Get
            ' Get the net cost of the option legs associated with this option plays
            Dim totalNetCost As Decimal = 0

            ' Note that shorted shares give positive cash (you get the money)
            totalNetCost += (From x In _optionLegs Select If(Not x.OptionTrade.IsShort, x.OptionTrade.StartPremium * x.OptionTrade.Shares * -1, x.OptionTrade.StartPremium * x.OptionTrade.Shares)).Sum()

            ' Get the net cost of the stock purchase legs as well
            totalNetCost += (From x In _stockLegs Select If(Not x.StockTrade.IsShort, x.StockTrade.Price * x.StockTrade.Shares * -1, x.StockTrade.Price * x.StockTrade.Shares)).Sum()
            ' Money paid is negative and money received is positive. For example, buying 200
            ' shares' worth of options at 1.50 gives -300.
            Return totalNetCost

        End Get
    End Property

    Public ReadOnly Property CurrentDate() As DateTime Implements IOptionPlays.CurrentDate
        Get
            Return _currentDate
        End Get
    End Property

    Public ReadOnly Property CurrentStockData As OptionsAnalyzerStockDataItem Implements IOptionPlays.CurrentStockData
        Get
            Return _currentDataItem
        End Get
    End Property


    Public ReadOnly Property CurrentStockPrice As Decimal Implements IOptionPlays.CurrentStockPrice
        Get
            Return _currentStockPrice
        End Get
    End Property


    Public Sub UpdateLegs(stockPrice As Decimal, calculationDate As DateTime) Implements IOptionPlays.UpdateLegs
        ' The data item must be fetched before the stock legs are updated, because each stock leg
        ' update reads its LastDateTraded.
        _currentDataItem = _stockDataRepository.GetData(GetSymbol(), calculationDate)
        _currentDate = calculationDate
        _currentStockPrice = stockPrice
        For Each leg In _optionLegs
         _optionLegBuilder.UpdateOptionLeg(leg, calculationDate, stockPrice, _pricingMode)
        Next

        For Each legStock In _stockLegs
            _stockLegBuilder.UpdateStockLeg(legStock, stockPrice, calculationDate, _currentDataItem.LastDateTraded)
        Next
    End Sub


    Private Function GetSymbol() As String
        If _optionLegs.Count > 0 Then
            ' The whole play's stock data is looked up by this one symbol, taken from the first
            ' option leg, or else from the first stock leg.
            Return _optionLegs(0).OptionTrade.Symbol
        ElseIf _stockLegs.Count > 0 Then
            Return _stockLegs(0).StockTrade.Symbol
        Else
            Return ""
        End If
    End Function


    Public ReadOnly Property TotalProfit As Decimal Implements IOptionPlays.TotalProfit
        Get
            ' Long legs gain when the current price rises above the start price, and short legs
            ' gain when it falls. Example: short 100 shares of an option started at 2.00, now at
            ' 1.25, gives +75.
            Dim netProfit As Decimal = 0
            ' Get the net profit of the option legs associated with this option plays
            netProfit += (From x In _optionLegs Select If(Not x.OptionTrade.IsShort, (x.CurrentPremium - x.OptionTrade.StartPremium) * x.OptionTrade.Shares, (x.OptionTrade.StartPremium - x.CurrentPremium) * x.OptionTrade.Shares)).Sum()
            ' Get the net profit of the stock purchase legs as well
            netProfit += (From x In _stockLegs Select If(Not x.StockTrade.IsShort, (x.CurrentPrice - x.StockTrade.Price) * x.StockTrade.Shares, (x.StockTrade.Price - x.CurrentPrice) * x.StockTrade.Shares)).Sum()
            Return netProfit
        End Get
    End Property

    Public ReadOnly Property NumOptionTrades() As Integer Implements IOptionPlays.NumOptionTrades
        Get
            Return _optionLegs.Count
        End Get
    End Property

    Public ReadOnly Property NumStockTrades() As Integer Implements IOptionPlays.NumStockTrades
        Get
            Return _stockLegs.Count
        End Get
    End Property

    ''' <summary>
    ''' Builds off of this instance to create a DataSet describing the trade
    ''' </summary>
    Public Function BuildCustomerTradeDS(ByVal p_strTradeName As String, _
            ByVal p_strDescription As String, ByVal p_intOwnerID As Integer) As DataSet Implements IOptionPlays.BuildCustomerTradeDS
        Dim dsCustomerTrade, tempData As DataSet
        Dim tblCustomerTrade As DataTable
        Dim rowCustomerTrade As DataRow

        Try
            dsCustomerTrade = New DataSet

            ' Build Option Trades Table

            tempData = dsCustomerTrade
            ' tempData refers to the same DataSet as dsCustomerTrade, so tables added through it
            ' are part of the returned set.
            tempData.Tables.Add("OptionTrades")
            tblCustomerTrade = tempData.Tables("OptionTrades")
            tblCustomerTrade.Columns.Add("StrikePrice")
            tblCustomerTrade.Columns.Add("StockPrice")
            ' ExpireDate and TradeDate are stored as OLE Automation date numbers. Columns added
            ' without a type default to String.
            tblCustomerTrade.Columns.Add("ExpireDate", GetType(Double))
            tblCustomerTrade.Columns.Add("NumContracts")
            tblCustomerTrade.Columns.Add("TradeDate", GetType(Double))
            tblCustomerTrade.Columns.Add("Volatility")
            tblCustomerTrade.Columns.Add("ImpliedVolatility")
            tblCustomerTrade.Columns.Add("Symbol")
            tblCustomerTrade.Columns.Add("Call_Put")
            tblCustomerTrade.Columns.Add("Buy_Sell")
            tblCustomerTrade.Columns.Add("PurchasePrice")
            tblCustomerTrade.Columns.Add("Locked")

            ' Add each option leg to this table
            For Each otleg As OptionLeg In _optionLegs
                rowCustomerTrade = tblCustomerTrade.NewRow()
                tblCustomerTrade.Rows.Add(rowCustomerTrade)
                ' Format "N2" uses the current culture, so 1234.5 becomes "1,234.50" under en-US,
                ' with a group separator.
                rowCustomerTrade("StrikePrice") = Format(otleg.OptionTrade.StrikePrice, "N2")
                rowCustomerTrade("StockPrice") = Format(otleg.CurrentStockPrice, "N2")
                rowCustomerTrade("ExpireDate") = otleg.OptionTrade.ExpirationDate.ToOADate()
                rowCustomerTrade("NumContracts") = otleg.OptionTrade.Contracts
                rowCustomerTrade("TradeDate") = otleg.OptionTrade.TradeDate.ToOADate()
                rowCustomerTrade("Volatility") = otleg.HistoricalVolatility
                rowCustomerTrade("ImpliedVolatility") = otleg.ImpliedVolatility
                rowCustomerTrade("Symbol") = otleg.OptionTrade.Symbol
                ' Call/put and short/long are stored as the integer values of these enums.
                rowCustomerTrade("Call_Put") = CInt(IIf(otleg.OptionTrade.OptionKind = OptionKind.Call, OptionTypes.OA_Call_Option, OptionTypes.OA_Put_Option))
                rowCustomerTrade("Buy_Sell") = CInt(IIf(otleg.OptionTrade.IsShort, TradeTypes.OA_Short_Trade, TradeTypes.OA_Long_Trade))
                rowCustomerTrade("PurchasePrice") = otleg.OptionTrade.StartPremium
                rowCustomerTrade("Locked") = True
            Next
            ' ============================

            ' Build Stock Trades Table
            tempData.Tables.Add("StockTrades")
            tblCustomerTrade = tempData.Tables("StockTrades")
            tblCustomerTrade.Columns.Add("Price")
            tblCustomerTrade.Columns.Add("Quantity")
            tblCustomerTrade.Columns.Add("TradeDate", GetType(Double))
            tblCustomerTrade.Columns.Add("Symbol")
            tblCustomerTrade.Columns.Add("Buy_Sell")

            ' Add each stock leg to this table
            For Each stleg As StockLeg In _stockLegs
                rowCustomerTrade = tblCustomerTrade.NewRow()
                tblCustomerTrade.Rows.Add(rowCustomerTrade)
                rowCustomerTrade("Price") = Format(stleg.StockTrade.Price, "N2")
                ' Convert.ToInt32 rounds fractional shares to the nearest even number and throws
                ' on overflow, which the Catch turns into Nothing.
                rowCustomerTrade("Quantity") = Convert.ToInt32(stleg.StockTrade.Shares)
                rowCustomerTrade("TradeDate") = stleg.StockTrade.TradeDate.ToOADate()
                rowCustomerTrade("Symbol") = Trim(stleg.StockTrade.Symbol)
                rowCustomerTrade("Buy_Sell") = CInt(IIf(stleg.StockTrade.IsShort, TradeTypes.OA_Short_Trade, TradeTypes.OA_Long_Trade))
            Next
            ' ============================

            ' Build the table containing the information about this trade
            tempData.Tables.Add("TradeInfo")
            Dim tblCustomerInfo As DataTable
            tblCustomerInfo = tempData.Tables("TradeInfo")
            tblCustomerInfo.Columns.Add("TradeName")
            tblCustomerInfo.Columns.Add("OwnerID")
            tblCustomerInfo.Columns.Add("Description")

            ' Create a row and add it to the table
            Dim rowCustomerInfo As DataRow
            rowCustomerInfo = tblCustomerInfo.NewRow()
            tblCustomerInfo.Rows.Add(rowCustomerInfo)
            ' =======================================

            ' =====================
            ' Add the information about this trade
            With rowCustomerInfo
                .Item("TradeName") = p_strTradeName
                .Item("Description") = p_strDescription
                .Item("OwnerID") = p_intOwnerID
            End With
            ' =====================

            Return dsCustomerTrade
        Catch ex As Exception
            ' Callers receive Nothing on any failure and must check for it.
            HandleError(ex, True)
            Return Nothing
        End Try
    End Function


    Public Function Copy() As clsOptionPlays Implements IOptionPlays.Copy
        Dim stockLegCopies As New List(Of StockLeg)
        For Each stLeg In _stockLegs
            ' The copy holds the Clone() results rather than the original leg references, so
            ' updating the copy updates the clones.
            stockLegCopies.Add(DirectCast(stLeg.Clone(), StockLeg))
        Next


        Dim optionLegCopies As New List(Of OptionLeg)
        For Each optLeg In _optionLegs
            optionLegCopies.Add(DirectCast(optLeg.Clone(), OptionLeg))
        Next
        ' The copy uses the short constructor, so it gets default builders and the repository
        ' instance, not this play's injected ones.
        Return New clsOptionPlays(optionLegCopies, stockLegCopies, _pricingMode)
    End Function

    ''' <summary>
    ''' Returns the total margin that's needed to put this play on.
    ''' </summary>
    Public ReadOnly Property TotalMargin As Decimal Implements IOptionPlays.TotalMargin
        Get
            Try
                Dim temp As Decimal
                ' Naked Positions
                Select Case NumOptionTrades + NumStockTrades
                    ' Only a play with exactly one stock leg and no options uses the stock trade's
                    ' own Margin. A single option, several legs, or an empty play (which yields 0)
                    ' go through CalcMargin.
                    Case 1

                        ' On a naked short stock position, the margin is 50% of (stock price * # shares) or 2000, which ever is
                        ' greater.

                        If NumStockTrades > 0 Then
                            temp = (From x In _stockLegs Select x.StockTrade.Margin).Sum()
                        Else
                            temp = CalcMargin()
                        End If

                    Case Else
                        temp = CalcMargin()
                End Select
                Return temp
            Catch ex As Exception
                ' The error is handled without rethrowing, and a fixed negative value is returned
                ' in place of a margin.
                HandleError(ex, False)
                Return -0.911D
            End Try
        End Get
    End Property


    Public ReadOnly Property PricingMode As OptionPricingMode Implements IOptionPlays.PricingMode
        Get
            Return _pricingMode
        End Get
    End Property


    ''' <summary>
    ''' Works from purchase-time prices and start premiums only, so the margin does not change when
    ''' UpdateLegs moves the current price or date.
    ''' </summary>
    Private Function CalcMargin() As Decimal
        Dim Shorts As Integer
        Dim Longs As Integer
        Dim margin As Decimal
        Dim SAAP As Decimal = 0
        Dim STransM As Decimal
        Dim PTransM As Decimal
        Dim TransM As Decimal
        Dim naked As Decimal
        Dim minP As Decimal
        Dim uncovered As Decimal
        Dim excess As Integer

        Dim lStockPrice As Decimal

        Shorts = 0
        Longs = 0
        margin = 0
        SAAP = 0
        STransM = 0
        PTransM = 0
        TransM = 0
        naked = 0
        minP = 0
        uncovered = 0
        excess = 0

        For Each leg In _optionLegs
            lStockPrice = leg.OptionTrade.StockPriceAtPurchase
            If Not leg.OptionTrade.IsShort Then
                ' CInt raises OverflowException for share counts beyond the Int32 range.
                ' TotalMargin catches it.
                Longs += CInt(leg.OptionTrade.Shares)
            Else
                Shorts += CInt(leg.OptionTrade.Shares)
                PTransM += leg.OptionTrade.StartPremium * leg.OptionTrade.Shares
            End If

            TransM += (leg.OptionTrade.StartPremium * leg.OptionTrade.Shares)
        Next


        For Each legStock In _stockLegs
            ' After both loops, lStockPrice holds the price of the last stock leg, or else the
            ' purchase stock price of the last option leg. Only that one price feeds the formulas
            ' below.
            lStockPrice = legStock.StockTrade.Price

            If Not legStock.StockTrade.IsShort Then
                Longs += CInt(legStock.StockTrade.Shares)
            Else
                Shorts += CInt(legStock.StockTrade.Shares)
                ' CInt rounds the short stock proceeds to a whole number using banker's rounding,
                ' e.g. 1234.5 becomes 1234.
                PTransM += CInt(legStock.StockTrade.Price * legStock.StockTrade.Shares)
            End If

            ' Every stock leg, long or short, adds half its value at the trade price. For example,
            ' 100 shares at 40 add 2000.
            STransM += (lStockPrice * legStock.StockTrade.Shares) * 0.5D
        Next

        ' Excess is counted in shares, not contracts. It can be negative when longs outnumber
        ' shorts, which shrinks or flips the terms before Math.Abs.
        excess = Shorts - Longs

        If excess > 0 Or PTransM > 0 Then
            ' Three candidate margins are built from the same short proceeds (PTransM) and the
            ' largest wins, with STransM added on top. Example: one short call on 100 shares,
            ' premium 2, strike 55, stock 50: PTransM 200, excess 100, out-of-the-money 5, so minP
            ' = |200 + 1000 - 500| = 700, uncovered = |200 + 500| = 700, naked = |200 + 250| =
            ' 450, and 700 is returned.
            naked = GetGreatestOutOfTheMoney() * excess
            minP = Math.Abs(CDec(CDbl(PTransM) + CDbl(lStockPrice) * 0.2 * excess - CDbl(naked)))
            uncovered = Math.Abs(CDec(CDbl(PTransM) + CDbl(lStockPrice) * 0.1 * excess))
            ' Excess / 100 is floating-point division in VB, so this adds 2.50 per uncovered
            ' share, e.g. 375 for an excess of 150.
            naked = Math.Abs(CDec(CDbl(PTransM) + 250 * (excess / 100)))

            If minP >= uncovered And minP >= naked Then
                minP += STransM
                Return minP
            ElseIf uncovered >= minP And uncovered >= naked Then
                uncovered += STransM
                Return uncovered
            ElseIf naked >= minP And naked >= uncovered Then
                naked += STransM
                Return naked
            Else
            End If
        Else : margin = STransM
            Return margin
        End If

    End Function


    Private Function GetGreatestOutOfTheMoney() As Decimal
        If _optionLegs.Count > 0 Then
            ' Calls measure strike minus stock, puts measure stock minus strike, both at purchase.
            ' The result is negative when every leg is in the money, and that raises minP above.
            ' Example: a call with strike 55 and stock 50 gives 5.
            Return (From x In _optionLegs Select If(x.OptionTrade.OptionKind = OptionKind.Call, x.OptionTrade.StrikePrice - x.OptionTrade.StockPriceAtPurchase, x.OptionTrade.StockPriceAtPurchase - x.OptionTrade.StrikePrice)).Max()
        Else : Return 0
        End If
    End Function


End Class
