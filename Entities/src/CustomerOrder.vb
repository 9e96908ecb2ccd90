' Models one customer order on top of an OrderInfo dataset. Wrapper objects for contact, address,
' payment and shipment sit beside row 0 of their tables, an OrderItem list holds the priced lines,
' and an action collection holds the steps that are serialized into the order row's OrderActions
' XML. The BuildActions overloads push wrappers and items into the rows through SynchData, append
' billing, subscription, trial, plugin, shipping, credit and retention actions, and write the XML.
' Assigning OrderActionList or calling RebuildOrderFromActions runs the other way, turning actions
' back into payment data, items, messages and order method.
Imports System.Text
Imports System.Xml

''' <summary>
''' Marked serializable, so every field's type, including the dataset, the wrappers, the catalog and
''' the action collection, must itself be serializable whenever an instance is serialized.
''' </summary>
<Serializable()> _
    Public Class CustomerOrder
    Implements ICustomerOrder

#Region "constants "
    ''' <summary>
    ''' Catalog ids used by AddPurchasePluginActions. Items of category 3 that have BuildActions set
    ''' get a plugin purchase action. Product type 237 also queues a print of letter 68.
    ''' </summary>
    Private Const _categoryIdPlugin As Integer = 3
    Private Const _productTypeIdSimulator As Integer = 237
    Private Const _letterIdSimulator As Integer = 68
    ''' <summary>
    ''' Written into the extend-subscription action that AddRenewSubscriptionAction builds for a
    ''' renewal.
    ''' </summary>
    Private Const _renewalChangeTypeId As Integer = 1
#End Region
#Region "member variables"

    ''' <summary>
    ''' Backing dataset for the whole order. Row 0 of its _OrderInfo table is the order itself, and
    ''' the row properties below create default rows when a table is empty.
    ''' </summary>
    Private m_OrderInfo As OrderInfo
    ''' <summary>
    ''' Created with the object, so BuildActions can call Clear without a null check. The OrderInfo
    ''' constructor fills it from the stored OrderActions XML through Init, which does not trigger
    ''' BuildOrderFromActions the way the property setter does.
    ''' </summary>
    Private m_OrderActionList As New cOrderActionCollection
    Private m_OrderPaymentInfo As cOrderBillingPref
    Private m_OrderAddresses As cOrderAddressInfo
    Private m_OrderContactInfo As cOrderContactInfo
    Private m_oCustomerShipment As cCustomerShipment
    ''' <summary>
    ''' Gate for AddCustomerDataAction. When False, no save-customer-source action is added, even if
    ''' the customer has source info.
    ''' </summary>
    Private m_bNewInfoForThisOrderOnly As Boolean
    Private _catalog As CustCatalog
    ''' <summary>
    ''' Created lazily by ensureOrderItemsExists. ShippingTotal, TaxAmount, TaxItem, TaxableItems,
    ''' GetItem, RemoveItem and AddRegistrations read this field directly, so it must already exist
    ''' when they run.
    ''' </summary>
    Private m_oOrderItems As List(Of OrderItem)
    Private m_dTaxRate As Double = 0
    Private m_iCurrentItemKey As Guid
    ''' <summary>
    ''' Search key shared with the OrderItemHasKey predicate, because List.Find takes a one-argument
    ''' predicate. GetItem leaves it set; RemoveItem resets it to Guid.Empty.
    ''' </summary>
    Private m_iKeyToFind As Guid
    Private m_StatusTypeID As Integer
    ''' <summary>
    ''' Divisor in BuildBillingItemAction for product categories 5, 7 and 12. It starts at 1 and
    ''' must not be set to zero before billing actions are built.
    ''' </summary>
    Private _exchangeRate As Decimal = 1
    Private m_bFromActions As Boolean
    Private Const _currencyID As Integer = 1 'will always be usd for new customer orders.
    ''' <summary>
    ''' Passed to AddQueuePrintAction for the simulator letter.
    ''' </summary>
    Private _shipmentId As Integer
#End Region
    ''' <summary>
    ''' OrderItemAdded is raised by each of the three add methods after the item is already in the
    ''' list. OrderChanged is raised only by RemoveItem. HydrateOrderItems and the OrderItems setter
    ''' raise neither.
    ''' </summary>
    Public Event OrderItemAdded As ICustomerOrder.OrderItemAddedEventHandler Implements ICustomerOrder.OrderItemAdded
    Public Event OrderChanged As ICustomerOrder.OrderChangedEventHandler Implements ICustomerOrder.OrderChanged
#Region "Constructors"
    ''' <summary>
    ''' Starts an empty order: a new dataset plus one order row with CustomerID 0 and OrderID -1.
    ''' Contact, payment, address and shipment rows are created later, on first access of their row
    ''' properties.
    ''' </summary>
    Public Sub New()
        m_OrderInfo = New OrderInfo
        If Not m_OrderPaymentInfo Is Nothing Then m_OrderPaymentInfo.CurrencyID = _currencyID
        CreateNewOrderInfoRow()
    End Sub
    Public Property CurrencyID As Integer Implements ICustomerOrder.CurrencyID
        Get
            'always USD
            Return _currencyID
        End Get
        Set(value As Integer)
            'do not do anything when we set the CurrencyID. We want to force all our NEW Customer Order to be USD.
        End Set
    End Property
    Public Property ExchangeRate() As Decimal Implements ICustomerOrder.ExchangeRate
        Get
            Return _exchangeRate
        End Get
        Set(value As Decimal)
            _exchangeRate = value
        End Set
    End Property
    Public Property BuiltFromActions As Boolean Implements ICustomerOrder.BuiltFromActions
        Get
            Return m_bFromActions
        End Get
        Set(value As Boolean)
            m_bFromActions = value
        End Set
    End Property
    ''' <summary>
    ''' Wraps an existing dataset. Row 0 must exist in both _OrderInfo and OrderContactInfo, or the
    ''' Item(0) calls throw. Items stay empty until HydrateOrderItems or SetOrderItems fills them.
    ''' </summary>
    Public Sub New(ByVal p_OrderInfo As OrderInfo)
        m_OrderInfo = p_OrderInfo
        m_OrderAddresses = New cOrderAddressInfo(m_OrderInfo.OrderAddressInfo, p_OrderInfo._OrderInfo.Item(0).CustomerID, p_OrderInfo._OrderInfo.Item(0).OrderID)
        m_OrderContactInfo = New cOrderContactInfo(p_OrderInfo.OrderContactInfo.Item(0))
        m_OrderPaymentInfo = New cOrderBillingPref(p_OrderInfo.OrderPayments)
        m_oCustomerShipment = New cCustomerShipment(p_OrderInfo.CustomerShipments, p_OrderInfo.ShippingPackage)
        ' Loads the stored action XML into the collection through Init rather than the property
        ' setter, so order items and payment preferences are not rebuilt here.
        OrderActionList.Init(p_OrderInfo._OrderInfo.Item(0).OrderActions)

    End Sub
    Public Sub New(ByVal p_OrderInfo As OrderInfo, ByVal p_Catalog As CustCatalog)
        Me.New(p_OrderInfo)
    End Sub
    ''' <summary>
    ''' The order of steps matters. Me.New creates the order row first because every Create* helper
    ''' reads OrderID and CustomerID through OrderInfoRow. CustomerID is then set before the copies,
    ''' so the payment row gets the real customer id.
    ''' </summary>
    Public Sub New(ByVal p_Customer As CustomerInfo)
        Me.New() 'setup base customer info
        Me.CustomerID = p_Customer.CustomerID
        CopyOrderContactInfo(p_Customer.ContactInfo)
        CopyCustomerAddresses(p_Customer)
        CopyCustomerPaymentPrefs(p_Customer.BillingPrefs)
        ' Also writes the fixed currency into the caller's own BillingPrefs object, not only into
        ' this order.
        p_Customer.BillingPrefs.CurrencyID = _currencyID
        Me.m_OrderInfo._OrderInfo.Item(0).CustomerID = p_Customer.CustomerID
    End Sub
    ''' <summary>
    ''' Builds the contact row from the customer's fields, wraps that row, then copies the remaining
    ''' same-named readable properties through reflection.
    ''' </summary>
    Private Sub CopyOrderContactInfo(ByVal p_ContactInfo As iContactInfo)
        CreateNewOrderContactInfo(p_ContactInfo)
        m_OrderContactInfo = New cOrderContactInfo(m_OrderInfo.OrderContactInfo.Item(0))
        Copy(p_ContactInfo, m_OrderContactInfo)
    End Sub
    'copy IAddress implementation from BusObj, to
    'OrderInfoDataset Table: OrderAddressInfo
    Private Sub CopyCustomerAddresses(ByVal p_Customer As CustomerInfo)
        ' Adds three address rows with AddressTypeID 3 (billing), 4 (shipping) and 1 (primary).
        ' The wrapper is built only after all three rows exist so it sees them.
        CreateNewBillingAddress(p_Customer.AddressInfo.BillingAddress)
        CreateNewShippingAddress(p_Customer.AddressInfo.ShippingAddress)
        CreateNewPrimaryAddress(p_Customer.AddressInfo.PrimaryAddress)
        m_OrderAddresses = New cOrderAddressInfo(m_OrderInfo.OrderAddressInfo, p_Customer.CustomerID, Me.OrderID)
    End Sub
    Private Sub CopyCustomerPaymentPrefs(ByVal p_CustomerPaymentPrefs As cBillingPref)
        ' The payment row is created first so the wrapper has a row to bind to. Its OrderAmount is
        ' OrderTotal at this moment, which is 0 for a new order with no items.
        CreateNewPaymentInfoRow(p_CustomerPaymentPrefs)
        m_OrderPaymentInfo = New cOrderBillingPref(m_OrderInfo.OrderPayments)
        Copy(p_CustomerPaymentPrefs, m_OrderPaymentInfo)
        ' Set explicitly because the source calls it Last4 and the target Last4Holder, and Copy
        ' only matches identical names.
        m_OrderPaymentInfo.Last4Holder = p_CustomerPaymentPrefs.Last4
    End Sub
#End Region

