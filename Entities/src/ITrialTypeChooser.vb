''' <summary>
''' Gives a trial type id from data market and access level ids. Its overloads cover one market, two
''' markets with one level, or two markets with one level each. GetDataMarketIds lists market ids
''' for a product type.
''' </summary>
Public Interface ITrialTypeChooser
    Function GetTrialTypeId(ByVal primaryDataMarketId As Integer, ByVal accessLevelId As Integer) As Integer
    Function GetTrialTypeId(ByVal primaryDataMarketId As Integer, ByVal secondarydataMarketId As Integer, ByVal primaryAccessLevelId As Integer) As Integer
    Function GetTrialTypeId(ByVal primaryDataMarketId As Integer, ByVal secondaryDataMarketId As Integer, ByVal primaryAccessLevelId As Integer, ByVal secondaryAccessLevelId As Integer) As Integer

    Function GetDataMarketIds(ByVal productTypeId As Integer) As IEnumerable(Of Integer)

End Interface
