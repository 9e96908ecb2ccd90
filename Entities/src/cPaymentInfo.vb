''' <summary>
''' Serializable data holder for one order payment, with one private field per property and no
''' validation or conversion. Values and formats are therefore whatever callers assign. Most
''' property names match columns of the order-payments row used by cOrderBillingPref, such as
''' OrderPaymentID, CurrencyID, PaymentInfo, CCExpire and CCTypeID. PaymentLog, USDCollected and
''' PaymentHistoryID extend that set. Unset members keep their defaults: 0 for numbers,
''' Date.MinValue for PaymentDate and Nothing for strings. Because the class is marked Serializable,
''' every field takes part in binary serialization.
''' </summary>
<Serializable()> _
Public Class cPaymentInfo

    Private m_OrderPaymentID As Integer
    Public Property OrderPaymentID() As Integer
        Get
            Return m_OrderPaymentID
        End Get
        Set(ByVal Value As Integer)
            m_OrderPaymentID = Value
        End Set
    End Property
    Private m_CurrencyID As Integer
    Public Property CurrencyID() As Integer
        Get
            Return m_CurrencyID
        End Get
        Set(ByVal Value As Integer)
            m_CurrencyID = Value
        End Set
    End Property

    Private m_PaymentDate As Date
    Public Property PaymentDate() As Date
        Get
            Return m_PaymentDate
        End Get
        Set(ByVal Value As Date)
            m_PaymentDate = Value
        End Set
    End Property

    Private m_OrderID As Integer
    Public Property OrderID() As Integer
        Get
            Return m_OrderID
        End Get
        Set(ByVal Value As Integer)
            m_OrderID = Value
        End Set
    End Property

    Private m_CustomerID As Integer
    Public Property CustomerID() As Integer
        Get
            Return m_CustomerID
        End Get
        Set(ByVal Value As Integer)
            m_CustomerID = Value
        End Set
    End Property

    Private m_PaymentTypeID As Integer
    Public Property PaymentTypeID() As Integer
        Get
            Return m_PaymentTypeID
        End Get
        Set(ByVal Value As Integer)
            m_PaymentTypeID = Value
        End Set
    End Property

    Private m_OrderAmount As Decimal
    Public Property OrderAmount() As Decimal
        Get
            Return m_OrderAmount
        End Get
        Set(ByVal Value As Decimal)
            m_OrderAmount = Value
        End Set
    End Property

    Private m_Status As String
    Public Property Status() As String
        Get
            Return m_Status
        End Get
        Set(ByVal Value As String)
            m_Status = Value
        End Set
    End Property

    Private m_Approval As String
    Public Property Approval() As String
        Get
            Return m_Approval
        End Get
        Set(ByVal Value As String)
            m_Approval = Value
        End Set
    End Property

    Private m_SponsoringCustID As Integer
    Public Property SponsoringCustID() As Integer
        Get
            Return m_SponsoringCustID
        End Get
        Set(ByVal Value As Integer)
            m_SponsoringCustID = Value
        End Set
    End Property

    Private m_PaymentInfo As String
    Public Property PaymentInfo() As String
        Get
            Return m_PaymentInfo
        End Get
        Set(ByVal Value As String)
            m_PaymentInfo = Value
        End Set
    End Property

    Private m_CCExpire As String
    Public Property CCExpire() As String
        Get
            Return m_CCExpire
        End Get
        Set(ByVal Value As String)
            m_CCExpire = Value
        End Set
    End Property

    Private m_CCTypeID As Integer
    Public Property CCTypeID() As Integer
        Get
            Return m_CCTypeID
        End Get
        Set(ByVal Value As Integer)
            m_CCTypeID = Value
        End Set
    End Property
    Private m_PaymentLog As String
    Public Property PaymentLog() As String
        Get
            Return m_PaymentLog
        End Get
        Set(ByVal Value As String)
            m_PaymentLog = Value
        End Set
    End Property

    Private m_USDCollected As Decimal
    Public Property USDCollected() As Decimal
        Get
            Return m_USDCollected
        End Get
        Set(ByVal Value As Decimal)
            m_USDCollected = Value
        End Set
    End Property
    Private m_iPaymentHistoryID As Integer
    Public Property PaymentHistoryID() As Integer
        Get
            Return m_iPaymentHistoryID
        End Get
        Set(ByVal Value As Integer)
            m_iPaymentHistoryID = Value
        End Set
    End Property

End Class
