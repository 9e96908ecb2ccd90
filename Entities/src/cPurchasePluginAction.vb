Imports PelriRel.Enterprise.Entities

''' <summary>
''' Order step that bundles buying an add-on with its billing, billing items and shipment
''' sub-actions.
''' </summary>
<Serializable()> _
Public Class cPurchasePluginAction
   Inherits cOrderActionBase

   ''' <summary>
   ''' Serves both as this step's Type and as the match text cOrderActionCollection uses to pick
   ''' this class, so one change affects reading and writing alike.
   ''' </summary>
   Public Const oaPurchasePlugin As String = "PurchasePlugin"

   ''' <summary>
   ''' Single sub-actions keep only the last matching child read by Init. The two lists keep every
   ''' match in child order.
   ''' </summary>
   Private m_BillingAction As cBillingAction
   ''' <summary>
   ''' Init adds to this list without clearing it, so calling Init twice on one object doubles the
   ''' billing items. The package list behaves the same way.
   ''' </summary>
   Private m_BillingActionItems As New ArrayList
   Private m_AddPluginAction As cAddPluginAction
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
   Public Property AddPluginAction() As cAddPluginAction
      Get
         Return m_AddPluginAction
      End Get
      Set(ByVal value As cAddPluginAction)
         m_AddPluginAction = value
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
   Public Overrides ReadOnly Property Type() As String
      Get
         Return oaPurchasePlugin
      End Get
   End Property
   ''' <summary>
   ''' Sub-actions are rebuilt by their type attribute; unknown types are skipped.
   ''' </summary>
   Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
      ' The stepOrder attribute must exist and hold whole-number text. A missing attribute throws
      ' NullReferenceException, and text such as "x" makes the conversion throw
      ' InvalidCastException.
      StepOrder = CType(myNode.Attributes("stepOrder").Value, Integer)
      ' Every child node, comments included, must be an element with a type attribute. Otherwise
      ' Attributes or the lookup is Nothing and Value throws.
      For Each oNode As Xml.XmlNode In myNode
         Select Case oNode.Attributes("type").Value
            Case "AddPlugin"
               ' A second AddPlugin child replaces the first, and the same holds for Billing and
               ' AddCustomerShipment.
               AddPluginAction = New cAddPluginAction
               AddPluginAction.Init(oNode)
            Case "Billing"
               BillingAction = New cBillingAction
               BillingAction.Init(oNode)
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
   ''' <summary>
   ''' Sub-actions are written in a fixed order: plugin, billing, billing items, customer
   ''' shipment, packages. All the calls share the one iCleanUp counter.
   ''' </summary>
   Public Overrides Function MyElements() As String
      Dim lsb As New System.Text.StringBuilder
      Dim iCleanUp As Integer = 0

      Dim lcnIdx As Integer
      ' The add-on step is written before billing, whatever order the children had in the source
      ' XML.
      AddSubAction(AddPluginAction, lsb, iCleanUp)
      AddSubAction(BillingAction, lsb, iCleanUp)

      Dim bActionItem As cBillingItemAction
      ' Each entry must be a cBillingItemAction or the CType throws InvalidCastException.
      For lcnIdx = 0 To BillingItems.Count - 1
         bActionItem = CType(BillingItems.Item(lcnIdx), cBillingItemAction)
         AddSubAction(bActionItem, lsb, iCleanUp)
      Next

      AddSubAction(AddCustomerShipment, lsb, iCleanUp)

      Dim sAction As cAddShipmentPackageAction
      Dim sIdx As Integer
      For sIdx = 0 To AddShipmentPackage.Count - 1
         ' Packages follow the same cast rule as billing items, so a non-package entry here throws
         ' InvalidCastException.
         sAction = CType(AddShipmentPackage.Item(sIdx), cAddShipmentPackageAction)
         AddSubAction(sAction, lsb, iCleanUp)
      Next

      Return lsb.ToString

   End Function

   ''' <summary>
   ''' Does nothing. Running this step performs no work itself.
   ''' </summary>
   Public Overrides Sub Execute()

   End Sub
End Class
