''' <summary>
''' Mutable holder of a user's id, 64-bit product bit mask and two flags; rules read the mask
''' through Prodbit.
''' </summary>
Public Class AdUser

    Public Property UserId As Integer
    Public Property Prodbit As UInt64
    Public Property IsElite As Boolean
    Public Property IsAnnual As Boolean

    Public Sub New(userId As Integer, prodBit As UInt64, isElite As Boolean, isAnnual As Boolean)
        Me.UserId = userId
        Me.Prodbit = prodBit
        Me.IsElite = isElite
        Me.IsAnnual = isAnnual
    End Sub
End Class
