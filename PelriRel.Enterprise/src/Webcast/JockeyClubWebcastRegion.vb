' Serializable link between a webcast id and a region id.
Imports System.Runtime.Serialization

Namespace Webcast
<DataContract()>
Public Class JockeyClubWebcastRegion
    <DataMember()>
    Public Property JockeyClubWebcastId As Integer
    <DataMember()>
    Public Property RegionId As Integer

End Class
End Namespace
