''' <summary>
''' Carries a chosen leftover-money action with its new expiration date and refund amount. No value
''' is checked, and until set the fields hold defaults: enum value 0, Date.MinValue and zero.
''' </summary>
Public Class LeftoverAction

    Private m_ActionType As LeftoverMoneyAction
    Public Property ActionType() As LeftoverMoneyAction
        Get
            Return m_ActionType
        End Get
        Set(ByVal value As LeftoverMoneyAction)
            m_ActionType = value
        End Set
    End Property

    Private m_dNewExp As Date
    Public Property NewExpirationDate() As Date
        Get
            Return m_dNewExp
        End Get
        Set(ByVal value As Date)
            m_dNewExp = value
        End Set
    End Property

    Private m_decRefund As Decimal
    Public Property RefundAmt() As Decimal
        Get
            Return m_decRefund
        End Get
        Set(ByVal value As Decimal)
            m_decRefund = value
        End Set
    End Property

    Public Sub New()

    End Sub
End Class
