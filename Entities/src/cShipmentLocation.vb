''' <summary>
''' Holds one shipping origin office as ifeVVOffice: its name, phone, street, suite, city, state,
''' postal code, country code, and account and meter numbers. It is filled either property by
''' property or all at once from a DataRow whose columns are read by name. Several interface
''' properties share one field, so Phone and PhoneNumber, Statecode and StateOrProvinceCode, and Zip
''' and PostalCode are interchangeable, and ToString returns the company name. Streets turns the
''' street and suite into an array of address lines.
''' </summary>
Public Class cShipmentLocation
	Implements ifeVVOffice

	Private m_LocationID As Integer
	Private m_CompanyName As String
	Private m_Phone As String
	Private m_Street1 As String
	''' <summary>
	''' No column supplies the suite; the DataRow constructor sets it to an empty string, and only
	''' the Suite setter fills it.
	''' </summary>
	Private m_Suite As String
	Private m_City As String
	Private m_State As String
	Private m_Zip As String
	Private m_CountryCode As String

	Private m_AcctNum As String
	Private m_MeterNum As String

	Public Overrides Function ToString() As String

		Return Me.m_CompanyName

	End Function

	''' <summary>
	''' Returns the same value as LocationID.
	''' </summary>
	Public Function ID() As Integer
		Return Me.m_LocationID
	End Function

	''' <summary>
	''' Leaves every string Nothing and the ID at 0 until properties are set.
	''' </summary>
	Public Sub New()

	End Sub

	''' <summary>
	''' Each column must exist and hold a value, because CInt and CStr throw on a missing column or
	''' DBNull. The meter number comes from the MeterID column.
	''' </summary>
	Public Sub New(ByVal p_Data As DataRow)
		With p_Data
			Me.m_LocationID = CInt(.Item("LocationID"))
			Me.m_CompanyName = CStr(.Item("LocationName"))
			Me.m_Phone = CStr(.Item("Phone"))
			Me.m_Street1 = CStr(.Item("StreetAdr"))
			Me.m_Suite = ""
			Me.m_City = CStr(.Item("City"))
			Me.m_State = CStr(.Item("Statecode"))
			Me.m_Zip = CStr(.Item("Zip"))
			Me.m_CountryCode = CStr(.Item("CountryCode"))
			Me.m_AcctNum = CStr(.Item("AcctNum"))
			Me.m_MeterNum = CStr(.Item("MeterID"))
		End With
	End Sub

	Public Property AcctNum() As String Implements ifeVVOffice.AcctNum
		Get
			Return Me.m_AcctNum
		End Get
		Set(ByVal value As String)
			Me.m_AcctNum = value
		End Set
	End Property

	Public Property City() As String Implements ifeVVOffice.City
		Get
			Return Me.m_City
		End Get
		Set(ByVal value As String)
			Me.m_City = value
		End Set
	End Property

	Public Property SenderCompanyName() As String Implements ifeVVOffice.SenderCompanyName
		Get
			Return Me.m_CompanyName
		End Get
		Set(ByVal value As String)
			Me.m_CompanyName = value
		End Set
	End Property

	Public Property CountryCode() As String Implements ifeVVOffice.CountryCode
		Get
			Return Me.m_CountryCode
		End Get
		Set(ByVal value As String)
			Me.m_CountryCode = value
		End Set
	End Property

	Public Property LocationID() As Integer Implements ifeVVOffice.LocationID
		Get
			Return Me.m_LocationID
		End Get
		Set(ByVal value As Integer)
			Me.m_LocationID = value
		End Set
	End Property

	Public Property MeterNum() As String Implements ifeVVOffice.MeterNum
		Get
			Return Me.m_MeterNum
		End Get
		Set(ByVal value As String)
			Me.m_MeterNum = value
		End Set
	End Property

	Public Property Phone() As String Implements ifeVVOffice.Phone
		Get
			Return Me.m_Phone
		End Get
		Set(ByVal value As String)
			Me.m_Phone = value
		End Set
	End Property

	Public Property Statecode() As String Implements ifeVVOffice.Statecode
		Get
			Return Me.m_State
		End Get
		Set(ByVal value As String)
			Me.m_State = value
		End Set
	End Property

	Public Property Street() As String Implements ifeVVOffice.Street
		Get
			Return Me.m_Street1
		End Get
		Set(ByVal value As String)
			Me.m_Street1 = value
		End Set
	End Property

	''' <summary>
	''' Always returns at least one element. The street counts only when it is longer than one
	''' character, and the suite is added only after it. Street "12 Main" with Suite "B" gives {"12
	''' Main", "B"}, while Street "A" gives {""} and drops the suite.
	''' </summary>
	Public ReadOnly Property Streets() As String() Implements ifeVVOffice.Streets
		Get
			Dim l_Streets(0) As String
			l_Streets(0) = ""
			If Me.Street IsNot Nothing AndAlso Me.Street.Length > 1 Then
				l_Streets(0) = Me.Street
				If Me.Suite IsNot Nothing AndAlso Me.Suite.Length > 0 Then
					ReDim Preserve l_Streets(1)
					l_Streets(1) = Me.Suite
				End If
			End If
			Return l_Streets
		End Get
	End Property

	Public Property Suite() As String Implements ifeVVOffice.Suite
		Get
			Return Me.m_Suite
		End Get
		Set(ByVal value As String)
			Me.m_Suite = value
		End Set
	End Property

	Public Property Zip() As String Implements ifeVVOffice.Zip
		Get
			Return Me.m_Zip
		End Get
		Set(ByVal value As String)
			Me.m_Zip = value
		End Set
	End Property

	Public Property PhoneNumber() As String Implements ifeVVOffice.PhoneNumber
		Get
			Return Me.m_Phone
		End Get
		Set(ByVal value As String)
			Me.m_Phone = value
		End Set
	End Property

	Public Property StateOrProvinceCode() As String Implements ifeVVOffice.StateOrProvinceCode
		Get
			Return Me.m_State
		End Get
		Set(ByVal value As String)
			Me.m_State = value
		End Set
	End Property

	Public Property PostalCode() As String Implements ifeVVOffice.PostalCode
		Get
			Return Me.m_Zip
		End Get
		Set(ByVal value As String)
			Me.m_Zip = value
		End Set
	End Property

End Class
