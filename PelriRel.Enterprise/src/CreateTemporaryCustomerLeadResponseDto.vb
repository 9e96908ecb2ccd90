' Carries the outcome of a temporary customer lead creation request across a data contract
' boundary: whether an email match was found, whether a username match was found, and the id of
' the lead. All three values are fixed by the constructor, because every setter is private.
Imports System.Runtime.Serialization

<DataContract()>
Public Class CreateTemporaryCustomerLeadResponseDto
    Private _isEmailMatchFound As Boolean
    Private _isUsernameMatchFound As Boolean
    ''' <summary>
    ''' Nullable, so the response can carry no id at all; Nothing is distinct from every integer,
    ''' including 0.
    ''' </summary>
    Private _temporaryCustomerLeadId As Integer?

    Public Sub New(ByVal isEmailMatchFound As Boolean, ByVal isUsernameMatchFound As Boolean, ByVal temporaryCustomerLeadId As Integer?)
        Me.IsEmailMatchFound = isEmailMatchFound
        Me.IsUsernameMatchFound = isUsernameMatchFound
        Me.TemporaryCustomerLeadId = temporaryCustomerLeadId
    End Sub

    <DataMember()>
    Public Property IsEmailMatchFound As Boolean
        Get
            Return _isEmailMatchFound
        End Get
        Private Set(ByVal value As Boolean)
            _isEmailMatchFound = value
        End Set
    End Property
    <DataMember()>
    Public Property IsUsernameMatchFound As Boolean
        Get
            Return _isUsernameMatchFound
        End Get
        Private Set(ByVal value As Boolean)
            _isUsernameMatchFound = value
        End Set
    End Property
    <DataMember()>
    Public Property TemporaryCustomerLeadId As Integer?
        Get
            Return _temporaryCustomerLeadId
        End Get
        Private Set(ByVal value As Integer?)
            _temporaryCustomerLeadId = value
        End Set
    End Property
End Class