#Region "Private methods --move to another class"
    'copy public readable properties from source to the writable properties of the same name on target
    Private Sub Copy(ByVal source As Object, ByVal target As Object)
        ' Matches by property name only. For each readable source property with a writable target
        ' property of the same name, the value is assigned; names with no match on the target are
        ' skipped.
        Dim tType As Type = target.GetType()
        Dim sType As Type = source.GetType()

        Dim pi As Reflection.PropertyInfo
        Dim tpi As Reflection.PropertyInfo
        For Each pi In sType.GetProperties
            tpi = target.GetType.GetProperty(pi.Name)
            If Not tpi Is Nothing AndAlso tpi.CanWrite AndAlso pi.CanRead Then
                ' An exception thrown inside a setter arrives wrapped in TargetInvocationException
                ' and is only written to the debug output, so the loop goes on with the next
                ' property. A type mismatch raises ArgumentException instead, which is not caught
                ' here.
                Try
                    tpi.SetValue(target, pi.GetValue(source, Nothing), Nothing)
                Catch ex As System.Reflection.TargetInvocationException
                    Debug.WriteLine(ex)
                End Try
            End If
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Rebuilds in-memory items from the stored OrderItems rows. It appends to the existing list
    ''' without clearing it, so a second call adds every row again.
    ''' </summary>
    Public Sub HydrateOrderItems(ByVal p_Catalog As CustCatalog) Implements ICustomerOrder.HydrateOrderItems

        'this is to populate the OrderItem for the Order Tab.

        For Each p_OrderItemsRow As OrderInfo.OrderItemsRow In m_OrderInfo.OrderItems
            Dim p_oOrderItem As New OrderItem
            ' Fills product, category and access data from the catalog by the row's SubItemTypeID.
            ' The row's stored prices and frequency then override whatever the catalog supplied.
            CatalogUtility.ConfigureOrderItem(p_oOrderItem, p_OrderItemsRow.SubItemTypeID, p_Catalog)
            With p_oOrderItem
                .ListPrice = p_OrderItemsRow.ListPrice
                .Discount = p_OrderItemsRow.Discount
                .ManualDiscount = p_OrderItemsRow.ManualDiscount
                .PaymentFrequencyID = p_OrderItemsRow.PaymentFrequencyID
                .AccessRightsValue = CatalogUtility.GetAccessRightsValue(.ProductTypeID, p_Catalog)
                OrderItems.Add(p_oOrderItem)

            End With
        Next
    End Sub
    Public Property OrderInfoData() As OrderInfo Implements ICustomerOrder.OrderInfoData
        Get
            Return Me.m_OrderInfo
        End Get
        Set(ByVal Value As OrderInfo)
            Me.m_OrderInfo = Value
        End Set
    End Property

    Public Property Status() As Integer Implements ICustomerOrder.Status
        Get
            Return Me.m_StatusTypeID
        End Get
        Set(ByVal Value As Integer)
            Me.m_StatusTypeID = Value
        End Set
    End Property

    ''' <summary>
    ''' Getter and setter work in opposite directions: reading returns the live collection, while
    ''' assigning a new collection rebuilds the order from it.
    ''' </summary>
    Public Property OrderActionList() As cOrderActionCollection Implements ICustomerOrder.OrderActionList
        Get
            Return Me.m_OrderActionList
        End Get
        Set(ByVal Value As cOrderActionCollection)
            ' Assigning runs BuildOrderFromActions, which replaces payment preferences, the item
            ' list and messages, and may change the order method.
            Me.m_OrderActionList = Value
            BuildOrderFromActions()
        End Set
    End Property

    Public Property MyCatalog() As CustCatalog Implements ICustomerOrder.MyCatalog
        Get
            Return _catalog
        End Get
        Set(ByVal Value As CustCatalog)
            _catalog = Value
        End Set
    End Property


    ''' <summary>
    ''' Lazily wraps the OrderPayments table when no wrapper exists yet.
    ''' </summary>
    Public Property OrderPaymentPref() As cOrderBillingPref Implements ICustomerOrder.OrderPaymentPref
        Get
            If Me.m_OrderPaymentInfo Is Nothing Then
                m_OrderPaymentInfo = New cOrderBillingPref(OrderInfoData.OrderPayments)
            End If
            Return Me.m_OrderPaymentInfo
        End Get
        Set(ByVal Value As cOrderBillingPref)
            m_OrderPaymentInfo = Value
            ' Setting the wrapper pushes currency, payment type and card fields into the payment
            ' row straight away.
            SynchPaymentinfo()
        End Set
    End Property

    Public Property CustomerShipment() As cCustomerShipment Implements ICustomerOrder.CustomerShipment
        Get
            If m_oCustomerShipment Is Nothing Then
                ' Built over both the shipments and shipping-package tables on first read.
                m_oCustomerShipment = New cCustomerShipment(OrderInfoData.CustomerShipments, OrderInfoData.ShippingPackage)
            End If
            Return m_oCustomerShipment
        End Get
        Set(ByVal Value As cCustomerShipment)
            m_oCustomerShipment = Value
            SynchCustomerShipment()
        End Set
    End Property

    Public Property OrderAddresses() As cOrderAddressInfo Implements ICustomerOrder.OrderAddresses
        Get
            If m_OrderAddresses Is Nothing Then
                ' Reading CustomerID and OrderID here goes through OrderInfoRow, which can create
                ' the order row first.
                m_OrderAddresses = New cOrderAddressInfo(OrderInfoData.OrderAddressInfo, CustomerID, OrderID)
            End If
            Return Me.m_OrderAddresses
        End Get
        Set(ByVal Value As cOrderAddressInfo)
            m_OrderAddresses = Value
            ' Only the billing address is pushed into its row; shipping and primary rows are left
            ' as they are.
            SynchBillingAddress()
        End Set
    End Property

    Public Property OrderContactInfo() As iContactInfo Implements ICustomerOrder.OrderContactInfo
        Get
            If m_OrderContactInfo Is Nothing Then
                ' Requires row 0 of OrderContactInfo to exist; this getter does not create one.
                m_OrderContactInfo = New cOrderContactInfo(OrderInfoData.OrderContactInfo.Item(0))
            End If
            Return Me.m_OrderContactInfo
        End Get
        Set(ByVal Value As iContactInfo)
            ' The value must really be a cOrderContactInfo. Any other iContactInfo implementation
            ' makes CType throw InvalidCastException.
            m_OrderContactInfo = CType(Value, cOrderContactInfo)
            SynchContactInfo()
        End Set
    End Property

    Public Property InfoForThisOrderOnly() As Boolean Implements ICustomerOrder.InfoForThisOrderOnly
        Get
            Return m_bNewInfoForThisOrderOnly
        End Get
        Set(ByVal Value As Boolean)
            m_bNewInfoForThisOrderOnly = Value
        End Set
    End Property

#Region "DataRow Properties"

    Public ReadOnly Property OrderInfoRow() As OrderInfo.OrderInfoRow Implements ICustomerOrder.OrderInfoRow
        Get
            ' Creates a default order row when the table is empty, so callers always get row 0.
            ' CustomerID, OrderID and many builders depend on this.
            If m_OrderInfo._OrderInfo.Rows.Count = 0 Then
                CreateNewOrderInfoRow()
            End If
            Return CType(m_OrderInfo._OrderInfo.Rows(0), OrderInfo.OrderInfoRow)
        End Get
    End Property
    Public ReadOnly Property OrderContactInfoRow() As OrderInfo.OrderContactInfoRow Implements ICustomerOrder.OrderContactInfoRow
        Get
            ' Creates a blank contact row on demand, with OrderID taken from the order row.
            If m_OrderInfo.OrderContactInfo.Rows.Count = 0 Then
                CreateNewOrderContactInfo()
            End If
            Return CType(m_OrderInfo.OrderContactInfo.Rows(0), OrderInfo.OrderContactInfoRow)
        End Get
    End Property
    Public ReadOnly Property OrderPaymentInfoRow() As OrderInfo.OrderPaymentsRow Implements ICustomerOrder.OrderPaymentInfoRow
        Get
            ' Creates a default payment row on demand. Its OrderAmount is OrderTotal at that
            ' moment.
            If m_OrderInfo.OrderPayments.Rows.Count = 0 Then
                CreateNewPaymentInfoRow()
            End If
            Return CType(m_OrderInfo.OrderPayments.Rows(0), OrderInfo.OrderPaymentsRow)
        End Get
    End Property
    Public ReadOnly Property BillingAddressRow() As OrderInfo.OrderAddressInfoRow Implements ICustomerOrder.BillingAddressRow
        Get
            Dim oAddresses As OrderInfo.OrderAddressInfoRow()
            ' AddressTypeID 3 marks the billing row, the same value the CreateNewBillingAddress
            ' helpers write. When none exists, a blank one is added and the Select is run again.
            oAddresses = CType(m_OrderInfo.OrderAddressInfo.Select("AddressTypeID=3"), OrderInfo.OrderAddressInfoRow())
            If oAddresses.Length = 0 Then
                CreateNewBillingAddress()

                oAddresses = CType(m_OrderInfo.OrderAddressInfo.Select("AddressTypeID=3"), OrderInfo.OrderAddressInfoRow())
            End If
            Return oAddresses(0)
        End Get
    End Property
    Public ReadOnly Property CustomerShipmentRow() As OrderInfo.CustomerShipmentsRow Implements ICustomerOrder.CustomerShipmentRow
        Get
            ' Creates a default shipment row on demand, so SynchCustomerShipment and
            ' BuildMyShippingPackages always find row 0.
            If m_OrderInfo.CustomerShipments.Rows.Count = 0 Then
                CreateNewCustomerShipmentsRow()
            End If
            Return CType(m_OrderInfo.CustomerShipments.Rows(0), OrderInfo.CustomerShipmentsRow)
        End Get
    End Property
    Public Property CustomerID() As Integer Implements ICustomerOrder.CustomerID
        Get
            ' Stored only in the order row, so reading can create that row first.
            Return OrderInfoRow.CustomerID
        End Get
        Set(ByVal Value As Integer)
            OrderInfoRow.CustomerID = Value
        End Set
    End Property
    Public Property OrderID() As Integer Implements ICustomerOrder.OrderID
        Get
            ' -1 on a new order until something assigns a saved id. SynchOrderItems treats -1 as
            ' unsaved.
            Return OrderInfoRow.OrderID
        End Get
        Set(ByVal Value As Integer)
            OrderInfoRow.OrderID = Value
        End Set
    End Property

#End Region
    Public Property TaxRate() As Double Implements ICustomerOrder.TaxRate
        Get
            Return m_dTaxRate
        End Get
        Set(ByVal Value As Double)
            m_dTaxRate = Value
        End Set
    End Property
    Public Property OrderItems() As List(Of OrderItem) Implements ICustomerOrder.OrderItems
        Get
            ' Never returns Nothing, because the list is created on first read.
            ensureOrderItemsExists()
            Return Me.m_oOrderItems
        End Get
        Set(ByVal Value As List(Of OrderItem))
            m_oOrderItems = Value
            ' Replacing the list pushes it into the OrderItems table straight away. Rows whose
            ' product/frequency pair is missing from the new list are deleted.
            SynchOrderItems()
        End Set
    End Property
    Public ReadOnly Property ItemCount() As Integer Implements ICustomerOrder.ItemCount
        Get
            ensureOrderItemsExists()
            Return m_oOrderItems.Count
        End Get
    End Property
    ''' <summary>
    ''' Adds ListPrice for items that are not shipping, sales tax or discount. Example: two products
    ''' listed at 100 and 50 give 150, whatever their discounts.
    ''' </summary>
    Public ReadOnly Property OrderListTotal() As Double Implements ICustomerOrder.OrderListTotal
        Get
            Dim dListTotal As Double = 0
            ensureOrderItemsExists()
            Dim IOrderItem As OrderItem
            If Not m_oOrderItems Is Nothing Then
                For Each IOrderItem In m_oOrderItems.FindAll(AddressOf ItemIsNormalProduct)
                    dListTotal += Convert.ToDouble(IOrderItem.ListPrice)
                Next
            End If
            Return dListTotal
        End Get
    End Property
    ''' <summary>
    ''' Same filter as OrderListTotal but adds FinalPrice, so item-level discounts are already
    ''' included.
    ''' </summary>
    Public ReadOnly Property OrderFinalTotal() As Double Implements ICustomerOrder.OrderFinalTotal
        Get
            Dim dFinalTotal As Double = 0
            ensureOrderItemsExists()
            Dim oOrderItem As OrderItem
            If Not m_oOrderItems Is Nothing Then
                For Each oOrderItem In m_oOrderItems.FindAll(AddressOf ItemIsNormalProduct)
                    dFinalTotal += Convert.ToDouble(oOrderItem.FinalPrice)
                Next
            End If
            Return dFinalTotal
        End Get
    End Property
    'returns the total of the discounts as a negative amount
    Public ReadOnly Property OrderDiscountTotal() As Double Implements ICustomerOrder.OrderDiscountTotal
        Get
            Dim dTotal As Double = 0
            ensureOrderItemsExists()
            ' Discount lines are summed as absolute values and the result is made negative,
            ' whatever sign each line has. Example: FinalPrice -5 and 3 sum to 8, and 8 becomes
            ' -8.
            For Each oDiscount As OrderItem In m_oOrderItems.FindAll(AddressOf ItemIsDiscount)
                dTotal += Convert.ToDouble(Math.Abs(oDiscount.FinalPrice))
            Next
            If dTotal > 0 Then dTotal *= -1
            Return dTotal
        End Get
    End Property
    Public ReadOnly Property ShippingTotal() As Double Implements ICustomerOrder.ShippingTotal
        Get
            Dim dShipping As Double = 0
            ' Uses only the first shipping-type item. Its ShippingCharge wins when that is
            ' non-zero.
            Dim pShipping As OrderItem = m_oOrderItems.Find(AddressOf ItemIsShipping)
            If Not pShipping Is Nothing Then
                dShipping = pShipping.ShippingCharge
            Else
                dShipping = 0

            End If
            Dim oShipping As OrderItem
            ' With no charge set, or no shipping item at all, this falls back to the same item's
            ' FinalPrice, and to 0 when there is no such item.
            If dShipping = 0 Then
                oShipping = m_oOrderItems.Find(AddressOf ItemIsShipping)
                If Not oShipping Is Nothing Then
                    dShipping = oShipping.FinalPrice
                Else
                    dShipping = 0
                End If
            End If
            Return dShipping
        End Get
    End Property
    Public ReadOnly Property OrderSubTotal() As Double Implements ICustomerOrder.OrderSubTotal
        Get
            ' Ordinary products plus the negative discount total plus shipping. Example: 100 +
            ' (-8) + 10 = 102. OrderFinalTotal runs first and creates the list that ShippingTotal
            ' reads directly.
            Return OrderFinalTotal + OrderDiscountTotal + ShippingTotal
        End Get
    End Property
    Public ReadOnly Property TaxAmount() As Double Implements ICustomerOrder.TaxAmount
        Get
            'The order tax is the "finalPrice" of the sales tax item.
            Dim oTaxItem As OrderItem = m_oOrderItems.Find(AddressOf ItemIsSalesTax)
            ' Only the first sales-tax item counts; with none, tax is 0.
            If Not oTaxItem Is Nothing Then
                Return Convert.ToDouble(oTaxItem.FinalPrice)
            Else
                Return 0
            End If
        End Get
    End Property
    Public ReadOnly Property OrderTotal() As Double Implements ICustomerOrder.OrderTotal
        Get
            ' Example: subtotal 102 plus a tax item of 8.16 gives 110.16. A negative result makes
            ' the billing builders create a refund.
            Return OrderSubTotal + TaxAmount
        End Get
    End Property
    Private Function ItemHasShippingCharge(ByVal p_oItem As OrderItem) As Boolean
        ' True only when the item is shippable, is charged for shipping and has a positive charge.
        ' `And` evaluates all three conditions every time.
        If p_oItem.IsShippable = True And p_oItem.ChargeForShipping = True And p_oItem.ShippingCharge > 0 Then
            Return True
        Else
            Return False
        End If

    End Function
    Private Function ItemIsNotDiscount(ByVal p_oItem As OrderItem) As Boolean
        ' An item counts as a discount by either its category name "Discount" or the Discounts
        ' category id.
        If p_oItem.CategoryName = "Discount" Or p_oItem.CategoryID = enProductCategories.Discounts Then
            Return False
        Else
            Return True
        End If
    End Function
    Private Function ItemIsDiscount(ByVal p_oItem As OrderItem) As Boolean
        Return Not ItemIsNotDiscount(p_oItem)
    End Function
    Private Function ItemIsSalesTax(ByVal p_oItem As OrderItem) As Boolean
        Return p_oItem.ProductTypeID = enStaticProductTypes.SalesTax
    End Function
    Private Function ItemIsShipping(ByVal p_oItem As OrderItem) As Boolean
        Return p_oItem.ProductTypeID = enStaticProductTypes.Shipping
    End Function
    Private Function ItemIsNormalProduct(ByVal p_oItem As OrderItem) As Boolean
        ' Normal means not shipping, not sales tax and not a discount. All three totals that sum
        ' products use this filter.
        Return Not (ItemIsShipping(p_oItem) Or ItemIsSalesTax(p_oItem) Or ItemIsDiscount(p_oItem))
    End Function
    Private Function ItemIsActionableSubscription(ByVal p_Item As OrderItem) As Boolean
        ' Subscription, digital membership kit or second-country discount items qualify, but only
        ' when BuildActions is set. Trials are not included.
        If p_Item.CategoryID = enProductCategories.Subscription OrElse p_Item.CategoryID = enProductCategories.DigitalMembershipKit OrElse DiscountSelector.IsSecondCountryDiscount(p_Item.ProductTypeID) Then
            If p_Item.BuildActions Then Return True
        End If
        Return False
    End Function
    Private Function ItemIsActionableTrial(ByVal p_Item As OrderItem) As Boolean
        ' Only items in the Trials category that have BuildActions set.
        Return (p_Item.CategoryID = enProductCategories.Trials AndAlso p_Item.BuildActions = True)
    End Function

    Private Sub ensureOrderItemsExists()
        If m_oOrderItems Is Nothing Then
            m_oOrderItems = New List(Of OrderItem)
        End If
    End Sub

#Region "Add"

    ''' <summary>
    ''' Gives the item a new Guid key, overwriting any it had. ByRef lets an event item be swapped
    ''' for a SeminarOrderItem, which the caller then sees.
    ''' </summary>
    Public Sub AddItem(ByRef p_oOrderItem As OrderItem) Implements ICustomerOrder.AddItem
        ensureOrderItemsExists()
        p_oOrderItem.OrderItemID = Guid.NewGuid
        ' Event items become SeminarOrderItem so that AddRegistrations later turns them into
        ' seminar registration actions.
        If p_oOrderItem.CategoryID = enProductCategories.vvEvent _
        Then
            Dim p_oSeminarItem As New SeminarOrderItem

            cHelperFunctions.Copy(p_oOrderItem, p_oSeminarItem)

            Dim p_oGuestDoc As New XmlDocument
            Dim p_oNode As XmlNode

            ' Guests are read from the order's stored OrderActions, so that field must hold
            ' well-formed XML here. The empty string written by CreateNewOrderInfoRow makes
            ' LoadXml throw.
            p_oGuestDoc.LoadXml(m_OrderInfo._OrderInfo(0).OrderActions)

            ' The guest price comes from the catalog's seminar prices, keyed by the item's product
            ' type id and the fixed USD currency.
            p_oSeminarItem.GuestPrice = _catalog.SeminarPrices.FindBySeminarIDCurrencyID(CInt(p_oOrderItem.ProductTypeID), CInt(_currencyID)).GuestPrice
            p_oSeminarItem.EventBasePrice = p_oSeminarItem.ListPrice
            ' Each Guest element in the stored actions adds a guest row and one guest price.
            ' Example: list price 200, guest price 50 and two Guest elements give 300, while
            ' EventBasePrice stays 200.
            For Each p_oNode In p_oGuestDoc.SelectNodes("//Guest")
                p_oSeminarItem.GuestTable.AddSeminarGuestRegistrationsRow(p_oSeminarItem.RegistrationID, _
                                                                -1, _
                                                                p_oNode.Attributes("FirstName").Value, _
                                                                p_oNode.Attributes("LastName").Value, _
                                                                p_oNode.Attributes("City").Value, _
                                                                p_oNode.Attributes("State").Value, _
                                                                p_oSeminarItem.RegistrationGUID, _
                                                                Guid.NewGuid, _
                                                                p_oNode.Attributes("EmailAddress").Value)
                p_oSeminarItem.ListPrice += p_oSeminarItem.GuestPrice


            Next
            p_oOrderItem = p_oSeminarItem
        End If


        m_oOrderItems.Add(p_oOrderItem)
        RaiseEvent OrderItemAdded(p_oOrderItem)
    End Sub
    ''' <summary>
    ''' Creates a bare item from the product type id only. Pricing and configuration are left to the
    ''' caller.
    ''' </summary>
    Public Sub AddItem(ByVal p_iProductTypeID As Integer) Implements ICustomerOrder.AddItem
        'No initialziation is done here because that occurrs on the form.
        Dim pItem As New OrderItem(p_iProductTypeID)
        ensureOrderItemsExists()
        pItem.OrderItemID = Guid.NewGuid
        m_oOrderItems.Add(pItem)

        RaiseEvent OrderItemAdded(pItem)

    End Sub
    ''' <summary>
    ''' Like AddItem but also syncs the list into the dataset before raising OrderItemAdded. It has
    ''' no event-item conversion.
    ''' </summary>
    Public Sub AddItemAndSynch(ByRef p_oOrderItem As OrderItem) Implements ICustomerOrder.AddItemAndSynch
        ensureOrderItemsExists()
        p_oOrderItem.OrderItemID = Guid.NewGuid
        m_oOrderItems.Add(p_oOrderItem)
        SynchOrderItems()
        RaiseEvent OrderItemAdded(p_oOrderItem)
    End Sub
#End Region

#Region "Get"

    Public Function TaxItem() As OrderItem Implements ICustomerOrder.TaxItem
        ' Returns the first sales-tax item, or Nothing when there is none.
        Return m_oOrderItems.Find(AddressOf IsTaxItem)
    End Function
    Public Function TaxableItems() As List(Of OrderItem) Implements ICustomerOrder.TaxableItems
        ' Every item except sales tax, so shipping and discount lines are included.
        Return m_oOrderItems.FindAll(AddressOf IsTaxable)
    End Function
    Private Function IsTaxable(ByVal p_Item As OrderItem) As Boolean
        Return Not IsTaxItem(p_Item)
    End Function
    Private Function IsTaxItem(ByVal p_Item As OrderItem) As Boolean
        Dim p_Value As Integer = enStaticProductTypes.SalesTax
        Return p_Item.ProductTypeID = p_Value
    End Function
    ''' <summary>
    ''' Returns a new empty OrderItem rather than Nothing when the key is Guid.Empty or matches no
    ''' item, so callers cannot use Nothing to detect a missing item.
    ''' </summary>
    Public Function GetItem(ByVal ItemKey As System.Guid) As OrderItem Implements ICustomerOrder.GetItem
        Dim oNewItem As OrderItem
        m_iKeyToFind = ItemKey
        If m_iKeyToFind <> System.Guid.Empty Then
            oNewItem = m_oOrderItems.Find(AddressOf OrderItemHasKey)
        End If
        If Not oNewItem Is Nothing Then
            Return oNewItem
        Else
            Return New OrderItem()

        End If

    End Function

#End Region

#Region "Remove"

    ''' <summary>
    ''' An empty key removes nothing but still raises OrderChanged. An unknown key gives
    ''' Remove(Nothing), which leaves the list unchanged.
    ''' </summary>
    Public Sub RemoveItem(ByVal ItemKey As System.Guid) Implements ICustomerOrder.RemoveItem
        Dim oItem As OrderItem
        m_iKeyToFind = ItemKey
        If m_iKeyToFind <> System.Guid.Empty Then
            oItem = m_oOrderItems.Find(AddressOf OrderItemHasKey)
            m_oOrderItems.Remove(oItem)
        End If
        m_iKeyToFind = System.Guid.Empty
        RaiseEvent OrderChanged()
    End Sub


#End Region

#Region "Credits"

    Public Function AddableCredits() As List(Of OrderItem) Implements ICustomerOrder.AddableCredits
        Dim oNewCreditCollection As New List(Of OrderItem)
        oNewCreditCollection = m_oOrderItems.FindAll(AddressOf ItemIsCredit)
        Return oNewCreditCollection
    End Function
    Private Function ItemIsCredit(ByVal p_oItem As OrderItem) As Boolean
        Return False
    End Function
#End Region

    Private Function OrderItemHasKey(ByVal p_oItem As OrderItem) As Boolean
        ' Compares against the shared m_iKeyToFind, so that field must be set just before Find or
        ' FindAll uses this predicate.
        If p_oItem.OrderItemID = m_iKeyToFind Then
            Return True
        Else
            Return False
        End If
    End Function


#Region "New info row creation"

    Private Sub CreateNewOrderInfoRow()
        ' Default order: CustomerID 0, OrderID -1 for an unsaved order, creator and modifier 1,
        ' status 1, and empty OrderActions and OrderMessages that later code tests against
        ' String.Empty.
        Dim newCustomerOrderRow As OrderInfo.OrderInfoRow = m_OrderInfo._OrderInfo.NewOrderInfoRow
        With newCustomerOrderRow
            .CustomerID = 0
            .OrderID = -1
            .CreationDate = Date.Now
            .CreatedBy = 1
            .ModifiedBy = 1
            .ExecutionDate = Date.Now
            .OrderStatusTypeID = 1
            .OrderActions = ""
            .PMethodTypeID = 0
            .SMethodTypeID = 0
            .ProcessedDate = New System.DateTime(622520640000000000)
            .ModifiedDate = Date.Now()
            .OrderMessages = ""
        End With
        m_OrderInfo._OrderInfo.AddOrderInfoRow(newCustomerOrderRow)
    End Sub
    Private Sub CreateNewOrderContactInfo()
        ' Blank contact row tied to the current OrderID. The column names differ from iContactInfo
        ' names (FName, LName, HomePhone) in the overload below.
        Dim newContactInfoRow As OrderInfo.OrderContactInfoRow = m_OrderInfo.OrderContactInfo.NewOrderContactInfoRow
        With newContactInfoRow
            .OrderID = OrderID
            .Sal = ""
            .FirstName = ""
            .MI = ""
            .LastName = ""
            .Suffix = ""
            .Company = ""
            .Email = ""
            .Phone = ""
        End With
        m_OrderInfo.OrderContactInfo.AddOrderContactInfoRow(newContactInfoRow)
    End Sub
    Private Sub CreateNewOrderContactInfo(ByVal p_CustomerContactInfo As iContactInfo)
        ' Maps the customer's FName, LName and HomePhone onto the row's FirstName, LastName and
        ' Phone.
        Dim newContactInfoRow As OrderInfo.OrderContactInfoRow = m_OrderInfo.OrderContactInfo.NewOrderContactInfoRow
        With newContactInfoRow
            .OrderID = OrderID
            .Sal = p_CustomerContactInfo.Sal
            .FirstName = p_CustomerContactInfo.FName
            .MI = p_CustomerContactInfo.MI
            .LastName = p_CustomerContactInfo.LName
            .Suffix = p_CustomerContactInfo.Suffix
            .Company = p_CustomerContactInfo.Company
            .Email = p_CustomerContactInfo.Email
            .Phone = p_CustomerContactInfo.HomePhone
        End With
        m_OrderInfo.OrderContactInfo.AddOrderContactInfoRow(newContactInfoRow)


    End Sub
    Private Sub CreateNewPaymentInfoRow(ByVal p_CustPayPrefs As cBillingPref)
        ' PaymentTypeID 6 is the default for a new order. OrderAmount is a snapshot of OrderTotal
        ' and is only refreshed by code that writes it later, such as SetOrderItems.
        Dim newPaymentInfoRow As OrderInfo.OrderPaymentsRow = m_OrderInfo.OrderPayments.NewOrderPaymentsRow
        With newPaymentInfoRow
            .PaymentDate = OrderInfoRow.ExecutionDate
            .OrderID = OrderID
            .CustomerID = CustomerID
            .PaymentTypeID = 6
            .OrderAmount = OrderTotal
            .Status = ""
            .Approval = ""
            .SponsoringCustID = -1
            .PaymentInfo = ""
            .CCExpire = p_CustPayPrefs.CCExpire
            .CCTypeID = p_CustPayPrefs.CCTypeID
        End With
        m_OrderInfo.OrderPayments.AddOrderPaymentsRow(newPaymentInfoRow)
    End Sub
    Private Sub CreateNewPaymentInfoRow()
        ' Same defaults as the overload above but with no card data: empty expiry and card type 0.
        Dim newPaymentInfoRow As OrderInfo.OrderPaymentsRow = m_OrderInfo.OrderPayments.NewOrderPaymentsRow
        With newPaymentInfoRow
            .PaymentDate = OrderInfoRow.ExecutionDate
            .OrderID = OrderID
            .CustomerID = CustomerID
            .PaymentTypeID = 6
            .OrderAmount = OrderTotal
            .Status = ""
            .Approval = ""
            .SponsoringCustID = -1
            .PaymentInfo = ""
            .CCExpire = ""
            .CCTypeID = 0
        End With
        m_OrderInfo.OrderPayments.AddOrderPaymentsRow(newPaymentInfoRow)
    End Sub
    'create new blank address OrderInfoDateset OrderAddressInfo Type: billing
    Private Sub CreateNewBillingAddress()
        ' Blank billing row (type 3). -1 in the three lookup ids means none has been chosen yet.
        Dim newAddressInfoRow As OrderInfo.OrderAddressInfoRow = m_OrderInfo.OrderAddressInfo.NewOrderAddressInfoRow
        With newAddressInfoRow
            .OrderID = OrderID
            .AddressTypeID = 3
            .AdrLine1 = ""
            .AdrLine2 = ""
            .City = ""
            .State = ""
            .PostCode = ""
            .Country = ""
            .CountryID = -1
            .RegionID = -1
            .CityStateZipID = -1

        End With
        m_OrderInfo.OrderAddressInfo.AddOrderAddressInfoRow(newAddressInfoRow)
    End Sub
    Private Sub CreateNewBillingAddress(ByVal p_CustBillingAddress As iAddress)
        ' Billing row (type 3) copied field by field from the customer's billing address.
        Dim newAddressInfoRow As OrderInfo.OrderAddressInfoRow = m_OrderInfo.OrderAddressInfo.NewOrderAddressInfoRow
        With newAddressInfoRow
            .OrderID = OrderID
            .AddressTypeID = 3
            .AdrLine1 = p_CustBillingAddress.AddressLn1
            .AdrLine2 = p_CustBillingAddress.AddressLn2
            .City = p_CustBillingAddress.City
            .State = p_CustBillingAddress.State
            .PostCode = p_CustBillingAddress.PostCode
            .Country = p_CustBillingAddress.Country
            .CountryID = p_CustBillingAddress.CountryID
            .RegionID = p_CustBillingAddress.RegionID
            .CityStateZipID = p_CustBillingAddress.CityStateZipID
        End With
        m_OrderInfo.OrderAddressInfo.AddOrderAddressInfoRow(newAddressInfoRow)
    End Sub
    'create new address OrderInfoDateset OrderAddressInfo Type: Shipping
    Private Sub CreateNewShippingAddress(ByVal p_CustShippingAddress As iAddress)
        ' Shipping row (type 4). getShippingPackage later reads the shipping address through
        ' OrderAddresses.
        Dim newAddressInfoRow As OrderInfo.OrderAddressInfoRow = m_OrderInfo.OrderAddressInfo.NewOrderAddressInfoRow
        With newAddressInfoRow
            .OrderID = OrderID
            .AddressTypeID = 4
            .AdrLine1 = p_CustShippingAddress.AddressLn1
            .AdrLine2 = p_CustShippingAddress.AddressLn2
            .City = p_CustShippingAddress.City
            .State = p_CustShippingAddress.State
            .PostCode = p_CustShippingAddress.PostCode
            .Country = p_CustShippingAddress.Country
            .CountryID = p_CustShippingAddress.CountryID
            .RegionID = p_CustShippingAddress.RegionID
            .CityStateZipID = p_CustShippingAddress.CityStateZipID
        End With
        m_OrderInfo.OrderAddressInfo.AddOrderAddressInfoRow(newAddressInfoRow)
    End Sub
    'create new address OrderInfoDateset OrderAddressInfo Type: Primary
    Private Sub CreateNewPrimaryAddress(ByVal p_PrimaryAddress As iAddress)
        ' Primary row (type 1). AddRetentionActions reads the CountryID of this row to decide the
        ' domestic flag.
        Dim newAddressInfoRow As OrderInfo.OrderAddressInfoRow = m_OrderInfo.OrderAddressInfo.NewOrderAddressInfoRow
        With newAddressInfoRow
            .OrderID = OrderID
            .AddressTypeID = 1
            .AdrLine1 = p_PrimaryAddress.AddressLn1
            .AdrLine2 = p_PrimaryAddress.AddressLn2
            .City = p_PrimaryAddress.City
            .State = p_PrimaryAddress.State
            .PostCode = p_PrimaryAddress.PostCode
            .Country = p_PrimaryAddress.Country
            .CountryID = p_PrimaryAddress.CountryID
            .RegionID = p_PrimaryAddress.RegionID
            .CityStateZipID = p_PrimaryAddress.CityStateZipID
        End With
        m_OrderInfo.OrderAddressInfo.AddOrderAddressInfoRow(newAddressInfoRow)
    End Sub
    Private Sub CreateNewCustomerShipmentsRow()
        Dim newCustomerShipmentsRow As OrderInfo.CustomerShipmentsRow = m_OrderInfo.CustomerShipments.NewCustomerShipmentsRow()
        With newCustomerShipmentsRow
            .AddressLn1 = String.Empty
            .AddressLn2 = String.Empty
            .Attn = String.Empty
            .City = String.Empty
            .Country = String.Empty
            .CustomerID = CustomerID
            .Email = String.Empty
            .ModDate = DateTime.Now
            .OrderID = OrderID
            .ShipmentID = -1
            .Phone = String.Empty
            .ShippingMethodID = -1
            .ShippingPackagesRowID = -1
            .ShippingStatusID = -1
            .State = String.Empty
            .TrackingNumber = String.Empty
            .Zip = String.Empty
        End With
        m_OrderInfo.CustomerShipments.Rows.Add(newCustomerShipmentsRow)

    End Sub
#End Region

#Region "synch to info rows"
    Private Sub SynchContactInfo()
        ' Pushes the contact wrapper into row 0, copying only the fields that differ and mapping
        ' FName, LName and HomePhone to the row's names.
        With OrderContactInfoRow
            Dim m_OrderConInfo As iContactInfo = OrderContactInfo
            If Not .Sal = m_OrderConInfo.Sal Then .Sal = m_OrderConInfo.Sal
            If Not .FirstName = m_OrderConInfo.FName Then .FirstName = m_OrderConInfo.FName
            If Not .MI = m_OrderConInfo.MI Then .MI = m_OrderConInfo.MI
            If Not .LastName = m_OrderConInfo.LName Then .LastName = m_OrderConInfo.LName
            If Not .Suffix = m_OrderConInfo.Suffix Then .Suffix = m_OrderConInfo.Suffix
            If Not .Company = m_OrderConInfo.Company Then .Company = m_OrderConInfo.Company
            If Not .Email = m_OrderConInfo.Email Then .Email = m_OrderConInfo.Email
            If Not .Phone = m_OrderConInfo.HomePhone Then .Phone = m_OrderConInfo.HomePhone
        End With
    End Sub
    Private Sub SynchPaymentinfo()
        ' Currency is synced first. Payment type then decides whether card fields are copied or
        ' cleared.
        With OrderPaymentInfoRow
            SynchCurrencyIntoPaymentinfo()
            If Not .PaymentTypeID = m_OrderPaymentInfo.PaymentTypeID Then .PaymentTypeID = m_OrderPaymentInfo.PaymentTypeID

            'When a different payment method is selected, the cc fields will be
            'blanked and set to zero, respectively.
            Select Case m_OrderPaymentInfo.PaymentTypeID
                ' Only credit-card payments keep expiry and card type. Every other type blanks the
                ' expiry and sets card type to Nothing, which stores 0, while still copying
                ' PaymentInfo.
                Case enPaymentTypes.CreditCard
                    If Not .CCExpire = m_OrderPaymentInfo.CCExpire Then .CCExpire = m_OrderPaymentInfo.CCExpire
                    If Not .CCTypeID = m_OrderPaymentInfo.CCTypeID Then .CCTypeID = m_OrderPaymentInfo.CCTypeID
                    If Not .PaymentInfo = m_OrderPaymentInfo.Paymentinfo Then .PaymentInfo = m_OrderPaymentInfo.Paymentinfo
                Case Else
                    .CCExpire = String.Empty
                    .CCTypeID = Nothing
                    .PaymentInfo = m_OrderPaymentInfo.Paymentinfo
            End Select
        End With
    End Sub
    Private Sub SynchCurrencyIntoPaymentinfo()
        ' Reads OrderPaymentInfoRow, so a payment row is created if none exists yet.
        If Not m_OrderPaymentInfo.CurrencyID = OrderPaymentInfoRow.CurrencyID Then
            OrderPaymentInfoRow.CurrencyID = m_OrderPaymentInfo.CurrencyID
        End If
    End Sub
    ''' <summary>
    ''' Makes the OrderItems table match the item list. A row and an item count as the same line
    ''' when their product type and payment frequency match. Prices, quantity and discounts are
    ''' values that get copied, not part of the match.
    ''' </summary>
    Private Sub SynchOrderItems()
        'nuke the deleted order items from the table.
        If m_OrderInfo.OrderItems.Rows.Count > 0 Then
            ' Walks backwards because Delete on a row that was never saved removes it from Rows at
            ' once, which would shift later indexes in a forward walk.
            For i As Integer = m_OrderInfo.OrderItems.Rows.Count - 1 To 0 Step -1
                Dim p_oRow As OrderInfo.OrderItemsRow = CType(m_OrderInfo.OrderItems.Rows(i), OrderInfo.OrderItemsRow)
                Dim p_found As Boolean = False
                If p_oRow.RowState <> DataRowState.Deleted Then
                    For Each longItem As OrderItem In m_oOrderItems
                        If longItem.ProductTypeID = p_oRow.SubItemTypeID And longItem.PaymentFrequencyID = p_oRow.PaymentFrequencyID Then
                            p_found = True
                            Exit For
                        End If
                    Next
                    If Not p_found Then
                        p_oRow.Delete()
                        i -= 1
                    End If
                End If
            Next
        End If
        If Me.OrderID = -1 Then
            If m_OrderInfo.OrderItems.GetChanges(System.Data.DataRowState.Deleted) IsNot Nothing Then
                m_OrderInfo.OrderItems.GetChanges(System.Data.DataRowState.Deleted).AcceptChanges()
            End If

        End If
        Try
            If m_oOrderItems.Count > 0 Then
                For Each p_oOrderItem As OrderItem In m_oOrderItems
                    Dim p_found As Boolean = False
                    For i As Integer = m_OrderInfo.OrderItems.Rows.Count - 1 To 0 Step -1
                        Dim p_oRow As OrderInfo.OrderItemsRow = CType(m_OrderInfo.OrderItems.Rows(i), OrderInfo.OrderItemsRow)
                        With p_oRow
                            ' This pass only updates rows loaded from storage (not Added, not
                            ' Deleted), copying each differing price, quantity or discount field
                            ' from the item.
                            If .RowState <> DataRowState.Deleted And .RowState <> DataRowState.Added Then
                                If .SubItemTypeID = p_oOrderItem.ProductTypeID And .PaymentFrequencyID = p_oOrderItem.PaymentFrequencyID Then
                                    'this is only checking for existence, everything else should be a duplicate of what's in the database
                                    p_found = True
                                    If .PaymentFrequencyID <> p_oOrderItem.PaymentFrequencyID Then .PaymentFrequencyID = p_oOrderItem.PaymentFrequencyID
                                    If .ListPrice <> p_oOrderItem.ListPrice Then .ListPrice = p_oOrderItem.ListPrice
                                    If .Quantity <> p_oOrderItem.Quantity Then .Quantity = p_oOrderItem.Quantity
                                    If .FinalPrice <> p_oOrderItem.FinalPrice Then .FinalPrice = p_oOrderItem.FinalPrice
                                    If .Discount <> p_oOrderItem.Discount Then .Discount = p_oOrderItem.Discount
                                    If .ManualDiscount <> p_oOrderItem.ManualDiscount Then .ManualDiscount = p_oOrderItem.ManualDiscount
                                    Exit For
                                Else
                                    p_found = False
                                End If
                            Else
                                p_found = False
                            End If
                        End With
                    Next
                    'test added and matching in database.
                    For i As Integer = m_OrderInfo.OrderItems.Rows.Count - 1 To 0 Step -1
                        Dim p_oRow As OrderInfo.OrderItemsRow = CType(m_OrderInfo.OrderItems.Rows(i), OrderInfo.OrderItemsRow)
                        With p_oRow
                            ' Rows added in this session count as already present. Non-tax rows
                            ' must also match FinalPrice, so a changed price gives a second row;
                            ' the tax row instead takes the item's new FinalPrice.
                            If .RowState = DataRowState.Added AndAlso .SubItemTypeID <> enStaticProductTypes.SalesTax Then
                                If .SubItemTypeID = p_oOrderItem.ProductTypeID And .PaymentFrequencyID = p_oOrderItem.PaymentFrequencyID And .FinalPrice = p_oOrderItem.FinalPrice Then
                                    p_found = True
                                End If
                            ElseIf .RowState = DataRowState.Added AndAlso .SubItemTypeID = enStaticProductTypes.SalesTax Then
                                If .SubItemTypeID = p_oOrderItem.ProductTypeID And .PaymentFrequencyID = p_oOrderItem.PaymentFrequencyID And .FinalPrice <> p_oOrderItem.FinalPrice Then
                                    .FinalPrice = p_oOrderItem.FinalPrice
                                    p_found = True
                                ElseIf .SubItemTypeID = p_oOrderItem.ProductTypeID And .PaymentFrequencyID = p_oOrderItem.PaymentFrequencyID And .FinalPrice = p_oOrderItem.FinalPrice Then
                                    p_found = True
                                End If
                            End If
                        End With
                    Next
                    ' No stored or added row matched, so a new row is written with this order's id
                    ' and the item's values.
                    If Not p_found Then
                        Dim p_oNewRow As OrderInfo.OrderItemsRow = m_OrderInfo.OrderItems.NewOrderItemsRow
                        With p_oNewRow
                            .OrderID = OrderID
                            .SubItemTypeID = p_oOrderItem.ProductTypeID
                            .PaymentFrequencyID = p_oOrderItem.PaymentFrequencyID
                            .ListPrice = p_oOrderItem.ListPrice
                            .Quantity = p_oOrderItem.Quantity
                            .FinalPrice = p_oOrderItem.FinalPrice
                            .Discount = p_oOrderItem.Discount
                            .ManualDiscount = p_oOrderItem.ManualDiscount
                        End With
                        m_OrderInfo.OrderItems.AddOrderItemsRow(p_oNewRow)
                    End If

                Next

            End If

        Catch ex As Exception
        End Try


    End Sub
    Private Sub SynchBillingAddress()
        ' Reads the billing wrapper through the field, so m_OrderAddresses must be set before this
        ' runs. Each column is written only when it differs.
        Dim m_OrderAddress As iAddress = m_OrderAddresses.BillingAddress
        With BillingAddressRow
            If Not .AddressTypeID = m_OrderAddress.AddressType Then .AddressTypeID = m_OrderAddress.AddressType
            If Not .AdrLine1 = m_OrderAddress.AddressLn1 Then .AdrLine1 = m_OrderAddress.AddressLn1
            If Not .AdrLine2 = m_OrderAddress.AddressLn2 Then .AdrLine2 = m_OrderAddress.AddressLn2
            If Not .City = m_OrderAddress.City Then .City = m_OrderAddress.City
            If Not .State = m_OrderAddress.State Then .State = m_OrderAddress.State
            If Not .PostCode = m_OrderAddress.PostCode Then .PostCode = m_OrderAddress.PostCode
            If Not .Country = m_OrderAddress.Country Then .Country = m_OrderAddress.Country
            If Not .CountryID = m_OrderAddress.CountryID Then .CountryID = m_OrderAddress.CountryID
            If Not .RegionID = m_OrderAddress.RegionID Then .RegionID = m_OrderAddress.RegionID
            If Not .CityStateZipID = m_OrderAddress.CityStateZipID Then .CityStateZipID = m_OrderAddress.CityStateZipID

        End With
    End Sub
    Private Sub SynchCustomerShipment()
        If Not m_oCustomerShipment Is Nothing OrElse _
           Not String.IsNullOrEmpty(CustomerShipmentRow.AddressLn1) OrElse _
           Not String.IsNullOrEmpty(CustomerShipmentRow.Attn) Then
            With Me.CustomerShipmentRow
                If Not .AddressLn1 = m_oCustomerShipment.AddressLn1 Then .AddressLn1 = m_oCustomerShipment.AddressLn1
                If Not .AddressLn2 = m_oCustomerShipment.AddressLn2 Then .AddressLn2 = m_oCustomerShipment.AddressLn2
                If Not .Attn = m_oCustomerShipment.Attn Then .Attn = m_oCustomerShipment.Attn
                If Not .City = m_oCustomerShipment.City Then .City = m_oCustomerShipment.City
                If Not .Country = m_oCustomerShipment.Country Then .Country = m_oCustomerShipment.Country
                If Not .Email = m_oCustomerShipment.Email Then .Email = m_oCustomerShipment.Email
                If Not .Phone = m_oCustomerShipment.Phone Then .Phone = m_oCustomerShipment.Phone
                If Not .ShippingMethodID = m_oCustomerShipment.ShippingMethodID Then .ShippingMethodID = m_oCustomerShipment.ShippingMethodID
                If Not .State = m_oCustomerShipment.State Then .State = m_oCustomerShipment.State
                If Not .TrackingNumber = m_oCustomerShipment.TrackingNumber Then .TrackingNumber = m_oCustomerShipment.TrackingNumber
                If Not .Zip = m_oCustomerShipment.Zip Then .Zip = m_oCustomerShipment.Zip
                If Not .ShippingStatusID = m_oCustomerShipment.ShippingStatusID Then .ShippingStatusID = m_oCustomerShipment.ShippingStatusID
                If String.IsNullOrEmpty(CustomerShipmentRow.AddressLn1) AndAlso String.IsNullOrEmpty(CustomerShipmentRow.Attn) Then
                    CustomerShipmentRow.Delete()
                End If
            End With
        End If

    End Sub
    Public Sub SynchData() Implements ICustomerOrder.SynchData
        ' Pushes every wrapper and the item list into their rows. Billing address, contact,
        ' shipment, items and payment are done in that order.
        SynchBillingAddress()
        SynchContactInfo()
        SynchCustomerShipment()
        SynchOrderItems()
        SynchPaymentinfo()
    End Sub
