' Gidget layout contract that reads a user's dsGidgetLayout by version string. It writes home page
' and dashboard layout tables, passed ByRef so implementations may replace them.
Imports GidgetDatasetType = BrideVan.dsGidgetLayout

Public Interface iGidgetBus

    Function GetGidgetData(ByVal p_UserID As Integer, version As String) As GidgetDatasetType
    Sub UpdateHomePageLayout(ByRef p_dtHomePageLayoutChanges As GidgetDatasetType.HomePageLayoutDataTable, ByRef p_dtHomePageLayoutItemChanges As GidgetDatasetType.HomePageLayoutItemDataTable)
    Sub UpdateDashboardLayout(ByRef p_dtDashboardLayoutChanges As GidgetDatasetType.DashboardLayoutDataTable, ByRef p_dtDashboardLayoutItemChanges As GidgetDatasetType.DashboardLayoutItemDataTable)

End Interface
