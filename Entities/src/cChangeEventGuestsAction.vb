''' <summary>
''' Represents an order step that changes the guests on an event registration. It holds optional
''' billing and refund sub-steps, billing-item sub-steps and a list of guest sub-steps of three
''' kinds. Init reads each child's type attribute and builds the matching sub-step. MyElements emits
''' them through AddSubAction with a shared counter, dispatching guest sub-steps on their Type
''' property. Execute does nothing, so the step's content lies in the sub-steps it serialises.
''' </summary>
Public Class cChangeEventGuestsAction
    Inherits cOrderActionBase
    Public Const oaChangeEventGuestsAction As String = "ChangeEventGuestsAction"

    ''' <summary>
    ''' Both stay Nothing until Init meets a Billing or Refund child, which is why MyElements checks
    ''' them before use.
    ''' </summary>
    Private m_RefundAction As cRefundAction
    Private m_BillingAction As cBillingAction
    Private m_GuestActions As New ArrayList
    Private m_Billingitems As New ArrayList
    Public ReadOnly Property BillingItems() As ArrayList
        Get
            Return m_Billingitems
        End Get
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
    ''' <summary>
    ''' Holds edit, add and remove guest sub-steps mixed in document order; the property is
    ''' read-only but callers can still change the list's contents.
    ''' </summary>
    Public ReadOnly Property GuestActions() As ArrayList
        Get
            Return m_GuestActions
        End Get
    End Property

    Public Overrides Sub Execute()
    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
        Me.StepOrder = MyNode.Attributes("stepOrder").Value
        For Each oNode As Xml.XmlNode In MyNode
            ' Every child must carry a type attribute, since one without it makes this line throw.
            ' A repeated Billing or Refund child replaces the earlier sub-step with a newly built
            ' one.
            Dim ActionType As String = oNode.Attributes("type").Value
            If ActionType = "Billing" Then
                Me.BillingAction = New cBillingAction
                Me.BillingAction.Init(oNode)
            ElseIf ActionType = "Refund" Then
                Me.RefundAction = New cRefundAction
                Me.RefundAction.Init(oNode)
            ElseIf ActionType = "BillingItemAction" Then
                Dim oAIA As New cBillingItemAction
                oAIA.Init(oNode)
                Me.BillingItems.Add(oAIA)
            ElseIf ActionType = "EditGuestRegistrationInfo" Then
                Dim oGuestAction As New cEditGuestAction
                oGuestAction.Init(oNode)
                Me.GuestActions.Add(oGuestAction)
            ElseIf ActionType = "AddGuestsToRegistration" Then
                Dim oGuestAction As New cAddGuestsToRegAction
                oGuestAction.Init(oNode)
                Me.GuestActions.Add(oGuestAction)
            ElseIf ActionType = "oaRemoveGuests" Then
                Dim oGuestAction As New cRemoveGuestsFromRegAction
                oGuestAction.Init(oNode)
                Me.GuestActions.Add(oGuestAction)
            End If
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sBuilder As New Text.StringBuilder()
        Dim Counter As Integer = 0
        If Me.BillingAction IsNot Nothing Then Me.AddSubAction(Me.BillingAction, sBuilder, Counter)
        If Me.RefundAction IsNot Nothing Then Me.AddSubAction(Me.RefundAction, sBuilder, Counter)

        ' Both loops walk their lists from the end, so items are written in reverse of the order
        ' Init added them; billing items A, B, C come out as C, B, A.
        For X As Integer = Me.BillingItems.Count - 1 To 0 Step -1
            Dim oItems As cBillingItemAction = Me.BillingItems.Item(X)
            Me.AddSubAction(oItems, sBuilder, Counter)
        Next

        For X As Integer = Me.GuestActions.Count - 1 To 0 Step -1

            ' The cast to the base type gives access to Type; a guest sub-step whose Type matches
            ' none of the three strings below is skipped and does not appear in the output.
            Dim sGuestType As String = DirectCast(Me.GuestActions.Item(X), cOrderActionBase).Type

            If sGuestType = "EditGuestRegistrationInfo" Then
                ' Assigning the list's Object to a typed variable relies on implicit narrowing,
                ' which throws InvalidCastException if the item is not of that class.
                Dim oGA As cEditGuestAction = Me.GuestActions.Item(X)
                Me.AddSubAction(oGA, sBuilder, Counter)
            ElseIf sGuestType = "AddGuestsToRegistration" Then
                Dim oGA As cAddGuestsToRegAction = Me.GuestActions.Item(X)
                Me.AddSubAction(oGA, sBuilder, Counter)
            ElseIf sGuestType = "oaRemoveGuests" Then
                Dim oGA As cRemoveGuestsFromRegAction = Me.GuestActions.Item(X)
                Me.AddSubAction(oGA, sBuilder, Counter)
            End If
        Next
        Return sBuilder.ToString()
    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaChangeEventGuestsAction
        End Get
    End Property

End Class
