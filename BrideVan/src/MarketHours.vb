' Describes one trading day's session limits as minute ids counted from a trading date, and
' answers where a given minute id falls within that day. The constructor checks that pre-market
' open, market open, market close and post-market close never decrease, then stores them with the
' trading date after it passes through cEasternTimeZoneConverter.GetEasternTimeDate. The
' calculated properties turn a minute id into a DateTime or ticks by adding (minuteId - 1) minutes
' to that date, so minute id 1 is the date's own time of day. The helper methods compare a minute
' id with the four stored limits, and an extendedHours flag picks the wide or the normal window.
' GetMarketMode and GetPreviousModes are built on IsInExtendedHours, IsWithinMarketHours and
' IsBeforeMarketHours.
Imports System.Runtime.Serialization

<DataContract()> Public NotInheritable Class MarketHours

#Region "Properties"

#Region "Serializable Properties"

    ''' <summary>
    ''' Get the time id that represents the start of the market day.  This id can be used to 
    ''' lookup a market time object to properly instantiate for services. 
    ''' </summary>
    <DataMember()> Public Property TimeId() As Integer
        Get
            Return _timeId
        End Get
        Private Set(value As Integer)
            ' The setters are private, so callers can only read these values. The DataMember
            ' attribute still lets the data contract serializer fill them when an instance is
            ' rebuilt.
            _timeId = value
        End Set
    End Property

    ''' <summary>
    ''' Get the local trading date for the market hours.
    ''' </summary>
    <DataMember()> Public Property TradingDate() As DateTime
        Get
            Return _tradingDate
        End Get
        Private Set(value As DateTime)
            _tradingDate = value
        End Set
    End Property

    ''' <summary>
    ''' Get the minuteId for the start of the pre-market hours.
    ''' </summary>
    <DataMember()> Public Property PreMarketOpenMinuteId() As Integer
        Get
            Return _preMarketOpenMinuteId
        End Get
        Private Set(value As Integer)
            _preMarketOpenMinuteId = value
        End Set
    End Property

    ''' <summary>
    ''' Get the minuteId for the start of the normal market hours.  This will be
    ''' the same value as the timeId. 
    ''' </summary>
    <DataMember()> Public Property MarketOpenMinuteId() As Integer
        Get
            Return _marketOpenMinuteId
        End Get
        Private Set(value As Integer)
            _marketOpenMinuteId = value
        End Set
    End Property

    ''' <summary>
    ''' Get the minuteId of market close for the normal market hours.
    ''' </summary>
    <DataMember()> Public Property MarketCloseMinuteId() As Integer
        Get
            Return _marketCloseMinuteId
        End Get
        Private Set(value As Integer)
            _marketCloseMinuteId = value
        End Set
    End Property

    ''' <summary>
    ''' Get the minuteId for the close of the post-market hours.
    ''' </summary>
    <DataMember()> Public Property PostMarketCloseMinuteId() As Integer
        Get
            Return _postMarketCloseMinuteId
        End Get
        Private Set(value As Integer)
            _postMarketCloseMinuteId = value
        End Set
    End Property

#End Region

