''' <summary>
''' Represents an order step that converts a plugin trial into a paid plugin, combining a billing
''' sub-step, a stop-trial sub-step, an add-plugin sub-step and a list of billing-item sub-steps.
''' Init builds them from child nodes by their type attribute. MyElements writes them back through
''' AddSubAction with one shared counter. Execute does nothing.
''' </summary>
Public Class cConvertPluginTrialAction
    Inherits cOrderActionBase
    Public Const oaConvertPluginTrialAction As String = "ConvertPluginTrialAction"
    Private m_BillingAction As cBillingAction
    Private m_BillingActionItems As New ArrayList
    Private m_StopTrialAction As cStopTrialAction
    ''' <summary>
    ''' All three single sub-steps are Nothing until Init sees a child of the matching type or a
    ''' caller assigns one.
    ''' </summary>
    Private m_AddPuginAction As cAddPluginAction

    Public Property BillingAction() As cBillingAction
        Get
            Return m_BillingAction
        End Get
        Set(ByVal value As cBillingAction)
            m_BillingAction = value
        End Set
    End Property
    Public Property StopTrialAction() As cStopTrialAction
        Get
            Return m_StopTrialAction
        End Get
        Set(ByVal value As cStopTrialAction)
            m_StopTrialAction = value
        End Set
    End Property
    Public Property AddPluginAction() As cAddPluginAction
        Get
            Return m_AddPuginAction
        End Get
        Set(ByVal value As cAddPluginAction)
            m_AddPuginAction = value
        End Set
    End Property
    Public ReadOnly Property BillingItems() As ArrayList
        Get
            Return Me.m_BillingActionItems
        End Get
    End Property
    Public Overrides Sub Execute()
        'Do all of this in the queuing and authorization process.
        'Us the information herein to do the final charge.
    End Sub

    ''' <summary>
    ''' Sub-steps are rebuilt by their type attribute; billing items accumulate in document order,
    ''' and unknown types are skipped.
    ''' </summary>
    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        Me.StepOrder = MyNode.Attributes("stepOrder").Value
        For Each oNode As Xml.XmlNode In MyNode
            ' A child lacking a type attribute throws here; a repeated Billing, StopTrial or
            ' AddPlugin child replaces the earlier sub-step with a new one.
            Select Case oNode.Attributes("type").Value
                Case "Billing"
                    Me.BillingAction = New cBillingAction
                    Me.BillingAction.Init(oNode)
                Case "StopTrial"
                    Me.StopTrialAction = New cStopTrialAction
                    Me.StopTrialAction.Init(oNode)
                Case "AddPlugin"
                    Me.AddPluginAction = New cAddPluginAction
                    Me.AddPluginAction.Init(oNode)
                Case "BillingItemAction"
                    Dim oBIA As New cBillingItemAction
                    oBIA.Init(oNode)
                    Me.BillingItems.Add(oBIA)
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sBuilder As New Text.StringBuilder
        Dim ACount As Integer = 0
        ' The three single sub-steps go out in this fixed order, ahead of the billing items, and
        ' are passed without a Nothing check.
        Me.AddSubAction(Me.BillingAction, sBuilder, ACount)
        Me.AddSubAction(Me.StopTrialAction, sBuilder, ACount)
        Me.AddSubAction(Me.AddPluginAction, sBuilder, ACount)
        For X As Integer = 0 To Me.BillingItems.Count - 1
            ' Billing items keep their list order and use the same counter as the sub-steps above;
            ' an element of another class throws InvalidCastException on assignment.
            Dim myItem As cBillingItemAction = Me.BillingItems.Item(X)
            Me.AddSubAction(myItem, sBuilder, ACount)
        Next
        Return sBuilder.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaConvertPluginTrialAction
        End Get
    End Property
End Class
