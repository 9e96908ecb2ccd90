Imports System.Runtime.Serialization
Imports PelriRel

''' <summary>
''' One market time point, identified by TimeId and MinuteId, that can be linked to its neighbours
''' in a doubly linked list. Equality and ordering use only TimeId and MinuteId.
''' </summary>
<Serializable> _
<DataContract()> Public Class MarketTime
    Implements ILinkedListNode(Of MarketTime)

#Region "Properties"

    ''' <summary>
    ''' Get/Set the market time type. 
    ''' </summary>
    <DataMember()> _
    Public Property MarketTimeType() As MarketTimeType
        Get
            Return _marketTimeType
        End Get
        Set(value As MarketTimeType)
            _marketTimeType = value
        End Set
    End Property

    ''' <summary>
    ''' Get the time id of the market time.
    ''' </summary>
    <DataMember()> _
    Public Property TimeId() As Integer
        Get
            Return _timeId
        End Get
        Set(value As Integer)
            _timeId = value
        End Set
    End Property

    ''' <summary>
    ''' Get the minute id of the market time.  This will be zero if the market
    ''' time is not in the intraday buffer range.
    ''' </summary>
    <DataMember()> _
    Public Property MinuteId() As Integer
        Get
            Return _minuteId
        End Get
        Set(value As Integer)
            _minuteId = value
        End Set
    End Property

    ''' <summary>
    ''' Get the local trading date for the market time.
    ''' </summary>
    <DataMember()> _
    Public Property LocalTradingDate() As DateTime
        Get
            Return _localTradingDate
        End Get
        Set(value As DateTime)
            _localTradingDate = value
        End Set
    End Property

    ''' <summary>
    ''' Get the Eastern trading date for the market time.
    ''' </summary>
    <DataMember()> _
    Public Property EasternTradingDate() As DateTime
        Get
            Return _easternTradingDate
        End Get
        Set(value As DateTime)
            _easternTradingDate = value
        End Set
    End Property

    ''' <summary>
    ''' Get the Eastern trading time for the market time.
    ''' </summary>
    <DataMember()> _
    Public Property EasternTradingTime() As DateTime
        Get
            Return _easternTradingTime
        End Get
        Set(value As DateTime)
            _easternTradingTime = value
        End Set
    End Property

    ''' <summary>
    ''' Get the local trading time for the market time.
    ''' </summary>
    <DataMember()> _
    Public Property LocalTradingTime() As DateTime
        Get
            Return _localTradingTime
        End Get
        Set(value As DateTime)
            _localTradingTime = value
        End Set
    End Property

    ''' <summary>
    ''' Get whether or not the market time is in the extended hours.
    ''' </summary>
    <DataMember()> _
    Public Property IsExtendedHours() As Boolean
        Get
            Return _isExtendedHours
        End Get
        Set(value As Boolean)
            _isExtendedHours = value
        End Set
    End Property

    ''' <summary>
    ''' Get whether or not the market time is the market
    ''' close.  This can be used to identify that the user 
    ''' wants to view the daily data at the end of day. 
    ''' This is accompanied by the market time type of EOD.
    ''' </summary>
    <DataMember()> _
    Public Property IsMarketClose() As Boolean
        Get
            Return _isMarketClose
        End Get
        Set(value As Boolean)
            _isMarketClose = value
        End Set
    End Property

    ''' <summary>
    ''' Get whether or not the market time is the market
    ''' open.  This can be used to identify that the user 
    ''' wants to view the weekly data at the beginning of the week. 
    ''' This is accompanied by the market time type of EOW.
    ''' </summary>
    <DataMember()> _
    Public Property IsMarketOpen() As Boolean
        Get
            Return _isMarketOpen
        End Get
        Set(value As Boolean)
            _isMarketOpen = value
        End Set
    End Property

    ''' <summary>
    ''' Get whether or not the market time is the last 
    ''' trading day of the week.  This can be used as a 
    ''' convenience to reduce lookups from the server. 
    ''' </summary>
    <DataMember()> _
    Public Property IsEndOfWeek() As Boolean
        Get
            Return _isEndOfWeek
        End Get
        Set(value As Boolean)
            _isEndOfWeek = value
        End Set
    End Property

    ''' <summary>
    ''' Get whether or not the market time is the last 
    ''' trading day of the month.  This can be used as a 
    ''' convenience to reduce lookups from the server. 
    ''' </summary>
    <DataMember()> _
    Public Property IsEndOfMonth() As Boolean
        Get
            Return _isEndOfMonth
        End Get
        Set(value As Boolean)
            _isEndOfMonth = value
        End Set
    End Property

#End Region

#Region "Constructors"

    Public Sub New()
    End Sub

    Public Sub New(ByVal timeId As Integer, _
                   ByVal minuteId As Integer, _
                   ByVal localTradingTime As DateTime, _
                   ByVal localTradingDate As DateTime, _
                   ByVal isExtendedHours As Boolean, _
                   ByVal isClose As Boolean, _
                   ByVal isOpen As Boolean, _
                   ByVal isEndOfWeek As Boolean, _
                   ByVal isEndOfMonth As Boolean, _
                   ByVal marketTimeType As MarketTimeType)

        Me._timeId = timeId
        Me._minuteId = minuteId

        Me._localTradingTime = localTradingTime
        Me._localTradingDate = localTradingDate
        ' The Eastern values are derived from the local time, and the Eastern date is taken before
        ' the kind is changed.
        Me._easternTradingTime = _
            cEasternTimeZoneConverter.GetEasternTimeDate(localTradingTime)
        Me._easternTradingDate = _easternTradingTime.Date
        ' Kind is reset to Unspecified so these Eastern values carry no Local or Utc marker, and
        ' serializers write them without an offset.
        Me._easternTradingTime = _
            DateTime.SpecifyKind(_easternTradingTime, DateTimeKind.Unspecified)
        Me._easternTradingDate = _
            DateTime.SpecifyKind(_easternTradingDate, DateTimeKind.Unspecified)

        Me._isExtendedHours = isExtendedHours
        Me._isMarketClose = isClose
        Me._isMarketOpen = isOpen
        Me._isEndOfWeek = isEndOfWeek
        Me._isEndOfMonth = isEndOfMonth

        Me._marketTimeType = marketTimeType

    End Sub

    ''' <summary>
    ''' Provides a quick EOD market time based on the given timeId and date.
    ''' </summary>
    ''' <param name="timeId">Required.  The time id that represents the EOD value.</param>
    ''' <param name="localTradingTime">Required.  The local trading time of the EOD value.</param>
    ''' <param name="isEndOfWeek">Boolean flag to set the EOW in the market time.</param>
    ''' <param name="isEndOfMonth">Boolean flag to set the EOM in the market time.</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal timeId As Integer, _
                   ByVal localTradingTime As DateTime, _
                   ByVal isEndOfWeek As Boolean, _
                   ByVal isEndOfMonth As Boolean)

        ' MinuteId is 0 for EOD values.
        Me._timeId = timeId
        Me._minuteId = 0

        Me._localTradingTime = localTradingTime
        Me._easternTradingTime = _
            cEasternTimeZoneConverter.GetEasternTimeDate(localTradingTime)
        Me._easternTradingDate = _easternTradingTime.Date
        ' The local date comes from the Eastern date through the converter, not from the date part
        ' of localTradingTime.
        Me._localTradingDate = _
            cEasternTimeZoneConverter.GetLocalTimeDate(_easternTradingTime.Date)

        Me._isExtendedHours = False
        ' EOD values are always flagged as the market close and never as extended hours.
        ' IsMarketOpen stays False.
        Me._isMarketClose = True
        Me._isEndOfWeek = isEndOfWeek
        Me._isEndOfMonth = isEndOfMonth

        Me._marketTimeType = Global.BrideVan.MarketTimeType.Eod

    End Sub

