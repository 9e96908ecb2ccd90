''' <summary>
''' Groups the steps of cancelling an event registration: removing the registration, a refund and
''' any number of billing items. Init routes each child node by its type attribute to the matching
''' sub-action. MyElements writes them back in a fixed order, numbered 1, 2, and then 3 upward.
''' </summary>
Public Class cCancelEventRegAction
    Inherits cOrderActionBase
    Public Const oaCancelEventRegAction As String = "CancelEventRegistration"
    ''' <summary>
    ''' Both sub-actions exist from construction, so Init can fill them in place. A setter can
    ''' replace either one or set it to Nothing, and MyElements then leaves it out.
    ''' </summary>
    Private m_refund As cRefundAction = New cRefundAction
    Private m_RemoveRegAction As cRemoveRegAction = New cRemoveRegAction
    Private m_BillingItems As ArrayList = New ArrayList
    Public Property RefundAction As cRefundAction
        Get
            Return m_refund
        End Get
        Set(ByVal value As cRefundAction)
            m_refund = value
        End Set
    End Property
    Public Property RemoveRegistration As cRemoveRegAction
        Get
            Return m_RemoveRegAction
        End Get
        Set(ByVal value As cRemoveRegAction)
            m_RemoveRegAction = value
        End Set
    End Property
    Public ReadOnly Property BillingItems As ArrayList
        Get
            Return m_BillingItems
        End Get
        
    End Property
    Public Overrides Sub Execute()
        Throw New NotImplementedException
    End Sub
    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        Dim NL As System.Xml.XmlNodeList = MyNode.ChildNodes
        For Each node As System.Xml.XmlNode In NL
            ' Each child needs a type attribute, or the lookup throws. Unknown types are ignored,
            ' and a repeated Refund or RemoveRegistration child is loaded again into the same
            ' instance.
            Select Case node.Attributes("type").Value
                Case "Refund"
                    Me.RefundAction.Init(node)
                Case "RemoveRegistration"
                    Me.RemoveRegistration.Init(node)
                Case "BillingItemAction"
                    ' Each billing-item child gets its own new instance, kept in document order.
                    Dim BillingItemA As cBillingItemAction = New cBillingItemAction
                    BillingItemA.Init(node)
                    Me.BillingItems.Add(BillingItemA)
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder
        If (Not Me.RemoveRegistration Is Nothing) Then
            ' The shared template is filled with the sub-action's type, its step number and its
            ' element text.
            sb.AppendLine(String.Format(Me.m_baseSubActionXML, Me.RemoveRegistration.Type, 1, Me.RemoveRegistration.MyElements))
        End If
        If (Not Me.RefundAction Is Nothing) Then
            sb.AppendLine(String.Format(Me.m_baseSubActionXML, Me.RefundAction.Type, 2, Me.RefundAction.MyElements))
        End If
        Dim basicBillingItem As cBillingItemAction
        ' Billing items are numbered after the two fixed steps, so two items get 3 and 4. The
        ' numbers stay the same even when a fixed step was left out.
        For i = 0 To Me.BillingItems.Count - 1
            basicBillingItem = CType(Me.BillingItems(i), cBillingItemAction)
            Me.AddSubAction(basicBillingItem, sb, 3 + i)
        Next
        Return sb.ToString
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return Me.oaCancelEventRegAction
        End Get
    End Property
End Class
