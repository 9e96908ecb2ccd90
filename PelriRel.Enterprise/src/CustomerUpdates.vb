' Request and response contracts for changing an existing customer and for creating a new one. The
' requests expose public fields marked DataMember, which the serializer handles like properties,
' and their constructors copy each argument into the same-named field without validation. Each
' response holds either a UserId with an empty error list, or one or more validation errors with
' UserId left as Nothing, depending on which constructor built it.
Imports System.Runtime.Serialization

<DataContract()> _
Public Class UpdateCustomerRequest

    Public Sub New(customerId As Integer, salutation As String, firstName As String, lastName As String, address As String, address2 As String,
                   city As String, state As String, country As String, postalCode As String, homePhone As String, email As String,
                   marketingSource As String)
        Me.CustomerId = customerId
        Me.Salutation = salutation
        Me.FirstName = firstName
        Me.LastName = lastName
        Me.Address = address
        Me.Address2 = address2
        Me.City = city
        Me.State = state
        Me.Country = country
        Me.PostalCode = postalCode
        Me.HomePhone = homePhone
        Me.Email = email
        Me.MarketingSource = marketingSource
    End Sub

    ''' <summary>
    ''' These are fields rather than properties, so callers can reassign any value after
    ''' construction.
    ''' </summary>
    <DataMember()> _
    Public CustomerId As Integer
    <DataMember()> _
    Public Salutation As String
    <DataMember()> _
    Public FirstName As String
    <DataMember()> _
    Public LastName As String
    <DataMember()> _
    Public Address As String
    <DataMember()> _
    Public Address2 As String
    <DataMember()> _
    Public City As String
    <DataMember()> _
    Public State As String
    <DataMember()> _
    Public Country As String
    <DataMember()> _
    Public PostalCode As String
    <DataMember()> _
    Public HomePhone As String
    <DataMember()> _
    Public Email As String
    <DataMember()> _
    Public MarketingSource As String
End Class

<DataContract()> _
Public Class CreateNewCustomerRequest

    ''' <summary>
    ''' Takes no customer id but adds a username and password, each stored as given.
    ''' </summary>
    Public Sub New(salutation As String, firstName As String, lastName As String, address As String, address2 As String, city As String, state As String,
             country As String, postalCode As String, homePhone As String, email As String, username As String, password As String,
             marketingSource As String)
        Me.Salutation = salutation
        Me.FirstName = firstName
        Me.LastName = lastName
        Me.Address = address
        Me.Address2 = address2
        Me.City = city
        Me.State = state
        Me.Country = country
        Me.PostalCode = postalCode
        Me.HomePhone = homePhone
        Me.Email = email
        Me.Username = username
        Me.Password = password
        Me.MarketingSource = marketingSource
    End Sub
    <DataMember()> _
    Public Salutation As String
    <DataMember()> _
    Public FirstName As String
    <DataMember()> _
    Public LastName As String
    <DataMember()> _
    Public Address As String
    <DataMember()> _
    Public Address2 As String
    <DataMember()> _
    Public City As String
    <DataMember()> _
    Public State As String
    <DataMember()> _
    Public Country As String
    <DataMember()> _
    Public PostalCode As String
    <DataMember()> _
    Public HomePhone As String
    <DataMember()> _
    Public Email As String
    <DataMember()> _
    Public Username As String
    <DataMember()> _
    Public Password As String
    <DataMember()> _
    Public MarketingSource As String
End Class

<DataContract()> _
Public Class UpdateCustomerResponse
    ''' <summary>
    ''' Success case: UserId gets a value and ValidationErrors is an empty list rather than Nothing,
    ''' so callers can enumerate it without a null check.
    ''' </summary>
    Public Sub New(userId As Integer)
        Me.UserId = userId
        Me.ValidationErrors = New List(Of String)
    End Sub

    ''' <summary>
    ''' UserId stays Nothing; a null argument leaves ValidationErrors null as well.
    ''' </summary>
    Public Sub New(validationErrors As IEnumerable(Of String))
        Me.ValidationErrors = validationErrors
    End Sub

    ''' <summary>
    ''' Wraps one message in a single-item list. A plain String argument picks this overload,
    ''' because String is an IEnumerable(Of Char), not an IEnumerable(Of String).
    ''' </summary>
    Public Sub New(validationError As String)
        Me.ValidationErrors = New List(Of String)({validationError})
    End Sub

    ''' <summary>
    ''' Nothing marks a response built from validation errors, and a value marks success.
    ''' </summary>
    <DataMember()> _
    Public Property UserId As Integer?

    <DataMember()> _
    Public Property ValidationErrors As IEnumerable(Of String)
End Class

''' <summary>
''' Has the same three constructors and the same UserId-or-errors rule as UpdateCustomerResponse.
''' </summary>
<DataContract()> _
Public Class CreateNewCustomerResponse

    Public Sub New(userId As Integer)
        Me.UserId = userId
        Me.ValidationErrors = New List(Of String)
    End Sub

    Public Sub New(validationErrors As IEnumerable(Of String))
        Me.ValidationErrors = validationErrors
    End Sub

    Public Sub New(validationError As String)
        Me.ValidationErrors = New List(Of String)({validationError})
    End Sub

    <DataMember()> _
    Public Property UserId As Integer?

    <DataMember()> _
    Public Property ValidationErrors As IEnumerable(Of String)
End Class
