Imports System.Runtime.Serialization

Namespace Webcast
''' <summary>
''' Only members tagged DataMember are serialized, so both ids travel with this contract.
''' </summary>
<DataContract>
Public Class WebcastRegion
    <DataMember>
    Public Property WebcastId As Integer
    <DataMember>
    Public Property RegionId As Integer
End Class
End Namespace