#Region "Calculated Properties"

    ''' <summary>
    ''' This is the tick count at the start of the pre-market open minute, not at its end.
    ''' </summary>
    Public ReadOnly Property PreMarketOpenTicks() As Long
        Get
            Return PreMarketOpenDateTime().Ticks
        End Get
    End Property

    Public ReadOnly Property PreMarketOpenDateTime() As DateTime
        Get
            ' Example: if _tradingDate has no time of day and the pre-market open id is 241, this
            ' adds 240 minutes and gives 04:00.
            Return _tradingDate.AddMinutes(_preMarketOpenMinuteId - 1)
        End Get
    End Property

    Public ReadOnly Property PostMarketCloseDateTime() As DateTime
        Get
            ' This gives the start of the post-market close minute. MarketCloseTicks, by contrast,
            ' points at the last tick of its minute.
            Return _tradingDate.AddMinutes(_postMarketCloseMinuteId - 1)
        End Get
    End Property

    Public ReadOnly Property PreMarketCloseMinuteId() As Integer
        Get
            ' This is the last pre-market minute. When pre-market open equals market open, it
            ' falls one below pre-market open, which means the pre-market window is empty.
            Return _marketOpenMinuteId - 1
        End Get
    End Property

    Public ReadOnly Property MarketOpenTicks() As Long
        Get
            Return MarketOpenDateTime().Ticks
        End Get
    End Property

    Public ReadOnly Property MarketOpenDateTime() As DateTime
        Get
            ' Example: market open id 571 adds 570 minutes to the date, which gives 09:30 on a
            ' date with no time of day.
            Return _tradingDate.AddMinutes(_marketOpenMinuteId - 1)
        End Get
    End Property

    Public ReadOnly Property MarketCloseDateTime() As DateTime
        Get
            ' This is the start of the close minute, while MarketCloseTicks marks that minute's
            ' last tick.
            Return _tradingDate.AddMinutes(_marketCloseMinuteId - 1)
        End Get
    End Property

    Public ReadOnly Property MarketCloseTicks() As Long
        Get
            ' Trace with close id 960 on a date with no time of day: PostMarketOpenTicks is 16:00,
            ' so this is one tick before 16:00. That is the end of minute 960, whereas
            ' MarketCloseDateTime gives 15:59.
            Return PostMarketOpenTicks() - 1
        End Get
    End Property


    Public ReadOnly Property PostMarketOpenMinuteId() As Integer
        Get
            ' This is the first post-market minute. It matches the exclusive lower bound that
            ' IsInExtendedHours uses for the post-market window.
            Return _marketCloseMinuteId + 1
        End Get
    End Property

    Public ReadOnly Property PostMarketOpenTicks() As Long
        Get
            ' This adds marketCloseMinuteId whole minutes, which equals (PostMarketOpenMinuteId -
            ' 1). It therefore follows the same minute-to-time rule as the other conversions.
            Return _tradingDate.AddMinutes(_marketCloseMinuteId).Ticks()
        End Get
    End Property

#End Region

#End Region

#Region "Constructors"

    Public Sub New(ByVal timeId As Integer, _
                   ByVal preMarketOpenMinuteId As Integer, _
                   ByVal marketOpenMinuteId As Integer, _
                   ByVal marketCloseMinuteId As Integer, _
                   ByVal postMarketCloseMinuteId As Integer, _
                   ByVal tradingDate As DateTime)

        ' The limits may be equal, and an equal pair leaves an empty extended window. Instances
        ' rebuilt by the data contract serializer do not run this constructor, so they are not
        ' checked.
        If preMarketOpenMinuteId > marketOpenMinuteId Then _
             Throw New ArgumentException("PreMarketOpenMinuteId must be less or equal to the MarketOpenMinuteId.")
        If marketOpenMinuteId > marketCloseMinuteId Then _
             Throw New ArgumentException("MarketOpenMinuteId must be less than the MarketCloseMinuteId.")
        If marketCloseMinuteId > postMarketCloseMinuteId Then _
             Throw New ArgumentException("MarketCloseMinuteId must be less or equal to the PostMarketCloseMinuteId.")

        _timeId = timeId
        _preMarketOpenMinuteId = preMarketOpenMinuteId
        _marketOpenMinuteId = marketOpenMinuteId
        _marketCloseMinuteId = marketCloseMinuteId
        _postMarketCloseMinuteId = postMarketCloseMinuteId
        ' Every calculated DateTime and tick value is measured from this converted date, not from
        ' the raw argument.
        _tradingDate = cEasternTimeZoneConverter.GetEasternTimeDate(tradingDate)

    End Sub

#End Region

#Region "Methods"

    Public Function GetOpenMinuteId(ByVal extendedHours As Boolean) As Integer
        ' The open minuteId for extended hours is the pre-market
        ' open minute.  If not using extended hours, the open minuteId
        ' is the same as the market open, which is the timeId.
        If extendedHours Then
            Return _preMarketOpenMinuteId
        Else
            Return _marketOpenMinuteId
        End If
    End Function

    ''' <summary>
    ''' This mirrors GetOpenMinuteId. With extended hours the day ends at the post-market close;
    ''' otherwise it ends at the normal market close.
    ''' </summary>
    Public Function GetCloseMinuteId(ByVal extendedHours As Boolean) As Integer
        If extendedHours Then
            Return _postMarketCloseMinuteId
        Else
            Return _marketCloseMinuteId
        End If
    End Function

#End Region

#Region "Helper Methods"

    ''' <summary>
    ''' Returns the marketMode of the given minuteId and extended hours setting.
    ''' </summary>
    ''' <param name="minuteId"></param>
    ''' <param name="extendedHours"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMarketMode(ByVal minuteId As Integer, ByVal extendedHours As Boolean) As MarketMode
        ' Extended minutes are classified first, and only when the caller asked for extended
        ' hours. Example with ids 241, 571, 960 and 1201: minute 300 gives PreMarket with the flag
        ' set and Closed without it, and minute 1000 gives PostMarket with the flag set.
        If ( _
            extendedHours AndAlso IsInExtendedHours(minuteId) _
        ) Then
            ' IsInExtendedHours only accepts minutes above the close when they lie in the
            ' post-market window. Anything above the close here is therefore post-market, and
            ' anything else is pre-market.
            If ( _
                minuteId > _marketCloseMinuteId _
            ) Then
                Return MarketMode.PostMarket
            Else
                Return MarketMode.PreMarket
            End If
        ElseIf ( _
            IsWithinMarketHours(minuteId, extendedHours) _
        ) Then
            ' This branch is reached in two ways. With the flag set, the minute is inside [pre,
            ' post] but not extended, so it lies in [open, close]. Without the flag, the minute
            ' lies in [open, close] directly.
            Return MarketMode.NormalHours
        Else
            ' This covers minutes outside the chosen window, including extended minutes when the
            ' flag is off.
            Return MarketMode.Closed
        End If
    End Function

    Public Function IsInExtendedHours(ByVal minuteId As Integer) As Boolean
        ' Both windows are half-open toward the normal session, so the open and close minutes
        ' themselves count as normal hours. This check ignores any extended-hours setting.
        If ( _
            minuteId >= _preMarketOpenMinuteId AndAlso minuteId < _marketOpenMinuteId _
        ) Then
            Return True
        ElseIf ( _
            minuteId > _marketCloseMinuteId AndAlso minuteId <= _postMarketCloseMinuteId _
        ) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function IsWithinMarketHours(ByVal minuteId As Integer, ByVal extendedHours As Boolean) As Boolean
        ' Both limits are inclusive, so the first and last minute of the chosen window count as
        ' inside it.
        If ( _
            extendedHours AndAlso minuteId >= _preMarketOpenMinuteId AndAlso minuteId <= _postMarketCloseMinuteId _
        ) Then
            Return True
        ElseIf ( _
            Not extendedHours AndAlso minuteId >= _marketOpenMinuteId AndAlso minuteId <= _marketCloseMinuteId _
        ) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function IsBeforeMarketHours(ByVal minuteId As Integer, ByVal extendedHours As Boolean) As Boolean
        ' The comparison is strict, so the opening minute of the chosen window is not "before" the
        ' market.
        If ( _
            extendedHours AndAlso minuteId < _preMarketOpenMinuteId _
        ) Then
            Return True
        ElseIf ( _
            Not extendedHours AndAlso minuteId < _marketOpenMinuteId _
        ) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function IsAfterMarketHours(ByVal minuteId As Integer, ByVal extendedHours As Boolean) As Boolean
        ' The comparison is strict, so the closing minute of the chosen window is not "after" the
        ' market.
        If ( _
            extendedHours AndAlso minuteId > _postMarketCloseMinuteId _
        ) Then
            Return True
        ElseIf ( _
            Not extendedHours AndAlso minuteId > _marketCloseMinuteId _
        ) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function GetPreviousModes(ByVal minuteId As Integer) As IEnumerable(Of MarketMode)
        ' Extended limits are used throughout this method, so no session has elapsed yet for such
        ' a minute and the list is empty.
        If ( _
            IsBeforeMarketHours(minuteId, True) _
        ) Then
            Return New List(Of MarketMode)
        Else
            ' Passing True lets all four modes come back, so the Select below can place the minute
            ' in the full day.
            Dim currentMarketMode As MarketMode = GetMarketMode(minuteId, True)

            Select Case currentMarketMode
                Case MarketMode.PreMarket
                    ' Pre-market is the first session of the day, so no session comes before it.
                    Return New List(Of MarketMode)
                Case MarketMode.NormalHours
                    ' Equal pre-market and market open ids mean the pre-market window is empty, so
                    ' PreMarket is not listed as an elapsed mode.
                    If ( _
                        PreMarketOpenMinuteId = MarketOpenMinuteId _
                    ) Then
                        Return New List(Of MarketMode)
                    Else
                        Return New List(Of MarketMode) From {
                            MarketMode.PreMarket
                        }
                    End If
                Case MarketMode.PostMarket
                    ' As with normal hours, an empty pre-market window is left out. The sessions
                    ' before post-market are listed in day order.
                    If ( _
                        PreMarketOpenMinuteId = MarketOpenMinuteId _
                    ) Then
                        Return New List(Of MarketMode) From { _
                            MarketMode.NormalHours
                        }
                    Else
                        Return New List(Of MarketMode) From { _
                            MarketMode.PreMarket, _
                            MarketMode.NormalHours
                        }
                    End If
                Case MarketMode.Closed
                    ' A Closed minute here is always after the post-market close, because earlier
                    ' minutes returned above. Empty extended windows are left out of the list, as
                    ' in the cases above.
                    If ( _
                        PreMarketOpenMinuteId = MarketOpenMinuteId AndAlso _
                        PostMarketCloseMinuteId = MarketCloseMinuteId _
                    ) Then
                        Return New List(Of MarketMode) From { _
                            MarketMode.NormalHours
                        }
                    ElseIf ( _
                        PreMarketOpenMinuteId = MarketOpenMinuteId _
                    ) Then
                        Return New List(Of MarketMode) From { _
                            MarketMode.NormalHours, _
                            MarketMode.PostMarket
                        }
                    ElseIf ( _
                        PostMarketCloseMinuteId = MarketCloseMinuteId _
                    ) Then
                        Return New List(Of MarketMode) From { _
                            MarketMode.PreMarket, _
                            MarketMode.NormalHours
                        }
                    Else
                        Return New List(Of MarketMode) From { _
                            MarketMode.PreMarket, _
                            MarketMode.NormalHours, _
                            MarketMode.PostMarket
                        }
                    End If
                Case Else
                    ' Any other MarketMode value yields an empty list.
                    Return New List(Of MarketMode)
            End Select
        End If
    End Function

#End Region

#Region "Overrides"

    Public Overrides Function ToString() As String
        ' The minute ids are printed in day order: pre-market open, market open, market close,
        ' then post-market close.
        Return _
            String.Format( _
                "TimeId: {0}, MinuteIds: {1}, {2}, {3}, {4}", _
                _timeId, _
                _preMarketOpenMinuteId, _
                _marketOpenMinuteId, _
                _marketCloseMinuteId, _
                _postMarketCloseMinuteId _
            )
    End Function

#End Region


#Region "Member Variables"

    ''' <summary>
    ''' These values are set only by the constructor or by deserialization. Every method reads them
    ''' directly instead of going through the properties.
    ''' </summary>
    Private _timeId As Integer
    Private _preMarketOpenMinuteId As Integer
    Private _marketOpenMinuteId As Integer
    Private _marketCloseMinuteId As Integer
    Private _postMarketCloseMinuteId As Integer
    Private _tradingDate As DateTime

#End Region

End Class
