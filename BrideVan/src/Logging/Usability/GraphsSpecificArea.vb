' Enumerates graph-load events; members take implicit values 0 to 6 in declared order.
Namespace Logging.Usability
Public Enum GraphsSpecificArea
    StockGraphLoaded
    IndustryGraphLoaded
    SectorGraphLoaded
    PerformanceGraphLoaded
    MarketClimateGraphLoaded
    MarketTimingGraphLoaded
    WatchlistGraphLoaded
End Enum
End Namespace
