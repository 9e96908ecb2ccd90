' Renews a subscription as a composite order action made of an extend-subscription step, an
' optional billing action, a list of billing items and an optional order-method action. Init
' rebuilds these from child nodes by their type attribute, and MyElements writes them back through
' AddSubAction in a fixed order with one shared counter. Execute runs only the extend step.
' GetBillingAction exposes the billing part to callers of the base type.
Option Strict On 

Imports System.Text
Imports System.Xml

<Serializable()> Public Class cRenewSubscriptionAction
    Inherits Entities.cOrderActionBase
    Public Const oaRenewSubscription As String = "RenewSubscription"
    Private m_BillingAction As cBillingAction
    ''' <summary>
    ''' Created with the object, so Init and Execute can use it without a check unless the setter
    ''' replaces it with Nothing.
    ''' </summary>
    Private m_ExtendSubscriptionAction As New cExtendSubscriptionAction
    Private m_BillingActionItems As New System.Collections.ArrayList
    Private m_OrderMethodAction As cOrderMethodAction

    Public Property BillingAction() As Entities.cBillingAction
        Get
            Return m_BillingAction
        End Get
        Set(ByVal value As Entities.cBillingAction)
            m_BillingAction = value
        End Set
    End Property

    ReadOnly Property BillingItems() As System.Collections.ArrayList
        Get
            Return m_BillingActionItems
        End Get
    End Property

    Public Property ExtendSubscriptionAction() As Entities.cExtendSubscriptionAction
        Get
            Return m_ExtendSubscriptionAction
        End Get
        Set(ByVal value As Entities.cExtendSubscriptionAction)
            m_ExtendSubscriptionAction = value
        End Set
    End Property

    Public Property OrderMethodAction() As cOrderMethodAction
        Get
            Return Me.m_OrderMethodAction
        End Get
        Set(ByVal value As cOrderMethodAction)
            Me.m_OrderMethodAction = value
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaRenewSubscription
        End Get
    End Property

    Public Overrides Function GetBillingAction() As cBillingAction
        Return Me.BillingAction
    End Function

    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        ''to set the parent node stepOrder attribute
        Me.StepOrder = CInt(myNode.Attributes("stepOrder").Value)

        Dim subActions As System.Xml.XmlNodeList = myNode.ChildNodes
        ''to set the child nodes
        For Each node As Xml.XmlNode In subActions
            ' Every child must have a type attribute; unknown types are skipped.
            Select Case node.Attributes("type").Value
                Case "ExtendSubscription"
                    Me.ExtendSubscriptionAction.Init(node)
                Case "Billing"
                    ' Billing and OrderMethodAction nodes reuse an existing instance, so a
                    ' repeated node re-runs Init on the same object instead of replacing it;
                    ' ExtendSubscription works the same way on the object built at construction.
                    If (Me.BillingAction Is Nothing) Then
                        Me.BillingAction = New cBillingAction
                    End If
                    Me.BillingAction.Init(node)
                Case "BillingItemAction"
                    Dim billingItem As New cBillingItemAction
                    billingItem.Init(node)
                    ' Billing items accumulate in node order; for example, three BillingItemAction
                    ' nodes give a BillingItems.Count of 3.
                    Me.BillingItems.Add(billingItem)
                Case "OrderMethodAction"
                    If Me.OrderMethodAction Is Nothing Then
                        Me.OrderMethodAction = New cOrderMethodAction
                    End If
                    Me.OrderMethodAction.Init(node)
            End Select
        Next

    End Sub

    Public Overrides Function MyElements() As String
        Dim myXMLData As New StringBuilder

        Dim x As Integer = 0

        Me.AddSubAction(Me.ExtendSubscriptionAction, myXMLData, x)

        ''To write the Billing Record
        If Not Me.BillingAction Is Nothing Then
            Me.AddSubAction(Me.BillingAction, myXMLData, x)
        End If

        ''to write the billingitems
        For i As Integer = 0 To Me.BillingItems.Count - 1
            Dim ba As cBillingItemAction = CType(Me.BillingItems(i), cBillingItemAction)
            Me.AddSubAction(ba, myXMLData, x)
        Next

        Me.AddSubAction(Me.OrderMethodAction, myXMLData, x)

        Return myXMLData.ToString
    End Function

    ''' <summary>
    ''' Only the extend step is run here; the billing parts are held but not executed by this
    ''' method.
    ''' </summary>
    Public Overrides Sub Execute()
        System.Console.WriteLine("Execute Renew Subscription Action")
        Me.ExtendSubscriptionAction.Execute()

        Me.ActionSuccess = True
        Me.StatusMessage = "Renew Subscription Executed."
    End Sub

End Class
