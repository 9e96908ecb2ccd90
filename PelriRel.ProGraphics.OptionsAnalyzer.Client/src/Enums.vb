''' <summary>
''' Fixed choices shared across the analyzer: chart rendering quality, which Greek or graph to draw,
''' where option prices come from, and trade and option sides.
''' </summary>
Public Enum OptionsAnalyzerChartQualityKinds
    HighSpeed
    HighQuality
    AntiAlias
End Enum

Public Enum GreekType
    Delta
    Theta
    Gamma
    Rho
    Vega
End Enum

Public Enum GraphType
    ProfitLossGraph
    DeltaGraph
    GammaGraph
    RhoGraph
    ThetaGraph
    VegaGraph
    HistoricalProfitLossGraph
    VolatilityGraph
    TimeDecayGraph
    ProbabiltyGraph
End Enum

Public Enum OptionPricingMode
    ''' <summary>
    ''' None is zero, so an unset field or variable of this type reads as None.
    ''' </summary>
    None = 0
    Actual = 1
    Theoretical = 2
    Hypothetical = 3
End Enum

Public Enum TradeTypes
    OA_Long_Trade = 0
    OA_Short_Trade = -1
End Enum

Public Enum OptionTypes
    OA_Call_Option = 0
    OA_Put_Option = -1
End Enum
