' Wraps a typed customer DataSet and exposes its first customer row, along with the email, phone,
' address, payment and credit tables, through the ICustomerInfo interface. The constructors make
' sure the dataset holds at least one customer, email, home phone, work phone and address row,
' adding blank rows with a customer id of -1 where needed. SetInnerIntPointers then caches the ids
' that the row-lookup properties use. Most scalar properties read and write straight through
' CustRow. Contact, address, source and billing data live in separate wrapper objects; assigning a
' new wrapper copies its values back into the rows through the Synch methods. The history
' properties only hold whatever callers assign.
Imports System.ComponentModel
Imports TORTEVIO.Tools

<Serializable()> _
Public Class CustomerInfo
    Implements ICustomerInfo

#Region "PrivateVariables"
    ''' <summary>
    ''' The backing dataset that all row-based properties read from and write to; MyData and
    ''' _CustInfo hand out this same instance.
    ''' </summary>
    Private m_CustData As CustInfo
    ''' <summary>
    ''' Recorded as CreatedBy and ModBy on any blank customer row made while this value is set, so
    ''' it has to be assigned before InitializeForNew runs.
    ''' </summary>
    Private m_Username As String
    Private m_ContactInfo As CustContactInfo
    Private m_AddressInfo As CustAddressInfo
    Private m_BillingPref As cBillingPref
    Private m_CustomerCredits As cCustomerCredits
    Private m_SrcInfo As SourceInfo
    ''' <summary>
    ''' Cached copy of the first customer row's CustomerID. It is refreshed by SetInnerIntPointers
    ''' and is not written back to the row by the CustomerID setter.
    ''' </summary>
    Private m_iCustomerid As Integer
    ''' <summary>
    ''' Key that CustRow passes to FindByCustInfoID, so every scalar property depends on it matching
    ''' a row in CustomerInfo.
    ''' </summary>
    Private m_iCustRecordID As Integer
    ''' <summary>
    ''' RowID of the first email row. EmailRow looks it up only when it is zero or greater.
    ''' </summary>
    Private m_iEmailRecordID As Integer
    Private m_iPhoneRecordID As Integer
#End Region

#Region "Public Shared"


#End Region

#Region "Ctors"
    ''' <summary>
    ''' Loads an existing dataset, or a new one when Nothing is passed. Blank rows are filled before
    ''' any wrapper is built, because the wrappers index Rows(0) of the customer and email tables
    ''' directly.
    ''' </summary>
    Public Sub New(ByRef p_CustInfo As CustInfo, ByVal p_username As String)
        m_CustData = p_CustInfo
        m_Username = p_username
        If m_CustData Is Nothing Then
            m_CustData = New CustInfo
            InitializeForNew()
        End If
        ' Covers a non-null dataset whose CustomerInfo table is empty. After the Nothing branch
        ' above the table already has one row, so this check does not add a second one.
        If m_CustData.CustomerInfo.Rows.Count = 0 Then
            InitializeForNew()
        End If
        ' Must run before MakeBlankBillingPrefs and InitializeSourceInfo, which read CustomerID
        ' and m_iCustRecordID. It also guarantees an email row exists before Rows(0) is read on
        ' the next line.
        SetInnerIntPointers()
        m_ContactInfo = New CustContactInfo(m_CustData.CustomerInfo.Rows(0), m_CustData.CustEmails.Rows(0), m_CustData.CustPhoneNumbers)
        m_AddressInfo = New CustAddressInfo(m_CustData.CustAddress, m_iCustomerid)
        ' A payment row is added only when none exists, so cBillingPref always receives a table
        ' with at least one row from this constructor.
        If m_CustData.CustPaymentInfo.Rows.Count = 0 Then
            MakeBlankBillingPrefs()
        End If

        m_BillingPref = New cBillingPref(m_CustData.CustPaymentInfo)
        InitializeSourceInfo()
        m_CustomerCredits = New cCustomerCredits(m_CustData.CustomerCredits)
    End Sub

    ''' <summary>
    ''' Takes the username from the first existing customer row instead of a parameter. When the
    ''' dataset is Nothing, m_Username is still empty when InitializeForNew runs, so the blank row's
    ''' CreatedBy is empty.
    ''' </summary>
    Public Sub New(ByRef p_CustInfo As CustInfo, ByRef p_SubInfo As SubInfo)
        m_CustData = p_CustInfo
        m_Username = ""
        If m_CustData Is Nothing Then
            m_CustData = New CustInfo
            InitializeForNew()
        Else
            ' The sub-info wrapper is attached, with a back-reference to this object, only when
            ' the dataset already has a customer. Otherwise m_SubInfo stays Nothing until the
            ' SubInfo getter creates an empty one.
            If m_CustData.CustomerInfo.Rows.Count > 0 Then
                m_Username = m_CustData.CustomerInfo(0).UserName
                setSubInfo(p_SubInfo)
            End If
        End If
        If m_CustData.CustomerInfo.Rows.Count = 0 Then
            InitializeForNew()
        End If
        SetInnerIntPointers()
        m_ContactInfo = New CustContactInfo(m_CustData.CustomerInfo.Rows(0), m_CustData.CustEmails.Rows(0), m_CustData.CustPhoneNumbers)
        m_AddressInfo = New CustAddressInfo(m_CustData.CustAddress, m_iCustomerid)
        If m_CustData.CustPaymentInfo.Rows.Count = 0 Then
            MakeBlankBillingPrefs()
        End If

        m_BillingPref = New cBillingPref(m_CustData.CustPaymentInfo)
        InitializeSourceInfo()
        m_CustomerCredits = New cCustomerCredits(m_CustData.CustomerCredits)
    End Sub


    ''' <summary>
    ''' Builds a fresh, empty customer. Unlike the dataset constructors, it adds no blank payment
    ''' row and never sets m_SrcInfo, so SourceInfo returns Nothing for objects made this way.
    ''' </summary>
    Public Sub New()
        m_CustData = New CustInfo
        m_Username = ""
        InitializeForNew()
        m_ContactInfo = New CustContactInfo(m_CustData.CustomerInfo.Rows(0), m_CustData.CustEmails.Rows(0), m_CustData.CustPhoneNumbers)
        ' m_iCustomerid is still 0 here. SetInnerIntPointers on the following line rebuilds both
        ' the contact and address wrappers with the -1 id from the blank row.
        m_AddressInfo = New CustAddressInfo(m_CustData.CustAddress, m_iCustomerid)
        m_BillingPref = New cBillingPref(m_CustData.CustPaymentInfo)
        SetInnerIntPointers()
        m_CustomerCredits = New cCustomerCredits(m_CustData.CustomerCredits)
    End Sub


    ''' <summary>
    ''' Same as the parameterless constructor, except that the given name becomes CreatedBy and
    ''' ModBy on the blank customer row.
    ''' </summary>
    Public Sub New(ByRef p_UserName As String)
        m_Username = p_UserName
        m_CustData = New CustInfo()
        InitializeForNew()
        m_ContactInfo = New CustContactInfo(m_CustData.CustomerInfo.Rows(0), m_CustData.CustEmails.Rows(0), m_CustData.CustPhoneNumbers)
        m_AddressInfo = New CustAddressInfo(m_CustData.CustAddress, m_iCustomerid)
        m_BillingPref = New cBillingPref(m_CustData.CustPaymentInfo)
        SetInnerIntPointers()
        m_CustomerCredits = New cCustomerCredits(m_CustData.CustomerCredits)
    End Sub

#End Region

    ''' <summary>
    ''' Caches the ids of the first customer and email rows and ensures home and work phone rows
    ''' exist. It then rebuilds the contact and address wrappers so they point at the current
    ''' dataset's rows. Calling it on a dataset with no customer rows fails at Rows(0).
    ''' </summary>
    Private Sub SetInnerIntPointers()
        m_iCustomerid = m_CustData.CustomerInfo.Rows(0)("CustomerID")
        m_iCustRecordID = m_CustData.CustomerInfo.Rows(0)("CustInfoID")
        ' An email row is added only when the table is empty. It carries the cached customer id,
        ' which is -1 for a blank customer.
        If m_CustData.CustEmails.Rows.Count = 0 Then
            MakeBlankEmail(m_iCustomerid)
        End If
        m_iEmailRecordID = m_CustData.CustEmails.Rows(0)("RowID")

        ' InitializeForNew already adds both phone types, so these checks only add rows for loaded
        ' datasets that lack one. The home phone is marked primary and the work phone is not.
        If HomePhoneRow Is Nothing Then
            MakeBlankPhoneNumber(True, enContactInfoTypeID.HomePhone, m_iCustomerid)
        End If
        If WorkPhoneRow Is Nothing Then
            MakeBlankPhoneNumber(False, enContactInfoTypeID.WorkPhone, m_iCustomerid)
        End If
        m_ContactInfo = New CustContactInfo(m_CustData.CustomerInfo.Rows(0), m_CustData.CustEmails.Rows(0), m_CustData.CustPhoneNumbers)
        m_AddressInfo = New CustAddressInfo(m_CustData.CustAddress, m_iCustomerid)
    End Sub

