Public Class SubscriptionTests

    ' Converting a subscription trial stops the trial as converted, creates the
    ' subscription and bills its items in full; the step reads back from its XML.
    <Fact>
    Public Sub TrialConversionBuildsStopCreateAndBillingSteps()
        Dim catalog = TestData.Catalog()
        Dim customer = TestData.Customer()
        Dim manager As New ChangeSubscriptionManager
        manager.setNewSub(New SubInfoWrapper(TestData.Subscription(1, 1, "101:1001:49.95"), catalog))
        manager.setCustomer(customer)
        manager.setCatalog(catalog)
        manager.setUserID(7)

        Dim convert As cConvertSubscriptionTrialAction = manager.getConvertSubscriptionTrialActions(33, Today, Today.AddDays(-1))

        Assert.Equal(CInt(enTrialChangeTypes.Converted), convert.StopTrialAction.TrialChangeTypeID)
        Assert.Equal(CInt(enSubChangeTypes.AddedSubOnBillingDay), convert.CreateSubscriptionAction.SubChangeTypeID)
        Assert.Equal(49.95D, convert.BillingItems.Cast(Of cBillingItemAction)().Single().FinalPrice)
        Assert.Equal(49.95D, convert.BillingAction.OrderAmount)

        Dim read As New cOrderActionCollection
        read.Init("<OrderActions>" & convert.BuildXML() & "</OrderActions>")
        Assert.Equal(33, CType(read.Items(0), cConvertSubscriptionTrialAction).StopTrialAction.TrialID)
    End Sub

    ' An active subscription gives subscription access, an expired one none.
    <Fact>
    Public Sub AccessTypeFollowsSubscriptionStatus()
        Assert.Equal(enSubAccessType.Subscription, New SubInfoWrapper(TestData.Subscription(enSubscriptionStatus.Active, 1)).AccessType())
        Assert.Equal(enSubAccessType.None, New SubInfoWrapper(TestData.Subscription(enSubscriptionStatus.Expired, 1)).AccessType())
        Assert.True(New SubInfoWrapper(TestData.Subscription(enSubscriptionStatus.Active, 1)).IsActiveSubscriber())
    End Sub

    ' A customer with no subscription has no access, and one on a live trial has trial access.
    <Fact>
    Public Sub CustomerWithoutSubscriptionIsNoSubscriber()
        Assert.Equal(enSubAccessType.None, New SubInfoWrapper(New SubInfo).AccessType())
        Dim onTrial As New SubInfo
        onTrial.TrialInfo.AddTrialInfoRow(5001, 61, 131, Today.AddDays(-3), Today.AddDays(11), 1, 0, 1, "", 1, 1, 7, 1)
        Assert.Equal(enSubAccessType.Trial, New SubInfoWrapper(onTrial).AccessType())
    End Sub

    ' The refund step carries the sum of the refunded billing items.
    <Fact>
    Public Sub RefundActionCarriesTheRefundedAmount()
        Dim catalog = TestData.Catalog()
        Dim helper As New SubInfoActionHelpers
        helper.setSubInfo(New SubInfoWrapper(TestData.Subscription(enSubscriptionStatus.Active, 1, "101:1001:49.95"), catalog))
        helper.setCatalog(catalog)
        Dim items As New cOrderActionCollection
        items.AddItem(New cBillingItemAction With {.SubItemTypeID = 101, .CreditPrice = 33.3D, .FinalPrice = -33.3D})
        items.AddItem(New cBillingItemAction With {.SubItemTypeID = 201, .CreditPrice = 20D, .FinalPrice = -20D})

        Assert.Equal(-53.3D, helper.MyRefundAction(TestData.Customer().BillingPrefs, items).OrderAmount)
    End Sub

    ' A subscription holding items goes through binary serialization with its items.
    <Fact>
    Public Sub SubscriptionWithItemsSerializesToBinary()
        Dim info As New SubscriptionInfo With {.SubscriptionID = 900}
        info.SubscriptionItems.Add(New SubscriptionItem(1, 900, 101, 1001, 0UL, 49.95D))
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Using stream As New IO.MemoryStream
            formatter.Serialize(stream, info)
            stream.Position = 0
            Assert.Equal(1001, CType(formatter.Deserialize(stream), SubscriptionInfo).SubscriptionItems(0).SubItemPriceID)
        End Using
    End Sub

    ' The trial records of a subscription keep their payment history ids.
    <Fact>
    Public Sub TrialRecordsKeepTheirPaymentHistory()
        Dim data As New SubInfo
        data.TrialInfo.AddTrialInfoRow(5001, 61, 131, Today.AddDays(-3), Today.AddDays(11), 1, 44, 1, "2026-01-05", 1, 1, 7, 1)
        Assert.Equal(44, New SubInfoDatasetAdapter(data).GetTrialInfo().Single().PaymentHistoryID)
    End Sub

End Class
