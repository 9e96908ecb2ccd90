Imports System.Diagnostics.CodeAnalysis
Imports Entities.AutoConversion

Namespace AutoConversion
<SuppressMessage("Microsoft.StyleCop.CSharp.OrderingRules", "SA1204")> _
Public Class PluginItemExtractor
    Implements IPluginItemExtractor

    Private _accessRights As IEnumerable(Of AccessRight)
    Private _productAccessRights As IEnumerable(Of ProductAccessRight)

    Public Sub New(accessRights As IEnumerable(Of AccessRight), productAccessRights As IEnumerable(Of ProductAccessRight))
        _accessRights = accessRights
        _productAccessRights = productAccessRights
    End Sub

    ''' <summary>
    ''' For all the products selected as possible AddOns (possibly unnecessary), pick the actual plugin products as AddOns
    ''' </summary>
    Public Function ExtractPlugins(productTypeIds As IEnumerable(Of Integer)) As IEnumerable(Of Integer) Implements IPluginItemExtractor.ExtractPlugins
        If productTypeIds Is Nothing Then
            Throw New ArgumentNullException("productTypeIds")
        End If


        Dim productRights = (From p In _productAccessRights
                Join a In _accessRights
                    On p.AccessRightId Equals a.AccessRightId
                Select New With {.ProductTypeId = p.ProductTypeId,
                                     .IsDataAccess = a.IsDataAccess,
                                     .IsPluginAccess = a.IsPluginAccess}).ToList()


        'From the selected products, pick the ones that are not Data Access but are Plugin access
        Dim filteredProductTypeIds = (From i In productTypeIds
                                      Where
                                      Not (From p In productRights Where p.IsDataAccess Select p.ProductTypeId).Contains(i) And
                 (From p In productRights Where p.IsPluginAccess Select p.ProductTypeId).Contains(i)).ToList


        Return filteredProductTypeIds
    End Function


End Class
End Namespace
