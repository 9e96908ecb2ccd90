''' <summary>
''' Declares a contact record: name parts with salutation and suffix, company, email, home and work
''' phones, login name and password, customer id and YahooID.
''' </summary>
Public Interface iContactInfo
    Property Sal() As String
    Property FName() As String
    Property MI() As String
    Property LName() As String
    Property Suffix() As String
    Property Company() As String
    Property Email() As String
    Property HomePhone() As String
    Property WorkPhone() As String
    Property UserName() As String
    Property Password() As String
    Property CustomerID() As Integer
    Property YahooID() As String
End Interface
