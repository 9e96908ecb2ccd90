''' <summary>
''' Immutable event data holding a product type ID and a payment frequency ID for an order. Both are
''' fixed by the constructor and exposed only through read-only properties.
''' </summary>
Public Class AddOrderWithPreselectEventArgs
    Inherits EventArgs

    Private m_iProductTypeID As Integer
    Private m_iPaymentfrequencyID As Integer
    Public Sub New(ByVal p_iProductTypeID As Integer, ByVal p_iPaymentFrequencyID As Integer)
        m_iProductTypeID = p_iProductTypeID
        m_iPaymentfrequencyID = p_iPaymentFrequencyID
    End Sub
    Public ReadOnly Property ProductTypeID() As Integer
        Get
            Return m_iProductTypeID
        End Get
    End Property
    Public ReadOnly Property PaymentFrequencyID() As Integer
        Get
            Return m_iPaymentfrequencyID
        End Get
    End Property
End Class
