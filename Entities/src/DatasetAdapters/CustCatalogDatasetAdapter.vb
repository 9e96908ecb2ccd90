Namespace DatasetAdapters
  Public Class CustCatalogDatasetAdapter
    Implements ICustCatalogDatasetAdapter
    Private ReadOnly _catalog As CustCatalog

    Public Sub New(ByVal catalog As CustCatalog)
      _catalog = catalog
    End Sub

    Public ReadOnly Property CustCatalog() As CustCatalog Implements ICustCatalogDatasetAdapter.CustCatalog
      Get
        Return _catalog
      End Get
    End Property

    Public Function GetMarketAccessTrials() As System.Collections.Generic.IEnumerable(Of Entities.MarketAccessTrial) Implements Entities.ICustCatalogDatasetAdapter.GetMarketAccessTrials
      Dim r = _catalog.MarketAccessTrials.Select(Function(t) _
         New MarketAccessTrial(t.TrialProductTypeID, t.MarketID, t.AccessMethodID, t.PrimaryAccessRight)
        ).ToList()
      Return r
    End Function

    Public Function GetAccessRights() As IEnumerable(Of AccessRight) Implements ICustCatalogDatasetAdapter.GetAccessRights
      Dim additionalAccessRights As IEnumerable(Of AccessRight) = _catalog.typAccessRights.Select(Function(a) _
                                                                                                   New AccessRight(a.AccessRightID, a.AccessRight, CInt(a.Mask), a.DataAccess, a.PlugInAccess, a.Available, a.AccessMethodID, a.Description)).ToList

      Return additionalAccessRights
    End Function

    Public Function GetProductAccessRights() As System.Collections.Generic.IEnumerable(Of Entities.ProductAccessRight) Implements Entities.ICustCatalogDatasetAdapter.GetProductAccessRights
      Return _catalog.ProductAccessRights.Select(Function(p) _
                   New ProductAccessRight(p.SubAccessID, p.ProductTypeID, p.AccessRightID)
                   ).ToList
    End Function

    Public Function GetMarketAccessProducts() As System.Collections.Generic.IEnumerable(Of Entities.MarketAccessProduct) Implements Entities.ICustCatalogDatasetAdapter.GetMarketAccessProducts
      Return _catalog.MarketAccessProdsForPicker.Where(Function(m) m.ItemType <> "PlgIn").Select(Function(m) _
          New MarketAccessProduct(m.ProductTypeID, CInt(IIf(m.ItemType.ToUpper = "BASE", MarketAccessProductKinds.BaseSubscriptionProduct, MarketAccessProductKinds.AddOnSubscriptionproduct)), New MarketAccessRight(m.MarketID, m.AccessMethodID))
          ).ToList
    End Function

    Public Function GetProductTypes() As System.Collections.Generic.IEnumerable(Of Entities.ProductType) Implements Entities.ICustCatalogDatasetAdapter.GetProductTypes
      Return _catalog.ProductTypes.Select(Function(p) _
                                      New ProductType(p.ProductTypeID, p.ProductType, p.SubItemClassID, p.CategoryID, p.Subscribable)
      )
    End Function

    Public Function GetPluginPrices() As System.Collections.Generic.IEnumerable(Of Entities.PluginPrice) Implements Entities.ICustCatalogDatasetAdapter.GetPluginPrices
      Return _catalog.NewSubscriptionChoices.Where(Function(npc) npc.CurrencyID = 1 And npc.PaymentFrequencyID = 4) _
                                            .Select(Function(npc) New PluginPrice(npc.ProductTypeID, npc.price))
    End Function

    Public Function GetAutoConvertChoices() As System.Collections.Generic.IEnumerable(Of Entities.AutoConvertChoice) Implements Entities.ICustCatalogDatasetAdapter.GetAutoConvertChoices
      Return _catalog.typAutoConvertChoices.Select(Function(ac) New AutoConvertChoice(ac.AutoConvertOptionID, ac.TrialProductTypeID, ac.SubItemPriceID, ac.DiscountID, ac.DefaultChoice, ac.ChoiceAvailable))
    End Function

    Public Function GetProductFrequencyPrices() As IEnumerable(Of ProductFrequencyPrice) Implements ICustCatalogDatasetAdapter.GetProductFrequencyPrices
      Return _catalog.ProductFrequencyPrices.Select(Function(pf) New ProductFrequencyPrice(pf.SubItemPriceID, pf.ProductTypeID, pf.PaymentFrequencyID, pf.price, pf.CurrencyID, pf.AvailableNewPurchase, pf.AvailableRenewal, pf.AvailableChange, pf.PricingGroupId))
    End Function

    Public Function GetDiscountsAndProducts() As IEnumerable(Of DiscountAndProduct) Implements ICustCatalogDatasetAdapter.GetDiscountsAndProducts
      Return _catalog.BillRptDiscountProducts _
        .Select(Function(s) New DiscountAndProduct(s.BRDiscountProdID, s.DiscountTypeID, s.ProductTypeID))
    End Function

    Public Function GetProductPaymentFrequencies() As IEnumerable(Of ProductPaymentFrequency) Implements ICustCatalogDatasetAdapter.GetProductPaymentFrequencies
      Return _catalog.typPaymentFrequencies.Select(Function(tpf) New ProductPaymentFrequency(tpf.AutoRenew, tpf.NumUnits, tpf.PaymentFrequency, CType(tpf.PaymentFrequencyID, PaymentFrequency), tpf.UnitType))
    End Function


  End Class
End Namespace
