' QuickTest contract that returns historical and close data tables for items at a MarketTime.
Imports System.Collections.ObjectModel

Public Interface iQuickTestBus

    Function GetHistData(items As Collection(Of iItem), time As MarketTime, itemType As ItemTypes) As DataTable
    Function GetCloseData(items As Collection(Of iItem), time As MarketTime, itemType As ItemTypes) As DataTable

End Interface
