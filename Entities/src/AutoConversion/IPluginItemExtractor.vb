' Extracts plugin ids from a given sequence of product type ids.
Imports System.Collections.Generic

Namespace AutoConversion
    Public Interface IPluginItemExtractor
        Function ExtractPlugins(productTypeIds As IEnumerable(Of Integer)) As IEnumerable(Of Integer)
    End Interface
End Namespace
