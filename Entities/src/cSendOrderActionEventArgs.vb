''' <summary>
''' Event data carrying a collection of order actions plus two flags about how they apply. The
''' collection and both flags are fixed at construction behind read-only properties, and
''' PreviousOrderID is the only value settable afterwards.
''' </summary>
Public Class cSendOrderActionEventArgs
    Inherits EventArgs

    Private m_orderActions As cOrderActionCollection

    Private m_InfoForThisOrderOnly As Boolean

    Private m_DoNotShipCDSet As Boolean

    ''' <summary>
    ''' Set by neither constructor, so it stays 0 until the sender or a handler assigns it.
    ''' </summary>
    Private m_PreviousOrderID As Integer

    ''' <summary>
    ''' This overload leaves DoNotShipCDSet False.
    ''' </summary>
    Public Sub New(ByVal p_OrderActions As cOrderActionCollection, ByVal p_InfoForThisOrderOnly As Boolean)
        m_orderActions = p_OrderActions
        m_InfoForThisOrderOnly = p_InfoForThisOrderOnly
    End Sub

    ''' <summary>
    ''' This overload is the only way to set DoNotShipCDSet, because its property has no setter.
    ''' </summary>
    Public Sub New(ByVal p_orderactions As cOrderActionCollection, ByVal p_InfoForThisOrderOnly As Boolean, ByVal p_DoNotShipCDSet As Boolean)
        m_orderActions = p_orderactions
        m_InfoForThisOrderOnly = p_InfoForThisOrderOnly
        m_DoNotShipCDSet = p_DoNotShipCDSet
    End Sub

    Public Property PreviousOrderID() As Integer
        Get
            Return m_PreviousOrderID
        End Get
        Set(ByVal value As Integer)
            m_PreviousOrderID = value
        End Set
    End Property


    Public ReadOnly Property OrderActions() As cOrderActionCollection
        Get
            Return m_orderActions

        End Get
    End Property

    Public ReadOnly Property InfoForThisOrderOnly() As Boolean
        Get
            Return m_InfoForThisOrderOnly

        End Get
    End Property

    Public ReadOnly Property DoNotShipCDSet() As Boolean
        Get
            Return m_DoNotShipCDSet

        End Get
    End Property
End Class
