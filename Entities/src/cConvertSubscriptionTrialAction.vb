''' <summary>
''' Represents an order step that converts a subscription trial into a paid subscription. It is made
''' of order-method, billing, stop-trial and create-subscription sub-steps plus lists of
''' billing-item and add-subscription-item sub-steps. Init builds them from child nodes keyed by
''' their type attribute. MyElements writes them back through AddSubAction in a fixed order with one
''' shared counter. Execute does nothing.
''' </summary>
Public Class cConvertSubscriptionTrialAction
    Inherits cOrderActionBase

    Public Const oaConvertSubscriptionTrial As String = "ConvertSubscriptionTrialAction"

    Private m_BillingAction As cBillingAction
    Private m_BillingActionItems As New ArrayList
    Private m_StopTrialAction As cStopTrialAction
    Private m_CreateSubscriptionAction As cCreateSubscriptionAction
    ''' <summary>
    ''' Exposed through AddSubscriptionItemActions, whose setter lets a caller replace the list;
    ''' Init appends to whichever list is current at the time.
    ''' </summary>
    Private m_AddSubscriptionitems As New ArrayList
    Private m_OrderMethodAction As cOrderMethodAction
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
    Public Property CreateSubscriptionAction() As cCreateSubscriptionAction
        Get
            Return m_CreateSubscriptionAction
        End Get
        Set(ByVal value As cCreateSubscriptionAction)
            m_CreateSubscriptionAction = value
        End Set
    End Property
    Public Property AddSubscriptionItemActions() As ArrayList
        Get
            Return m_AddSubscriptionitems
        End Get
        Set(ByVal value As ArrayList)
            m_AddSubscriptionitems = value
        End Set
    End Property
    Public ReadOnly Property BillingItems() As ArrayList
        Get
            Return Me.m_BillingActionItems
        End Get
    End Property
    Public Property OrderMethodAction() As cOrderMethodAction
        Get
            Return m_OrderMethodAction
        End Get
        Set(ByVal value As cOrderMethodAction)
            m_OrderMethodAction = value
        End Set
    End Property
    Public Overrides Sub Execute()


    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        Me.StepOrder = MyNode.Attributes("stepOrder").Value
        For Each oNode As Xml.XmlNode In MyNode
            ' A child lacking a type attribute throws here, and children of an unknown type are
            ' skipped. A repeated single sub-step replaces the earlier one, while
            ' BillingItemAction and AddSubscriptionItems children accumulate in document order.
            Select Case oNode.Attributes("type").Value
                Case "Billing"
                    Me.BillingAction = New cBillingAction
                    Me.BillingAction.Init(oNode)
                Case "StopTrial"
                    Me.StopTrialAction = New cStopTrialAction
                    Me.StopTrialAction.Init(oNode)
                Case "CreateSubscription"
                    Me.CreateSubscriptionAction = New cCreateSubscriptionAction
                    Me.CreateSubscriptionAction.Init(oNode)
                Case "AddSubscriptionItems"
                    Dim oASI As New cAddSubscriptionItemsAction
                    oASI.Init(oNode)
                    Me.AddSubscriptionItemActions.Add(oASI)
                Case "BillingItemAction"
                    Dim oAIA As New cBillingItemAction
                    oAIA.Init(oNode)
                    Me.BillingItems.Add(oAIA)
                Case "OrderMethodAction"
                    Me.OrderMethodAction = New cOrderMethodAction
                    Me.OrderMethodAction.Init(oNode)
            End Select

        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sBuilder As New Text.StringBuilder
        Dim ADX As Integer = 0
        ' Order-method goes first here, ahead of billing, unlike in the change-subscription step,
        ' and each of the first three sub-steps is written only when it is set.
        If Me.OrderMethodAction IsNot Nothing Then Me.AddSubAction(Me.OrderMethodAction, sBuilder, ADX)
        If Me.BillingAction IsNot Nothing Then Me.AddSubAction(Me.BillingAction, sBuilder, ADX)
        If Me.StopTrialAction IsNot Nothing Then Me.AddSubAction(Me.StopTrialAction, sBuilder, ADX)
        ' CreateSubscriptionAction is passed without a Nothing check, so it reaches AddSubAction
        ' even when Init found no CreateSubscription child.
        Me.AddSubAction(Me.CreateSubscriptionAction, sBuilder, ADX)
        ' Billing items follow in list order, then the add-subscription-item sub-steps; a list
        ' element of another class throws InvalidCastException on assignment.
        For X As Integer = 0 To Me.BillingItems.Count - 1
            Dim orderItem As cBillingItemAction = Me.BillingItems.Item(X)
            Me.AddSubAction(orderItem, sBuilder, ADX)
        Next

        For X As Integer = 0 To Me.AddSubscriptionItemActions.Count - 1
            Dim oASISub As cAddSubscriptionItemsAction = Me.AddSubscriptionItemActions.Item(X)
            Me.AddSubAction(oASISub, sBuilder, ADX)
        Next
        Return sBuilder.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaConvertSubscriptionTrial
        End Get
    End Property
End Class
