' Contract for browsing an option chain: expiration dates, overall or per option kind; strikes for
' one date; and one option, picked either by months and strikes out from a base date or by exact
' expiration and strike.
Imports PelriRel.ProGraphics.Options

Public Interface IOptionChain
    Function GetExpirationDates() As IEnumerable(Of Date)
    Function GetExpirationDates(ByVal optionKind As OptionKind) As IEnumerable(Of Date)
    Function GetStrikePrices(expirationDate As Date, ByVal optionKind As OptionKind) As IEnumerable(Of Decimal)
    Function GetOption(ByVal optionKind As OptionKind, ByVal monthsOut As Integer, ByVal strikesOut As Integer, ByVal baseDate As Date) As StockOption
    Function GetOption(ByVal optionKind As OptionKind, expirationDate As Date, strikePrice As Decimal) As StockOption
    ReadOnly Property PricingMode As OptionPricingMode


End Interface
