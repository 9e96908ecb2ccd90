' Serializable record of trading values for one time id and trade date: a price and its RT figure,
' buy, hold and sell counts, three single-character color-guard flags, an MTI figure, a trend
' label, and advance, decline and unchanged counts. Every property is a public settable data
' member, so an instance can be built empty and filled afterwards. The full constructor sets every
' property at once, and the shorter overload forwards to it.
Imports System.Runtime.Serialization

<Serializable(), DataContract()> Public Class MarketTrendData

    <DataMember()> Public Property TimeId As Integer
    <DataMember()> Public Property TradeDate As Date
    <DataMember()> Public Property MarketTrendDayId As Integer
    <DataMember()> Public Property VvcPrice As Double
    <DataMember()> Public Property VvcRT As Double
    <DataMember()> Public Property Buys As Integer
    <DataMember()> Public Property Holds As Integer
    <DataMember()> Public Property Sells As Integer
    <DataMember()> Public Property ColorGuardPrice As Char
    <DataMember()> Public Property ColorGuardRt As Char
    <DataMember()> Public Property ColorGuardBsr As Char
    <DataMember()> Public Property Mti As Double
    <DataMember()> Public Property Trend As String
    <DataMember()> Public Property Advances As Integer
    <DataMember()> Public Property Declines As Integer
    <DataMember()> Public Property Unchangeds As Integer

    ''' <summary>
    ''' Leaves each property at its type default: zero for the numbers, Chr(0) for the flags,
    ''' Nothing for Trend and Date.MinValue for TradeDate.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub New(ByVal timeId As Integer, ByVal tradeDate As Date, ByVal vvcPrice As Double, ByVal vvcRt As Double, ByVal buys As Integer, ByVal holds As Integer, ByVal sells As Integer, ByVal colorGuardPrice As Char, ByVal colorGuardRt As Char, ByVal colorGuardBsr As Char, ByVal mti As Double, ByVal trend As String, ByVal advances As Integer, ByVal declines As Integer, ByVal unchangeds As Integer)
        Me.TimeId = timeId
        Me.TradeDate = tradeDate
        Me.VvcPrice = vvcPrice
        Me.VvcRT = vvcRt
        Me.Buys = buys
        Me.Holds = holds
        Me.Sells = sells
        Me.ColorGuardPrice = colorGuardPrice
        Me.ColorGuardRt = colorGuardRt
        Me.ColorGuardBsr = colorGuardBsr
        Me.Mti = mti
        Me.Trend = trend
        Me.Advances = advances
        Me.Declines = declines
        Me.Unchangeds = unchangeds

    End Sub

    Public Sub New(ByVal timeId As Integer, ByVal tradeDate As Date, ByVal vvcPrice As Double, ByVal vvcRt As Double, ByVal buys As Integer, ByVal holds As Integer, ByVal sells As Integer, ByVal colorGuardPrice As Char, ByVal colorGuardRt As Char, ByVal colorGuardBsr As Char, ByVal mti As Double, ByVal trend As String)

        ' Advances, declines and unchangeds are passed as 0, so a record built this way can't be
        ' told apart from one whose counts really were zero.
        Me.New(timeId, tradeDate, vvcPrice, vvcRt, buys, holds, sells, colorGuardPrice, colorGuardRt, colorGuardBsr, mti, trend, 0, 0, 0)

    End Sub

End Class
