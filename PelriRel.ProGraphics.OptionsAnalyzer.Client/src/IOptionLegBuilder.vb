' Contract that turns an option trade into a leg for an analysis date and pricing mode, optionally
' at a given stock price, and updates an existing leg for a new date, price and mode.
Imports PelriRel.ProGraphics
Imports PelriRel.ProGraphics.Options
Public Interface IOptionLegBuilder
    Function BuildOptionLeg (trade As OptionTrade, analysisDate As DateTime, pricingMode As OptionPricingMode) As OptionLeg
    Function BuildOptionLeg (trade As OptionTrade, analysisDate As DateTime, analysisStockPrice As Decimal, pricingMode As OptionPricingMode) As OptionLeg
    Sub UpdateOptionLeg(optionLeg As OptionLeg, analysisDate As DateTime, analysisStockPrice As Decimal, pricingMode As OptionPricingMode)
 End Interface