#Region "Local Record properties"
    ''' <summary>
    ''' Looks the row up by key on every access rather than holding a reference, so the properties
    ''' follow whatever row currently carries m_iCustRecordID.
    ''' </summary>
    Private ReadOnly Property CustRow() As CustInfo.CustomerInfoRow
        Get
            Return Me.m_CustData.CustomerInfo.FindByCustInfoID(Me.m_iCustRecordID)
        End Get
    End Property

    Private ReadOnly Property EmailRow() As CustInfo.CustEmailsRow
        Get
            ' m_iEmailRecordID defaults to 0 and is set from the first email row, so the negative
            ' check only returns Nothing if a negative RowID was stored.
            If Me.m_iEmailRecordID >= 0 Then
                Return Me.m_CustData.CustEmails.FindByrowID(Me.m_iEmailRecordID)
            End If
            Return Nothing
        End Get

    End Property

    Private ReadOnly Property HomePhoneRow() As CustInfo.CustPhoneNumbersRow
        Get
            Return GetPhoneNumberRow(enContactInfoTypeID.HomePhone)
        End Get
    End Property

    Private ReadOnly Property WorkPhoneRow() As CustInfo.CustPhoneNumbersRow
        Get
            Return GetPhoneNumberRow(enContactInfoTypeID.WorkPhone)
        End Get
    End Property

    ''' <summary>
    ''' Filters the phone table on the contact type and returns the first match. If several rows
    ''' share a type, only the first one is read or updated; with no match it returns Nothing.
    ''' </summary>
    Private Function GetPhoneNumberRow(ByVal p_Type As enContactInfoTypeID) As CustInfo.CustPhoneNumbersRow
        Dim rows() As CustInfo.CustPhoneNumbersRow = m_CustData.CustPhoneNumbers.Select("ContactInfoTypeID=" & p_Type)
        If rows.Length > 0 Then
            Return rows(0)
        End If
        Return Nothing
    End Function

