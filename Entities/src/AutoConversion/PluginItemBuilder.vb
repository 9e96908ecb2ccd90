Imports System.Diagnostics.CodeAnalysis

Namespace AutoConversion
<SuppressMessage("Microsoft.StyleCop.CSharp.OrderingRules", "SA1202:ElementsMustBeOrderedByAccess", 
                 Justification:="Interface Implementation should come together, even if access levels differ")> _
Public Class PluginItemBuilder
    Implements IPluginItemBuilder

    ''' <summary>
    ''' Access rights matched by AccessRightId, each supplying the MaskValue bits for that right.
    ''' </summary>
    Private ReadOnly _accessRights As IEnumerable(Of AccessRight)
    ''' <summary>
    ''' Links product types to access rights; a product type can map to several rights.
    ''' </summary>
    Private ReadOnly _productAccessRights As IEnumerable(Of ProductAccessRight)
    ''' <summary>
    ''' Supplies the plugin product type ids that the intended products call for.
    ''' </summary>
    Private ReadOnly _pluginExtractor As IPluginItemExtractor

    Public Sub New(accessRights As IEnumerable(Of AccessRight), productAccessRights As IEnumerable(Of ProductAccessRight))
        ' The default extractor is built from the same two lists, so plugins and masks come from
        ' one data set.
        Me.New(accessRights, productAccessRights, New PluginItemExtractor(accessRights, productAccessRights))
    End Sub

    Sub New(accessRights As IEnumerable(Of AccessRight), productAccessRights As IEnumerable(Of ProductAccessRight),
            pluginExtractor As IPluginItemExtractor)
        _accessRights = accessRights
        _productAccessRights = productAccessRights
        _pluginExtractor = pluginExtractor
    End Sub


    ''' <summary>
    ''' Returns plugin product type ids, without duplicates, whose access bits all lie in the
    ''' difference between intended and existing access.
    ''' </summary>
    Public Function BuildPluginSubscriptionItems(intendedAccessProductTypeIds As IEnumerable(Of Integer), existingProductTypeIds As IEnumerable(Of Integer)) As IEnumerable(Of Integer) Implements IPluginItemBuilder.BuildPluginSubscriptionItems
        If intendedAccessProductTypeIds Is Nothing Then
            Throw New ArgumentNullException("existingSubscriptionItems")
        End If

        If existingProductTypeIds Is Nothing Then
            Throw New ArgumentNullException("marketAccessSubscriptionItems")
        End If

        ' Both masks must be built from the same rights data so that their bits line up.
        Dim requiredAccess As ULong = CalculateMaskValue(intendedAccessProductTypeIds)

        Dim existingAccess As ULong = CalculateMaskValue(existingProductTypeIds)

        'exclusive or to extract the bit of access that the new subscription doesn't already have
        Dim newAccess = requiredAccess Xor existingAccess

        'for each plugin product, check to see if it provides part of the rights we need
        'Initially create the list as straight Integer, then convert it to Products later on with the calling class
        Dim selectedPluginProductTypeIds As New List(Of Integer)
        Dim plugins = From i In _pluginExtractor.ExtractPlugins(intendedAccessProductTypeIds) 'plugin access products required due to the base product
                      Join p In _productAccessRights
                      On i Equals p.ProductTypeId
                      Join a In _accessRights
                      On p.AccessRightId Equals a.AccessRightId
                      Select New With {.ProductTypeId = p.ProductTypeId,
                                       .MaskValue = a.MaskValue}


        ' Each row is one (plugin, right) pair, so a plugin with several rights is tested once per
        ' right.
        For Each plugin In plugins
            ' Keeps a row whose bits all lie within newAccess: if newAccess is 1000, mask 1000
            ' passes (1000 And 1000 = 1000), mask 1100 fails (1000 ≠ 1100), and a mask of 0 always
            ' passes.
            If plugin.MaskValue = (newAccess And plugin.MaskValue) Then
                selectedPluginProductTypeIds.Add(plugin.ProductTypeId)
            End If

        Next

        ' A plugin whose several rights each pass would otherwise be listed more than once.
        Return selectedPluginProductTypeIds.Distinct().ToList()

    End Function

    ''' <summary>
    ''' ORs the MaskValue of every right linked to the given product types; ids with no rights add
    ''' nothing, and empty input gives 0.
    ''' </summary>
    Private Function CalculateMaskValue(subscriptionItems As IEnumerable(Of Integer)) As UInt64

        Dim accessRightsForProducts = From pro In _productAccessRights
                                      Join right In _accessRights
                                        On pro.AccessRightId Equals right.AccessRightId
                                      Select New With {.ProductTypeId = pro.ProductTypeId, .MaskValue = right.MaskValue}


        Dim combinedMaskValue = From subItem In subscriptionItems
                                Join accessMask In accessRightsForProducts
                                    On subItem Equals accessMask.ProductTypeId
                                Select accessMask


        Dim retVal As ULong = 0
        For Each item In combinedMaskValue
            ' OR is idempotent, so repeated ids or shared rights leave the result unchanged.
            retVal = item.MaskValue Or retVal
        Next

        Return retVal

    End Function


End Class
End Namespace
