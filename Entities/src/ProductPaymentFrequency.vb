' Holds one payment frequency's settings for a product: whether it renews automatically, how many
' units of the given unit type make up one period, and its name and PaymentFrequency id, all set
' by the constructor and still settable afterwards.
Option Strict On
Option Explicit On

''' <summary>
''' Creates a new instance of the Payment Frequency object.
''' </summary>
Public Class ProductPaymentFrequency
#Region "Public Properties"

    Public Property AutoRenew As Boolean
    Public Property UnitsInFrequency As Integer
    Public Property PaymentFrequencyName As String
    Public Property PaymentFrequencyId As PaymentFrequency
    Public Property UnitType As String

#End Region

#Region "Constructors"

    Public Sub New(ByVal autoRenew As Boolean, ByVal unitsInFrequency As Integer, ByVal paymentFrequencyName As String, ByVal paymentFrequencyId As PaymentFrequency, ByVal unitType As String)
        Me.AutoRenew = autoRenew
        Me.PaymentFrequencyId = paymentFrequencyId
        Me.PaymentFrequencyName = paymentFrequencyName
        Me.UnitsInFrequency = unitsInFrequency
        Me.UnitType = unitType
    End Sub

#End Region

End Class
