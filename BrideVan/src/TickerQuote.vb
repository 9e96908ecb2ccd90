''' <summary>
''' Holds a symbol's current price and previous close, both fixed by the constructor. IsDown is True
''' only when the previous close is strictly above the price, so an unchanged price does not read as
''' down. ToString shows the symbol and the price with two decimals and group separators: 1234.5
''' under an en-US culture prints as "XYZ 1,234.50".
''' </summary>
<Serializable> Public Class TickerQuote

#Region "Properties"

    Public ReadOnly Property Symbol() As String
        Get
            Return _symbol
        End Get
    End Property

    Public ReadOnly Property Price() As Double
        Get
            Return _price
        End Get
    End Property

    Public ReadOnly Property IsDown() As Boolean
        Get
            If _previousClosePrice > _price Then Return True
            Return False
        End Get
    End Property

#End Region

#Region "Constructor"

    Public Sub New(ByVal symbol As String, ByVal price As Double, previousClosePrice As Double)

        _symbol = symbol
        _price = price
        _previousClosePrice = previousClosePrice

    End Sub

#End Region

#Region "Overrides"

    Public Overrides Function ToString() As String
        Return _
            String.Format(
                "{0} {1}",
                _symbol,
                _price.ToString("N2")
            )
    End Function

#End Region

#Region "Member Variables"

    Private _symbol As String
    Private _price As Double
    Private _previousClosePrice As Double

#End Region

End Class
