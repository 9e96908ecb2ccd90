''' <summary>
''' An order line holding product, category, payment frequency, price, quantity, discount and
''' shipping data. Several identity and pricing setters raise OrderItemChanged unless Beginedit was
''' called, so batches of changes belong between Beginedit and EndEdit. SetProductChoices supplies
''' the payment frequency choices, SelectedChoiceID indexes that list, and ProductPriceID prefers
''' the selected choice's value over a directly set price id, which in turn is used to find the
''' index. CopyTo and CopyFrom move values between objects by matching property names.
''' </summary>
<System.Serializable()> Public Class OrderItem
#Region " Member Data "
    ''' <summary>
    ''' When True, the change-raising setters store their value silently; set by Beginedit and
    ''' cleared by EndEdit.
    ''' </summary>
    Private m_bInEditMode As Boolean
    Private m_iCollectionKey As System.Guid
    Private m_iCategoryID As Int32
    Private m_iProductTypeID As Int32
    Private m_iPaymentFrequencyID As Int32
    Private m_dListPrice As Decimal
    Private m_iQuantity As Int32
    Private m_dItemPrice As Decimal
    Private m_Discount As Decimal
    Private m_dItemShippingCharge As Double
    Private m_bShipIt As Boolean
    Private m_ManualDiscount As Boolean
    Private m_sCategoryName As String
    Private m_sProductTypeName As String
    Private m_sPaymentFrequencyName As String
    Private m_bIsShippable As Boolean
    Private m_bChargeForSHipping As Boolean
    Private m_FrequencyChoices As List(Of cFrequencyChoice)
    Private m_HasChoices As Boolean
    Private m_iSelectedChoiceID As Integer
    Private m_AccessRightValue As ULong
    Private m_BuildActions As Boolean
    ''' <summary>
    ''' Not part of binary serialization, so these shipping catalog rows are Nothing on a
    ''' deserialized copy and must be set again.
    ''' </summary>
    <NonSerialized()> _
    Private m_ShippingRules As CustCatalog.ShippingRulesRow()
    <NonSerialized()> _
    Private m_Shippingpackage As CustCatalog.typShippingPackagesRow
    <NonSerialized()> _
    Private m_ShippingPackageItems As CustCatalog.ShippingPackageItemsRow()
#End Region

    ''' <summary>
    ''' Subscription terms beside those of PaymentFrequency that the renewal offer takes.
    ''' </summary>
    Public Enum enumPaymentFrequency
        SemiAnnual = 11
        TwoYearly = 12
        ThreeYearly = 13
    End Enum

#Region " Constructors "
    ''' <summary>
    ''' Defaults: quantity 1, SelectedChoiceID -1 meaning no choice picked, and BuildActions on.
    ''' </summary>
    Public Sub New()
        m_iQuantity = 1
        m_iSelectedChoiceID = -1
        m_BuildActions = True
    End Sub
    Public Sub New(ByVal p_iProductTypeID As Int32)
        m_iQuantity = 1
        m_iSelectedChoiceID = -1
        m_BuildActions = True
        m_iProductTypeID = p_iProductTypeID
    End Sub
#End Region