#End Region



    ''' <summary>
    ''' Basic build: clears earlier actions, syncs rows, then appends actions in a fixed order and
    ''' finally serializes the list into OrderActions. AddBillingAction runs first, so billing items
    ''' and the billing action lead the list.
    ''' </summary>
    Public Sub BuildActions() Implements ICustomerOrder.BuildActions
        m_OrderActionList.Clear()
        SynchData()
        AddBillingAction()
        AddPurchaseSubscriptionActions()
        AddShippingPackages()
        AddTrialActions()
        AddPurchasePluginActions()
        AddCustomerCreditActions()
        AddRegistrations()
        AddRetentionActions()
        OrderInfoRow.OrderActions = m_OrderActionList.BuildOrderXML

    End Sub

    ''' <summary>
    ''' A customer who already has a subscription gets change actions with the existing one
    ''' cancelled. Without one, a plain purchase is added. This overload also adds customer-source,
    ''' referral, retention and the credential/email pair that AddOptionDynamicsEmailAction adds for
    ''' the ProductType.OptionDynamics item.
    ''' </summary>
    Public Sub BuildActions(ByRef p_Customer As CustomerInfo) Implements ICustomerOrder.BuildActions
        m_OrderActionList.Clear()
        SynchData()
        AddBillingAction()
        If CustomerHasSubscription(p_Customer) = True Then
            AddChangeSubscriptionActions(p_Customer, enSubscriptionChangeTypes.VVCancelled)

        Else
            'customer doesn't have an sub add
            'a cancellation and a new add.
            AddPurchaseSubscriptionActions()
        End If
        AddRegistrations()
        AddShippingPackages()
        AddTrialActions()
        AddPurchasePluginActions()
        AddCustomerCreditActions()
        AddCustomerDataAction(p_Customer)
        AddReferralCredit(p_Customer)
        AddRetentionActions()
        AddOptionDynamicsEmailAction(p_Customer)
        OrderInfoRow.OrderActions = m_OrderActionList.BuildOrderXML
    End Sub

    Public Sub BuildActions(ByRef custInfo As CustomerInfo, ByVal isRenewAction As Integer) Implements ICustomerOrder.BuildActions
        m_OrderActionList.Clear()
        SynchData()
        AddBillingAction()
        If CustomerHasSubscription(custInfo) = True Then
            If isRenewAction = 99 Then 'case CIMS.cOrderAdd.RenewSubscriptionValue
                ' The renew path folds everything built so far into one renew action. It relies on
                ' AddBillingAction having just run, so the list holds only billing items followed
                ' by the billing action.
                AddRenewSubscriptionAction(custInfo)
            Else
                AddChangeSubscriptionActions(custInfo, enSubscriptionChangeTypes.VVCancelled)
            End If
        Else
            'customer doesn't have an sub add
            'a cancellation and a new add.
            AddPurchaseSubscriptionActions()
        End If
        AddRegistrations()
        AddShippingPackages()
        AddTrialActions()
        AddPurchasePluginActions()
        AddCustomerCreditActions()
        AddCustomerDataAction(custInfo)
        AddReferralCredit(custInfo)
        AddRetentionActions()
        OrderInfoRow.OrderActions = m_OrderActionList.BuildOrderXML
    End Sub
    ''' <summary>
    ''' Same as the customer overload, except that a subscription change gives the new subscription
    ''' the passed access end date instead of one computed from the payment frequency.
    ''' </summary>
    Public Sub BuildActions(ByRef custInfo As CustomerInfo, ByVal newSubscriptionAccessEndDate As Date) Implements ICustomerOrder.BuildActions

        m_OrderActionList.Clear()
        SynchData()
        AddBillingAction()
        If CustomerHasSubscription(custInfo) = True Then
            AddChangeSubscriptionActions(custInfo, newSubscriptionAccessEndDate, enSubscriptionChangeTypes.VVCancelled)
        Else
            'customer doesn't have an sub add
            'a cancellation and a new add.
            AddPurchaseSubscriptionActions()
        End If
        AddRegistrations()
        AddShippingPackages()
        AddTrialActions()
        AddPurchasePluginActions()
        AddCustomerCreditActions()
        AddCustomerDataAction(custInfo)
        AddReferralCredit(custInfo)
        AddRetentionActions()
        AddOptionDynamicsEmailAction(custInfo)
        OrderInfoRow.OrderActions = m_OrderActionList.BuildOrderXML
    End Sub
    ''' <summary>
    ''' Builds no subscription purchase or change actions at all. Billing, registrations, shipping,
    ''' trials, plugins, credits, customer data, referral and retention are still added.
    ''' </summary>
    Public Sub BuildActions(ByRef p_Customer As CustomerInfo, ByVal shouldHandleChangeSubscriptionAction As Boolean, ByVal fromEcom As Boolean) Implements ICustomerOrder.BuildActions
        m_OrderActionList.Clear()
        SynchData()
        AddBillingAction()

        AddRegistrations()
        AddShippingPackages()
        AddTrialActions()
        AddPurchasePluginActions()
        AddCustomerCreditActions()
        AddCustomerDataAction(p_Customer)
        AddReferralCredit(p_Customer)
        AddRetentionActions()
        OrderInfoRow.OrderActions = m_OrderActionList.BuildOrderXML

    End Sub
    Public Sub BuildActions(ByRef p_Customer As CustomerInfo, ByVal p_ForRefund As Boolean) Implements ICustomerOrder.BuildActions
        m_OrderActionList.Clear()
        SynchData()
        AddBillingAction()

        ' For a refund, each billing item's discount becomes a credit and the line is zeroed.
        ' Example: discount 15 gives CreditPrice 15, Discount 0, ListPrice 0 and FinalPrice 0 - 15
        ' = -15.
        If p_ForRefund = True Then
            For Each refundItem As cBillingItemAction In m_OrderActionList.GetAllBillingItems

                'billing for customer credit
                refundItem.CreditPrice = refundItem.Discount
                refundItem.Discount = 0
                refundItem.ListPrice = 0
                refundItem.FinalPrice = refundItem.ListPrice - System.Math.Abs(refundItem.CreditPrice)
            Next
        End If
        ' Refund builds stop after billing, so no subscription, shipping, trial or other actions
        ' are added.
        If p_ForRefund = False Then
            If CustomerHasSubscription(p_Customer) = True Then
                AddChangeSubscriptionActions(p_Customer, enSubscriptionChangeTypes.VVCancelled)


            Else
                'customer doesn't have an sub add
                'a cancellation and a new add.
                AddPurchaseSubscriptionActions()
            End If
            AddRegistrations()
            AddShippingPackages()
            AddTrialActions()
            AddPurchasePluginActions()
            AddCustomerCreditActions()
            AddCustomerDataAction(p_Customer)
            AddReferralCredit(p_Customer)
            AddRetentionActions()
        End If
        OrderInfoRow.OrderActions = m_OrderActionList.BuildOrderXML

    End Sub

    Public Sub AddRetentionActions() Implements ICustomerOrder.AddRetentionActions
        Dim isDomestic As Boolean = False
        ' The domestic flag comes from the primary address (type 1): CountryID 226 counts as
        ' domestic, anything else as not. The query below matches correspondence rows on this
        ' flag.
        If Not m_OrderInfo.OrderAddressInfo.Select("AddressTypeId=1")(0) Is Nothing Then
            If (CType(m_OrderInfo.OrderAddressInfo.Select("AddressTypeId=1")(0), OrderInfo.OrderAddressInfoRow).CountryID = 226) Then
                isDomestic = True
            Else
                isDomestic = False
            End If
        End If
        ' Orders paid by either Refer payment type get no retention correspondence at all.
        Select Case m_OrderInfo._OrderInfo(0).PMethodTypeID
            Case enPaymentTypes.ReferWhenFinalized, _
                 enPaymentTypes.Refer
                Return
        End Select
        If Not _catalog.OrderCorrespondence Is Nothing Then
            For Each odItem As OrderItem In OrderItems

                Dim productTypeId As Integer = odItem.ProductTypeID
                Dim trialFrequency As Integer = odItem.PaymentFrequencyID

                ' For each item, selects correspondence rows for its product type whose TrialFreq
                ' equals the item's frequency or is -1, which matches any frequency, and whose
                ' domestic flag matches.
                Dim rows As EnumerableRowCollection(Of CustCatalog.OrderCorrespondenceRow) = From c As CustCatalog.OrderCorrespondenceRow In _catalog.OrderCorrespondence
                                                              Where c.ProductTypeID = productTypeId And (c.TrialFreq = trialFrequency Or c.TrialFreq = -1) And c.ForDomesticResidents = isDomestic
                                                              Select c
                If rows.Count() > 0 Then

                    For Each odr As CustCatalog.OrderCorrespondenceRow In rows
                        Select Case odr.RTTypeID
                            Case CatalogUtility.enumRetentionActionType.email
                                addEmailAction(odr.DocID)
                            Case CatalogUtility.enumRetentionActionType.Letter
                                ' Letters are queued only when a shipment row exists, since the
                                ' print action is keyed to the shipment.
                                If OrderInfoData.CustomerShipments IsNot Nothing AndAlso OrderInfoData.CustomerShipments.Rows.Count > 0 Then AddQueuePrintAction(odr.DocID, m_OrderInfo._OrderInfo(0).CustomerID, OrderInfoData.CustomerShipments(0).ShipmentID)
                        End Select
                    Next

                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' The email action carries the order row's OrderID and this order's CustomerID, plus the given
    ''' email type id.
    ''' </summary>
    Public Sub addEmailAction(ByVal p_EmailTypeid As Integer) Implements ICustomerOrder.addEmailAction
        Dim retentionEmail As New cSendEmailAction

        With retentionEmail
            .EmailTypeID = p_EmailTypeid
            .OrderID = OrderInfoData._OrderInfo(0).OrderID
            .CustomerID = CustomerID
        End With
        m_OrderActionList.AddItem(retentionEmail)
    End Sub
    Public Sub AddRegistrations() Implements ICustomerOrder.AddRegistrations

        ' Only items that AddItem turned into SeminarOrderItem produce registrations. Items built
        ' by HydrateOrderItems or SetOrderItems are plain OrderItem and produce none.
        For Each p_oItem As OrderItem In m_oOrderItems
            If TypeOf (p_oItem) Is SeminarOrderItem Then

                m_OrderActionList.AddItem(BuildAddSeminarRegistrationAction(CType(p_oItem, SeminarOrderItem)))
            End If
        Next
    End Sub
    Private Function BuildAddSeminarRegistrationAction(ByVal p_registration As SeminarOrderItem) As cAddSeminarRegistrationAction
        ' Purchase date and modifier come from the order row's ModifiedDate and ModifiedBy, not
        ' the current time.
        Dim p_oAction As New cAddSeminarRegistrationAction
        p_oAction.SetRegistration(p_registration)
        p_oAction.OrderID = OrderID
        p_oAction.CustomerID = CustomerID
        p_oAction.ModifiedBy = OrderInfoRow.ModifiedBy
        p_oAction.PurchaseDate = OrderInfoRow.ModifiedDate
        Return p_oAction
    End Function

    ''' <summary>
    ''' Same flow as the public AddBillingAction, but item USD values are converted through the
    ''' ComboData currency table.
    ''' </summary>
    Private Sub AddBillingAction(ByRef p_isCustomPricingUsedForUSDEquiv As Boolean, ByRef p_ComboData As ComboData)
        Dim p_oAction As cBillingAction

        ' A negative OrderTotal gives a refund action carrying the absolute amount. Zero or more
        ' gives a billing action.
        If OrderTotal >= 0 Then
            p_oAction = BuildBillingAction()
        Else
            p_oAction = BuildRefundAction()
        End If
        If OrderItems.Count > 0 Then
            BuildBillingItemActions(p_isCustomPricingUsedForUSDEquiv, p_ComboData)
        End If
        p_oAction.USDCollected = GetUSDFromBillingItems()
        m_OrderActionList.AddItem(p_oAction)
    End Sub
    ''' <summary>
    ''' Item actions are appended before the billing action, so the billing action is always last.
    ''' AddRenewSubscriptionAction depends on that order.
    ''' </summary>
    Public Sub AddBillingAction() Implements ICustomerOrder.AddBillingAction
        Dim p_oAction As cBillingAction

        If OrderTotal >= 0 Then
            p_oAction = BuildBillingAction()
        Else
            p_oAction = BuildRefundAction()
        End If
        If OrderItems.Count > 0 Then
            BuildBillingItemActions()
        End If
        ' USDCollected sums every billing item action then in the list. BuildActions clears the
        ' list first, so it covers this build's items only.
        p_oAction.USDCollected = GetUSDFromBillingItems()
        m_OrderActionList.AddItem(p_oAction)
    End Sub
    ''' <summary>
    ''' Builds the billing or refund action without adding it or any item actions. USDCollected
    ''' therefore reflects whatever billing items are already in the list.
    ''' </summary>
    Public Function GetBillingAction() As cBillingAction Implements ICustomerOrder.GetBillingAction
        Dim p_oAction As cBillingAction

        If OrderTotal >= 0 Then

            p_oAction = BuildBillingAction()
        Else
            p_oAction = BuildRefundAction()
        End If

        p_oAction.USDCollected = GetUSDFromBillingItems()
        Return p_oAction

    End Function
    Public Function BuildBillingAction() As cBillingAction Implements ICustomerOrder.BuildBillingAction
        Dim p_oBillingAction As New cBillingAction


        With p_oBillingAction


            .PaymentDate = OrderInfoData._OrderInfo(0).ExecutionDate
            .OrderID = Me.OrderID
            .CustomerID = Me.CustomerID
            .PaymentTypeID = OrderPaymentPref.PaymentTypeID
            ' The amount is rounded to two places, e.g. 110.156 becomes 110.16. CurrencyID below
            ' is USD whatever the payment preferences say.
            .OrderAmount = Math.Round(OrderTotal, 2)
            .Status = CStr(1)
            .Approval = ""
            .SponsoringCustID = OrderPaymentInfoRow.SponsoringCustID
            .PaymentInfo = OrderPaymentPref.Paymentinfo
            .CCExpire = OrderPaymentPref.CCExpire
            .CCTypeID = OrderPaymentPref.CCTypeID
            ' Comments join the order's Information messages with its OrderComments text.
            .Comments = GetBillingComments()
            .CurrencyID = enCurrencies.USD  'always USD for new orders
        End With
        Return p_oBillingAction
    End Function
    Private Function BuildRefundAction() As cBillingAction
        Dim p_oRefundAction As New cRefundAction
        With p_oRefundAction
            .PaymentDate = OrderInfoData._OrderInfo(0).ExecutionDate
            .OrderID = Me.OrderID
            .CustomerID = Me.CustomerID
            .PaymentTypeID = OrderPaymentPref.PaymentTypeID
            ' The refund action stores the positive size of the negative total.
            ' SetPaymentInfoFromAction later turns it back negative when reading actions.
            .OrderAmount = Math.Abs(OrderTotal)
            .Status = CStr(1)
            .Approval = ""
            .SponsoringCustID = OrderPaymentInfoRow.SponsoringCustID
            .PaymentInfo = OrderPaymentPref.Paymentinfo
            .CCExpire = OrderPaymentPref.CCExpire
            .CCTypeID = OrderPaymentPref.CCTypeID
            .Comments = GetBillingComments()
            ' Example: comments containing "PreviousOrderID=1234." give index + 16, the length of
            ' the marker, and the text up to the next period, "1234", which is kept only when
            ' numeric.
            Dim index As Integer = OrderInfoRow.OrderComments.IndexOf("PreviousOrderID=")
            If index > -1 Then
                index += 16
                Dim idStr As String = OrderInfoRow.OrderComments.Substring(index, OrderInfoRow.OrderComments.IndexOf(".", index) - index)
                If IsNumeric(idStr) Then
                    .PreviousOrderID = idStr
                End If

            End If
        End With

        Return p_oRefundAction
    End Function

    '*************************************************************
    'Method: BuildBillingItemActions
    'Purpose: Translates order items to billing item actions
    '*************************************************************
    Private Sub BuildBillingItemActions()
        ' Walks the items from last to first, so item actions appear in reverse item order.
        For i As Integer = OrderItems.Count - 1 To 0 Step -1
            Dim p_oItem As OrderItem = OrderItems(i)
            m_OrderActionList.AddItem(BuildBillingItemAction(p_oItem))
        Next
    End Sub
    ''' <summary>
    ''' Builds the same item actions as AddBillingAction but returns them without touching the
    ''' action list.
    ''' </summary>
    Public Function GetBillingItemActions() As IEnumerable(Of cBillingItemAction) Implements ICustomerOrder.GetBillingItemActions
        Dim result As New List(Of cBillingItemAction)
        For i As Integer = OrderItems.Count - 1 To 0 Step -1
            Dim p_oItem As OrderItem = OrderItems(i)
            result.Add(BuildBillingItemAction(p_oItem))
        Next

        Return result
    End Function
    Public Sub addItemToBillingItemActions(ByRef itemToAdd As OrderItem) Implements ICustomerOrder.addItemToBillingItemActions
        ' Checks the type of the first action. A renew or change action owns its billing items, so
        ' the new item goes inside it; otherwise it is appended to the list.
        Dim billingAction As String = m_OrderActionList.Items(0).GetType.Name
        If billingAction = GetType(cRenewSubscriptionAction).Name Then
            CType(m_OrderActionList.Items(0), cRenewSubscriptionAction).BillingItems.Add(BuildBillingItemAction(itemToAdd))
        ElseIf billingAction = GetType(cChangeSubscriptionAction).Name Then
            CType(m_OrderActionList.Items(0), cChangeSubscriptionAction).BillingItems.Add(BuildBillingItemAction(itemToAdd))
        Else
            m_OrderActionList.AddItem(BuildBillingItemAction(itemToAdd))

        End If

        ' Then refreshes the billing action's amount and the payment row to the current
        ' OrderTotal. This needs a cBillingAction somewhere in the list.
        CType(m_OrderActionList.GetActionOfType(GetType(cBillingAction)), cBillingAction).OrderAmount = CType(OrderTotal, Decimal)
        CType(OrderPaymentInfoRow, OrderInfo.OrderPaymentsRow).OrderAmount = CType(OrderTotal, Decimal)
    End Sub
    Private Sub BuildBillingItemActions(ByRef p_isCustomPricingUsedForUSDEquiv As Boolean, ByRef p_ComboData As ComboData)
        For i As Integer = OrderItems.Count - 1 To 0 Step -1
            Dim p_oItem As OrderItem = OrderItems(i)
            m_OrderActionList.AddItem(BuildBillingItemAction(p_oItem, p_isCustomPricingUsedForUSDEquiv, p_ComboData))
        Next
    End Sub
    ''' <summary>
    ''' Both branches set USD and convert ListPrice through the USD ConversionRate in ComboData. The
    ''' ByRef flag is passed along without being read here.
    ''' </summary>
    Private Function BuildBillingItemAction(ByVal p_Item As OrderItem, _
                                ByRef p_isCustomPricingUsedForUSDEquiv As Boolean, _
                                ByRef p_ComboData As ComboData) As cBillingItemAction
        Dim p_oAction As New cBillingItemAction
        p_oAction.CopyFrom(p_Item)
        p_oAction.SubItemTypeID = p_Item.ProductTypeID
        If p_oAction.ListPrice <> 0 AndAlso p_oAction.FinalPrice >= 0 Then
            p_oAction.CurrencyID = enCurrencies.USD
            ' Example: ListPrice 90 with a USD rate of 0.9 gives 90 * (1 / 0.9) = 100.
            p_oAction.USDEquiv = p_Item.ListPrice * (CType(1, Decimal) / p_ComboData.typCurrency.FindByCurrencyID(enCurrencies.USD).ConversionRate)

            If p_oAction.USDEquiv = 0 And p_oAction.ListPrice <> 0 Then
                p_oAction.USDEquiv = p_oAction.ListPrice
            End If
        Else
            'subscription change pro rates and customer credits will have a negative price
            'and will be in USD...caan hadle prorates with USD EQUIV VALUE
            p_oAction.CurrencyID = enCurrencies.USD
            p_oAction.USDEquiv = p_oAction.ListPrice * (CType(1, Decimal) / p_ComboData.typCurrency.FindByCurrencyID(enCurrencies.USD).ConversionRate)
            ' Negative lines, such as prorates and credits, are always stored with a negative USD
            ' value, whatever the sign of the conversion.
            p_oAction.USDEquiv = -1 * (Math.Abs(p_oAction.USDEquiv))


        End If
        Return p_oAction
    End Function
    ''' <summary>
    ''' Copies the item into a billing item action. Positive priced lines get a USD equivalent from
    ''' the exchange rate or the catalog; credits and prorates get a negative one.
    ''' </summary>
    Public Function BuildBillingItemAction(ByVal p_Item As OrderItem) As cBillingItemAction Implements ICustomerOrder.BuildBillingItemAction
        Dim p_oAction As New cBillingItemAction
        p_oAction.CopyFrom(p_Item)
        p_oAction.SubItemTypeID = p_Item.ProductTypeID
        If p_oAction.ListPrice <> 0 AndAlso p_oAction.FinalPrice >= 0 Then
            p_oAction.CurrencyID = _currencyID
            Select Case CatalogUtility.GetProductCategory(p_Item.ProductTypeID, _catalog)
                Case 5, 7, 12

                    Dim locExchangeRate As Decimal = ExchangeRate
                    ' For product categories 5, 7 and 12 the USD value is FinalPrice divided by
                    ' ExchangeRate, rounded to two places. Example: 50 at rate 1.25 gives 40.
                    p_oAction.USDEquiv = Decimal.Round(p_Item.FinalPrice * (1 / locExchangeRate), 2)
                Case Else
                    ' Every other category takes its USD price from the catalog by price id and
                    ' the whole-number discount.
                    p_oAction.USDEquiv = CatalogUtility.GetUSDEquivPrice(p_Item.ProductPriceID, _catalog, CInt(p_oAction.Discount))
            End Select
            ' If the catalog gives 0 for a priced line, the list price is used as the USD value.
            If p_oAction.USDEquiv = 0 And p_oAction.ListPrice <> 0 Then
                p_oAction.USDEquiv = p_oAction.ListPrice
            End If
        Else
            'subscription change pro rates and customer credits will have a negative price
            'and will be in USD...caan hadle prorates with USD EQUIV VALUE
            Dim rate As Decimal = CatalogUtility.GetExchangeRate(p_Item.ProductTypeID, p_Item.PaymentFrequencyID, _currencyID, _catalog)
            p_oAction.CurrencyID = _currencyID
            ' Example: FinalPrice -20 at a rate of 1 gives -20, and any positive product is forced
            ' negative on the next line.
            p_oAction.USDEquiv = p_oAction.FinalPrice * rate
            p_oAction.USDEquiv = -1 * (Math.Abs(p_oAction.USDEquiv))

        End If

        Return p_oAction
    End Function
    Public Function GetBillingItemAction(ByVal p_Item As OrderItem) As cBillingItemAction Implements ICustomerOrder.GetBillingItemAction
        Return BuildBillingItemAction(p_Item)
    End Function
    Public Function GetUSDFromBillingItems() As Decimal Implements ICustomerOrder.GetUSDFromBillingItems
        Dim p_Items As List(Of cOrderActionBase) = m_OrderActionList.GetAllActionsOfType(GetType(cBillingItemAction))
        Dim usdTotal As Decimal = 0D
        Dim selector = DiscountSelectorBuilder.GetDiscountSelector(_catalog)
        For Each action As cBillingItemAction In p_Items
            ' Ids that are not catalog product types, such as refund or billing-total lines, are
            ' added with their own sign.
            If _catalog.ProductTypes.FindByProductTypeID(action.SubItemTypeID) IsNot Nothing Then
                'billing item is for an actual subscription product/item
                If selector.IsDiscountItem(action.SubItemTypeID) Then
                    usdTotal -= Math.Abs(action.USDEquiv)
                Else
                    usdTotal += action.USDEquiv
                End If
            Else
                'billing item is for either a refund or the billing total for the order
                usdTotal += action.USDEquiv
            End If
        Next
        Return usdTotal
    End Function
    Public Function GetBillingComments() As String Implements ICustomerOrder.GetBillingComments
        Dim strComments As New StringBuilder
        Dim doc As New XmlDocument
        ' Only message elements with status 'Information' are kept, one per line, which includes
        ' the action reasons added by AddInformationMessagesFromActionsWithReasons.
        If OrderInfoData._OrderInfo(0).OrderMessages <> String.Empty Then
            doc.LoadXml(OrderInfoData._OrderInfo(0).OrderMessages)
            Dim lstMessages As XmlNodeList = doc.SelectNodes("//message[@status='Information']")
            For Each node As XmlNode In lstMessages
                strComments.AppendLine(node.InnerText)
            Next
        End If
        If OrderInfoData._OrderInfo(0).OrderComments <> String.Empty Then
            strComments.AppendLine(OrderInfoData._OrderInfo(0).OrderComments)
        End If

        Return strComments.ToString
    End Function

    Public Sub AddPurchasePluginActions() Implements ICustomerOrder.AddPurchasePluginActions
        For Each pluginItem As OrderItem In OrderItems
            ' Plugin category items with BuildActions set each get their own purchase action.
            If pluginItem.CategoryID = _categoryIdPlugin AndAlso pluginItem.BuildActions = True Then

                m_OrderActionList.AddItem(BuildPurchasePluginAction(pluginItem))
                ' The simulator product also queues its letter with shipment id -1. The print is
                ' still added only when a shipment row exists.
                If pluginItem.ProductTypeID = _productTypeIdSimulator Then
                    _shipmentId = -1 'there is no shipment id, so we'll set a value that indicates that we're not linking to a letter
                    AddQueuePrintAction(_letterIdSimulator, CustomerID, _shipmentId)
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' True only for the five ProductType ids listed.
    ''' </summary>
    Private Function IsOrderItemSubscriptionPluginHybrid(productTypeId As Integer) As Boolean
        Dim isSubscriptionPluginHybrid = False
        Select Case productTypeId
            Case ProductType.AutoTesterId,
                ProductType.OptionsAnalyzerId,
                ProductType.ProTrader6Id,
                ProductType.ProTrader7Id,
                ProductType.WatchdogId
                isSubscriptionPluginHybrid = True
        End Select

        Return isSubscriptionPluginHybrid
    End Function

    Private Function BuildPurchasePluginAction(ByVal p_item As OrderItem) As cPurchasePluginAction
        Dim p_Action As New cPurchasePluginAction
        p_Action.AddPluginAction = BuildAddPluginAction(p_item)
        Return p_Action
    End Function
    Private Function BuildAddPluginAction(ByVal p_item As OrderItem) As cAddPluginAction
        ' A new plugin is recorded with change type 1, starting now, for the item's product type
        ' and frequency.
        Dim p_Action As New cAddPluginAction
        With p_Action
            .CustomerID = CustomerID
            .ModifiedBy = OrderInfoRow.ModifiedBy
            .PaymentFrequencyID = p_item.PaymentFrequencyID
            .PluginChangeTypeID = 1
            .PluginStartDate = DateTime.Now
            .SubItemTypeID = p_item.ProductTypeID
        End With
        Return p_Action
    End Function
    Private Function CustomerHasSubscription(ByRef p_CustomerInfo As CustomerInfo) As Boolean
        Dim blnReturn As Boolean = False
        ' A customer counts as subscribed only when a subscription row exists with a positive
        ' SubscriptionID.
        If Not p_CustomerInfo.SubInfo.Subscription Is Nothing AndAlso p_CustomerInfo.SubInfo.Subscription.SubscriptionID > 0 Then
            blnReturn = True
        End If
        Return blnReturn
    End Function

    Private Function OrderHasSubscriptionItems() As Boolean
        'the reason why I am not using ItemIsSubscription
        'is that he developer of the first version of office customer
        'accidentally had trials tested in that function.
        'ItemIsSubscription tests the category id which
        'then strangely enough caught tests for trials in there too.
        Return OrderItems.FindAll(AddressOf ItemIsActionableSubscription).Count > 0
    End Function

