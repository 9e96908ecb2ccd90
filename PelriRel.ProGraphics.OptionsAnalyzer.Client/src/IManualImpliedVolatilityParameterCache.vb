' Contract for a store of manually entered implied-volatility inputs; Add records a premium and
' stock price, and lookup and removal use the same trade date and option leg pair.
Imports System
Imports PelriRel.ProGraphics.Options


Public Interface IManualImpliedVolatilityParameterCache
    Sub Add(ByVal tradeDate As DateTime, optionLeg As OptionLeg,
            optionPremium As Decimal, stockPrice As Decimal)

    Sub Clear()

    Function GetManualImpliedVolatilityParameterIfThere(
            ByVal tradeDate As DateTime, 
             optionLeg As OptionLeg) _
                As ManualImpliedVolatilityParameter
    Sub Remove(ByVal tradeDate As DateTime, optionLeg As OptionLeg)
End Interface
