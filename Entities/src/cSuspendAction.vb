' Carries the data of a subscription-suspending step: the subscription id, the suspend, modified,
' reactivation and current-expiry dates, who made the change, and a reason. Init copies matching
' child elements of the step node into properties, converting integers with CInt and dates with
' CDate. MyElements writes the seven values back under the same names. Execute prints four of the
' values to the console, then records success and a status message in inherited members.
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System
''' <summary>
''' Serializable lets the fields take part in runtime serialization, which also requires the base
''' class to carry the attribute.
''' </summary>
<Serializable()> _
Public Class cSuspendAction
    Inherits cOrderActionBase

#Region " Constants "

    Public Const oaSuspendAction As String = "Suspend"

#End Region

#Region " Private Data Members "

    Private m_SubscriptionID As Integer
    Private m_SuspendDate As Date
    Private m_ModifiedBy As Integer
    Private m_ModifiedDate As Date
    Private m_Reason As String
    Private m_ReactivationDate As Date


    ''' <summary>
    ''' Date fields start at Date.MinValue. An element missing from the input leaves its field
    ''' there, and MyElements still writes it.
    ''' </summary>
    Private m_CurrentExpireDate As Date

#End Region

#Region " Public Properites "

    Public Property SubscriptionID() As Integer
        Get
            Return m_SubscriptionID
        End Get
        Set(ByVal value As Integer)
            m_SubscriptionID = value
        End Set
    End Property


    Public Property SuspendDate() As Date
        Get
            Return m_SuspendDate
        End Get
        Set(ByVal value As Date)
            m_SuspendDate = value
        End Set
    End Property


    Public Property ModifiedBy() As Integer
        Get
            Return m_ModifiedBy
        End Get
        Set(ByVal value As Integer)
            m_ModifiedBy = value
        End Set
    End Property

    Public Property ModifiedDate() As Date
        Get
            Return m_ModifiedDate
        End Get
        Set(ByVal value As Date)
            m_ModifiedDate = value
        End Set
    End Property

    Public Property Reason() As String
        Get
            Return m_Reason
        End Get
        Set(ByVal value As String)
            m_Reason = value
        End Set
    End Property

    Public Property ReactivationDate() As Date
        Get
            Return m_ReactivationDate
        End Get
        Set(ByVal value As Date)
            m_ReactivationDate = value
        End Set
    End Property

    Public Property CurrentExpireDate() As Date
        Get
            Return m_CurrentExpireDate
        End Get
        Set(ByVal value As Date)
            m_CurrentExpireDate = value
        End Set
    End Property

#End Region

#Region " Public Methods "

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaSuspendAction
        End Get
    End Property


    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)

        ' Throws if the stepOrder attribute is absent or non-numeric.
        StepOrder = CInt(myNode.Attributes("stepOrder").Value)

        For Each node As XmlNode In myNode
            ' Element names must match exactly, including case. Children with other names are
            ' skipped, and a repeated name overwrites the earlier value.
            Select Case node.Name

                Case "SubscriptionID"

                    SubscriptionID = CInt(node.InnerText)

                Case "SuspendDate"

                    ' CDate reads the text under the current culture. It throws on text that is
                    ' not a date, which leaves later children unread.
                    SuspendDate = CDate(node.InnerText)

                Case "ModifiedBy"

                    ModifiedBy = CInt(node.InnerText)
                Case "ModifiedDate"

                    ModifiedDate = CDate(node.InnerText)
                Case "Reason"

                    Reason = node.InnerText
                Case "ReactivationDate"

                    ReactivationDate = CDate(node.InnerText)

                Case "CurrentExpireDate"

                    CurrentExpireDate = CDate(node.InnerText)

            End Select

        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sw As New StringBuilder
        Dim strWriter As New StringWriter(sw)
        Dim xmlt As XmlTextWriter = New XmlTextWriter(strWriter)

        xmlt.WriteElementString("SubscriptionID", CStr(SubscriptionID))
        ' CStr formats with the current culture. Reading the output back with Init under other
        ' regional settings can fail or swap day and month.
        xmlt.WriteElementString("SuspendDate", CStr(SuspendDate))
        xmlt.WriteElementString("ModifiedBy", CStr(ModifiedBy))
        xmlt.WriteElementString("ModifiedDate", CStr(ModifiedDate))
        xmlt.WriteElementString("Reason", Reason)
        xmlt.WriteElementString("ReactivationDate", CStr(ReactivationDate))
        xmlt.WriteElementString("CurrentExpireDate", CStr(CurrentExpireDate))
        xmlt.Close()
        strWriter.Close()
        Return sw.ToString
    End Function


    Public Overrides Sub Execute()
        System.Console.WriteLine("Execute Suspend")
        System.Console.WriteLine(SubscriptionID)
        System.Console.WriteLine(SuspendDate)
        System.Console.WriteLine(ModifiedBy)
        System.Console.WriteLine(ModifiedDate)
        System.Console.WriteLine()
        ' Set unconditionally after printing, because Execute has no failure path.
        ActionSuccess = True
        StatusMessage = "Suspend Executed."
    End Sub

#End Region

End Class
