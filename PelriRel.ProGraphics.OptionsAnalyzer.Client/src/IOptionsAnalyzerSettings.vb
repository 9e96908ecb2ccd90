' Contract for the analyzer's user settings: update notices, region and format culture, chart
' quality, live-data and dividend switches, graph price range and increment, and default stock
' price, volatility, T-bill rate and dividend yield. SaveSettings and LoadSettings are the calls
' that persist and restore them, while Version and the link and format properties are read-only.
Imports PelriRel.ProGraphics.FormatProviders

Public Interface IOptionsAnalyzerSettings
    Property ShowProbabilityLines As Boolean
    ReadOnly Property Version As String
    Property UpdateMessage As String
    Property UpdateURL As String
    Property ForceUpdate As Boolean
    Property SelectedRegion As RegionCode
    Property OldCountryCode As Integer
    Property LastUpdateID As Integer
    Property ChartQuality As OptionsAnalyzerChartQualityKinds
    Property LiveData As Boolean
    Property LastTradeGroupSelected As Short
    Property GraphPriceIncrement As Decimal
    Property GraphMaxPrice As Decimal
    Property GraphMinPrice As Decimal
    Property UseDividends As Boolean
    Property DefaultStockPrice As Decimal
    Property DefaultVolatility As Decimal
    Property DefaultTBill As Decimal
    Property DefaultDividendYield As Decimal
    Property ShowAdjustedDataMarksOnGraph As Boolean
    Property HasMarketDataNews As Boolean
    Sub SaveSettings()
    Sub LoadSettings()
    ReadOnly Property YahooLink As String
    ReadOnly Property YahooLinkStock As String
    ReadOnly Property CustomFormatProvider As ICustomFormatProvider
    ReadOnly Property ProductRegionCulture As ProductRegionCulture
End Interface
