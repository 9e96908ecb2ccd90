''' <summary>
''' Presents one customer's addresses as iAddress objects, looked up by address type. The addresses
''' are rows of a typed address table. Each lookup filters the shared table on AddressTypeID and
''' wraps the first matching row in a cAddress, so edits made through it land in the caller's table.
''' When a type has no row, a new one is added to the table at once. The primary address gets a
''' blank default row. Secondary, billing and shipping get either a blank row or a copy of the
''' primary, depending on the retBlank flag. CustomerCreditOrderItem is an OrderItem that also
''' carries a customer credit ID.
''' </summary>
<Serializable()> _
Public Class CustAddressInfo
	Implements iAddressInfo


	'Addresses (Shipping/Billing)
	Private m_Addresses As CustInfo.CustAddressDataTable

	''' <summary>
	''' Written into the customerid column of every row CreateNewAddress adds.
	''' </summary>
	Private m_CustomerID As Integer


	Public Sub New(ByRef p_Addresses As CustInfo.CustAddressDataTable, ByVal p_CustomerID As Integer)

		Me.m_Addresses = p_Addresses
		Me.m_CustomerID = p_CustomerID

	End Sub

	''' <summary>
	''' Filters by the enum's integer value. An upper bound below zero means no row matched, so
	''' Nothing is returned; otherwise the first match is wrapped. With two billing rows the upper
	''' bound is 1, and only the first row is used.
	''' </summary>
	Public Function GetAddressOfType(ByVal p_AddressType As enAddressTypes) As iAddress Implements iAddressInfo.GetAddressOfType

		Dim l_AddressTypeID As Integer = CInt(p_AddressType)
		If Not Me.m_Addresses.Select("AddressTypeID=" & l_AddressTypeID).GetUpperBound(0) < 0 Then
			Return New cAddress(CType(Me.m_Addresses.Select("AddressTypeID=" & l_AddressTypeID)(0), CustInfo.CustAddressRow))
		Else
			Return Nothing
		End If

	End Function

	''' <summary>
	''' Never returns Nothing. Reading it when no primary row exists adds a blank row flagged as
	''' default, so even a read changes the table.
	''' </summary>
	Public ReadOnly Property PrimaryAddress() As iAddress Implements iAddressInfo.PrimaryAddress
		Get

			Dim l_Address As cAddress

			l_Address = CType(Me.GetAddressOfType(enAddressTypes.Primary), cAddress)

			If l_Address Is Nothing Then
				l_Address = Me.CreateNewAddress(enAddressTypes.Primary, True)
			End If

			Return l_Address

		End Get
	End Property

	Public Function SecondaryAddress(ByVal p_retBlank As Boolean) As iAddress Implements iAddressInfo.SecondaryAddress

		Dim l_Address As cAddress = Me.GetAddress(enAddressTypes.Secondary, p_retBlank, False)
		Return l_Address

	End Function

	''' <summary>
	''' Without a flag, a missing secondary address is filled from the primary.
	''' </summary>
	Public Function SecondaryAddress() As iAddress Implements iAddressInfo.SecondaryAddress
		Return Me.SecondaryAddress(False)
	End Function

	Public Function BillingAddress(ByVal p_retBlank As Boolean) As iAddress Implements iAddressInfo.BillingAddress

		Dim l_Address As cAddress = Me.GetAddress(enAddressTypes.Billing, p_retBlank, False)
		Return l_Address

	End Function

	Public Function BillingAddress() As iAddress Implements iAddressInfo.BillingAddress
		Return Me.BillingAddress(False)
	End Function

	Public Function ShippingAddress(ByVal p_retBlank As Boolean) As iAddress Implements iAddressInfo.ShippingAddress

		Dim l_Address As cAddress = Me.GetAddress(enAddressTypes.Shipping, p_retBlank, False)
		Return l_Address

	End Function

	Public Function ShippingAddress() As iAddress Implements iAddressInfo.ShippingAddress
		Return Me.ShippingAddress(False)
	End Function

	''' <summary>
	''' An existing row is returned as is, whatever p_retBlank says; only a missing address is
	''' created, either blank or filled from the primary.
	''' </summary>
	Private Function GetAddress(ByVal p_addressType As enAddressTypes, ByVal p_retBlank As Boolean, ByVal p_isDefault As Boolean) As cAddress
		Dim l_Address As cAddress = CType(Me.GetAddressOfType(p_addressType), cAddress)
		If l_Address Is Nothing AndAlso p_retBlank Then
			l_Address = Me.CreateNewAddress(p_addressType, p_isDefault)

		ElseIf l_Address Is Nothing AndAlso Not p_retBlank Then
			l_Address = Me.CreateNewAddress(p_addressType, p_isDefault)
			' Reading PrimaryAddress may itself add a blank primary row, so a customer with no
			' rows gets two new rows here, both blank.
			Dim l_Source As iAddress = PrimaryAddress
			Dim l_Target As iAddress = l_Address
			Copy(l_Source, l_Target)
			l_Address = CType(l_Target, cAddress)

		End If

		Return l_Address

	End Function

	''' <summary>
	''' Copies the nine address fields, assigning only those that differ, so fields already equal on
	''' the target are left unassigned.
	''' </summary>
	Public Shared Sub Copy(ByRef p_Source As iAddress, ByRef p_Target As iAddress)
		If p_Target.AddressLn1 <> p_Source.AddressLn1 Then p_Target.AddressLn1 = p_Source.AddressLn1
		If p_Target.AddressLn2 <> p_Source.AddressLn2 Then p_Target.AddressLn2 = p_Source.AddressLn2
		If p_Target.City <> p_Source.City Then p_Target.City = p_Source.City
		If p_Target.CityStateZipID <> p_Source.CityStateZipID Then p_Target.CityStateZipID = p_Source.CityStateZipID
		If p_Target.Country <> p_Source.Country Then p_Target.Country = p_Source.Country
		If p_Target.CountryID <> p_Source.CountryID Then p_Target.CountryID = p_Source.CountryID
		If p_Target.PostCode <> p_Source.PostCode Then p_Target.PostCode = p_Source.PostCode
		If p_Target.RegionID <> p_Source.RegionID Then p_Target.RegionID = p_Source.RegionID
		If p_Target.State <> p_Source.State Then p_Target.State = p_Source.State
	End Sub

	''' <summary>
	''' Text columns start as empty strings; columns not listed keep the table's defaults.
	''' </summary>
	Private Function CreateNewAddress(ByVal p_addressType As enAddressTypes, ByVal p_isDefault As Boolean) As cAddress
		Dim l_Address As CustInfo.CustAddressRow = Me.m_Addresses.NewCustAddressRow
		With l_Address
			.addresstypeID = CInt(p_addressType)
			.adrline1 = ""
			.adrline2 = ""
			.city = ""
			.state = ""
			.postcode = ""
			.country = ""
			.isdefault = p_isDefault
			.customerid = Me.m_CustomerID
		End With
		' Adding the row now is what lets later lookups of this type find it instead of creating
		' another.
		Me.m_Addresses.AddCustAddressRow(l_Address)

		Return New cAddress(l_Address)
	End Function

	''' <summary>
	''' Adds a row not yet in the table. A row that already belongs to it, such as one from
	''' CreateNewAddress, holds its changes already and is not added again.
	''' </summary>
	Public Sub SaveAddress(ByRef p_Address As cAddress)
		If p_Address.MyRow.RowState = DataRowState.Detached Then
			Me.m_Addresses.AddCustAddressRow(p_Address.MyRow)
		End If
	End Sub

End Class

Public Class CustomerCreditOrderItem
	Inherits OrderItem
	Private m_CustomerCreditID As Integer

	Public Property CustomerCreditID() As Integer
		Get
			Return Me.m_CustomerCreditID
		End Get
		Set(ByVal value As Integer)
			Me.m_CustomerCreditID = value
		End Set
	End Property
End Class
