' Contract for a whole position of option and stock legs, exposing the leg builder, the graph type
' selected for display, leg counts, and summed Greeks, time premium, cost, profit and margin
' alongside the current date, stock data and price. UpdateLegs takes the stock price and date the
' legs are recalculated at, and BuildCustomerTradeDS packs the position into a DataSet under a
' name, description and owner id.
Imports PelriRel.ProGraphics
Imports PelriRel.ProGraphics.Options
Imports System.Collections.Generic
Imports PelriRel.ProGraphics.FormatProviders
Public Interface IOptionPlays
    ReadOnly Property OptionLegs As IEnumerable(Of OptionLeg)
    ReadOnly Property StockLegs As IEnumerable(Of StockLeg)
    ReadOnly Property OptionLegBuilder As IOptionLegBuilder
    Property CurrentGraphType() As GraphType
    ReadOnly Property MinExpireDate() As Date
    ReadOnly Property MaxTradeDate() As Date
    ReadOnly Property TotalDelta() As Decimal
    ReadOnly Property TotalTimePremium() As Decimal
    ReadOnly Property TotalGamma() As Decimal
    ReadOnly Property TotalTheta() As Decimal
    ReadOnly Property TotalVega() As Decimal
    ReadOnly Property TotalRho() As Decimal
    ReadOnly Property TotalCost() As Decimal
    ReadOnly Property CurrentDate() As Date
    ReadOnly Property CurrentStockData() As OptionsAnalyzerStockDataItem
    ReadOnly Property CurrentStockPrice() As Decimal
    ReadOnly Property TotalProfit() As Decimal
    ReadOnly Property NumOptionTrades() As Integer
    ReadOnly Property NumStockTrades() As Integer
    ReadOnly Property TotalMargin() As Decimal
    ReadOnly Property PricingMode As OptionPricingMode

    Function DaysTilExpiration(ByVal currentDate As Date) As Long

    'The stock price was being modified by 1/8 of the increment for delta and gamma calcs.
    '  That 1/8 increment ahs now been eliminated because the calc is now done live.
    Sub UpdateLegs (stockPrice As Decimal, calculationDate As DateTime)
    Function BuildCustomerTradeDS(ByVal p_strTradeName As String, ByVal p_strDescription As String, ByVal p_intOwnerID As Integer) As DataSet
    ''' <summary>
    ''' Returns the concrete clsOptionPlays type, not IOptionPlays, so callers of this contract
    ''' depend on that class.
    ''' </summary>
    Function Copy() As clsOptionPlays
End Interface
