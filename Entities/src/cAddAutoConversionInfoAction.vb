' Holds the data of an order step that records auto-conversion settings for a trial: the trial,
' the chosen option, the trial product and whether the option is forced. Init fills these from an
' XML node, and MyElements writes them back as child elements with the same names, so the two
' round-trip. Type reports the action name constant.
Imports System.IO
Imports System.Text
Imports System.Xml

Public Class cAddAutoConversionInfoAction
    Inherits cOrderActionBase

    Public Const oaAddAutoConversionInfo As String = "AddAutoConversionInfo"

    Private _trialId As Integer
    Private _autoConvertOptionId As Integer
    Private _trialProductTypeId As Integer
    Private _forceOption As Boolean = False

    Public Overrides Sub Execute()

    End Sub

    Public Property TrialID() As Integer
        Get
            Return _trialId
        End Get
        Set(ByVal value As Integer)
            _trialId = value
        End Set
    End Property

    Public Property AutoConvertOptionID() As Integer
        Get
            Return _autoConvertOptionId
        End Get
        Set(ByVal value As Integer)
            _autoConvertOptionId = value
        End Set
    End Property

    Public Property TrialProductID() As Integer
        Get
            Return _trialProductTypeId
        End Get
        Set(ByVal value As Integer)
            _trialProductTypeId = value
        End Set
    End Property

    Public Property ForceOption() As Boolean
        Get
            Return _forceOption
        End Get
        Set(ByVal value As Boolean)
            _forceOption = value
        End Set
    End Property

    ''' <summary>
    ''' The stepOrder attribute must exist and hold an integer, otherwise this fails before any
    ''' child is read; unrecognised child elements are skipped.
    ''' </summary>
    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)

        For Each myNodeTmp As XmlNode In MyNode
            Select Case myNodeTmp.Name

                Case "TrialID"
                    TrialID = CInt(myNodeTmp.InnerText)
                Case "AutoConvertOptionID"
                    AutoConvertOptionID = CInt(myNodeTmp.InnerText)
                Case "TrialProductID"
                    TrialProductID = CInt(myNodeTmp.InnerText)
                Case "ForceOption"
                    ' CBool accepts the "True"/"False" text that MyElements writes.
                    ForceOption = CBool(myNodeTmp.InnerText)
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sb As New StringBuilder
        Dim sw As New StringWriter(sb)

        ' Writes a bare fragment with no root or declaration, one element per property, in a fixed
        ' order.
        Dim nodewriter As New XmlTextWriter(sw)

        nodewriter.WriteElementString("TrialID", CStr(TrialID))
        nodewriter.WriteElementString("AutoConvertOptionID", CStr(AutoConvertOptionID))
        nodewriter.WriteElementString("TrialProductID", CStr(TrialProductID))
        nodewriter.WriteElementString("ForceOption", CStr(ForceOption))

        ' Closing the writer flushes it into the StringBuilder before the text is read.
        nodewriter.Close()
        sw.Close()
        Return sb.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaAddAutoConversionInfo
        End Get
    End Property
End Class
