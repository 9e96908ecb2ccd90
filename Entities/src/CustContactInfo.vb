''' <summary>
''' Maps a customer's contact details onto typed dataset rows. Names, company, login and ID read and
''' write the customer info row, the email property uses the email row, and the two phone properties
''' use the phone table, where a number is found by its contact type. Nothing is cached, so every
''' setter changes the caller's rows directly and every getter reflects their current values. The
''' three row references are excluded from serialization.
''' </summary>
<Serializable()> _
Public Class CustContactInfo
	Implements iContactInfo

	<NonSerialized()> Private m_CustomerInfo As CustInfo.CustomerInfoRow
	<NonSerialized()> Private m_Email As CustInfo.CustEmailsRow
	<NonSerialized()> Private m_Phones As CustInfo.CustPhoneNumbersDataTable

	Public Sub New(ByRef p_CustInfoRow As CustInfo.CustomerInfoRow, _
					ByRef p_CustEmailsRow As CustInfo.CustEmailsRow, _
					ByRef p_CustPhoneDataTable As CustInfo.CustPhoneNumbersDataTable)

		Me.m_CustomerInfo = p_CustInfoRow
		Me.m_Email = p_CustEmailsRow
		Me.m_Phones = p_CustPhoneDataTable

	End Sub

	Public Property Sal() As String Implements iContactInfo.Sal
		Get
			Return Me.m_CustomerInfo.Sal
		End Get
		Set(ByVal value As String)
			Me.m_CustomerInfo.Sal = value
		End Set
	End Property

	Public Property FName() As String Implements iContactInfo.FName
		Get
			Return Me.m_CustomerInfo.FirstName
		End Get
		Set(ByVal value As String)
			Me.m_CustomerInfo.FirstName = value
		End Set
	End Property

	Public Property MI() As String Implements iContactInfo.MI
		Get
			Return Me.m_CustomerInfo.MI
		End Get
		Set(ByVal value As String)
			Me.m_CustomerInfo.MI = value
		End Set
	End Property

	Public Property LName() As String Implements iContactInfo.LName
		Get
			Return Me.m_CustomerInfo.LastName
		End Get
		Set(ByVal value As String)
			Me.m_CustomerInfo.LastName = value
		End Set
	End Property

	Public Property Suffix() As String Implements iContactInfo.Suffix
		Get
			Return Me.m_CustomerInfo.Suffix
		End Get
		Set(ByVal value As String)
			Me.m_CustomerInfo.Suffix = value
		End Set
	End Property

	Public Property Company() As String Implements iContactInfo.Company
		Get
			Return Me.m_CustomerInfo.Company
		End Get
		Set(ByVal value As String)
			Me.m_CustomerInfo.Company = value
		End Set
	End Property

	Public Property Email() As String Implements iContactInfo.Email
		Get
			Return Me.m_Email.Email
		End Get
		Set(ByVal value As String)
			Me.m_Email.Email = value
		End Set
	End Property

	Public Property HomePhone() As String Implements iContactInfo.HomePhone
		Get
			Return Me.GetPhoneNumber(enContactInfoTypeID.HomePhone)
		End Get
		Set(ByVal value As String)
			' A home phone added by this setter is flagged primary; if a home row already exists,
			' only its number changes and its flag is kept.
			Me.UpdatePhoneNumber(value, True, enContactInfoTypeID.HomePhone)
		End Set
	End Property

	Public Property WorkPhone() As String Implements iContactInfo.WorkPhone
		Get
			Return Me.GetPhoneNumber(enContactInfoTypeID.WorkPhone)
		End Get
		Set(ByVal value As String)
			' A work phone added here is flagged non-primary.
			Me.UpdatePhoneNumber(value, False, enContactInfoTypeID.WorkPhone)
		End Set
	End Property

	Public Property UserName() As String Implements iContactInfo.UserName
		Get
			Return Me.m_CustomerInfo.UserName
		End Get
		Set(ByVal value As String)
			' Non-empty names are trimmed, so " abc " is stored as "abc"; Nothing and empty
			' strings are stored unchanged.
			If Not String.IsNullOrEmpty(value) Then
				Me.m_CustomerInfo.UserName = value.Trim
			Else
				Me.m_CustomerInfo.UserName = value
			End If
		End Set
	End Property

	Public Property Password() As String Implements iContactInfo.Password
		Get
			Return Me.m_CustomerInfo.Password
		End Get
		Set(ByVal value As String)
			Me.m_CustomerInfo.Password = value
		End Set
	End Property

	''' <summary>
	''' Uses the first row whose ContactInfoTypeID matches, and returns an empty string when there
	''' is none, so a missing phone reads as blank.
	''' </summary>
	Private Function GetPhoneNumber(ByVal p_Type As enContactInfoTypeID) As String
		Dim l_Data() As CustInfo.CustPhoneNumbersRow = CType(Me.m_Phones.Select("ContactInfoTypeID=" & CInt(p_Type)), CustInfo.CustPhoneNumbersRow())
		If l_Data.Length > 0 Then
			Return l_Data(0).PhoneNumber
		End If
		Return String.Empty
	End Function

	''' <summary>
	''' Changes the first matching row in place. When none exists, it adds a row linked to this
	''' customer's info row, with 0 as the first argument.
	''' </summary>
	Private Sub UpdatePhoneNumber(ByVal p_PhoneNumber As String, ByVal p_IsPrimary As Boolean, ByVal p_Type As enContactInfoTypeID)
		Dim l_Data() As CustInfo.CustPhoneNumbersRow = CType(Me.m_Phones.Select("ContactInfoTypeID=" & CInt(p_Type)), CustInfo.CustPhoneNumbersRow())
		If l_Data.Length > 0 Then
			l_Data(0).PhoneNumber = p_PhoneNumber
		Else
			Me.m_Phones.AddCustPhoneNumbersRow(0, p_IsPrimary, Me.m_CustomerInfo, p_PhoneNumber, CInt(p_Type))
		End If
	End Sub


	Public Property CustomerID() As Integer Implements iContactInfo.CustomerID
		Get
			Return Me.m_CustomerInfo.CustomerID
		End Get
		Set(ByVal value As Integer)
			Me.m_CustomerInfo.CustomerID = value
		End Set
	End Property

	Public Property YahooID() As String Implements iContactInfo.YahooID
		Get
			Return Me.m_CustomerInfo.YahooID
		End Get
		Set(ByVal value As String)
			Me.m_CustomerInfo.YahooID = value
		End Set
	End Property

End Class
