Public Class cOrderAddressInfo
    Implements iAddressInfo

#Region " Constructors "

    Public Sub New(ByRef p_Addresses As OrderInfo.OrderAddressInfoDataTable, _
            ByVal p_CustomerID As Integer, ByVal p_OrderID As Integer)
        m_Addresses = p_Addresses
        m_CustomerID = p_CustomerID
        m_OrderID = p_OrderID
    End Sub

#End Region

#Region " Private Data Members "

    Private m_Addresses As OrderInfo.OrderAddressInfoDataTable
    Private m_CustomerID As Integer
    Private m_OrderID As Integer

#End Region

#Region " Functions "

    ''' <summary>
    ''' Returns the first row of the given type. Returns Nothing when there is no such row, or when
    ''' that row's AdrLine1 or City is empty.
    ''' </summary>
    Public Function GetAddressOfType(ByVal p_AddressType As enAddressTypes) As iAddress Implements iAddressInfo.GetAddressOfType

        Dim AddressTypeID As Integer
        Dim rows() As DataRow
        Dim r As cOrderAddress
        Dim a As Integer

        ' Get the value of the enum
        AddressTypeID = p_AddressType

        ' An upper bound of 0 or more means at least one row matched; an empty result has upper
        ' bound -1.
        If (m_Addresses.Select("AddressTypeID=" & AddressTypeID).GetUpperBound(0) >= 0) Then

            rows = m_Addresses.Select("AddressTypeID=" & AddressTypeID)
            With rows

                r = New cOrderAddress(rows(0))

            End With
        Else
            r = Nothing
        End If

        If Not r Is Nothing Then

            ' If the user wants an address returned, we will need to check to make sure it is not blank (for the given type)
            ' Check Address 1 & City for length.
            Dim isSet As Boolean = True
            If isSet = (r.AddressLn1.Length = 0) Then
                r = Nothing
            ElseIf isSet = (r.City.Length = 0) Then
                r = Nothing
            End If
        End If

        Return r

    End Function

#End Region

#Region " Properties "

    ''' <summary>
    ''' Reading this property adds a blank primary row to the table only when no primary row
    ''' exists; an existing unusable primary row is returned as it is.
    ''' </summary>
    Public ReadOnly Property PrimaryAddress() As iAddress Implements iAddressInfo.PrimaryAddress
        Get
            Dim t As cOrderAddress = Me.GetAddressOfType(enAddressTypes.Primary)
            If t Is Nothing Then
                Dim rows() As DataRow = m_Addresses.Select("AddressTypeID=" & CInt(enAddressTypes.Primary))
                If rows.Length > 0 Then
                    t = New cOrderAddress(rows(0))
                Else
                    t = Me.CreateNewAddress(enAddressTypes.Primary, True)
                End If
            End If
            Return t
        End Get
    End Property

    Public Function SecondaryAddress(ByVal p_retBlank As Boolean) As iAddress Implements iAddressInfo.SecondaryAddress
        Dim r As cOrderAddress
        r = GetAddress(enAddressTypes.Secondary, p_retBlank, False)
        Return r
    End Function

    ''' <summary>
    ''' The parameterless overloads pass False, so a missing address is created as a copy of the
    ''' primary.
    ''' </summary>
    Public Function SecondaryAddress() As iAddress Implements iAddressInfo.SecondaryAddress
        Return Me.SecondaryAddress(False)
    End Function

    Public Function BillingAddress(ByVal p_retBlank As Boolean) As iAddress Implements iAddressInfo.BillingAddress
        Dim r As cOrderAddress
        r = GetAddress(enAddressTypes.Billing, p_retBlank, False)
        Return r
    End Function

    Public Function BillingAddress() As iAddress Implements iAddressInfo.BillingAddress
        Return Me.BillingAddress(False)
    End Function

    Public Function ShippingAddress(ByVal p_retBlank As Boolean) As iAddress Implements iAddressInfo.ShippingAddress
        Dim r As cOrderAddress
        r = GetAddress(enAddressTypes.Shipping, p_retBlank, False)
        Return r
    End Function

    Public Function ShippingAddress() As iAddress Implements iAddressInfo.ShippingAddress
        Return Me.ShippingAddress(False)
    End Function


