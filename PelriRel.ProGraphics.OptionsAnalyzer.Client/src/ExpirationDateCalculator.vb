' Gives expiration dates in two ways: theoretical ones from a region-specific BlackScholesUtility,
' and actual ones taken from option data.
Imports PelriRel.ProGraphics.Calculators

Public Class ExpirationDateCalculator
    Private _calculator As BlackScholesUtility

    Public Sub New(region As RegionCode)
        _calculator = New BlackScholesUtility(region)
    End Sub

    Public Function GetTheoreticalExpirations(tradeDate As Date) As IEnumerable(Of Date)
        Return _calculator.GetNextExpirationDates(tradeDate)
    End Function

    Public Function GetActualExpirations(optionData As IEnumerable(Of StockOption)) As IEnumerable(Of Date)
        ' Gives one date per option, keeping duplicates and order.
        Return optionData.Select(Function(o) o.ExpirationDate)
    End Function
End Class
