' Wraps a customer payment-information data table so it can be used as an iBillingPref, and
' renders the preference as a PaymentInfo XML fragment. Most properties read and write the table's
' first row through MyRow, which adds a default row when the table is empty, so even the first
' read can change the table. CheckInHand, ZipCode and PaymentAmount are held only in fields of
' this object, not in the row. Paymentinfo draws on both the row and these fields, so the fields
' must be set before it is read.
Imports PelriRel.Enterprise.Guarantee

<Serializable()> Public Class cBillingPref
	Implements iBillingPref
	Private m_PaymentPrefsData As CustInfo.CustPaymentInfoDataTable
    ''' <summary>
    ''' These fields, together with m_CheckInHand, exist only on this object and are never written
    ''' to the data table.
    ''' </summary>
    Private m_ZipCode As String
    Private m_PaymentAmount As Decimal
	Private m_CheckInHand As Boolean

	Public Sub New()
	End Sub


	Sub New(ByVal p_Data As CustInfo.CustPaymentInfoDataTable)
		m_PaymentPrefsData = p_Data
	End Sub

	Public Property CustomerID() As Integer Implements iBillingPref.CustomerID
		Get
			Return MyRow.CustomerID
		End Get
		Set (ByVal value As Integer)
			MyRow.CustomerID = value
		End Set

	End Property

	Public Property NameOnCard() As String Implements iBillingPref.NameOnCard
		Get
			Return MyRow.NameOnCard
		End Get
		Set (ByVal value As String)
			MyRow.NameOnCard = value
		End Set
	End Property
	Public Property CCNum() As String Implements iBillingPref.CCNum
		Get
			Return MyRow.CCNum
		End Get
		Set (ByVal value As String)
			MyRow.CCNum = value
		End Set
	End Property
	Public Property CCExpMonth() As Integer Implements iBillingPref.CCExpMonth
		Get
			Return MyRow.CCExpMonth
		End Get
		Set (ByVal value As Integer)
			MyRow.CCExpMonth = value
		End Set
	End Property
	Public Property CCExpYear() As Integer Implements iBillingPref.CCExpYear
		Get
			Return MyRow.CCExpYear
		End Get
		Set (ByVal value As Integer)
			' Years below 100 are treated as two-digit years and moved into the 2000s, so 25 is
			' stored as 2025, while 2025 is stored as given.
			If value < 100 Then value += 2000
			MyRow.CCExpYear = value
		End Set
	End Property

	Public ReadOnly Property CCExpire() As String Implements iBillingPref.CCExpire
		Get
			' The month is zero-padded and the year is cut to its last two digits, so month 3 and
			' year 2025 give "03/25".
			Return String.Format("{0}/{1}", CCExpMonth.ToString.PadLeft(2, "0"c), Right(CCExpYear.ToString, 2))
		End Get
	End Property

	Public Property CardType() As String Implements iBillingPref.CardType
		Get
			Return MyRow.CardType
		End Get
		Set (ByVal value As String)
			MyRow.CardType = value
		End Set
	End Property
	Public Property CCTypeID() As Integer Implements iBillingPref.CCTypeID
		Get
			Return MyRow.CCTypeID
		End Get
		Set (ByVal value As Integer)
			MyRow.CCTypeID = value
		End Set
	End Property
	Public Property CIDCode() As String Implements iBillingPref.CIDCode
		Get
			Return MyRow.CIDCode
		End Get
		Set (ByVal value As String)
			MyRow.CIDCode = value
		End Set
	End Property

	''' <summary>
	''' Comes from the CCNumLast4 column; setting CCNum through this class does not update it.
	''' </summary>
	Public ReadOnly Property Last4() As String Implements iBillingPref.Last4
		Get
			Return MyRow.CCNumLast4
		End Get
	End Property

	Public Property PaymentTypeID() As Integer Implements iBillingPref.PaymentTypeID
		Get
			Return MyRow.PaymentTypeID
		End Get
		Set (ByVal value As Integer)
			MyRow.PaymentTypeID = value
		End Set

	End Property

	Public Property CheckInHand() As Boolean Implements iBillingPref.CheckInHand
		Get
			Return m_CheckInHand
		End Get
		Set (ByVal value As Boolean)
			m_CheckInHand = value
		End Set
	End Property

	Public Property CurrencyID() As Integer Implements iBillingPref.CurrencyID
		Get
			Return MyRow.CurrencyID
		End Get
		Set (ByVal value As Integer)
			MyRow.CurrencyID = value
		End Set
	End Property

	Public ReadOnly Property Paymentinfo() As String Implements iBillingPref.Paymentinfo
		Get
			' Placeholder tokens are filled in with String.Replace. The card number and the name
			' on the card go inside CDATA sections, while the card type, CID and ZIP pass through
			' SecurityElement.Escape.
			Dim CCInfoTemplate As String = "<PaymentInfo><PaymentType>**PAYMENTTYPE**</PaymentType>**CCINFO**<CheckInHand>**CHECKINHAND**</CheckInHand><PaymentAmount>**PAYMENTAMT**</PaymentAmount><CurrencyID>**CurrencyID**</CurrencyID></PaymentInfo>"
			Dim CreditCardData As String = "<CardNum><![CDATA[**CCNUM**]]></CardNum><CardType>**CARDTYPE**</CardType><CardName><![CDATA[**CARDNAME**]]></CardName><CIDCode>**CID**</CIDCode><Last4>**LAST4**</Last4><ZipCode>**ZIPCODE**</ZipCode>"
			Dim NonCCData As String = "<Data>**DATA**</Data>"

			Dim P_Retval As String
			Dim P_CreditCardData As String
			Dim P_NoncreditcardData As String

			' Payment type 6 is handled as a credit card and gets the card element block. Every
			' other type gets a single Data element, and its type name is looked up in
			' enPaymentTypes.
			If PaymentTypeID = 6 Then
				P_Retval = CCInfoTemplate.Replace("**PAYMENTTYPE**", "Credit Card")
				' The Boolean is turned into the text True or False by implicit conversion.
				P_Retval = P_Retval.Replace("**CHECKINHAND**", CheckInHand)
				P_CreditCardData = CreditCardData.Replace("**CCNUM**", CCNum)
				P_CreditCardData = P_CreditCardData.Replace("**CARDTYPE**", System.Security.SecurityElement.Escape(CardType))
				P_CreditCardData = P_CreditCardData.Replace("**CARDNAME**", NameOnCard)
				P_CreditCardData = P_CreditCardData.Replace("**CID**", System.Security.SecurityElement.Escape(CIDCode))
				P_CreditCardData = P_CreditCardData.Replace("**ZIPCODE**", System.Security.SecurityElement.Escape(ZipCode))
				P_CreditCardData = P_CreditCardData.Replace("**LAST4**", Last4)
				P_Retval = P_Retval.Replace("**CCINFO**", P_CreditCardData)
			Else
				P_Retval = CCInfoTemplate.Replace("**CHECKINHAND**", CheckInHand)
				' If PaymentTypeID has no matching enPaymentTypes member, GetName returns Nothing
				' and Replace removes the token, which leaves an empty PaymentType element.
				P_Retval = P_Retval.Replace("**PAYMENTTYPE**", [Enum].GetName(GetType(enPaymentTypes), PaymentTypeID))

				' For a non-card payment, the CCNum value becomes the content of the Data element,
				' escaped for XML.
				P_NoncreditcardData = NonCCData.Replace("**DATA**", System.Security.SecurityElement.Escape(CCNum))
				P_Retval = P_Retval.Replace("**CCINFO**", P_NoncreditcardData)
			End If
			' Both branches share the currency and amount tokens, so these are filled in once,
			' after the branch.
			P_Retval = P_Retval.Replace("**CurrencyID**", CurrencyID)
			P_Retval = P_Retval.Replace("**PAYMENTAMT**", PaymentAmount) ' Added so when customer pays it matches what prints on the invoices.
			Return P_Retval
		End Get
	End Property
	''' <summary>
	''' Every row-backed property goes through here and uses row 0. An empty table first gets a
	''' default row, so a getter can add a row.
	''' </summary>
	Private ReadOnly Property MyRow() As CustInfo.CustPaymentInfoRow
		Get
			If m_PaymentPrefsData.Rows.Count = 0 Then
				AddEmptyPIRow()
			End If
			Return CType(m_PaymentPrefsData.Rows(0), CustInfo.CustPaymentInfoRow)
		End Get
	End Property
	''' <summary>
	''' Gives each listed column a default (-1 for IDs and expiry parts, empty strings for text,
	''' payment type 0, currency 1), so later typed reads of the new row find values.
	''' </summary>
	Private Sub AddEmptyPIRow()
		Dim P_NewRow As CustInfo.CustPaymentInfoRow = m_PaymentPrefsData.NewCustPaymentInfoRow
		With P_NewRow
			.CustomerID = -1
			.NameOnCard = ""
			.CCNum = ""
			.CCExpMonth = -1
			.CCExpYear = -1
			.CardType = ""
			.CCTypeID = -1
			.CIDCode = ""
			.ExpString = ""
			.CCNumClear = ""
			.CCNumLast4 = ""
			.PaymentTypeID = 0
			.CurrencyID = 1
		End With
		m_PaymentPrefsData.AddCustPaymentInfoRow(P_NewRow)
	End Sub
    Public Property ZipCode() As String Implements iBillingPref.ZipCode
        Get
            Return m_ZipCode
        End Get
        Set(ByVal value As String)
            m_ZipCode = value
        End Set
    End Property

    Public Property PaymentAmount() As Decimal Implements iBillingPref.PaymentAmount
        Get
            Return m_PaymentAmount
        End Get
        Set(ByVal value As Decimal)
            m_PaymentAmount = value
        End Set
    End Property
End Class
