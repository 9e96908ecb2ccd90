' Pairs an email address with a zip code as plain strings, serializable by DataContractSerializer;
' the constructor stores both unchecked.
Imports System.Runtime.Serialization

<Serializable()> <DataContract()>
Public Class SeminarRequestEmail
    <DataMember()> Public Property EmailAddress As String
    <DataMember()> Public Property ZipCode As String

    Public Sub New(emailAddress As String, zipCode As String)
        Me.EmailAddress = emailAddress
        Me.ZipCode = zipCode
    End Sub


End Class
