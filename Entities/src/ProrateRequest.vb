''' <summary>
''' Each DataMember is serialized under its property name, so renaming a property changes the
''' contract seen by the other side.
''' </summary>
<Runtime.Serialization.DataContract()>
Public Class ProrateRequest

#Region "  Member Variables  "

    ''' <summary>
    ''' Customer Id
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property CustomerId As Integer
    ''' <summary>
    ''' Indicates whether customer is current elite.
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property CustomerIsElite As Boolean
    ''' <summary>
    ''' Customers' original paid start date
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property OriginalPaidStartDate As Date
    ''' <summary>
    ''' Customers' original paid end date
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property OriginalPaidEndDate As Date
    ''' <summary>
    ''' Customers' original extended end date
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property OriginalExtendedEndDate As Date
    ''' <summary>
    ''' These are the products frequencies and prices that the customer will be purchasing.
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property ProductFrequencyPricesToBeOrdered As IEnumerable(Of ProductFrequencyPrice)
    ''' <summary>
    ''' This is the payment frequency for the new products.
    ''' </summary>
    <Runtime.Serialization.DataMember()>
    Public Property NewPaymentFrequency As Entities.PaymentFrequency

#End Region

#Region "  Constructor  "

    ''' <summary>
    ''' Date and DateTime are the same type in VB, so the dates are stored as passed. The price
    ''' sequence is kept by reference. A deferred query passed here is evaluated again each time it
    ''' is enumerated, and it sees later changes to its source.
    ''' </summary>
    Public Sub New(ByVal customerId As Integer, ByVal customerIsElite As Boolean, ByVal originalPaidStartDate As DateTime, ByVal originalPaidEndDate As DateTime, ByVal originalExtendedEndDate As DateTime, ByVal productFrequencyPricesToBeOrdered As IEnumerable(Of ProductFrequencyPrice), ByVal newPaymentFrequency As Entities.PaymentFrequency)
        Me.CustomerId = customerId
        Me.CustomerIsElite = customerIsElite
        Me.OriginalPaidStartDate = originalPaidStartDate
        Me.OriginalPaidEndDate = originalPaidEndDate
        Me.OriginalExtendedEndDate = originalExtendedEndDate
        Me.ProductFrequencyPricesToBeOrdered = productFrequencyPricesToBeOrdered
        Me.NewPaymentFrequency = newPaymentFrequency
    End Sub

    ''' <summary>
    ''' Parameterless constructor is required to deserialize ProrateRequest object.
    ''' </summary>
    Public Sub New()
    End Sub

#End Region

End Class
