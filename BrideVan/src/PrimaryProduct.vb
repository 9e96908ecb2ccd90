' Holds the primary product a client can use, set once through the constructor: region, tier, data
' feed type, trial flag and expiration, plus a mobile feed type derived from feed and region.
Imports PelriRel

''' <summary>
''' Class that models the Primary Product a client has access to (ex. US2000 or All Access, etc.) 
''' </summary>
Public Class PrimaryProduct

#Region "Properties"
    Public ReadOnly Property RegionId As RegionCode
    Public ReadOnly Property ProductTier As ProductTier
    Public ReadOnly Property DataFeedType As ProgramDataFeedType
    Public ReadOnly Property DataFeedTypeMobile As ProgramDataFeedType
        Get
            ' Delayed feeds in Canada or the UK are reported as Intraday for mobile; a Delayed
            ' feed in any other region, or any non-Delayed feed, passes through unchanged.
            Return If(DataFeedType = ProgramDataFeedType.Delayed AndAlso (_regionId = RegionCode.Canada OrElse _regionId = RegionCode.UK), _
                      ProgramDataFeedType.Intraday, _
                      DataFeedType)
        End Get
    End Property
    Public ReadOnly Property IsTrial As Boolean?
    Public ReadOnly Property Expiration As DateTime?
#End Region

#Region "Constructors"
    Public Sub New(regionId As RegionCode, productTier As ProductTier, dataFeedType As ProgramDataFeedType, Optional isTrial As Boolean? = False, Optional expiration As DateTime? = Nothing)
        _regionId = regionId
        _productTier = productTier
        _dataFeedType = dataFeedType
        _expiration = expiration
        _isTrial = isTrial
    End Sub

#End Region

End Class
