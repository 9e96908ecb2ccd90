Imports System.Xml
Imports System.Drawing
Imports PelriRel.Enterprise.Guarantee.cValidationResults
Imports PelriRel.Enterprise.Guarantee.cValidationMessage
Imports System.Drawing.Imaging

Public Class cHelperFunctions
    Public Shared Function BuildCustomerFromOrder(p_OrderInfo As OrderInfo) As CustInfo

        Dim _NewCust As New CustInfo

        'Customer Contact Info
        '********************************************
        Dim _Specs As OrderInfo.OrderContactInfoRow
        _Specs = p_OrderInfo.OrderContactInfo(0)

        Dim _CustRow As CustInfo.CustomerInfoRow
        _CustRow = _NewCust.CustomerInfo.NewCustomerInfoRow

        With _CustRow
            .Company = _Specs.Company
            .CustomerID = -1
            .FirstName = _Specs.FirstName
            .LastName = _Specs.LastName
            .MI = _Specs.MI
            .Sal = _Specs.Sal
            .Suffix = _Specs.Suffix
            .Prodbit = 0
            .NoEmail = False
            .NoMassEmail = False
            .NoMassMail = False

            Dim _XDoc As XmlDocument
            _XDoc = New XmlDocument

            _XDoc.LoadXml(p_OrderInfo._OrderInfo.Item(0).OrderMessages)

            .SrcInfo = GetValueFromNode(_XDoc, "OrderMessages/SrcInfo")
            .PSourceTypeID = GetIntFromNode(_XDoc, "OrderMessages/Source1")
            .SSourceTypeID = GetIntFromNode(_XDoc, "OrderMessages/Source2")
            .UserName = GetValueFromNode(_XDoc, "OrderMessages/UserName")
            .Password = GetValueFromNode(_XDoc, "OrderMessages/Password")
            .CustCreatedDate = DateTime.Now
            .CreatedBy = "onlineorder"
            .ModBy = "billing"
            .LastModDate = DateTime.Now
            .CustomerTypeID = 6

        End With

        _NewCust.CustomerInfo.AddCustomerInfoRow(_CustRow)

        'Email

        Dim _EmailRow As CustInfo.CustEmailsRow
        _EmailRow = _NewCust.CustEmails.NewCustEmailsRow
        With _EmailRow
            .CustomerID = -1
            .Email = _Specs.Email
            .PrimaryEmail = True
        End With

        _NewCust.CustEmails.AddCustEmailsRow(_EmailRow)

        'Phone
        Dim _PhoneRow As CustInfo.CustPhoneNumbersRow
        _PhoneRow = _NewCust.CustPhoneNumbers.NewCustPhoneNumbersRow
        With _PhoneRow
            .CustomerID = -1
            .PhoneNumber = _Specs.Phone
            .PrimaryPhone = True
            .ContactInfoTypeID = 1
        End With

        _NewCust.CustPhoneNumbers.AddCustPhoneNumbersRow(_PhoneRow)

        'Payments
        '********************************************
        Dim _PaymentRow As CustInfo.CustPaymentInfoRow
        _PaymentRow = _NewCust.CustPaymentInfo.NewCustPaymentInfoRow

        SetDefaultPaymentInfoValues(_PaymentRow)
        With _PaymentRow
            Dim _Payments As OrderInfo.OrderPaymentsRow = p_OrderInfo.OrderPayments(0)
            .CustomerID = -1
            .CurrencyID = _Payments.CurrencyID
            .PaymentTypeID = _Payments.PaymentTypeID
            If .PaymentTypeID = 6 Then 'Credit Cards
                .CCTypeID = _Payments.CCTypeID
                Dim _expDateArray() As String = _Payments.CCExpire.Split(New Char() {"/"c})
                If _expDateArray.Length = 2 Then
                    .CCExpMonth = _expDateArray(0)
                    .CCExpYear = _expDateArray(1)
                    If .CCExpYear < 2000 Then .CCExpYear += 2000
                End If
                Dim _XDoc As New XmlDocument
                _XDoc.LoadXml(_Payments.PaymentInfo)
                .CCNum = GetValueFromNode(_XDoc, "PaymentInfo/CardNum")
                .CardType = GetValueFromNode(_XDoc, "PaymentInfo/CardType")
                .CIDCode = GetValueFromNode(_XDoc, "PaymentInfo/CIDCode")
                .NameOnCard = GetValueFromNode(_XDoc, "PaymentInfo/CardName")
                If .CurrencyID = 0 Then
                    If GetValueFromNode(_XDoc, "PaymentInfo/CurrencyID") = "" OrElse _
                        Not IsNumeric(GetValueFromNode(_XDoc, "PaymentInfo/CurrencyID")) Then
                        .CurrencyID = 1
                    Else
                        .CurrencyID = CInt(GetValueFromNode(_XDoc, "PaymentInfo/CurrencyID"))
                    End If
                End If
            End If
        End With
        _NewCust.CustPaymentInfo.AddCustPaymentInfoRow(_PaymentRow)

        'Address Building Transition Code
        '********************************************
        Dim _AddressRow As CustInfo.CustAddressRow
        For Each _orderAddress As OrderInfo.OrderAddressInfoRow In p_OrderInfo.OrderAddressInfo.Rows

            _AddressRow = _NewCust.CustAddress.NewRow
            With _AddressRow
                .customerid = -1
                .addresstypeID = _orderAddress.AddressTypeID
                .adrline1 = _orderAddress.AdrLine1
                .adrline2 = _orderAddress.AdrLine2
                .city = _orderAddress.City
                .CityStateZipID = _orderAddress.CityStateZipID
                .country = _orderAddress.Country
                .CountryID = _orderAddress.CountryID
                .postcode = _orderAddress.PostCode
                .RegionID = _orderAddress.RegionID
                .state = _orderAddress.State
                If .addresstypeID = 1 Then
                    .isdefault = True
                Else
                    .isdefault = False
                End If

            End With
            _NewCust.CustAddress.AddCustAddressRow(_AddressRow)
        Next

        Return _NewCust
 
    End Function
    Public Shared Function GetValueFromNode(p_Messages As String, p_Path As String) As String
        Dim _Value As String = String.Empty
        If Not String.IsNullOrEmpty(p_Messages) Then
            Dim _XMessage As New XmlDocument
            _XMessage.LoadXml(p_Messages)
            _Value = GetValueFromNode(_XMessage, p_Path)
        End If
        Return _Value
    End Function
    Public Shared Function GetValueFromNode(p_doc As XmlDocument, p_Path As String) As String
        Dim _Value As String = String.Empty
        Dim _Node As XmlNode = p_doc.SelectSingleNode(p_Path)

        If _Node IsNot Nothing Then _Value = _Node.InnerText
        Return _Value
    End Function
    Public Shared Function GetValueFromNode(p_Node As XmlNode, p_Path As String)
        Dim _Value As String = String.Empty
        Dim _Node As XmlNode = p_Node.SelectSingleNode(p_Path)

        If _Node IsNot Nothing Then _Value = _Node.InnerText
        Return _Value
    End Function
    Public Shared Function GetIntFromNode(p_Node As XmlNode, p_Path As String)
        Dim _Value As Integer = 0
        Dim _Node As XmlNode = p_Node.SelectSingleNode(p_Path)
        If _Node IsNot Nothing Then
            Int32.TryParse(_Node.InnerText, _Value)

        End If
        Return _Value
    End Function
    Public Shared Function IsNull(p_ToTest As Object, p_IfNothingValue As Object) As Object
        If TypeOf p_ToTest Is String Then

            If p_ToTest = String.Empty Then Return p_IfNothingValue
        Else

            If p_ToTest Is Nothing Then Return p_IfNothingValue

        End If
        Return p_ToTest
    End Function
    Public Shared Sub UpdateOrderCustomerID(p_CustomerID As Integer, ByRef p_OrderInfo As OrderInfo)

        p_OrderInfo._OrderInfo(0).CustomerID = p_CustomerID
        p_OrderInfo.OrderPayments(0).CustomerID = p_CustomerID

        For Each _shipment As OrderInfo.CustomerShipmentsRow In p_OrderInfo.CustomerShipments
            _shipment.CustomerID = p_CustomerID
        Next

        Dim _XDocument As New XmlDocument
        _XDocument.LoadXml(p_OrderInfo._OrderInfo(0).OrderActions)

        Dim _Nodes As XmlNodeList = _XDocument.SelectNodes("//CustomerID")
        For Each _node As XmlNode In _Nodes
            _node.InnerText = p_CustomerID
        Next

        Dim _ReferredIDNodes As XmlNodeList = _XDocument.SelectNodes("//ReferredID")
        For Each _node As XmlNode In _ReferredIDNodes
            _node.InnerText = p_CustomerID
        Next

        Dim _OrderID As XmlNodeList = _XDocument.SelectNodes("//OrderID")
        For Each _node As XmlNode In _OrderID
            _node.InnerText = p_OrderInfo._OrderInfo(0).OrderID
        Next

        p_OrderInfo._OrderInfo(0).OrderActions = _XDocument.OuterXml


    End Sub
    Public Shared Sub UpdateCustomerInfo(p_Customer As CustInfo, p_Order As OrderInfo)

        Dim _CustomerInfoRow As CustInfo.CustomerInfoRow = p_Customer.CustomerInfo(0)
        Dim _OrderContactInformation As OrderInfo.OrderContactInfoRow = p_Order.OrderContactInfo(0)
        Dim _XMessages As New XmlDocument

        _XMessages.LoadXml(p_Order._OrderInfo(0).OrderMessages)

        With _CustomerInfoRow
            If .Company <> _OrderContactInformation.Company Then .Company = _OrderContactInformation.Company
            If .FirstName <> _OrderContactInformation.FirstName Then .FirstName = _OrderContactInformation.FirstName
            If .LastName <> _OrderContactInformation.LastName Then .LastName = _OrderContactInformation.LastName
            If .MI <> _OrderContactInformation.MI Then .MI = _OrderContactInformation.MI

            'We will only override the stored vector info with the vector info
            'from the current order if the current order includes at least one
            'vector item.
            Dim _PrimarySource As Integer = GetIntFromNode(_XMessages, "//Source1")
            Dim _SecondarySource As Integer = GetIntFromNode(_XMessages, "//Source2")
            Dim _OrderSrcInfo As String = GetValueFromNode(_XMessages, "//SrcInfo")
            Dim _ContainsVectorItem As Boolean = False
            For Each _Item As OrderInfo.OrderItemsRow In p_Order.OrderItems
                Select Case _Item.SubItemTypeID
                    Case 131, 626
                        _ContainsVectorItem = True
                    Case 643, 653, 654, 655, 656, 657, 658, 661, 662, 663, 664, 665, 666, 673
                        _ContainsVectorItem = True
                End Select
            Next
            If _ContainsVectorItem And _PrimarySource <> Nothing And _SecondarySource <> Nothing Then
                If Not .PSourceTypeID = _PrimarySource Then .PSourceTypeID = _PrimarySource
                If Not .SSourceTypeID = _SecondarySource Then .SSourceTypeID = _SecondarySource
                If Not .SrcInfo = _OrderSrcInfo Then .SrcInfo = _OrderSrcInfo
            End If

            If .Suffix <> _OrderContactInformation.Suffix Then .Suffix = _OrderContactInformation.Suffix

            If .Password <> GetValueFromNode(_XMessages, "//Password") AndAlso Not String.IsNullOrEmpty(GetValueFromNode(_XMessages, "//Password")) Then _
                .Password = GetValueFromNode(_XMessages, "//Password")

            If .UserName <> GetValueFromNode(_XMessages, "//UserName") AndAlso Not String.IsNullOrEmpty(GetValueFromNode(_XMessages, "//UserName")) Then _
                .UserName = GetValueFromNode(_XMessages, "//UserName")

            'Other fields could be updated but not in conflict with SP1.

        End With

        'Phone
        Dim _CustomersPhone() As CustInfo.CustPhoneNumbersRow = p_Customer.CustPhoneNumbers.Select("PrimaryPhone=true")
        If _CustomersPhone.Length > 0 Then
            With _CustomersPhone(0)
                If Not String.IsNullOrEmpty(_OrderContactInformation.Phone) AndAlso _
                    .PhoneNumber <> _OrderContactInformation.Phone Then _
                        .PhoneNumber = _OrderContactInformation.Phone
            End With

        Else
            If Not String.IsNullOrEmpty(_OrderContactInformation.Phone) Then _
                p_Customer.CustPhoneNumbers.AddCustPhoneNumbersRow(-1, True, p_Customer.CustomerInfo(0), _
                                            _OrderContactInformation.Phone, 1)
        End If

        'Email, The customer Record requires an email address.
        Dim _PrimaryEmail() As CustInfo.CustEmailsRow = p_Customer.CustEmails.Select("PrimaryEmail=true")
        If _PrimaryEmail.Length > 0 Then
            With _PrimaryEmail(0)
                If Not String.IsNullOrEmpty(_OrderContactInformation.Email) AndAlso _
                    .Email <> _OrderContactInformation.Email Then _
                    .Email = _OrderContactInformation.Email
            End With

        Else
            If Not String.IsNullOrEmpty(_OrderContactInformation.Email) Then _
                p_Customer.CustEmails.AddCustEmailsRow(-1, True, p_Customer.CustomerInfo(0), _
                                            _OrderContactInformation.Email)
        End If

        Dim _BillingForThisOrderOnlyFromActions As String = _
            GetValueFromNode(_XMessages, "BillingInfoForThisOrderOnly")

        If _BillingForThisOrderOnlyFromActions <> "True" Then

            Dim _AddRecord As Boolean = False
            Dim _PayRow As CustInfo.CustPaymentInfoRow
            If p_Customer.CustPaymentInfo.Count > 0 Then
                _PayRow = p_Customer.CustPaymentInfo(0)
            Else
                _PayRow = p_Customer.CustPaymentInfo.AddCustPaymentInfoRow(p_Customer.CustomerInfo(0), _
                        String.Empty, String.Empty, -1, -1, String.Empty, -1, String.Empty, String.Empty, _
                        String.Empty, String.Empty, -1, 1)
                _AddRecord = True
            End If

            With _PayRow
                Dim _Payments As OrderInfo.OrderPaymentsRow = p_Order.OrderPayments(0)

                If .CustomerID <> p_Customer.CustomerInfo(0).CustomerID Then _
                    .CustomerID = p_Customer.CustomerInfo(0).CustomerID

                If .PaymentTypeID <> _Payments.PaymentTypeID Then
                    .PaymentTypeID = _Payments.PaymentTypeID
                End If

                If .PaymentTypeID = 6 Then 'Credit Cards
                    If .CCTypeID <> _Payments.CCTypeID Then
                        .CCTypeID = _Payments.CCTypeID
                    End If
                    Dim _expDateArray() As String = _Payments.CCExpire.Split(New Char() {"/"c})
                    If _expDateArray.Length = 2 Then

                        If .CCExpMonth <> CInt(_expDateArray(0)) Then
                            .CCExpMonth = CInt(_expDateArray(0))
                        End If

                        If .CCExpYear <> CInt(_expDateArray(1)) Then
                            .CCExpYear = CInt(_expDateArray(1))
                        End If

                        If .CCExpYear < 2000 Then .CCExpYear += 2000
                    End If

                    Dim _XDoc As New XmlDocument
                    _XDoc.LoadXml(_Payments.PaymentInfo)

                    If .CCNum <> GetValueFromNode(_XDoc, "PaymentInfo/CardNum") Then _
                            .CCNum = GetValueFromNode(_XDoc, "PaymentInfo/CardNum")

                    If .CardType <> GetValueFromNode(_XDoc, "PaymentInfo/CardType") Then _
                            .CardType = GetValueFromNode(_XDoc, "PaymentInfo/CardType")

                    If .CIDCode <> GetValueFromNode(_XDoc, "PaymentInfo/CIDCode") Then _
                            .CIDCode = GetValueFromNode(_XDoc, "PaymentInfo/CIDCode")

                    If .NameOnCard <> GetValueFromNode(_XDoc, "PaymentInfo/CardName") Then _
                            .NameOnCard = GetValueFromNode(_XDoc, "PaymentInfo/CardName")

                    Dim _CurrencyID As Integer
                    If GetValueFromNode(_XDoc, "PaymentInfo/CurrencyID") = "" OrElse _
                        Not IsNumeric(GetValueFromNode(_XDoc, "PaymentInfo/CurrencyID")) Then
                        _CurrencyID = 1
                    Else
                        _CurrencyID = CInt(GetValueFromNode(_XDoc, "PaymentInfo/CurrencyID"))
                    End If

                    If .CurrencyID <> _CurrencyID Then .CurrencyID = _CurrencyID

                End If 'end If credit card

            End With

        End If


        MergeOrderCustomerAddress(p_Order, p_Customer, enAddressTypes.Primary, True)
        MergeOrderCustomerAddress(p_Order, p_Customer, enAddressTypes.Billing, False)
        MergeOrderCustomerAddress(p_Order, p_Customer, enAddressTypes.Shipping, False)

    End Sub
    Public Shared Sub MergeOrderCustomerAddress(p_Order As OrderInfo, p_Customer As CustInfo, _
                                                ByVal p_AddressType As enAddressTypes, _
                                                ByVal p_IsPrimary As Boolean)

        Dim _AddressRows As CustInfo.CustAddressRow() = _
            p_Customer.CustAddress.Select("AddressTypeID=" & p_AddressType)

        Dim _TempAddress As Boolean = False
        Dim _AddressRow As CustInfo.CustAddressRow
        'if we currently do not have an address of that type, create one.
        If _AddressRows.Length > 0 Then
            _AddressRow = _AddressRows(0)
        Else
            'create a blank address
            _AddressRow = p_Customer.CustAddress.NewCustAddressRow
            SetBlankAddress(_AddressRow, p_AddressType, p_Customer.CustomerInfo(0).CustomerID)
            _TempAddress = True
        End If


        Dim _OrderAddress As OrderInfo.OrderAddressInfoRow() = _
            p_Order.OrderAddressInfo.Select("AddressTypeID=" & p_AddressType)

        If _OrderAddress.Length > 0 Then
            With _AddressRow
                If .customerid <> p_Customer.CustomerInfo(0).CustomerID Then _
                    .customerid = p_Customer.CustomerInfo(0).CustomerID

                If .addresstypeID <> _OrderAddress(0).AddressTypeID Then _
                    .addresstypeID = _OrderAddress(0).AddressTypeID

                If .adrline1 <> _OrderAddress(0).AdrLine1 Then _
                    .adrline1 = _OrderAddress(0).AdrLine1

                If .adrline2 <> _OrderAddress(0).AdrLine2 Then _
                    .adrline2 = _OrderAddress(0).AdrLine2

                If .city <> _OrderAddress(0).City Then _
                    .city = _OrderAddress(0).City

                If .CityStateZipID <> _OrderAddress(0).CityStateZipID Then _
                    .CityStateZipID = _OrderAddress(0).CityStateZipID

                If .country <> _OrderAddress(0).Country Then _
                    .country = _OrderAddress(0).Country

                If .CountryID <> _OrderAddress(0).CountryID Then _
                    .CountryID = _OrderAddress(0).CountryID

                If .postcode <> _OrderAddress(0).PostCode Then _
                    .postcode = _OrderAddress(0).PostCode

                If .RegionID <> _OrderAddress(0).RegionID Then _
                    .RegionID = _OrderAddress(0).RegionID

                If .state <> _OrderAddress(0).State Then _
                    .state = _OrderAddress(0).State

                If .isdefault <> p_IsPrimary Then _
                    .isdefault = p_IsPrimary

            End With

        End If 'end If we have an order address record of the same type.

        If _TempAddress Then p_Customer.CustAddress.AddCustAddressRow(_AddressRow)

    End Sub
    Public Shared Sub SetBlankAddress(ByRef p_AddressRow As CustInfo.CustAddressRow, _
                                      ByVal p_addressType As enAddressTypes, _
                                      ByVal p_CustomerID As Integer)
        With p_AddressRow

            .customerid = p_CustomerID
            .addresstypeID = p_addressType
            .adrline1 = ""
            .adrline2 = ""
            .city = ""
            .state = ""
            .postcode = ""
            .country = ""
            .CountryID = -1
            .RegionID = -1
            .CityStateZipID = -1
            .isdefault = False

        End With

    End Sub
    Public Shared Sub Copy(source As Object, target As Object)
        Dim targetType As Type = target.GetType

        For Each propertyInfo As System.Reflection.PropertyInfo In source.GetType.GetProperties()
            Dim targetProperty As System.Reflection.PropertyInfo = target.GetType.GetProperty(propertyInfo.Name)

            If targetProperty IsNot Nothing AndAlso targetProperty.CanWrite AndAlso propertyInfo.CanRead Then

                Try
                    targetProperty.SetValue(target, propertyInfo.GetValue(source, Nothing), Nothing)
                Catch ex As System.Reflection.TargetInvocationException
                    'This can occur with the DataMember properties as we can
                    'modify the value in the getter and we modify fields that 
                    'should not be modifiable outside this struct.  
                    Debug.WriteLine(ex)
                End Try
            End If
        Next
    End Sub
    'Pass In Cust pop class level customer.order 
    Public Shared Sub AddOrderMessage(p_Message As String, p_Status As String, oOrder As CustomerOrder)
        AddOrderMessage(p_Message, p_Status, oOrder.OrderInfoData)
    End Sub
    Public Shared Sub AddOrderMessage(p_Message As String, p_Status As String, oOrder As OrderInfo)
        Dim _xmlresult As String = oOrder._OrderInfo(0).OrderMessages
        If String.IsNullOrEmpty(_xmlresult) Then _
            _xmlresult = "<orderMessages></orderMessages>"

        Dim xmlDoc As XmlDocument = New XmlDocument
        xmlDoc.LoadXml(_xmlresult)

        Dim xmlMessage As System.Xml.XmlElement = xmlDoc.CreateElement("message")
        Dim xmlTypeAttrib As XmlAttribute = xmlDoc.CreateAttribute("type")
        Dim xmlStatusAttrib As XmlAttribute = xmlDoc.CreateAttribute("status")

        xmlTypeAttrib.InnerText = "Order"
        xmlStatusAttrib.InnerText = p_Status
        xmlMessage.InnerText = p_Message
        xmlMessage.Attributes.Append(xmlTypeAttrib)
        xmlMessage.Attributes.Append(xmlStatusAttrib)
        xmlDoc.FirstChild.AppendChild(xmlMessage)

        oOrder._OrderInfo(0).OrderMessages = xmlDoc.OuterXml
    End Sub
    Public Shared Sub AddOrderItemsMessage(ByRef p_Order As OrderInfo, p_Items As String)

        Dim _xmlresult As String = p_Order._OrderInfo(0).OrderMessages
        Dim _bFound As Boolean = False

        If String.IsNullOrEmpty(_xmlresult) Then _
            _xmlresult = "<orderMessages></orderMessages>"

        Dim xmlDoc As XmlDocument = New XmlDocument
        xmlDoc.LoadXml(_xmlresult)


        For Each _element As XmlNode In xmlDoc.FirstChild.ChildNodes
            If _element.Name = "message" Then
                For Each _attribute As XmlAttribute In _element.Attributes
                    If _attribute.Name = "status" And _attribute.Value = "OrderItems" Then
                        _element.InnerText = p_Items
                        _bFound = True
                    End If
                Next
            End If
        Next

        If Not _bFound Then
            Dim xmlMessage As System.Xml.XmlElement = xmlDoc.CreateElement("message")
            Dim xmlTypeAttrib As XmlAttribute = xmlDoc.CreateAttribute("type")
            Dim xmlStatusAttrib As XmlAttribute = xmlDoc.CreateAttribute("status")

            xmlTypeAttrib.InnerText = "Order"
            xmlStatusAttrib.InnerText = "OrderItems"
            xmlMessage.InnerText = p_Items
            xmlMessage.Attributes.Append(xmlTypeAttrib)
            xmlMessage.Attributes.Append(xmlStatusAttrib)
            xmlDoc.FirstChild.AppendChild(xmlMessage)

        End If

        p_Order._OrderInfo(0).OrderMessages = xmlDoc.OuterXml

    End Sub

    Public Shared Sub SetDefaultPaymentInfoValues( _
                ByVal p_billPref As CustInfo.CustPaymentInfoRow)
        With p_billPref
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
        End With
    End Sub

    Public Shared Function GetOrderType(p_OrderActions As String) As String
        Dim _OrderType As String = String.Empty
        If Not String.IsNullOrEmpty(p_OrderActions) Then
            Dim _XDoc As New XmlDocument
            Try
                _XDoc.LoadXml(p_OrderActions)
            Catch ex As Exception
                'There was an issue with the Order Actions
            End Try
            If Not _XDoc.FirstChild Is Nothing Then
                For Each _node As XmlNode In _XDoc.FirstChild.ChildNodes
                    If _node.Attributes.Count > 0 Then
                        Dim _addOnAttribute As XmlAttribute = _node.Attributes("type")
                        If _addOnAttribute IsNot Nothing Then
                            Dim _Order As String = _node.Attributes("type").Value
                            If _Order = "ExtendSubscription" Then
                                _OrderType = "ExtendSubscription"
                                Exit For
                            ElseIf _Order = "ExtendTrial" Then
                                _OrderType = "ExtendTrial"
                                Exit For
                            ElseIf _Order = "CancelPluginAction" Then
                                _OrderType = "CancelPluginAction"
                                Exit For
                            ElseIf _Order = "CancelSubscription" Then
                                _OrderType = "CancelSubscription"
                                Exit For
                            ElseIf _Order = "CancelTrial" Then
                                _OrderType = "CancelTrial"
                                Exit For
                            ElseIf _Order = "PurchaseSubscription" Then
                                _OrderType = "PurchaseSubscription"
                                Exit For
                            ElseIf _Order = "PurchaseTrial" Then
                                _OrderType = "PurchaseTrial"
                                Exit For
                            ElseIf _Order = "ChangeSubscription" Then
                                _OrderType = "ChangeSubscription"
                                Exit For
                            ElseIf _Order = "ConvertSubscriptionTrialAction" Then
                                _OrderType = "ConvertSubscriptionTrialAction"
                                Exit For
                            ElseIf _Order = "RenewSubscription" Then
                                _OrderType = "RenewSubscription"
                                Exit For
                            End If
                        End If

                    End If
                Next
            End If
        End If
        Return _OrderType
    End Function
    Public Shared Sub UpdateModBy(ByRef p_Order As OrderInfo, p_RepID As Integer)
        p_Order._OrderInfo(0).ModifiedBy = p_RepID
    End Sub

    Public Shared Function getTotal(ByRef p_Items As DataTable) As Decimal
        For Each _Item As DataRow In p_Items.Rows
            getTotal += CType(_Item("FinalPrice"), Decimal)
        Next
    End Function
    Public Shared Function BuildCreditItems(ByVal p_TotalCreditAmt As Decimal, ByRef p_Items As DataTable) As ArrayList
        Dim _Credits As New ArrayList
        Dim _puchaseTotal As Decimal = getTotal(p_Items)

        'First Assign all negative paying items
        'if there is a positive paying item of the same product type assign the negative
        'value off of it
        For Each _NegItem As DataRow In p_Items.Select("FinalPrice<0")
            For Each _PosItem As DataRow In p_Items.Select("FinalPrice>0 and ProductTypeID=" _
                                                           & _NegItem("ProductTypeID"))
                _PosItem("FinalPrice") -= Math.Abs(_NegItem("FinalPrice"))
            Next
        Next
        Dim _SumOfCredits As Decimal
        Dim _creditItem As cSimpleRefundItem
        'Itterate through the items
        Dim _ItemPercentOfTotal As Decimal
        Dim _CreditPerItem As Decimal

        For Each _positiveItem As DataRow In p_Items.Select("FinalPrice>0")
            _creditItem = New cSimpleRefundItem

            _ItemPercentOfTotal = CDec(_positiveItem("FinalPrice")) / _puchaseTotal
            _CreditPerItem = Math.Round(p_TotalCreditAmt * _ItemPercentOfTotal, 2, MidpointRounding.AwayFromZero)

            With _positiveItem
                _creditItem.ProductTypeID = CInt(.Item("ProductTypeID"))
                _creditItem.PaymentFrequencyID = CInt(.Item("PaymentFrequencyID"))
                _creditItem.paymenttypeid = CInt(.Item("Paymenttypeid"))
                _creditItem.CreditAmount = _CreditPerItem
            End With
            _Credits.Add(_creditItem)
        Next
        For _IndexOfCreditItem As Integer = _Credits.Count - 1 To 0 Step -1
            _SumOfCredits += CType(_Credits(_IndexOfCreditItem), cSimpleRefundItem).CreditAmount
        Next
        Dim _CreditRemaining As Decimal = p_TotalCreditAmt - _SumOfCredits
        If _CreditRemaining <> 0 Then
            DirectCast(_Credits(0), cSimpleRefundItem).CreditAmount += _CreditRemaining
        End If
        Return _Credits
    End Function
    Public Shared Sub DumpDataSetToDisk(p_Order As CustomerOrder, p_Data As DataSet, ByRef p_ScreenCap As Bitmap)


        Dim _DirPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\EnterpriseSupport"

        If Not IO.Directory.Exists(_DirPath) Then
            IO.Directory.CreateDirectory(_DirPath)
        End If
        Dim _Description As String = String.Format("{0}_{1}_OrderStats.txt", p_Data.Tables(0).TableName, getDateString(Now))

        Dim _Stats As String = String.Format("Order Object has {0} items in its collection.", p_Order.OrderItems.Count)

        For Each OIR As OrderItem In p_Order.OrderItems
            _Stats &= Environment.NewLine & String.Format("item:  {0}, Price:  {1}", OIR.ProductDisplayText, OIR.FinalPrice)
        Next

        Dim _StatsFullName As String = IO.Path.Combine(_DirPath, _Description)

        Dim _sw As New IO.StreamWriter(_StatsFullName)
        _sw.Write(_Stats)
        _sw.Flush()
        _sw.Close()

        
        Dim _FileName As String = String.Format("{0}_{1}.xml", p_Data.Tables(0).TableName, getDateString(Now))
        _FileName = IO.Path.Combine(_DirPath, _FileName)

        Dim _actions As String = DirectCast(p_Data, OrderInfo)._OrderInfo(0).OrderActions.ToString
        Dim _paymentInfo As String = DirectCast(p_Data, OrderInfo).OrderPayments(0).PaymentInfo.ToString
        Dim _xActions As New XmlDocument
        Dim _xCardInfo As New XmlDocument

        _xActions.LoadXml(_actions)
        _xCardInfo.LoadXml(_paymentInfo)

        For Each SENSITIVE As XmlNode In _xActions.GetElementsByTagName("CardNum")
            SENSITIVE.InnerText = "Removed for security."
        Next

        For Each SENSITIVE As XmlNode In _xCardInfo.GetElementsByTagName("CardNum")
            SENSITIVE.InnerText = "Removed for Security."
        Next

        For Each SENSITIVE As XmlNode In _xCardInfo.GetElementsByTagName("CIDCode")
            SENSITIVE.InnerText = "Removed for Security."
        Next

        DirectCast(p_Data, OrderInfo)._OrderInfo(0).OrderActions = _xActions.InnerXml
        DirectCast(p_Data, OrderInfo).OrderPayments(0).PaymentInfo = _xCardInfo.InnerXml

        p_Data.WriteXml(_FileName)
        Dim _screenCapFilename As String = Replace(_FileName, "xml", "png")
        p_ScreenCap.Save(_screenCapFilename, ImageFormat.Png)

    End Sub
    Private Shared Function getDateString(p_date As Date) As String
        Dim _string As String = p_date.ToString
        _string = Replace(_string, "/", "")
        _string = Replace(_string, " ", "")
        _string = Replace(_string, ":", "")
        _string = Replace(_string, ".", "")
        Return _string
    End Function
    Public Shared Sub SetCurrency(ByRef p_Ctl As Windows.Forms.Control, p_CurrencyID As Integer)
        Dim _CurrencySymbol As String
        Select Case p_CurrencyID
            Case 1
                _CurrencySymbol = "$"
            Case 2
                _CurrencySymbol = "$"
            Case 3
                _CurrencySymbol = Globalization.CultureInfo.GetCultureInfo("de-DE").NumberFormat.CurrencySymbol
            Case 4
                _CurrencySymbol = Globalization.CultureInfo.GetCultureInfo("en-GB").NumberFormat.CurrencySymbol
            Case Else
                _CurrencySymbol = "$"
        End Select
        FormWideReplace(p_Ctl, "$", _CurrencySymbol)
    End Sub
    Public Shared Sub FormWideReplace(ByRef p_Control As Windows.Forms.Control, ByRef p_OldValue As String, ByRef p_newValue As String)
        For Each Ctl As Windows.Forms.Control In From control As Windows.Forms.Control In p_Control.Controls Where TypeOf control Is Windows.Forms.Label Or TypeOf control Is Windows.Forms.TextBox Or control.HasChildren Select control
            Select Case True
                Case TypeOf Ctl Is Windows.Forms.Label
                    Ctl.Text = Ctl.Text.Replace(p_OldValue, p_newValue)
                Case TypeOf Ctl Is Windows.Forms.TextBoxBase
                    Ctl.Text = Ctl.Text.Replace(p_OldValue, p_newValue)
                Case Ctl.HasChildren
                    FormWideReplace(Ctl, p_OldValue, p_newValue)
            End Select
        Next
    End Sub
    Public Shared Function ViolationsAreRealTimeWaits(ByRef Results As cValidationResults) As Boolean
        Dim Waited As Boolean = False
        For Each msg As cValidationMessage In Results
            Select Case msg.Severity
                Case enValidationSeverity.REALTIMEWAITCUSTACTIVEPURCHASE, enValidationSeverity.REALTIMEWAITORDERACTIVEPURCHASE, enValidationSeverity.REALTIMEWAITVECTORPAYMENT
                    Waited = True
                Case Else
                    Return False

            End Select
        Next

        Return Waited
    End Function
    Public Shared Function GetOrderStatusTypeFromRTWaitStatus(ByRef Results As cValidationResults) As Integer
        For Each msg As cValidationMessage In Results
            Select Case msg.Severity
                Case enValidationSeverity.REALTIMEWAITCUSTACTIVEPURCHASE
                    Return 12
                Case enValidationSeverity.REALTIMEWAITORDERACTIVEPURCHASE
                    Return 13
                Case enValidationSeverity.REALTIMEWAITVECTORPAYMENT
                    Return 14
                Case Else
                    Return 2
            End Select
        Next
    End Function
End Class
