' Represents the cancel-trial order step, which pairs a stop-trial sub-step with a refund sub-step
' and carries a list of billing-item sub-steps and a selected reason. Init rebuilds these from an
' XML step node. MyElements writes them back as numbered sub-action fragments followed by an
' escaped SelectedReason element. Execute runs the stop-trial sub-step and marks the step
' successful. The two single sub-steps are created with the object, so Init fills them in place
' rather than replacing them.
Imports System.Xml.Serialization

<Serializable()> _
Public Class cCancelTrialAction
    Inherits cOrderActionBase

    Public Const oaCancelTrialAction As String = "CancelTrial"

    ''' <summary>
    ''' Created eagerly, so MyElements can read Type and MyElements from both sub-steps even when
    ''' Init found no matching child.
    ''' </summary>
    Private m_RefundAction As New cRefundAction
    Private m_StopTrialAction As New cStopTrialAction
    Public Property RefundAction() As cRefundAction
        Get
            Return m_RefundAction
        End Get
        Set(ByVal value As cRefundAction)
            m_RefundAction = value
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
    Private m_SelectedReason As String
    Public Property SelectedReason() As String
        Get
            Return m_SelectedReason
        End Get
        Set(ByVal value As String)
            m_SelectedReason = value
        End Set
    End Property
    Private m_BillingItems As New ArrayList
    Public ReadOnly Property BillingItems() As ArrayList
        Get
            Return m_BillingItems
        End Get
    End Property


    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaCancelTrialAction
        End Get
    End Property

    ''' <summary>
    ''' A child without a "type" attribute, such as SelectedReason, matches no type. Children with
    ''' an unrecognised type are skipped.
    ''' </summary>
    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        ' A missing stepOrder attribute makes Attributes return Nothing, so reading Value throws
        ' here before any child is read.
        StepOrder = myNode.Attributes("stepOrder").Value
        For Each oNode As Xml.XmlNode In myNode.ChildNodes
            Dim myType As String = If(oNode.Attributes("type") Is Nothing, "", oNode.Attributes("type").Value)
            If myType = "StopTrial" Then
                ' A repeated StopTrial or Refund child calls Init again on the same sub-step
                ' object, while each BillingItemAction child adds a new entry.
                Me.StopTrialAction.Init(oNode)
            ElseIf myType = "Refund" Then
                Me.RefundAction.Init(oNode)
            ElseIf myType = "BillingItemAction" Then
                Dim oBIA As New cBillingItemAction
                oBIA.Init(oNode)
                Me.BillingItems.Add(oBIA)
            End If
            If oNode.Name = "SelectedReason" Then Me.SelectedReason = oNode.InnerText
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sBuilder As New Text.StringBuilder
        ' Sub-step numbers are fixed: stop-trial is 1, refund is 2, and billing items follow from
        ' 3, so two billing items get 3 and 4.
        sBuilder.Append(String.Format(m_baseSubActionXML, Me.StopTrialAction.Type, 1, Me.StopTrialAction.MyElements))
        sBuilder.Append(String.Format(m_baseSubActionXML, Me.RefundAction.Type, 2, Me.RefundAction.MyElements))
        For ADX As Integer = 0 To Me.BillingItems.Count - 1
            Dim orderItem As cBillingItemAction = DirectCast(Me.BillingItems.Item(ADX), cBillingItemAction)
            Me.AddSubAction(orderItem, sBuilder, 3 + ADX)
        Next
        ' SecurityElement.Escape replaces XML special characters such as < and & with entities, so
        ' the reason text cannot break the surrounding fragment.
        sBuilder.Append(String.Format("<SelectedReason>{0}</SelectedReason>", System.Security.SecurityElement.Escape(Me.SelectedReason)))
        Return sBuilder.ToString
    End Function

    Public Overrides Sub Execute()
        System.Console.WriteLine("Execute Cancel Trial")
        'Do Work
        Me.StopTrialAction.Execute()
        Me.ActionSuccess = True
        Me.StatusMessage = "Cancel Trial Executed."
    End Sub


End Class
