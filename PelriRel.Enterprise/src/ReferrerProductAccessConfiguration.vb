''' <summary>
''' Read-only holder for one referrer's product access settings: an id, a dynamic flag, and primary
''' and secondary sets of product access configuration. Every value is set once in the constructor
''' and exposed through getters only. The collections are stored as the references passed in, not
''' copied, so later changes to them by the caller show through these properties.
''' </summary>
Public Class ReferrerProductAccessConfiguration
    Private _referrerId As Integer
    Private _isDynamic As Boolean
    Private _primaryProductConfiguration As IEnumerable(Of ProductAccessConfiguration)
    Private _secondaryAccessConfiguration As IEnumerable(Of ProductAccessConfiguration)

    Public Sub New(referrerId As Integer, isDynamic As Boolean, primaryProductConfiguration As IEnumerable(Of ProductAccessConfiguration), secondaryProductConfiguration As IEnumerable(Of ProductAccessConfiguration))
        _referrerId = referrerId
        _isDynamic = isDynamic
        _primaryProductConfiguration = primaryProductConfiguration
        _secondaryAccessConfiguration = secondaryProductConfiguration
    End Sub

    Public ReadOnly Property ReferrerId As Integer
        Get
            Return _referrerId
        End Get
    End Property

    Public ReadOnly Property IsDynamic As Boolean
        Get
            Return _isDynamic
        End Get
    End Property

    Public ReadOnly Property PrimaryProductConfiguration As IEnumerable(Of ProductAccessConfiguration)
        Get
            Return _primaryProductConfiguration
        End Get
    End Property

    Public ReadOnly Property SecondaryProductConfiguration As IEnumerable(Of ProductAccessConfiguration)
        Get
            Return _secondaryAccessConfiguration
        End Get
    End Property
End Class
