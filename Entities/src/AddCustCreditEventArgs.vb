''' <summary>
''' Event data wrapping a single cCustomerCredit, given at construction and replaceable afterwards
''' through CustCredit.
''' </summary>
Public Class AddCustCreditEventArgs
    Inherits EventArgs

    Private m_CustCredit As cCustomerCredit

    Public Property CustCredit() As cCustomerCredit
        Get
            Return m_CustCredit
        End Get
        Set(ByVal value As cCustomerCredit)
            m_CustCredit = value
        End Set
    End Property

    Public Sub New(ByVal p_CustCredit As cCustomerCredit)
        m_CustCredit = p_CustCredit
    End Sub
End Class
