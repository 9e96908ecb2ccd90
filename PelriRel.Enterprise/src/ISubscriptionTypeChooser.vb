' Contract mapping a primary data market, access level and product kinds to a subscription product
' type id.
Imports Entities

Public Interface ISubscriptionTypeChooser
    Function GetSubscriptionProductTypeId(ByVal primaryDataMarketId As Integer, _
                                          primaryAccessLevelId As Integer,
                                          marketAccessProductKinds As MarketAccessProductKinds) As Integer
End Interface
