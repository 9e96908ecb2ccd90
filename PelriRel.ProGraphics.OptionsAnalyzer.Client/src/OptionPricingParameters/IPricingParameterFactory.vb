' Supplies the PricingParameter that OptionLegBuilder uses to price and fill in an option leg.
Imports PelriRel.Lib.Options

Namespace OptionPricingParameters
    Public Interface IPricingParameterFactory
        Function GetPricingParameter(optionLeg As ProGraphics.Options.OptionLeg, analysisDate As Date, analysisStockPrice As Decimal, pricingMode As OptionPricingMode) As PricingParameter

    End Interface

End Namespace
