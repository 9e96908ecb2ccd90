Imports System.Runtime.Serialization

<Serializable()> <DataContract()> Partial Public Class cStock
    Inherits SubscriptionItemBase
    Implements iKeyedItem(Of Integer)

#Region "Properties"

#Region "Serializable Properties"

    ' The symbol of the stock.
    <DataMember()> Public Shadows Property Symbol As String
        Get
            ' Symbol shadows the base Name and reads and writes it, so the two always hold the
            ' same value.
            Return Name
        End Get
        Private Set(value As String)
            ' Setters are private. Use UpdateStockInfo to change the symbol and company name after
            ' construction.
            Name = value
        End Set
    End Property

    ' The company name of the stock.
    <DataMember()> Public Property CompanyName As String
        Get
            Return _companyName
        End Get
        Private Set(value As String)
            _companyName = value
        End Set
    End Property

    ' The integer value representing the market capitalization of the stock.
    <DataMember()> Public Property MarketCap As Long
        Get
            Return _marketCap
        End Get
        Private Set(value As Long)
            _marketCap = value
        End Set
    End Property

    ''' <summary>
    ''' The first timeId that the stock has elligible data for.
    ''' </summary>
    <DataMember()> Public Property FirstTimeId As Integer
        Get
            Return _firstTimeId
        End Get
        Private Set(value As Integer)
            _firstTimeId = value
        End Set
    End Property

#End Region

    Public Overrides ReadOnly Property ItemType() As ItemTypes
        Get
            Return ItemTypes.Stock
        End Get
    End Property

    ''' <summary>
    ''' True once CurrentPrice has been set, even to zero, which tells an unset price apart from a
    ''' real zero price.
    ''' </summary>
    Public Overridable ReadOnly Property PriceFilled() As Boolean
        Get
            Return _priceFilled
        End Get
    End Property

    ''' <summary>
    ''' CurrentPrice and PriceFilled are not data members, so they are not sent through the data
    ''' contract.
    ''' </summary>
    Public Overridable Property CurrentPrice() As Decimal
        Get
            Return _currentPrice
        End Get
        Set(value As Decimal)
            _currentPrice = value
            _priceFilled = True
        End Set
    End Property

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Constructor method for convenience of initializing.
    ''' </summary>
    ''' <param name="stockId">Required.  Sets the _stockId member variable.</param>
    ''' <param name="symbol">Required.  Sets the _symbol memver variable.</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal stockId As Integer, _
                   ByVal symbol As String)

        MyBase.New(stockId, symbol)

    End Sub

    ''' <summary>
    ''' Constructor method for convenience of initializing.
    ''' </summary>
    ''' <param name="stockId">Required.  Sets the _stockId member variable.</param>
    ''' <param name="symbol">Required.  Sets the _symbol memver variable.</param>
    ''' <param name="companyName">Optional.  Set to Nothing if you don't want to include.  Sets the _companyName member variable.</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal stockId As Integer, _
                   ByVal symbol As String, _
                   ByVal companyName As String)

        MyBase.New(stockId, symbol)
        _companyName = companyName

    End Sub

    ''' <summary>
    ''' Constructor method for convenience of initializing.
    ''' </summary>
    ''' <param name="stockId">Required.  Sets the _stockId member variable.</param>
    ''' <param name="symbol">Required.  Sets the _symbol memver variable.</param>
    ''' <param name="companyName">Optional.  Set to Nothing if you don't want to include.  Sets the _companyName member variable.</param>
    ''' <param name="marketCap">The market capitalization of the stock.</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal stockId As Integer, _
                   ByVal symbol As String, _
                   ByVal companyName As String, _
                   ByVal marketCap As Long, _
                   ByVal firstTimeId As Integer)

        MyBase.New(stockId, symbol)
        _companyName = companyName
        _marketCap = marketCap
        _firstTimeId = firstTimeId

    End Sub

    ''' <summary>
    ''' Constructor method for StockRows for convenience of initializing.
    ''' </summary>
    ''' <param name="stockRow">Required.  The datarow used to create the
    '''  stock object.</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal stockRow As dsStockInfo.StockRow)

        ' FirstTimeId is not filled from the row and stays 0.
        MyBase.New(stockRow.Stock_ID, stockRow.Symbol)
        _companyName = stockRow.CompanyName
        _marketCap = CLng(stockRow.MarketCap)

    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Leaves MarketCap, FirstTimeId and the price unchanged.
    ''' </summary>
    Public Sub UpdateStockInfo(ByVal symbol As String, ByVal companyName As String)
        UpdateName(symbol)
        _companyName = companyName
    End Sub

    Public Function DeepCopy() As cStock

        ' The copy carries no price: its CurrentPrice is 0 and PriceFilled is False.
        Return New cStock(Me.Stock_ID, Me.Symbol, Me.CompanyName, Me.MarketCap, Me.FirstTimeId)

    End Function

#End Region

#Region "Member Variables"

    ' The company name of the stock.
    Private _companyName As String
    Private _marketCap As Long

    Private _currentPrice As Decimal
    Private _priceFilled As Boolean

    Private _firstTimeId As Integer

#End Region

End Class