#Region "Option Dynamics"

    Private Sub AddOptionDynamicsEmailAction(ByVal customer As CustomerInfo)
        ' Skips when the current subscription already holds the ProductType.OptionDynamics item,
        ' so an existing holder gets no second set of credentials or email.
        If CustomerHasSubscription(customer) AndAlso SubscriptionHasOptionDynamics(customer.SubInfo.Subscription) Then
            Return
        End If

        ' Credentials are added before the email, so they exist by the time the email action runs.
        If OrderHasOptionDynamics(OrderItems) Then
            Dim optionProCredentialsAction As New CreateOptionsProCredentialsAction()
            optionProCredentialsAction.SetCustomerInformation(customer)
            m_OrderActionList.AddItem(optionProCredentialsAction)

            Dim optionDynamicsEmailAction As New SendOptionDynamicsEmailAction()
            optionDynamicsEmailAction.SetCustomerInformation(customer)
            m_OrderActionList.AddItem(optionDynamicsEmailAction)
        End If
    End Sub

    Private Function SubscriptionHasOptionDynamics(ByVal subscription As SubInfo.SubscriptionInfoRow) As Boolean
        ' Checks the subscription's item rows by SubItemTypeID.
        Return CollectionHasOptionDynamics(subscription.GetSubscriptionItemsRows().Select(Function(x) x.SubItemTypeID))
    End Function

    Private Function OrderHasOptionDynamics(ByVal items As IEnumerable(Of OrderItem)) As Boolean
        Return CollectionHasOptionDynamics(items.Select(Function(x) x.ProductTypeID))
    End Function

    Private Function CollectionHasOptionDynamics(ByVal productTypeIds As IEnumerable(Of Integer)) As Boolean
        Return productTypeIds.Any(Function(x) x = ProductType.OptionDynamics)
    End Function

