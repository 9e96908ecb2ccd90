''' <summary>
''' Gives shared read-only access to three application settings, reading My.Settings on each get
''' rather than keeping its own copies in this class.
''' </summary>
Public Class ClientServerCommonSupport
    Public Shared ReadOnly Property PriceRoundDigits As Byte
        Get
            Return My.Settings.PriceRoundDigits
        End Get

    End Property

    Public Shared ReadOnly Property MaxDataSize As Integer
        Get
            Return My.Settings.MaxDataSize
        End Get

    End Property

    Public Shared ReadOnly Property SyncSocketTimeout As Integer
        Get
            Return My.Settings.SyncSocketTimeout
        End Get
    End Property

End Class
