Imports System.Text
Imports System.Xml

''' <summary>
''' Ordered list of order steps, filled from an order document or through AddItem, with lookups
''' by exact runtime type.
''' </summary>
<Serializable()> _
Public Class cOrderActionCollection
   ''' <summary>
   ''' Entries are untyped, so every lookup below casts each one to cOrderActionBase. AddItem only
   ''' takes that type, but Items hands out this same list, and anything added through it is cast
   ''' too.
   ''' </summary>
   Private m_OrderActionList As New ArrayList
   ''' <summary>
   ''' Created once with the collection and never replaced by any member shown here. LogMessageXML
   ''' and LogMessage both read from this one instance.
   ''' </summary>
   Private m_LogAction As New cLogMessageAction

   Public Sub New()
   End Sub
   ''' <summary>
   ''' Builds the list at construction by appending every recognised action found in the document.
   ''' </summary>
   Public Sub New(ByVal p_Document As XmlDocument)
      Init(p_Document)
   End Sub

   ReadOnly Property LogMessageXML() As String
      Get
         Return m_LogAction.OrderMessageXML
      End Get
   End Property
   ReadOnly Property LogMessage() As String
      Get
         Return m_LogAction.ContactContent
      End Get
   End Property

   ''' <summary>
   ''' Appends at the end, so list order is call order and later becomes the written step order.
   ''' Nothing is also accepted here, but BuildOrderXML, the type lookups and GetAllBillingItems
   ''' throw NullReferenceException when they reach such an entry.
   ''' </summary>
   Public Sub AddItem(ByVal p_OrderAction As cOrderActionBase)
      m_OrderActionList.Add(p_OrderAction)
   End Sub

   ''' <summary>
   ''' Empties only the step list; the log action held in m_LogAction keeps whatever it holds.
   ''' </summary>
   Public Sub Clear()
      m_OrderActionList.Clear()
   End Sub
   Public Function Count() As Integer
      Return m_OrderActionList.Count
   End Function

   ''' <summary>
   ''' Step numbers are reassigned 1..n in list order before writing, replacing numbers read from
   ''' XML. Steps read with stepOrder 4, 9 and 2 are written as 1, 2 and 3.
   ''' </summary>
   Public Function BuildOrderXML() As String
      ' An empty list still yields a valid wrapper, "<OrderActions></OrderActions>". Each step's
      ' own BuildXML text is appended directly, with no separator.
      Dim os As New StringBuilder
      os.Append("<OrderActions>")
      Dim lcnID As Integer = 1
      Dim oa As cOrderActionBase
      For Each oa In m_OrderActionList
         ' This writes into the step object itself, so the renumbering stays after the call and is
         ' visible to anyone holding the step.
         oa.StepOrder = lcnID
         lcnID += 1
         os.Append(oa.BuildXML)
      Next
      os.Append("</OrderActions>")

      Return os.ToString
   End Function

   ''' <summary>
   ''' Null or empty text leaves the list unchanged. Malformed XML throws from LoadXml.
   ''' </summary>
   Public Sub Init(ByVal p_RawXml As String)

      ' Only Nothing and "" are skipped. Whitespace-only text still reaches LoadXml and throws
      ' there.
      If Not String.IsNullOrEmpty(p_RawXml) Then
         Dim lxmlDoc As New XmlDocument
         lxmlDoc.LoadXml(p_RawXml)
         ' Delegates to the document overload, so steps are appended after any already in the
         ' list.
         Init(lxmlDoc)
      End If

   End Sub

   ''' <summary>
   ''' Steps are appended to the existing list without clearing it, so calling Init twice
   ''' duplicates every step.
   ''' </summary>
   Public Sub Init(ByRef p_Document As XmlDocument)
      ' This finds "action" elements at any depth, in document order.
      Dim myNodes As XmlNodeList = p_Document.GetElementsByTagName("action")
      ' If a step's sub-actions are themselves written as action elements, they are matched here
      ' as well. They are then added as separate top-level steps next to the parent that also
      ' reads them.
      For Each oAction As XmlNode In myNodes
         ' Every action must carry a type attribute, or this line throws
         ' NullReferenceException. Matching is exact and case-sensitive, and unknown types are
         ' skipped without error.
         Select Case oAction.Attributes("type").Value
            ' Each case follows one pattern: create the matching class, let it read its own
            ' attributes and children through Init, then append it. The list therefore keeps
            ' document order.
            Case "AddPlugin"
               Dim aN As New cAddPluginAction
               aN.Init(oAction)
               AddItem(aN)
            Case "AddSubscriptionItems"
               Dim aN As New cAddSubscriptionItemsAction
               aN.Init(oAction)
               AddItem(aN)
            Case "AddTrial"
               Dim aN As New cAddTrialAction
               aN.Init(oAction)
               AddItem(aN)
            Case "Billing"
               Dim aN As New cBillingAction
               aN.Init(oAction)
               AddItem(aN)
            Case "CancelSubscription"
               Dim aN As New cCancelSubscriptionAction
               aN.Init(oAction)
               AddItem(aN)
            Case "CancelTrial"
               Dim aN As New cCancelTrialAction
               aN.Init(oAction)
               AddItem(aN)
            Case "ChangeSubscription"
               Dim aN As New cChangeSubscriptionAction
               aN.Init(oAction)
               AddItem(aN)
            ' The match text carries the Action suffix here, unlike most literal cases, and must
            ' appear that way in the XML.
            Case "ConvertSubscriptionTrialAction"
               Dim aN As New cConvertSubscriptionTrialAction
               aN.Init(oAction)
               AddItem(aN)
            Case "CreateSubscription"
               Dim aN As New cCreateSubscriptionAction
               aN.Init(oAction)
               AddItem(aN)
            Case "ExtendSubscription"
               Dim aN As New cExtendSubscriptionAction
               aN.Init(oAction)
               AddItem(aN)
            Case "ExtendTrial"
               Dim aN As New cExtendTrialAction
               aN.Init(oAction)
               AddItem(aN)
            ' Cases that use a class constant match on that constant's value. For this one it is
            ' "PurchasePlugin", the same text cPurchasePluginAction reports as its Type, so
            ' reading and writing use one name.
            Case cPurchasePluginAction.oaPurchasePlugin
               Dim aN As New cPurchasePluginAction
               aN.Init(oAction)
               AddItem(aN)
            Case "PurchaseTrial"
               Dim aN As New cPurchaseTrialAction
               aN.Init(oAction)
               AddItem(aN)
            Case "QueuePrint"
               Dim aN As New cQueuePrintAction
               aN.Init(oAction)
               AddItem(aN)
            Case "Reactivate"
               Dim aN As New cReactivateAction
               aN.Init(oAction)
               AddItem(aN)
            Case "RenewSubscription"
               Dim aN As New cRenewSubscriptionAction
               aN.Init(oAction)
               AddItem(aN)

            Case "SendEmail"
               Dim aN As New cSendEmailAction
               aN.Init(oAction)
               AddItem(aN)
            ' The XML types ShipItem and AddShipmentPackage both build a
            ' cAddShipmentPackageAction.
            Case "ShipItem", cAddShipmentPackageAction.oaAddShipmentPackage
               Dim aN As New cAddShipmentPackageAction
               aN.Init(oAction)
               AddItem(aN)
            ' Billing items read at top level land directly in the list, where GetAllBillingItems
            ' picks them up without looking inside a parent.
            Case cBillingItemAction.oaBillingItem
               Dim aN As New cBillingItemAction
               aN.Init(oAction)
               AddItem(aN)
            Case cRefundAction.oaRefund
               Dim aN As New cRefundAction
               aN.Init(oAction)
               AddItem(aN)
            Case cPurchaseSubscriptionAction.oaPurchaseSubscription
               Dim aN As New cPurchaseSubscriptionAction
               aN.Init(oAction)
               AddItem(aN)
            Case cAddCustomerShipment.oaAddCustomerShipment
               Dim aN As New cAddCustomerShipment
               aN.Init(oAction)
               AddItem(aN)
            Case cOrderMethodAction.oaOrderMethodAction
               Dim aN As New cOrderMethodAction
               aN.Init(oAction)
               AddItem(aN)
            Case cUseCustomerCredit.oaUseCustomerCreditAction
               Dim aN As New cUseCustomerCredit
               aN.Init(oAction)
               AddItem(aN)
            Case cIssueReferralCreditAction.oaIssueReferralCredit
               Dim aN As New cIssueReferralCreditAction
               aN.Init(oAction)
               AddItem(aN)
            Case cSaveCustomerSourceInfoAction.oaSaveCustomerSourceInfoAction
               Dim aN As New cSaveCustomerSourceInfoAction
               aN.Init(oAction)
               AddItem(aN)
            Case cAddSeminarRegistrationAction.oaAddSeminarRegistration
               Dim aN As New cAddSeminarRegistrationAction
               aN.Init(oAction)
               AddItem(aN)
            Case cAddAutoConversionInfoAction.oaAddAutoConversionInfo
               Dim aN As New cAddAutoConversionInfoAction
               aN.Init(oAction)
               AddItem(aN)
            Case SendOptionDynamicsEmailAction.oaSendOptionDynamicsEmail
               Dim aN As New SendOptionDynamicsEmailAction
               aN.Init(oAction)
               AddItem(aN)
            Case CreateOptionsProCredentialsAction.oaCreateOptionsProCredentals
               Dim aN As New CreateOptionsProCredentialsAction
               aN.Init(oAction)
               AddItem(aN)
            Case cConvertPluginTrialAction.oaConvertPluginTrialAction
               Dim aN As New cConvertPluginTrialAction
               aN.Init(oAction)
               AddItem(aN)
            Case cCancelPluginAction.oaCancelPluginAction
               Dim aN As New cCancelPluginAction
               aN.Init(oAction)
               AddItem(aN)
            Case cStopPluginAction.oaStopPlugin
               Dim aN As New cStopPluginAction
               aN.Init(oAction)
               AddItem(aN)
            Case cSwapPluginAction.oaSwapPluginAction
               Dim aN As New cSwapPluginAction
               aN.Init(oAction)
               AddItem(aN)
            Case cApplyOopsCampaignAction.oaApplyOopsCampaign
               Dim aN As New cApplyOopsCampaignAction
               aN.Init(oAction)
               AddItem(aN)
            Case cCancelClickAndBuyProfile.oaCancelClickAndBuyProfile
               Dim aN As New cCancelClickAndBuyProfile
               aN.Init(oAction)
               AddItem(aN)
            Case cCancelPayPalProfile.oaCancelPayPalProfile
               Dim aN As New cCancelPayPalProfile
               aN.Init(oAction)
               AddItem(aN)
            Case cChangeShippingMethodAction.oaChangeShippingMethod
               Dim aN As New cChangeShippingMethodAction
               aN.Init(oAction)
               AddItem(aN)
            Case cUncancelSubscription.oaUncancelSubscription
               Dim aN As New cUncancelSubscription
               aN.Init(oAction)
               AddItem(aN)
            Case cAddGuestsToRegAction.oaAddGuestsToRegAction
               Dim aN As New cAddGuestsToRegAction
               aN.Init(oAction)
               AddItem(aN)
            Case cCancelEventRegAction.oaCancelEventRegAction
               Dim aN As New cCancelEventRegAction
               aN.Init(oAction)
               AddItem(aN)
            Case cChangeEventGuestsAction.oaChangeEventGuestsAction
               Dim aN As New cChangeEventGuestsAction
               aN.Init(oAction)
               AddItem(aN)
            Case cChangeEventRegAction.oaChangeEventRegAction
               Dim aN As New cChangeEventRegAction
               aN.Init(oAction)
               AddItem(aN)
            Case cEditGuestAction.oaEditGuestregistration
               Dim aN As New cEditGuestAction
               aN.Init(oAction)
               AddItem(aN)
            Case cRemoveGuestsFromRegAction.oaRemoveGuestsFromRegAction
               Dim aN As New cRemoveGuestsFromRegAction
               aN.Init(oAction)
               AddItem(aN)
            Case cRemoveRegAction.oaRemoveRegistration
               Dim aN As New cRemoveRegAction
               aN.Init(oAction)
               AddItem(aN)
            ' Literal and constant cases are interleaved. The first Case whose value equals the
            ' type text wins, so two cases with the same text would leave the later one
            ' unreachable.
            Case "StopSubscription"
               Dim aN As New cStopSubscriptionAction
               aN.Init(oAction)
               AddItem(aN)
            Case "StopTrial"
               Dim aN As New cStopTrialAction
               aN.Init(oAction)
               AddItem(aN)
            Case "Suspend"
               Dim aN As New cSuspendAction
               aN.Init(oAction)
               AddItem(aN)
         End Select
      Next

   End Sub
   Public Sub Execute()

   End Sub

   ''' <summary>
   ''' The scan runs from the last step to the first, so the latest match wins. The type must
   ''' match exactly, and a subclass of p_Type does not count. A step that is not the type is
   ''' asked for a nested match. Returns Nothing when nothing matches.
   ''' </summary>
   Public Function GetActionOfType(ByRef p_Type As Type) As cOrderActionBase
      ' isFound starts False and orderActionID starts Nothing, so an empty list falls straight
      ' through to Return Nothing.
      Dim isFound As Boolean
      Dim orderActionID As cOrderActionBase

      ' The index is Int16, so Count - 1 must fit that type. A list of more than 32768 steps
      ' throws OverflowException before the loop starts.
      For iIndex As Int16 = m_OrderActionList.Count - 1 To 0 Step -1

         ' GetType.Equals compares runtime types exactly. With steps [billing1, billing2] and
         ' p_Type cBillingAction, index 1 is checked first and billing2 is returned.
         If CType(m_OrderActionList.Item(iIndex), cOrderActionBase).GetType.Equals(p_Type) Then
            orderActionID = CType(m_OrderActionList.Item(iIndex), cOrderActionBase)
            isFound = True
            Exit For
         Else
            ' A step that is not the type may still contain one, and the first non-Nothing answer,
            ' scanning backwards, ends the search.
            orderActionID = CType(m_OrderActionList.Item(iIndex), cOrderActionBase).GetSubActionType(p_Type)

            If orderActionID IsNot Nothing Then
               isFound = True
               Exit For
            End If

         End If

      Next

      ' Returns whichever step or sub-action stopped the loop, or Nothing when the loop ran out
      ' without a match.
      If isFound And orderActionID IsNot Nothing Then
         Return orderActionID
      Else
         Return Nothing
      End If

   End Function

   ''' <summary>
   ''' Results come back in reverse list order. A step that matches is added itself, and its own
   ''' sub-actions are not searched.
   ''' </summary>
   Public Function GetAllActionsOfType(ByVal p_Type As Type) As System.Collections.Generic.List(Of cOrderActionBase)
      ' Always returns a list, empty when nothing matches, never Nothing.
      Dim returnList As New Generic.List(Of cOrderActionBase)

      For iIndex As Int16 = m_OrderActionList.Count - 1 To 0 Step -1
         ' With steps [A, B] where only B has the exact type, B is added first, then whatever A
         ' reports from its sub-actions.
         If CType(m_OrderActionList.Item(iIndex), cOrderActionBase).GetType.Equals(p_Type) Then
            returnList.Add(CType(m_OrderActionList.Item(iIndex), cOrderActionBase))
         Else
            ' Sub-action results are appended in the order the step returns them, so only the
            ' order between top-level steps is reversed.
            returnList.AddRange(CType(m_OrderActionList.Item(iIndex), cOrderActionBase).GetAllSubActionOfType(p_Type))
         End If
      Next

      Return returnList
   End Function
   ''' <summary>
   ''' This returns the live list, so changes made through it change the collection.
   ''' </summary>
   Public ReadOnly Property Items() As ArrayList
      Get
         ' Callers can add, remove or reorder steps through this reference, and BuildOrderXML then
         ' renumbers whatever order the list has.
         Return m_OrderActionList
      End Get
   End Property

   ''' <summary>
   ''' Each step's billing items are joined in list order.
   ''' </summary>
   Public Function GetAllBillingItems() As ArrayList
      ' A new list is built on each call, so changing it does not touch the collection.
      Dim returnList As New ArrayList
      Dim actionItem As cOrderActionBase

      For Each actionItem In m_OrderActionList
         ' A top-level billing item is added before anything its own GetAllBillingItems returns.
         ' Other steps contribute only through that call.
         If TypeOf actionItem Is cBillingItemAction Then returnList.Add(actionItem)
         returnList.AddRange(actionItem.GetAllBillingItems)
      Next

      Return returnList

   End Function

End Class
