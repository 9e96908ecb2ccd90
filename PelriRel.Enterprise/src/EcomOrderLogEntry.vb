''' <summary>
''' This represents an EcomOrderLog class, to be used for input on the order; both before and after the transaction.
''' The idea is that data from both the shopping cart and enterpriseOrder will be collected here to input them
''' together into the log table, TblEcomOrderLogs.
''' </summary>
Public Class EcomOrderLogEntry

    ''' <summary>
    ''' Takes all 30 values by position, and there is no parameterless alternative, so every caller
    ''' must supply each one. Many neighbouring parameters share a type: runs of Strings for the
    ''' address parts and six Integers for source, region and access-level ids. Two swapped
    ''' arguments therefore compile without error, and named arguments avoid that. Values are stored
    ''' as given, with no trimming or null checks.
    ''' </summary>
    Sub New(ByVal sessionId As String, ByVal referrerId As Integer, ByVal lastFullUrl As String, ByVal contactSalutation As String, ByVal contactFirstName As String, ByVal contactLastName As String, ByVal contactTelephone As String, ByVal contactEmail As String, ByVal billingAddress1 As String, ByVal billingAddress2 As String, ByVal billingCountry As String, ByVal billingStateOrProvince As String, ByVal billingCity As String, ByVal billingZip As String, ByVal shippingFirstName As String, ByVal shippingLastName As String, ByVal shippingAddress1 As String, ByVal shippingAddress2 As String, ByVal shippingCountry As String, ByVal shippingStateOrProvince As String, ByVal shippingCity As String, ByVal shippingZip As String, ByVal username As String, ByVal primarySourceId As Integer, ByVal secondarySourceId As Integer, ByVal primaryRegionCode As Integer, ByVal secondaryRegionCode As Integer, ByVal primaryAccessLevelId As Integer, ByVal secondaryAccessLevelId As Integer, ByVal orderId As Integer)
        Me.SessionId = sessionId
        Me.ReferrerId = referrerId
        Me.LastFullUrl = lastFullUrl
        Me.ContactSalutation = contactSalutation
        Me.ContactFirstName = contactFirstName
        Me.ContactLastName = contactLastName
        Me.ContactTelephone = contactTelephone
        Me.ContactEmail = contactEmail
        Me.BillingAddress1 = billingAddress1
        Me.BillingAddress2 = billingAddress2
        Me.BillingCountry = billingCountry
        Me.BillingStateOrProvince = billingStateOrProvince
        Me.BillingCity = billingCity
        Me.BillingZip = billingZip
        Me.ShippingFirstName = shippingFirstName
        Me.ShippingLastName = shippingLastName
        Me.ShippingAddress1 = shippingAddress1
        Me.ShippingAddress2 = shippingAddress2
        Me.ShippingCountry = shippingCountry
        Me.ShippingStateOrProvince = shippingStateOrProvince
        Me.ShippingCity = shippingCity
        Me.ShippingZip = shippingZip
        Me.Username = username
        Me.PrimarySourceId = primarySourceId
        Me.SecondarySourceId = secondarySourceId
        Me.PrimaryRegionCode = primaryRegionCode
        Me.SecondaryRegionCode = secondaryRegionCode
        Me.PrimaryAccessLevelId = primaryAccessLevelId
        Me.SecondaryAccessLevelId = secondaryAccessLevelId
        Me.OrderId = orderId
    End Sub
    ''' <summary>
    ''' Unlike the DataContract classes, these are auto-implemented properties with public setters,
    ''' so any value can be changed after construction, and the class has no DataContract
    ''' attributes.
    ''' </summary>
    Public Property SessionId As String
    Public Property ReferrerId As Integer
    Public Property LastFullUrl As String
    Public Property ContactSalutation As String
    Public Property ContactFirstName As String
    Public Property ContactLastName As String
    Public Property ContactTelephone As String
    Public Property ContactEmail As String
    ''' <summary>
    ''' The billing block has no name fields; only the shipping block carries its own first and last
    ''' name, alongside the contact name above.
    ''' </summary>
    Public Property BillingAddress1 As String
    Public Property BillingAddress2 As String
    Public Property BillingCountry As String
    Public Property BillingStateOrProvince As String
    Public Property BillingCity As String
    Public Property BillingZip As String
    Public Property ShippingFirstName As String
    Public Property ShippingLastName As String
    Public Property ShippingAddress1 As String
    Public Property ShippingAddress2 As String
    Public Property ShippingCountry As String
    Public Property ShippingStateOrProvince As String
    Public Property ShippingCity As String
    Public Property ShippingZip As String
    Public Property Username As String
    ''' <summary>
    ''' Source, region code and access level each come as a primary and secondary Integer pair; 0 is
    ''' an ordinary value here, since nothing marks it as absent.
    ''' </summary>
    Public Property PrimarySourceId As Integer
    Public Property SecondarySourceId As Integer
    Public Property PrimaryRegionCode As Integer
    Public Property SecondaryRegionCode As Integer
    Public Property PrimaryAccessLevelId As Integer
    Public Property SecondaryAccessLevelId As Integer
    ''' <summary>
    ''' OrderId is a plain Integer, not nullable, so an entry built before an order id is known must
    ''' still be given some Integer.
    ''' </summary>
    Public Property OrderId As Integer
End Class
