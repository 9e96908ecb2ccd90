' Holds the billing details of one order payment and converts them to and from an XML payment-info
' string. The data is backed by the first row of an order-payments table plus private fields. The
' constructor fills the card, check and currency values by parsing the row's PaymentInfo XML and
' splitting its CCExpire text. After that, IDs, amounts, status and currency read and write the
' row, while card details and the PayPal and other XML-only values stay in fields. Paymentinfo
' rebuilds XML from the current values, with a shape chosen by payment type. Every row access goes
' through MyRow, which first adds a default row to an empty table.
Imports PelriRel.Enterprise.Guarantee

Public Class cOrderBillingPref
    Implements iBillingPref

    ''' <summary>
    ''' The table is stored before the two setup calls because both read PaymentTypeID from the row
    ''' through MyRow. With an empty table a default row is added, and its empty PaymentInfo and
    ''' CCExpire leave every parsed value at its initial state.
    ''' </summary>
    Sub New(ByVal p_Data As OrderInfo.OrderPaymentsDataTable)
        MyBase.New()
        m_PaymentPrefsData = p_Data
        SetItemsFromPaymentInfo()
        SetCCExpire()
    End Sub
#Region "Private Vars/Enums"
    Private m_PaymentPrefsData As OrderInfo.OrderPaymentsDataTable
    ''' <summary>
    ''' Only row 0 is ever used, and any further rows are ignored. Even a plain read adds a row when
    ''' the table is empty, so reading CustomerID on a 0-row table leaves it with 1 row. A null
    ''' table throws NullReferenceException here.
    ''' </summary>
    Private ReadOnly Property MyRow() As OrderInfo.OrderPaymentsRow
        Get
            If m_PaymentPrefsData.Rows.Count = 0 Then
                AddEmptyPIRow()
            End If
            Return CType(m_PaymentPrefsData.Rows(0), OrderInfo.OrderPaymentsRow)
        End Get
    End Property
    ''' <summary>
    ''' From here down, values live in fields of this object rather than in the row. They are filled
    ''' only by SetItemsFromPaymentInfo, SetCCExpire or callers, and start as Nothing, 0 or False.
    ''' </summary>
    Private m_CardType As String
    Private m_CCExpMonth As Integer
    Private m_CCExpYear As Integer
    Private m_CCNum As String
    Private m_CheckInHand As Boolean
    Private m_CIDCode As String
    Private m_CustomerID As Integer
    Private m_Last4Holder As String
    Private m_NameOnCard As String
    Private m_PaymentTypeID As Integer
    Private m_ZipCode As String
    Private m_PayPalType As String = String.Empty
    Private m_AuthorizationID As String = String.Empty
    Private m_ProfileID As String = String.Empty
