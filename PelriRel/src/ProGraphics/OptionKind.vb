Namespace ProGraphics.Options

    ''' <summary>The two kinds of listed option.</summary>
    Public Enum OptionKind
        [Call] = 0
        Put = 1
    End Enum

    ''' <summary>
    ''' Where an option price came from: Current is a quote of the day, Storm a quote that is
    ''' always taken as the market premium, Attuned a price worked out by the model.
    ''' </summary>
    Public Enum PricingSource
        Attuned = 0
        Current = 1
        Storm = 2
    End Enum

End Namespace