#End Region

#Region "Overrides"

    Public Overrides Function Equals(obj As Object) As Boolean

        ' Only TimeId and MinuteId are compared, and dates, flags and MarketTimeType are ignored.
        ' An EOD value and an Intraday value with the same ids are therefore equal.
        If Not obj Is Nothing AndAlso TypeOf obj Is MarketTime Then
            If ( _
                DirectCast(obj, MarketTime).TimeId = _timeId _
            ) Then
                If ( _
                    DirectCast(obj, MarketTime).MinuteId = _minuteId _
                ) Then
                    Return True
                End If
            End If
        End If

        Return False

    End Function

    ''' <summary>
    ''' Get a hash code for this market time.
    ''' </summary>
    ''' <returns>A hash code for this market time.</returns>
    ''' <remarks>
    ''' Based on the MinuteId and TimeId, the properties that Equals compares, so equal market
    ''' times share a hash code.
    ''' </remarks>
    Public Overrides Function GetHashCode() As Integer
        ' Fix to stop overflow
        Dim hash As Int64 = 17

        ' The Int64 accumulator is masked to 31 bits after every step, so hash * 23 cannot
        ' overflow and the result fits a non-negative Integer. Example: the first step starts from
        ' 17 * 23 = 391 plus the minute's hash.
        hash = ((hash * 23) + Me.MinuteId.GetHashCode()) And &H7FFFFFFF
        hash = ((hash * 23) + Me.TimeId.GetHashCode()) And &H7FFFFFFF

        Return CType(hash And &H7FFFFFFF, Integer)
    End Function

    ''' <summary>
    ''' Nothing equals only Nothing; in every other case Equals decides.
    ''' </summary>
    Public Shared Operator =(ByVal obj1 As MarketTime, ByVal obj2 As MarketTime) As Boolean
        If Not obj1 Is Nothing Then
            Return obj1.Equals(obj2)
        ElseIf obj1 Is Nothing AndAlso obj2 Is Nothing Then
            Return True
        End If

        Return False
    End Operator

    Public Shared Operator <>(ByVal obj1 As MarketTime, ByVal obj2 As MarketTime) As Boolean
        If obj1 Is Nothing Then
            Return Not obj2 Is Nothing
        Else
            Return Not obj1.Equals(obj2)
        End If
    End Operator

    ''' <summary>
    ''' Orders by TimeId, then by MinuteId within the same TimeId. Both operands must be
    ''' non-Nothing, because no Nothing check is made.
    ''' </summary>
    Public Shared Operator >(ByVal obj1 As MarketTime, ByVal obj2 As MarketTime) As Boolean

        If obj1.TimeId = obj2.TimeId Then
            Return obj1.MinuteId > obj2.MinuteId
        End If

        Return obj1.TimeId > obj2.TimeId

    End Operator

    Public Shared Operator <(ByVal obj1 As MarketTime, ByVal obj2 As MarketTime) As Boolean

        If obj1.TimeId = obj2.TimeId Then
            Return obj1.MinuteId < obj2.MinuteId
        End If

        Return obj1.TimeId < obj2.TimeId

    End Operator

    Public Shared Operator >=(ByVal obj1 As MarketTime, ByVal obj2 As MarketTime) As Boolean

        If obj1.TimeId = obj2.TimeId Then
            Return obj1.MinuteId >= obj2.MinuteId
        End If

        Return obj1.TimeId >= obj2.TimeId

    End Operator

    Public Shared Operator <=(ByVal obj1 As MarketTime, ByVal obj2 As MarketTime) As Boolean

        If obj1.TimeId = obj2.TimeId Then
            Return obj1.MinuteId <= obj2.MinuteId
        End If

        Return obj1.TimeId <= obj2.TimeId

    End Operator

    Public Overrides Function ToString() As String

        ' Eod shows only the Eastern date. Intraday and Specific show the Eastern date with either
        ' the time or CLOSE. Other types give an empty string.
        Select Case _marketTimeType

            Case Global.BrideVan.MarketTimeType.Eod

                Return _easternTradingDate.ToString("d")

            Case Global.BrideVan.MarketTimeType.Intraday, _
                 Global.BrideVan.MarketTimeType.Specific

                If ( _
                    _isMarketClose _
                ) Then
                    Return _
                        _easternTradingTime.ToString("d") & "  " & _
                        "CLOSE"
                Else
                    Return _
                        _easternTradingTime.ToString("d") & " " & _
                        _easternTradingTime.ToString("t")
                End If

        End Select

        Return String.Empty

    End Function

#End Region

#Region "Methods"

    Public Function GetPreviousMarketTime(ByVal amount As Integer) As MarketTime

        ' Zero is accepted and returns this instance.
        If amount < 0 Then
            Throw _
                New ArgumentException(
                    "amount must be greater than 0."
                )
        End If

        Dim current As MarketTime = Me
        Dim i As Integer = 0

        ' The walk stops at the head of the list, so asking for more steps than exist returns the
        ' earliest linked time instead of failing.
        While i < amount AndAlso Not current.Previous Is Nothing
            current = current.Previous
            i += 1
        End While

        Return current

    End Function

    Public Function GetNextMarketTime(ByVal amount As Integer) As MarketTime

        If amount < 0 Then
            Throw _
                New ArgumentException(
                    "amount must be greater than 0."
                )
        End If

        Dim current As MarketTime = Me
        Dim i As Integer = 0

        ' Likewise, the walk stops at the tail and returns the latest linked time.
        While i < amount AndAlso Not current.Next Is Nothing
            current = current.Next
            i += 1
        End While

        Return current

    End Function


#End Region

#Region "ILinkedListNode(Of MarketTime) Implementation"

    Public ReadOnly Property [Next]() As MarketTime Implements ILinkedListNode(Of MarketTime).[Next]
        Get
            Return _next
        End Get
    End Property

    Public ReadOnly Property Previous() As MarketTime Implements ILinkedListNode(Of MarketTime).Previous
        Get
            Return _previous
        End Get
    End Property

    Public Sub SetPrevious(previous As MarketTime) Implements ILinkedListNode(Of MarketTime).SetPrevious

        ' Links are write-once. Setting Nothing while the link is unset leaves it still settable.
        If Not _previous Is Nothing Then
            Throw _
                New System.InvalidOperationException(
                    "Previous already has a value and it cannot be changed after it is set."
                )
        End If

        _previous = previous

    End Sub

    Public Sub SetNext([next] As MarketTime) Implements ILinkedListNode(Of MarketTime).SetNext

        If Not _next Is Nothing Then
            Throw _
                New System.InvalidOperationException(
                    "Next already has a value and it cannot be changed after it is set."
                )
        End If

        _next = [next]

    End Sub

#End Region

#Region "Member Variables"

    Private _timeId As Integer
    Private _minuteId As Integer
    Private _localTradingDate As DateTime
    Private _localTradingTime As DateTime
    Private _easternTradingDate As DateTime
    Private _easternTradingTime As DateTime
    Private _isExtendedHours As Boolean
    Private _isMarketClose As Boolean
    Private _isMarketOpen As Boolean
    Private _isEndOfWeek As Boolean
    Private _isEndOfMonth As Boolean
    Private _marketTimeType As MarketTimeType
    ''' <summary>
    ''' Links are excluded from binary serialization and are not data members. A deserialized
    ''' MarketTime therefore starts unlinked, and the Get...MarketTime methods return it unchanged.
    ''' </summary>
    <NonSerialized()> Private _next As MarketTime
    <NonSerialized()> Private _previous As MarketTime

#End Region

End Class
