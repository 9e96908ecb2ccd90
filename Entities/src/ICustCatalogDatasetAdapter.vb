''' <summary>
''' Exposes a read-only CustCatalog plus ten functions, each returning an IEnumerable of one kind of
''' catalog record such as access rights, product types or prices. Because results are typed as
''' sequences, callers are promised only enumeration, not indexing or adding.
''' </summary>
Public Interface ICustCatalogDatasetAdapter
    ReadOnly Property CustCatalog() As CustCatalog
    Function GetMarketAccessTrials() As IEnumerable(Of MarketAccessTrial)
    Function GetAccessRights() As IEnumerable(Of AccessRight)
    Function GetProductAccessRights() As IEnumerable(Of ProductAccessRight)
    Function GetMarketAccessProducts() As IEnumerable(Of MarketAccessProduct)
    Function GetProductTypes() As IEnumerable(Of ProductType)
    Function GetPluginPrices() As IEnumerable(Of PluginPrice)
    Function GetAutoConvertChoices() As IEnumerable(Of AutoConvertChoice)
    Function GetProductFrequencyPrices() As IEnumerable(Of ProductFrequencyPrice)
    Function GetDiscountsAndProducts() As IEnumerable(Of DiscountAndProduct)
    Function GetProductPaymentFrequencies() As IEnumerable(Of ProductPaymentFrequency)
End Interface
