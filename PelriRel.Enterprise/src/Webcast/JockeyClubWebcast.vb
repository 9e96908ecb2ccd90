' Serializable webcast record with a join link, a start and end time, and the regions it belongs
' to.
Imports System.Collections.Generic
Imports System.Runtime.Serialization

Namespace Webcast
<DataContract()>
Public Class JockeyClubWebcast
    <DataMember()>
    Public Property JockeyClubWebCastId As Integer
    <DataMember()>
    Public Property JoinUrl As String
    <DataMember()>
    Public Property StartDate As DateTime
    <DataMember()>
    Public Property EndDate As DateTime
    <DataMember()>
    Public Overridable Property JockeyClubWebcastRegions As ICollection(Of JockeyClubWebcastRegion)

    Public Sub New()
        ' A constructed instance starts with an empty region set rather than Nothing.
        Me.JockeyClubWebcastRegions = New HashSet(Of JockeyClubWebcastRegion)()
    End Sub

End Class
End Namespace
