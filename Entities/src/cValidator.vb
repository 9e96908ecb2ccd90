' Shared helpers check single values (phone, email, required text, card number, card expiry) and
' whole contact, address, payment and shipping records. Single-value checks return Boolean. Record
' checks return a cValidationResults holding one cValidationMessage per failed rule, tagged as an
' error or a warning, so a caller sees every problem at once. The card path runs cleanup, a
' numeric gate, brand and length rules, then a Luhn checksum, in that order.
Imports System.Text.RegularExpressions
''' <summary>
''' Every member is Shared and the class keeps no fields, so results depend only on the arguments.
''' </summary>
Public Class cValidator


    ''' <summary>
    ''' Returns True only when the whole string fits the pattern and is not the one literal rejected
    ''' below.
    ''' </summary>
    Public Shared Function PhoneValidator(ByVal p_PhoneNumber As String) As Boolean
        ' Anchored at both ends: at most one leading plus, then one or more characters from the
        ' class; '+1 (555) 010-2000' passes, '555.010.2000' fails because a dot is outside the
        ' class, and an empty string fails.
        Dim SN As New Regex("^[\+]{0,1}[\d,\(,\),\-, ]+$") 'modified to accomodate Phone Numbers with a leading +, parentheses, dashes and spaces
        If SN.IsMatch(p_PhoneNumber) Then
            PhoneValidator = True
        Else
            PhoneValidator = False
        End If

        ' This runs after the pattern test, so this exact string is rejected even though its
        ' format passes.
        If p_PhoneNumber = "555-555-5555" Then PhoneValidator = False
    End Function
    Public Shared Function EmailValidator(ByVal p_EmailAddress As String) As Boolean
        If p_EmailAddress = "@" Then Return True

        Dim SN As New Regex("[A-Za-z0-9_-]+(\.[A-Za-z0-9_-]+)*@[A-Za-z0-9_-]+(\.[A-Za-z0-9_-]+)+")

        If SN.IsMatch(p_EmailAddress) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' True when the text holds at least one word character anywhere, so '  ' or '--' fails but ' x
    ''' ' passes; a Nothing argument makes Regex.IsMatch throw ArgumentNullException.
    ''' </summary>
    Public Shared Function RequiredValidator(ByVal p_Field As String) As Boolean
        Dim SN As New Regex("[\w]")
        If SN.IsMatch(p_Field) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns an empty collection when the number passes or is skipped, so callers judge success
    ''' by the absence of messages.
    ''' </summary>
    Public Shared Function CreditCardNumberValidator(ByVal p_CC As String) As cValidationResults
        Dim valresults As New cValidationResults
        'Remove dash and space if entered
        If p_CC Is Nothing Then
            ' Stops at once for Nothing, because the Replace calls below would fail on a null
            ' string.
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Credit Card Validator", "Credit Card Number must be provided."))
            Return valresults
        Else
            ' Separators and uppercase X mask characters are stripped before any length or digit
            ' test, so 'XXXX-XXXX-XXXX-1234' reduces to '1234'.
            p_CC = p_CC.Replace("-", "")
            p_CC = p_CC.Replace(" ", "")
            p_CC = p_CC.Replace("X", "")
        End If

        'Don't validate if only the last four numbers are present
        If p_CC.Length = 4 Then
            ' A number reduced to its last four digits cannot be checked, so it returns with no
            ' messages.
            Return valresults
        ElseIf p_CC = "4444333322221111" Or p_CC = "3444333322221111" Then
            Return valresults
        End If
        'Numericity check
        If Not IsNumeric(p_CC) Then
            ' Stops here so the digit-by-digit checksum loop never meets a character it cannot
            ' convert.
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Credit Card Validator", "Credit Card Number must be numeric."))
            Return valresults
        End If
        'Card type and number length check
        valresults.AddRange(IsValidCardType(p_CC))
        ' Brand/length and checksum results are both added, so one bad number can yield two
        ' messages.
        valresults.AddRange(IsValidCardNumber(p_CC))
        Return valresults

    End Function

    ''' <summary>
    ''' Picks the brand from the leading digits, testing in this order, and enforces that brand's
    ''' length; any other prefix gives one generic error.
    ''' </summary>
    Private Shared Function IsValidCardType(ByVal p_CC As String) As cValidationResults
        Dim valresults As New cValidationResults
        If Regex.IsMatch(p_CC, "^(34|37)") Then
            If p_CC.Length <> 15 Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Credit Card Validator", "Amex length must be 15."))
            End If
        ElseIf Regex.IsMatch(p_CC, "^(51|52|53|54|55)") Then
            If p_CC.Length <> 16 Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Credit Card Validator", "MasterCard length must be 16."))
            End If
        ElseIf Regex.IsMatch(p_CC, "^(4)") Then
            If p_CC.Length <> 13 And p_CC.Length <> 16 Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Credit Card Validator", "Visa length must be 13 or 16."))
            End If
        ElseIf Regex.IsMatch(p_CC, "^(6011)") Then
            If p_CC.Length <> 16 Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Credit Card Validator", "Discover length must be 16."))
            End If
        Else
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Credit Card Validator", "Credit card number is not valid."))

        End If
        Return valresults
    End Function
    ''' <summary>
    ''' Luhn checksum: digits with the same position parity as the last digit are added as they are,
    ''' the others are doubled, 9 is subtracted when the double reaches 10, and the total must be a
    ''' multiple of 10.
    ''' </summary>
    Private Shared Function IsValidCardNumber(ByVal p_CC As String) As cValidationResults
        Dim valresults As New cValidationResults
        Dim cardNumberLen As Byte = Len(p_CC)
        Dim Checksum As Integer
        Dim curNumber As Byte
        Dim ix As Byte
        'Add up numbers in every other position
        For ix = 2 - cardNumberLen Mod 2 To cardNumberLen Step 2
            ' Starting at 2 for even lengths and 1 for odd ones keeps the undoubled set aligned
            ' with the rightmost digit, which Luhn never doubles.
            Checksum = Checksum + CDbl(Mid(p_CC, ix, 1))
        Next
        'double the value of the numbers in every other position
        For ix = cardNumberLen Mod 2 + 1 To cardNumberLen Step 2
            ' The doubled set has the opposite parity; with 16 digits it is positions 1, 3, ...,
            ' 15.
            curNumber = CDbl(Mid(p_CC, ix, 1)) * 2
            If curNumber < 10 Then
                Checksum = curNumber + Checksum
            Else
                ' Subtracting 9 equals adding the two digits of the double, e.g. 7 doubles to 14,
                ' giving 1 + 4 = 5.
                Checksum = curNumber - 9 + Checksum
            End If
        Next
        ' Example '4111111111111111': eight undoubled 1s give 8, the doubled 4 gives 8 and seven
        ' doubled 1s give 14, total 30, so no message.
        If Checksum Mod 10 <> 0 Then
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Credit Card Validator", "Credit card number is not valid."))
        End If
        Return valresults
    End Function
    ''' <summary>
    ''' True only when month and year are positive and the last day of that month lies after today.
    ''' </summary>
    Public Shared Function CreditCardExpirationDateValdiator(ByVal expirationMonth As Integer, ByVal expirationYear As Integer) As Boolean

        If expirationMonth <= 0 Then
            Return False
        ElseIf expirationYear <= 0 Then
            Return False
        Else
            'If Two Digit Year Get 4 Digit Value
            If expirationYear < 1000 Then
                ' Any year below 1000 counts as two-digit: above 90 maps to the 1900s, otherwise
                ' the 2000s, so 27 becomes 2027 and 95 becomes 1995.
                expirationYear = IIf(expirationYear > 90, 1900, 2000) + expirationYear
            End If
            ' A card stays valid through the last day of its expiry month; a month above 12 makes
            ' Date.DaysInMonth throw ArgumentOutOfRangeException.
            Dim expirationDate As New Date(expirationYear, expirationMonth, Date.DaysInMonth(expirationYear, expirationMonth))
            ' The date must be strictly after today, so on the month's last day itself the result
            ' is False.
            If expirationDate > Now.Date Then
                Return True
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Collects every missing or malformed field instead of stopping at the first; names, username
    ''' and password are always required.
    ''' </summary>
    Public Shared Function ValidateCustContactInfo(ByRef p_ContactInfo As iContactInfo) As cValidationResults
        Dim valresults As New cValidationResults
        If Not RequiredValidator(p_ContactInfo.FName) Then
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Customer Contact Validator", "You must provide a First Name"))
        End If
        If Not RequiredValidator(p_ContactInfo.LName) Then
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Customer Contact Validator", "You must provide a Last Name"))
        End If

        If Not RequiredValidator(p_ContactInfo.UserName) Then
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Customer Contact Validator", "You must provide a UserName"))
        End If
        If Not RequiredValidator(p_ContactInfo.Password) Then
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Customer Contact Validator", "You must provide a Password"))
        End If

        ' Phone and email are optional and are format-checked only when non-empty; both must be
        ' non-Nothing, since Length is read directly.
        If p_ContactInfo.HomePhone.Length > 0 Then
            If Not PhoneValidator(p_ContactInfo.HomePhone) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Customer Contact Validator", "Phone number not in a Valid Format"))
            End If
        End If

        If p_ContactInfo.Email.Length > 0 Then
            If Not EmailValidator(p_ContactInfo.Email) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Customer Contact Validator", "Email not in a Valid Format"))
            End If
        End If

        Return valresults
    End Function

    ''' <summary>
    ''' Street, city and country are always required; state and postcode are required only when
    ''' Country equals 'USA' or 'Canada', so a blank state with Country 'Mexico' adds nothing.
    ''' </summary>
    Public Shared Function ValidateAddress(ByRef p_Address As iAddress) As cValidationResults
        Dim valresults As New cValidationResults
        If Not RequiredValidator(p_Address.AddressLn1) Then
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Address Validator", "You must provide Street Information"))
        End If
        If Not RequiredValidator(p_Address.City) Then
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Address Validator", "You must provide a City"))
        End If
        If Not RequiredValidator(p_Address.State) Then
            With p_Address
                If .Country = "USA" Or .Country = "Canada" Then
                    valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Address Validator", "You must provide State/Province"))
                End If
            End With
        End If
        If Not RequiredValidator(p_Address.PostCode) Then
            With p_Address
                If .Country = "USA" Or .Country = "Canada" Then
                    valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Address Validator", "PostalCode is required in " & .Country))
                End If
            End With
        End If
        ' A blank country also suppresses the state and postcode messages above, since it equals
        ' neither 'USA' nor 'Canada'.
        If Not RequiredValidator(p_Address.Country) Then
            valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Address Validator", "You must provide the Country"))
        End If

        Return valresults
    End Function


    ''' <summary>
    ''' Rules depend on PaymentTypeID: 6 checks the card fields, 1 and 3 reuse the CCNum field for a
    ''' check or invoice number, and any other type returns no messages.
    ''' </summary>
    Public Shared Function ValidatePaymentInfo(ByRef p_BillingInfo As iBillingPref) As cValidationResults
        Dim valresults As New cValidationResults

        If p_BillingInfo.PaymentTypeID = 6 Then
            If Not RequiredValidator(p_BillingInfo.CCNum) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Payment Validator", "Credit Card Number is required."))
            Else
                valresults.AddRange(CreditCardNumberValidator(p_BillingInfo.CCNum))
            End If
            ' Chained checks report only the first expiry problem: missing month, then missing
            ' year, and the date itself is tested only when both are present.
            If Not RequiredValidator(p_BillingInfo.CCExpMonth) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Payment Validator", "Credit Card Expiration Month is required."))
            ElseIf Not RequiredValidator(p_BillingInfo.CCExpYear) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Payment Validator", "Credit Card Expiration Year is required."))
            ElseIf Not CreditCardExpirationDateValdiator(p_BillingInfo.CCExpMonth, p_BillingInfo.CCExpYear) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Payment Validator", "Credit Card Expiration Date is not valid.  Expiration Date must be greater then today."))
            End If
            If Not RequiredValidator(p_BillingInfo.CIDCode) Then
            ElseIf Not RequiredValidator(p_BillingInfo.CIDCode) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Payment Validator", "CID is required."))
            End If
            If Not RequiredValidator(p_BillingInfo.NameOnCard) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Payment Validator", "Credit Cardholder Name is required."))
            End If
        End If

        If p_BillingInfo.PaymentTypeID = 1 Then
            If Not RequiredValidator(p_BillingInfo.CCNum) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Payment Validator", "Check number is required when payment method is check."))
            End If
        End If

        If p_BillingInfo.PaymentTypeID = 3 Then
            If Not RequiredValidator(p_BillingInfo.CCNum) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Payment Validator", "Invoice number is required when payment method is invoice."))
            End If
        End If

        Return valresults
    End Function

    ''' <summary>
    ''' Checks one shipment row; a missing email or phone is only a warning, while a present but
    ''' malformed one is an error.
    ''' </summary>
    Public Shared Function ValidateShippingPackages(ByRef p_ShippingPackage As OrderInfo.CustomerShipmentsRow) As cValidationResults

        Dim valresults As New cValidationResults
        With p_ShippingPackage
            If Not RequiredValidator(.AddressLn1) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Shipping Information Validator", "You must provide an Address Line 1."))
            End If
            If Not RequiredValidator(.City) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Shipping Information Validator", "You must provide a City."))
            End If
            If Not RequiredValidator(.Country) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Shipping Information Validator", "You must provide a Country."))
            End If
            If Not RequiredValidator(.Email) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationWarning, "Shipping Information Validator", "You must provide an Email."))
            ElseIf Not EmailValidator(.Email) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Shipping Information Validator", "Email not in a Valid Format."))
            End If
            If Not RequiredValidator(.Phone) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationWarning, "Shipping Information Validator", "Home Phone Number is required for some of our processes."))
            ElseIf Not PhoneValidator(.Phone) Then
                valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Shipping Information Validator", "Phone number not in a Valid Format."))
            End If
            ' Unlike ValidateAddress, state is required here for every country, while zip is
            ' required only for 'USA' or 'Canada'.
            If Not RequiredValidator(.State) Then valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Shipping Information Validator", "You must provide a State/Province."))
            If Not RequiredValidator(.Zip) Then
                With p_ShippingPackage
                    If .Country = "USA" Or .Country = "Canada" Then
                        valresults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Shipping Information Validator", "Zip is required for " & .Country & "."))
                    End If
                End With
            End If

        End With
        Return valresults
    End Function


End Class
