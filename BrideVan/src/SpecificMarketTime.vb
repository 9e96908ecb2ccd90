''' <summary>
''' Builds a Specific MarketTime from Eastern values. The time and the trading date both pass
''' through cEasternTimeZoneConverter.GetLocalTimeDate, the minute id is zero, and every flag except
''' the optional close flag is False.
''' </summary>
Public Class SpecificMarketTime
    Inherits MarketTime

#Region "Constructors"


    Public Sub New(closestTimeId As Integer, easternTradingTime As DateTime, tradingDate As DateTime)
        Me.New(closestTimeId, easternTradingTime, tradingDate, False)
    End Sub

    Public Sub New(closestTimeId As Integer, easternTradingTime As DateTime, tradingDate As DateTime, isMarketClose As Boolean)
        MyBase.New(closestTimeId, 0, cEasternTimeZoneConverter.GetLocalTimeDate(easternTradingTime), cEasternTimeZoneConverter.GetLocalTimeDate(tradingDate), False, isMarketClose, False, False, False, Global.BrideVan.MarketTimeType.Specific)
    End Sub

#End Region

End Class
