Imports System.Xml.Serialization

<Serializable()> _
Public Class cValidationMessage
    Private m_enSeverity As enValidationSeverity
    Private m_sLocation As String
    Private m_sInfo As String

    ''' <summary>
    ''' Arguments are ByRef, but they are only read here.
    ''' </summary>
    Public Sub New(ByRef p_Severity As enValidationSeverity, ByRef p_Source As String, ByRef p_info As String)
        m_enSeverity = p_Severity
        m_sLocation = p_Source
        m_sInfo = p_info
    End Sub

    ''' <summary>
    ''' Get the severity of the message.
    ''' </summary>
    Public ReadOnly Property Severity() As enValidationSeverity
        Get
            Return m_enSeverity
        End Get
    End Property

    ''' <summary>
    ''' Get the Source or location that created the message.
    ''' </summary>
    Public ReadOnly Property Source() As String
        Get
            Return m_sLocation
        End Get
    End Property

    ''' <summary>
    ''' Get the message itself.
    ''' </summary>
    Public Overridable ReadOnly Property Message() As String
        Get
            Return m_sInfo
        End Get
    End Property

    Public Function GetOrderMessage() As String
        ' Source and Message are inserted into the element as given.
        Return String.Format("<message type='{0}' status='{1}'>{2}</message>", Source, GetOrderMessageSeverity(), Message)
    End Function

    ''' <summary>
    ''' Error maps to "Fail" as well, so the order message shows only Fail, Pass or Warning.
    ''' </summary>
    Private Function GetOrderMessageSeverity() As String
        Dim ovalidationSeverity As enValidationSeverity = Me.Severity
        Select Case ovalidationSeverity
            Case enValidationSeverity.FatalError : Return "Fail"
            Case enValidationSeverity.Passed : Return "Pass"
            Case enValidationSeverity.ValidationWarning : Return "Warning"
            Case enValidationSeverity.ValidationError : Return "Fail"
        End Select
        ' Any other severity gives Nothing, which String.Format renders as an empty status.
        Return Nothing
    End Function

    ''' <summary>
    ''' Given an message that contains an order message xml document, you can retrieve
    ''' the message text as an innertext.  This is specifically built for messages like InErrorInsufficientFunds, since 
    ''' some client interfaces display those types of funds behind the scenes.
    ''' </summary>
    Public Function GetMessageInnerText() As String
        Dim oDoc As Xml.XmlDocument = New Xml.XmlDocument
        ' With no resolver, LoadXml does not fetch external resources named in the message.
        oDoc.XmlResolver = Nothing
        Dim sInnerXml As String = String.Empty
        ' A Nothing or empty message gives an empty string.
        If Not String.IsNullOrEmpty(Me.Message) Then
            Try
                oDoc.LoadXml(Me.Message)
                ' The "//message" path finds the first message element at any depth; well-formed
                ' XML without one gives an empty string.
                Dim oMsg As Xml.XmlNode = oDoc.SelectSingleNode("//message")
                If Not oMsg Is Nothing Then
                    sInnerXml = oMsg.InnerText
                End If
            Catch
                ' Text that is not XML is returned unchanged.
                sInnerXml = Me.Message
            End Try
        End If
        Return sInnerXml
    End Function

End Class
