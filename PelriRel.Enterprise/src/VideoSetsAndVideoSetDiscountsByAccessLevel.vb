''' <summary>
''' Plain record for one access level. It holds the level's sort order and the product type ids of
''' its video set and of that set's discount; the constructor only copies the four values.
''' </summary>
Public Class VideoSetsAndVideoSetDiscountsByAccessLevel
    Public AccessLevelId As Integer
    Public AccessLevelOrder As Integer
    Public videoSetDiscountProductTypeId As Integer
    Public videoSetProductTypeId As Integer

    Public Sub New(ByVal accessLevelId As Integer, ByVal accessLevelOrder As Integer, ByVal videoSetDiscountProductTypeId As Integer, ByVal videoSetProductTypeId As Integer)
        Me.AccessLevelId = accessLevelId
        Me.AccessLevelOrder = accessLevelOrder
        Me.videoSetDiscountProductTypeId = videoSetDiscountProductTypeId
        Me.videoSetProductTypeId = videoSetProductTypeId
    End Sub
End Class