#End Region

#Region " Private Functions "

    ''' <summary>
    ''' With p_retBlank False, the new row is filled from PrimaryAddress, which may itself add a
    ''' blank primary row first.
    ''' </summary>
    Private Function GetAddress(ByVal p_addressType As enAddressTypes, ByVal p_retBlank As Boolean, _
            ByVal p_isDefault As Boolean) As cOrderAddress
        ' This is a special function which is needed to create a new empty address when
        '  there is no address of the given type that already exists.
        '  The structure of the old DB did not create an empty row for the address types.
        '  Thus, when this function is called, it will create a new address.
        '  Address Type will be Set
        '  If p_retBlank is True, all fields will be initialized to ""
        '  If p_retBlank is False, all address information will be copied from the primary address

        Dim r As cOrderAddress

        ' Get the secondary/billing/shipping
        r = GetAddressOfType(p_addressType)

        ' An existing usable address is returned unchanged whatever p_retBlank says. Only a
        ' missing one is created.
        If r Is Nothing AndAlso p_retBlank Then

            ' The requested ship, bill, sec is still null (no row created for it). Create a new one now.
            '   Values need to be blank, not null.
            r = CreateNewAddress(p_addressType, p_isDefault)

        ElseIf r Is Nothing AndAlso p_retBlank = False Then

            ' IF p_retBlank = false, the user is asking for a shipping address which has not been 
            '  filled in yet. It should be defaulted to the primary.

            ' Create the new one first.
            r = CreateNewAddress(p_addressType, p_isDefault)

            ' Copy all info from the primary to the secondary
            Dim primaryAdr As iAddress = Me.PrimaryAddress

            ' Copy over the info
            Copy(primaryAdr, r)

        End If

        Return r

    End Function

    ''' <summary>
    ''' Copies only the nine location fields. The target keeps its own AddressType and OrderID.
    ''' </summary>
    Public Shared Sub Copy(ByRef p_Source As iAddress, ByRef p_Target As iAddress)


        p_Target.AddressLn1 = p_Source.AddressLn1
        p_Target.AddressLn2 = p_Source.AddressLn2
        p_Target.City = p_Source.City
        p_Target.CityStateZipID = p_Source.CityStateZipID
        p_Target.Country = p_Source.Country
        p_Target.CountryID = p_Source.CountryID
        p_Target.PostCode = p_Source.PostCode
        p_Target.RegionID = p_Source.RegionID
        p_Target.State = p_Source.State

    End Sub

    Private Function CreateNewAddress(ByVal p_addressType As enAddressTypes, ByVal p_isDefault As Boolean) As iAddress

        Dim newRow As OrderInfo.OrderAddressInfoRow
        Dim r As cOrderAddress

        ' Create the new one first.
        newRow = m_Addresses.NewOrderAddressInfoRow()
        r = New cOrderAddress(newRow)
        With r
            .AddressType = p_addressType
            .AddressLn1 = ""
            .AddressLn2 = ""
            .City = ""
            .State = ""
            .PostCode = ""
            .Country = ""
            .OrderID = m_OrderID
            ' The ID fields start at -1 and the string fields start empty, so the getters return
            ' "" rather than Nothing.
            .CountryID = -1
            .RegionID = -1
            .CityStateZipID = -1
            .MyRow.AddressTypeID = p_addressType
        End With

        ' The row is added after it is filled, so it enters the table complete. With AdrLine1 and
        ' City blank, GetAddressOfType still skips it until those are filled in.
        m_Addresses.AddOrderAddressInfoRow(r.MyRow)

        Return r

    End Function

    Public Sub SaveAddress(ByRef p_Address As cOrderAddress)

        ' Rows from CreateNewAddress are already in the table. ADO.NET raises an ArgumentException
        ' when a row is added to a table it already belongs to, so only a detached row is added.
        If p_Address.MyRow.RowState = DataRowState.Detached Then
            Me.m_Addresses.AddOrderAddressInfoRow(p_Address.MyRow)
        End If

    End Sub

#End Region

End Class
