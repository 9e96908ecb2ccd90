' Contract that resolves an option trade to its stock option as of a pricing date.
Imports PelriRel.ProGraphics
Imports PelriRel.ProGraphics.Options

Public Interface IStockOptionRepository
    Function GetStockOption(trade As OptionTrade, pricingDate As DateTime) As StockOption
End Interface
