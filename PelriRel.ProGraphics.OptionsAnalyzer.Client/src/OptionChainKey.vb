''' <summary>
''' Caches built option chains per symbol, pricing date and dividend setting. OptionChainRepository
''' reads UseDividends from the shared settings on each call and makes it part of the key, so
''' turning dividends on or off gives a separately built chain instead of reusing one built under
''' the other setting. OptionChainKeyComparer supplies value equality, so two separately created
''' keys with the same three values find the same dictionary entry. Chains are built on first
''' request and are never evicted.
''' </summary>
Public Class OptionChainKey
    Public Property Symbol As String
    Public Property PricingDate As Date
    Public Property UseDividends As Boolean
End Class

Public Class OptionChainKeyComparer
    Implements IEqualityComparer(Of OptionChainKey)

    Public Function Equals1(x As OptionChainKey, y As OptionChainKey) As Boolean Implements IEqualityComparer(Of OptionChainKey).Equals
        ' All three fields must match. The dates compare exactly, including the time of day.
        Return x.Symbol = y.Symbol AndAlso x.PricingDate = y.PricingDate AndAlso x.UseDividends = y.UseDividends
    End Function

    Public Function GetHashCode1(obj As OptionChainKey) As Integer Implements IEqualityComparer(Of OptionChainKey).GetHashCode
        ' Combines the three field hashes with XOR, so keys that are equal under Equals1 always
        ' hash alike.
        Return obj.Symbol.GetHashCode() Xor obj.PricingDate.GetHashCode() Xor obj.UseDividends.GetHashCode()
    End Function
End Class

Public Class OptionChainRepository
    ''' <summary>
    ''' Without this comparer the dictionary would compare key objects by reference, and every call
    ''' would miss and rebuild the chain.
    ''' </summary>
    Private ReadOnly _optionChains As New Dictionary(Of OptionChainKey, IOptionChain)(New OptionChainKeyComparer)
    Private ReadOnly _settings As IOptionsAnalyzerSettings = OptionsAnalyzerSettings.Instance
    Private ReadOnly _stockDataRepository As IOptionsAnalyzerStockDataRepository = OptionsAnalyzerStockDataRepository.Instance

    Public Function GetOptionChain(symbol As String, pricingDate As Date) As IOptionChain

        Dim key As New OptionChainKey With {.Symbol = symbol, .PricingDate = pricingDate, .UseDividends = _settings.UseDividends}
        If Not _optionChains.ContainsKey(key) Then
            _optionChains.Add(key, BuildOptionChain(symbol, pricingDate))
        End If
        Return _optionChains(key)
    End Function

    Private Function BuildOptionChain(symbol As String, pricingDate As Date) As IOptionChain
        ' Builds with the current dividend setting, matching the key that GetOptionChain stores
        ' the result under.
        Dim builder As New OptionChainBuilder(_settings.UseDividends)
        Dim stockData As OptionsAnalyzerStockDataItem = _stockDataRepository.GetData(symbol, pricingDate)
        Return builder.BuildOptionChain(symbol, pricingDate, stockData)
    End Function
End Class
