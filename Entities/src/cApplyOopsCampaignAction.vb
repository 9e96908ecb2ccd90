''' <summary>
''' Bundles two sub-actions, a trial extension and an auto-conversion info action, as one step of an
''' order. Init builds each sub-action from a child node, chosen by that node's type attribute.
''' MyElements hands each sub-action to the inherited AddSubAction, together with one shared builder
''' and count.
''' </summary>
Public Class cApplyOopsCampaignAction
    Inherits cOrderActionBase

    Private m_ExtendAction As New cExtendTrialAction
    Private m_AddTilForbidChoice As New cAddAutoConversionInfoAction
    Public Const oaApplyOopsCampaign As String = "ApplyOopsCampaignAction"

    Public ReadOnly Property ExtendAction() As cExtendTrialAction
        Get
            Return Me.m_ExtendAction
        End Get
    End Property
    Public ReadOnly Property AddTilForbidChoiceAction() As cAddAutoConversionInfoAction
        Get
            Return Me.m_AddTilForbidChoice
        End Get
    End Property

    Public Overrides Sub Execute()
    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        Me.StepOrder = MyNode.Attributes("stepOrder").Value
        For Each thisNode As Xml.XmlNode In MyNode
            ' Every child must be an element with a type attribute, or this lookup throws. A
            ' matching child replaces the default instance, so a repeated type keeps the last one
            ' and a missing type keeps an empty one.
            Select Case thisNode.Attributes("type").Value
                Case "ExtendTrial"
                    Me.m_ExtendAction = New cExtendTrialAction
                    Me.m_ExtendAction.Init(thisNode)
                Case "AddAutoConversionInfo"
                    Me.m_AddTilForbidChoice = New cAddAutoConversionInfoAction
                    Me.m_AddTilForbidChoice.Init(thisNode)
            End Select
        Next
    End Sub


    Public Overrides Function MyElements() As String
        Dim sb As New Text.StringBuilder
        Dim count As Integer = 0
        If Not ExtendAction Is Nothing Then AddSubAction(ExtendAction, sb, count)
        If Not AddTilForbidChoiceAction Is Nothing Then AddSubAction(AddTilForbidChoiceAction, sb, count)
        Return sb.ToString
    End Function
    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaApplyOopsCampaign
        End Get
    End Property
End Class
