' Represents one stored binary contact for a customer and loads its bytes on demand. The data
' service supplied through the write-only DataService property fetches bytes by ID and saves them,
' and the Viewer property supplies the object that displays them. Both must be set before
' ShowContact is called, and any read of an empty ContactBytes, including the one inside Save,
' calls the data service.
Imports System

Public Class BinaryContact
    Implements IBinaryContact

    Private _CustomerID As Integer
    Private _ID As Integer
    Private _TypeID As Integer
    Private _ReferenceTableName As String
    Private _ReferenceID As Integer
    Private _DateContact As Date
    Private _ContactBytes As Byte()

    Private _DataService As IBinaryContactDataService
    Private _Viewer As IBinaryContactViewer

    Public Property CustomerID() As Integer Implements IBinaryContact.CustomerID
        Get
            Return _CustomerID
        End Get
        Set(ByVal value As Integer)
            _CustomerID = value
        End Set
    End Property

    Public Property ID() As Integer Implements IBinaryContact.ID
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            _ID = value
        End Set
    End Property

    Public Property TypeID() As Integer Implements IBinaryContact.TypeID
        Get
            Return _TypeID
        End Get
        Set(ByVal value As Integer)
            _TypeID = value
        End Set
    End Property

    Public Property ReferenceTableName() As String Implements IBinaryContact.ReferenceTableName
        Get
            Return _ReferenceTableName
        End Get
        Set(ByVal value As String)
            _ReferenceTableName = value
        End Set
    End Property

    ''' <summary>
    ''' Exposed as Object but stored as Integer: the setter converts with CInt, so numeric strings
    ''' are accepted, Nothing becomes 0 and non-numeric values throw InvalidCastException.
    ''' </summary>
    Public Property ReferenceID As Object Implements IBinaryContact.ReferenceID
        Get
            Return _ReferenceID
        End Get
        Set(ByVal value As Object)
            _ReferenceID = CInt(value)
        End Set
    End Property

    Public Property DateContact() As Date Implements IBinaryContact.DateContact
        Get
            Return _DateContact
        End Get
        Set(ByVal value As Date)
            _DateContact = value
        End Set
    End Property

    Public Property ContactBytes() As Byte() Implements IBinaryContact.ContactBytes
        Get
            ' An empty array is treated the same as Nothing, so if the data service returns an
            ' empty result, every later read fetches again.
            If _ContactBytes Is Nothing OrElse _ContactBytes.Length = 0 Then
                GetContactData()
            End If
            Return _ContactBytes
        End Get
        Set(ByVal value As Byte())
            _ContactBytes = value
        End Set
    End Property

    Private Sub ensurePartsExist()
        If (_Viewer Is Nothing) Then Throw New Exception("Required Viewer has not been created or provided.")
        If (_DataService Is Nothing) Then Throw New Exception("Required DataService has not been created or provided.")
    End Sub

    Public WriteOnly Property DataService() As IBinaryContactDataService Implements IBinaryContact.DataService
        Set(ByVal value As IBinaryContactDataService)
            _DataService = value
        End Set
    End Property

    Public WriteOnly Property Viewer() As IBinaryContactViewer Implements IBinaryContact.Viewer
        Set(ByVal value As IBinaryContactViewer)
            _Viewer = value
        End Set
    End Property

    Public Sub ShowContact() Implements IBinaryContact.ShowContact
        Call ensurePartsExist()
        ' Reading ContactBytes already fetches when the bytes are empty, so this branch only calls
        ' GetContactData when that first fetch also came back empty.
        If ContactBytes Is Nothing OrElse ContactBytes.Length = 0 Then
            GetContactData()
        End If
        _Viewer.ShowBinaryContactData(Me)
    End Sub

    Public Sub GetContactData() Implements IBinaryContact.GetContactData
        ' Assigns through the property setter, which does no lazy check, so when the getter calls
        ' this method it does not recurse.
        ContactBytes = _DataService.GetBinaryContactData(ID)
    End Sub

    Public Sub Save() Implements IBinaryContact.Save
        ' ID and ReferenceTableName are not passed to the data service, and ReferenceID is
        ' converted back to Integer.
        _DataService.SaveBinaryContact(CustomerID, TypeID, CInt(ReferenceID), Me.ContactBytes)
    End Sub


End Class
