''' <summary>
''' The stock's identity: Stock_ID is the ID kept by the base class, and it is also the key.
''' </summary>
Partial Public Class cStock

    Public ReadOnly Property Stock_ID As Integer
        Get
            Return DirectCast(Me, iItem).ID
        End Get
    End Property

    Public ReadOnly Property Key As Integer Implements iKeyedItem(Of Integer).Key
        Get
            Return Stock_ID
        End Get
    End Property

End Class
