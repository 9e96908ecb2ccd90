' Pairs a customer id with a status string in a serializable form.
Imports System.Runtime.Serialization

<DataContract()> _
Public Class CustomerStatus

    ''' <summary>
    ''' Don't us this method is only for Serialization purposes
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Both setters are private, so apart from deserialization this constructor is the only way to
    ''' give an instance its values; neither argument is checked.
    ''' </summary>
    Public Sub New(customerId As Integer, status As String)
        Me.CustomerId = customerId
        Me.Status = status
    End Sub

    <DataMember()> _
    Public Property CustomerId As Integer
        Get
            Return _customerId
        End Get
        Private Set(value As Integer)
            _customerId = value
        End Set
    End Property
    Private _customerId As Integer

    <DataMember()> _
    Public Property Status As String
        Get
            Return _status
        End Get
        Private Set(value As String)
            _status = value
        End Set
    End Property
    Private _status As String
End Class
