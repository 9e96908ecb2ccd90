Public Class BinaryContactTests

    ''' <summary>A contact store kept in memory.</summary>
    Private Class MemoryContacts
        Implements IBinaryContactDataService
        Public ReadOnly Saved As New Dictionary(Of Integer, Byte())
        Public Function GetBinaryContactData(ByVal BinaryContactID As Integer) As Byte() Implements IBinaryContactDataService.GetBinaryContactData
            Return If(Saved.ContainsKey(BinaryContactID), Saved(BinaryContactID), Nothing)
        End Function
        Public Sub SaveBinaryContact(ByVal CustomerID As Integer, ccbTypeID As Integer, ReferenceID As Integer, ByRef BinaryData As Byte()) Implements IBinaryContactDataService.SaveBinaryContact
            Saved(ReferenceID) = BinaryData
        End Sub
    End Class

    ' A contact's bytes are fetched by its id from the data service and saved back.
    <Fact>
    Public Sub ContactBytesComeFromAndGoToTheDataService()
        Dim store As New MemoryContacts
        store.Saved(3) = {1, 2, 3}
        Dim contact As New BinaryContact With {.ID = 3, .CustomerID = 5001, .ReferenceID = 8}
        contact.DataService = store
        Assert.Equal(New Byte() {1, 2, 3}, contact.ContactBytes)

        contact.Save()
        Assert.Equal(New Byte() {1, 2, 3}, store.Saved(8))
        Assert.Throws(Of Exception)(Sub() contact.ShowContact())
    End Sub

End Class
