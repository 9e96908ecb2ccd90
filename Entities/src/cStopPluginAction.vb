' Holds the identifiers and free-text reason for a step that stops a plugin, and round-trips them
' through XML child elements. Init reads stepOrder and four named elements, and MyElements writes
' the same four, so the output of one feeds the other. cSwapPluginAction builds one of these from
' a child node whose type attribute is StopPluginAction, and hands that node to this Init.
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System

Public Class cStopPluginAction
    Inherits cOrderActionBase

    Public Const oaStopPlugin As String = "StopPluginAction"

    Private m_PluginInfoID As Integer
    Private m_PluginChangeTypeID As Integer
    Private m_ModifiedBy As Integer
    Private m_Reason As String

    Public Property PluginInfoID() As Integer
        Get
            Return m_PluginInfoID
        End Get
        Set(ByVal value As Integer)
            m_PluginInfoID = value
        End Set
    End Property

    Public Property PluginChangeTypeID() As Integer
        Get
            Return m_PluginChangeTypeID
        End Get
        Set(ByVal value As Integer)
            m_PluginChangeTypeID = value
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


    Public Overrides Sub Execute()

    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        ' Throws if the stepOrder attribute is missing or not numeric, before any child is
        ' examined.
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)
        For Each node As XmlNode In MyNode
            ' The match is case-sensitive, so an element named "reason" would be skipped and
            ' Reason left unchanged. A repeated element keeps the last value.
            Select Case node.Name
                Case "PluginInfoID"

                    PluginInfoID = CInt(node.InnerText)
                Case "PluginChangeTypeID"

                    PluginChangeTypeID = CInt(node.InnerText)

                Case "ModifiedBy"

                    ModifiedBy = CInt(node.InnerText)
                Case "Reason"

                    Reason = node.InnerText
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sw As New StringBuilder
        Dim strWriter As New StringWriter(sw)
        Dim xmlt As XmlTextWriter = New XmlTextWriter(strWriter)

        xmlt.WriteElementString("PluginInfoID", CStr(PluginInfoID))
        xmlt.WriteElementString("PluginChangeTypeID", CStr(PluginChangeTypeID))
        xmlt.WriteElementString("ModifiedBy", CStr(ModifiedBy))
        ' Integers are written with CStr so that CInt in Init can parse them back. Reason is
        ' written as text with markup characters escaped, and InnerText undoes that on read.
        xmlt.WriteElementString("Reason", Reason)
        xmlt.Close()
        strWriter.Close()
        Return sw.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaStopPlugin
        End Get
    End Property
End Class
