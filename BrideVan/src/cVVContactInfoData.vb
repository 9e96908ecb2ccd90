''' <summary>
''' Instances are serialized field by field, so renaming, retyping or removing a private field
''' or an auto property changes the serialized form and can break reading older data.
''' </summary>
<Serializable()> _
Public Class cVVContactInfoData

    ''' <summary>
    ''' Short limits the ID to -32768 through 32767.
    ''' </summary>
    Private m_iVVContactInfoID As Short
    ''' <summary>
    ''' Every string field starts as Nothing and stays so until its property is set; no setter
    ''' checks format, length or emptiness, so callers cannot assume a phone, email or Zip is
    ''' present or well formed.
    ''' </summary>
    Private m_sMainOfficePhone As String
    Private m_sTradeDeskPhone As String
    Private m_sTradeDeskEmail As String
    Private m_sTechnicalSupportPhone As String
    Private m_sTechnicalSupportEmail As String
    Private m_sCompliancePhone As String
    Private m_sComplianceEmail As String
    Private m_sFax As String
    Private m_sCompanyName As String
    Private m_sAddressLine1 As String
    Private m_sAddressLine2 As String
    Private m_sCity As String
    Private m_sState As String
    Private m_sZip As String

    ''' <summary>
    ''' Reads and writes the Short field directly; an unset instance reports 0, so 0 cannot be told
    ''' apart from an ID that was never assigned.
    ''' </summary>
    Public Property VVContactInfoID() As Short
        Get
            Return m_iVVContactInfoID
        End Get
        Set(ByVal value As Short)
            m_iVVContactInfoID = value
        End Set
    End Property

    ''' <summary>
    ''' Like each string property below, the getter returns the stored value and the setter replaces
    ''' it, including with Nothing or an empty string.
    ''' </summary>
    Public Property MainOfficePhone() As String
        Get
            Return m_sMainOfficePhone
        End Get
        Set(ByVal value As String)
            m_sMainOfficePhone = value
        End Set
    End Property

    Public Property TradeDeskPhone() As String
        Get
            Return m_sTradeDeskPhone
        End Get
        Set(ByVal value As String)
            m_sTradeDeskPhone = value
        End Set
    End Property

    Public Property TradeDeskEmail() As String
        Get
            Return m_sTradeDeskEmail
        End Get
        Set(ByVal value As String)
            m_sTradeDeskEmail = value
        End Set
    End Property

    Public Property TechnicalSupportPhone() As String
        Get
            Return m_sTechnicalSupportPhone
        End Get
        Set(ByVal value As String)
            m_sTechnicalSupportPhone = value
        End Set
    End Property

    Public Property TechnicalSupportEmail() As String
        Get
            Return m_sTechnicalSupportEmail
        End Get
        Set(ByVal value As String)
            m_sTechnicalSupportEmail = value
        End Set
    End Property

    Public Property CompliancePhone() As String
        Get
            Return m_sCompliancePhone
        End Get
        Set(ByVal value As String)
            m_sCompliancePhone = value
        End Set
    End Property

    Public Property ComplianceEmail() As String
        Get
            Return m_sComplianceEmail
        End Get
        Set(ByVal value As String)
            m_sComplianceEmail = value
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return m_sFax
        End Get
        Set(ByVal value As String)
            m_sFax = value
        End Set
    End Property

    ''' <summary>
    ''' CompanyName is not part of Address or CityStateZip.
    ''' </summary>
    Public Property CompanyName() As String
        Get
            Return m_sCompanyName
        End Get
        Set(ByVal value As String)
            m_sCompanyName = value
        End Set
    End Property

    ''' <summary>
    ''' AddressLine1 and AddressLine2 feed the first two lines of Address, while City, State and Zip
    ''' feed its last line and CityStateZip.
    ''' </summary>
    Public Property AddressLine1() As String
        Get
            Return m_sAddressLine1
        End Get
        Set(ByVal value As String)
            m_sAddressLine1 = value
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return m_sAddressLine2
        End Get
        Set(ByVal value As String)
            m_sAddressLine2 = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return m_sCity
        End Get
        Set(ByVal value As String)
            m_sCity = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, and Address and CityStateZip place it after the comma with no trimming or
    ''' case change.
    ''' </summary>
    Public Property State() As String
        Get
            Return m_sState
        End Get
        Set(ByVal value As String)
            m_sState = value
        End Set
    End Property

    Public Property Zip() As String
        Get
            Return m_sZip
        End Get
        Set(ByVal value As String)
            m_sZip = value
        End Set
    End Property

    Public ReadOnly Property Address() As String
        Get
            ' Index 0 is vbCrLf, reused as the separator, so the three parts are always joined by
            ' two line breaks. String.Format writes Nothing as empty text. With AddressLine1 "1
            ' Main", AddressLine2 unset, City "A", State "B" and Zip "C", the result is "1 Main",
            ' an empty line, then "A, B C". With all five fields unset, it is two line breaks
            ' followed by a comma and two spaces.
            Return String.Format("{1}{0}{2}{0}{3}, {4} {5}", vbCrLf, m_sAddressLine1, m_sAddressLine2, m_sCity, m_sState, m_sZip)
        End Get
    End Property


    Public ReadOnly Property CityStateZip() As String
        Get
            ' Same text as the last line of Address; change both together so they stay alike.
            ' City "A", State "B", Zip "C" gives "A, B C".
            Return String.Format("{0}, {1} {2}", m_sCity, m_sState, m_sZip)
        End Get
    End Property

    ''' <summary>
    ''' These auto properties are serialized along with the private fields above.
    ''' </summary>
    Public Property OfficeHours As String

    ''' <summary>
    ''' Both international-number values are free text: this class does not parse the Uri string or
    ''' tie it to the text, so either can be set without the other.
    ''' </summary>
    Public Property InternationalNumbersText As String

    Public Property InternationalNumbersUri As String

End Class
