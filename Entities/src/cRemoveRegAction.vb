''' <summary>
''' Carries a registration ID, a rep ID and a modification date. Init reads them from a step node,
''' and MyElements writes them back as three elements for a cancel action to nest.
''' </summary>
Public Class cRemoveRegAction
    Inherits cOrderActionBase


    Public Sub New()

    End Sub
    Private m_RegID As Integer
    Private m_RepID As Integer
    Private m_ModDate As Date
    Public Const oaRemoveRegistration As String = "RemoveRegistration"

    Public Property RegistrationID As Integer
        Get
            Return m_RegID
        End Get
        Set(ByVal value As Integer)
            m_RegID = value
        End Set
    End Property
    Public Property RepID As Integer
        Get
            Return m_RepID
        End Get
        Set(ByVal value As Integer)
            m_RepID = value
        End Set
    End Property
    Public Property ModDate As Date
        Get
            Return m_ModDate
        End Get
        Set(ByVal value As Date)
            m_ModDate = value
        End Set
    End Property
    Public Overrides Sub Execute()
        Throw New NotImplementedException
    End Sub
    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)
        For Each node As System.Xml.XmlNode In MyNode
            ' Names are upper-cased before matching, so any casing of RegistrationID, RepID or
            ' ModDate is accepted; other elements are ignored.
            Select Case node.Name.ToUpper
                Case "REGISTRATIONID"
                    ' CInt and CDate throw on text that is not a number or a date. CDate reads
                    ' text using the current culture, so a date written under one culture may not
                    ' parse under another.
                    Me.RegistrationID = CInt(node.InnerText)
                Case "REPID"
                    Me.RepID = CInt(node.InnerText)
                Case "MODDATE"
                    Me.ModDate = CDate(node.InnerText)
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim mySB As New System.Text.StringBuilder
        Dim myWriter As New System.IO.StringWriter(mySB)
        Dim myXmlWriter As New Xml.XmlTextWriter(myWriter)
        myXmlWriter.WriteElementString("RegistrationID", Me.RegistrationID)
        myXmlWriter.WriteElementString("RepID", Me.RepID)
        ' ModDate is turned into text by Visual Basic's implicit Date-to-String conversion, and
        ' Init reads it back with CDate. The round trip works only if both use a compatible
        ' format.
        myXmlWriter.WriteElementString("ModDate", Me.ModDate)
        myXmlWriter.Close()
        myWriter.Close()

        Return mySB.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return Me.oaRemoveRegistration
        End Get
    End Property
End Class
