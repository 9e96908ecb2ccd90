' Data-contract record of a validated customer's salutation, names, id and email. The empty
' constructor serves serializers. The other constructor takes firstName, lastName, customerId,
' salutation and emailAddress, in that order, which differs from the declaration order.
Imports System.Runtime.Serialization


<DataContract()> _
Public Class ValidatedCustomer
    <DataMember()> _
    Public Property Salutation As String

    <DataMember()> _
    Public Property FirstName As String

    <DataMember()> _
    Public Property LastName As String

    <DataMember()> _
    Public Property CustomerId As Integer

    <DataMember()> _
    Public Property EmailAddress As String

    Public Sub New()
        'For de/serialization
    End Sub

    Public Sub New(firstName As String, ByVal lastName As String, customerId As Integer, salutation As String, emailAddress As String)
        Me.FirstName = firstName
        Me.LastName = lastName
        Me.CustomerId = customerId
        Me.Salutation = salutation
        Me.EmailAddress = emailAddress
    End Sub
End Class
