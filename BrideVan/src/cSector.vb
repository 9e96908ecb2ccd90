''' <summary>
''' Subscription item whose code and name are passed to SubscriptionItemBase. ToString returns the
''' name, ItemType reports Sector, and Key returns the ID read through iItem, so items can be looked
''' up by an integer key.
''' </summary>
<Serializable()> Public Class cSector
    Inherits SubscriptionItemBase
    Implements iKeyedItem(Of Integer)

    Public Sub New(p_SectorCode As Integer, p_SectorName As String)
        MyBase.New(p_SectorCode, p_SectorName)
    End Sub

    Public Overrides Function ToString() As String
        Return Name
    End Function

    Public Overrides ReadOnly Property ItemType As ItemTypes
        Get
            Return ItemTypes.Sector
        End Get
    End Property

    Public ReadOnly Property Key As Integer Implements iKeyedItem(Of Integer).Key
        Get
            Return DirectCast(Me, iItem).ID
        End Get
    End Property

End Class
