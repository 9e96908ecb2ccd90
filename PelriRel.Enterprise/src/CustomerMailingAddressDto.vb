' Holds one mailing address twice over: as free text (two address lines, city, state, post code,
' country name) and as three integer ids for country, region and city/state/zip. Every property
' has a private setter, so values come either from the nine-argument constructor or from the data
' contract serializer, which fills DataMember properties without running any constructor. The text
' and the ids are stored independently, and nothing here checks that Country agrees with
' CountryId.
Imports System.Runtime.Serialization

<DataContract()>
Public Class CustomerMailingAddressDto
    Private _country As String
    Private _addressLine1 As String
    Private _addressLine2 As String
    Private _city As String
    Private _state As String
    Private _postCode As String
    Private _countryId As Integer
    Private _regionId As Integer
    Private _cityStateZipId As Integer

    ''' <summary>
    ''' Leaves every string as Nothing and every id as 0; the setters are private, so code outside
    ''' the class cannot fill the instance afterwards.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Country comes after the post code here, not first as in the field list. The three trailing
    ''' Integers are positional, so swapping countryId, regionId and cityStateZipId compiles
    ''' silently. The two address lines go through the private setters and the rest go straight to
    ''' the fields, which has the same effect.
    ''' </summary>
    Public Sub New(ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal city As String, ByVal state As String, ByVal postCode As String, ByVal country As String, ByVal countryId As Integer, ByVal regionId As Integer, ByVal cityStateZipId As Integer)
        Me.AddressLine1 = addressLine1
        Me.AddressLine2 = addressLine2
        Me._city = city
        Me._state = state
        Me._postCode = postCode
        Me._country = country
        Me._countryId = countryId
        Me._regionId = regionId
        Me._cityStateZipId = cityStateZipId
    End Sub

    <DataMember()>
    Public Property AddressLine1 As String
        Get
            Return _addressLine1
        End Get
        Private Set(ByVal value As String)
            _addressLine1 = value
        End Set
    End Property
    <DataMember()>
    Public Property AddressLine2 As String
        Get
            Return _addressLine2
        End Get
        Private Set(ByVal value As String)
            _addressLine2 = value
        End Set
    End Property
    <DataMember()>
    Public Property City As String
        Get
            Return _city
        End Get
        Private Set(ByVal value As String)
            _city = value
        End Set
    End Property
    <DataMember()>
    Public Property State As String
        Get
            Return _state
        End Get
        Private Set(ByVal value As String)
            _state = value
        End Set
    End Property
    <DataMember()>
    Public Property PostCode As String
        Get
            Return _postCode
        End Get
        Private Set(ByVal value As String)
            _postCode = value
        End Set
    End Property
    <DataMember()>
    Public Property Country As String
        Get
            Return _country
        End Get
        Private Set(ByVal value As String)
            _country = value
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
    Public Property RegionId As Integer
        Get
            Return _regionId
        End Get
        Private Set(ByVal value As Integer)
            _regionId = value
        End Set
    End Property
    <DataMember()>
    Public Property CityStateZipId As Integer
        Get
            Return _cityStateZipId
        End Get
        Private Set(ByVal value As Integer)
            _cityStateZipId = value
        End Set
    End Property


End Class
