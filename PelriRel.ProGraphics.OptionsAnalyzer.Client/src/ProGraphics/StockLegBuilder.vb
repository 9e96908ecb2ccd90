Imports PelriRel.ProGraphics.Options

''' <summary>
''' Values stock legs at a price on a date. A date past the symbol's last available data is
''' marked Theoretical, as the option pricing marks it Hypothetical.
''' </summary>
Public Class StockLegBuilder
    Implements IStockLegBuilder

    Private ReadOnly _stockDataRepository As IOptionsAnalyzerStockDataRepository

    Public Sub New()
        Me.New(OptionsAnalyzerStockDataRepository.Instance())
    End Sub

    Public Sub New(stockDataRepository As IOptionsAnalyzerStockDataRepository)
        _stockDataRepository = stockDataRepository
    End Sub

    Public Function BuildStockLeg(trade As StockTrade, currentPrice As Decimal, currentDate As Date, lastDateTraded As Date) As StockLeg Implements IStockLegBuilder.BuildStockLeg
        Dim leg As New StockLeg(trade, OptionsAnalyzerSettings.Instance.CustomFormatProvider)
        UpdateStockLeg(leg, currentPrice, currentDate, lastDateTraded)
        Return leg
    End Function

    Public Sub UpdateStockLeg(leg As StockLeg, currentPrice As Decimal, currentDate As Date, lastTradedDate As Date) Implements IStockLegBuilder.UpdateStockLeg
        leg.CurrentPrice = currentPrice
        leg.CurrentDate = currentDate
        leg.LastDateTraded = lastTradedDate
        Dim lastAvailableDate = _stockDataRepository.GetStockLastAvailableDate(leg.StockTrade.Symbol)
        If lastAvailableDate.HasValue AndAlso currentDate <= lastAvailableDate.Value Then
            leg.AnalysisType = ProGraphics.AnalysisType.Identicle
        Else
            leg.AnalysisType = ProGraphics.AnalysisType.Theoretical
        End If
    End Sub
End Class
