''' <summary>
''' Declares one address: text lines and locality fields, an enAddressTypes kind, numeric country,
''' region and city-state-zip ids, a read-only row id, and an IsInUsa test.
''' </summary>
Public Interface iAddress
    ReadOnly Property AddressRowID As Integer
    Property AddressLn1 As String
    Property AddressLn2 As String
    Property City As String
    Property State As String
    Property PostCode As String
    Property Country As String
    Property AddressType As enAddressTypes
    Property CountryID As Integer
    Property RegionID As Integer
    Property CityStateZipID As Integer
    Function IsInUsa() As Boolean
End Interface
