Namespace ProGraphics

    ''' <summary>
    ''' The culture a product region shows its numbers, money and dates in.
    ''' </summary>
    Public Class ProductRegionCulture
        Public Property Region As RegionCode
        ''' <summary>A .NET culture name such as "en-US" or "en-CA".</summary>
        Public Property CultureName As String
    End Class

End Namespace
