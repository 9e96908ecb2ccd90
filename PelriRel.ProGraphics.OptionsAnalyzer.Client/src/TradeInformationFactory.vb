''' <summary>
''' Completes a TradeInformation with stock data from the shared repository and the earliest option
''' expiration. It modifies and returns the same instance it was given.
''' </summary>
Public Class TradeInformationFactory

	Private ReadOnly _dataRepository As IOptionsAnalyzerStockDataRepository

	Public Sub New()
		_dataRepository = OptionsAnalyzerStockDataRepository.Instance
	End Sub

	Public Function CreateTradeInformation(tradeInformation As TradeInformation) As TradeInformation

		' The symbol "XYZ" skips the availability check. Otherwise, with no data on that date, the
		' object is returned with none of its fields set.
		If tradeInformation.Symbol = "XYZ" OrElse _dataRepository.StockHasDataOnDate(tradeInformation.Symbol, tradeInformation.TradeDate) Then
			Dim stockData = _dataRepository.GetData(tradeInformation.Symbol, tradeInformation.TradeDate)

			tradeInformation.StockData = stockData
			tradeInformation.StockPrice = stockData.StockPrice

			' Sorting ascending makes the first date the earliest. An empty list leaves the
			' default Date.
			tradeInformation.BaseExpirationDate = tradeInformation.GetOptionChain(tradeInformation.TradeDate).GetExpirationDates.OrderBy(Function(x) x).FirstOrDefault

		End If

		Return tradeInformation

	End Function

	Public Function CreateTradeInformation(symbol As String, tradeDate As Date) As TradeInformation

		Return CreateTradeInformation(New TradeInformation(symbol, tradeDate))

	End Function

End Class
