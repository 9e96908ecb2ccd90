Imports Entities
Imports System.Text
Imports PelriRel.ExtensionMethods
Imports System.Runtime.Serialization
Imports PelriRel.BrideVan.ExtensionMethods

''' <summary>
''' Only DataMember members are serialized, including the private _productType and _categoryId; the
''' computed text properties are not. The serializer does not run the constructor, so the discount
''' adjustment is not applied again on deserialization.
''' </summary>
<DataContract()>
Public Class BillingReceiptLineItemPresentationModel

    ''' <summary>
    ''' The discount price of the line item.
    ''' </summary>
    <DataMember()>
    Public Property DiscountPrice As Decimal

    ''' <summary>
    ''' The credit price of the line item.
    ''' </summary>
    <DataMember()>
    Public Property CreditPrice As Decimal

    ''' <summary>
    ''' The list price of the line item.
    ''' </summary>
    <DataMember()>
    Public Property ListPrice As Decimal

    ''' <summary>
    ''' The name of the product.
    ''' </summary>
    ''' <value>The name of the product.</value>
    ''' <returns>The name of the product.</returns>
    <DataMember()>
    Public Property ProductName As String

    ''' <summary>
    ''' The product type for this receipt line.
    ''' </summary>
    <DataMember()>
    Private _productType As enStaticProductTypes

    ''' <summary>
    ''' The category id for this product line.
    ''' </summary>
    <DataMember()>
    Private _categoryId As enProductCategories

    ''' <summary>
    ''' The product type Id for the line item.
    ''' </summary>
    <DataMember()>
    Public Property ProductTypeId As Integer

    ''' <summary>
    ''' The payment frequency for the product in the line.
    ''' </summary>
    <DataMember()>
    Public Property PaymentFrequency As PaymentFrequency

    ''' <summary>
    ''' Returns the credit identifier text if the line is a credit line.
    ''' </summary>
    Public ReadOnly Property CreditText As String
        Get
            ' Discount-category lines are never labelled as credits, even though their adjusted
            ' total is negative. Other lines are labelled only when the total is below zero, not
            ' when it is zero.
            If (Not _categoryId = enProductCategories.Discounts AndAlso GetLineItemTotalPrice() < 0) Then
                Return "CREDIT: "
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the payment frequency text if it is applicable to the line.
    ''' </summary>
    Public ReadOnly Property PaymentFrequencyText As String
        Get
            ' The text is appended straight after the product name, hence the leading separator.
            ' Frequencies not listed add nothing.
            Select Case PaymentFrequency

                Case Entities.PaymentFrequency.MonthlyEZ
                    Return " - Monthly EZ"

                Case Entities.PaymentFrequency.Annual
                    Return " - Annual"

                Case Entities.PaymentFrequency.AnnualEZ
                    Return " - Annual EZ"

                Case Entities.PaymentFrequency.TwoWeekTrial
                    Return " - 2 Week Trial"

                Case Entities.PaymentFrequency.FiveWeekTrial
                    Return " - 5 Week Trial"

                Case Entities.PaymentFrequency.ThirtyDayTrial
                    Return " - 30 Day Trial"

                Case Entities.PaymentFrequency.QuarterlyEZ
                    Return " - Quarterly EZ"

                Case Entities.PaymentFrequency.ThreeMonthTrial
                    Return " - 3 Month Trial"

                Case Entities.PaymentFrequency.EliteAnnualEZ
                    Return " - Elite Annual EZ"

                Case Entities.PaymentFrequency.EliteThirteenMonthEZ
                    Return " - Elite 13 Month EZ"

                Case Entities.PaymentFrequency.ThirteenMonthEZ
                    Return " - 13 Month EZ"

                Case Entities.PaymentFrequency.SixtyDayTrial
                    Return " - 60 Day Trial"

                Case Else
                    Return String.Empty

            End Select
        End Get
    End Property

    ''' <summary>
    ''' Utility method to determine if the line item row is used to display the shipping
    ''' information on the receipt.
    ''' </summary>
    Public Function GetIsShippingRow() As Boolean

        Return Me.ProductTypeId = Entities.enStaticProductTypes.Shipping

    End Function

    ''' <summary>
    ''' Utility method to determine if the line item row is used to display the tax
    ''' information on the receipt.
    ''' </summary>
    Public Function GetIsTaxRow() As Boolean

        Return Me.ProductTypeId = Entities.enStaticProductTypes.SalesTax

    End Function

    ''' <summary>
    ''' Returns the line total of the row item. Negative number if it is a credit line item.
    ''' Positive amount otherwise.
    ''' </summary>
    Public Function GetLineItemTotalPrice() As Decimal

        ' The signs of DiscountPrice and CreditPrice are ignored and both are always subtracted.
        ' Example: list 100, discount 10 or -10, credit 5 gives 85.
        Return Me.ListPrice + Math.Abs(Me.DiscountPrice) * -1 + Math.Abs(Me.CreditPrice) * -1

    End Function

    ''' <summary>
    ''' Returns the total discount of the row item, including credits, as a negative number.
    ''' </summary>
    Public Function GetLineItemDiscountPrice() As Decimal

        ' Uses the same sign rule as the total. With discount 10 and credit 5 this gives -15.
        Return Math.Abs(Me.DiscountPrice) * -1 + Math.Abs(Me.CreditPrice) * -1

    End Function

    ''' <summary>
    ''' Adjust the price values of the object for product categories with type "discount" and
    ''' no payment (null set). This would occur in the case of an additional investor methodologies
    ''' discount. 
    ''' </summary>
    Private Sub AdjustPriceValuesIfCategoryIdIsDiscount()

        'For discounts with no payment, the list price should be 0 and 
        'the discount price should absorb the list price
        If _categoryId = enProductCategories.Discounts Then

            ' This must run before ListPrice is cleared. Example: list 20 and discount 5 become
            ' discount -25 and list 0, so the line total changes from 15 to -25.
            Me.DiscountPrice = (Math.Abs(Me.ListPrice) * -1) + (Math.Abs(Me.DiscountPrice) * -1)
            Me.ListPrice = 0
        End If

    End Sub

    ''' <summary>
    ''' Set all the line item pricing values to 0 if the payment type is NoCharge or Complimentary.
    ''' </summary>
    Public Sub SetAllLineItemPriceValuesToZeroIfNoChargeOrComplimentaryPaymentType()

        ' No payment type is checked here; the caller decides when the prices are cleared.
        Me.DiscountPrice = 0
        Me.CreditPrice = 0
        Me.ListPrice = 0

    End Sub

    ''' <summary>
    ''' Get formatted HTML for the line item.
    ''' </summary>
    Public Function GetLineItemHtml() As String

        Dim html As New StringBuilder

        ' The first true case wins, so tax is tested before shipping. Every other row gets
        ' product, list, discount and total columns. C2 formats by the current culture.
        Select Case True

            Case Me.GetIsTaxRow
                html.Append("<tr><td>&nbsp</td>")
                html.Append("<td>&nbsp</td>")
                html.Append("<TD align=""right"">Tax</TD>")
                html.AppendFormat("<td class=""ThinBorderLeft ThinBorderRight ThinBorderTop ThinBorderBottom"" align=""right"">{0:C2}</td></tr>", Me.GetLineItemTotalPrice)

            Case Me.GetIsShippingRow
                html.Append("<tr><td>&nbsp</td>")
                html.Append("<td>&nbsp</td>")
                html.Append("<TD align=""right"">Shipping</TD>")
                html.AppendFormat("<td class=""ThinBorderLeft ThinBorderRight ThinBorderTop"" align=""right"">{0:C2}</td></tr>", Me.GetLineItemTotalPrice)

            Case Else
                html.AppendFormat("<tr><td style=""border: solid black 1px; border-top: none;"">{0}{1}{2}</td>", Me.CreditText, Me.ProductName, Me.PaymentFrequencyText)
                html.AppendFormat("<td class=""Price"" align=""right"">{0:C2}</td>", Me.ListPrice)
                html.AppendFormat("<td class=""Price"" align=""right"">{0:C2}</td>", Me.GetLineItemDiscountPrice)
                html.AppendFormat("<td class=""Price"" align=""right"">{0:C2}</td></tr>", Me.GetLineItemTotalPrice)

        End Select

        Return html.ToString()

    End Function

    ''' <summary>
    ''' Returns the product type for the product that this line object represents.
    ''' </summary>
    ''' <returns>The product type Id.</returns>
    Public Function GetProductTypeId() As Integer

        Return _productType

    End Function

    ''' <summary>
    ''' Returns the billing frequency footer message.
    ''' </summary>
    Public Function GetBillingFrequency() As String
        ' {0} receives the billing period word. Annual, trial and unlisted frequencies return an
        ' empty string, so no recurring-billing footer is shown for them.
        Dim freq = "This is a recurring order, which will be billed automatically every {0} at the regular rate. Please see our Cancellation policy located in our license agreement. If you have any questions or concerns, please call customer service at 1-800-555-0100."

        Select Case Me.PaymentFrequency
            Case Entities.PaymentFrequency.MonthlyEZ
                Return String.Format(freq, "month")
            Case Entities.PaymentFrequency.QuarterlyEZ
                Return String.Format(freq, "three months")
            Case Entities.PaymentFrequency.ThirteenMonthEZ, Entities.PaymentFrequency.EliteThirteenMonthEZ
                Return String.Format(freq, "thirteen months")
            Case Entities.PaymentFrequency.AnnualEZ, Entities.PaymentFrequency.EliteAnnualEZ
                Return String.Format(freq, "year")
        End Select

        Return String.Empty

    End Function

    ''' <summary>
    ''' Constructor.
    ''' </summary>
    Public Sub New(categoryId As Int32, productTypeId As Int32, discountPrice As Decimal, creditPrice As Decimal, listPrice As Decimal, productType As Int32,
                   productName As String, paymentFrequency As Int32)

        ' Initialize.
        Me._categoryId = categoryId
        Me.ProductTypeId = productTypeId
        Me.DiscountPrice = discountPrice
        Me.CreditPrice = creditPrice
        Me.ListPrice = listPrice
        Me._productType = productType
        Me.ProductName = productName
        ' paymentFrequency is converted implicitly from Int32. A value outside the enum is stored
        ' unchanged and gets no frequency text.
        Me.PaymentFrequency = paymentFrequency
        ' Runs last because it reads the ListPrice and DiscountPrice assigned above.
        Me.AdjustPriceValuesIfCategoryIdIsDiscount()

    End Sub

End Class
