Imports PelriRel.ProGraphics.Options

''' <summary>
''' Provides methods to create and update stock legs (see Options Bus).
''' </summary>
Public Interface IStockLegBuilder
    Function BuildStockLeg(trade As StockTrade, currentPrice As Decimal, currentDate As Date, lastDateTraded As Date) As StockLeg
    ''' <summary>
    ''' Same inputs as BuildStockLeg, but changes the leg passed in instead of returning a new
    ''' one.
    ''' </summary>
    Sub UpdateStockLeg(leg As StockLeg, currentPrice As Decimal, currentDate As Date, lastTradedDate As Date)
End Interface
