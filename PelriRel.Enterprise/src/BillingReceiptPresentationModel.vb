' Holds the data for one billing receipt (customer, payment details, order actions and line items)
' and derives receipt totals, display text and whether an automatic receipt should go out. The
' main constructor copies its arguments, converts integer codes to enums, and then zeroes every
' line item price for complimentary or no-charge payments. Totals come from filtering line items
' by their tax and shipping flags. The send decision combines the check number prefix, the payment
' success calculator, and the order actions XML, which is parsed on first use and cached until
' OrderActions is reassigned.
#Region "Option statements"

Option Strict On
Option Explicit On
Option Infer Off

#End Region

#Region "Imports statements"

Imports System.Runtime.Serialization
Imports System.Reflection
Imports System.Xml.Linq

#End Region

''' <summary>
''' Only members marked DataMember are serialized, including the private line item collection; the
''' calculator field and the cached action collection are not.
''' </summary>
<DataContract>
Public Class BillingReceiptPresentationModel

#Region "Constants"

    ''' <summary>
    ''' Compared with PaymentType after both sides are upper-cased, so "check" and "CHECK" both
    ''' count as a check payment.
    ''' </summary>
    Const _checkPaymentType As String = "Check"
    ''' <summary>
    ''' A RepName equal to this, ignoring case, marks an order as system-generated for the
    ''' auto-renewal and trial conversion checks.
    ''' </summary>
    Const _pelriRelSystemRep As String = "pelrirel\system"

#End Region '"Constants"

#Region "Member variables"

    ''' <summary>
    ''' Decides whether billing succeeded; either supplied by the caller or a default
    ''' PaymentSuccessCalculator from the shorter constructor.
    ''' </summary>
    ReadOnly _paymentSuccessCalculator As IPaymentSuccessCalculator
    Private _orderActions As String
    ''' <summary>
    ''' Parsed form of _orderActions, built lazily by GetOrderActionsCollection and reset to Nothing
    ''' whenever OrderActions is assigned.
    ''' </summary>
    Private _orderActionsCollection As Entities.cOrderActionCollection

#End Region 'Member variables

