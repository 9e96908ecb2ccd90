''' <summary>
''' Holds a start and an end MarketTime as one range. The constructor and UpdateRange both refuse
''' Nothing for either end, and UpdateRange replaces both ends together. IsRangeValid is False when
''' the start TimeId exceeds the end TimeId, or when both ends share a TimeId, are both Intraday,
''' and the start MinuteId is greater. Any other pairing counts as valid, including equal ends or
''' mixed market time types on one TimeId. ToString joins the two ends' own text with " - " and
''' falls back to "Invalid Range" if either end is Nothing.
''' </summary>
<Serializable> Public Class MarketTimeRange

#Region "Properties"

    Public ReadOnly Property StartMarketTime() As MarketTime
        Get
            Return _startMarketTime
        End Get
    End Property

    Public ReadOnly Property EndMarketTime() As MarketTime
        Get
            Return _endMarketTime
        End Get
    End Property

    Public ReadOnly Property IsRangeValid() As Boolean
        Get

            If ( _
                _startMarketTime.TimeId > _endMarketTime.TimeId _
            ) Then
                Return False
            End If

            If ( _
                _startMarketTime.TimeId = _endMarketTime.TimeId AndAlso _
                _startMarketTime.MarketTimeType = MarketTimeType.Intraday AndAlso _
                _endMarketTime.MarketTimeType = MarketTimeType.Intraday AndAlso _
                _startMarketTime.MinuteId > _endMarketTime.MinuteId _
            ) Then
                Return False
            End If

            Return True

        End Get
    End Property

#End Region

#Region "Constructors"

    Public Sub New(ByVal startMarketTime As MarketTime, _
                   ByVal endMarketTime As MarketTime)

        If startMarketTime Is Nothing Then
            Throw New ArgumentException("StartMarketTime cannot be null in a MarketRange.")
        End If

        If endMarketTime Is Nothing Then
            Throw New ArgumentException("EndMarketTime cannot be null in a MarketRange.")
        End If

        Me._startMarketTime = startMarketTime
        Me._endMarketTime = endMarketTime

    End Sub

#End Region

#Region "Methods"

    Public Sub UpdateRange(ByVal startMarketTime As MarketTime, _
                           ByVal endMarketTime As MarketTime)

        If startMarketTime Is Nothing Then
            Throw New ArgumentException("StartMarketTime cannot be null in a MarketRange.")
        End If

        If endMarketTime Is Nothing Then
            Throw New ArgumentException("EndMarketTime cannot be null in a MarketRange.")
        End If

        Me._startMarketTime = startMarketTime
        Me._endMarketTime = endMarketTime

    End Sub

#End Region

#Region "Overrides"

    Public Overrides Function ToString() As String

        If Not _startMarketTime Is Nothing AndAlso Not _endMarketTime Is Nothing Then
            Return _
                String.Format(
                    _startMarketTime.ToString() & " - " & _endMarketTime.ToString()
                )
        Else
            Return "Invalid Range"
        End If

    End Function

#End Region

#Region "Member Variables"

    Private _startMarketTime As MarketTime
    Private _endMarketTime As MarketTime

#End Region

End Class
