' Groups the steps for cancelling a subscription: stopping it, a refund, billing items and a
' selected reason. Init loads typed child nodes into sub-actions and a SelectedReason element into
' text. MyElements writes the stop step as 1, the refund as 2, the billing items from 3 and then
' the reason. Execute runs only the stop step and then records success.
Imports System.Xml

<Serializable()>
Public Class cCancelSubscriptionAction
    Inherits cOrderActionBase

    Public Const oaCancelSubscription As String = "CancelSubscription"
    ''' <summary>
    ''' Both sub-actions exist from construction, so Init fills them in place and MyElements can
    ''' read their members directly.
    ''' </summary>
    Private m_Refund As cRefundAction = New cRefundAction
    Private m_StopSubscriptionAction As cStopSubscriptionAction = New cStopSubscriptionAction
    Private m_BillingItems As ArrayList = New ArrayList
    Private m_SelectedReason As String

    Public Property SelectedReason As String
        Get
            Return m_SelectedReason
        End Get
        Set(ByVal value As String)
            m_SelectedReason = value
        End Set
    End Property
    Public Property RefundAction As cRefundAction
        Get
            Return m_Refund
        End Get
        Set(ByVal value As cRefundAction)
            m_Refund = value
        End Set
    End Property
    Public Property StopSubscriptionAction As cStopSubscriptionAction
        Get
            Return m_StopSubscriptionAction
        End Get
        Set(ByVal value As cStopSubscriptionAction)
            m_StopSubscriptionAction = value
        End Set
    End Property
    Public ReadOnly Property BillingItems As ArrayList
        Get
            Return m_BillingItems
        End Get
      
    End Property
    Public Overrides ReadOnly Property Type() As String
        Get
            Return Me.oaCancelSubscription
        End Get
    End Property
    ''' <summary>
    ''' Returns the same instance as the RefundAction property.
    ''' </summary>
    Public Function GetRefundAction() As cRefundAction
        Return Me.RefundAction
    End Function
    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        StepOrder = CInt(myNode.Attributes("stepOrder").Value)
        Dim NL As XmlNodeList = myNode.ChildNodes
        For Each node As XmlNode In NL
            ' Children with no attributes, or no type attribute, are skipped here instead of
            ' throwing. This lets plain elements such as SelectedReason sit among the typed steps.
            If node.Attributes.Count > 0 Then
                Dim typeA As XmlAttribute = node.Attributes("type")
                If Not typeA Is Nothing Then
                    Select Case node.Attributes("type").Value
                        Case "StopSubscription"
                            Me.StopSubscriptionAction.Init(node)
                        Case "Refund"
                            Me.RefundAction.Init(node)
                        Case "BillingItemAction"
                            Dim BillingItemA As cBillingItemAction = New cBillingItemAction
                            BillingItemA.Init(node)
                            Me.BillingItems.Add(BillingItemA)

                    End Select
                End If
            End If
            ' This check runs for every child, typed or not, and uses the exact element name. A
            ' later SelectedReason element overwrites an earlier one.
            Select Case node.Name
                Case "SelectedReason"
                    Me.SelectedReason = node.InnerText


            End Select

        Next
    End Sub


    Public Overrides Function MyElements() As String
        Dim sb As New System.Text.StringBuilder
        ' There is no Nothing check here, so both properties must hold instances. Append adds no
        ' line breaks between sub-actions.
        sb.Append(String.Format(Me.m_baseSubActionXML, Me.StopSubscriptionAction.Type, 1, Me.StopSubscriptionAction.MyElements))
        sb.Append(String.Format(Me.m_baseSubActionXML, Me.RefundAction.Type, 2, Me.RefundAction.MyElements))
        Dim basicBillingItem As cBillingItemAction
        For i = 0 To Me.BillingItems.Count - 1
            basicBillingItem = CType(Me.BillingItems(i), cBillingItemAction)
            Me.AddSubAction(basicBillingItem, sb, 3 + i)
        Next
        ' Escape replaces XML special characters in the reason. A reason never set gives Nothing,
        ' which String.Format writes as an empty element.
        sb.Append(String.Format("<SelectedReason>{0}</SelectedReason>", System.Security.SecurityElement.Escape(Me.SelectedReason)))
        Return sb.ToString
    End Function

    Public Overrides Sub Execute()
        Console.WriteLine("Execute Cancel Subscription")
        ' Only the stop step runs here; the refund and billing items are not executed. If it
        ' throws, ActionSuccess and StatusMessage stay unchanged.
        Me.StopSubscriptionAction.Execute()
        Me.ActionSuccess = True
        Me.StatusMessage = "Cancel Subscription Executed."
    End Sub

End Class
