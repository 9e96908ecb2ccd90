Partial Public Class CustCatalog
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OfferAvailability() As OfferAvailabilityDataTable
        Get
            Return Me.tableOfferAvailability
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QuerySetQueries() As QuerySetQueriesDataTable
        Get
            Return Me.tableQuerySetQueries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QuerySets() As QuerySetsDataTable
        Get
            Return Me.tableQuerySets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SeminarPrices() As SeminarPricesDataTable
        Get
            Return Me.tableSeminarPrices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReNewSubscriptionAddOnChoices() As ReNewSubscriptionAddOnChoicesDataTable
        Get
            Return Me.tableReNewSubscriptionAddOnChoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RenewSubscriptionChoices() As RenewSubscriptionChoicesDataTable
        Get
            Return Me.tableRenewSubscriptionChoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Elite_CurrentDiscounts() As Elite_CurrentDiscountsDataTable
        Get
            Return Me.tableElite_CurrentDiscounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderCorrespondence() As OrderCorrespondenceDataTable
        Get
            Return Me.tableOrderCorrespondence
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShippingPrices() As ShippingPricesDataTable
        Get
            Return Me.tableShippingPrices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarketAccessProdsForPicker() As MarketAccessProdsForPickerDataTable
        Get
            Return Me.tableMarketAccessProdsForPicker
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarketAccessTrials() As MarketAccessTrialsDataTable
        Get
            Return Me.tableMarketAccessTrials
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BillRptDiscountProducts() As BillRptDiscountProductsDataTable
        Get
            Return Me.tableBillRptDiscountProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CustCatalog = CType(MyBase.Clone,CustCatalog)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCatalogs = CType(MyBase.Tables("Catalogs"),CatalogsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogs) Is Nothing) Then
                Me.tableCatalogs.InitVars
            End If
        End If
        Me.tableCatalogOffers = CType(MyBase.Tables("CatalogOffers"),CatalogOffersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogOffers) Is Nothing) Then
                Me.tableCatalogOffers.InitVars
            End If
        End If
        Me.tableOfferItems = CType(MyBase.Tables("OfferItems"),OfferItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfferItems) Is Nothing) Then
                Me.tableOfferItems.InitVars
            End If
        End If
        Me.tabletypProductCategories = CType(MyBase.Tables("typProductCategories"),typProductCategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypProductCategories) Is Nothing) Then
                Me.tabletypProductCategories.InitVars
            End If
        End If
        Me.tableProductTypes = CType(MyBase.Tables("ProductTypes"),ProductTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductTypes) Is Nothing) Then
                Me.tableProductTypes.InitVars
            End If
        End If
        Me.tabletypPaymentFrequencies = CType(MyBase.Tables("typPaymentFrequencies"),typPaymentFrequenciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypPaymentFrequencies) Is Nothing) Then
                Me.tabletypPaymentFrequencies.InitVars
            End If
        End If
        Me.tableProductFrequencyPrices = CType(MyBase.Tables("ProductFrequencyPrices"),ProductFrequencyPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductFrequencyPrices) Is Nothing) Then
                Me.tableProductFrequencyPrices.InitVars
            End If
        End If
        Me.tableProductPreReqs = CType(MyBase.Tables("ProductPreReqs"),ProductPreReqsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductPreReqs) Is Nothing) Then
                Me.tableProductPreReqs.InitVars
            End If
        End If
        Me.tablePreReqGroups = CType(MyBase.Tables("PreReqGroups"),PreReqGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreReqGroups) Is Nothing) Then
                Me.tablePreReqGroups.InitVars
            End If
        End If
        Me.tablePreReqsGroupItems = CType(MyBase.Tables("PreReqsGroupItems"),PreReqsGroupItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreReqsGroupItems) Is Nothing) Then
                Me.tablePreReqsGroupItems.InitVars
            End If
        End If
        Me.tableProductShippables = CType(MyBase.Tables("ProductShippables"),ProductShippablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductShippables) Is Nothing) Then
                Me.tableProductShippables.InitVars
            End If
        End If
        Me.tableProductDiscountPrices = CType(MyBase.Tables("ProductDiscountPrices"),ProductDiscountPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductDiscountPrices) Is Nothing) Then
                Me.tableProductDiscountPrices.InitVars
            End If
        End If
        Me.tableOneTimeDiscounts = CType(MyBase.Tables("OneTimeDiscounts"),OneTimeDiscountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOneTimeDiscounts) Is Nothing) Then
                Me.tableOneTimeDiscounts.InitVars
            End If
        End If
        Me.tableShippingPackageItems = CType(MyBase.Tables("ShippingPackageItems"),ShippingPackageItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShippingPackageItems) Is Nothing) Then
                Me.tableShippingPackageItems.InitVars
            End If
        End If
        Me.tableShippingRules = CType(MyBase.Tables("ShippingRules"),ShippingRulesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShippingRules) Is Nothing) Then
                Me.tableShippingRules.InitVars
            End If
        End If
        Me.tabletypShippingPackages = CType(MyBase.Tables("typShippingPackages"),typShippingPackagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypShippingPackages) Is Nothing) Then
                Me.tabletypShippingPackages.InitVars
            End If
        End If
        Me.tabletypShippingItems = CType(MyBase.Tables("typShippingItems"),typShippingItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypShippingItems) Is Nothing) Then
                Me.tabletypShippingItems.InitVars
            End If
        End If
        Me.tabletypAccessRights = CType(MyBase.Tables("typAccessRights"),typAccessRightsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypAccessRights) Is Nothing) Then
                Me.tabletypAccessRights.InitVars
            End If
        End If
        Me.tableProductAccessRights = CType(MyBase.Tables("ProductAccessRights"),ProductAccessRightsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductAccessRights) Is Nothing) Then
                Me.tableProductAccessRights.InitVars
            End If
        End If
        Me.tableMarketAccessMatrix = CType(MyBase.Tables("MarketAccessMatrix"),MarketAccessMatrixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarketAccessMatrix) Is Nothing) Then
                Me.tableMarketAccessMatrix.InitVars
            End If
        End If
        Me.tableNewSubscriptionAddOnChoices = CType(MyBase.Tables("NewSubscriptionAddOnChoices"),NewSubscriptionAddOnChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNewSubscriptionAddOnChoices) Is Nothing) Then
                Me.tableNewSubscriptionAddOnChoices.InitVars
            End If
        End If
        Me.tableNewSubscriptionChoices = CType(MyBase.Tables("NewSubscriptionChoices"),NewSubscriptionChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNewSubscriptionChoices) Is Nothing) Then
                Me.tableNewSubscriptionChoices.InitVars
            End If
        End If
        Me.tableMarketAccessMasks = CType(MyBase.Tables("MarketAccessMasks"),MarketAccessMasksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarketAccessMasks) Is Nothing) Then
                Me.tableMarketAccessMasks.InitVars
            End If
        End If
        Me.tabletypDataMarkets = CType(MyBase.Tables("typDataMarkets"),typDataMarketsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypDataMarkets) Is Nothing) Then
                Me.tabletypDataMarkets.InitVars
            End If
        End If
        Me.tabletypMarketAccess = CType(MyBase.Tables("typMarketAccess"),typMarketAccessDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypMarketAccess) Is Nothing) Then
                Me.tabletypMarketAccess.InitVars
            End If
        End If
        Me.tabletypAutoConvertChoices = CType(MyBase.Tables("typAutoConvertChoices"),typAutoConvertChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypAutoConvertChoices) Is Nothing) Then
                Me.tabletypAutoConvertChoices.InitVars
            End If
        End If
        Me.tableMarketingListOffers = CType(MyBase.Tables("MarketingListOffers"),MarketingListOffersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarketingListOffers) Is Nothing) Then
                Me.tableMarketingListOffers.InitVars
            End If
        End If
        Me.tableMarketingLists = CType(MyBase.Tables("MarketingLists"),MarketingListsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarketingLists) Is Nothing) Then
                Me.tableMarketingLists.InitVars
            End If
        End If
        Me.tableOffers = CType(MyBase.Tables("Offers"),OffersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOffers) Is Nothing) Then
                Me.tableOffers.InitVars
            End If
        End If
        Me.tableOfferAvailability = CType(MyBase.Tables("OfferAvailability"),OfferAvailabilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfferAvailability) Is Nothing) Then
                Me.tableOfferAvailability.InitVars
            End If
        End If
        Me.tableQuerySetQueries = CType(MyBase.Tables("QuerySetQueries"),QuerySetQueriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuerySetQueries) Is Nothing) Then
                Me.tableQuerySetQueries.InitVars
            End If
        End If
        Me.tableQuerySets = CType(MyBase.Tables("QuerySets"),QuerySetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuerySets) Is Nothing) Then
                Me.tableQuerySets.InitVars
            End If
        End If
        Me.tableSeminarPrices = CType(MyBase.Tables("SeminarPrices"),SeminarPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSeminarPrices) Is Nothing) Then
                Me.tableSeminarPrices.InitVars
            End If
        End If
        Me.tableReNewSubscriptionAddOnChoices = CType(MyBase.Tables("ReNewSubscriptionAddOnChoices"),ReNewSubscriptionAddOnChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReNewSubscriptionAddOnChoices) Is Nothing) Then
                Me.tableReNewSubscriptionAddOnChoices.InitVars
            End If
        End If
        Me.tableRenewSubscriptionChoices = CType(MyBase.Tables("RenewSubscriptionChoices"),RenewSubscriptionChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRenewSubscriptionChoices) Is Nothing) Then
                Me.tableRenewSubscriptionChoices.InitVars
            End If
        End If
        Me.tableElite_CurrentDiscounts = CType(MyBase.Tables("Elite_CurrentDiscounts"),Elite_CurrentDiscountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElite_CurrentDiscounts) Is Nothing) Then
                Me.tableElite_CurrentDiscounts.InitVars
            End If
        End If
        Me.tableOrderCorrespondence = CType(MyBase.Tables("OrderCorrespondence"),OrderCorrespondenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderCorrespondence) Is Nothing) Then
                Me.tableOrderCorrespondence.InitVars
            End If
        End If
        Me.tableShippingPrices = CType(MyBase.Tables("ShippingPrices"),ShippingPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShippingPrices) Is Nothing) Then
                Me.tableShippingPrices.InitVars
            End If
        End If
        Me.tableMarketAccessProdsForPicker = CType(MyBase.Tables("MarketAccessProdsForPicker"),MarketAccessProdsForPickerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarketAccessProdsForPicker) Is Nothing) Then
                Me.tableMarketAccessProdsForPicker.InitVars
            End If
        End If
        Me.tableMarketAccessTrials = CType(MyBase.Tables("MarketAccessTrials"),MarketAccessTrialsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarketAccessTrials) Is Nothing) Then
                Me.tableMarketAccessTrials.InitVars
            End If
        End If
        Me.tableBillRptDiscountProducts = CType(MyBase.Tables("BillRptDiscountProducts"),BillRptDiscountProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBillRptDiscountProducts) Is Nothing) Then
                Me.tableBillRptDiscountProducts.InitVars
            End If
        End If
    End Sub
    
End Class
