' Carries the details for creating a temporary customer lead: salutation, names, username,
' password, email address, country id, two source ids and the URL originally targeted. Every
' property is read-only outside the class and is set once, either by the constructor or by the
' serializer, which does not call the constructor. The declaration order differs from the
' parameter order, but without Order on DataMember the serializer writes members alphabetically,
' so rearranging the property blocks does not change the wire format.
Imports System.Runtime.Serialization

<DataContract()>
Public Class TemporaryCustomerLeadDto
    Private _salutation As String
    Private _firstName As String
    Private _lastName As String
    Private _username As String
    Private _password As String
    Private _emailAddress As String
    Private _primarySourceId As Integer
    Private _secondarySourceId As Integer
    Private _countryId As Integer
    Private _originalTargetUrl As String

    ''' <summary>
    ''' The three Integers countryId, primarySourceId and secondarySourceId sit side by side and are
    ''' matched by position, so swapping them compiles silently. Strings are stored as given, with
    ''' no trimming, null checks or checks against any pattern.
    ''' </summary>
    Public Sub New(ByVal salutation As String, ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal emailAddress As String, ByVal countryId As Integer, ByVal primarySourceId As Integer, ByVal secondarySourceId As Integer, ByVal originalTargetUrl As String)
        Me.Salutation = salutation
        Me.FirstName = firstName
        Me.LastName = lastName
        Me.Username = userName
        Me.Password = password
        Me.EmailAddress = emailAddress
        Me.CountryId = countryId
        Me.PrimarySourceId = primarySourceId
        Me.SecondarySourceId = secondarySourceId
        Me.OriginalTargetUrl = originalTargetUrl
    End Sub

    ''' <summary>
    ''' Kept as a plain String rather than a Uri, so it is never parsed or validated here.
    ''' </summary>
    <DataMember()>
    Public Property OriginalTargetUrl As String
        Get
            Return _originalTargetUrl
        End Get
        Private Set(ByVal value As String)
            _originalTargetUrl = value
        End Set
    End Property
    <DataMember()>
    Public Property SecondarySourceId As Integer
        Get
            Return _secondarySourceId
        End Get
        Private Set(ByVal value As Integer)
            _secondarySourceId = value
        End Set
    End Property
    <DataMember()>
    Public Property PrimarySourceId As Integer
        Get
            Return _primarySourceId
        End Get
        Private Set(ByVal value As Integer)
            _primarySourceId = value
        End Set
    End Property
    <DataMember()>
    Public Property Salutation As String
        Get
            Return _salutation
        End Get
        Private Set(ByVal value As String)
            _salutation = value
        End Set
    End Property
    <DataMember()>
    Public Property CountryId As Integer
        Get
            Return _countryId
        End Get
        Private Set(ByVal value As Integer)
            _countryId = value
        End Set
    End Property
    <DataMember()>
    Public Property FirstName As String
        Get
            Return _firstName
        End Get
        Private Set(ByVal value As String)
            _firstName = value
        End Set
    End Property
    <DataMember()>
    Public Property LastName As String
        Get
            Return _lastName
        End Get
        Private Set(ByVal value As String)
            _lastName = value
        End Set
    End Property

    <DataMember()>
    Public Property EmailAddress As String
        Get
            Return _emailAddress
        End Get
        Private Set(ByVal value As String)
            _emailAddress = value
        End Set
    End Property
    <DataMember()>
    Public Property Username As String
        Get
            Return _username
        End Get
        Private Set(ByVal value As String)
            _username = value
        End Set
    End Property
    ''' <summary>
    ''' Password is a DataMember like the rest, so it is written into the serialized payload exactly
    ''' as it was passed to the constructor.
    ''' </summary>
    <DataMember()>
    Public Property Password As String
        Get
            Return _password
        End Get
        Private Set(ByVal value As String)
            _password = value
        End Set
    End Property

End Class
