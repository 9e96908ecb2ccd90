'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CustInfo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CustInfo
    Inherits Global.System.Data.DataSet
    
    Private tableCustomerInfo As CustomerInfoDataTable
    
    Private tableCustAddress As CustAddressDataTable
    
    Private tableCustEmails As CustEmailsDataTable
    
    Private tableCustPhoneNumbers As CustPhoneNumbersDataTable
    
    Private tableSubscriptionHistory As SubscriptionHistoryDataTable
    
    Private tableBillingHistory As BillingHistoryDataTable
    
    Private tableOrderHistory As OrderHistoryDataTable
    
    Private tableShippingHistory As ShippingHistoryDataTable
    
    Private tableUsageHistory As UsageHistoryDataTable
    
    Private tableContactHistory As ContactHistoryDataTable
    
    Private tableCustPaymentInfo As CustPaymentInfoDataTable
    
    Private tableCustomerList As CustomerListDataTable
    
    Private tableCustomerCredits As CustomerCreditsDataTable
    
    Private tableCustomerComments As CustomerCommentsDataTable
    
    Private tableEventHistory As EventHistoryDataTable
    
    Private relationFK_CustInfo_CustAddress As Global.System.Data.DataRelation
    
    Private relationCustInfo_CustEmails As Global.System.Data.DataRelation
    
    Private relationFK_CustInfo_CustPhoneNumbers As Global.System.Data.DataRelation
    
    Private relationFK_CustomerInfo_CustPaymentInfo As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CustomerInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerInfoDataTable(ds.Tables("CustomerInfo")))
            End If
            If (Not (ds.Tables("CustAddress")) Is Nothing) Then
                MyBase.Tables.Add(New CustAddressDataTable(ds.Tables("CustAddress")))
            End If
            If (Not (ds.Tables("CustEmails")) Is Nothing) Then
                MyBase.Tables.Add(New CustEmailsDataTable(ds.Tables("CustEmails")))
            End If
            If (Not (ds.Tables("CustPhoneNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New CustPhoneNumbersDataTable(ds.Tables("CustPhoneNumbers")))
            End If
            If (Not (ds.Tables("SubscriptionHistory")) Is Nothing) Then
                MyBase.Tables.Add(New SubscriptionHistoryDataTable(ds.Tables("SubscriptionHistory")))
            End If
            If (Not (ds.Tables("BillingHistory")) Is Nothing) Then
                MyBase.Tables.Add(New BillingHistoryDataTable(ds.Tables("BillingHistory")))
            End If
            If (Not (ds.Tables("OrderHistory")) Is Nothing) Then
                MyBase.Tables.Add(New OrderHistoryDataTable(ds.Tables("OrderHistory")))
            End If
            If (Not (ds.Tables("ShippingHistory")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingHistoryDataTable(ds.Tables("ShippingHistory")))
            End If
            If (Not (ds.Tables("UsageHistory")) Is Nothing) Then
                MyBase.Tables.Add(New UsageHistoryDataTable(ds.Tables("UsageHistory")))
            End If
            If (Not (ds.Tables("ContactHistory")) Is Nothing) Then
                MyBase.Tables.Add(New ContactHistoryDataTable(ds.Tables("ContactHistory")))
            End If
            If (Not (ds.Tables("CustPaymentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CustPaymentInfoDataTable(ds.Tables("CustPaymentInfo")))
            End If
            If (Not (ds.Tables("CustomerList")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerListDataTable(ds.Tables("CustomerList")))
            End If
            If (Not (ds.Tables("CustomerCredits")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerCreditsDataTable(ds.Tables("CustomerCredits")))
            End If
            If (Not (ds.Tables("CustomerComments")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerCommentsDataTable(ds.Tables("CustomerComments")))
            End If
            If (Not (ds.Tables("EventHistory")) Is Nothing) Then
                MyBase.Tables.Add(New EventHistoryDataTable(ds.Tables("EventHistory")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustomerInfo() As CustomerInfoDataTable
        Get
            Return Me.tableCustomerInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustAddress() As CustAddressDataTable
        Get
            Return Me.tableCustAddress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustEmails() As CustEmailsDataTable
        Get
            Return Me.tableCustEmails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustPhoneNumbers() As CustPhoneNumbersDataTable
        Get
            Return Me.tableCustPhoneNumbers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SubscriptionHistory() As SubscriptionHistoryDataTable
        Get
            Return Me.tableSubscriptionHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BillingHistory() As BillingHistoryDataTable
        Get
            Return Me.tableBillingHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property OrderHistory() As OrderHistoryDataTable
        Get
            Return Me.tableOrderHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ShippingHistory() As ShippingHistoryDataTable
        Get
            Return Me.tableShippingHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property UsageHistory() As UsageHistoryDataTable
        Get
            Return Me.tableUsageHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ContactHistory() As ContactHistoryDataTable
        Get
            Return Me.tableContactHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustPaymentInfo() As CustPaymentInfoDataTable
        Get
            Return Me.tableCustPaymentInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustomerList() As CustomerListDataTable
        Get
            Return Me.tableCustomerList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustomerCredits() As CustomerCreditsDataTable
        Get
            Return Me.tableCustomerCredits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustomerComments() As CustomerCommentsDataTable
        Get
            Return Me.tableCustomerComments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EventHistory() As EventHistoryDataTable
        Get
            Return Me.tableEventHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CustInfo = CType(MyBase.Clone,CustInfo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CustomerInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerInfoDataTable(ds.Tables("CustomerInfo")))
            End If
            If (Not (ds.Tables("CustAddress")) Is Nothing) Then
                MyBase.Tables.Add(New CustAddressDataTable(ds.Tables("CustAddress")))
            End If
            If (Not (ds.Tables("CustEmails")) Is Nothing) Then
                MyBase.Tables.Add(New CustEmailsDataTable(ds.Tables("CustEmails")))
            End If
            If (Not (ds.Tables("CustPhoneNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New CustPhoneNumbersDataTable(ds.Tables("CustPhoneNumbers")))
            End If
            If (Not (ds.Tables("SubscriptionHistory")) Is Nothing) Then
                MyBase.Tables.Add(New SubscriptionHistoryDataTable(ds.Tables("SubscriptionHistory")))
            End If
            If (Not (ds.Tables("BillingHistory")) Is Nothing) Then
                MyBase.Tables.Add(New BillingHistoryDataTable(ds.Tables("BillingHistory")))
            End If
            If (Not (ds.Tables("OrderHistory")) Is Nothing) Then
                MyBase.Tables.Add(New OrderHistoryDataTable(ds.Tables("OrderHistory")))
            End If
            If (Not (ds.Tables("ShippingHistory")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingHistoryDataTable(ds.Tables("ShippingHistory")))
            End If
            If (Not (ds.Tables("UsageHistory")) Is Nothing) Then
                MyBase.Tables.Add(New UsageHistoryDataTable(ds.Tables("UsageHistory")))
            End If
            If (Not (ds.Tables("ContactHistory")) Is Nothing) Then
                MyBase.Tables.Add(New ContactHistoryDataTable(ds.Tables("ContactHistory")))
            End If
            If (Not (ds.Tables("CustPaymentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CustPaymentInfoDataTable(ds.Tables("CustPaymentInfo")))
            End If
            If (Not (ds.Tables("CustomerList")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerListDataTable(ds.Tables("CustomerList")))
            End If
            If (Not (ds.Tables("CustomerCredits")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerCreditsDataTable(ds.Tables("CustomerCredits")))
            End If
            If (Not (ds.Tables("CustomerComments")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerCommentsDataTable(ds.Tables("CustomerComments")))
            End If
            If (Not (ds.Tables("EventHistory")) Is Nothing) Then
                MyBase.Tables.Add(New EventHistoryDataTable(ds.Tables("EventHistory")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomerInfo = CType(MyBase.Tables("CustomerInfo"),CustomerInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerInfo) Is Nothing) Then
                Me.tableCustomerInfo.InitVars
            End If
        End If
        Me.tableCustAddress = CType(MyBase.Tables("CustAddress"),CustAddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustAddress) Is Nothing) Then
                Me.tableCustAddress.InitVars
            End If
        End If
        Me.tableCustEmails = CType(MyBase.Tables("CustEmails"),CustEmailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustEmails) Is Nothing) Then
                Me.tableCustEmails.InitVars
            End If
        End If
        Me.tableCustPhoneNumbers = CType(MyBase.Tables("CustPhoneNumbers"),CustPhoneNumbersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustPhoneNumbers) Is Nothing) Then
                Me.tableCustPhoneNumbers.InitVars
            End If
        End If
        Me.tableSubscriptionHistory = CType(MyBase.Tables("SubscriptionHistory"),SubscriptionHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubscriptionHistory) Is Nothing) Then
                Me.tableSubscriptionHistory.InitVars
            End If
        End If
        Me.tableBillingHistory = CType(MyBase.Tables("BillingHistory"),BillingHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBillingHistory) Is Nothing) Then
                Me.tableBillingHistory.InitVars
            End If
        End If
        Me.tableOrderHistory = CType(MyBase.Tables("OrderHistory"),OrderHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderHistory) Is Nothing) Then
                Me.tableOrderHistory.InitVars
            End If
        End If
        Me.tableShippingHistory = CType(MyBase.Tables("ShippingHistory"),ShippingHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShippingHistory) Is Nothing) Then
                Me.tableShippingHistory.InitVars
            End If
        End If
        Me.tableUsageHistory = CType(MyBase.Tables("UsageHistory"),UsageHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsageHistory) Is Nothing) Then
                Me.tableUsageHistory.InitVars
            End If
        End If
        Me.tableContactHistory = CType(MyBase.Tables("ContactHistory"),ContactHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContactHistory) Is Nothing) Then
                Me.tableContactHistory.InitVars
            End If
        End If
        Me.tableCustPaymentInfo = CType(MyBase.Tables("CustPaymentInfo"),CustPaymentInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustPaymentInfo) Is Nothing) Then
                Me.tableCustPaymentInfo.InitVars
            End If
        End If
        Me.tableCustomerList = CType(MyBase.Tables("CustomerList"),CustomerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerList) Is Nothing) Then
                Me.tableCustomerList.InitVars
            End If
        End If
        Me.tableCustomerCredits = CType(MyBase.Tables("CustomerCredits"),CustomerCreditsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerCredits) Is Nothing) Then
                Me.tableCustomerCredits.InitVars
            End If
        End If
        Me.tableCustomerComments = CType(MyBase.Tables("CustomerComments"),CustomerCommentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerComments) Is Nothing) Then
                Me.tableCustomerComments.InitVars
            End If
        End If
        Me.tableEventHistory = CType(MyBase.Tables("EventHistory"),EventHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventHistory) Is Nothing) Then
                Me.tableEventHistory.InitVars
            End If
        End If
        Me.relationFK_CustInfo_CustAddress = Me.Relations("FK_CustInfo_CustAddress")
        Me.relationCustInfo_CustEmails = Me.Relations("CustInfo_CustEmails")
        Me.relationFK_CustInfo_CustPhoneNumbers = Me.Relations("FK_CustInfo_CustPhoneNumbers")
        Me.relationFK_CustomerInfo_CustPaymentInfo = Me.Relations("FK_CustomerInfo_CustPaymentInfo")
    End Sub
    
End Class
