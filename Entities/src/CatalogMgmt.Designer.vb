'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CatalogMgmt"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CatalogMgmt
    Inherits Global.System.Data.DataSet
    
    Private tableProductAccessRights As ProductAccessRightsDataTable
    
    Private tableProductTypes As ProductTypesDataTable
    
    Private tabletypAccessRights As typAccessRightsDataTable
    
    Private tableProductPreReqs As ProductPreReqsDataTable
    
    Private tablePreReqGroups As PreReqGroupsDataTable
    
    Private tablePreReqsGroupItems As PreReqsGroupItemsDataTable
    
    Private tabletypShippingItems As typShippingItemsDataTable
    
    Private tabletypShippingPackages As typShippingPackagesDataTable
    
    Private tableShippingPackageItems As ShippingPackageItemsDataTable
    
    Private tableShippingRules As ShippingRulesDataTable
    
    Private tableOffers As OffersDataTable
    
    Private tableOfferItems As OfferItemsDataTable
    
    Private tableOfferShippables As OfferShippablesDataTable
    
    Private tableProductFrequencyPrices As ProductFrequencyPricesDataTable
    
    Private tableProductShippables As ProductShippablesDataTable
    
    Private tableProductDiscountPrices As ProductDiscountPricesDataTable
    
    Private tabletypAutoConvertChoices As typAutoConvertChoicesDataTable
    
    Private tableCatalogs As CatalogsDataTable
    
    Private tableCatalogOffers As CatalogOffersDataTable
    
    Private tabletypCurrency As typCurrencyDataTable
    
    Private relationFK_SubItemAccessRights_SubItemTypes As Global.System.Data.DataRelation
    
    Private relationPreReqGroups_ProductPreReqs As Global.System.Data.DataRelation
    
    Private relationProductTypes_ProductPreReqs As Global.System.Data.DataRelation
    
    Private relationPreReqsGroupItems_typAccessRights As Global.System.Data.DataRelation
    
    Private relationPreReqGroups_PreReqsGroupItems As Global.System.Data.DataRelation
    
    Private relationFK_typShippingItems_ShippingPackageItems As Global.System.Data.DataRelation
    
    Private relationFK_typShippingPackages_ShippingPackageItems As Global.System.Data.DataRelation
    
    Private relationOffers_OfferItems As Global.System.Data.DataRelation
    
    Private relationOffers_OfferShippables As Global.System.Data.DataRelation
    
    Private relationProductTypes_ProductFrequencyPrices As Global.System.Data.DataRelation
    
    Private relationFK_typShippingPackages_ProductShippables As Global.System.Data.DataRelation
    
    Private relationProductTypes_ProductShippables As Global.System.Data.DataRelation
    
    Private relationProductTypes_ProductDiscountPrices As Global.System.Data.DataRelation
    
    Private relationFK_ProductTypes_typAutoConvertChoices As Global.System.Data.DataRelation
    
    Private relationFK_Catalogs_CatalogOffers As Global.System.Data.DataRelation
    
    Private relationtypAccessRights_SubItemAccessRights As Global.System.Data.DataRelation
    
    Private relationtypShippingPackages_ShippingRules As Global.System.Data.DataRelation
    
    Private relationOffers_CatalogOffers As Global.System.Data.DataRelation
    
    Private relationtypCurrency_ProductFrequencyPrices As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("ProductAccessRights")) Is Nothing) Then
                MyBase.Tables.Add(New ProductAccessRightsDataTable(ds.Tables("ProductAccessRights")))
            End If
            If (Not (ds.Tables("ProductTypes")) Is Nothing) Then
                MyBase.Tables.Add(New ProductTypesDataTable(ds.Tables("ProductTypes")))
            End If
            If (Not (ds.Tables("typAccessRights")) Is Nothing) Then
                MyBase.Tables.Add(New typAccessRightsDataTable(ds.Tables("typAccessRights")))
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
            If (Not (ds.Tables("typShippingItems")) Is Nothing) Then
                MyBase.Tables.Add(New typShippingItemsDataTable(ds.Tables("typShippingItems")))
            End If
            If (Not (ds.Tables("typShippingPackages")) Is Nothing) Then
                MyBase.Tables.Add(New typShippingPackagesDataTable(ds.Tables("typShippingPackages")))
            End If
            If (Not (ds.Tables("ShippingPackageItems")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingPackageItemsDataTable(ds.Tables("ShippingPackageItems")))
            End If
            If (Not (ds.Tables("ShippingRules")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingRulesDataTable(ds.Tables("ShippingRules")))
            End If
            If (Not (ds.Tables("Offers")) Is Nothing) Then
                MyBase.Tables.Add(New OffersDataTable(ds.Tables("Offers")))
            End If
            If (Not (ds.Tables("OfferItems")) Is Nothing) Then
                MyBase.Tables.Add(New OfferItemsDataTable(ds.Tables("OfferItems")))
            End If
            If (Not (ds.Tables("OfferShippables")) Is Nothing) Then
                MyBase.Tables.Add(New OfferShippablesDataTable(ds.Tables("OfferShippables")))
            End If
            If (Not (ds.Tables("ProductFrequencyPrices")) Is Nothing) Then
                MyBase.Tables.Add(New ProductFrequencyPricesDataTable(ds.Tables("ProductFrequencyPrices")))
            End If
            If (Not (ds.Tables("ProductShippables")) Is Nothing) Then
                MyBase.Tables.Add(New ProductShippablesDataTable(ds.Tables("ProductShippables")))
            End If
            If (Not (ds.Tables("ProductDiscountPrices")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDiscountPricesDataTable(ds.Tables("ProductDiscountPrices")))
            End If
            If (Not (ds.Tables("typAutoConvertChoices")) Is Nothing) Then
                MyBase.Tables.Add(New typAutoConvertChoicesDataTable(ds.Tables("typAutoConvertChoices")))
            End If
            If (Not (ds.Tables("Catalogs")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogsDataTable(ds.Tables("Catalogs")))
            End If
            If (Not (ds.Tables("CatalogOffers")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogOffersDataTable(ds.Tables("CatalogOffers")))
            End If
            If (Not (ds.Tables("typCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New typCurrencyDataTable(ds.Tables("typCurrency")))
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
    Public ReadOnly Property ProductAccessRights() As ProductAccessRightsDataTable
        Get
            Return Me.tableProductAccessRights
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
    Public ReadOnly Property typAccessRights() As typAccessRightsDataTable
        Get
            Return Me.tabletypAccessRights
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
    Public ReadOnly Property typShippingItems() As typShippingItemsDataTable
        Get
            Return Me.tabletypShippingItems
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
    Public ReadOnly Property Offers() As OffersDataTable
        Get
            Return Me.tableOffers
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
    Public ReadOnly Property OfferShippables() As OfferShippablesDataTable
        Get
            Return Me.tableOfferShippables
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
    Public ReadOnly Property typAutoConvertChoices() As typAutoConvertChoicesDataTable
        Get
            Return Me.tabletypAutoConvertChoices
        End Get
    End Property
    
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
    Public ReadOnly Property typCurrency() As typCurrencyDataTable
        Get
            Return Me.tabletypCurrency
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
        Dim cln As CatalogMgmt = CType(MyBase.Clone,CatalogMgmt)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ProductAccessRights")) Is Nothing) Then
                MyBase.Tables.Add(New ProductAccessRightsDataTable(ds.Tables("ProductAccessRights")))
            End If
            If (Not (ds.Tables("ProductTypes")) Is Nothing) Then
                MyBase.Tables.Add(New ProductTypesDataTable(ds.Tables("ProductTypes")))
            End If
            If (Not (ds.Tables("typAccessRights")) Is Nothing) Then
                MyBase.Tables.Add(New typAccessRightsDataTable(ds.Tables("typAccessRights")))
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
            If (Not (ds.Tables("typShippingItems")) Is Nothing) Then
                MyBase.Tables.Add(New typShippingItemsDataTable(ds.Tables("typShippingItems")))
            End If
            If (Not (ds.Tables("typShippingPackages")) Is Nothing) Then
                MyBase.Tables.Add(New typShippingPackagesDataTable(ds.Tables("typShippingPackages")))
            End If
            If (Not (ds.Tables("ShippingPackageItems")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingPackageItemsDataTable(ds.Tables("ShippingPackageItems")))
            End If
            If (Not (ds.Tables("ShippingRules")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingRulesDataTable(ds.Tables("ShippingRules")))
            End If
            If (Not (ds.Tables("Offers")) Is Nothing) Then
                MyBase.Tables.Add(New OffersDataTable(ds.Tables("Offers")))
            End If
            If (Not (ds.Tables("OfferItems")) Is Nothing) Then
                MyBase.Tables.Add(New OfferItemsDataTable(ds.Tables("OfferItems")))
            End If
            If (Not (ds.Tables("OfferShippables")) Is Nothing) Then
                MyBase.Tables.Add(New OfferShippablesDataTable(ds.Tables("OfferShippables")))
            End If
            If (Not (ds.Tables("ProductFrequencyPrices")) Is Nothing) Then
                MyBase.Tables.Add(New ProductFrequencyPricesDataTable(ds.Tables("ProductFrequencyPrices")))
            End If
            If (Not (ds.Tables("ProductShippables")) Is Nothing) Then
                MyBase.Tables.Add(New ProductShippablesDataTable(ds.Tables("ProductShippables")))
            End If
            If (Not (ds.Tables("ProductDiscountPrices")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDiscountPricesDataTable(ds.Tables("ProductDiscountPrices")))
            End If
            If (Not (ds.Tables("typAutoConvertChoices")) Is Nothing) Then
                MyBase.Tables.Add(New typAutoConvertChoicesDataTable(ds.Tables("typAutoConvertChoices")))
            End If
            If (Not (ds.Tables("Catalogs")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogsDataTable(ds.Tables("Catalogs")))
            End If
            If (Not (ds.Tables("CatalogOffers")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogOffersDataTable(ds.Tables("CatalogOffers")))
            End If
            If (Not (ds.Tables("typCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New typCurrencyDataTable(ds.Tables("typCurrency")))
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
    
End Class
