''' <summary>
''' Describes a contact record holding raw bytes and identifying fields; its data service and viewer
''' are write-only, so they can be assigned but not read back.
''' </summary>
Public Interface IBinaryContact

    Property CustomerID As Integer
    Property ID As Integer
    Property TypeID As Integer
    Property ReferenceTableName As String
    Property ReferenceID() As Object
    Property DateContact As Date
    Property ContactBytes() As Byte()

    WriteOnly Property DataService As IBinaryContactDataService
    WriteOnly Property Viewer As IBinaryContactViewer

    Sub ShowContact()
    Sub GetContactData()
    Sub Save()

End Interface
