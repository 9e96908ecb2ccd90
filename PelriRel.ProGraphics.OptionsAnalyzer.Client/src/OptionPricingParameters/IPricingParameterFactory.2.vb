' Contract that builds the pricing parameter for an option leg from the analysis date, stock price
' and pricing mode.
Imports PelriRel.ProGraphics.Options

Namespace OptionPricingParameters
    Public Interface IPricingParameterFactory
        Function GetPricingParameter(optionLeg As OptionLeg, analysisDate As DateTime, analysisStockPrice As Decimal, pricingMode As OptionPricingMode) As PricingParameter
    End Interface
End Namespace