#Region "Constructors"

    Sub New(paymentDate As Date, customerId As Integer, salutation As String, firstName As String, lastName As String, address As String, city As String, state As String, postCode As String, country As String, phoneNumber As String, paymentType As String, paymentTypeId As Integer, approval As String, cardType As String, ccExpire As String, primaryMethodType As Integer, primaryMethod As String, secondaryMethodType As Integer, secondaryMethod As String, repName As String, emailAddress As String, paymentInfo As String, orderActions As String, status As String, orderId As Integer, billingReceiptLineItemPresentationModels As IEnumerable(Of BillingReceiptLineItemPresentationModel), paymentSuccessCalculator As IPaymentSuccessCalculator)

        Me.PaymentDate = paymentDate
        Me.Address = address
        Me.CardType = cardType
        Me.CCExpire = ccExpire
        Me.City = city
        Me.Country = country
        Me.FirstName = firstName
        Me.LastName = lastName
        Me.PhoneNumber = phoneNumber
        Me.PostCode = postCode
        Me.RepName = repName
        Me.Salutation = salutation
        ' CType does no range check, so an integer with no matching member is kept as an undefined
        ' enum value and falls to Case Else in GetPaymentMethodDetailText.
        Me.PrimaryMethodType = CType(primaryMethodType, Entities.PrimaryMethodType)
        Me.PrimaryMethod = primaryMethod
        Me.SecondaryMethod = secondaryMethod
        Me.SecondaryMethodType = CType(secondaryMethodType, Entities.SecondaryMethodType)
        Me.State = state
        Me.EmailAddress = emailAddress
        Me.CustomerId = customerId

        Me.BillingReceiptLineItemPresentationModels = billingReceiptLineItemPresentationModels
        Me.PaymentTypeId = CType(paymentTypeId, Entities.enPaymentTypes)
        Me.PaymentType = paymentType
        Me.Approval = approval
        Me.PaymentInfo = paymentInfo
        Me.Status = status
        Me.OrderActions = orderActions
        Me.OrderId = orderId

        Me._paymentSuccessCalculator = paymentSuccessCalculator
        ' Must run after PaymentTypeId and BillingReceiptLineItemPresentationModels are assigned,
        ' since it reads both; it changes the caller's line item objects in place.
        SetAllLineItemPriceValuesToZeroIfNoChargeOrComplimentaryPaymentType()
    End Sub

    ''' <summary>
    ''' Same as the main constructor, but supplies a new PaymentSuccessCalculator.
    ''' </summary>
    Sub New(paymentDate As Date, customerId As Integer, salutation As String, firstName As String, lastName As String, address As String, city As String, state As String, postCode As String, country As String, phoneNumber As String, paymentType As String, paymentTypeId As Integer, approval As String, cardType As String, ccExpire As String, primaryMethodType As Integer, primaryMethod As String, secondaryMethodType As Integer, secondaryMethod As String, repName As String, emailAddress As String, paymentInfo As String, orderActions As String, status As String, orderId As Integer, billingReceiptLineItemPresentationModels As IEnumerable(Of BillingReceiptLineItemPresentationModel))
        Me.New(paymentDate, customerId, salutation, firstName, lastName, address, city, state, postCode, country, phoneNumber, paymentType, paymentTypeId, approval, cardType, ccExpire, primaryMethodType, primaryMethod, secondaryMethodType, secondaryMethod, repName, emailAddress, paymentInfo, orderActions, status, orderId, billingReceiptLineItemPresentationModels, New PaymentSuccessCalculator())
    End Sub

#End Region 'Constructors

#Region "Properties"

    <DataMember> Public Property OrderId As Integer
    <DataMember>
    Public Property OrderActions() As String
        Get
            Return _orderActions
        End Get
        Set(ByVal orderActions As String)
            ' Clearing the cache forces the next action query to re-parse the new XML rather than
            ' use actions from the old value.
            _orderActions = orderActions
            _orderActionsCollection = Nothing
        End Set
    End Property
    <DataMember> Public Property PaymentInfo As String
    <DataMember> Public Property PaymentDate As Date
    <DataMember> Public Property Salutation As String
    <DataMember> Public Property CustomerId As Integer
    <DataMember> Public Property FirstName As String
    <DataMember> Public Property LastName As String
    <DataMember> Public Property Address As String
    <DataMember> Public Property City As String
    <DataMember> Public Property State As String
    <DataMember> Public Property PostCode As String
    <DataMember> Public Property Country As String
    <DataMember> Public Property PhoneNumber As String
    <DataMember> Public Property PaymentTypeId As Entities.enPaymentTypes
    <DataMember> Public Property PaymentType As String
    <DataMember> Public Property Approval As String
    <DataMember> Public Property CardType As String
    <DataMember> Public Property CCExpire As String
    <DataMember> Public Property PrimaryMethod As String
    <DataMember> Public Property PrimaryMethodType As Entities.PrimaryMethodType
    <DataMember> Public Property SecondaryMethod As String
    <DataMember> Public Property SecondaryMethodType As Entities.SecondaryMethodType
    <DataMember> Public Property RepName As String
    <DataMember> Public Property EmailAddress As String
    ''' <summary>
    ''' Private, so GetPropertyDictionary's public-only reflection leaves it out, yet it is still
    ''' serialized as a DataMember.
    ''' </summary>
    <DataMember> Private Property BillingReceiptLineItemPresentationModels As IEnumerable(Of BillingReceiptLineItemPresentationModel)
    <DataMember> Public Property Status As String

#End Region 'Properties

#Region "Methods"

    ''' <summary>
    ''' Parses OrderActions only when no cached collection exists; if LoadXml throws on malformed
    ''' XML, nothing is cached and the next call tries again.
    ''' </summary>
    Private Function GetOrderActionsCollection() As Entities.cOrderActionCollection
        If _orderActionsCollection Is Nothing Then
            Dim lDoc As Xml.XmlDocument = New Xml.XmlDocument()
            ' With no resolver, external DTDs and entities referenced by the XML are not fetched
            ' while loading.
            lDoc.XmlResolver = Nothing
            lDoc.LoadXml(OrderActions)
            _orderActionsCollection = New Entities.cOrderActionCollection(lDoc)
        End If
        Return _orderActionsCollection
    End Function

    Private Sub SetAllLineItemPriceValuesToZeroIfNoChargeOrComplimentaryPaymentType()
        ' Only these two payment types trigger zeroing; each line item applies its own zeroing
        ' logic.
        If PaymentTypeId = Entities.enPaymentTypes.Complimentary OrElse PaymentTypeId = Entities.enPaymentTypes.NoCharge Then
            For Each lTicket As BillingReceiptLineItemPresentationModel In BillingReceiptLineItemPresentationModels
                lTicket.SetAllLineItemPriceValuesToZeroIfNoChargeOrComplimentaryPaymentType()
            Next
        End If
    End Sub

    Function GetLineItemTotalDiscounts() As Decimal
        ' The sum is made absolute and negated, so discounts always show as zero or negative
        ' whatever their sign; items with discounts 5 and 3, or -5 and -3, both give -8.
        Return Math.Abs(GetNonTaxNonShippingLineItems().Select(Function(li) li.GetLineItemDiscountPrice()).Sum()) * -1
    End Function

    Function GetLineItemSubTotalIncludingDiscounts() As Decimal
        ' Sums total price, which already reflects discounts, over non-tax, non-shipping items;
        ' e.g. item totals 100 and 50 give 150.
        Return GetNonTaxNonShippingLineItems().Select(Function(li) li.GetLineItemTotalPrice()).Sum()
    End Function

    Function GetShippingTotal() As Decimal
        Return BillingReceiptLineItemPresentationModels.Where(Function(li) li.GetIsShippingRow).Select(Function(li) li.GetLineItemTotalPrice()).Sum()
    End Function

    Function GetNcTaxTotal() As Decimal
        ' Sums every row flagged as tax, not just the first one that GetTaxOrShippingLineItems
        ' shows.
        Return BillingReceiptLineItemPresentationModels.Where(Function(li) li.GetIsTaxRow).Select(Function(li) li.GetLineItemTotalPrice()).Sum()
    End Function

    Function GetOrderTotal() As Decimal
        ' Covers every row, tax and shipping included; items totalling 150 with 12 tax and 5
        ' shipping give 167.
        Return BillingReceiptLineItemPresentationModels.Select(Function(li) li.GetLineItemTotalPrice()).Sum()
    End Function

    Function GetLineItemSubTotalExcludingDiscounts() As Decimal
        ' Uses ListPrice, so discounts are not deducted here, unlike
        ' GetLineItemSubTotalIncludingDiscounts.
        Return GetNonTaxNonShippingLineItems().Select(Function(li) li.ListPrice).Sum()
    End Function

    Function GetNonTaxNonShippingLineItems() As IEnumerable(Of BillingReceiptLineItemPresentationModel)
        ' Ordered by descending total price, with ties keeping their input order, and copied to a
        ' list so callers enumerating repeatedly do not rerun the filter.
        Return BillingReceiptLineItemPresentationModels.Where(Function(li) Not li.GetIsShippingRow AndAlso Not li.GetIsTaxRow()).OrderByDescending(Function(li) li.GetLineItemTotalPrice()).Select(Function(li) li).ToList()
    End Function

    ''' <summary>
    ''' Always returns exactly two items, tax first and shipping second; only the first matching row
    ''' of each kind is used, and a zero-priced placeholder fills in when none exists.
    ''' </summary>
    Function GetTaxOrShippingLineItems() As IEnumerable(Of BillingReceiptLineItemPresentationModel)
        Dim lList As List(Of BillingReceiptLineItemPresentationModel) = New List(Of BillingReceiptLineItemPresentationModel)()

        Dim lTaxLineItem As BillingReceiptLineItemPresentationModel = BillingReceiptLineItemPresentationModels.Where(Function(li) li.GetIsTaxRow()).Select(Function(li) li).FirstOrDefault()
        Dim lShippingLineItem As BillingReceiptLineItemPresentationModel = BillingReceiptLineItemPresentationModels.Where(Function(li) li.GetIsShippingRow()).Select(Function(li) li).FirstOrDefault()
        If lTaxLineItem Is Nothing Then
            lTaxLineItem = GetBlankTaxLineItem()
        End If
        If lShippingLineItem Is Nothing Then
            lShippingLineItem = GetBlankShippingLineItem()
        End If
        lList.Add(lTaxLineItem)
        lList.Add(lShippingLineItem)
        Return lList
    End Function

    Private Function GetBlankShippingLineItem() As BillingReceiptLineItemPresentationModel
        ' Placeholder row with zero amounts and the Shipping static product type in three argument
        ' positions.
        Return New BillingReceiptLineItemPresentationModel(Entities.enStaticProductTypes.Shipping, Entities.enStaticProductTypes.Shipping, 0D, 0D, 0D, Entities.enStaticProductTypes.Shipping, "", 4)
    End Function

    Private Function GetBlankTaxLineItem() As BillingReceiptLineItemPresentationModel
        ' Placeholder row with zero amounts and the SalesTax static product type in three argument
        ' positions.
        Return New BillingReceiptLineItemPresentationModel(Entities.enStaticProductTypes.SalesTax, Entities.enStaticProductTypes.SalesTax, 0D, 0D, 0D, Entities.enStaticProductTypes.SalesTax, "", 4)
    End Function

    Function GetRecurrenctText() As String
        ' Empty for a negative order total; otherwise the billing frequency of the first item with
        ' positive ListPrice and a non-empty frequency, or Nothing if no item qualifies.
        Return If(GetOrderTotal() < 0, "", BillingReceiptLineItemPresentationModels.Where(Function(li) li.ListPrice > 0 AndAlso Not String.IsNullOrEmpty(li.GetBillingFrequency)).Select(Function(li) li.GetBillingFrequency).FirstOrDefault)
    End Function

    Public Function GetPaymentMethodDetailText() As String
        ' Phone text names the rep and Event text uses SecondaryMethod; any other type, including
        ' undefined values, falls back to the raw PrimaryMethod string.
        Select Case PrimaryMethodType
            Case Entities.PrimaryMethodType.Phone
                Return String.Format("Phone order taken by {0}", RepName)
            Case Entities.PrimaryMethodType.email
                Return "Email order"
            Case Entities.PrimaryMethodType.Mail
                Return "Mail order"
            Case Entities.PrimaryMethodType.Ecom
                Return "eCommerce"
            Case Entities.PrimaryMethodType.[Event]
                Return String.Format("Event: {0}", SecondaryMethod)
            Case Else
                Return PrimaryMethod
        End Select
    End Function

    Public Function GetPaymentDetailText() As String
        Select Case PaymentTypeId
            Case Entities.enPaymentTypes.CreditCard
                ' Only credit card payments produce text; the HTML line break puts the approval on
                ' a second line.
                Return String.Format("{0} expiring {1}<br>{2}", CardType, CCExpire, Approval)
        End Select
        Return String.Empty
    End Function

    Function GetPropertyDictionary() As Dictionary(Of String, Object)
        ' Reads every public instance property through its getter and keys the result by property
        ' name.
        Dim lProperties As PropertyInfo() = Me.GetType.GetProperties()
        Return lProperties.ToDictionary(Function(p) p.Name, Function(p) p.GetValue(Me, Nothing))
    End Function

    Public Function GetCheckNumber() As String
        If Not IsCheck() Then
            Return ""
        End If
        ' Expects a PaymentInfo root with a Data child; if either element is missing, Element
        ' returns Nothing and reading Value throws.
        Dim lDoc As XDocument = XDocument.Parse(PaymentInfo)
        Return lDoc.Element("PaymentInfo").Element("Data").Value
    End Function

    Public Function IsCheck() As Boolean
        Return PaymentType.ToUpper = _checkPaymentType.ToUpper
    End Function

    Function ShouldSendReceipt() As Boolean
        ' The check number is only parsed for check payments because AndAlso short-circuits; a
        ' value such as " fc123" matches after trimming and upper-casing.
        If IsCheck() AndAlso GetCheckNumber().ToUpper.Trim().StartsWith("FC") Then
            Return False
        End If
        ' Runs the same checks in the same order as GetNoReceiptReason, so the two must stay in
        ' step when a condition is added or reordered.
        If Not GetBilledSuccessfully() Then
            Return False
        End If
        If GetIsAutomaticRenewal() Then
            Return False
        End If
        If GetIsAutomaticSubscriptionConversion() Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns the message for the first failing condition in ShouldSendReceipt's order, and an
    ''' empty string exactly when that method returns True.
    ''' </summary>
    Function GetNoReceiptReason() As String
        If IsCheck() AndAlso GetCheckNumber().ToUpper.Trim().StartsWith("FC") Then
            Return String.Format("No automatic receipt sent for foreign currency order: {0}", OrderId)
        End If
        If Not GetBilledSuccessfully() Then
            Return String.Format("No automatic receipt sent for unsuccessful billing order: {0}", OrderId)
        End If
        If GetIsAutomaticRenewal() Then
            Return String.Format("No automatic receipt sent for auto-renewals: {0}", OrderId)
        End If
        If GetIsAutomaticSubscriptionConversion() Then
            Return String.Format("No automatic receipt sent auto-subscription renewals: {0}", OrderId)
        End If
        Return ""
    End Function

    Public Function GetIsAutomaticRenewal() As Boolean
        Dim lOrderActionCollection As Entities.cOrderActionCollection = GetOrderActionsCollection()
        ' Both conditions are required: at least one renewal action and the system rep; a renewal
        ' keyed by a person still gets a receipt.
        Return lOrderActionCollection.GetAllActionsOfType(GetType(Entities.cRenewSubscriptionAction)).Count > 0 AndAlso RepName.ToUpper = _pelriRelSystemRep.ToUpper
    End Function

    Public Function GetIsAutomaticSubscriptionConversion() As Boolean
        Dim lOrderActionCollection As Entities.cOrderActionCollection = GetOrderActionsCollection()
        ' Same rule as GetIsAutomaticRenewal, but for trial conversion actions.
        Return lOrderActionCollection.GetAllActionsOfType(GetType(Entities.cConvertSubscriptionTrialAction)).Count > 0 AndAlso RepName.ToUpper = _pelriRelSystemRep.ToUpper
    End Function

    Private Function GetBilledSuccessfully() As Boolean
        ' Passes the status, payment type, full order total including tax and shipping, and
        ' approval to the injected calculator.
        Return _paymentSuccessCalculator.GetSuccess(Status, PaymentTypeId, GetOrderTotal(), Approval)
    End Function

#End Region 'Methods


End Class