#End Region


#Region "ICustomerInfo"
    Public Property CustomerID() As Integer Implements ICustomerInfo.CustomerID
        Get
            ' The setter below changes only the cached id. The customer row keeps its own
            ' CustomerID, and SetInnerIntPointers overwrites this value from the row.
            Return m_iCustomerid
        End Get
        Set(ByVal value As Integer)
            m_iCustomerid = value
        End Set
    End Property

    Public ReadOnly Property IsElite() As Boolean Implements ICustomerInfo.IsElite
        Get
            ' True only for the Premier customer type; any other type id, including the Prospect
            ' value given to blank rows, gives False.
            If CustomerTypeID = EntCustomerType.Premier Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public Property MyData() As CustInfo Implements ICustomerInfo.MyData
        Get
            Return m_CustData
        End Get
        Set(ByVal value As CustInfo)
            ' Replacing the dataset re-reads the ids and rebuilds the contact and address
            ' wrappers. m_BillingPref, m_SrcInfo and m_CustomerCredits keep the objects built from
            ' the previous dataset.
            m_CustData = value
            SetInnerIntPointers()
        End Set
    End Property

    Private m_SubInfo As SubInfoWrapper

    Public Property SubInfo() As SubInfoWrapper Implements ICustomerInfo.SubInfo
        Get
            ' Creates a wrapper around an empty SubInfo on first read. Unlike setSubInfo, this
            ' path does not call SetRefToCustomer.
            If m_SubInfo Is Nothing Then
                m_SubInfo = New SubInfoWrapper(New SubInfo)
            End If
            Return m_SubInfo
        End Get
        Set(ByVal value As SubInfoWrapper)
            m_SubInfo = value
        End Set
    End Property

    Private Sub setSubInfo(ByRef p_SubInfoDS As SubInfo)
        m_SubInfo = New SubInfoWrapper(p_SubInfoDS)
        m_SubInfo.SetRefToCustomer(Me)
    End Sub

    Private m_BillingHist As BillingHistory

    Public Property BillingHistory() As BillingHistory Implements ICustomerInfo.BillingHistory
        Get
            Return m_BillingHist
        End Get
        Set(ByVal value As BillingHistory)
            m_BillingHist = value
        End Set
    End Property


    Private m_SubscriptionHist As SubscriptionHistory

    Public Property SubscriptionHistory() As SubscriptionHistory Implements ICustomerInfo.SubscriptionHistory
        Get
            Return m_SubscriptionHist
        End Get
        Set(ByVal value As SubscriptionHistory)
            m_SubscriptionHist = value
        End Set
    End Property

    Private m_OrderHist As OrderHistory

    Public Property OrderHistory() As OrderHistory Implements ICustomerInfo.OrderHistory
        Get
            Return m_OrderHist
        End Get
        Set(ByVal value As OrderHistory)
            m_OrderHist = value
        End Set
    End Property

    Private m_ShippingHist As ShippingHistory

    Public Property ShippingHistory() As ShippingHistory Implements ICustomerInfo.ShippingHistory
        Get
            Return m_ShippingHist
        End Get
        Set(ByVal value As ShippingHistory)
            m_ShippingHist = value
        End Set
    End Property

    Private m_EventHist As EventHistory

    Public Property EventHistory() As EventHistory Implements ICustomerInfo.EventHistory
        Get
            Return m_EventHist
        End Get
        Set(ByVal value As EventHistory)
            m_EventHist = value
        End Set
    End Property

    Private m_UsageHist As UsageHistory

    Public Property UsageHistory() As UsageHistory Implements ICustomerInfo.UsageHistory
        Get
            Return m_UsageHist
        End Get
        Set(ByVal value As UsageHistory)
            m_UsageHist = value
        End Set
    End Property
