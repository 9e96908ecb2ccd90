''' <summary>
''' Declares maintenance operations on stored records. These cover changing a customer's type or
''' source or a subscription's dates or payment type, quick-cancelling an order, repairing a pending
''' cancel, removing credits or comments, and uncancelling a trial. Most of these take a rep id and
''' a reason or comment, and several pass ids, dates and reasons by reference. A binary contact is
''' saved from a byte array with customer, type and reference ids and a contact date, then read back
''' by its binary contact id. FixCheckCashAmount receives both the new amount and the difference, so
''' the caller supplies both. The rest read access products, a chargeback receipt, user access
''' rights and training activities, send a password email, and update subscription items.
''' </summary>
Public Interface iCustSvcSmartClient


    Sub ChangeCustomerType(ByVal p_CustomerID As Integer, ByVal p_CustomerTypeID As Integer, ByVal p_RepID As Integer, ByRef p_Reason As String)
    Sub ChangeSubscriptionDates(ByRef p_SubscriptionID As Integer, ByRef p_NewStart As Date, ByRef p_NewEnd As Date, ByRef p_RepID As Integer, ByRef p_Reason As String)

    Sub ChangeSubscriptionPaymentType(ByRef p_Subscriptionid As Integer, ByRef p_PaymentTypeID As Integer, ByRef p_RepID As Integer, ByRef p_Reason As String)

    Sub ChangeCustomerSource(ByVal p_CustomerID As Integer, ByVal p_NewPSourceID As Integer, ByVal p_NewSSourceID As Integer, ByVal p_RepID As Integer, ByVal p_SrcInfo As String, ByVal p_reason As String)


    Function GetAccessProducts() As DataTable

    Sub SaveBinaryContact(ByVal p_CustomerID As Integer, ByVal p_ccbTypeID As Integer, ByVal p_ccRefID As Integer, ByVal p_DateContact As DateTime, ByRef p_Data As Byte())
    Function GetBinaryContactData(ByVal BinaryContactID As Integer) As Byte()
    Function GetChargeBackReceipt(ByVal p_PhistID As Integer) As String


    Sub QuickCancelOrder(ByVal p_Orderid As Integer, ByVal p_RepID As Integer, ByRef p_Reason As String)
    Function TestUserAccessRights(ByRef p_Username As String, ByRef p_password As String) As DataTable
    Sub SendPasswordEmail(ByRef p_Username As String, ByRef p_password As String, ByVal p_CustomerID As Integer)
    Sub UpdateSubscriptionItems(ByRef p_SubItems As SubInfo.SubscriptionItemsDataTable)
    Sub FixCheckCashAmount(ByVal p_PhistID As Integer, ByVal p_NewAmount As Decimal, ByVal p_Diff As Decimal, ByVal p_Comment As String, ByVal p_CheckNum As String)
    Sub RepairPendingCancel(ByVal p_SubID As Integer, ByRef p_RepID As Integer, ByVal p_newStatus As Integer, ByRef p_Comment As String)
    Sub RemoveCustCredit(ByVal p_CreditID As Integer, ByVal p_CustomerID As Integer, ByVal p_RepID As Integer, ByRef p_Reason As String)
    Sub RemoveComment(ByVal contactID As Integer)
    Sub UncancelTrial(ByVal trialID As Integer, ByVal uncancelComment As String, ByVal userName As String, ByVal userID As Integer)

    Function GetTrainingActivitiesForCustomer(ByVal customerId As Integer) As CustomerTrainingActivity()

End Interface