#End Region

#Region "Derby"
    ''' <summary>
    ''' Adds a prorate discount line (product type 572), then refreshes the payment amount and
    ''' rebuilds the billing action so it includes that line.
    ''' </summary>
    Private Sub AdjustOrderForNonAnnualSubscriptionProRate(ByRef CustInfo As CustomerInfo)
        Dim proRateItem As New OrderItem()
        'builActions makes it so that taxes are applied since that check occurs in SetOrderItems() within the BuildOrderInfo function.
        With proRateItem
            .BuildActions = True
            .CategoryID = enProductCategories.Discounts
            .ListPrice = CustInfo.SubInfo.GetProRateToEnd
            .PaymentFrequencyID = 4
            .ProductTypeID = 572 'spl ProRate Credit
            .ProductTypeName = "Subscription Change ProRate"
        End With
        OrderItems.Add(proRateItem)
        OrderPaymentPref.OrderAmount = OrderTotal
        ' Clearing discards every action added so far, including the billing action and items from
        ' AddBillingAction, before they are built again.
        m_OrderActionList.Clear()
        SynchData()
        AddBillingAction()
    End Sub
    ''check if order has a derby product
    ''get the subscription - get the end date
    ''check if the order has a succesful subscription item (not a product)
    ''this is good
    ''if order has succesful product but not subscription
    ''add a prorate customer credit to the order
    Private Function IsSubscriptionValidForTheRenewalOffer(ByRef custInfo As CustomerInfo) As Boolean
        ' Only the four listed payment frequencies qualify, and only when the order also renews
        ' one of the subscription's own products.
        If (custInfo.SubInfo.Subscription.PaymentFrequencyID = PaymentFrequency.QuarterlyEZ OrElse _
            custInfo.SubInfo.Subscription.PaymentFrequencyID = OrderItem.enumPaymentFrequency.SemiAnnual OrElse _
            custInfo.SubInfo.Subscription.PaymentFrequencyID = OrderItem.enumPaymentFrequency.TwoYearly OrElse _
            custInfo.SubInfo.Subscription.PaymentFrequencyID = OrderItem.enumPaymentFrequency.ThreeYearly) Then

            Return IsSubscriptionProductTypeIdInOrderItems(custInfo.SubInfo.SubInfo)
        Else
            Return False
        End If

    End Function
    Private Function IsSubscriptionProductTypeIdInOrderItems(ByRef subcription As SubInfo) As Boolean
        ' True as soon as any actionable subscription item's product type appears among the
        ' current subscription's item types.
        For Each subscriptionOrderItem As OrderItem In OrderItems.FindAll(AddressOf ItemIsActionableSubscription)
            For Each subscriptionItem As SubInfo.SubscriptionItemsRow In subcription.SubscriptionItems
                If subscriptionOrderItem.ProductTypeID = subscriptionItem.SubItemTypeID Then

                    Return True 'if the product id is found in the subscription it's a non annual product.
                End If
            Next
        Next
        Return False
    End Function
    Private Function OrderHasDerbyProduct() As Boolean
        For Each derbyItem As OrderItem In OrderItems
            ' True when any item is the ProductType.RealTimeDerbyId product.
            If derbyItem.ProductTypeID = ProductType.RealTimeDerbyId Then
                Return True
            End If
        Next
        Return False
    End Function
    Private Sub AddRenewSubscriptionAction(ByRef custInfo As CustomerInfo)
        Try
            ' An order that does not qualify for renewal gets a prorate credit and is turned into
            ' a subscription change instead.
            If IsSubscriptionValidForTheRenewalOffer(custInfo) = False Then
                AdjustOrderForNonAnnualSubscriptionProRate(custInfo)
                'we use the accesstart and access end dates for the in effect subscription if its NonAnnual(Derby-Quarterly,Semiannual 2Years,3years)
                'this is done so we make sure we don't  loose the incremental time for accidentally ordering a derby product on the VV renew/non renew button versus on the derby website.
                'so we basically keep the end date intact for them till their current subscription ends.
                If OrderHasDerbyProduct() Then
                    Dim currentSubscription As SubInfo.SubscriptionInfoRow = custInfo.SubInfo.Subscription
                    ' With that product in the order, the new subscription keeps the current
                    ' access start and end dates, so the customer keeps their remaining access
                    ' time.
                    AddChangeSubscriptionActions(custInfo, currentSubscription.AccessStart, currentSubscription.AccessEnd, enSubscriptionChangeTypes.CancelForChange)

                Else
                    AddChangeSubscriptionActions(custInfo, enSubscriptionChangeTypes.CancelForChange)
                End If
                ' Leaves here, so no renew action is built on the change path.
                Return
                'non annual could have multiple products:derby recurring 
                'if our main vv product has a pro rate for change end to end condition then add the pro rate for that into the order 
                'make bills 0 at the renewal change type process.
                'add normal subscription actions for other orders for non anualuanual packages  - like we currently do
            End If
            Dim renewSubscriptionAction = New cRenewSubscriptionAction()
            Dim extendSubAction = New cExtendSubscriptionAction()
            Dim orderMethodAction = New cOrderMethodAction()
            With extendSubAction
                .ChangeTypeID = CustomerOrder._renewalChangeTypeId
                .ModBy = -1
                .StepOrder = 1
                .Reason = "Renewal"
            End With
            extendSubAction.SubscriptionID = custInfo.SubInfo.Subscription.SubscriptionID
            Dim subscriptionInfo As SubInfo.SubscriptionInfoRow = custInfo.SubInfo.Subscription()
            With subscriptionInfo
                'new add. is created but the current sub is still active. make it to current date to a year
                If DateTime.Compare(DateAndTime.Today(), subscriptionInfo.AccessEnd()) > 0 Then
                    extendSubAction.NewEndDate = DateAndTime.Today.AddYears(1)
                Else
                    extendSubAction.NewEndDate = subscriptionInfo.AccessEnd().AddYears(1)
                End If
            End With

            ' The renewal's order method is always credit card.
            orderMethodAction.PMethodType = enPaymentTypes.CreditCard
            orderMethodAction.SMethodType = -911 'we are hardcoding because we are not subject to gs
            renewSubscriptionAction.ExtendSubscriptionAction = extendSubAction
            ' Takes the last action as the billing action, which AddBillingAction puts last. Every
            ' remaining action becomes a billing item of the renewal.
            Dim billingAction As cBillingAction = m_OrderActionList.Items(m_OrderActionList.Items.Count - 1)
            renewSubscriptionAction.BillingAction = billingAction
            m_OrderActionList.Items.Remove(billingAction)
            renewSubscriptionAction.BillingItems.AddRange(m_OrderActionList.Items)

            'clear it
            m_OrderActionList.Clear()
            renewSubscriptionAction.OrderMethodAction = orderMethodAction
            m_OrderActionList.AddItem(renewSubscriptionAction)
            ' Writes the interim XML. BuildActions then appends further actions and writes
            ' OrderActions again at its end.
            OrderInfoRow.OrderActions = m_OrderActionList.BuildOrderXML
        Catch ex As Exception
            Throw ex
        End Try


    End Sub

