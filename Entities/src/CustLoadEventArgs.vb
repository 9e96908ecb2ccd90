''' <summary>
''' Event data holding a customer ID that has no constructor parameter, so it is 0 until CustomerID
''' is set.
''' </summary>
Public Class CustLoadEventArgs
    Inherits EventArgs


    Private m_CustID As Integer


    Public Property CustomerID() As Integer
        Get
            Return m_CustID
        End Get
        Set(ByVal value As Integer)
            m_CustID = value
        End Set
    End Property

End Class
