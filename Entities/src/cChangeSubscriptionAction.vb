' Represents an order step that changes a subscription's level. It is made of billing, refund,
' stop-subscription, create-subscription and order-method sub-steps plus lists of billing-item and
' add-subscription-item sub-steps. Init rebuilds these from child nodes keyed by their type
' attribute. MyElements writes them back through AddSubAction in a fixed order, sharing one
' counter. Execute only logs and reports success. The single sub-steps start as Nothing and exist
' only once Init or a caller sets them.
Imports System.Xml.Serialization
<Serializable()> _
Public Class cChangeSubscriptionAction
    Inherits cOrderActionBase

    'Bills for the difference in subscription level.
    'Cancels the subscription.
    'Creates a subscription for the period being selected.
    Public Const oaChangeSubscriptionAction As String = "ChangeSubscription"

    Private m_BillingAction As cBillingAction
    Private m_BillingActionItems As New ArrayList
    Private m_StopSubscriptionAction As cStopSubscriptionAction
    Private m_CreateSubscriptionAction As cCreateSubscriptionAction
    ''' <summary>
    ''' Unlike BillingItems, this list has a setter, so a caller can swap in another ArrayList; Init
    ''' and MyElements then use whichever list is current.
    ''' </summary>
    Private m_AddSubcriptionItems As New ArrayList
    Private m_RefundAction As cRefundAction
    Private m_OrderMethodAction As cOrderMethodAction

    Public Property OrderMethodAction() As cOrderMethodAction
        Get
            Return m_OrderMethodAction
        End Get
        Set(ByVal value As cOrderMethodAction)
            m_OrderMethodAction = value
        End Set
    End Property

    Public Property RefundAction() As cRefundAction
        Get
            Return m_RefundAction
        End Get
        Set(ByVal value As cRefundAction)
            m_RefundAction = value
        End Set
    End Property
    Public Property BillingAction() As cBillingAction
        Get
            Return m_BillingAction
        End Get
        Set(ByVal value As cBillingAction)
            m_BillingAction = value
        End Set
    End Property
    Public Property StopSubscriptionAction() As cStopSubscriptionAction
        Get
            Return m_StopSubscriptionAction
        End Get
        Set(ByVal value As cStopSubscriptionAction)
            m_StopSubscriptionAction = value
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

    Public Property AddSubscriptionItems() As ArrayList
        Get
            Return m_AddSubcriptionItems
        End Get
        Set(ByVal value As ArrayList)
            m_AddSubcriptionItems = value
        End Set
    End Property

    Public ReadOnly Property BillingItems() As ArrayList
        Get
            Return Me.m_BillingActionItems
        End Get
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaChangeSubscriptionAction
        End Get
    End Property

    ''' <summary>
    ''' Sub-steps are rebuilt by their type attribute; billing items and subscription items
    ''' accumulate in document order, and unknown types are skipped.
    ''' </summary>
    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        Me.StepOrder = myNode.Attributes("stepOrder").Value
        For Each oNode As Xml.XmlNode In myNode
            ' A child without a type attribute makes this line throw. A repeated Billing, Refund,
            ' StopSubscription, CreateSubscription or OrderMethodAction child replaces the earlier
            ' sub-step with a freshly built one.
            Select Case oNode.Attributes("type").Value
                Case "Billing"
                    Me.BillingAction = New cBillingAction
                    Me.BillingAction.Init(oNode)
                Case "Refund"
                    Me.RefundAction = New cRefundAction
                    Me.RefundAction.Init(oNode)
                Case "StopSubscription"
                    Me.StopSubscriptionAction = New cStopSubscriptionAction
                    Me.StopSubscriptionAction.Init(oNode)
                Case "CreateSubscription"
                    Me.CreateSubscriptionAction = New cCreateSubscriptionAction
                    Me.CreateSubscriptionAction.Init(oNode)
                Case "OrderMethodAction"
                    Me.OrderMethodAction = New cOrderMethodAction
                    Me.OrderMethodAction.Init(oNode)
                Case "BillingItemAction"
                    Dim oBIA As New cBillingItemAction
                    oBIA.Init(oNode)
                    Me.BillingItems.Add(oBIA)
                Case "AddSubscriptionItems"
                    Dim oASI As New cAddSubscriptionItemsAction
                    oASI.Init(oNode)
                    Me.AddSubscriptionItems.Add(oASI)
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sBuilder As New Text.StringBuilder()
        ' ACount is shared by every AddSubAction call below, so sub-steps are emitted in this
        ' fixed order regardless of their order in the source XML.
        Dim ACount As Integer = 0

        ' These four sub-steps are passed without a Nothing check even when Init found no matching
        ' child; only OrderMethodAction is checked before use.
        Me.AddSubAction(Me.BillingAction, sBuilder, ACount)
        Me.AddSubAction(Me.RefundAction, sBuilder, ACount)
        Me.AddSubAction(Me.StopSubscriptionAction, sBuilder, ACount)
        Me.AddSubAction(Me.CreateSubscriptionAction, sBuilder, ACount)
        If Me.OrderMethodAction IsNot Nothing Then Me.AddSubAction(Me.OrderMethodAction, sBuilder, ACount)
        ' Billing items are written in list order, then subscription items; a list element of
        ' another class throws InvalidCastException on assignment.
        For X As Integer = 0 To Me.BillingItems.Count - 1
            Dim orderItem As cBillingItemAction = Me.BillingItems.Item(X)
            Me.AddSubAction(orderItem, sBuilder, ACount)
        Next

        For ADX As Integer = 0 To Me.AddSubscriptionItems.Count - 1
            Dim myItem As cAddSubscriptionItemsAction = Me.AddSubscriptionItems.Item(ADX)
            Me.AddSubAction(myItem, sBuilder, ACount)
        Next

        Return sBuilder.ToString
    End Function

    Public Overrides Sub Execute()
        ' Only logs and sets the status; none of the sub-steps is run here.
        System.Console.WriteLine("Execute Change Subscription")
        Me.ActionSuccess = True
        Me.StatusMessage = "Change Subscription Executed."
    End Sub

End Class
