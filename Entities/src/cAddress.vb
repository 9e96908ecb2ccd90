''' <summary>
''' Exposes one CustInfo.CustAddressRow through the iAddress interface, and every property reads or
''' writes that row directly. Because of this, setting a value changes the row itself, and MyRow
''' returns that same row to callers that need the underlying data. The string getters append an
''' empty string, so a Nothing column value comes back as "" instead of Nothing. AddressType
''' converts the integer addresstypeID column to enAddressTypes when read and stores the enum's
''' number when set. IsInUsa compares CountryID with the CountryIdUs constant, so it depends on the
''' numeric country ID and ignores the Country text.
''' </summary>
Public Class cAddress : Implements iAddress
    Private m_AddressRow As CustInfo.CustAddressRow
    Public Const CountryIdUs As Integer = 226

    Public Sub New(ByRef p_AddressRow As CustInfo.CustAddressRow)
        m_AddressRow = p_AddressRow
    End Sub

    Public ReadOnly Property AddressRowID As Integer Implements iAddress.AddressRowID
        Get
            Return m_AddressRow.rowid
        End Get
    End Property
    Public Property AddressLn1 As String Implements iAddress.AddressLn1
        Get
            Return m_AddressRow.adrline1 & ""
        End Get
        Set(value As String)
            m_AddressRow.adrline1 = value
        End Set
    End Property
    Public Property AddressLn2 As String Implements iAddress.AddressLn2
        Get
            Return m_AddressRow.adrline2 & ""
        End Get
        Set(value As String)
            m_AddressRow.adrline2 = value
        End Set
    End Property
    Public Property City As String Implements iAddress.City
        Get
            Return m_AddressRow.city & ""
        End Get
        Set(value As String)
            m_AddressRow.city = value
        End Set
    End Property
    Public Property State As String Implements iAddress.State
        Get
            Return m_AddressRow.state & ""
        End Get
        Set(value As String)
            m_AddressRow.state = value
        End Set
    End Property
    Public Property PostCode As String Implements iAddress.PostCode
        Get
            Return m_AddressRow.postcode & ""
        End Get
        Set(value As String)
            m_AddressRow.postcode = value
        End Set
    End Property
    Public Property Country As String Implements iAddress.Country
        Get
            Return m_AddressRow.country & ""
        End Get
        Set(value As String)
            m_AddressRow.country = value
        End Set
    End Property
    Public Property AddressType As enAddressTypes Implements iAddress.AddressType
        Get
            Return CType(m_AddressRow.addresstypeID, enAddressTypes)
        End Get
        Set(value As enAddressTypes)
            m_AddressRow.addresstypeID = value
        End Set
    End Property

    Public ReadOnly Property MyRow As CustInfo.CustAddressRow
        Get
            Return m_AddressRow
        End Get
    End Property

    Public Property CountryID() As Integer Implements iAddress.CountryID
        Get
            Return m_AddressRow.CountryID
        End Get
        Set(value As Integer)
            m_AddressRow.CountryID = value
        End Set
    End Property
    Public Property RegionID() As Integer Implements iAddress.RegionID
        Get
            Return m_AddressRow.RegionID
        End Get
        Set(value As Integer)
            m_AddressRow.RegionID = value
        End Set
    End Property

    Public Property CityStateZipID() As Integer Implements iAddress.CityStateZipID
        Get
            Return m_AddressRow.CityStateZipID
        End Get
        Set(value As Integer)
            m_AddressRow.CityStateZipID = value
        End Set
    End Property

    Public Function IsInUsa() As Boolean Implements iAddress.IsInUsa
        Return CountryID = CountryIdUs
    End Function
End Class
