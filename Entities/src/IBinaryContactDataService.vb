''' <summary>
''' Fetches contact bytes by ID and saves bytes for a customer, type and reference.
''' </summary>
Public Interface IBinaryContactDataService
    Function GetBinaryContactData(ByVal BinaryContactID As Integer) As Byte()
    Sub SaveBinaryContact(ByVal CustomerID As Integer, ccbTypeID As Integer, ReferenceID As Integer, ByRef BinaryData As Byte())
End Interface
