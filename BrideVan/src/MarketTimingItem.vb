''' <summary>
''' Subscription list item whose type is always MTI; the base class keeps its id and name.
''' </summary>
Public Class MarketTimingItem : Inherits SubscriptionItemBase

    Public Sub New(id As Integer, name As String)
        MyBase.New(id, name)
    End Sub

    Public Overrides ReadOnly Property ItemType As ItemTypes
        Get
            Return ItemTypes.MTI
        End Get
    End Property

End Class