#Region " Edit Events "
    ''' <summary>
    ''' Raised by the ShippingCharge, CategoryID, ProductTypeID, PaymentFrequencyID, ListPrice,
    ''' Quantity and ChargeForShipping setters outside edit mode, and by SetProductChoices even in
    ''' edit mode.
    ''' </summary>
    Public Event OrderItemChanged()
    Public Sub Beginedit()
        m_bInEditMode = True
    End Sub
    ''' <summary>
    ''' Only clears the flag; changes made while editing raise no event here, so listeners learn of
    ''' them only on the next raising setter.
    ''' </summary>
    Public Sub EndEdit()
        m_bInEditMode = False
    End Sub
#End Region

#Region " Properties "
    Public Property AccessRightsValue() As ULong
        Get
            Return m_AccessRightValue
        End Get
        Set(ByVal Value As ULong)
            m_AccessRightValue = Value
        End Set
    End Property
    Public Property ShippingPackageItems() As CustCatalog.ShippingPackageItemsRow()
        Get
            Return Me.m_ShippingPackageItems
        End Get
        Set(ByVal value As CustCatalog.ShippingPackageItemsRow())
            Me.m_ShippingPackageItems = value
        End Set
    End Property
    Public Property ShippingPackage() As CustCatalog.typShippingPackagesRow
        Get
            Return Me.m_Shippingpackage
        End Get
        Set(ByVal value As CustCatalog.typShippingPackagesRow)
            Me.m_Shippingpackage = value
        End Set
    End Property
    Public Property ShippingRules() As CustCatalog.ShippingRulesRow()
        Get
            Return Me.m_ShippingRules
        End Get
        Set(ByVal value As CustCatalog.ShippingRulesRow())
            Me.m_ShippingRules = value
        End Set
    End Property
    Public Property OrderItemID() As System.Guid
        Get
            Return m_iCollectionKey
        End Get
        Set(ByVal Value As System.Guid)
            m_iCollectionKey = Value
        End Set
    End Property
    Public Property ShippingCharge() As Double
        Get
            Return m_dItemShippingCharge
        End Get
        Set(ByVal Value As Double)
            m_dItemShippingCharge = Value
            If Not m_bInEditMode Then
                RaiseEvent OrderItemChanged()
            End If
        End Set
    End Property
    Public ReadOnly Property ProductDisplayText() As String
        Get
            ' Name and frequency joined by a colon and two spaces, e.g. "Widget:  Monthly"; a
            ' Nothing part shows as empty.
            Return String.Format("{0}:  {1}", m_sProductTypeName, m_sPaymentFrequencyName)
        End Get
    End Property
    Public Property PaymentFrequencyName() As String
        Get
            Return m_sPaymentFrequencyName
        End Get
        Set(ByVal Value As String)
            m_sPaymentFrequencyName = Value
        End Set
    End Property
    ''' <summary>
    ''' Keeps the caller's list by reference. With exactly one choice, that choice is picked as
    ''' index 0 and its frequency, names, list price (also used as item price) and access rights are
    ''' copied in, then OrderItemChanged fires whatever the edit mode. With two or more choices
    ''' nothing is picked and SelectedChoiceID stays as it was. A Nothing list throws on Count.
    ''' </summary>
    Public Sub SetProductChoices(ByRef p_Choices As List(Of cFrequencyChoice))
        m_FrequencyChoices = p_Choices
        If m_FrequencyChoices.Count = 1 Then
            With m_FrequencyChoices(0)
                m_iPaymentFrequencyID = .FrequencyID
                m_sPaymentFrequencyName = .Frequency
                m_sProductTypeName = .productname

                m_dItemPrice = .ListPrice
                m_dListPrice = .ListPrice
                m_AccessRightValue = .AccessRightsValue

                m_iSelectedChoiceID = 0
            End With
            RaiseEvent OrderItemChanged()
        End If
    End Sub
    Public Function GetChoices() As List(Of cFrequencyChoice)
        Return m_FrequencyChoices
    End Function
    ''' <summary>
    ''' True only for two or more choices, since SetProductChoices picks a single choice
    ''' automatically.
    ''' </summary>
    Public ReadOnly Property HasChoices() As Boolean
        Get
            If m_FrequencyChoices Is Nothing Then
                Return False
            Else
                Return m_FrequencyChoices.Count > 1
            End If
        End Get
    End Property
    ''' <summary>
    ''' Reading may change the stored index, because the getter first tries to resolve it from the
    ''' stored price id.
    ''' </summary>
    Public Property SelectedChoiceID() As Integer
        Get
            CheckSelectedChoiceIdValue()
            Return m_iSelectedChoiceID
        End Get
        Set(ByVal Value As Integer)
            m_iSelectedChoiceID = Value
        End Set
    End Property
    ''' <summary>
    ''' Runs only when the index is not positive, a price id is stored and choices exist. Index 0
    ''' counts as unset, so the search repeats on each read. Every choice is checked and the last
    ''' one with a matching Value wins. Example: Values 10, 20, 30 with stored price id 20 and index
    ''' -1 set the index to 1; with no match the index stays unchanged.
    ''' </summary>
    Private Sub CheckSelectedChoiceIdValue()
        If m_iSelectedChoiceID > 0 Then
            Return
        End If
        If _subItemPriceID = 0 Then
            Return
        End If
        If Me.m_FrequencyChoices Is Nothing Then
            Return
        End If
        For Each choice As cFrequencyChoice In Me.m_FrequencyChoices
            If choice.Value = _subItemPriceID Then
                SelectedChoiceID = m_FrequencyChoices.IndexOf(choice)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Returns Nothing when there is no choice list, it is empty, or no choice is picked.
    ''' </summary>
    Public ReadOnly Property SelectedChoice() As cFrequencyChoice
        Get
            If m_FrequencyChoices Is Nothing OrElse m_FrequencyChoices.Count < 1 Then Return Nothing
            Dim iIndex As Integer = SelectedChoiceID
            ' A stored index beyond the end of the list is not checked here and throws on the
            ' lookup below.
            If iIndex < 0 Then Return Nothing
            Return Me.m_FrequencyChoices(iIndex)
        End Get
    End Property
    ''' <summary>
    ''' Price id set directly through ProductPriceID; it serves as the fallback value and as the key
    ''' for finding the selected choice.
    ''' </summary>
    Private _subItemPriceID As Integer
    Public Property ProductPriceID() As Integer
        Get
            ' The selected choice's Value takes precedence over the stored price id; with neither,
            ' the result is 0, and a negative stored id also gives 0.
            If Me.SelectedChoice IsNot Nothing Then
                Return Me.SelectedChoice.Value
            End If
            If _subItemPriceID > 0 Then Return _subItemPriceID

            Return 0
        End Get
        Set(ByVal value As Integer)
            _subItemPriceID = value
        End Set
    End Property
    Public Property ProductTypeName() As String
        Get
            Return m_sProductTypeName
        End Get
        Set(ByVal Value As String)
            m_sProductTypeName = Value
        End Set
    End Property
    Public Property CategoryName() As String
        Get
            Return m_sCategoryName
        End Get
        Set(ByVal value As String)
            m_sCategoryName = value
        End Set
    End Property
    Public Property CategoryID() As Int32
        Get
            Return m_iCategoryID
        End Get
        Set(ByVal Value As Int32)
            m_iCategoryID = Value
            If Not m_bInEditMode Then
                RaiseEvent OrderItemChanged()
            End If
        End Set
    End Property
    Public Property ProductTypeID() As Int32
        Get
            Return m_iProductTypeID
        End Get
        Set(ByVal Value As Int32)
            m_iProductTypeID = Value
            If Not m_bInEditMode Then
                RaiseEvent OrderItemChanged()
            End If
        End Set
    End Property
    Public Property PaymentFrequencyID() As Int32
        Get
            Return m_iPaymentFrequencyID
        End Get
        Set(ByVal Value As Int32)
            m_iPaymentFrequencyID = Value
            If Not m_bInEditMode Then
                RaiseEvent OrderItemChanged()
            End If
        End Set
    End Property
    Public Property ListPrice() As Decimal
        Get
            Return m_dListPrice
        End Get
        Set(ByVal Value As Decimal)
            m_dListPrice = Value
            If Not m_bInEditMode Then
                RaiseEvent OrderItemChanged()
            End If
        End Set
    End Property
    Public Property Quantity() As Int32
        Get
            Return m_iQuantity
        End Get
        Set(ByVal Value As Int32)
            m_iQuantity = Value
            If Not m_bInEditMode Then
                RaiseEvent OrderItemChanged()
            End If
        End Set
    End Property
    Public Property IsShippable() As Boolean
        Get
            Return m_bIsShippable
        End Get
        Set(ByVal Value As Boolean)
            m_bIsShippable = Value
        End Set
    End Property
    Public Property ChargeForShipping() As Boolean
        Get
            Return m_bChargeForSHipping
        End Get
        Set(ByVal Value As Boolean)
            m_bChargeForSHipping = Value
            If Not m_bInEditMode Then
                RaiseEvent OrderItemChanged()
            End If
        End Set
    End Property
    Public Property ShipIt() As Boolean
        Get
            Return m_bShipIt
        End Get
        Set(ByVal Value As Boolean)
            m_bShipIt = Value
        End Set
    End Property
    ''' <summary>
    ''' Same as FinalPrice, so this is the line total after discount and quantity, not a unit price.
    ''' </summary>
    Public ReadOnly Property ItemPrice() As Decimal
        Get
            Return FinalPrice()
        End Get
    End Property
    Public ReadOnly Property FinalPrice() As Decimal
        Get
            ' For a non-negative list price the discount's magnitude is always subtracted: list
            ' 50, discount -5, quantity 2 gives (50 - 5) * 2 = 90. For a negative list price the
            ' signed discount is used: list -20, discount 5, quantity 1 gives -25.
            If ListPrice >= 0 Then
                Return (ListPrice - Math.Abs(Discount)) * Quantity
            Else
                Return (ListPrice - Discount) * Quantity
            End If

        End Get
    End Property
    ''' <summary>
    ''' Unlike ListPrice and Quantity, changing the discount raises no OrderItemChanged.
    ''' </summary>
    Public Property Discount() As Decimal
        Get
            Return m_Discount
        End Get
        Set(ByVal Value As Decimal)
            m_Discount = Value
        End Set
    End Property
    Public ReadOnly Property DiscountsText() As String
        Get
            ' Formatted as currency for the current culture.
            Return Me.Discount.ToString("c")
        End Get
    End Property
    Public Property ManualDiscount() As Boolean
        Get
            Return m_ManualDiscount
        End Get
        Set(ByVal Value As Boolean)
            m_ManualDiscount = Value
        End Set
    End Property
    Public Property BuildActions() As Boolean
        Get
            Return m_BuildActions
        End Get
        Set(ByVal Value As Boolean)
            m_BuildActions = Value
        End Set
    End Property
