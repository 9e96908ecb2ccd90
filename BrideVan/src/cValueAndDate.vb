''' <summary>
''' Date and value pair. The empty constructor leaves Date.MinValue and 0.
''' </summary>
Public Class cValueAndDate

    Private m_dte As Date
    Private m_dec As Decimal
    Public Sub New()
    End Sub
    ''' <summary>
    ''' Stores both arguments as given, with no range check, so any Date and Decimal pair is
    ''' accepted.
    ''' </summary>
    Public Sub New(ByVal p_dte As Date, ByVal p_decValue As Decimal)
        m_dec = p_decValue
        m_dte = p_dte
    End Sub
    Public Property Dte() As Date
        Get
            Return m_dte
        End Get
        Set(ByVal value As Date)
            m_dte = value
        End Set
    End Property

    ''' <summary>
    ''' Value and Dte are independent; setting one never changes the other.
    ''' </summary>
    Public Property Value() As Decimal
        Get
            Return m_dec
        End Get
        Set(ByVal value As Decimal)
            m_dec = value
        End Set
    End Property
End Class
