Imports System.Runtime.Serialization
Imports PelriRel
''' <summary>
''' Class that models the Primary Product(s) a client has access to (ex. US2000 + All Country FASTTrack)
''' </summary>
<DataContract>
Public Class ProductAccessClaim

    ''' <summary>
    ''' This is the combined bit mask of all products covered. It is stored as passed, with no check
    ''' that the bits match known products.
    ''' </summary>
    Private _productMask As Integer
    Private _description As String
    ''' <summary>
    ''' Feed type and region are nullable here, unlike in PrimaryProduct where both are required.
    ''' Nothing means the claim does not fix that value.
    ''' </summary>
    Private _datafeedType As ProgramDataFeedType?
    Private _regionCode As RegionCode?

    ''' <summary>
    ''' Class that models the Primary Product(s) a client has access to (ex. US2000 + All Country FASTTrack)
    ''' </summary>
    Public Sub New(productMask As Integer, description As String, regionCode As RegionCode?, dataFeedType As ProgramDataFeedType?)
        ' Values are set only here or by deserialization; the private setters keep the claim
        ' read-only to callers.
        _productMask = productMask
        _description = description
        _regionCode = regionCode
        _datafeedType = dataFeedType
    End Sub

#Region "Properties"
    ''' <summary>
    ''' The computed bit mask of all the Primary Products a user (or user + subcription) has access to
    ''' </summary>
    <DataMember>
    Public Property ProductMask As Integer
        Get
            Return _productMask
        End Get
        Private Set(value As Integer)
            _productMask = value
        End Set
    End Property
    <DataMember>
    Public Property Description As String
        Get
            Return _description
        End Get
        Private Set(value As String)
            _description = value
        End Set
    End Property
    <DataMember>
    Public Property DataFeedType As ProgramDataFeedType?
        Get
            Return _datafeedType
        End Get
        Private Set(value As ProgramDataFeedType?)
            _datafeedType = value
        End Set
    End Property
    <DataMember>
    Public Property RegionCode As RegionCode?
        Get
            Return _regionCode
        End Get
        Private Set(value As RegionCode?)
            _regionCode = value
        End Set
    End Property
#End Region

End Class
