''' <summary>
''' Keeps one date in a field named as UTC and converts it to Eastern time on each read of
''' EasternTimeDate. The second constructor first passes its argument through
''' cEasternTimeZoneConverter.GetLocalTimeDate before storing it.
''' </summary>
Public Class cEasternDate
    Private m_dteUTC As Date
    Public Sub New(ByVal p_dteValidUTCDate As Date)
        m_dteUTC = p_dteValidUTCDate
    End Sub
    Public Sub New(ByVal p_dteEasternTime As Date, p_iReserved As Integer)
        m_dteUTC = cEasternTimeZoneConverter.GetLocalTimeDate(p_dteEasternTime)
    End Sub
    Public Property ValidUTCDate As Date
        Get
            Return m_dteUTC
        End Get
        Set(ByVal value As Date)
            m_dteUTC = value
        End Set
    End Property
    Public ReadOnly Property EasternTimeDate As Date
        Get
            Return cEasternTimeZoneConverter.GetEasternTimeDate(m_dteUTC)
        End Get

    End Property
End Class
