Public Class TrialTypeChooser
  Implements ITrialTypeChooser

  Private Const REALTIME_ACCESSLEVEL As Integer = 4
  Private Const INTRADAY_ACCESSLEVEL As Integer = 5
  Private Const ONLINE_ACCESSLEVEL As Integer = 2
  Private Const EXPRESS_ACCESSLEVEL As Integer = 1
  Private Const DOWNLOAD_ACCESSLEVEL As Integer = 3

  Private _marketAccessTrials As IEnumerable(Of MarketAccessTrial)
  Private _accessMethodIds As List(Of Integer) = {REALTIME_ACCESSLEVEL, INTRADAY_ACCESSLEVEL, ONLINE_ACCESSLEVEL, EXPRESS_ACCESSLEVEL, DOWNLOAD_ACCESSLEVEL}.ToList()

  Public Sub New(ByVal marketAccessTrials As IEnumerable(Of MarketAccessTrial))
    _marketAccessTrials = marketAccessTrials
  End Sub

  <Obsolete("Where possible, please adapt the MarketAccessTrials into an IEnumerable(Of MarketAccessTrial) and use that constructor")>
  Public Sub New(ByVal catalog As CustCatalog)
    Dim adapter As DatasetAdapters.CustCatalogDatasetAdapter
    adapter = New DatasetAdapters.CustCatalogDatasetAdapter(catalog)
    _marketAccessTrials = adapter.GetMarketAccessTrials()
  End Sub

  Public Function GetDataMarketIds(ByVal productTypeId As Integer) As IEnumerable(Of Integer) Implements ITrialTypeChooser.GetDataMarketIds
    Return (From t In _marketAccessTrials
            Where t.TrialProductTypeId = productTypeId
            Select t.MarketId
            Distinct).ToList()
  End Function

  Public Function GetTrialTypeId(ByVal primaryDataMarketId As Integer, ByVal secondaryDataMarketId As Integer, ByVal primaryAccessLevelId As Integer, ByVal secondaryAccesslevelId As Integer) As Integer Implements ITrialTypeChooser.GetTrialTypeId
    Dim marketOrder As List(Of Integer) = {primaryDataMarketId, secondaryDataMarketId}.ToList()
    Dim trialTypeIds As List(Of Integer)

    trialTypeIds = (From primary In _marketAccessTrials
                    Join secondary In _marketAccessTrials On primary.TrialProductTypeId Equals secondary.TrialProductTypeId
                    Where primary.MarketId <> secondary.MarketId And
                          primary.MarketId = primaryDataMarketId And
                          secondary.MarketId = secondaryDataMarketId And
                          Not (From o In _marketAccessTrials
                               Where o.MarketId <> primaryDataMarketId And o.MarketId <> secondaryDataMarketId Or
                                     o.MarketId = primaryDataMarketId And _accessMethodIds.IndexOf(o.AccessMethodId) < _accessMethodIds.IndexOf(primaryAccessLevelId) Or
                                     o.MarketId = secondaryDataMarketId And _accessMethodIds.IndexOf(o.AccessMethodId) < _accessMethodIds.IndexOf(secondaryAccesslevelId)
                               Select o.TrialProductTypeId).Contains(primary.TrialProductTypeId) And
                          _accessMethodIds.IndexOf(primary.AccessMethodId) >= _accessMethodIds.IndexOf(primaryAccessLevelId) And
                          _accessMethodIds.IndexOf(secondary.AccessMethodId) >= _accessMethodIds.IndexOf(secondaryAccesslevelId) And
                          ((primary.PrimaryAccessRight And _accessMethodIds.IndexOf(primary.AccessMethodId) <= _accessMethodIds.IndexOf(secondary.AccessMethodId)) OrElse
                           (secondary.PrimaryAccessRight And _accessMethodIds.IndexOf(primary.AccessMethodId) > _accessMethodIds.IndexOf(secondary.AccessMethodId)))
                    Order By marketOrder.IndexOf(primary.MarketId),
                             _accessMethodIds.IndexOf(primary.AccessMethodId),
                             secondary.MarketId Descending,
                             _accessMethodIds.IndexOf(secondary.AccessMethodId),
                             primary.TrialProductTypeId Descending
                    Select primary.TrialProductTypeId
                    Distinct).ToList()

    If trialTypeIds.Count = 0 Then
      Throw New ProductTypeNotFoundException(String.Format("Could not find product with primary market: {0}, secondary market {1}, primary access {2}, secondary access {3}", primaryDataMarketId, secondaryDataMarketId, primaryAccessLevelId, secondaryAccesslevelId))
    End If
    Return trialTypeIds.First()
  End Function

  Public Function GetTrialTypeId(ByVal primaryDataMarketId As Integer, ByVal secondarydataMarketId As Integer, ByVal primaryAccessLevelId As Integer) As Integer Implements ITrialTypeChooser.GetTrialTypeId
    Dim secondaryAccessLevelId As Integer
    Select Case primaryAccessLevelId
      Case REALTIME_ACCESSLEVEL
        secondaryAccessLevelId = INTRADAY_ACCESSLEVEL
      Case ONLINE_ACCESSLEVEL, INTRADAY_ACCESSLEVEL
        secondaryAccessLevelId = ONLINE_ACCESSLEVEL
      Case EXPRESS_ACCESSLEVEL
        secondaryAccessLevelId = EXPRESS_ACCESSLEVEL
    End Select
    Return GetTrialTypeId(primaryDataMarketId, secondarydataMarketId, primaryAccessLevelId, secondaryAccessLevelId)
  End Function

  Public Function GetTrialTypeId(ByVal primaryDataMarketId As Integer, ByVal accessLevelId As Integer) As Integer Implements ITrialTypeChooser.GetTrialTypeId
    Dim trialTypeIds As List(Of Integer) = (From primary In _marketAccessTrials
                                            Where Not (From o In _marketAccessTrials
                                                       Where o.MarketId <> primaryDataMarketId Or _accessMethodIds.IndexOf(o.AccessMethodId) < _accessMethodIds.IndexOf(accessLevelId)
                                                       Select o.TrialProductTypeId).Contains(primary.TrialProductTypeId) And
                                                  _accessMethodIds.IndexOf(primary.AccessMethodId) >= _accessMethodIds.IndexOf(accessLevelId) And
                                                  primary.PrimaryAccessRight
                                            Order By primary.MarketId Descending,
                                                     _accessMethodIds.IndexOf(primary.AccessMethodId),
                                                     primary.TrialProductTypeId Descending
                                            Select primary.TrialProductTypeId).ToList()
    If trialTypeIds.Count = 0 Then Throw New ProductTypeNotFoundException(String.Format("Could not find product with primary market: {0},  primary access {1}", primaryDataMarketId, accessLevelId))
    Return trialTypeIds.First()
  End Function
End Class
