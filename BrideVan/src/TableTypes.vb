''' <summary>
''' Table kinds, from Stocks at 0 through MarketTiming at 7.
''' </summary>
Public Enum TableTypes
    Stocks
    Industries
    Sectors
    Portfolios
    PortfolioHoldings
    BSAnnualRR
    QuickTest
    MarketTiming
End Enum
