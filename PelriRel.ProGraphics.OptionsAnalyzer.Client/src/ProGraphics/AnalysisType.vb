Namespace Global.PelriRel.ProGraphics

    ''' <summary>
    ''' How the figures of a leg, or of a whole analysis, came about. The pricing factories set the
    ''' leg values; AnalysisWarningBuilder takes the highest value among the legs, so the members
    ''' are ordered from "nothing to tell" up to the strongest warning. TradeDate and AdjustedData
    ''' are other names of Adjusted (a quote below its intrinsic value, raised to it); Hypothetical
    ''' and TheoreticalHypothetical are other names of Theoretical (beyond the latest data).
    ''' The last group names the ways a trade was picked and never comes out of pricing.
    ''' </summary>
    Public Enum AnalysisType
        Identicle = 0
        Expiration = 1
        TheoreticalExpiration = 2
        Adjusted = 3
        TradeDate = Adjusted
        AdjustedData = Adjusted
        Theoretical = 4
        Hypothetical = Theoretical
        TheoreticalHypothetical = Theoretical
        StockHasNoData = 5

        Bounce = 10
        Breakout = 11
        Custom = 12
        StockOption = 13
        OptionsList = 14
        BounceTarget = 15
    End Enum

End Namespace
