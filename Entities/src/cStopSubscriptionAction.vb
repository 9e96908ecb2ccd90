' Carries the data of a subscription-cancelling step: identifiers, a cancel date and two reason
' strings. Init fills the fields from named child elements of the step node, MyElements writes the
' same six elements back, and Type reports the action name. Execute prints the change type and
' cancel date to the console. It then records success and a status message in the inherited
' ActionSuccess and StatusMessage members.
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System
''' <summary>
''' Serializable lets the fields take part in runtime serialization. That also requires every base
''' class in the chain to carry the same attribute.
''' </summary>
<Serializable()> _
Public Class cStopSubscriptionAction
    Inherits cOrderActionBase

#Region " Constants "

    Public Const oaStopSubscription As String = "StopSubscription"

#End Region

#Region " Private Data Members "

    Private m_SubChangeTypeID As Integer
    ''' <summary>
    ''' A date that Init never sets stays at Date.MinValue, and MyElements still writes that value
    ''' out.
    ''' </summary>
    Private m_CancelDate As Date
    Private m_SubscriptionID As Integer
    Private m_ModifiedBy As Integer
    Private m_Reason As String
    Private m_Selectedreason As String
#End Region

#Region " Public Properites "

    Public Property SubChangeTypeID() As Integer
        Get
            Return m_SubChangeTypeID
        End Get
        Set(ByVal value As Integer)
            m_SubChangeTypeID = value
        End Set
    End Property


    Public Property CancelDate() As Date
        Get
            Return m_CancelDate
        End Get
        Set(ByVal value As Date)
            m_CancelDate = value
        End Set
    End Property

    Public Property SelectedReason() As String
        Get
            Return m_Selectedreason
        End Get
        Set(ByVal value As String)
            m_Selectedreason = value
        End Set
    End Property

    Public Property SubscriptionID() As Integer
        Get
            Return m_SubscriptionID
        End Get
        Set(ByVal value As Integer)
            m_SubscriptionID = value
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

    Public Property Reason() As String
        Get
            Return m_Reason
        End Get
        Set(ByVal value As String)
            m_Reason = value
        End Set
    End Property

#End Region

#Region " Public Methods "

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaStopSubscription
        End Get
    End Property


    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        StepOrder = CInt(myNode.Attributes("stepOrder").Value)

        For Each node As XmlNode In myNode
            ' Names must match exactly, including case. Unknown children are skipped, and a
            ' repeated element overwrites the earlier value.
            Select Case node.Name

                Case "SubChangeTypeID"

                    SubChangeTypeID = CInt(node.InnerText)

                Case "CancelDate"

                    ' CDate parses using the current culture, so the same text can yield a
                    ' different day and month on machines with different regional settings.
                    ' Non-date text throws.
                    CancelDate = CDate(node.InnerText)

                Case "SubscriptionID"

                    SubscriptionID = CInt(node.InnerText)

                Case "ModifiedBy"

                    ModifiedBy = CInt(node.InnerText)
                Case "Reason"

                    Reason = node.InnerText

                Case "SelectedReason"

                    SelectedReason = node.InnerText

            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sw As New StringBuilder
        Dim strWriter As New StringWriter(sw)
        Dim xmlt As XmlTextWriter = New XmlTextWriter(strWriter)

        xmlt.WriteElementString("SubChangeTypeID", CStr(SubChangeTypeID))
        ' CStr formats the date with the current culture, which is the culture CDate uses in Init.
        ' A round trip holds only when both run under the same settings.
        xmlt.WriteElementString("CancelDate", CStr(CancelDate))
        xmlt.WriteElementString("SubscriptionID", CStr(SubscriptionID))
        xmlt.WriteElementString("ModifiedBy", CStr(ModifiedBy))
        xmlt.WriteElementString("Reason", Reason)
        xmlt.WriteElementString("SelectedReason", SelectedReason)
        xmlt.Close()
        strWriter.Close()
        Return sw.ToString
    End Function

    Public Overrides Sub Execute()
        System.Console.WriteLine("Execute Stop Subscription")
        System.Console.WriteLine(SubChangeTypeID)
        System.Console.WriteLine(CancelDate)
        System.Console.WriteLine()
        ' Success is recorded without any check of the field values.
        ActionSuccess = True
        StatusMessage = "Stop Subscription Executed."
    End Sub

#End Region

End Class
