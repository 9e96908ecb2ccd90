' Market trend contract covering advance-decline and trend data in latest, cached-by-minute,
' cached-closed-by-time and historical-range forms. It also returns market calls as a DataSet and
' direction text as strings. GetHistoricalTrendData returns a Collection, while its cached
' counterpart returns a List.
Imports System.Collections.ObjectModel

Public Interface iMarketTrendBus

    Function GetLatestAdvanceDeclineData() As cAdvanceDeclineData
    Function GetCachedClosedAdvanceDeclineData(timeId As Integer) As cAdvanceDeclineData
    Function GetCachedLatestAdvanceDeclineData(minuteId As Integer) As cAdvanceDeclineData

    Function GetLatestMarketTrendData() As MarketTrendData
    Function GetCachedLatestMarketTrendData(minuteId As Integer) As MarketTrendData

    Function GetHistoricalTrendData(startTimeId As Integer, endTimeId As Integer) As Collection(Of MarketTrendData)
    Function GetCachedCurrentTrendData(startTimeId As Integer, endTimeId As Integer) As MarketTrendData
    Function GetCachedHistoricalTrendData(startTimeId As Integer, endTimeId As Integer) As List(Of MarketTrendData)
    Function GetMarketCalls() As DataSet
    Function GetDirectionText() As List(Of String)

End Interface