#End Region

    Public Property CardType() As String Implements iBillingPref.CardType
        Get
            Return m_CardType
        End Get
        Set(ByVal Value As String)
            m_CardType = Value
        End Set
    End Property

    Public ReadOnly Property CCExpire() As String Implements iBillingPref.CCExpire
        Get
            ' Example: month 3 and year 2027 give "03/27". The month is padded to two digits and
            ' only the year's last two digits are kept, which SetCCExpire turns back into a full
            ' year by adding 2000. Zero in either part gives an empty string.
            If CCExpMonth > 0 AndAlso CCExpYear > 0 Then
                Return String.Format("{0}/{1}", CCExpMonth.ToString.PadLeft(2, "0"c), Right(CCExpYear.ToString, 2))
            Else
                Return String.Empty
            End If
        End Get
    End Property

    Public Property CCExpMonth() As Integer Implements iBillingPref.CCExpMonth
        Get
            Return m_CCExpMonth
        End Get
        Set(ByVal Value As Integer)
            m_CCExpMonth = Value
        End Set
    End Property

    Public Property CCExpYear() As Integer Implements iBillingPref.CCExpYear
        Get
            Return m_CCExpYear
        End Get
        Set(ByVal Value As Integer)
            m_CCExpYear = Value
        End Set
    End Property

    Public Property CCNum() As String Implements iBillingPref.CCNum
        Get
            Return m_CCNum
        End Get
        Set(ByVal Value As String)
            m_CCNum = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the card fields around it, this value is read from and written to the row, so setting
    ''' it edits the underlying table.
    ''' </summary>
    Public Property CCTypeID() As Integer Implements iBillingPref.CCTypeID
        Get
            Return MyRow.CCTypeID
        End Get
        Set(ByVal Value As Integer)
            MyRow.CCTypeID = Value
        End Set
    End Property

    Public Property CheckInHand() As Boolean Implements iBillingPref.CheckInHand
        Get
            Return m_CheckInHand
        End Get
        Set(ByVal Value As Boolean)
            m_CheckInHand = Value
        End Set
    End Property

    Public Property CIDCode() As String Implements iBillingPref.CIDCode
        Get
            Return m_CIDCode
        End Get
        Set(ByVal Value As String)
            m_CIDCode = Value
        End Set
    End Property

    Public Property CustomerID() As Integer Implements iBillingPref.CustomerID
        Get
            Return MyRow.CustomerID
        End Get
        Set(ByVal Value As Integer)
            MyRow.CustomerID = Value
        End Set
    End Property

    Public Property Last4Holder() As String
        Get
            Return m_Last4Holder
        End Get
        Set(ByVal Value As String)
            m_Last4Holder = Value
        End Set
    End Property
    ''' <summary>
    ''' Read-only view of Last4Holder. Last4Holder is the settable form that SetItemsFromPaymentInfo
    ''' fills from the Last4 element.
    ''' </summary>
    Public ReadOnly Property Last4() As String Implements iBillingPref.Last4
        Get
            Return Last4Holder
        End Get
    End Property

    Public Property NameOnCard() As String Implements iBillingPref.NameOnCard
        Get
            Return m_NameOnCard
        End Get
        Set(ByVal Value As String)
            m_NameOnCard = Value
        End Set
    End Property
    ''' <summary>
    ''' Builds a new string on every read from the current property values. This class never writes
    ''' the result back to the row's PaymentInfo column. The credit-card and default branches fill a
    ''' text template, while the PayPal and enPaymentTypes.ClickAndBuy branches build an
    ''' XmlDocument.
    ''' </summary>
    Public ReadOnly Property Paymentinfo() As String Implements iBillingPref.Paymentinfo
        Get
            ' Each "**NAME**" placeholder appears once and is swapped with String.Replace.
            ' "**CCINFO**" receives either the card block or the single Data element, depending on
            ' the branch.
            Dim p_Template As String = "<PaymentInfo>" & _
                                        "<PaymentType>**PAYMENTTYPE**</PaymentType>" & _
                                        "**CCINFO**" & _
                                        "<CheckInHand>**CHECKINHAND**</CheckInHand>" & _
                                        "<PaymentAmount>**PAYMENTAMT**</PaymentAmount>" & _
                                        "<CurrencyID>**CURRENCYID**</CurrencyID>" & _
                                       "</PaymentInfo>"
            Dim p_CCDetails As String = "<CardNum><![CDATA[**CCNUM**]]></CardNum>" & _
                                            "<CardType>**CARDTYPE**</CardType>" & _
                                            "<CardName><![CDATA[**CARDNAME**]]></CardName>" & _
                                            "<CIDCode>**CID**</CIDCode>" & _
                                            "<Last4>**LAST4**</Last4>" & _
                                            "<ZipCode>**ZIPCODE**</ZipCode>"

            Dim p_CheckDetails As String = "<Data>**DATA**</Data>"
            Dim p_Content As String
            Select Case CType(PaymentTypeID, enPaymentTypes)
                Case enPaymentTypes.CreditCard
                    p_Content = p_Template.Replace("**PAYMENTTYPE**", "Credit Card")
                    ' The Boolean turns into "True" or "False", which is the form Boolean.Parse
                    ' accepts when the check branch of SetItemsFromPaymentInfo reads it back.
                    p_Content = p_Content.Replace("**CHECKINHAND**", CheckInHand)
                    ' CardNum and CardName sit inside CDATA sections. CardType, CIDCode and
                    ' ZipCode are passed through SecurityElement.Escape, which turns <, >, &,
                    ' quotes and apostrophes into entities. The element names match those
                    ' SetItemsFromPaymentInfo reads for credit cards.
                    Dim p_CCPayment As String = p_CCDetails.Replace("**CCNUM**", CCNum)
                    p_CCPayment = p_CCPayment.Replace("**CARDTYPE**", System.Security.SecurityElement.Escape(CardType))
                    p_CCPayment = p_CCPayment.Replace("**CARDNAME**", NameOnCard)
                    p_CCPayment = p_CCPayment.Replace("**CID**", System.Security.SecurityElement.Escape(CIDCode))
                    p_CCPayment = p_CCPayment.Replace("**ZIPCODE**", System.Security.SecurityElement.Escape(ZipCode))
                    p_CCPayment = p_CCPayment.Replace("**LAST4**", Last4)
                    p_Content = p_Content.Replace("**CCINFO**", p_CCPayment)
                    p_Content = p_Content.Replace("**PAYMENTAMT**", PaymentAmount)
                    p_Content = p_Content.Replace("**CURRENCYID**", CurrencyID)
                    Return p_Content
                ' New logic for adding the new PayPal payment temp object

                Case enPaymentTypes.PayPal
                    ' Setting InnerText makes the document escape markup characters, so values are
                    ' appended without manual escaping. The four PayPal identifiers are nested
                    ' under a PayPalInfo element, while the other values are direct children of
                    ' PaymentInfo.
                    Dim objDocument As New Xml.XmlDocument
                    objDocument.LoadXml("<PaymentInfo></PaymentInfo>")
                    Dim xmlNodePI As Xml.XmlNode = objDocument.SelectSingleNode("PaymentInfo")

                    Dim n As Xml.XmlElement = objDocument.CreateElement("PaymentType")
                    n.InnerText = "PayPal"
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("PayPalInfo")
                    Dim nN As Xml.XmlElement = objDocument.CreateElement("PayPalType")
                    nN.InnerText = Me.PayPalType
                    n.AppendChild(nN)

                    nN = objDocument.CreateElement("AuthorizationID")
                    nN.InnerText = Me.AuthorizationID
                    n.AppendChild(nN)

                    nN = objDocument.CreateElement("PayerID")
                    nN.InnerText = Me.PayerID
                    n.AppendChild(nN)

                    nN = objDocument.CreateElement("ProfileID")
                    nN.InnerText = Me.ProfileID
                    n.AppendChild(nN)
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("CardNum")
                    n.InnerText = Me.CCNum
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("PaymentTotal")
                    ' PaymentTotal is a string kept apart from the Decimal PaymentAmount, and only
                    ' these two XML branches read it.
                    n.InnerText = Me.PaymentTotal
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("PaymentLog")
                    n.InnerText = Me.PaymentLog
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("CurrencyID")
                    n.InnerText = Me.CurrencyID
                    xmlNodePI.AppendChild(n)

                    Return objDocument.OuterXml
                    ' New logic for adding the new Click And Pay Now payment temp object
                    ' EasyCollect 4.0 Changes

                Case enPaymentTypes.ClickAndBuy
                    Dim objDocument As New Xml.XmlDocument
                    objDocument.LoadXml("<PaymentInfo></PaymentInfo>")
                    Dim xmlNodePI As Xml.XmlNode = objDocument.SelectSingleNode("PaymentInfo")
                    Dim n As Xml.XmlElement = objDocument.CreateElement("PaymentType")
                    n.InnerText = "ClickAndBuy"
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("CustRefNum")
                    n.InnerText = Me.CRN
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("EasyCollectID")
                    n.InnerText = Me.EasyCollectID
                    xmlNodePI.AppendChild(n)

                    ' This branch writes the PaymentTotal string under the PaymentAmount element
                    ' name, not the Decimal PaymentAmount property.
                    n = objDocument.CreateElement("PaymentAmount")
                    n.InnerText = Me.PaymentTotal
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("URLInfo")
                    n.InnerText = Me.OfferDescription
                    xmlNodePI.AppendChild(n)

                    n = objDocument.CreateElement("CurrencyID")
                    n.InnerText = Me.CurrencyID
                    xmlNodePI.AppendChild(n)

                    Return objDocument.OuterXml

                Case Else
                    ' The PaymentType text is the enum member name for PaymentTypeID. An ID with
                    ' no named member gives Nothing, and Replace with Nothing removes the
                    ' placeholder, leaving an empty element. CCNum is escaped into Data, which
                    ' SetItemsFromPaymentInfo reads back into CCNum.
                    p_Content = p_Template.Replace("**CHECKINHAND**", CheckInHand)
                    p_Content = p_Content.Replace("**PAYMENTTYPE**", System.Enum.GetName(GetType(enPaymentTypes), PaymentTypeID))
                    Dim p_CheckPayment As String = p_CheckDetails.Replace("**DATA**", System.Security.SecurityElement.Escape(CCNum))
                    p_Content = p_Content.Replace("**CCINFO**", p_CheckPayment)
                    p_Content = p_Content.Replace("**CURRENCYID**", CurrencyID)
                    p_Content = p_Content.Replace("**PAYMENTAMT**", PaymentAmount)
                    Return p_Content
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Runs only when the row's PaymentInfo is non-empty, and LoadXml throws XmlException on
    ''' malformed text. Which fields are filled depends on PaymentTypeID, so that column must
    ''' already be correct in the row.
    ''' </summary>
    Private Sub SetItemsFromPaymentInfo()
        If Not String.IsNullOrEmpty(MyRow.PaymentInfo) Then
            Dim objDocument As New Xml.XmlDocument
            objDocument.LoadXml(MyRow.PaymentInfo)
            Select Case CType(PaymentTypeID, enPaymentTypes)
                Case enPaymentTypes.CreditCard
                    CCNum = GetNodeValue(objDocument, "CardNum")
                    CardType = GetNodeValue(objDocument, "CardType")
                    CIDCode = GetNodeValue(objDocument, "CIDCode")
                    ZipCode = GetNodeValue(objDocument, "ZipCode")
                    NameOnCard = GetNodeValue(objDocument, "CardName")
                    Last4Holder = GetNodeValue(objDocument, "Last4")
                Case enPaymentTypes.Check
                    CCNum = GetNodeValue(objDocument, "Data")
                    ' Boolean.Parse throws FormatException when CheckInHand is absent
                    ' (GetNodeValue returns "") or is not "True" or "False". The Decimal
                    ' conversion below likewise throws when PaymentAmount is absent or
                    ' non-numeric.
                    CheckInHand = Boolean.Parse(GetNodeValue(objDocument, "CheckInHand"))
                    PaymentAmount = CType(GetNodeValue(objDocument, "PaymentAmount"), Decimal)

                ' Cases are tested top to bottom, so a raw ID of 2 reaches this branch only if
                ' neither enum value above equals 2. This branch reads only the amount.
                Case 2
                    PaymentAmount = CType(GetNodeValue(objDocument, "PaymentAmount"), Decimal)

                Case Else
                    CCNum = GetNodeValue(objDocument, "Data")
            End Select
            ' Example: a CurrencyID element of "3" sets 3, while a missing element, "" or "abc"
            ' falls back to enCurrencies.USD. The setter writes the row, so this replaces whatever
            ' currency the row held, for every payment type.
            CurrencyID = If(GetNodeValue(objDocument, "CurrencyID") <> "" AndAlso IsNumeric(GetNodeValue(objDocument, "CurrencyID")), CType(GetNodeValue(objDocument, "CurrencyID"), Integer), enCurrencies.USD)
        End If
    End Sub

    ''' <summary>
    ''' Expects the row's CCExpire as "MM/YY". For example, "07/25" gives month 7 and year 25 + 2000
    ''' = 2025, where + converts the string part to a number. Text without exactly one slash leaves
    ''' both values 0, so CCExpire returns "". A non-numeric part throws InvalidCastException.
    ''' </summary>
    Private Sub SetCCExpire()
        If PaymentTypeID = 6 Then   ' Credit card
            If MyRow.CCExpire.Length > 0 Then
                Dim p_Array() As String = MyRow.CCExpire.Split("/"c)
                If p_Array.Length = 2 Then
                    CCExpMonth = CType(p_Array(0), Integer)
                    CCExpYear = p_Array(1) + 2000
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' The XPath "//" prefix returns the first matching element anywhere in the document, in
    ''' document order. InnerText returns CDATA contents without the wrapper. A missing element and
    ''' an empty one both give "".
    ''' </summary>
    Private Function GetNodeValue(ByVal p_Doc As Xml.XmlDocument, ByVal p_NodeName As String) As String
        Dim p_Node As Xml.XmlNode = p_Doc.SelectSingleNode("//" & p_NodeName)
        If Not p_Node Is Nothing Then
            Return p_Node.InnerText
        End If
        Return String.Empty
    End Function


    Public Property PaymentTypeID() As Integer Implements iBillingPref.PaymentTypeID
        Get
            Return MyRow.PaymentTypeID
        End Get
        Set(ByVal Value As Integer)
            MyRow.PaymentTypeID = Value
        End Set
    End Property

    Public Property ZipCode() As String Implements iBillingPref.ZipCode
        Get
            Return m_ZipCode
        End Get
        Set(ByVal Value As String)
            m_ZipCode = Value
        End Set
    End Property
    Public Property Approval() As String
        Get
            Return MyRow.Approval
        End Get
        Set(ByVal Value As String)
            MyRow.Approval = Value
        End Set
    End Property
    Public Property OrderAmount() As Decimal
        Get
            Return MyRow.OrderAmount
        End Get
        Set(ByVal Value As Decimal)
            MyRow.OrderAmount = Value
        End Set
    End Property
    Public Property OrderID() As Integer
        Get
            Return MyRow.OrderID
        End Get
        Set(ByVal Value As Integer)
            MyRow.OrderID = Value
        End Set
    End Property
    Public Property OrderPaymentID() As Integer
        Get
            Return MyRow.OrderPaymentID
        End Get
        Set(ByVal Value As Integer)
            MyRow.OrderPaymentID = Value
        End Set
    End Property
    Public Property PaymentDate() As Date
        Get
            Return MyRow.PaymentDate
        End Get
        Set(ByVal Value As Date)
            MyRow.PaymentDate = Value
        End Set
    End Property
    Public Property SponsoringCustomerID() As Integer
        Get
            Return MyRow.SponsoringCustID
        End Get
        Set(ByVal Value As Integer)
            MyRow.SponsoringCustID = Value
        End Set
    End Property
    Public Property Status() As String
        Get
            Return MyRow.Status
        End Get
        Set(ByVal Value As String)
            MyRow.Status = Value
        End Set
    End Property
    ''' <summary>
    ''' Assigns each column the class reads, so the typed row getters do not meet DBNull. -1 marks
    ''' an absent ID. The empty PaymentInfo and CCExpire make both constructor parsing steps skip,
    ''' and PaymentDate = Nothing stores Date.MinValue.
    ''' </summary>
    Private Sub AddEmptyPIRow()
        Dim newRow As OrderInfo.OrderPaymentsRow = m_PaymentPrefsData.NewOrderPaymentsRow
        With newRow
            .CustomerID = -1
            .Approval = ""
            .CCExpire = ""
            .CCTypeID = -1
            .OrderAmount = 0
            .OrderID = -1
            .OrderPaymentID = -1
            .PaymentDate = Nothing
            .PaymentInfo = ""
            .PaymentTypeID = -1
            .SponsoringCustID = -1
            .Status = ""
            .CurrencyID = enCurrencies.USD
        End With
        m_PaymentPrefsData.AddOrderPaymentsRow(newRow)
    End Sub

    ''' <summary>
    ''' Filled from XML only by the check branch and the ID-2 branch of SetItemsFromPaymentInfo, and
    ''' otherwise stays 0 unless set. The template branches of Paymentinfo write it as text.
    ''' </summary>
    Private m_PaymentAmount As Decimal
    Public Property PaymentAmount() As Decimal Implements iBillingPref.PaymentAmount
        Get
            Return m_PaymentAmount
        End Get
        Set(ByVal value As Decimal)
            m_PaymentAmount = value
        End Set
    End Property
    ''' <summary>
    ''' These values and the ones below exist only in this object. Paymentinfo reads them, but
    ''' SetItemsFromPaymentInfo does not restore them from XML.
    ''' </summary>
    Public Property PayPalType() As String
        Get
            Return m_PayPalType
        End Get
        Set(ByVal value As String)
            m_PayPalType = value
        End Set
    End Property
    Public Property AuthorizationID() As String
        Get
            Return m_AuthorizationID
        End Get
        Set(ByVal value As String)
            m_AuthorizationID = value
        End Set
    End Property
    Public Property ProfileID() As String
        Get
            Return m_ProfileID
        End Get
        Set(ByVal value As String)
            m_ProfileID = value
        End Set
    End Property

    Private m_PaymentTotal As String = String.Empty
    Public Property PaymentTotal() As String
        Get
            Return m_PaymentTotal
        End Get
        Set(ByVal value As String)
            m_PaymentTotal = value
        End Set
    End Property

    Private m_PaymentLog As String = String.Empty
    Public Property PaymentLog() As String
        Get
            Return m_PaymentLog
        End Get
        Set(ByVal value As String)
            m_PaymentLog = value
        End Set
    End Property

    Private m_CRN As String = String.Empty
    Public Property CRN() As String
        Get
            Return m_CRN
        End Get
        Set(ByVal value As String)
            m_CRN = value
        End Set
    End Property

    Private m_EasyCollectID As String = String.Empty
    Public Property EasyCollectID() As String
        Get
            Return m_EasyCollectID
        End Get
        Set(ByVal Value As String)
            m_EasyCollectID = Value
        End Set
    End Property
    Private m_OfferDescription As String = String.Empty
    Public Property OfferDescription() As String
        Get
            Return m_OfferDescription
        End Get
        Set(ByVal value As String)
            m_OfferDescription = value
        End Set
    End Property
    Private m_PayerID As String = String.Empty
    Public Property PayerID() As String
        Get
            Return m_PayerID
        End Get
        Set(ByVal value As String)
            m_PayerID = value
        End Set
    End Property

    ''' <summary>
    ''' Stored in the row. SetItemsFromPaymentInfo overwrites it during construction whenever
    ''' PaymentInfo is non-empty.
    ''' </summary>
    Public Property CurrencyID() As Integer Implements iBillingPref.CurrencyID
        Get
            Return MyRow.CurrencyID
        End Get
        Set(ByVal Value As Integer)
            MyRow.CurrencyID = Value
        End Set
    End Property
End Class
