Imports System.Globalization
Imports System.Runtime.Serialization

<DataContract()> _
Public Class RefundAuthorizationRequest
    Inherits StatusChangeRequest
    Implements IRefundAuthorizationRequest

    Private m_Amount As Decimal

    Public Property ForceSettlement() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' Always CREDIT, and assigned values are discarded, so a deserialized request cannot change
    ''' the refund's target state.
    ''' </summary>
    <DataMember(), QueryStringInfo("szDesiredStatus", True)> _
    Public Overrides Property DesiredState() As enTransactionStatusTypes
        Get
            Return enTransactionStatusTypes.CREDIT
        End Get
        Set(value As enTransactionStatusTypes)

        End Set

    End Property
    <DataMember()> _
    <ValidProperty(True, "You must provide the amount to credit for this refund.")> _
    Public Property RefundAmount() As Decimal Implements IRefundAuthorizationRequest.RefundAmount
        Get
            Return m_Amount
        End Get
        Set(value As Decimal)
            m_Amount = value
        End Set
    End Property

    <DataMember()> _
    <QueryStringInfo("szAmount", True)> _
    Public Property FormattedAmount() As String Implements IRefundAuthorizationRequest.FormattedAmount
        Get
            ' Uses a point as the decimal separator, whatever the current culture. For example,
            ' 1234.5 gives "1234.50" and 0.5 gives ".50", with no leading zero.
            Return m_Amount.ToString("####.00", CultureInfo.InvariantCulture)
        End Get
        Set(value As String)
            ' Converts text with a point as the decimal separator and throws on non-numeric input.
            ' This setter and RefundAmount share m_Amount, so the later assignment wins.
            m_Amount = Decimal.Parse(value, NumberStyles.Number, CultureInfo.InvariantCulture)
        End Set
    End Property

End Class
