' Wraps a set of subscription records and picks out the current unbroken run of them.
' GetActiveSubscriptionHistory sorts them newest first and, if the newest status counts as active,
' walks back while records meet or overlap. The product method narrows that run to its newest
' records holding a given item type.
Imports Entities
Imports System.Runtime.Serialization

<Serializable()> _
Public Class SubscriptionHistory
    Implements ISubscriptionHistory

    Private _subscriptionInfo As IEnumerable(Of SubscriptionInfo)
    <NonSerialized()> _
    Private _subscriptionUtilities As ISubscriptionUtilities

    ''' <summary>
    ''' The field is NonSerialized, so after deserialization it is Nothing. It is then reset to the
    ''' shared SubscriptionUtilities instance, replacing any object injected earlier.
    ''' </summary>
    <OnDeserialized()> _
    Private Sub RestoreUtilities(context As StreamingContext)
        If _subscriptionUtilities Is Nothing Then _subscriptionUtilities = SubscriptionUtilities.Instance
    End Sub

    Public Sub New(subscriptionInfo As IEnumerable(Of SubscriptionInfo))
        Me.New(subscriptionInfo, SubscriptionUtilities.Instance)
    End Sub

    Public Sub New(subscriptionInfo As IEnumerable(Of SubscriptionInfo), subscriptionUntilities As ISubscriptionUtilities)
        _subscriptionInfo = subscriptionInfo
        _subscriptionUtilities = subscriptionUntilities
    End Sub

    Public Function GetAllSubscriptionHistory() As IEnumerable(Of SubscriptionInfo) Implements ISubscriptionHistory.GetAllSubscriptionHistory
        Return _subscriptionInfo
    End Function

    Public Function GetActiveProductSubscriptionHistory(productId As Integer) As IEnumerable(Of SubscriptionInfo) Implements ISubscriptionHistory.GetActiveProductSubscriptionHistory
        Dim results As New List(Of SubscriptionInfo)
        For Each subscriptionInfo In GetActiveSubscriptionHistory()
            If HasSubscriptionItem(subscriptionInfo.SubscriptionItems, productId) Then
                results.Add(subscriptionInfo)
            Else
                ' Stops at the first record lacking the item, so older records that have it again
                ' are not returned.
                Exit For
            End If
        Next
        Return results
    End Function

    Public Function GetActiveSubscriptionHistory() As IEnumerable(Of SubscriptionInfo) Implements ISubscriptionHistory.GetActiveSubscriptionHistory
        ' Ties on AccessEnd go to the higher SubscriptionID. If the newest record is inactive, the
        ' result is empty, even when older records are active.
        Dim historyDescIdDateEndDesc As List(Of SubscriptionInfo) = _
            (From h In _subscriptionInfo Order By h.AccessEnd Descending, h.SubscriptionID Descending Select h).ToList
        Dim activeSubscriptionList As New List(Of SubscriptionInfo)
        If historyDescIdDateEndDesc.Count > 0 Then
            If _subscriptionUtilities.GetIsActiveSubscriptionStatus(historyDescIdDateEndDesc(0).SubStatusTypeID) Then
                activeSubscriptionList.Add(historyDescIdDateEndDesc(0))
                Dim subStartDate As DateTime = historyDescIdDateEndDesc(0).AccessStart
                For i As Integer = 1 To historyDescIdDateEndDesc.Count - 1
                    ' A record continues the run if it ends at most one day before the last kept
                    ' start. With a kept start of 1 March, an end of 28 February continues and 27
                    ' February stops; times of day count too.
                    If DateTime.Compare(historyDescIdDateEndDesc(i).AccessEnd.AddDays(1), subStartDate) >= 0 Then
                        activeSubscriptionList.Add(historyDescIdDateEndDesc(i))
                        subStartDate = historyDescIdDateEndDesc(i).AccessStart
                    Else
                        Exit For
                    End If
                Next
            End If
        End If
        Return activeSubscriptionList
    End Function

    Private Function HasSubscriptionItem(activeSubscriptionItems As IList(Of SubscriptionItem), productTypeId As Integer) As Boolean
        Dim hasSubItem As SubscriptionItem = (From si In activeSubscriptionItems Where si.SubItemTypeId = productTypeId Select si).FirstOrDefault
        Return hasSubItem IsNot Nothing
    End Function
End Class
