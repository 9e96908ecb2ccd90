''' <summary>
''' Models product access in two forms: by primary and secondary configuration ids, or by the
''' primary and secondary configuration sequences themselves. Each constructor fills only one form,
''' so the other keeps its defaults (zero ids or Nothing sequences). ProductAccessConfiguration
''' links a configuration id to a RegionCode and an access level id, and derives a readable region
''' name from the enum.
''' </summary>
Public Class ProductAccess

    Public Property ProductAccessId As Integer
    Public Property PrimaryProductAccessConfigurationId As Integer
    Public Property SecondaryProductAccessConfigurationId As Integer
    Public Property PrimaryProductAccessConfigurations As IEnumerable(Of ProductAccessConfiguration)
    Public Property SecondaryProductAccessConfigurations As IEnumerable(Of ProductAccessConfiguration)

    Public Sub New(productAccessId As Integer, primaryProductAccessConfigurationId As Integer, secondaryProductAccessConfigurationId As Integer)
        Me.ProductAccessId = productAccessId
        Me.PrimaryProductAccessConfigurationId = primaryProductAccessConfigurationId
        Me.SecondaryProductAccessConfigurationId = secondaryProductAccessConfigurationId
    End Sub

    ''' <summary>
    ''' The ids are left at zero in this form, so callers should read the sequences instead.
    ''' </summary>
    Public Sub New(productAccessId As Integer,
                   primaryProductAccessConfigurations As IEnumerable(Of ProductAccessConfiguration),
                   secondaryProductAccessConfigurations As IEnumerable(Of ProductAccessConfiguration))

        Me.ProductAccessId = productAccessId
        Me.PrimaryProductAccessConfigurations = primaryProductAccessConfigurations
        Me.SecondaryProductAccessConfigurations = secondaryProductAccessConfigurations
    End Sub

End Class

Public Class ProductAccessConfiguration
    Public Property ProductAccessConfigurationId As Integer
    ''' <summary>
    ''' The property shares its name with its enum type, and GetType(RegionCode) below still
    ''' resolves to the type.
    ''' </summary>
    Public Property RegionCode As RegionCode

    Public ReadOnly Property RegionName As String
        Get
            ' GetName returns Nothing when the stored value matches no named RegionCode member,
            ' for example an integer cast outside the enum's range.
            Return [Enum].GetName(GetType(RegionCode), RegionCode)
        End Get
    End Property

    Public Property AccessLevelId As Integer

    Public Sub New(productAccessConfigurationId As Integer, regionCode As RegionCode, accessLevelId As Integer)
        Me.ProductAccessConfigurationId = productAccessConfigurationId
        Me.RegionCode = regionCode
        Me.AccessLevelId = accessLevelId
    End Sub
End Class