#End Region

#Region "ICustInfo"

    Private m_ContactHist As ContactHistory

    Public Property ContactHistory() As ContactHistory Implements ICustomerInfo.ContactHistory
        Get
            ' Created empty on first read, so this getter does not return Nothing unless Nothing
            ' was assigned through the setter.
            If m_ContactHist Is Nothing Then m_ContactHist = New ContactHistory
            Return m_ContactHist
        End Get
        Set(ByVal value As ContactHistory)
            m_ContactHist = value
        End Set
    End Property

    Public Property ContactInfo() As iContactInfo Implements ICustomerInfo.ContactInfo
        Get
            Return m_ContactInfo
        End Get
        Set(ByVal value As iContactInfo)
            ' The new wrapper is stored first because SynchContactInfo reads its values from
            ' m_ContactInfo.
            m_ContactInfo = value
            SynchContactInfo()
        End Set
    End Property

    Public Property AddressInfo() As iAddressInfo Implements ICustomerInfo.AddressInfo
        Get
            Return m_AddressInfo
        End Get
        Set(ByVal value As iAddressInfo)
            ' SynchAddresses reads the primary address from m_AddressInfo, so it has to be
            ' assigned before the copy.
            m_AddressInfo = value
            SynchAddresses()
        End Set
    End Property

    Public Property SourceInfo() As SourceInfo Implements ICustomerInfo.SourceInfo
        Get
            Return m_SrcInfo
        End Get
        Set(ByVal value As SourceInfo)
            ' Unlike contact and address, the source fields are copied into the customer row
            ' whatever the customer id is.
            m_SrcInfo = value
            SynchSrcInfo()
        End Set
    End Property

    Public Property BillingPrefs() As cBillingPref Implements ICustomerInfo.BillingPrefs
        Get
            Return m_BillingPref
        End Get
        Set(ByVal value As cBillingPref)
            m_BillingPref = value
            SynchBillingPrefs()
        End Set
    End Property

    Public ReadOnly Property CustomerCredits() As cCustomerCredits Implements ICustomerInfo.CustomerCredits
        Get
            Return m_CustomerCredits
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Declared without a type, so it returns Object. It joins the salutation, first name and last
    ''' name with single spaces and skips MI and Suffix. For example, an empty Sal with "Ann" and
    ''' "Lee" gives " Ann Lee". It returns an empty string when there is no dataset or no matching
    ''' row.
    ''' </summary>
    Public ReadOnly Property FullName() Implements ICustomerInfo.FullName
        Get
            Dim rv As String = ""
            If m_CustData IsNot Nothing Then
                If CustRow IsNot Nothing Then
                    With CustRow
                        rv = .Sal & " " & .FirstName & " " & .LastName
                    End With
                End If
            End If
            Return rv
        End Get
    End Property

    Public Property CreationDate() As Date Implements ICustomerInfo.CreationDate
        Get
            Return CustRow.CustCreatedDate
        End Get
        Set(ByVal value As Date)
            CustRow.CustCreatedDate = value
        End Set
    End Property

    Public Property CustomerTypeID() As Integer Implements ICustomerInfo.CustomerTypeID
        Get
            Return CustRow.CustomerTypeID
        End Get
        Set(ByVal value As Integer)
            CustRow.CustomerTypeID = value
        End Set
    End Property

    Public Property Username() As String Implements ICustomerInfo.Username
        Get
            Return CustRow.UserName
        End Get
        Set(ByVal value As String)
            CustRow.UserName = value
        End Set
    End Property

    Public Property Password() As String Implements ICustomerInfo.Password
        Get
            Return CustRow.Password
        End Get
        Set(ByVal value As String)
            CustRow.Password = value
        End Set
    End Property

    Public Property Sal() As String Implements ICustomerInfo.Sal
        Get
            Return CustRow.Sal
        End Get
        Set(ByVal value As String)
            CustRow.Sal = value
        End Set
    End Property

    Public Property FirstName() As String Implements ICustomerInfo.FirstName
        Get
            Return CustRow.FirstName
        End Get
        Set(ByVal value As String)
            CustRow.FirstName = value
        End Set
    End Property

    Public Property MI() As String Implements ICustomerInfo.MI
        Get
            Return CustRow.MI
        End Get
        Set(ByVal value As String)
            CustRow.MI = value
        End Set
    End Property

    Public Property LastName() As String Implements ICustomerInfo.LastName
        Get
            Return CustRow.LastName
        End Get
        Set(ByVal value As String)
            CustRow.LastName = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without a type, so both the getter and the setter pass Object to and from the row
    ''' column.
    ''' </summary>
    Public Property Suffix() Implements ICustomerInfo.Suffix
        Get
            Return CustRow.Suffix
        End Get
        Set(ByVal value)
            CustRow.Suffix = value
        End Set
    End Property

    Public Property Company() As String Implements ICustomerInfo.Company
        Get
            Return CustRow.Company
        End Get
        Set(ByVal value As String)
            CustRow.Company = value
        End Set
    End Property

    Public Property NoMassEmail() As Boolean Implements ICustomerInfo.NoMassEmail
        Get
            Return CustRow.NoMassEmail
        End Get
        Set(ByVal value As Boolean)
            CustRow.NoMassEmail = value
        End Set
    End Property

    Public Property NoEmail() As Boolean Implements ICustomerInfo.NoEmail
        Get
            Return CustRow.NoEmail
        End Get
        Set(ByVal value As Boolean)
            CustRow.NoEmail = value
        End Set
    End Property

    Public Property NoMassMail() As Boolean Implements ICustomerInfo.NoMassMail
        Get
            Return CustRow.NoMassMail
        End Get
        Set(ByVal value As Boolean)
            CustRow.NoMassMail = value
        End Set
    End Property

    Public Property NoPhone() As Boolean Implements ICustomerInfo.NoPhone
        Get
            Return CustRow.NoPhone
        End Get
        Set(ByVal value As Boolean)
            CustRow.NoPhone = value
        End Set
    End Property

    Public Property PSourceTypeID() As Integer Implements ICustomerInfo.PSourceTypeID
        Get
            Return CustRow.PSourceTypeID
        End Get
        Set(ByVal value As Integer)
            CustRow.PSourceTypeID = value
        End Set
    End Property

    Public Property SSourceTypeID() As Integer Implements ICustomerInfo.SSourceTypeID
        Get
            Return CustRow.SSourceTypeID
        End Get
        Set(ByVal value As Integer)
            CustRow.SSourceTypeID = value
        End Set
    End Property

    Public Property SrcInfo() As String Implements ICustomerInfo.SrcInfo
        Get
            Return CustRow.SrcInfo
        End Get
        Set(ByVal value As String)
            CustRow.SrcInfo = value
        End Set
    End Property

    Public Property CreatedBy() As String Implements ICustomerInfo.CreatedBy
        Get
            Return CustRow.CreatedBy
        End Get
        Set(ByVal value As String)
            ' Once the customer row holds a positive CustomerID, assignments are silently ignored.
            ' For example, a loaded customer with id 42 keeps its CreatedBy, while a blank row
            ' with -1 accepts the new value.
            If CustRow.CustomerID > 0 Then
                Return
            Else
                CustRow.CreatedBy = value
            End If
        End Set
    End Property

    Public Property ModifiedBy() As String Implements ICustomerInfo.ModifiedBy
        Get
            Return CustRow.ModBy
        End Get
        Set(ByVal value As String)
            CustRow.ModBy = value
        End Set
    End Property

    Public Property LastModDate() As Date Implements ICustomerInfo.LastModDate
        Get
            Return CustRow.LastModDate
        End Get
        Set(ByVal value As Date)
            CustRow.LastModDate = value
        End Set
    End Property

    Public Function ContainsMarketingList(ByVal p_MarketingListID As Integer) As Boolean Implements ICustomerInfo.ContainsMarketingList
        Dim rv As Boolean

        Return rv
    End Function

    ''' <summary>
    ''' Copies the cached customer id and maps PSourceTypeID to SourceFamilyID and SSourceTypeID to
    ''' SourceTypeID. SynchSrcInfo reverses this mapping. If no row matches m_iCustRecordID, only
    ''' CustomerID is set.
    ''' </summary>
    Private Sub InitializeSourceInfo()
        m_SrcInfo = New SourceInfo
        m_SrcInfo.CustomerID = CustomerID
        If m_CustData.CustomerInfo.FindByCustInfoID(m_iCustRecordID) IsNot Nothing Then
            With m_CustData.CustomerInfo.FindByCustInfoID(m_iCustRecordID)
                m_SrcInfo.SourceFamilyID = .PSourceTypeID
                m_SrcInfo.SourceTypeID = .SSourceTypeID
                m_SrcInfo.SrcInfo = .SrcInfo
            End With
        End If

    End Sub

    ''' <summary>
    ''' Appends one blank customer row, two phone rows, one email row and one address row. On a
    ''' dataset that already has data, these are added after the existing rows, and
    ''' SetInnerIntPointers keeps reading Rows(0).
    ''' </summary>
    Public Sub InitializeForNew() Implements ICustomerInfo.InitializeForNew
        MakeBlankCustinfo()
        MakeBlankPhoneNumber(True, enContactInfoTypeID.HomePhone, -1)
        MakeBlankPhoneNumber(False, enContactInfoTypeID.WorkPhone, -1)
        MakeBlankEmail()
        MakeBlankAddress()
    End Sub

    Private Sub MakeBlankCustinfo()
        ' The blank row is a Prospect with -1 as its customer id. The Synch methods treat any id
        ' of zero or less as one whose contact and address rows may be overwritten.
        Dim custInfoRowA = m_CustData.CustomerInfo.NewCustomerInfoRow
        Dim CreatedBy As String = m_Username
        With custInfoRowA
            .CustomerID = -1
            .CustomerTypeID = EntCustomerType.Prospect
            .UserName = ""
            .Password = ""
            .Prodbit = 0
            .Sal = ""
            .FirstName = ""
            .MI = ""
            .LastName = ""
            .Suffix = ""
            .Company = ""
            .NoMassEmail = False
            .NoEmail = False
            .NoMassMail = False
            .PSourceTypeID = 0
            .SSourceTypeID = 0
            .SrcInfo = ""
            .CustCreatedDate = Date.Now
            .CreatedBy = CreatedBy
            .ModBy = .CreatedBy
            .LastModDate = Date.Now
        End With
        m_CustData.CustomerInfo.AddCustomerInfoRow(custInfoRowA)
        ' Read after the row joins the table, so CustRow finds the row by the key it carries
        ' there.
        m_iCustRecordID = custInfoRowA.CustInfoID
    End Sub

    ''' <summary>
    ''' Adds a row with an empty number. The caller decides whether it is primary and which customer
    ''' id it carries: -1 from InitializeForNew, the cached id from SetInnerIntPointers and
    ''' SynchContactInfo.
    ''' </summary>
    Private Sub MakeBlankPhoneNumber(ByVal p_IsPrimary As Boolean, ByVal p_Type As enContactInfoTypeID, ByVal p_CustomerID As Integer)
        Dim resRow = m_CustData.CustPhoneNumbers.NewCustPhoneNumbersRow
        With resRow
            .PrimaryPhone = p_IsPrimary
            .CustomerID = p_CustomerID
            .PhoneNumber = ""
            .ContactInfoTypeID = p_Type
        End With
        m_CustData.CustPhoneNumbers.AddCustPhoneNumbersRow(resRow)
    End Sub

    Private Sub MakeBlankEmail(ByVal p_CustomerID As Integer)
        Dim resRow = m_CustData.CustEmails.NewCustEmailsRow
        With resRow
            .PrimaryEmail = True
            .CustomerID = p_CustomerID
            .Email = ""
        End With
        m_CustData.CustEmails.AddCustEmailsRow(resRow)
    End Sub

    ''' <summary>
    ''' Shorthand for a blank primary email owned by customer -1, used when building a new customer.
    ''' </summary>
    Private Sub MakeBlankEmail()
        MakeBlankEmail(-1)
    End Sub

    ''' <summary>
    ''' The blank address is the default Primary address with -1 as both its customer id and its row
    ''' id.
    ''' </summary>
    Private Sub MakeBlankAddress()
        Dim resRow = m_CustData.CustAddress.NewCustAddressRow
        With resRow
            .addresstypeID = enAddressTypes.Primary
            .isdefault = True
            .customerid = -1
            .adrline1 = ""
            .adrline2 = ""
            .city = ""
            .state = ""
            .postcode = ""
            .country = ""
            .rowid = -1
        End With
        m_CustData.CustAddress.AddCustAddressRow(resRow)
    End Sub

    ''' <summary>
    ''' Uses the cached CustomerID, so it must run after SetInnerIntPointers. Card expiry month,
    ''' year and type id get -1 and PaymentTypeID gets 0. The cBillingPref built here is replaced
    ''' again by the constructor right afterwards.
    ''' </summary>
    Private Sub MakeBlankBillingPrefs()
        Dim resrow = m_CustData.CustPaymentInfo.NewCustPaymentInfoRow

        With resrow
            .CustomerID = CustomerID
            .NameOnCard = ""
            .CCNum = ""
            .CCExpMonth = -1
            .CCExpYear = -1
            .CardType = ""
            .CCTypeID = -1
            .CIDCode = ""
            .ExpString = ""
            .CCNumClear = ""
            .CCNumLast4 = ""
            .PaymentTypeID = 0
        End With

        m_CustData.CustPaymentInfo.AddCustPaymentInfoRow(resrow)
        m_BillingPref = New cBillingPref(m_CustData.CustPaymentInfo)
    End Sub

#Region "Synchro Stuff"
    ''' <summary>
    ''' Copies each name, login, company, email and phone value from the contact wrapper into the
    ''' rows, writing a field only when it differs. Nothing is copied when the customer id is above
    ''' zero.
    ''' </summary>
    Private Sub SynchContactInfo()
        Dim lastSynchRv As Boolean
        If Me.CustomerID <= 0 Then
            With m_ContactInfo
                If Me.Sal <> .Sal Then Me.Sal = .Sal
                If Me.FirstName <> .FName Then Me.FirstName = .FName
                If Me.MI <> .MI Then Me.MI = .MI
                If Me.LastName <> .LName Then Me.LastName = .LName
                If Me.Suffix <> .Suffix Then Me.Suffix = .Suffix
                If Me.Username <> .UserName Then Me.Username = .UserName
                If Me.Password <> .Password Then Me.Password = .Password
                If Me.Company <> .Company Then Me.CustRow.Company = .Company
                ' EmailRow is dereferenced directly, so this relies on SetInnerIntPointers having
                ' cached the id of an email row that still exists.
                If Me.EmailRow.Email <> .Email Then Me.EmailRow.Email = .Email
                If HomePhoneRow IsNot Nothing Then
                    lastSynchRv = (HomePhoneRow.PhoneNumber <> .HomePhone)
                    If lastSynchRv Then HomePhoneRow.PhoneNumber = .HomePhone
                Else
                    ' A missing phone row is created only when the wrapper actually holds a
                    ' number. An empty home phone with no row leaves the table unchanged.
                    If .HomePhone <> String.Empty Then
                        MakeBlankPhoneNumber(True, enContactInfoTypeID.HomePhone, Me.m_iCustomerid)
                        If HomePhoneRow.PhoneNumber <> .HomePhone Then HomePhoneRow.PhoneNumber = .HomePhone
                    End If
                End If

                If WorkPhoneRow IsNot Nothing Then
                    lastSynchRv = (WorkPhoneRow.PhoneNumber <> .WorkPhone)
                    If lastSynchRv Then WorkPhoneRow.PhoneNumber = .WorkPhone
                Else
                    If .WorkPhone <> String.Empty Then
                        MakeBlankPhoneNumber(False, enContactInfoTypeID.WorkPhone, Me.m_iCustomerid)
                        If WorkPhoneRow.PhoneNumber <> .WorkPhone Then WorkPhoneRow.PhoneNumber = .WorkPhone
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Copies the wrapper's primary address, including the country, region and city-state-zip ids,
    ''' into the Primary address row. getLocalAddressRow creates that row first if it is missing.
    ''' Only customers with an id of zero or less are updated.
    ''' </summary>
    Private Sub SynchAddresses()
        If Me.CustomerID <= 0 Then
            Dim addressRow = Me.getLocalAddressRow(enAddressTypes.Primary)
            With Me.m_AddressInfo.PrimaryAddress
                If addressRow.adrline1 <> .AddressLn1 Then addressRow.adrline1 = .AddressLn1
                If addressRow.adrline2 <> .AddressLn2 Then addressRow.adrline2 = .AddressLn2
                If addressRow.city <> .City Then addressRow.city = .City
                If addressRow.state <> .State Then addressRow.state = .State
                If addressRow.country <> .Country Then addressRow.country = .Country
                If addressRow.postcode <> .PostCode Then addressRow.postcode = .PostCode
                If addressRow.CountryID <> .CountryID Then addressRow.CountryID = .CountryID
                If addressRow.RegionID <> .RegionID Then addressRow.RegionID = .RegionID
                If addressRow.CityStateZipID <> .CityStateZipID Then addressRow.CityStateZipID = .CityStateZipID
            End With
        End If

    End Sub

    Private Sub SynchSrcInfo()
        With m_SrcInfo
            ' Mirrors InitializeSourceInfo: SourceFamilyID goes to PSourceTypeID and SourceTypeID
            ' goes to SSourceTypeID. The setters write through CustRow.
            If PSourceTypeID <> .SourceFamilyID Then PSourceTypeID = .SourceFamilyID
            If SSourceTypeID <> .SourceTypeID Then SSourceTypeID = .SourceTypeID
            If SrcInfo <> .SrcInfo Then SrcInfo = .SrcInfo
        End With
    End Sub

    Private Sub SynchBillingPrefs()
        If Me.CustomerID <= 0 Then

        End If
    End Sub

    Private Function getLocalAddressRow(ByVal p_AddressType As enAddressTypes) As CustInfo.CustAddressRow
        Dim rv As CustInfo.CustAddressRow
        ' Select returns an empty array when nothing matches, and GetUpperBound(0) of an empty
        ' array is -1, so this branch runs only when no address of that type exists.
        If Me.MyData.CustAddress.Select(String.Format("Addresstypeid = {0}", CInt(p_AddressType))).GetUpperBound(0) < 0 Then

            ' A row created here is not the default address, carries the cached customer id and
            ' marks AddressID -1 instead of the rowid used by MakeBlankAddress.
            rv = Me.MyData.CustAddress.NewCustAddressRow
            With rv
                .addresstypeID = p_AddressType
                .customerid = Me.CustomerID
                .AddressID = -1
                .adrline1 = ""
                .adrline2 = ""
                .city = ""
                .state = ""
                .postcode = ""
                .country = ""
                .isdefault = False
            End With
            Me.MyData.CustAddress.AddCustAddressRow(rv)
        End If
        ' Selects again so that both the existing and the newly added case return the first row of
        ' the requested type.
        rv = Me.MyData.CustAddress.Select(String.Format("Addresstypeid = {0}", CInt(p_AddressType)))(0)
        Return rv
    End Function

#End Region

    ''' <summary>
    ''' Returns the same dataset instance as MyData, but with no setter, so it cannot trigger the id
    ''' refresh.
    ''' </summary>
    Public ReadOnly Property _CustInfo() As CustInfo Implements ICustomerInfo._CustInfo
        Get
            Return Me.m_CustData
        End Get
    End Property

    Public Function HasPendingOrders() As Boolean Implements ICustomerInfo.HasPendingOrders
        ' Looks at the OrderHistory table inside the dataset, not the m_OrderHist object behind
        ' the OrderHistory property. Any row at all counts as pending.
        If Not Me.MyData.OrderHistory Is Nothing Then
            If Me.MyData.OrderHistory.Rows.Count > 0 Then
                Return True
            End If
        End If
        Return False
    End Function

    Public Function IsInList(ByVal MarketingListID As Integer) As Boolean Implements ICustomerInfo.IsInList
        ' Takes the first CustomerList row for the given marketing list. It returns True only when
        ' that row's RowID is nonzero. For example, a matching row with RowID 0 returns False,
        ' just like having no matching row.
        Dim rowcollection = From cl As CustInfo.CustomerListRow In Me.m_CustData.CustomerList Where cl.MarketingListID = MarketingListID
        Dim row = rowcollection.FirstOrDefault
        If row Is Nothing Then
            Return False
        Else
            Dim test As Integer = row.RowID
            If test <> 0 Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
End Class
