''' <summary>
''' Event data holding the ID of the contact to edit, required by the only constructor and
''' replaceable through ContactID.
''' </summary>
Public Class EditContactEventArgs
    Inherits EventArgs
    Private _contactID As Integer
    Public Sub New(ByVal ContactID As Integer)
        _contactID = ContactID
    End Sub
    Public Property ContactID() As Integer
        Get
            Return _contactID
        End Get
        Set(ByVal value As Integer)
            _contactID = value
        End Set
    End Property


End Class
