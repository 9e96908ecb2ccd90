Namespace Global.PelriRel.ProGraphics.Calculators

    ''' <summary>
    ''' Black-Scholes (Merton) values of a European call and put. Rates, yield and volatility are
    ''' fractions a year (0.05 = 5%); time runs in calendar days over 365. Theta is per day, vega
    ''' and rho per one point (0.01) of volatility or rate.
    ''' </summary>
    Public Class BlackScholesCalculator
        Private Const DaysPerYear As Double = 365

        Private ReadOnly _calculationDate As Date
        Private ReadOnly _stockPrice As Double
        Private ReadOnly _strikePrice As Double
        Private ReadOnly _expirationDate As Date
        Private ReadOnly _interestRate As Double
        Private ReadOnly _volatility As Double
        Private ReadOnly _dividendYield As Double

        Public Sub New(calculationDate As Date, stockPrice As Decimal, strikePrice As Decimal, expirationDate As Date, interestRate As Decimal, volatility As Decimal, useDividends As Boolean, dividendYield As Decimal)
            Me.New(calculationDate, stockPrice, strikePrice, expirationDate, interestRate, volatility, useDividends, dividendYield, 0)
        End Sub

        ''' <summary>
        ''' timesDividendPaid above 0 treats the yield as paid that many times a year and prices
        ''' with the continuous yield that gives the same return; 0 takes it as continuous.
        ''' </summary>
        Public Sub New(calculationDate As Date, stockPrice As Decimal, strikePrice As Decimal, expirationDate As Date, interestRate As Decimal, volatility As Decimal, useDividends As Boolean, dividendYield As Decimal, timesDividendPaid As Integer)
            _calculationDate = calculationDate
            _stockPrice = CDbl(stockPrice)
            _strikePrice = CDbl(strikePrice)
            _expirationDate = expirationDate
            _interestRate = CDbl(interestRate)
            _volatility = CDbl(volatility)
            If useDividends Then
                If timesDividendPaid > 0 Then
                    _dividendYield = timesDividendPaid * Math.Log(1 + CDbl(dividendYield) / timesDividendPaid)
                Else
                    _dividendYield = CDbl(dividendYield)
                End If
            End If
        End Sub

        Public Function GetValue() As BlackScholesValue
            Dim result As New BlackScholesValue
            Dim t As Double = (_expirationDate.Date - _calculationDate.Date).TotalDays / DaysPerYear
            Dim s As Double = _stockPrice, k As Double = _strikePrice
            Dim stockDiscount As Double = Math.Exp(-_dividendYield * Math.Max(t, 0))
            Dim strikeDiscount As Double = Math.Exp(-_interestRate * Math.Max(t, 0))
            Dim callValue, putValue As Double

            If t <= 0 OrElse _volatility <= 0 OrElse s <= 0 OrElse k <= 0 Then
                ' No time value: the discounted forward less the strike, or nothing.
                callValue = Math.Max(s * stockDiscount - k * strikeDiscount, 0)
                putValue = Math.Max(k * strikeDiscount - s * stockDiscount, 0)
                result.DeltaCall = If(callValue > 0, ToDecimal(stockDiscount), 0D)
                result.DeltaPut = If(putValue > 0, ToDecimal(-stockDiscount), 0D)
            Else
                Dim sqrtT As Double = Math.Sqrt(t)
                Dim d1 As Double = (Math.Log(s / k) + (_interestRate - _dividendYield + _volatility * _volatility / 2) * t) / (_volatility * sqrtT)
                Dim d2 As Double = d1 - _volatility * sqrtT
                Dim densityD1 As Double = NormalDensity(d1)

                callValue = s * stockDiscount * NormalCdf(d1) - k * strikeDiscount * NormalCdf(d2)
                putValue = k * strikeDiscount * NormalCdf(-d2) - s * stockDiscount * NormalCdf(-d1)

                result.DeltaCall = ToDecimal(stockDiscount * NormalCdf(d1))
                result.DeltaPut = ToDecimal(-stockDiscount * NormalCdf(-d1))
                result.Gamma = ToDecimal(stockDiscount * densityD1 / (s * _volatility * sqrtT))
                result.Vega = ToDecimal(s * stockDiscount * densityD1 * sqrtT / 100)
                Dim timeDecay As Double = -s * stockDiscount * densityD1 * _volatility / (2 * sqrtT)
                result.ThetaCall = ToDecimal((timeDecay - _interestRate * k * strikeDiscount * NormalCdf(d2) + _dividendYield * s * stockDiscount * NormalCdf(d1)) / DaysPerYear)
                result.ThetaPut = ToDecimal((timeDecay + _interestRate * k * strikeDiscount * NormalCdf(-d2) - _dividendYield * s * stockDiscount * NormalCdf(-d1)) / DaysPerYear)
                result.RhoCall = ToDecimal(k * t * strikeDiscount * NormalCdf(d2) / 100)
                result.RhoPut = ToDecimal(-k * t * strikeDiscount * NormalCdf(-d2) / 100)
            End If

            result.CallValue = ToDecimal(callValue)
            result.PutValue = ToDecimal(putValue)
            If callValue > 0 Then result.Lambda = ToDecimal(CDbl(result.DeltaCall) * s / callValue)
            result.CallTimePremium = ToDecimal(callValue - Math.Max(s - k, 0))
            result.PutTimePremium = ToDecimal(putValue - Math.Max(k - s, 0))
            Return result
        End Function

        ''' <summary>Drops the last digits of a double, which carry only rounding noise.</summary>
        Private Shared Function ToDecimal(value As Double) As Decimal
            Return CDec(Math.Round(value, 10))
        End Function

        ''' <summary>The standard normal distribution function (Hart's algorithm, double precision).</summary>
        Friend Shared Function NormalCdf(x As Double) As Double
            Dim z As Double = Math.Abs(x)
            Dim p As Double
            If z > 37 Then
                p = 0
            Else
                Dim e As Double = Math.Exp(-z * z / 2)
                If z < 7.07106781186547 Then
                    Dim n As Double = ((((((0.0352624965998911 * z + 0.700383064443688) * z + 6.37396220353165) * z + 33.912866078383) * z + 112.079291497871) * z + 221.213596169931) * z + 220.206867912376)
                    Dim d As Double = (((((((0.0883883476483184 * z + 1.75566716318264) * z + 16.064177579207) * z + 86.7807322029461) * z + 296.564248779674) * z + 637.333633378831) * z + 793.826512519948) * z + 440.413735824752)
                    p = e * n / d
                Else
                    p = e / (z + 1 / (z + 2 / (z + 3 / (z + 4 / (z + 0.65))))) / 2.506628274631
                End If
            End If
            Return If(x > 0, 1 - p, p)
        End Function

        Friend Shared Function NormalDensity(x As Double) As Double
            Return Math.Exp(-x * x / 2) / Math.Sqrt(2 * Math.PI)
        End Function
    End Class

    ''' <summary>What BlackScholesCalculator.GetValue works out, per share.</summary>
    Public Class BlackScholesValue
        Public Property CallValue As Decimal
        Public Property PutValue As Decimal
        Public Property DeltaCall As Decimal
        Public Property DeltaPut As Decimal
        Public Property Gamma As Decimal
        Public Property ThetaCall As Decimal
        Public Property ThetaPut As Decimal
        Public Property Vega As Decimal
        Public Property RhoCall As Decimal
        Public Property RhoPut As Decimal
        ''' <summary>The call's elasticity: percent change of its value per percent of stock price.</summary>
        Public Property Lambda As Decimal
        Public Property CallTimePremium As Decimal
        Public Property PutTimePremium As Decimal
    End Class

    ''' <summary>Expiration and strike spacing rules of a region's listed options.</summary>
    Public Class BlackScholesUtility
        Private Const TheoreticalExpirationCount As Integer = 4
        Private ReadOnly _region As RegionCode

        Public Sub New(region As RegionCode)
            _region = region
        End Sub

        ''' <summary>
        ''' The spacing of listed strikes for a stock price: 2.5 up to 25, 5 up to 200, else 10
        ''' (wideStrikes); the narrower listings use 1, 2.5 and 5. Below 5 strikes are 0.5 apart.
        ''' </summary>
        Public Function GetInterval(stockPrice As Decimal, wideStrikes As Boolean) As Decimal
            If stockPrice < 5 Then Return 0.5D
            If stockPrice <= 25 Then Return If(wideStrikes, 2.5D, 1D)
            If stockPrice <= 200 Then Return If(wideStrikes, 5D, 2.5D)
            Return If(wideStrikes, 10D, 5D)
        End Function

        ''' <summary>The next monthly expirations after tradeDate, by the region's expiration-day rule.</summary>
        Public Function GetNextExpirationDates(tradeDate As Date) As IEnumerable(Of Date)
            Dim result As New List(Of Date)
            Dim month As New Date(tradeDate.Year, tradeDate.Month, 1)
            Do While result.Count < TheoreticalExpirationCount
                Dim expirationDate = Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.DateFunctions.GetExpireDayCountryAware(month.Month, month.Year, _region)
                If expirationDate > tradeDate.Date Then result.Add(expirationDate)
                month = month.AddMonths(1)
            Loop
            Return result
        End Function
    End Class

    Public Class StrikePriceCalculator
        Private Const StrikesEachSide As Integer = 10

        ''' <summary>
        ''' The listed-strike ladder around a stock price: the strike nearest the price and ten
        ''' either side, none at or below zero.
        ''' </summary>
        Public Function GetTheoreticalStrikes(stockPrice As Decimal) As IEnumerable(Of Decimal)
            Dim interval = New BlackScholesUtility(RegionCode.None).GetInterval(stockPrice, True)
            Dim nearest As Decimal = Math.Round(stockPrice / interval, MidpointRounding.AwayFromZero) * interval
            Dim result As New List(Of Decimal)
            For i As Integer = -StrikesEachSide To StrikesEachSide
                Dim strike = nearest + i * interval
                If strike > 0 Then result.Add(strike)
            Next
            Return result
        End Function
    End Class

End Namespace
