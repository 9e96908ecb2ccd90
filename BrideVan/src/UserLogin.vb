' Serializable record of one login: the time, the user's name and id, the login code, the
' connection origin, and the client's IP address, OS version and device details. It holds no
' logic, and every property is a data member.
Imports System.Runtime.Serialization

<Serializable(), DataContract()> Public Class UserLogin

    <DataMember()>
    Public Property LoginTime As Date
    <DataMember()>
    Public Property Username As String
    <DataMember()>
    Public Property UserId As Integer
    <DataMember()>
    Public Property LogCode As LoginCode
    <DataMember()>
    Public Property ConnectionOrigin As ConnectionOriginTypes
    <DataMember()>
    Public Property IPAddress As String
    <DataMember()>
    Public Property OSVersion As String
    <DataMember()>
    Public Property DeviceType As String
    <DataMember()>
    Public Property DeviceId As String

End Class
