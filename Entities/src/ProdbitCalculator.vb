''' <summary>
''' Merges access-right mask values into one 64-bit flag set for an order. GetProdbit joins the
''' order items to the stored product access rights by product type, then to the stored access
''' rights by id, and ORs each matching mask together.
''' </summary>
Public Class ProdbitCalculator

#Region "  Private Fields  "
    Private ReadOnly _productAccessRights As IEnumerable(Of ProductAccessRight)
    Private ReadOnly _accessRights As IEnumerable(Of AccessRight)
#End Region

#Region "  Ctor  "
    Public Sub New(ByVal productAccessRights As IEnumerable(Of ProductAccessRight), ByVal accessRights As IEnumerable(Of AccessRight))
        _productAccessRights = productAccessRights
        _accessRights = accessRights
    End Sub
#End Region

#Region "  Methods  "
    Public Function GetProdbit(ByVal orderItems As IEnumerable(Of OrderItem)) As ULong
        Dim prodbit As ULong = 0

        Dim AccessRightIds = From par As ProductAccessRight In _productAccessRights
                             Join oi As OrderItem In orderItems On par.ProductTypeId Equals oi.ProductTypeID
                             Select par.AccessRightId

        Dim AccessRightMasks = From a In AccessRightIds
                               Join ar As AccessRight In _accessRights On a Equals ar.AccessRightId
                               Select ar.MaskValue

        ' Repeated masks change nothing, and no match at all leaves 0; for example, masks 1, 4 and
        ' 4 give 5.
        For Each mask In AccessRightMasks
            prodbit = prodbit Or mask
        Next

        Return prodbit
    End Function
#End Region

End Class
