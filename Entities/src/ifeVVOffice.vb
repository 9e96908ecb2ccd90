''' <summary>
''' Describes a sender office: location id, company name, phone and address fields, account and
''' meter numbers, with Streets as a read-only array. Zip and PostalCode, Statecode and
''' StateOrProvinceCode, and Phone and PhoneNumber are separate properties.
''' </summary>
Public Interface ifeVVOffice
    Property LocationID() As Integer
    Property SenderCompanyName() As String
    Property Phone() As String
    Property Street() As String
    Property Suite() As String
    ReadOnly Property Streets() As String()

    Property City() As String
    Property Statecode() As String
    Property Zip() As String
    Property CountryCode() As String
    Property AcctNum() As String
    Property MeterNum() As String
    Property PhoneNumber() As String
    Property StateOrProvinceCode() As String
    Property PostalCode() As String
End Interface
