''' <summary>
''' Wraps one order contact-info row behind the iContactInfo interface. Sal, the name parts, Company
''' and Email read and write the row directly, with FName, LName and HomePhone mapped to the
''' FirstName, LastName and Phone columns. CustomerID goes through the row's parent order row, so
''' setting it changes the customer on the order itself and needs that parent to exist. WorkPhone
''' and the three string properties after it are held only in private fields of this wrapper. They
''' start as Nothing and are not written to the row. The row passed to the constructor is used for
''' every row-backed property.
''' </summary>
Public Class cOrderContactInfo
    Implements iContactInfo
    Private m_OrderContactInfoRow As OrderInfo.OrderContactInfoRow
    Public Sub New(ByVal p_OrderContactInfoRow As OrderInfo.OrderContactInfoRow)
        MyBase.New()
        m_OrderContactInfoRow = p_OrderContactInfoRow
    End Sub
    Public Property Sal() As String Implements iContactInfo.Sal
        Get
            Return m_OrderContactInfoRow.Sal
        End Get
        Set(ByVal Value As String)
            m_OrderContactInfoRow.Sal = Value
        End Set
    End Property
    Public Property FName() As String Implements iContactInfo.FName
        Get
            Return m_OrderContactInfoRow.FirstName
        End Get
        Set(ByVal Value As String)
            m_OrderContactInfoRow.FirstName = Value
        End Set
    End Property
    Public Property LName() As String Implements iContactInfo.LName
        Get
            Return m_OrderContactInfoRow.LastName
        End Get
        Set(ByVal Value As String)
            m_OrderContactInfoRow.LastName = Value
        End Set
    End Property
    Public Property MI() As String Implements iContactInfo.MI
        Get
            Return m_OrderContactInfoRow.MI
        End Get
        Set(ByVal Value As String)
            m_OrderContactInfoRow.MI = Value
        End Set
    End Property
    Public Property Suffix() As String Implements iContactInfo.Suffix
        Get
            Return m_OrderContactInfoRow.Suffix
        End Get
        Set(ByVal Value As String)
            m_OrderContactInfoRow.Suffix = Value
        End Set
    End Property
    Public Property Company() As String Implements iContactInfo.Company
        Get
            Return m_OrderContactInfoRow.Company
        End Get
        Set(ByVal Value As String)
            m_OrderContactInfoRow.Company = Value
        End Set
    End Property
    Public Property Email() As String Implements iContactInfo.Email
        Get
            Return m_OrderContactInfoRow.Email
        End Get
        Set(ByVal Value As String)
            m_OrderContactInfoRow.Email = Value
        End Set
    End Property

    Public Property HomePhone() As String Implements iContactInfo.HomePhone
        Get
            Return m_OrderContactInfoRow.Phone
        End Get
        Set(ByVal Value As String)
            m_OrderContactInfoRow.Phone = Value
        End Set
    End Property
    Private m_WorkPhone As String

    Public Property WorkPhone() As String Implements iContactInfo.WorkPhone
        Get
            Return m_WorkPhone
        End Get
        Set(ByVal Value As String)
            m_WorkPhone = Value
        End Set
    End Property
    Public Property CustomerID() As Integer Implements iContactInfo.CustomerID
        Get
            Return m_OrderContactInfoRow.OrderInfoRow.CustomerID
        End Get
        Set(ByVal Value As Integer)
            m_OrderContactInfoRow.OrderInfoRow.CustomerID = Value
        End Set
    End Property
    Private m_YahooID As String

    Public Property YahooID() As String Implements iContactInfo.YahooID
        Get
            Return m_YahooID
        End Get
        Set(ByVal Value As String)
            m_YahooID = Value
        End Set
    End Property
    Private m_Password As String
    Public Property Password() As String Implements iContactInfo.Password
        Get
            Return m_Password
        End Get
        Set(ByVal Value As String)
            m_Password = Value
        End Set
    End Property
    Private m_UserName As String
    Public Property UserName() As String Implements iContactInfo.UserName
        Get
            Return m_UserName
        End Get
        Set(ByVal Value As String)
            m_UserName = Value
        End Set
    End Property
End Class
