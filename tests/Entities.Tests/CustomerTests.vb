Public Class CustomerTests

    ' The customer record wraps its rows: contact, addresses by type, payment and type.
    <Fact>
    Public Sub CustomerRecordWrapsItsRows()
        Dim customer = TestData.Customer()
        Assert.Equal(5001, customer.CustomerID)
        Assert.Equal("jane.doe@example.com", customer.ContactInfo.Email)
        Assert.Equal("62701", customer.AddressInfo.BillingAddress.PostCode)
        Assert.Equal("1111", customer.BillingPrefs.Last4)
        Assert.False(customer.IsElite)

        customer.CustomerTypeID = EntCustomerType.Premier
        Assert.True(customer.IsElite)
    End Sub

End Class
