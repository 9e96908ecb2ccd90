'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CustCatalog"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CustCatalog
    Inherits Global.System.Data.DataSet
    
    Private tableCatalogs As CatalogsDataTable
    
    Private tableCatalogOffers As CatalogOffersDataTable
    
    Private tableOfferItems As OfferItemsDataTable
    
    Private tabletypProductCategories As typProductCategoriesDataTable
    
    Private tableProductTypes As ProductTypesDataTable
    
    Private tabletypPaymentFrequencies As typPaymentFrequenciesDataTable
    
    Private tableProductFrequencyPrices As ProductFrequencyPricesDataTable
    
    Private tableProductPreReqs As ProductPreReqsDataTable
    
    Private tablePreReqGroups As PreReqGroupsDataTable
    
    Private tablePreReqsGroupItems As PreReqsGroupItemsDataTable
    
    Private tableProductShippables As ProductShippablesDataTable
    
    Private tableProductDiscountPrices As ProductDiscountPricesDataTable
    
    Private tableOneTimeDiscounts As OneTimeDiscountsDataTable
    
    Private tableShippingPackageItems As ShippingPackageItemsDataTable
    
    Private tableShippingRules As ShippingRulesDataTable
    
    Private tabletypShippingPackages As typShippingPackagesDataTable
    
    Private tabletypShippingItems As typShippingItemsDataTable
    
    Private tabletypAccessRights As typAccessRightsDataTable
    
    Private tableProductAccessRights As ProductAccessRightsDataTable
    
    Private tableMarketAccessMatrix As MarketAccessMatrixDataTable
    
    Private tableNewSubscriptionAddOnChoices As NewSubscriptionAddOnChoicesDataTable
    
    Private tableNewSubscriptionChoices As NewSubscriptionChoicesDataTable
    
    Private tableMarketAccessMasks As MarketAccessMasksDataTable
    
    Private tabletypDataMarkets As typDataMarketsDataTable
    
    Private tabletypMarketAccess As typMarketAccessDataTable
    
    Private tabletypAutoConvertChoices As typAutoConvertChoicesDataTable
    
    Private tableMarketingListOffers As MarketingListOffersDataTable
    
    Private tableMarketingLists As MarketingListsDataTable
    
    Private tableOffers As OffersDataTable
    
    Private tableOfferAvailability As OfferAvailabilityDataTable
    
    Private tableQuerySetQueries As QuerySetQueriesDataTable
    
    Private tableQuerySets As QuerySetsDataTable
    
    Private tableSeminarPrices As SeminarPricesDataTable
    
    Private tableReNewSubscriptionAddOnChoices As ReNewSubscriptionAddOnChoicesDataTable
    
    Private tableRenewSubscriptionChoices As RenewSubscriptionChoicesDataTable
    
    Private tableElite_CurrentDiscounts As Elite_CurrentDiscountsDataTable
    
    Private tableOrderCorrespondence As OrderCorrespondenceDataTable
    
    Private tableShippingPrices As ShippingPricesDataTable
    
    Private tableMarketAccessProdsForPicker As MarketAccessProdsForPickerDataTable
    
    Private tableMarketAccessTrials As MarketAccessTrialsDataTable
    
    Private tableBillRptDiscountProducts As BillRptDiscountProductsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("Catalogs")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogsDataTable(ds.Tables("Catalogs")))
            End If
            If (Not (ds.Tables("CatalogOffers")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogOffersDataTable(ds.Tables("CatalogOffers")))
            End If
            If (Not (ds.Tables("OfferItems")) Is Nothing) Then
                MyBase.Tables.Add(New OfferItemsDataTable(ds.Tables("OfferItems")))
            End If
            If (Not (ds.Tables("typProductCategories")) Is Nothing) Then
                MyBase.Tables.Add(New typProductCategoriesDataTable(ds.Tables("typProductCategories")))
            End If
            If (Not (ds.Tables("ProductTypes")) Is Nothing) Then
                MyBase.Tables.Add(New ProductTypesDataTable(ds.Tables("ProductTypes")))
            End If
            If (Not (ds.Tables("typPaymentFrequencies")) Is Nothing) Then
                MyBase.Tables.Add(New typPaymentFrequenciesDataTable(ds.Tables("typPaymentFrequencies")))
            End If
            If (Not (ds.Tables("ProductFrequencyPrices")) Is Nothing) Then
                MyBase.Tables.Add(New ProductFrequencyPricesDataTable(ds.Tables("ProductFrequencyPrices")))
            End If
            If (Not (ds.Tables("ProductPreReqs")) Is Nothing) Then
                MyBase.Tables.Add(New ProductPreReqsDataTable(ds.Tables("ProductPreReqs")))
            End If
            If (Not (ds.Tables("PreReqGroups")) Is Nothing) Then
                MyBase.Tables.Add(New PreReqGroupsDataTable(ds.Tables("PreReqGroups")))
            End If
            If (Not (ds.Tables("PreReqsGroupItems")) Is Nothing) Then
                MyBase.Tables.Add(New PreReqsGroupItemsDataTable(ds.Tables("PreReqsGroupItems")))
            End If
            If (Not (ds.Tables("ProductShippables")) Is Nothing) Then
                MyBase.Tables.Add(New ProductShippablesDataTable(ds.Tables("ProductShippables")))
            End If
            If (Not (ds.Tables("ProductDiscountPrices")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDiscountPricesDataTable(ds.Tables("ProductDiscountPrices")))
            End If
            If (Not (ds.Tables("OneTimeDiscounts")) Is Nothing) Then
                MyBase.Tables.Add(New OneTimeDiscountsDataTable(ds.Tables("OneTimeDiscounts")))
            End If
            If (Not (ds.Tables("ShippingPackageItems")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingPackageItemsDataTable(ds.Tables("ShippingPackageItems")))
            End If
            If (Not (ds.Tables("ShippingRules")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingRulesDataTable(ds.Tables("ShippingRules")))
            End If
            If (Not (ds.Tables("typShippingPackages")) Is Nothing) Then
                MyBase.Tables.Add(New typShippingPackagesDataTable(ds.Tables("typShippingPackages")))
            End If
            If (Not (ds.Tables("typShippingItems")) Is Nothing) Then
                MyBase.Tables.Add(New typShippingItemsDataTable(ds.Tables("typShippingItems")))
            End If
            If (Not (ds.Tables("typAccessRights")) Is Nothing) Then
                MyBase.Tables.Add(New typAccessRightsDataTable(ds.Tables("typAccessRights")))
            End If
            If (Not (ds.Tables("ProductAccessRights")) Is Nothing) Then
                MyBase.Tables.Add(New ProductAccessRightsDataTable(ds.Tables("ProductAccessRights")))
            End If
            If (Not (ds.Tables("MarketAccessMatrix")) Is Nothing) Then
                MyBase.Tables.Add(New MarketAccessMatrixDataTable(ds.Tables("MarketAccessMatrix")))
            End If
            If (Not (ds.Tables("NewSubscriptionAddOnChoices")) Is Nothing) Then
                MyBase.Tables.Add(New NewSubscriptionAddOnChoicesDataTable(ds.Tables("NewSubscriptionAddOnChoices")))
            End If
            If (Not (ds.Tables("NewSubscriptionChoices")) Is Nothing) Then
                MyBase.Tables.Add(New NewSubscriptionChoicesDataTable(ds.Tables("NewSubscriptionChoices")))
            End If
            If (Not (ds.Tables("MarketAccessMasks")) Is Nothing) Then
                MyBase.Tables.Add(New MarketAccessMasksDataTable(ds.Tables("MarketAccessMasks")))
            End If
            If (Not (ds.Tables("typDataMarkets")) Is Nothing) Then
                MyBase.Tables.Add(New typDataMarketsDataTable(ds.Tables("typDataMarkets")))
            End If
            If (Not (ds.Tables("typMarketAccess")) Is Nothing) Then
                MyBase.Tables.Add(New typMarketAccessDataTable(ds.Tables("typMarketAccess")))
            End If
            If (Not (ds.Tables("typAutoConvertChoices")) Is Nothing) Then
                MyBase.Tables.Add(New typAutoConvertChoicesDataTable(ds.Tables("typAutoConvertChoices")))
            End If
            If (Not (ds.Tables("MarketingListOffers")) Is Nothing) Then
                MyBase.Tables.Add(New MarketingListOffersDataTable(ds.Tables("MarketingListOffers")))
            End If
            If (Not (ds.Tables("MarketingLists")) Is Nothing) Then
                MyBase.Tables.Add(New MarketingListsDataTable(ds.Tables("MarketingLists")))
            End If
            If (Not (ds.Tables("Offers")) Is Nothing) Then
                MyBase.Tables.Add(New OffersDataTable(ds.Tables("Offers")))
            End If
            If (Not (ds.Tables("OfferAvailability")) Is Nothing) Then
                MyBase.Tables.Add(New OfferAvailabilityDataTable(ds.Tables("OfferAvailability")))
            End If
            If (Not (ds.Tables("QuerySetQueries")) Is Nothing) Then
                MyBase.Tables.Add(New QuerySetQueriesDataTable(ds.Tables("QuerySetQueries")))
            End If
            If (Not (ds.Tables("QuerySets")) Is Nothing) Then
                MyBase.Tables.Add(New QuerySetsDataTable(ds.Tables("QuerySets")))
            End If
            If (Not (ds.Tables("SeminarPrices")) Is Nothing) Then
                MyBase.Tables.Add(New SeminarPricesDataTable(ds.Tables("SeminarPrices")))
            End If
            If (Not (ds.Tables("ReNewSubscriptionAddOnChoices")) Is Nothing) Then
                MyBase.Tables.Add(New ReNewSubscriptionAddOnChoicesDataTable(ds.Tables("ReNewSubscriptionAddOnChoices")))
            End If
            If (Not (ds.Tables("RenewSubscriptionChoices")) Is Nothing) Then
                MyBase.Tables.Add(New RenewSubscriptionChoicesDataTable(ds.Tables("RenewSubscriptionChoices")))
            End If
            If (Not (ds.Tables("Elite_CurrentDiscounts")) Is Nothing) Then
                MyBase.Tables.Add(New Elite_CurrentDiscountsDataTable(ds.Tables("Elite_CurrentDiscounts")))
            End If
            If (Not (ds.Tables("OrderCorrespondence")) Is Nothing) Then
                MyBase.Tables.Add(New OrderCorrespondenceDataTable(ds.Tables("OrderCorrespondence")))
            End If
            If (Not (ds.Tables("ShippingPrices")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingPricesDataTable(ds.Tables("ShippingPrices")))
            End If
            If (Not (ds.Tables("MarketAccessProdsForPicker")) Is Nothing) Then
                MyBase.Tables.Add(New MarketAccessProdsForPickerDataTable(ds.Tables("MarketAccessProdsForPicker")))
            End If
            If (Not (ds.Tables("MarketAccessTrials")) Is Nothing) Then
                MyBase.Tables.Add(New MarketAccessTrialsDataTable(ds.Tables("MarketAccessTrials")))
            End If
            If (Not (ds.Tables("BillRptDiscountProducts")) Is Nothing) Then
                MyBase.Tables.Add(New BillRptDiscountProductsDataTable(ds.Tables("BillRptDiscountProducts")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Catalogs() As CatalogsDataTable
        Get
            Return Me.tableCatalogs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CatalogOffers() As CatalogOffersDataTable
        Get
            Return Me.tableCatalogOffers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OfferItems() As OfferItemsDataTable
        Get
            Return Me.tableOfferItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typProductCategories() As typProductCategoriesDataTable
        Get
            Return Me.tabletypProductCategories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductTypes() As ProductTypesDataTable
        Get
            Return Me.tableProductTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typPaymentFrequencies() As typPaymentFrequenciesDataTable
        Get
            Return Me.tabletypPaymentFrequencies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductFrequencyPrices() As ProductFrequencyPricesDataTable
        Get
            Return Me.tableProductFrequencyPrices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductPreReqs() As ProductPreReqsDataTable
        Get
            Return Me.tableProductPreReqs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreReqGroups() As PreReqGroupsDataTable
        Get
            Return Me.tablePreReqGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreReqsGroupItems() As PreReqsGroupItemsDataTable
        Get
            Return Me.tablePreReqsGroupItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductShippables() As ProductShippablesDataTable
        Get
            Return Me.tableProductShippables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductDiscountPrices() As ProductDiscountPricesDataTable
        Get
            Return Me.tableProductDiscountPrices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OneTimeDiscounts() As OneTimeDiscountsDataTable
        Get
            Return Me.tableOneTimeDiscounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShippingPackageItems() As ShippingPackageItemsDataTable
        Get
            Return Me.tableShippingPackageItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShippingRules() As ShippingRulesDataTable
        Get
            Return Me.tableShippingRules
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typShippingPackages() As typShippingPackagesDataTable
        Get
            Return Me.tabletypShippingPackages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typShippingItems() As typShippingItemsDataTable
        Get
            Return Me.tabletypShippingItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typAccessRights() As typAccessRightsDataTable
        Get
            Return Me.tabletypAccessRights
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductAccessRights() As ProductAccessRightsDataTable
        Get
            Return Me.tableProductAccessRights
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarketAccessMatrix() As MarketAccessMatrixDataTable
        Get
            Return Me.tableMarketAccessMatrix
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NewSubscriptionAddOnChoices() As NewSubscriptionAddOnChoicesDataTable
        Get
            Return Me.tableNewSubscriptionAddOnChoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NewSubscriptionChoices() As NewSubscriptionChoicesDataTable
        Get
            Return Me.tableNewSubscriptionChoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarketAccessMasks() As MarketAccessMasksDataTable
        Get
            Return Me.tableMarketAccessMasks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typDataMarkets() As typDataMarketsDataTable
        Get
            Return Me.tabletypDataMarkets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typMarketAccess() As typMarketAccessDataTable
        Get
            Return Me.tabletypMarketAccess
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typAutoConvertChoices() As typAutoConvertChoicesDataTable
        Get
            Return Me.tabletypAutoConvertChoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarketingListOffers() As MarketingListOffersDataTable
        Get
            Return Me.tableMarketingListOffers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarketingLists() As MarketingListsDataTable
        Get
            Return Me.tableMarketingLists
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Offers() As OffersDataTable
        Get
            Return Me.tableOffers
        End Get
    End Property
    
End Class
