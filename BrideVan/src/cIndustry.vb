''' <summary>
''' Subscription item whose code and name are passed to SubscriptionItemBase. ToString returns the
''' name, ItemType reports Industry, and Key returns the ID read through iItem, so items can be
''' looked up by an integer key.
''' </summary>
<Serializable()> Public Class cIndustry
    Inherits SubscriptionItemBase
    Implements iKeyedItem(Of Integer)

    Public Sub New(industryCode As Integer, industryName As String)
        MyBase.New(industryCode, industryName)
    End Sub

    Public Overrides Function ToString() As String
        Return Name
    End Function

    Public Overrides ReadOnly Property ItemType As ItemTypes
        Get
            Return ItemTypes.Industry
        End Get
    End Property

    Public ReadOnly Property Key As Integer Implements iKeyedItem(Of Integer).Key
        Get
            Return DirectCast(Me, iItem).ID
        End Get
    End Property


End Class
