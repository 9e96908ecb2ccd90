' Serializable webcast record with links, captions, sold-out and advertising flags, and its
' regions; WebcastModel stores it and WebcastExtensions queries the regions.
Imports System.Runtime.Serialization

Namespace Webcast
<DataContract>
Public Class Webcast
    Public Sub New()
        ' A new instance starts with an empty region set, so IsValidForRegion returns False
        ' instead of failing on null.
        WebcastRegions = New HashSet(Of WebcastRegion)
    End Sub

    <DataMember>
    Public Property WebCastId As Integer
    
    <DataMember>
    Public Property Title As String

    <DataMember>
    Public Property RegistrationUrl As String

    <DataMember>
    Public Property DateCaption As String

    <DataMember>
    Public Property IsSoldOut As Boolean

    <DataMember>
    Public Property ShouldAdvertise As Boolean

    <DataMember>
    Public Property AdvertiseUntil As Date

    <DataMember>
    Public Property TimeCaption As String

    <DataMember>
    Public Property JoinUrl As String

    <DataMember>
    Public Overridable Property WebcastRegions As ICollection(Of WebcastRegion)

End Class
End Namespace
