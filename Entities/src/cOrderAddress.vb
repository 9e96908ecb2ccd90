''' <summary>
''' Exposes one row of the order address table through iAddress. Each property reads and writes the
''' wrapped typed DataRow directly, so changes go straight to the row and its table. String getters
''' append "" so that Nothing comes back as an empty string. MyRow gives callers the row itself, so
''' they can add it to or locate it in the table.
''' </summary>
Public Class cOrderAddress
    Implements iAddress

#Region " Constructors "

    Public Sub New(ByRef p_AddressRow As OrderInfo.OrderAddressInfoRow)

        ' Only the reference is stored. This object and its creator share the same row, so edits
        ' through either are visible to both.
        m_AddressRow = p_AddressRow

    End Sub

#End Region

#Region " Private Data Members "

    Private m_AddressRow As OrderInfo.OrderAddressInfoRow

#End Region

#Region " Properties "

    Public ReadOnly Property AddressRowID() As Integer Implements iAddress.AddressRowID
        Get
            ' Read-only because it is the row's own key column.
            Return m_AddressRow.OrderAddressID
        End Get
    End Property

    Public Property AddressLn1() As String Implements iAddress.AddressLn1
        Get
            ' Concatenating with "" turns Nothing into an empty string, so callers can test Length
            ' without a null check.
            Return m_AddressRow.AdrLine1 & ""
        End Get
        Set(ByVal Value As String)
            m_AddressRow.AdrLine1 = Value
        End Set
    End Property

    Public Property AddressLn2() As String Implements iAddress.AddressLn2
        Get
            Return m_AddressRow.AdrLine2 & ""
        End Get
        Set(ByVal Value As String)
            m_AddressRow.AdrLine2 = Value
        End Set
    End Property

    Public Property City() As String Implements iAddress.City
        Get
            Return m_AddressRow.City & ""
        End Get
        Set(ByVal Value As String)
            m_AddressRow.City = Value
        End Set
    End Property

    Public Property State() As String Implements iAddress.State
        Get
            Return m_AddressRow.State & ""
        End Get
        Set(ByVal Value As String)
            m_AddressRow.State = Value
        End Set
    End Property

    Public Property PostCode() As String Implements iAddress.PostCode
        Get
            Return m_AddressRow.PostCode & ""
        End Get
        Set(ByVal Value As String)
            m_AddressRow.PostCode = Value
        End Set
    End Property

    Public Property Country() As String Implements iAddress.Country
        Get
            Return m_AddressRow.Country & ""
        End Get
        Set(ByVal Value As String)
            m_AddressRow.Country = Value
        End Set
    End Property

    Public Property AddressType() As enAddressTypes Implements iAddress.AddressType
        Get
            ' The stored integer is cast straight to the enum. A value with no matching member
            ' still comes back as that number.
            Return CType(m_AddressRow.AddressTypeID, enAddressTypes)
        End Get
        Set(ByVal Value As enAddressTypes)
            ' The enum's underlying integer is what is stored in the row.
            m_AddressRow.AddressTypeID = Value
        End Set
    End Property

    Public ReadOnly Property MyRow() As OrderInfo.OrderAddressInfoRow
        Get
            Return m_AddressRow
        End Get
    End Property

    Public Property CountryID() As Integer Implements iAddress.CountryID
        Get
            Return m_AddressRow.CountryID
        End Get
        Set(ByVal Value As Integer)
            m_AddressRow.CountryID = Value
        End Set
    End Property

    Public Property RegionID() As Integer Implements iAddress.RegionID
        Get
            Return m_AddressRow.RegionID
        End Get
        Set(ByVal Value As Integer)
            m_AddressRow.RegionID = Value
        End Set
    End Property

    Public Property CityStateZipID() As Integer Implements iAddress.CityStateZipID
        Get
            Return m_AddressRow.CityStateZipID
        End Get
        Set(ByVal Value As Integer)
            m_AddressRow.CityStateZipID = Value
        End Set
    End Property

    Public Function IsInUsa() As Boolean Implements iAddress.IsInUsa
        ' True only when CountryID equals 226 exactly. The Country text is not consulted.
        Return CountryID = 226
    End Function

    ''' <summary>
    ''' Not part of iAddress, so code that holds only the interface cannot reach the order link.
    ''' </summary>
    Public Property OrderID() As Integer
        Get
            Return m_AddressRow.OrderID
        End Get
        Set(ByVal Value As Integer)
            m_AddressRow.OrderID = Value
        End Set
    End Property

#End Region

End Class
