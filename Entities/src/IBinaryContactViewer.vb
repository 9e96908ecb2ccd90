''' <summary>
''' Displays a BinaryContact, which is passed by reference.
''' </summary>
Public Interface IBinaryContactViewer
    Sub ShowBinaryContactData(ByRef Contact As BinaryContact)
End Interface
