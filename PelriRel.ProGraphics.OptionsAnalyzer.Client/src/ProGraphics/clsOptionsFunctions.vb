Imports System.Net
Imports System.Text

''' <summary>Probability bands and the HTML reports of a trade.</summary>
Public Class clsOptionsFunctions

    ''' <summary>What AnalysisByPriceCalculator.GetMaxGainLoss finds.</summary>
    Public Class MaxGainLoss
        Public Property CalcType As CalculationType
        Public Property MaxGain As Decimal
        ''' <summary>The lowest profit, so a loss is negative.</summary>
        Public Property MaxLoss As Decimal
    End Class

    Private Function Format(ByVal fmt As String, ByVal ParamArray arg() As Object) As String
        Return String.Format(OptionsAnalyzerSettings.Instance.CustomFormatProvider, fmt, arg)
    End Function

    ''' <summary>
    ''' The band the stock price stays in with the chosen confidence, day by day from the trade
    ''' date: price x e^(+/- deviations x volatility x sqrt(days / 365)). Tables "Upper" and
    ''' "Lower" hold Date and Trading_Band; maxStockPrice and minStockPrice come back as the
    ''' band's extremes.
    ''' </summary>
    Public Function GetProbabiltyDS(deviationsFromMean As Decimal, volatility As Decimal, stockPrice As Decimal, days As Integer, tradeDate As Date, ByRef maxStockPrice As Decimal, ByRef minStockPrice As Decimal) As DataSet
        Dim ds As New DataSet
        Dim upper = ds.Tables.Add("Upper")
        Dim lower = ds.Tables.Add("Lower")
        For Each dt In New DataTable() {upper, lower}
            dt.Columns.Add("Date", GetType(Date))
            dt.Columns.Add("Trading_Band", GetType(Decimal))
        Next

        maxStockPrice = stockPrice
        minStockPrice = stockPrice
        For day As Integer = 0 To days
            Dim spread As Double = CDbl(deviationsFromMean) * CDbl(volatility) * Math.Sqrt(day / 365.0)
            Dim high = CDec(CDbl(stockPrice) * Math.Exp(spread))
            Dim low = CDec(CDbl(stockPrice) * Math.Exp(-spread))
            upper.Rows.Add(tradeDate.AddDays(day), high)
            lower.Rows.Add(tradeDate.AddDays(day), low)
            maxStockPrice = Math.Max(maxStockPrice, high)
            minStockPrice = Math.Min(minStockPrice, low)
        Next
        Return ds
    End Function

    ''' <summary>The trade analysed by price for the analysis report (see AnalysisByPriceCalculator).</summary>
    Public Function GetAnalysisReportData(minPrice As Decimal, maxPrice As Decimal, increment As Decimal, analysisDate As Date, optionPlays As clsOptionPlays) As DataSet
        Return AnalysisByPriceCalculator.GetAnalysisByPrice(analysisDate, optionPlays, minPrice, maxPrice, increment)
    End Function

    ''' <summary>
    ''' The P/L by price report: the legs, then a row per price with each leg's and the net
    ''' profit; the row of startPrice is bold.
    ''' </summary>
    Public Function BuildPLHTMLPage(analysisDate As Date, analysisData As DataSet, optionPlays As clsOptionPlays, startPrice As Decimal) As String
        Dim html As New StringBuilder
        Dim trades = analysisData.Tables("Trades")
        AppendPageStart(html, "Profit/Loss Analysis", Format("Analysis date: {0:d}", analysisDate))
        AppendLegList(html, optionPlays)

        html.Append("<table border=""1"" cellspacing=""0"" cellpadding=""3""><tr><th>Stock Price</th>")
        For i As Integer = 0 To optionPlays.NumOptionTrades - 1
            html.Append("<th>").Append(Encode(optionPlays.OptionLegs(i).TradeName)).Append("</th>")
        Next
        For i As Integer = 0 To optionPlays.NumStockTrades - 1
            html.Append("<th>").Append(Encode(optionPlays.StockLegs(i).StockTrade.TradeName)).Append("</th>")
        Next
        html.Append("<th>Net P/L</th></tr>").AppendLine()

        For Each row As DataRow In trades.Rows
            Dim isStart = CDec(row("StockPrice")) = startPrice
            html.Append(If(isStart, "<tr style=""font-weight:bold"">", "<tr>"))
            html.Append("<td>").Append(Encode(Format("{0:C}", row("StockPrice")))).Append("</td>")
            For i As Integer = 0 To optionPlays.NumOptionTrades - 1
                AppendMoneyCell(html, CDec(row(TradeNameGenerator.GetUniqueOptionTradeName(i))))
            Next
            For i As Integer = 0 To optionPlays.NumStockTrades - 1
                AppendMoneyCell(html, CDec(row(TradeNameGenerator.GetUniqueStockTradeName(i))))
            Next
            AppendMoneyCell(html, CDec(row("NetProfit")))
            html.Append("</tr>").AppendLine()
        Next
        html.Append("</table>")
        AppendPageEnd(html)
        Return html.ToString()
    End Function

    ''' <summary>The trade simulation report: the Simulation table of AnalysisByDateCalculator as a page.</summary>
    Public Function BuildAnalysisPage(analysisData As DataSet, optionPlays As clsOptionPlays) As String
        Dim html As New StringBuilder
        Dim simulation = analysisData.Tables("Simulation")
        AppendPageStart(html, "Trade Simulation", "")
        AppendLegList(html, optionPlays)

        html.Append("<table border=""1"" cellspacing=""0"" cellpadding=""3""><tr>")
        For Each column As DataColumn In simulation.Columns
            html.Append("<th>").Append(Encode(column.Caption)).Append("</th>")
        Next
        html.Append("</tr>").AppendLine()
        For i As Integer = 0 To simulation.Rows.Count - 1
            html.Append("<tr>")
            For Each column As DataColumn In simulation.Columns
                ' The display table holds text; the date is taken from the typed table beside it.
                Dim value As String = If(column.ColumnName = "Date", Format("{0:d}", analysisData.Tables("Table").Rows(i)("Date")), Convert.ToString(simulation.Rows(i)(column)))
                html.Append("<td>").Append(Encode(value)).Append("</td>")
            Next
            html.Append("</tr>").AppendLine()
        Next
        html.Append("</table>")
        AppendPageEnd(html)
        Return html.ToString()
    End Function

    Private Sub AppendPageStart(html As StringBuilder, title As String, subtitle As String)
        html.Append("<html><head><meta charset=""utf-16""><title>").Append(Encode(title)).Append("</title></head>")
        html.Append("<body style=""font-family:Arial""><h2>").Append(Encode(title)).Append("</h2>").AppendLine()
        If subtitle.Length > 0 Then html.Append("<p>").Append(Encode(subtitle)).Append("</p>").AppendLine()
    End Sub

    Private Sub AppendLegList(html As StringBuilder, optionPlays As clsOptionPlays)
        html.Append("<ul>")
        For Each leg In optionPlays.OptionLegs
            html.Append("<li>").Append(Encode(Format("{0} at {1:C}", leg.TradeName, leg.OptionTrade.StartPremium))).Append("</li>")
        Next
        For Each leg In optionPlays.StockLegs
            html.Append("<li>").Append(Encode(leg.TradeName)).Append("</li>")
        Next
        html.Append("</ul>").Append("<p>").Append(Encode(Format("Cr/(Dr): {0:CM}", optionPlays.TotalCost))).Append("</p>").AppendLine()
    End Sub

    Private Sub AppendMoneyCell(html As StringBuilder, value As Decimal)
        html.Append("<td style=""color:").Append(If(value < 0, "red", "green")).Append(""">")
        html.Append(Encode(Format("{0:CM}", value))).Append("</td>")
    End Sub

    Private Sub AppendPageEnd(html As StringBuilder)
        html.Append("</body></html>")
    End Sub

    Private Shared Function Encode(text As String) As String
        Return WebUtility.HtmlEncode(text)
    End Function
End Class

Namespace Global.PelriRel.ProGraphics.OptionsAnalyzer.Probability

    Public Class cStandardDeviation
        ''' <summary>
        ''' How many standard deviations either side of the mean hold the given share (a
        ''' fraction, 0.6827 gives 1, 0.9973 gives 3) of a normal distribution.
        ''' </summary>
        Public Function GetStdDevFromPercentage(percentage As Decimal) As Decimal
            If percentage <= 0 OrElse percentage >= 1 Then Throw New ArgumentOutOfRangeException("percentage", percentage, "The share must lie between 0 and 1.")
            Dim target As Double = (1 + CDbl(percentage)) / 2
            Dim low As Double = 0, high As Double = 10
            For i As Integer = 1 To 60
                Dim middle As Double = (low + high) / 2
                If Global.PelriRel.ProGraphics.Calculators.BlackScholesCalculator.NormalCdf(middle) < target Then low = middle Else high = middle
            Next
            Return CDec(Math.Round((low + high) / 2, 6))
        End Function
    End Class

End Namespace
