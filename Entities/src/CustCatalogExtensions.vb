''' <summary>
''' Answers single-value lookups against a CustCatalog by filtering its MarketAccessTrials,
''' MarketAccessProdsForPicker, ProductFrequencyPrices and typAutoConvertChoices tables with LINQ.
''' Every function ends in First(), so a lookup with no matching row throws
''' InvalidOperationException instead of returning a default. The results chain: the primary market
''' feeds GetSecondaryMarketId, whose result feeds GetSecondaryAccessLevelId, and a market plus
''' access level select an add-on product type.
''' </summary>
Public Module CustCatalogExtensions

    ''' <summary>
    ''' Takes the first primary-access row for the trial type; when several match, the table's row
    ''' order decides which one wins.
    ''' </summary>
    Public Function GetPrimaryMarketId(ByVal productCatalog As CustCatalog, ByVal trialProductTypeId As Integer) As Integer
        Return (From md In productCatalog.MarketAccessTrials _
                Where md.TrialProductTypeID = trialProductTypeId And md.PrimaryAccessRight _
                Select md.MarketID).First()
    End Function

    Public Function GetAccessLevelId(ByVal productCatalog As CustCatalog, ByVal trialproductTypeId As Integer) As Integer
        Return (From md In productCatalog.MarketAccessTrials _
                Where md.TrialProductTypeID = trialproductTypeId And md.PrimaryAccessRight _
                Select md.AccessMethodID).First()
    End Function

    ''' <summary>
    ''' Excludes the primary market explicitly as well as primary rows, so a market listed both ways
    ''' for the trial is never returned as its own secondary.
    ''' </summary>
    Public Function GetSecondaryMarketId(ByVal productCatalog As CustCatalog, ByVal trialProductTypeID As Integer, ByVal primaryMarketid As Integer) As Integer
        Return (From md In productCatalog.MarketAccessTrials _
                Where md.TrialProductTypeID = trialProductTypeID And Not md.PrimaryAccessRight And Not md.MarketID = primaryMarketid _
                Select md.MarketID).First()
    End Function

    ''' <summary>
    ''' Of the secondary rows for that market, the highest AccessMethodID wins; rows with 1 and 3
    ''' give 3.
    ''' </summary>
    Public Function GetSecondaryAccessLevelId(ByVal productCatalog As CustCatalog, ByVal trialProductTypeId As Integer, ByVal secondaryMarketId As Integer) As Integer
        Return (From md In productCatalog.MarketAccessTrials _
                Where md.TrialProductTypeID = trialProductTypeId And Not md.PrimaryAccessRight And md.MarketID = secondaryMarketId _
                Select md.AccessMethodID _
                Order By AccessMethodID Descending).First()
    End Function

    ''' <summary>
    ''' When no add-on exists for the requested access level, this falls back to access method 2 in
    ''' the same market, and that fallback still throws if it is empty too.
    ''' </summary>
    Public Function GetAddOnProductTypeId(ByVal productCatalog As CustCatalog, ByVal marketId As Integer, ByVal accessLevelId As Integer) As Integer
        If (From map In productCatalog.MarketAccessProdsForPicker _
            Where map.AccessMethodID = accessLevelId And map.MarketID = marketId And map.ItemType = "AddOn" _
            Select map.ProductTypeID).Count() = 0 Then
            Return (From map In productCatalog.MarketAccessProdsForPicker _
                    Where map.AccessMethodID = 2 And map.MarketID = marketId And map.ItemType = "AddOn" _
                    Select map.ProductTypeID).First()
        Else
            Return (From map In productCatalog.MarketAccessProdsForPicker _
                    Where map.AccessMethodID = accessLevelId And map.MarketID = marketId And map.ItemType = "AddOn" _
                    Select map.ProductTypeID).First()
        End If
    End Function

    ''' <summary>
    ''' Only prices in currency 1 that are still available for new purchase qualify.
    ''' </summary>
    Public Function GetCurrentSubItemPriceId(ByVal productCatalog As CustCatalog, ByVal productTypeId As Integer, ByVal paymentFrequencyid As Integer) As Integer
        Return (From pfp In productCatalog.ProductFrequencyPrices _
                Where pfp.PaymentFrequencyID = paymentFrequencyid And pfp.ProductTypeID = productTypeId And pfp.AvailableNewPurchase And pfp.CurrencyID = 1 _
                Select pfp.SubItemPriceID).First()
    End Function

    ''' <summary>
    ''' Unlike GetCurrentSubItemPriceId, this does not require AvailableNewPurchase.
    ''' </summary>
    Public Function GetSubItemPriceIdForFreeCountryDiscount(ByVal productCatalog As CustCatalog, ByVal countryDiscountTypeId As Integer, ByVal paymentFrequencyid As Integer) As Integer
        Return (From pfp In productCatalog.ProductFrequencyPrices _
                Where pfp.PaymentFrequencyID = paymentFrequencyid And pfp.ProductTypeID = countryDiscountTypeId And pfp.CurrencyID = 1 _
                Select pfp.SubItemPriceID).First()
    End Function

    Public Function GetAutoConvertOptionId(ByVal productCatalog As CustCatalog, ByVal subitemPriceId As Integer) As Integer
        Return (From tfc In productCatalog.typAutoConvertChoices _
                Where tfc.SubItemPriceID = subitemPriceId _
                Select tfc.AutoConvertOptionID).First()
    End Function

End Module