#End Region

#Region "Copy Functionality"
    ''' <summary>
    ''' Copies every public readable property of source onto the same-named writable property of
    ''' target, matched by name only. A TargetInvocationException from a getter or setter is logged
    ''' to debug output and that property is skipped; other exceptions, such as a type mismatch,
    ''' propagate. Target setters run normally, so copying into an OrderItem raises OrderItemChanged
    ''' unless Beginedit was called on it first. The frequency choice list is a field rather than a
    ''' property, so it is never copied, and a copied SelectedChoiceID then indexes the target's own
    ''' list.
    ''' </summary>
    Protected Sub Copy(ByVal source As Object, ByVal target As Object)
        Dim sourcePropertyInfo As Reflection.PropertyInfo
        Dim targetPropertyInfo As Reflection.PropertyInfo

        Dim targetType As Type = target.GetType

        Dim sourceType As Type = source.GetType
        For Each sourcePropertyInfo In sourceType.GetProperties
            targetPropertyInfo = target.GetType.GetProperty(sourcePropertyInfo.Name)

            ' Read-only target properties such as ItemPrice, FinalPrice and HasChoices are
            ' skipped.
            If Not targetPropertyInfo Is Nothing AndAlso targetPropertyInfo.CanWrite AndAlso sourcePropertyInfo.CanRead Then
                Try
                    targetPropertyInfo.SetValue(target, sourcePropertyInfo.GetValue(source, Nothing), Nothing)
                Catch ex As Reflection.TargetInvocationException
                    Debug.WriteLine(ex)
                    'this error is Ok. not all properties throw this error
                End Try
            End If
        Next sourcePropertyInfo
    End Sub
    Public Sub CopyTo(ByVal target As Object)
        Copy(Me, target)
    End Sub
    Public Sub CopyFrom(ByVal source As Object)
        Copy(source, Me)
    End Sub
#End Region
End Class
