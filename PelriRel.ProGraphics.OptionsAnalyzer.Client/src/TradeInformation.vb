' Holds the symbol and trade date of a trade being analysed, plus the stock data, stock price and
' base expiration date that TradeInformationFactory fills in afterwards. Option chains are not
' stored. GetOptionChain and GetPricingMode each fetch one from the repository by symbol and date
' on every call. The second constructor also records which trade, expiration and relative strike
' an edit should start from.
Imports PelriRel.ProGraphics.Options
Imports PelriRel.Trading.OptionTrading

Public Class TradeInformation

	Private ReadOnly _symbol As String
	Private ReadOnly _tradeDate As Date
	''' <summary>
	''' Each instance creates its own repository, and both chain lookups below go through it.
	''' </summary>
	Private ReadOnly _optionChainRepository As New OptionChainRepository()

	Public Const ExpirationDateFormatString As String = "MMM dd yyyy"

	''' <summary>
	''' Stays at the default Date value until the factory finds data and sets it to the earliest
	''' expiration.
	''' </summary>
	Public Property BaseExpirationDate As Date

#Region "Trade Edit State Initialization"

	''' <summary>
	''' Applies to <see cref="OptionTrade" /> only.
	''' </summary>
	Public Property InitialExpirationDate As Date?

	''' <summary>
	''' Applies to <see cref="OptionTrade" /> only.
	''' </summary>
	Public Property InitialRelativeStrike As Integer?

	''' <summary>
	''' Applies to all trade types.
	''' </summary>
	Public Property InitialTradeId As Integer?

#End Region

	''' <summary>
	''' Zero until the factory copies the price from StockData.
	''' </summary>
	Public Property StockPrice As Decimal

	Public Property StockData As OptionsAnalyzerStockDataItem

	Public Sub New(symbol As String, tradeDate As Date)
		_symbol = symbol
		_tradeDate = tradeDate
	End Sub

	''' <summary>
	''' Any of the three initial values may be Nothing, meaning no starting choice for that part of
	''' the edit.
	''' </summary>
	Public Sub New(symbol As String, tradeDate As Date, initialTradeId As Integer?, initialExpirationDate As Date?, initialRelativeStrike As Integer?)
		_symbol = symbol
		_tradeDate = tradeDate
		Me.InitialTradeId = initialTradeId
		Me.InitialExpirationDate = initialExpirationDate
		Me.InitialRelativeStrike = initialRelativeStrike
	End Sub

	Public Function GetOptionChain(pricingDate As Date) As IOptionChain

		Return _optionChainRepository.GetOptionChain(_symbol, pricingDate)

	End Function
	
	Public Function GetPricingMode() As OptionPricingMode

		' Always uses the trade date, unlike GetOptionChain, which takes the pricing date from the
		' caller.
		Dim optionChain = _optionChainRepository.GetOptionChain(_symbol, _tradeDate)
		Return optionChain.PricingMode

	End Function

	Public ReadOnly Property Symbol() As String
		Get
			Return _symbol
		End Get
	End Property

	Public ReadOnly Property TradeDate() As Date
		Get
			Return _tradeDate
		End Get
	End Property

    ''' <summary>
	''' Use only for backward compatibility with legacy code.
    ''' </summary>
    Public ReadOnly Property OptionTrades As IList(Of OptionLeg)
        Get
            Return _optionTrades
        End Get
    End Property

    ''' <summary>
    ''' Use only for backward compatibility with legacy code.
    ''' </summary>
    Public ReadOnly Property StockTrades As IList(Of StockLeg)
        Get
            Return _StockTrades
        End Get
    End Property

    ''' <summary>
    ''' These lists are never filled here. The properties return the lists themselves, so items
    ''' callers add are kept on this instance.
    ''' </summary>
    Private _optionTrades As New List(Of OptionLeg)
    Private _stockTrades As New List(Of StockLeg)

End Class
