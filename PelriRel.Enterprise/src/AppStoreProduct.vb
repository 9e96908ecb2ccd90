' Carries one app-store product as a data contract: an id, a name, a required primary region with
' its feed level, an optional secondary region with its level, and an iOS store id. The
' constructor is the only public way to set values, because every setter is private, so callers
' can read a product but cannot change it. The DataMember attributes sit on the properties, and
' DataContractSerializer can use the private setters to restore each value when deserializing.
Imports System.Runtime.Serialization
Imports BrideVan

<DataContract()> _
Public Class AppStoreProduct
    ''' <summary>
    ''' Values are stored as given, with no checks; passing Nothing for the secondary region or
    ''' level leaves that property without a value.
    ''' </summary>
    Public Sub New(id As Integer, name As String, primaryRegion As RegionCode, primaryRegionLevel As ProgramDataFeedType, secondaryRegion As RegionCode?, secondaryRegionLevel As ProgramDataFeedType?, iosAppStoreId As String)
        _id = id
        _name = name
        _primaryRegion = primaryRegion
        _primaryRegionLevel = primaryRegionLevel
        _secondaryRegion = secondaryRegion
        _secondaryRegionLevel = secondaryRegionLevel
        _iosAppStoreId = iosAppStoreId
    End Sub

    <DataMember()>
    Public Property Id As Integer
        Get
            Return _id
        End Get
        Private Set(value As Integer)
            _id = value
        End Set
    End Property

    <DataMember()>
    Public Property Name As String
        Get
            Return _name
        End Get
        Private Set(value As String)
            _name = value
        End Set
    End Property

    <DataMember()>
    Public Property PrimaryRegion As RegionCode
        Get
            Return _primaryRegion
        End Get
        Private Set(value As RegionCode)
            _primaryRegion = value
        End Set
    End Property

    <DataMember()>
    Public Property PrimaryRegionLevel As ProgramDataFeedType
        Get
            Return _primaryRegionLevel
        End Get
        Private Set(value As ProgramDataFeedType)
            _primaryRegionLevel = value
        End Set
    End Property

    ''' <summary>
    ''' A null SecondaryRegion does not depend on SecondaryRegionLevel; nothing here keeps the two
    ''' both set or both empty.
    ''' </summary>
    <DataMember()>
    Public Property SecondaryRegion As RegionCode?
        Get
            Return _secondaryRegion
        End Get
        Private Set(value As RegionCode?)
            _secondaryRegion = value
        End Set
    End Property

    <DataMember()>
    Public Property SecondaryRegionLevel As ProgramDataFeedType?
        Get
            Return _secondaryRegionLevel
        End Get
        Private Set(value As ProgramDataFeedType?)
            _secondaryRegionLevel = value
        End Set
    End Property

    <DataMember()>
    Public Property IosAppStoreId As String
        Get
            Return _iosAppStoreId
        End Get
        Private Set(value As String)
            _iosAppStoreId = value
        End Set
    End Property

    Private _id As Integer
    Private _name As String
    Private _primaryRegion As RegionCode
    Private _primaryRegionLevel As ProgramDataFeedType
    Private _secondaryRegion As RegionCode?
    Private _secondaryRegionLevel As ProgramDataFeedType?
    Private _iosAppStoreId As String
End Class
