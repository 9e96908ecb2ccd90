''' <summary>
''' Groups the steps for cancelling a plugin: a refund, a stop step and any billing items. Init
''' sends each child node to a sub-action by its type attribute. MyElements writes the refund as
''' step 1, the stop step as 2 and the billing items from 3.
''' </summary>
Public Class cCancelPluginAction
    Inherits cOrderActionBase
    Public Const oaCancelPluginAction As String = "CancelPluginAction"
    ''' <summary>
    ''' Stays Nothing until first read; the getter then creates it, so the property never returns
    ''' Nothing, even after it was set to Nothing.
    ''' </summary>
    Private m_StopPluginAction As cStopPluginAction
    Public Property StopPluginAction() As cStopPluginAction
        Get
            If m_StopPluginAction Is Nothing Then
                m_StopPluginAction = New cStopPluginAction
            End If
            Return m_StopPluginAction
        End Get
        Set(ByVal value As cStopPluginAction)
            m_StopPluginAction = value
        End Set
    End Property
    Private m_RefundAction As cRefundAction
    ''' <summary>
    ''' Created on first read like StopPluginAction, so Init can call RefundAction.Init without a
    ''' null check.
    ''' </summary>
    Public Property RefundAction() As cRefundAction
        Get
            If m_RefundAction Is Nothing Then
                m_RefundAction = New cRefundAction
            End If
            Return m_RefundAction
        End Get
        Set(ByVal value As cRefundAction)
            m_RefundAction = value
        End Set
    End Property

    Private m_BillingItems As ArrayList = New ArrayList
    Public ReadOnly Property BillingItems As ArrayList
        Get
            Return m_BillingItems
        End Get
      
    End Property
    Public Overrides Sub Execute()
    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        ' The stepOrder attribute is required; if it is missing, .Value throws on Nothing.
        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)
        Dim NL As System.Xml.XmlNodeList = MyNode.ChildNodes
        For Each node As System.Xml.XmlNode In NL
            ' Every child needs a type attribute, or the lookup throws. The stop step is matched
            ' by the literal "StopPluginTrialAction" or by the type it is written under.
            Select Case node.Attributes("type").Value
                Case "Refund"
                    Me.RefundAction.Init(node)
                Case "StopPluginTrialAction", cStopPluginAction.oaStopPlugin
                    Me.StopPluginAction.Init(node)
                Case "BillingItemAction"
                    ' Each billing-item child becomes a new item, appended in document order.
                    Dim BillingItemA As cBillingItemAction = New cBillingItemAction
                    BillingItemA.Init(node)
                    Me.BillingItems.Add(BillingItemA)
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder

        ' Because the getters create missing instances, both checks always pass. Both fixed steps
        ' are always written, even when Init found no matching child.
        If (Not Me.RefundAction Is Nothing) Then
            sb.AppendLine(String.Format(Me.m_baseSubActionXML, Me.RefundAction.Type, 1, Me.RefundAction.MyElements))
        End If
        If (Not Me.StopPluginAction Is Nothing) Then
            sb.AppendLine(String.Format(Me.m_baseSubActionXML, Me.StopPluginAction.Type, 2, Me.StopPluginAction.MyElements))
        End If
        Dim basicBillingItem As cBillingItemAction
        ' Items follow the two fixed steps, so the first item is step 3 and the nth item is step 2
        ' + n.
        For i = 0 To Me.BillingItems.Count - 1
            basicBillingItem = CType(Me.BillingItems(i), cBillingItemAction)
            Me.AddSubAction(basicBillingItem, sb, 3 + i)
        Next
        Return sb.ToString
    End Function
    Public Overrides ReadOnly Property Type() As String
        Get
            Return Me.oaCancelPluginAction
        End Get
    End Property
End Class
