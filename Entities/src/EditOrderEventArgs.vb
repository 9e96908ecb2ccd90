''' <summary>
''' Event data that identifies an order to edit either by order and customer IDs or by a
''' CustomerOrder object. Each constructor fills only its own fields.
''' </summary>
Public Class EditOrderEventArgs
    Inherits EventArgs

    Private m_OrderID As Integer
    Private m_CustomerID As Integer
    Private m_Order As CustomerOrder

    Public Property OrderID() As Integer
        Get
            Return m_OrderID
        End Get
        Set(ByVal value As Integer)
            m_OrderID = value
        End Set
    End Property


    Public Property CustomerID() As Integer
        Get
            Return m_CustomerID
        End Get
        Set(ByVal value As Integer)
            m_CustomerID = value
        End Set
    End Property
    Public Property Order() As CustomerOrder
        Get
            Return m_Order
        End Get
        Set(ByVal value As CustomerOrder)
            m_Order = value
        End Set
    End Property

    ''' <summary>
    ''' With this constructor, Order stays Nothing.
    ''' </summary>
    Public Sub New(ByVal p_OrderID As Integer, ByVal p_CustomerID As Integer)
        m_OrderID = p_OrderID
        m_CustomerID = p_CustomerID

    End Sub

    ''' <summary>
    ''' With this constructor, OrderID and CustomerID stay 0, because they are not read from the
    ''' order object.
    ''' </summary>
    Public Sub New(ByVal p_Order As CustomerOrder)
        m_Order = p_Order
    End Sub


End Class
