''' <summary>
''' SubscriptionItemBase implementations define how an item is shown and stored in the user's Subscription list
''' </summary>
<Serializable()>
Public MustInherit Class SubscriptionItemBase : Implements iItem

#Region "Variables, Properties, Constructors"
    Private _id As Integer
    Private _name As String

    ''' <summary>
    ''' Each subclass fixes its own item type; MarketTimingItem, for example, returns MTI.
    ''' </summary>
    Public MustOverride ReadOnly Property ItemType As ItemTypes Implements iItem.ItemType
#End Region

#Region "Variables, Properties, Constructors"

    ''' <summary>
    ''' Private, so the id is reachable only through the iItem.ID interface member.
    ''' </summary>
    Private Property Id As Integer Implements iItem.ID
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
        End Set
    End Property

    Public Property Name As String
        Get
            Return _name
        End Get
        Protected Set(value As String)
            _name = value
        End Set
    End Property

    Public Sub New(id As Integer, name As String)
        _id = id
        _name = name
    End Sub

    ''' <summary>
    ''' Like the protected Name setter, this lets subclasses rename an item while outside callers
    ''' can only read Name.
    ''' </summary>
    Protected Sub UpdateName(name As String)
        _name = name
    End Sub

#End Region

End Class
