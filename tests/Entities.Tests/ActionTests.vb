Public Class ActionTests

    Private Shared Function RoundTrip(ByVal ParamArray steps As cOrderActionBase()) As cOrderActionCollection
        Dim written As New cOrderActionCollection
        For Each s As cOrderActionBase In steps
            written.AddItem(s)
        Next
        Dim read As New cOrderActionCollection
        read.Init(written.BuildOrderXML)
        Return read
    End Function

    ' The steps an order writes are read back as the same kinds with their values.
    <Fact>
    Public Sub OrderStepsAreReadBackFromTheirXml()
        Dim registration As New cAddSeminarRegistrationAction With {.OrderID = 77, .SeminarID = 12, .CustomerID = 5001}
        Dim read = RoundTrip(New cBillingItemAction With {.SubItemTypeID = 201, .FinalPrice = 199D},
                             New cRefundAction With {.PreviousOrderID = 41},
                             New cOrderMethodAction With {.PMethodType = enPaymentTypes.CreditCard},
                             New cUseCustomerCredit With {.CustomerCreditID = 9},
                             New cAddShipmentPackageAction With {.PackageTypeID = 10},
                             registration)

        Assert.Equal(6, read.Count())
        Assert.Equal(199D, CType(read.GetActionOfType(GetType(cBillingItemAction)), cBillingItemAction).FinalPrice)
        Assert.Equal(41, CType(read.GetActionOfType(GetType(cRefundAction)), cRefundAction).PreviousOrderID)
        Assert.Equal(6, CType(read.GetActionOfType(GetType(cOrderMethodAction)), cOrderMethodAction).PMethodType)
        Assert.Equal(9, CType(read.GetActionOfType(GetType(cUseCustomerCredit)), cUseCustomerCredit).CustomerCreditID)
        Assert.Equal(10, CType(read.GetActionOfType(GetType(cAddShipmentPackageAction)), cAddShipmentPackageAction).PackageTypeID)
        Dim readRegistration = CType(read.GetActionOfType(GetType(cAddSeminarRegistrationAction)), cAddSeminarRegistrationAction)
        Assert.Equal(77, readRegistration.OrderID)
        Assert.Equal(12, readRegistration.SeminarID)
    End Sub

    ' Steps are renumbered in list order, unknown kinds are skipped, and top-level billing
    ' items are among all billing items.
    <Fact>
    Public Sub CollectionRenumbersStepsAndSkipsUnknownKinds()
        Dim actions As New cOrderActionCollection
        actions.Init("<OrderActions><action type='Nonesuch' stepOrder='1'/><action type='BillingItemAction' stepOrder='9'><SubItemTypeID>101</SubItemTypeID></action><action type='Billing' stepOrder='4'><OrderAmount>5</OrderAmount></action></OrderActions>")
        Assert.Equal(2, actions.Count())
        Assert.Contains("type='BillingItemAction' stepOrder='1'", actions.BuildOrderXML)
        Assert.Single(actions.GetAllBillingItems())
        Assert.True(cOrderActionValidators.BillingActionHasItems(actions))

        actions.Items.RemoveAt(0)
        Assert.False(cOrderActionValidators.BillingActionHasItems(actions))
    End Sub

    ' A click-and-buy cancellation keeps its profile through its XML.
    <Fact>
    Public Sub ProfileCancellationKeepsItsProfile()
        Dim node As New Xml.XmlDocument
        node.LoadXml("<action type='CancelClickAndBuyProfile' stepOrder='1'><ProfileID>P-42</ProfileID></action>")
        Dim cancel As New cCancelClickAndBuyProfile
        cancel.Init(node.DocumentElement)
        Assert.Contains("<ProfileID>P-42</ProfileID>", cancel.BuildXML())
    End Sub

    ' A cancellation reason with an ampersand, a subscription's access mask and a purchase
    ' without subscription items come back from the steps' XML.
    <Fact>
    Public Sub CancelReasonMaskAndBarePurchaseAreReadBack()
        Dim read = RoundTrip(New cCancelSubscriptionAction With {.SelectedReason = "Price & support"},
                             New cCreateSubscriptionAction With {.MaskValue = 12UL},
                             New cPurchaseSubscriptionAction)

        Assert.Equal("Price & support", CType(read.GetActionOfType(GetType(cCancelSubscriptionAction)), cCancelSubscriptionAction).SelectedReason)
        Assert.Equal(12UL, CType(read.GetActionOfType(GetType(cCreateSubscriptionAction)), cCreateSubscriptionAction).MaskValue)
        Assert.NotNull(read.GetActionOfType(GetType(cPurchaseSubscriptionAction)))
    End Sub

End Class
