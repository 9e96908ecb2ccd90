''' <summary>
''' Immutable pair of a market id and a market name, both set only by the constructor and exposed
''' read-only; unlike the DTOs, it carries no serialization attributes.
''' </summary>
Public Class DataMarket
    Public Sub New(ByVal marketId As Integer, ByVal marketName As String)
        _marketId = marketId
        _marketName = marketName
    End Sub

    Private _marketId As Integer
    Public ReadOnly Property MarketId() As Integer
        Get
            Return _marketId
        End Get
    End Property

    Private _marketName As String
    Public ReadOnly Property MarketName() As String
        Get
            Return _marketName
        End Get
    End Property
End Class
