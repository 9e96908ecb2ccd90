''' <summary>
''' Holds a customer's id, username and password as an order action. The values come either from a
''' CustomerInfo through SetCustomerInformation or from an action XML node through Init, and
''' MyElements writes them back as child elements. Init matches element names case-insensitively
''' against the same keys MyElements writes, so a node produced by MyElements reads back into the
''' same three values. Execute does no work with the data; it only marks the action successful with
''' a fixed message.
''' </summary>
Public Class CreateOptionsProCredentialsAction
    Inherits cOrderActionBase
    Public Const oaCreateOptionsProCredentals As String = "CreateOptionsProCredentials"
    Private Const CustomerIdKey As String = "CustomerId"
    Private Const UsernameKey As String = "Username"
    Private Const PasswordKey As String = "Password"
    Private _customerId As Integer
    Private _username As String
    Private _password As String

    ''' <summary>
    ''' Copies the three values at call time, so later changes to the CustomerInfo are not seen; a
    ''' Nothing customer throws on the first read.
    ''' </summary>
    Public Sub SetCustomerInformation(ByVal customer As CustomerInfo)
        _customerId = customer.CustomerID
        _username = customer.Username
        _password = customer.Password
    End Sub

    Public ReadOnly Property CustomerId() As Integer
        Get
            Return _customerId
        End Get
    End Property

    Public ReadOnly Property Username() As String
        Get
            Return _username
        End Get
    End Property

    Public ReadOnly Property Password() As String
        Get
            Return _password
        End Get
    End Property

    Public Overrides Sub Execute()
        ActionSuccess = True
        StatusMessage = "Options Pro Credentials Created"
    End Sub

    ''' <summary>
    ''' The node must carry a stepOrder attribute, whose text is converted implicitly to the step
    ''' number; non-numeric CustomerId text makes CInt throw, and unknown elements are ignored.
    ''' </summary>
    Public Overrides Sub Init(ByRef actionXmlNode As System.Xml.XmlNode)
        StepOrder = actionXmlNode.Attributes("stepOrder").Value
        For Each el As Xml.XmlNode In actionXmlNode
            Select Case el.Name.ToLower
                Case CustomerIdKey.ToLower
                    _customerId = CInt(el.InnerText)
                Case UsernameKey.ToLower
                    _username = el.InnerText
                Case PasswordKey.ToLower
                    _password = el.InnerText
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sb As New System.Text.StringBuilder
        ' The Using blocks dispose both writers before sb is read, which flushes the last element
        ' into the buffer.
        Using stringWriter As New System.IO.StringWriter(sb)
            Using xmlWriter As New Xml.XmlTextWriter(stringWriter)
                xmlWriter.WriteElementString(CustomerIdKey, CustomerId)
                xmlWriter.WriteElementString(UsernameKey, Username)
                xmlWriter.WriteElementString(PasswordKey, Password)
            End Using
        End Using
        Return sb.ToString()
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaCreateOptionsProCredentals
        End Get
    End Property
End Class