#End Region
    Public Sub AddPurchaseSubscriptionActions() Implements ICustomerOrder.AddPurchaseSubscriptionActions

        Dim lstSubscriptionActions As New ArrayList
        Dim lstSubscriptionItems As New List(Of OrderItem)
        ' One add-item action per actionable subscription item. Their shared subscription takes
        ' its dates and frequency from the first such item.
        For Each oOrderItem As OrderItem In OrderItems.FindAll(AddressOf ItemIsActionableSubscription)
            lstSubscriptionActions.Add(BuildAddSubsriptionItemAction(oOrderItem))
            lstSubscriptionItems.Add(oOrderItem)
        Next
        If lstSubscriptionActions.Count > 0 Then
            Dim oPurchaseAction As New cPurchaseSubscriptionAction
            oPurchaseAction.CreateSubscription = BuildCreateSubscriptionAction(lstSubscriptionItems(0))
            oPurchaseAction.AddSubscriptionItemActions = lstSubscriptionActions
            m_OrderActionList.AddItem(oPurchaseAction)
        End If
    End Sub
    ''' <summary>
    ''' Same grouping as AddPurchaseSubscriptionActions but returned instead of added. With no
    ''' qualifying items it returns an empty action rather than Nothing.
    ''' </summary>
    Public Function GetPurchaseSubscriptionAction() As cPurchaseSubscriptionAction Implements ICustomerOrder.GetPurchaseSubscriptionAction

        Dim lstSubscriptionActions As New ArrayList
        Dim lstSubscriptionItems As New List(Of OrderItem)
        Dim oPurchaseAction As New cPurchaseSubscriptionAction
        For Each oOrderItem As OrderItem In OrderItems.FindAll(AddressOf ItemIsActionableSubscription)
            lstSubscriptionActions.Add(BuildAddSubsriptionItemAction(oOrderItem))
            lstSubscriptionItems.Add(oOrderItem)
        Next
        If lstSubscriptionActions.Count > 0 Then
            oPurchaseAction.CreateSubscription = BuildCreateSubscriptionAction(lstSubscriptionItems(0))
            oPurchaseAction.AddSubscriptionItemActions = lstSubscriptionActions
        End If
        Return oPurchaseAction
    End Function
    ''' <summary>
    ''' Stops the current subscription and creates one with the given access window. No action is
    ''' added when the order has no actionable subscription items.
    ''' </summary>
    Private Sub AddChangeSubscriptionActions(ByRef p_Customer As CustomerInfo, ByVal accessStart As DateTime, ByVal accessEnd As DateTime, ByVal subChangeTypeId As enSubscriptionChangeTypes)
        Dim lstSubscriptionActions As New ArrayList
        For Each oOrderItem As OrderItem In OrderItems.FindAll(AddressOf ItemIsActionableSubscription)
            lstSubscriptionActions.Add(BuildAddSubsriptionItemAction(oOrderItem))
        Next
        If lstSubscriptionActions.Count > 0 Then
            Dim oChangeSubAction As New cChangeSubscriptionAction
            oChangeSubAction.StopSubscriptionAction = BuildStopSubcriptionActionForChange(p_Customer, subChangeTypeId)
            Dim mainItem As New OrderItem
            For Each oItem As OrderItem In OrderItems
                ' The new subscription's frequency comes from the first subscription-category item
                ' that is not an add-on. When none exists, a blank OrderItem is used.
                If oItem.CategoryID = enProductCategories.Subscription And Not CatalogUtility.ProductIsSubAddOn(oItem.ProductTypeID, _catalog) Then
                    mainItem = oItem
                    Exit For
                End If
            Next
            oChangeSubAction.CreateSubscriptionAction = BuildCreateSubscriptionAction(mainItem, accessStart, accessEnd)
            oChangeSubAction.AddSubscriptionItems = lstSubscriptionActions
            m_OrderActionList.AddItem(oChangeSubAction)
        End If
    End Sub

    ''' <summary>
    ''' As above, but dates come from ExecutionDate and the main item's payment frequency.
    ''' </summary>
    Private Sub AddChangeSubscriptionActions(ByRef p_Customer As CustomerInfo, ByVal subChangeTypeId As enSubscriptionChangeTypes)
        Dim lstSubscriptionActions As New ArrayList
        For Each oOrderItem As OrderItem In OrderItems.FindAll(AddressOf ItemIsActionableSubscription)
            lstSubscriptionActions.Add(BuildAddSubsriptionItemAction(oOrderItem))
        Next
        If lstSubscriptionActions.Count > 0 Then
            Dim oChangeSubAction As New cChangeSubscriptionAction
            oChangeSubAction.StopSubscriptionAction = BuildStopSubcriptionActionForChange(p_Customer, subChangeTypeId)
            Dim mainItem As New OrderItem
            For Each oItem As OrderItem In OrderItems
                If oItem.CategoryID = enProductCategories.Subscription And Not CatalogUtility.ProductIsSubAddOn(oItem.ProductTypeID, _catalog) Then
                    mainItem = oItem
                    Exit For
                End If
            Next
            oChangeSubAction.CreateSubscriptionAction = BuildCreateSubscriptionAction(mainItem)
            oChangeSubAction.AddSubscriptionItems = lstSubscriptionActions
            m_OrderActionList.AddItem(oChangeSubAction)
        End If
    End Sub
    ''' <summary>
    ''' As above, but the new subscription ends access at the given date; billing still follows the
    ''' main item's frequency.
    ''' </summary>
    Private Sub AddChangeSubscriptionActions(ByRef p_Customer As CustomerInfo, ByVal newSubscriptionAccessEndDate As Date, ByVal subChangeTypeId As enSubscriptionChangeTypes)
        Dim lstSubscriptionActions As New ArrayList
        For Each oOrderItem As OrderItem In OrderItems.FindAll(AddressOf ItemIsActionableSubscription)
            lstSubscriptionActions.Add(BuildAddSubsriptionItemAction(oOrderItem))
        Next
        If lstSubscriptionActions.Count > 0 Then
            Dim oChangeSubAction As New cChangeSubscriptionAction
            oChangeSubAction.StopSubscriptionAction = BuildStopSubcriptionActionForChange(p_Customer, subChangeTypeId)
            Dim mainItem As New OrderItem
            For Each oItem As OrderItem In OrderItems
                If oItem.CategoryID = enProductCategories.Subscription And Not CatalogUtility.ProductIsSubAddOn(oItem.ProductTypeID, _catalog) Then
                    mainItem = oItem
                    Exit For
                End If
            Next
            oChangeSubAction.CreateSubscriptionAction = BuildCreateSubscriptionAction(mainItem, newSubscriptionAccessEndDate)

            oChangeSubAction.AddSubscriptionItems = lstSubscriptionActions
            m_OrderActionList.AddItem(oChangeSubAction)
        End If

    End Sub

    ''' <summary>
    ''' Billing runs from now to the given access end. Change type 8 and status 1 are used by all
    ''' three create builders.
    ''' </summary>
    Private Function BuildCreateSubscriptionAction(ByVal item As OrderItem, ByVal accessStart As Date, ByVal accessEnd As Date) As cCreateSubscriptionAction
        Dim p_oAction As New cCreateSubscriptionAction

        With p_oAction
            .AccessEnd = accessEnd
            .AccessStart = accessStart
            .BillEnd = accessEnd
            .BillStart = DateTime.Now
            .ContinueService = True
            .CreatedBy = OrderInfoRow.ModifiedBy
            .CustomerID = Me.CustomerID
            .ModifiedBy = OrderInfoRow.ModifiedBy
            .PaymentFrequencyID = item.PaymentFrequencyID
            .PaymentTypeID = OrderPaymentPref.PaymentTypeID
            .SubChangeTypeID = 8
            .SubModDate = Date.Now
            .SubStatusTypeID = 1
            .CurrencyID = enCurrencies.USD
        End With
        Return p_oAction
    End Function
    ''' <summary>
    ''' Access ends at the passed date. The bill end is computed from ExecutionDate and the item's
    ''' frequency through the catalog.
    ''' </summary>
    Private Function BuildCreateSubscriptionAction(ByVal p_item As OrderItem, ByVal newSubscriptionAccessEndDate As Date) As cCreateSubscriptionAction
        Dim p_Action As New cCreateSubscriptionAction
        With p_Action
            .AccessEnd = newSubscriptionAccessEndDate
            .AccessStart = OrderInfoRow.ExecutionDate
            .BillEnd = CalculateEndDate(OrderInfoRow.ExecutionDate, p_item.PaymentFrequencyID)
            .BillStart = OrderInfoRow.ExecutionDate
            .ContinueService = True
            .CreatedBy = OrderInfoRow.ModifiedBy
            .CustomerID = Me.CustomerID
            .ModifiedBy = OrderInfoRow.ModifiedBy
            .PaymentFrequencyID = p_item.PaymentFrequencyID
            .PaymentTypeID = OrderPaymentPref.PaymentTypeID
            .SubChangeTypeID = 8
            .SubModDate = Date.Now
            .SubStatusTypeID = 1
            .CurrencyID = enCurrencies.USD
        End With
        Return p_Action
    End Function
    Private Function BuildCreateSubscriptionAction(ByVal p_item As OrderItem) As cCreateSubscriptionAction
        Dim p_Action As New cCreateSubscriptionAction
        With p_Action
            ' Access and billing both end at ExecutionDate plus the item's payment frequency, as
            ' CatalogUtility.CalculateEndDate works it out from the catalog.
            .AccessEnd = CalculateEndDate(OrderInfoRow.ExecutionDate, p_item.PaymentFrequencyID)
            .AccessStart = OrderInfoRow.ExecutionDate
            .BillEnd = CalculateEndDate(OrderInfoRow.ExecutionDate, p_item.PaymentFrequencyID)
            .BillStart = OrderInfoRow.ExecutionDate
            .ContinueService = True
            .CreatedBy = OrderInfoRow.ModifiedBy
            .CustomerID = Me.CustomerID
            .ModifiedBy = OrderInfoRow.ModifiedBy
            .PaymentFrequencyID = p_item.PaymentFrequencyID
            .PaymentTypeID = OrderPaymentPref.PaymentTypeID
            .SubChangeTypeID = 8
            .SubModDate = Date.Now
            .SubStatusTypeID = 1
            .CurrencyID = enCurrencies.USD
        End With
        Return p_Action
    End Function
    Private Function BuildAddSubsriptionItemAction(ByVal p_item As OrderItem) As cAddSubscriptionItemsAction
        Dim p_Action As New cAddSubscriptionItemsAction
        With p_Action
            ' The access mask is the item's AccessRightsValue, which HydrateOrderItems fills from
            ' the catalog.
            .MaskValue = p_item.AccessRightsValue
            .Price = p_item.ListPrice
            .SubItemPriceID = p_item.ProductPriceID
            .SubItemTypeID = p_item.ProductTypeID
        End With
        Return p_Action
    End Function
    Private Function BuildStopSubcriptionActionForChange(ByRef p_Customer As CustomerInfo, ByVal subChangeTypeId As enSubscriptionChangeTypes) As cStopSubscriptionAction
        Dim p_Action As New cStopSubscriptionAction
        With p_Action
            ' Cancels one minute before midnight at the start of the execution day, so the old
            ' subscription ends on the previous day at 23:59.
            .CancelDate = DateAdd(DateInterval.Minute, -1, Me.OrderInfoRow.ExecutionDate.Date)
            .Reason = "Change Subscription"
            .SubChangeTypeID = subChangeTypeId
            .SubscriptionID = p_Customer.SubInfo.Subscription.SubscriptionID
        End With
        Return p_Action
    End Function
#Region "Other Actions"
    Public Sub AddCustomerCreditActions() Implements ICustomerOrder.AddCustomerCreditActions


        For Each p_oItem As OrderItem In OrderItems
            ' Only discount-category items that are CustomerCreditOrderItem instances produce a
            ' use-credit action. Other discounts produce none.
            If p_oItem.CategoryID = enProductCategories.Discounts Then

                If TypeOf (p_oItem) Is CustomerCreditOrderItem Then
                    m_OrderActionList.AddItem(BuildUseCustomerCreditAction(p_oItem))
                End If
            End If
        Next

    End Sub
    Private Function BuildUseCustomerCreditAction(ByVal p_Item As CustomerCreditOrderItem) As cUseCustomerCredit
        Dim p_oAction As New cUseCustomerCredit
        p_oAction.CustomerCreditID = p_Item.CustomerCreditID
        Return p_oAction
    End Function
    Public Sub AddReferralCredit(ByVal p_Customer As CustomerInfo) Implements ICustomerOrder.AddReferralCredit

        ' Issues a referral credit only when IsValidReferral passes for this customer.
        If IsValidReferral(p_Customer) Then

            m_OrderActionList.AddItem(BuildReferralCreditAction(p_Customer))
        End If
    End Sub
    Private Function BuildReferralCreditAction(ByVal p_Customer As CustomerInfo) As cIssueReferralCreditAction
        Dim p_oAction As New cIssueReferralCreditAction
        Dim rProductTypeID As Integer
        ' The reward product comes from the ReferralRewardProductID app setting. If it does not
        ' parse as an integer, an empty action is still returned and added.
        Dim strProductTypeID As String = System.Configuration.ConfigurationManager.AppSettings("ReferralRewardProductID")
        Dim conv As Boolean = Integer.TryParse(strProductTypeID, rProductTypeID)
        If conv Then
            p_oAction.ProductTypeID = rProductTypeID
            ' The referrer id is the customer's SourceInfo.SrcInfo converted with CInt, which
            ' throws when that text is not numeric.
            p_oAction.ReferrerID = CInt(p_Customer.SourceInfo.SrcInfo)
            p_oAction.ReferredID = p_Customer.CustomerID
            Dim rows As CustCatalog.ProductFrequencyPricesRow() = _
                CType(_catalog.ProductFrequencyPrices.Select("ProductTypeID=" & rProductTypeID), CustCatalog.ProductFrequencyPricesRow())
            If rows.Length > 0 Then
                ' Value is the first matching frequency price, converted to Integer with rounding.
                p_oAction.Value = CType(rows(0).price, Integer)
            End If
        End If
        Return p_oAction
    End Function
    Private Function IsValidReferral(ByVal p_Customer As CustomerInfo)
        Dim p_Referal As Boolean = False
        ' Valid only for source type 23, a customer with no access, and an order holding
        ' actionable subscription or trial items.
        If Not p_Customer.SourceInfo Is Nothing AndAlso p_Customer.SourceInfo.SourceTypeID = 23 Then
            If p_Customer.SubInfo.AccessType = enSubAccessType.None AndAlso (OrderHasSubscriptionItems() Or OrderHasTrialItems()) Then
                p_Referal = True
            End If
        End If
        Return p_Referal
    End Function

    ''' <summary>
    ''' Unlike the referral path, the referrer here is this order's own customer and no referred id
    ''' is set.
    ''' </summary>
    Private Function BuildCreditAction(ByVal p_ProductTypeID As Integer) As cIssueReferralCreditAction
        Dim p_oAction As New cIssueReferralCreditAction
        p_oAction.ProductTypeID = p_ProductTypeID
        p_oAction.ReferrerID = CustomerID
        Dim rows As CustCatalog.ProductFrequencyPricesRow() = _
            CType(_catalog.ProductFrequencyPrices.Select("ProductTypeID=" & p_ProductTypeID), CustCatalog.ProductFrequencyPricesRow())
        If rows.Length > 0 Then
            p_oAction.Value = CType(rows(0).price, Integer)
        End If
        Return p_oAction

    End Function

    Public Function GetCreditAction(ByVal p_producttypeid As Integer) As cIssueReferralCreditAction Implements ICustomerOrder.GetCreditAction
        Return BuildCreditAction(p_producttypeid)
    End Function

    Public Sub AddTrialActions() Implements ICustomerOrder.AddTrialActions
        ' Each actionable trial gets its own purchase-trial action.
        For Each oOrderItem As OrderItem In OrderItems.FindAll(AddressOf ItemIsActionableTrial)

            m_OrderActionList.AddItem(BuildPurchaseTrialAction(oOrderItem))
        Next
    End Sub

    Private Function BuildPurchaseTrialAction(ByVal p_item As OrderItem) As cPurchaseTrialAction

        Dim p_Action As New cPurchaseTrialAction
        p_Action.AddTrialAction = BuildAddTrialAction(p_item)
        If TypeOf p_item Is cTrialOrderItem Then
            Dim trialItem As cTrialOrderItem = DirectCast(p_item, cTrialOrderItem)
            ' The selected option, when non-zero, is recorded first and flagged forced when it is
            ' in the forced list.
            If trialItem.AutoConvertOptionID <> 0 Then
                Dim forceOption As Boolean = trialItem.ForcedAutoConvertOptions.Contains(trialItem.AutoConvertOptionID)
                p_Action.autoconvertchoices.Add(BuildAutoConversionInfo(trialItem.AutoConvertOptionID, trialItem.ProductTypeID, forceOption))
            End If
            ' Every offered option is then recorded as well, each with its own forced flag.
            If Not trialItem.AutoConvertOptions Is Nothing AndAlso trialItem.AutoConvertOptions.Count > 0 Then

                For i As Integer = 0 To DirectCast(p_item, cTrialOrderItem).AutoConvertOptions.Count - 1
                    Dim forceOption As Boolean = trialItem.ForcedAutoConvertOptions.Contains(CInt(trialItem.AutoConvertOptions.Item(i)))

                    p_Action.autoconvertchoices.Add(BuildAutoConversionInfo(CType(trialItem.AutoConvertOptions.Item(i), Integer), trialItem.ProductTypeID, forceOption))

                Next
            End If
        End If
        Return p_Action
    End Function
    Private Function BuildAddTrialAction(ByVal p_item As OrderItem) As cAddTrialAction
        Dim p_Action As New cAddTrialAction
        With p_Action
            ' Trial start and end use ExecutionDate and the item's frequency, in USD.
            .TrialChangeTypeID = 1
            .ChangeTypeID = 1
            .CustomerID = CustomerID
            .ModifiedBy = OrderInfoRow.ModifiedBy
            .SubItemTypeID = p_item.ProductTypeID
            .TrialEnd = CalculateEndDate(OrderInfoRow.ExecutionDate, p_item.PaymentFrequencyID)
            .TrialStart = OrderInfoRow.ExecutionDate
            .TrialStatusTypeID = 1
            .CurrencyID = enCurrencies.USD
        End With
        Return p_Action
    End Function
    Private Function BuildAutoConversionInfo(ByVal autoConvertOptionId As Integer, ByVal trialProductId As Integer, ByVal forceOption As Boolean) As cAddAutoConversionInfoAction
        Dim p_Action As New cAddAutoConversionInfoAction
        With p_Action
            .AutoConvertOptionID = autoConvertOptionId
            .TrialProductID = trialProductId
            .ForceOption = forceOption
        End With
        Return p_Action
    End Function
    Private Function OrderHasTrialItems() As Boolean
        Return OrderItems.FindAll(AddressOf ItemIsActionableTrial).Count > 0
    End Function
#End Region

#Region "Shipping Actions"
    Public Sub BuildMyShippingPackages() Implements ICustomerOrder.BuildMyShippingPackages

        Dim p_Packages As New List(Of cShippingPackage)
        Dim p_Rule As CustCatalog.ShippingRulesRow
        ' Only shippable items with a package produce a package, so an order with none goes to the
        ' cleanup branch.
        p_Packages = getShippingPackages(OrderItems)

        If Not p_Packages Is Nothing AndAlso p_Packages.Count > 0 Then
            With Me

                ' The assignment goes through the property setter, which syncs the shipment row
                ' before the package id is read back from it.
                .CustomerShipment = getShippingPackage()
                .CustomerShipment.PackageID = .CustomerShipmentRow.ShipmentID
                .CustomerShipment.ShippingItems = p_Packages
                ' Orders rebuilt from actions pick a method from the catalog shipping rule for the
                ' billing country and region. When no rule applies, method 11 is used.
                If BuiltFromActions = True Then
                    p_Rule = CatalogUtility.GetShippingRule(OrderItems, _
                                                   Nothing, _
                                                   Nothing, _
                                                   .BillingAddressRow.Country, _
                                                   BillingAddressRow.RegionID)
                    .CustomerShipment.CustomerID = CustomerID
                    .CustomerShipment.Zip = BillingAddressRow.PostCode
                    If Not p_Rule Is Nothing Then
                        .CustomerShipment.ShippingMethodID = p_Rule.DefaultMethodID
                    Else
                        .CustomerShipment.ShippingMethodID = 11
                    End If
                End If
            End With
        Else
            ' No packages, so the shipment wrapper is blanked and given the empty package list.
            ' The row changes at the next SynchCustomerShipment.
            If Not Me.CustomerShipment Is Nothing Then
                CleanShippingPackage()

                Me.CustomerShipment.ShippingItems = p_Packages
            End If

        End If
    End Sub
    ''' <summary>
    ''' Blanks only the wrapper's fields and package list. Row 0 keeps its values until the next
    ''' sync copies the blanks in and may delete it.
    ''' </summary>
    Public Sub CleanShippingPackage() Implements ICustomerOrder.CleanShippingPackage
        With Me

            If Not .CustomerShipment.ShippingItems Is Nothing Then
                .CustomerShipment.ShippingItems.Clear()
            End If
            .CustomerShipment.AddressLn1 = String.Empty
            .CustomerShipment.AddressLn2 = String.Empty
            .CustomerShipment.Attn = String.Empty
            .CustomerShipment.City = String.Empty
            .CustomerShipment.Country = String.Empty
            .CustomerShipment.Email = String.Empty
            .CustomerShipment.Phone = String.Empty
            .CustomerShipment.ShippingMethodID = 0
            .CustomerShipment.ShippingStatusID = 0
            .CustomerShipment.State = String.Empty
            .CustomerShipment.TrackingNumber = String.Empty
            .CustomerShipment.Zip = String.Empty
        End With
    End Sub
    Private Function getShippingPackage() As cCustomerShipment
        Dim shipment As cCustomerShipment = CustomerShipment
        If shipment.AddressLn1 Is Nothing OrElse shipment.AddressLn1.Trim.Length = 0 Then
            cHelperFunctions.Copy(OrderAddresses.ShippingAddress, shipment)
            ' The address calls the zip PostCode, which Copy does not match by name.
            shipment.Zip = OrderAddresses.ShippingAddress.PostCode
        End If
        With shipment
            ' Attn is "FirstName LastName" from the contact, and the status is reset to not sent
            ' on every call.
            .Attn = String.Format("{0} {1}", OrderContactInfo.FName, OrderContactInfo.LName)
            .Email = OrderContactInfo.Email
            .Phone = OrderContactInfo.HomePhone
            .ShippingStatusID = ShippingStatusTypes.NotSent
        End With
        SetDeliveryOptions(shipment)
        Return shipment
    End Function
    ''' <summary>
    ''' Among all shippable items' rules that match the package's domestic flag (country "USA"), the
    ''' one with the highest ShippingCharge decides the method. Example: charges 5 and 12 give the
    ''' 12 rule's DefaultMethodID.
    ''' </summary>
    Private Sub SetDeliveryOptions(ByRef p_package As cCustomerShipment)
        Dim p_Delivery As CustCatalog.ShippingRulesRow
        For Each p_Item As OrderItem In OrderItems
            If p_Item.IsShippable Then
                Dim shippable As Boolean = p_Item.ShipIt
                If p_Item.ShippingRules IsNot Nothing AndAlso p_Item.ShippingRules.Length > 0 Then
                    For Each rule As CustCatalog.ShippingRulesRow In p_Item.ShippingRules
                        If (p_package.Country = "USA" AndAlso rule.Domestic = True) OrElse (p_package.Country <> "USA" AndAlso rule.Domestic = False) Then
                            If Not p_Delivery Is Nothing Then
                                If rule.ShippingCharge > p_Delivery.ShippingCharge Then
                                    p_Delivery = rule
                                End If
                            Else
                                p_Delivery = rule
                            End If
                        End If
                    Next
                End If
            End If
        Next
        If Not p_Delivery Is Nothing Then
            p_package.ShippingMethodID = p_Delivery.DefaultMethodID
        Else
            'is the customer domestic
            Select Case p_package.Country
                ' With no matching rule, "USA" gets method 1 and every other country method 3.
                Case "USA"
                    p_package.ShippingMethodID = 1
                Case Else
                    p_package.ShippingMethodID = 3
            End Select
        End If
    End Sub
    Private Function getShippingPackages(ByVal p_OrderItems As List(Of OrderItem)) As List(Of cShippingPackage)
        Dim p_Shipping As New List(Of cShippingPackage)
        For Each p_oItem As OrderItem In p_OrderItems
            ' Items with no ShippingPackage are left out even when shippable.
            If p_oItem.IsShippable AndAlso Not p_oItem.ShippingPackage Is Nothing Then
                p_Shipping.Add(MakeShippingPackage(p_oItem))
            End If
        Next
        Return p_Shipping
    End Function
    Private Function MakeShippingPackage(ByVal p_OrderItem As OrderItem) As cShippingPackage
        Dim p_Package As cShippingPackage
        If Not p_OrderItem.ShippingPackage Is Nothing Then
            p_Package = New cShippingPackage
            ' Only the package type id is carried over.
            p_Package.PackageTypeID = p_OrderItem.ShippingPackage.PackageTypeID
        End If
        Return p_Package
    End Function


    Public Sub BuildMyShippingActions() Implements ICustomerOrder.BuildMyShippingActions
        AddShippingPackages()
    End Sub
    Private Sub AddQueueShippingLabelAction()
        Select Case OrderInfoData.CustomerShipments(0).ShippingMethodID
            ' Shipping methods 5, 6 and 10 get no label.
            Case 5, 6, 10
            Case Else
                AddQueuePrintAction(cQueuePrintAction.enumLetter.Shipping_Label, OrderInfoData.CustomerShipments(0).CustomerID, OrderInfoData.CustomerShipments(0).ShipmentID)
        End Select

    End Sub

    '*************************************************************
    'Method: AddShippingPackages()
    'Purpose: We need to build a shipping action for each child 
    'item/package that qualifies for shipping.  They are best 
    'represented as a CustomerShipment.  A Schedule Shipment action 
    'needs to be created for each child package, but they cannot be
    'executed without also executing Add Customer Shipment.
    '*************************************************************
    Public Sub AddShippingPackages() Implements ICustomerOrder.AddShippingPackages

        ' Removes earlier label print actions first, so repeated calls leave a single label.
        CleanPrintQueue(cQueuePrintAction.enumLetter.Shipping_Label)
        ' Runs only when the dataset has package rows. The package loop then reads
        ' m_oCustomerShipment directly, so that wrapper must exist.
        If OrderInfoData.ShippingPackage.Count > 0 AndAlso OrderInfoData.ShippingPackage.Count > 0 Then
            AddCustomerShippingAction()
            AddShippingItemsAction()
            AddQueueShippingLabelAction()


        End If
    End Sub

    ''' <summary>
    ''' Walks backwards so RemoveAt does not shift actions that are still to be checked.
    ''' </summary>
    Private Sub CleanPrintQueue(ByVal p_LetterTypeID As String)
        For i As Integer = m_OrderActionList.Count() - 1 To 0 Step -1
            If TypeOf (m_OrderActionList.Items(i)) Is cQueuePrintAction Then
                If CType(m_OrderActionList.Items(i), cQueuePrintAction).LetterID = CDbl(p_LetterTypeID) Then
                    m_OrderActionList.Items.RemoveAt(i)
                End If

            End If


        Next
    End Sub

    ''' <summary>
    ''' Nothing is queued without a shipment row. Customer id and lookup key come from the first
    ''' shipment row, with the lookup type set to OrderId.
    ''' </summary>
    Private Sub AddQueuePrintAction(ByVal p_letterID As Integer, ByVal p_customerID As Integer, ByVal p_shipmentID As Integer)
        Dim p_oAction As New cQueuePrintAction
        If OrderInfoData.CustomerShipments.Count > 0 Then
            p_oAction.CustomerID = OrderInfoData.CustomerShipments(0).CustomerID
            p_oAction.LetterID = p_letterID
            p_oAction.LookUpKey = OrderInfoData.CustomerShipments(0).ShipmentID
            p_oAction.LookUpKeyTypeID = cQueuePrintAction.enumPrintLookupTypeId.OrderId
            p_oAction.Printed = False
            m_OrderActionList.AddItem(p_oAction)

        End If


    End Sub

    Private Sub AddCustomerShippingAction()
        Dim oCustomerShippingAction As New cAddCustomerShipment
        ' Syncs the wrapper into row 0 first. A row the sync deletes gives no customer shipment
        ' action.
        If Not m_oCustomerShipment Is Nothing Then
            SynchCustomerShipment()
        End If

        If OrderInfoData.CustomerShipments.Rows.Count > 0 AndAlso _
          OrderInfoData.CustomerShipments.Item(0).RowState <> DataRowState.Deleted Then

            oCustomerShippingAction.CopyFrom(OrderInfoData.CustomerShipments.Item(0))
            m_OrderActionList.AddItem(oCustomerShippingAction)
        End If
    End Sub
    Private Sub AddShippingItemsAction()
        ' One package action per package in the wrapper, each carrying only its type id.
        For Each p_Package As cShippingPackage In m_oCustomerShipment.ShippingItems
            Dim m_ScheduleShipmentAction As New cAddShipmentPackageAction
            m_ScheduleShipmentAction.PackageTypeID = p_Package.PackageTypeID
            m_OrderActionList.AddItem(m_ScheduleShipmentAction)
        Next

    End Sub
#End Region
#Region "Customer Source addition"
    Private Function BuildSaveCustomerSourceInfoAction(ByVal p_Customer As CustomerInfo) As cSaveCustomerSourceInfoAction
        Dim oSaveSourceAction As New cSaveCustomerSourceInfoAction

        ' The primary source id is the customer's SourceFamilyID and the secondary is
        ' SourceTypeID.
        oSaveSourceAction.PSourceTypeID = p_Customer.SourceInfo.SourceFamilyID
        oSaveSourceAction.SSourceTypeID = p_Customer.SourceInfo.SourceTypeID
        oSaveSourceAction.CustomerID = p_Customer.CustomerID
        Return oSaveSourceAction
    End Function
    Public Sub AddCustomerDataAction(ByVal p_Customer As CustomerInfo) Implements ICustomerOrder.AddCustomerDataAction
        ' Added only when the customer has source info and InfoForThisOrderOnly is set.
        If Not p_Customer.SourceInfo Is Nothing AndAlso m_bNewInfoForThisOrderOnly Then

            m_OrderActionList.AddItem(BuildSaveCustomerSourceInfoAction(p_Customer))
        End If
    End Sub
#End Region
#Region "Misc functions"


    Private Function CalculateEndDate(ByVal p_StartDate As Date, ByVal p_Frequency As Integer) As Date
        ' Frequency lengths come from the catalog, so _catalog must be set before any end date is
        ' computed.
        Return CatalogUtility.CalculateEndDate(p_StartDate, p_Frequency, _catalog)
    End Function
#End Region

#Region "Build order from actions"
    'this assumes that CustomerInfo is not changed throughout the building of the actions.
    Public Sub BuildOrderFromActions() Implements ICustomerOrder.BuildOrderFromActions
        ' Payment is read first, then items, then reason messages, then the order method.
        ' SetOrderItems changes payment amounts that SetPaymentInfoFromAction has just set.
        SetPaymentInfoFromAction()
        SetOrderItems()
        AddInformationMessagesFromActionsWithReasons()
        SetOrderMethod()
    End Sub
    Public Sub RebuildOrderFromActions(ByVal p_Customer As CustomerInfo, ByVal p_CustCatalog As CustCatalog, ByVal p_Regions As GISData.GlobalRegionsDataTable, ByRef custServer As iCustSvcComms) Implements ICustomerOrder.RebuildOrderFromActions
        ' Replaces the order's catalog before rebuilding, so all later catalog lookups use the new
        ' one.
        _catalog = p_CustCatalog
        RebuildOrderFromActions(p_Customer, p_Regions, custServer)
    End Sub
    'this is what must be done when customer info is changed
    'delete any existing order items
    'reaplly deals to new scopes
    Public Sub RebuildOrderFromActions(ByVal p_Customer As CustomerInfo, ByVal p_Regions As GISData.GlobalRegionsDataTable, ByRef custServer As iCustSvcComms) Implements ICustomerOrder.RebuildOrderFromActions
        SetPaymentInfoFromAction()

        ' Clearing first makes the item list hold only billing items from the actions, before
        ' deals are applied again.
        OrderItems.Clear()
        SetOrderItems()
        ' Messages are reset so reasons are not repeated when they are read again.
        OrderInfoRow.OrderMessages = String.Empty
        AddInformationMessagesFromActionsWithReasons()
        'need to get new deals
        BuildOrderRules.GetDealsToApply(Me, p_Customer, p_Regions, _catalog, custServer)

        ' Each addable credit's product type becomes a credit action whose referrer is this
        ' customer.
        If AddableCredits() IsNot Nothing Then
            For Each credit As OrderItem In AddableCredits()

                OrderActionList.AddItem(Me.GetCreditAction(credit.ProductTypeID))
            Next
        End If
        ' Shipping is rebuilt from the new item list, and the shipping actions are then recreated.
        CleanShippingPackage()
        BuildMyShippingPackages()
        BuildMyShippingActions()

    End Sub
    Public Sub AddInformationMessagesFromActionsWithReasons() Implements ICustomerOrder.AddInformationMessagesFromActionsWithReasons
        For Each oAction As cOrderActionBase In m_OrderActionList.Items
            ' Any action exposing a property named Reason adds that text as an Information
            ' message, which GetBillingComments later reads back.
            Dim reasonProp As System.Reflection.PropertyInfo = oAction.GetType().GetProperty("Reason")
            If Not reasonProp Is Nothing Then
                cHelperFunctions.AddOrderMessage(CStr(reasonProp.GetValue(oAction, Nothing)), "Information", Me)
            End If
        Next

    End Sub
    Private Sub SetPaymentInfoFromAction()
        'Get the payment info action
        Dim p_PayAction As cBillingAction = CType(m_OrderActionList.GetActionOfType(Type.GetType("Entities.cBillingAction")), cBillingAction)
        'Get the refund info action
        Dim p_RefundAction As cRefundAction = CType(m_OrderActionList.GetActionOfType(Type.GetType("Entities.cRefundAction")), cRefundAction)
        ' The new wrapper binds to the same OrderPayments table. A billing action takes priority
        ' over a refund action when both exist.
        Dim p_OrderPayments As New cOrderBillingPref(OrderInfoData.OrderPayments)
        Dim p_Paymentinfo As String = String.Empty
        'collect the payment info
        If Not p_PayAction Is Nothing Then
            p_PayAction.CopyTo(p_OrderPayments)
            p_Paymentinfo = p_PayAction.PaymentInfo
        ElseIf Not p_RefundAction Is Nothing Then
            p_RefundAction.CopyTo(p_OrderPayments)
            p_Paymentinfo = p_RefundAction.PaymentInfo
        End If
        If p_OrderPayments.PaymentTypeID = enPaymentTypes.CreditCard Then
            Dim p_expectedDateDataTypes() As String

            If Not p_PayAction Is Nothing Then
                p_expectedDateDataTypes = CType(p_PayAction.CCExpire, String).Split(CChar("/"))
            ElseIf Not p_RefundAction Is Nothing Then
                p_expectedDateDataTypes = CType(p_RefundAction.CCExpire, String).Split(CChar("/"))
            End If
            'check if expected format is not empty/null, and length of the array
            If Not p_expectedDateDataTypes Is Nothing AndAlso p_expectedDateDataTypes.Length = 2 Then
                ' The expiry must have exactly two slash-separated parts. Example: "07/26" gives
                ' month 7 and year 26; a malformed part leaves 0.
                Integer.TryParse(p_expectedDateDataTypes(0), p_OrderPayments.CCExpMonth)
                Integer.TryParse(p_expectedDateDataTypes(1), p_OrderPayments.CCExpYear)
            End If
        End If
        'Populate the XMLize Payment info into the Payment info properties in the dataset.

        If p_OrderPayments.PaymentTypeID = enPaymentTypes.CreditCard AndAlso Not String.IsNullOrEmpty(p_Paymentinfo) Then
            ' Card payment info is XML under a PaymentInfo root, and card number, type, CID, name,
            ' zip, last four, amount and currency are read from its child elements.
            Dim ccInfo As New XmlDocument
            ccInfo.LoadXml(p_Paymentinfo)
            p_OrderPayments.CCNum = cHelperFunctions.GetValueFromNode(ccInfo, "PaymentInfo/CardNum")
            p_OrderPayments.CardType = cHelperFunctions.GetValueFromNode(ccInfo, "PaymentInfo/CardType")
            p_OrderPayments.CIDCode = cHelperFunctions.GetValueFromNode(ccInfo, "PaymentInfo/CIDCode")
            p_OrderPayments.NameOnCard = cHelperFunctions.GetValueFromNode(ccInfo, "PaymentInfo/CardName")
            p_OrderPayments.ZipCode = cHelperFunctions.GetValueFromNode(ccInfo, "PaymentInfo/ZipCode")
            p_OrderPayments.Last4Holder = cHelperFunctions.GetValueFromNode(ccInfo, "PaymentInfo/Last4")
            Decimal.TryParse(cHelperFunctions.GetValueFromNode(ccInfo, "PaymentInfo/PaymentAmount"), p_OrderPayments.PaymentAmount)
            ' enCurrencies.USD is the fallback handed to cHelperFunctions.IsNull for the currency
            ' node's value.
            p_OrderPayments.CurrencyID = CInt(cHelperFunctions.IsNull(cHelperFunctions.GetValueFromNode(ccInfo, "PaymentInfo/CurrencyID"), enCurrencies.USD))
        ElseIf Not String.IsNullOrEmpty(p_Paymentinfo) Then
            ' A refund with no billing action copies its type and amount straight from the action
            ' rather than parsing the XML.
            If p_PayAction Is Nothing AndAlso Not p_RefundAction Is Nothing Then
                p_OrderPayments.PaymentTypeID = p_RefundAction.PaymentTypeID
                p_OrderPayments.CheckInHand = False
                p_OrderPayments.PaymentAmount = p_RefundAction.OrderAmount
                p_OrderPayments.CCNum = ""
                p_OrderPayments.CurrencyID = _currencyID
            Else
                Dim paymentInfo As New XmlDocument
                paymentInfo.LoadXml(p_Paymentinfo)
                ' Non-card payment XML supplies CheckInHand, amount, number and currency. CBool
                ' throws if CheckInHand is not a Boolean string.
                p_OrderPayments.CheckInHand = CBool(cHelperFunctions.GetValueFromNode(paymentInfo, "PaymentInfo/CheckInHand"))
                Decimal.TryParse(cHelperFunctions.GetValueFromNode(paymentInfo, "PaymentInfo/PaymentAmount"), p_OrderPayments.PaymentAmount)
                p_OrderPayments.CCNum = cHelperFunctions.GetValueFromNode(paymentInfo, "PaymentInfo/CardNum")
                p_OrderPayments.CurrencyID = CInt(cHelperFunctions.IsNull(cHelperFunctions.GetValueFromNode(paymentInfo, "PaymentInfo/CurrencyID"), enCurrencies.USD))
            End If
        End If
        If p_PayAction Is Nothing AndAlso p_RefundAction Is Nothing Then
            ' With neither action present the payment type becomes NoAuth.
            p_OrderPayments.PaymentTypeID = enPaymentTypes.NoAuth
        End If
        ' The setter syncs this wrapper into the payment row, then the execution date is taken
        ' from the payment date.
        OrderPaymentPref = p_OrderPayments
        'populate the date
        OrderInfoRow.ExecutionDate = p_OrderPayments.PaymentDate

        ' update order amount if it is a refund and its >0. however the refund amount in the action is still > than 0
        If Not p_RefundAction Is Nothing AndAlso OrderPaymentPref.OrderAmount > 0 Then
            ' Refund amounts are positive in the action but stored negative here.
            OrderPaymentPref.OrderAmount *= -1
        End If
    End Sub
    'this function sets the order method if the orderMethodAction is present
    Public Sub SetOrderMethod() Implements ICustomerOrder.SetOrderMethod
        Dim oOrderMethodAction As cOrderMethodAction = CType(m_OrderActionList.GetActionOfType(Type.GetType("Entities.cOrderMethodAction")), cOrderMethodAction)
        ' Without an order-method action the order's payment and shipping methods stay as they
        ' were.
        If Not oOrderMethodAction Is Nothing Then
            OrderInfoData._OrderInfo(0).PMethodTypeID = oOrderMethodAction.PMethodType
            OrderInfoData._OrderInfo(0).SMethodTypeID = oOrderMethodAction.SMethodType
        End If
    End Sub
    ''' <summary>
    ''' Turns each billing item action into an order item and totals them, counting discount items
    ''' as negative.
    ''' </summary>
    Public Sub SetOrderItems() Implements ICustomerOrder.SetOrderItems
        'this is to populate the OrderItems property of the orderobject.
        Dim p_Items As ArrayList = m_OrderActionList.GetAllBillingItems()
        Dim p_OrderItems As New List(Of OrderItem)
        Dim itemsTotal As Decimal = 0D
        Dim selector = DiscountSelectorBuilder.GetDiscountSelector(_catalog)
        For Each p_Item As cBillingItemAction In p_Items
            p_OrderItems.Add(GetOrderItem(p_Item))
            If selector.IsDiscountItem(p_Item.SubItemTypeID) Then
                itemsTotal -= Math.Abs(p_Item.FinalPrice)
            Else
                itemsTotal += p_Item.FinalPrice
            End If
        Next

        ' Tiny negative leftovers are treated as zero. Example: -0.004 rounds to 0.00, so the
        ' total becomes 0 and the billing branch is used, not the refund branch.
        If itemsTotal < 0 AndAlso Math.Round(itemsTotal, 2) = 0 Then itemsTotal = 0

        ' When the total differs, both the billing action's amount and payment row 0 are updated
        ' to it.
        If itemsTotal >= 0 AndAlso Not m_OrderActionList.GetActionOfType(GetType(cBillingAction)) Is Nothing Then
            Dim p_oPayment As cBillingAction = CType(m_OrderActionList.GetActionOfType(GetType(cBillingAction)), cBillingAction)
            If p_oPayment.OrderAmount <> itemsTotal Then
                p_oPayment.OrderAmount = CDec(itemsTotal)
                OrderInfoData.OrderPayments.Item(0).OrderAmount = CDec(itemsTotal)
            End If
        ElseIf itemsTotal < 0 AndAlso Not m_OrderActionList.GetActionOfType(GetType(cBillingAction)) Is Nothing Then
            Dim p_oPayment As cBillingAction = CType(m_OrderActionList.GetActionOfType(GetType(cBillingAction)), cBillingAction)
            Dim p_oRefund As cRefundAction = CType(m_OrderActionList.GetActionOfType(GetType(cRefundAction)), cRefundAction)
            If p_oRefund.OrderAmount <> itemsTotal Then
                p_oRefund.OrderAmount = CDec(itemsTotal)
                OrderInfoData.OrderPayments.Item(0).OrderAmount = CDec(itemsTotal)
            End If
        End If

        ' Assigning the property syncs the new list into the OrderItems table.
        OrderItems = p_OrderItems


    End Sub
    Private Function GetOrderItem(ByVal p_billingitem As cBillingItemAction) As OrderItem

        Dim p_Item As New OrderItem

        With p_billingitem
            ' The catalog configures the item for its product, frequency and the fixed currency
            ' before the billing item's own prices override it.
            CatalogUtility.ConfigureOrderItem(p_Item, .SubItemTypeID, _catalog, .PaymentFrequencyID, CurrencyID)
            ' The item ships in its choice's package under the choice's shipping rules, as the
            ' order rules set them, so that the rebuilt order is packed again.
            If p_Item.SelectedChoice IsNot Nothing Then
                p_Item.ShippingPackage = p_Item.SelectedChoice.ShippingPackage
                p_Item.ShippingRules = p_Item.SelectedChoice.ShippingRules
            End If
            p_Item.PaymentFrequencyID = .PaymentFrequencyID

            p_Item.ListPrice = .ListPrice
            ' A quantity of 0 is stored as 1.
            p_Item.Quantity = CInt(IIf(.Quantity = 0, 1, .Quantity))
            ' The discount comes from Discount, then CreditPrice, else 0. This keeps refund lines,
            ' whose discount was moved to CreditPrice, discounted.
            If Not .Discount = 0 Then
                p_Item.Discount = .Discount  'this should eventually equal the discount value selected in CIMS screen
            Else
                If Not .CreditPrice = 0 Then
                    p_Item.Discount = .CreditPrice  'this should eventually equal the discount value selected in CIMS screen
                Else
                    p_Item.Discount = 0
                End If
            End If
            ' Product type 572 is the prorate line added by
            ' AdjustOrderForNonAnnualSubscriptionProRate, which gets a shorter display name here.
            If p_Item.ProductTypeID = 572 Then
                p_Item.ProductTypeName = "Sub Change ProRate"
            End If

            p_Item.ManualDiscount = False

        End With

        Return p_Item

    End Function
#End Region

End Class
