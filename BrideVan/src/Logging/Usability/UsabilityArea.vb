' Enumerates usability events: tab selections, opened tools, graph loads, viewer selections,
' tutorial and guided-tour steps, trade actions and derby openings. No member has an explicit
' value, so each takes its declared position counting from 0, and the list runs from 0 to 99.
Namespace Logging.Usability
Public Enum UsabilityArea
    ''' <summary>
    ''' SelectedWelcomeTab is 0. Inserting or reordering a member renumbers every member after it,
    ''' while appending at the end leaves existing values unchanged.
    ''' </summary>
    SelectedWelcomeTab
    SelectedHomePageTab
    SelectedTimingTab
    SelectedViewersTab
    SelectedGraphsTab
    SelectedUnisearchTab
    SelectedBackTesterTab
    SelectedPortfoliosTab
    SelectedViewsTab
    SelectedWatchdogTab
    SelectedDerbyTab
    SelectedTrainingTab
    OpenedCustomFieldBuilder
    OpenedStockAnalysis
    OpenedDividendViewer
    OpenedOptionsAnalyzer
    OpenedOptionsPricingModel
    ChangedExtendedHours
    OpenedApplicationSettings
    ''' <summary>
    ''' LoadedStockGraph is 19, and the graph-load members run from 19 to 25. Their order differs
    ''' from GraphsSpecificArea, so the numbers in the two enums don't line up.
    ''' </summary>
    LoadedStockGraph
    LoadedIndustryGraph
    LoadedSectorGraph
    LoadedMarketTimingGraph
    LoadedMarketClimateGraph
    LoadedPerformanceGraph
    LoadedWatchlistGraph
    WatchedViewsVideo
    SelectedDividendViewer
    SelectedStockViewer
    SelectedIndustryViewer
    SelectedSectorViewer
    SelectedEtfViewer
    SelectedMarketIndexViewer
    SelectedEmptyViewer
    OpenedQuickTest
    RanSearch
    RanBackTest
    OpenedSetPortfolioAutomation
    OpenedEditPortfolioAutomation
    OpenedDataConversionTool
    SelectedOptionsRateOfReturnSearchFilter
    OpenedAlertsWindow
    SelectedWatchlistViewer
    RanManualBackTest
    ''' <summary>
    ''' The tutorial steps run from 44 (Started) to 57 (Summary).
    ''' </summary>
    HowToManageYourStocks_Started
    HowToManageYourStocks_Overview
    HowToManageYourStocks_Basic
    HowToManageYourStocks_Value
    HowToManageYourStocks_CoreIndicators
    HowToManageYourStocks_RV
    HowToManageYourStocks_RS
    HowToManageYourStocks_RT
    HowToManageYourStocks_VST
    HowToManageYourStocks_Stop
    HowToManageYourStocks_REC
    HowToManageYourStocks_HighVST
    HowToManageYourStocks_LowRT
    HowToManageYourStocks_Summary
    ''' <summary>
    ''' Guided-tour steps hold values 58 to 83, so StepN equals 57 + N; for example, Step10 is 67.
    ''' </summary>
    GuidedTour2_Step1
    GuidedTour2_Step2
    GuidedTour2_Step3
    GuidedTour2_Step4
    GuidedTour2_Step5
    GuidedTour2_Step6
    GuidedTour2_Step7
    GuidedTour2_Step8
    GuidedTour2_Step9
    GuidedTour2_Step10
    GuidedTour2_Step11
    GuidedTour2_Step12
    GuidedTour2_Step13
    GuidedTour2_Step14
    GuidedTour2_Step15
    GuidedTour2_Step16
    GuidedTour2_Step17
    GuidedTour2_Step18
    GuidedTour2_Step19
    GuidedTour2_Step20
    GuidedTour2_Step21
    GuidedTour2_Step22
    GuidedTour2_Step23
    GuidedTour2_Step24
    GuidedTour2_Step25
    GuidedTour2_Step26
    TradeNowQuestTrade
    TradeNowOpened
    TradeNowTradePlaced
    TradeNowTradePreviewed
    TradeNowTradeCancelled
    LaunchedHeedColorGuardVideo
    OpenedDtiGraphFromDerby
    GraphedDti
    OpenedTodaysDerby
    OpenedDayTradingDerby
    OpenedBuyAndHoldDerby
    OpenedVaryTheStartDateDerby
    OpenedSlidingWindowDerby
    OpenedJockeyClubThroughDerby
    PrintedGraph
    ''' <summary>
    ''' Last member, value 99.
    ''' </summary>
    TradeNowTradeModified
End Enum
End Namespace
