' Groups the sub-actions of a subscription purchase into one composite step: a billing action, a
' subscription-creation action and a customer shipment, plus lists of subscription items, billing
' items and shipment packages. Init builds each sub-action from a child node chosen by its type
' attribute and lets that sub-action parse its own node. MyElements then passes every sub-action
' to AddSubAction in a fixed order, sharing one builder and one counter. The output is grouped by
' kind, not by the order in which the children appeared in the XML.
Imports PelriRel.Enterprise.Entities

Public Class cPurchaseSubscriptionAction
   Inherits cOrderActionBase

   Public Const oaPurchaseSubscription As String = "PurchaseSubscription"

   Private m_BillingAction As cBillingAction
   Private m_BillingActionItems As New ArrayList
   Private m_CreateSubscription As cCreateSubscriptionAction
   ''' <summary>
   ''' Like the other lists, this one starts empty. If AddSubscriptionItemActions is set to
   ''' Nothing before MyElements runs, its loop throws NullReferenceException.
   ''' </summary>
   Private m_SubscriptionItems As New ArrayList
   Private m_AddCustomerShipment As cAddCustomerShipment
   Private m_AddShipmentPackage As New ArrayList

   Public Property BillingAction() As cBillingAction
      Get
         Return m_BillingAction
      End Get
      Set(ByVal value As cBillingAction)
         m_BillingAction = value
      End Set
   End Property
   Public Property CreateSubscription() As cCreateSubscriptionAction
      Get
         Return m_CreateSubscription
      End Get
      Set(ByVal value As cCreateSubscriptionAction)
         m_CreateSubscription = value
      End Set
   End Property
   Public Property AddSubscriptionItemActions() As ArrayList
      Get
         Return m_SubscriptionItems
      End Get
      Set(ByVal value As ArrayList)
         m_SubscriptionItems = value
      End Set
   End Property
   Public ReadOnly Property BillingItems() As ArrayList
      Get
         Return m_BillingActionItems
      End Get
   End Property
   Public Property AddCustomerShipment() As cAddCustomerShipment
      Get
         Return m_AddCustomerShipment
      End Get
      Set(ByVal value As cAddCustomerShipment)
         m_AddCustomerShipment = value
      End Set
   End Property
   Public ReadOnly Property AddShipmentPackage() As ArrayList
      Get
         Return m_AddShipmentPackage
      End Get
   End Property

   Public Overrides Sub Execute()

   End Sub
   ''' <summary>
   ''' Sub-actions are rebuilt by their type attribute; unknown types are skipped.
   ''' </summary>
   Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
      StepOrder = CType(MyNode.Attributes("stepOrder").Value, Integer)
      ' Only the subscription-item list is replaced here. BillingItems and AddShipmentPackage are
      ' read-only and keep their earlier entries, so calling Init twice appends to them.
      AddSubscriptionItemActions = New ArrayList
      For Each oNode As Xml.XmlNode In MyNode
         ' Every child must be an element with a type attribute; otherwise Attributes or its
         ' indexer gives Nothing and this line throws.
         Select Case oNode.Attributes("type").Value
            Case "Billing"
               ' Billing, CreateSubscription and AddCustomerShipment are single-valued slots, so a
               ' second child of the same type replaces the object built from the first.
               BillingAction = New cBillingAction
               BillingAction.Init(oNode)
            Case "CreateSubscription"
               CreateSubscription = New cCreateSubscriptionAction
               CreateSubscription.Init(oNode)
            Case "AddSubscriptionItems"
               Dim oASI As New cAddSubscriptionItemsAction
               oASI.Init(oNode)
               AddSubscriptionItemActions.Add(oASI)
            Case "BillingItemAction"
               Dim oBIA As New cBillingItemAction
               oBIA.Init(oNode)
               BillingItems.Add(oBIA)
            Case "AddCustomerShipment"
               AddCustomerShipment = New cAddCustomerShipment
               AddCustomerShipment.Init(oNode)
            Case "AddShipmentPackage"
               Dim oASP As New cAddShipmentPackageAction
               oASP.Init(oNode)
               AddShipmentPackage.Add(oASP)
         End Select
      Next
   End Sub
   Public Overrides Function MyElements() As String
      Dim lsb As New System.Text.StringBuilder
      Dim iCleanUp As Integer = 0

      AddSubAction(BillingAction, lsb, iCleanUp)
      AddSubAction(CreateSubscription, lsb, iCleanUp)
      Dim sIdx As Integer
      ' Entries are cast back to their concrete type; an entry of any other type placed in the
      ' list through its setter throws InvalidCastException here.
      For sIdx = 0 To AddSubscriptionItemActions.Count - 1
         Dim sAction As cAddSubscriptionItemsAction
         sAction = CType(AddSubscriptionItemActions.Item(sIdx), cAddSubscriptionItemsAction)
         AddSubAction(sAction, lsb, iCleanUp)
      Next

      Dim lcnIdx As Integer
      For lcnIdx = 0 To BillingItems.Count - 1
         Dim bActionItem As cBillingItemAction
         bActionItem = CType(BillingItems.Item(lcnIdx), cBillingItemAction)
         AddSubAction(bActionItem, lsb, iCleanUp)
      Next

      AddSubAction(AddCustomerShipment, lsb, iCleanUp)

      Dim sAction2 As cAddShipmentPackageAction
      ' sIdx is reused from the subscription-item loop above; the For statement resets it to 0
      ' before the first pass.
      For sIdx = 0 To AddShipmentPackage.Count - 1
         sAction2 = CType(AddShipmentPackage.Item(sIdx), cAddShipmentPackageAction)
         AddSubAction(sAction2, lsb, iCleanUp)
      Next


      Return lsb.ToString

   End Function

   Public Overrides ReadOnly Property Type() As String
      Get
         Return oaPurchaseSubscription
      End Get
   End Property

End Class
