' Two plain data contracts: a record of one contact with a customer (date, representative, type
' and method ids, content), and an email message addressed to a customer.
Imports System.Runtime.Serialization

<DataContract()> _
Public Class CustomerContact
    Public Sub New()
    End Sub
    <DataMember()> _
    Public Property ContactId As Integer
    <DataMember()> _
    Public Property ContactDate As Date
    <DataMember()> _
    Public Property CustomerId As Integer
    <DataMember()> _
    Public Property RepName As String
    <DataMember()> _
    Public Property ContactTypeId As Integer
    <DataMember()> _
    Public Property ContactMethodId As Integer
    <DataMember()> _
    Public Property ContactContent As String
End Class

<DataContract()> _
Public Class CustomerEmailMessage
    Public Sub New()
    End Sub
    <DataMember()> _
    Public Property CustomerId As Integer
    ''' <summary>
    ''' Brackets let the reserved words To and From serve as property names; the serialized member
    ''' names are still To and From.
    ''' </summary>
    <DataMember()> _
    Public Property [To] As String
    <DataMember()> _
    Public Property [From] As String
    <DataMember()> _
    Public Property Subject As String
    <DataMember()> _
    Public Property Body As String
End Class
