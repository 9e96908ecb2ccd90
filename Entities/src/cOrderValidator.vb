
''' <summary>
''' Runs the order-level checks in a fixed order (payment preference, billing address, first
''' shipment row, then order contact info) and gathers every message into one result.
''' </summary>
Public Class cOrderValidator
    Public Sub New()

    End Sub

    'General Order Validations

    Public Function ValidateOrder(ByRef p_Order As CustomerOrder) As cValidationResults
        Dim oResults As New cValidationResults

        'Validate Payment Info
        Dim v As cValidationResults
        v = cValidator.ValidatePaymentInfo(p_Order.OrderPaymentPref)
        oResults.AddRange(v)
        'Validate Billing Address
        v = cValidator.ValidateAddress(p_Order.OrderAddresses.BillingAddress)
        oResults.AddRange(v)
        'Validate Shipping Info
        If p_Order.OrderInfoData.CustomerShipments.Rows.Count > 0 Then
            Dim sds As OrderInfo.CustomerShipmentsRow = p_Order.OrderInfoData.CustomerShipments.Rows(0)
            v = cValidator.ValidateShippingPackages(sds)
            oResults.AddRange(v)
        Else
            oResults.add(New cValidationMessage(enValidationSeverity.ValidationError, "Shipping Information Validator", "Shipping Packages Row is null."))
        End If
        'Validate OrderContactInfo
        v = cValidator.ValidateCustContactInfo(p_Order.OrderContactInfo)
        oResults.AddRange(v)

        Return oResults
    End Function

End Class
