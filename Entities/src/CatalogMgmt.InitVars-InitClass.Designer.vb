Partial Public Class CatalogMgmt
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableProductAccessRights = CType(MyBase.Tables("ProductAccessRights"),ProductAccessRightsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductAccessRights) Is Nothing) Then
                Me.tableProductAccessRights.InitVars
            End If
        End If
        Me.tableProductTypes = CType(MyBase.Tables("ProductTypes"),ProductTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductTypes) Is Nothing) Then
                Me.tableProductTypes.InitVars
            End If
        End If
        Me.tabletypAccessRights = CType(MyBase.Tables("typAccessRights"),typAccessRightsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypAccessRights) Is Nothing) Then
                Me.tabletypAccessRights.InitVars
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
        Me.tabletypShippingItems = CType(MyBase.Tables("typShippingItems"),typShippingItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypShippingItems) Is Nothing) Then
                Me.tabletypShippingItems.InitVars
            End If
        End If
        Me.tabletypShippingPackages = CType(MyBase.Tables("typShippingPackages"),typShippingPackagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypShippingPackages) Is Nothing) Then
                Me.tabletypShippingPackages.InitVars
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
        Me.tableOffers = CType(MyBase.Tables("Offers"),OffersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOffers) Is Nothing) Then
                Me.tableOffers.InitVars
            End If
        End If
        Me.tableOfferItems = CType(MyBase.Tables("OfferItems"),OfferItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfferItems) Is Nothing) Then
                Me.tableOfferItems.InitVars
            End If
        End If
        Me.tableOfferShippables = CType(MyBase.Tables("OfferShippables"),OfferShippablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfferShippables) Is Nothing) Then
                Me.tableOfferShippables.InitVars
            End If
        End If
        Me.tableProductFrequencyPrices = CType(MyBase.Tables("ProductFrequencyPrices"),ProductFrequencyPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductFrequencyPrices) Is Nothing) Then
                Me.tableProductFrequencyPrices.InitVars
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
        Me.tabletypAutoConvertChoices = CType(MyBase.Tables("typAutoConvertChoices"),typAutoConvertChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypAutoConvertChoices) Is Nothing) Then
                Me.tabletypAutoConvertChoices.InitVars
            End If
        End If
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
        Me.tabletypCurrency = CType(MyBase.Tables("typCurrency"),typCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypCurrency) Is Nothing) Then
                Me.tabletypCurrency.InitVars
            End If
        End If
        Me.relationFK_SubItemAccessRights_SubItemTypes = Me.Relations("FK_SubItemAccessRights_SubItemTypes")
        Me.relationPreReqGroups_ProductPreReqs = Me.Relations("PreReqGroups_ProductPreReqs")
        Me.relationProductTypes_ProductPreReqs = Me.Relations("ProductTypes_ProductPreReqs")
        Me.relationPreReqsGroupItems_typAccessRights = Me.Relations("PreReqsGroupItems_typAccessRights")
        Me.relationPreReqGroups_PreReqsGroupItems = Me.Relations("PreReqGroups_PreReqsGroupItems")
        Me.relationFK_typShippingItems_ShippingPackageItems = Me.Relations("FK_typShippingItems_ShippingPackageItems")
        Me.relationFK_typShippingPackages_ShippingPackageItems = Me.Relations("FK_typShippingPackages_ShippingPackageItems")
        Me.relationOffers_OfferItems = Me.Relations("Offers_OfferItems")
        Me.relationOffers_OfferShippables = Me.Relations("Offers_OfferShippables")
        Me.relationProductTypes_ProductFrequencyPrices = Me.Relations("ProductTypes_ProductFrequencyPrices")
        Me.relationFK_typShippingPackages_ProductShippables = Me.Relations("FK_typShippingPackages_ProductShippables")
        Me.relationProductTypes_ProductShippables = Me.Relations("ProductTypes_ProductShippables")
        Me.relationProductTypes_ProductDiscountPrices = Me.Relations("ProductTypes_ProductDiscountPrices")
        Me.relationFK_ProductTypes_typAutoConvertChoices = Me.Relations("FK_ProductTypes_typAutoConvertChoices")
        Me.relationFK_Catalogs_CatalogOffers = Me.Relations("FK_Catalogs_CatalogOffers")
        Me.relationtypAccessRights_SubItemAccessRights = Me.Relations("typAccessRights_SubItemAccessRights")
        Me.relationtypShippingPackages_ShippingRules = Me.Relations("typShippingPackages_ShippingRules")
        Me.relationOffers_CatalogOffers = Me.Relations("Offers_CatalogOffers")
        Me.relationtypCurrency_ProductFrequencyPrices = Me.Relations("typCurrency_ProductFrequencyPrices")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CatalogMgmt"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CatalogMgmt.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProductAccessRights = New ProductAccessRightsDataTable()
        MyBase.Tables.Add(Me.tableProductAccessRights)
        Me.tableProductTypes = New ProductTypesDataTable()
        MyBase.Tables.Add(Me.tableProductTypes)
        Me.tabletypAccessRights = New typAccessRightsDataTable()
        MyBase.Tables.Add(Me.tabletypAccessRights)
        Me.tableProductPreReqs = New ProductPreReqsDataTable()
        MyBase.Tables.Add(Me.tableProductPreReqs)
        Me.tablePreReqGroups = New PreReqGroupsDataTable()
        MyBase.Tables.Add(Me.tablePreReqGroups)
        Me.tablePreReqsGroupItems = New PreReqsGroupItemsDataTable()
        MyBase.Tables.Add(Me.tablePreReqsGroupItems)
        Me.tabletypShippingItems = New typShippingItemsDataTable()
        MyBase.Tables.Add(Me.tabletypShippingItems)
        Me.tabletypShippingPackages = New typShippingPackagesDataTable()
        MyBase.Tables.Add(Me.tabletypShippingPackages)
        Me.tableShippingPackageItems = New ShippingPackageItemsDataTable()
        MyBase.Tables.Add(Me.tableShippingPackageItems)
        Me.tableShippingRules = New ShippingRulesDataTable()
        MyBase.Tables.Add(Me.tableShippingRules)
        Me.tableOffers = New OffersDataTable()
        MyBase.Tables.Add(Me.tableOffers)
        Me.tableOfferItems = New OfferItemsDataTable()
        MyBase.Tables.Add(Me.tableOfferItems)
        Me.tableOfferShippables = New OfferShippablesDataTable()
        MyBase.Tables.Add(Me.tableOfferShippables)
        Me.tableProductFrequencyPrices = New ProductFrequencyPricesDataTable()
        MyBase.Tables.Add(Me.tableProductFrequencyPrices)
        Me.tableProductShippables = New ProductShippablesDataTable()
        MyBase.Tables.Add(Me.tableProductShippables)
        Me.tableProductDiscountPrices = New ProductDiscountPricesDataTable()
        MyBase.Tables.Add(Me.tableProductDiscountPrices)
        Me.tabletypAutoConvertChoices = New typAutoConvertChoicesDataTable()
        MyBase.Tables.Add(Me.tabletypAutoConvertChoices)
        Me.tableCatalogs = New CatalogsDataTable()
        MyBase.Tables.Add(Me.tableCatalogs)
        Me.tableCatalogOffers = New CatalogOffersDataTable()
        MyBase.Tables.Add(Me.tableCatalogOffers)
        Me.tabletypCurrency = New typCurrencyDataTable()
        MyBase.Tables.Add(Me.tabletypCurrency)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SubItemAccessRights_SubItemTypes", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductAccessRights.ProductTypeIDColumn})
        Me.tableProductAccessRights.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PreReqGroups_ProductPreReqs", New Global.System.Data.DataColumn() {Me.tablePreReqGroups.PreReqGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductPreReqs.PreReqGroupIdColumn})
        Me.tableProductPreReqs.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ProductTypes_ProductPreReqs", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductPreReqs.ProductTypeIDColumn})
        Me.tableProductPreReqs.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PreReqsGroupItems_typAccessRights", New Global.System.Data.DataColumn() {Me.tabletypAccessRights.AccessRightIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreReqsGroupItems.AccessRightIDColumn})
        Me.tablePreReqsGroupItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PreReqGroups_PreReqsGroupItems", New Global.System.Data.DataColumn() {Me.tablePreReqGroups.PreReqGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreReqsGroupItems.PreReqGroupIDColumn})
        Me.tablePreReqsGroupItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_typShippingItems_ShippingPackageItems", New Global.System.Data.DataColumn() {Me.tabletypShippingItems.ShippingItemTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableShippingPackageItems.ShippingItemIDColumn})
        Me.tableShippingPackageItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_typShippingPackages_ShippingPackageItems", New Global.System.Data.DataColumn() {Me.tabletypShippingPackages.PackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableShippingPackageItems.PackageIDColumn})
        Me.tableShippingPackageItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Offers_OfferItems", New Global.System.Data.DataColumn() {Me.tableOffers.OfferIDColumn}, New Global.System.Data.DataColumn() {Me.tableOfferItems.OfferIDColumn})
        Me.tableOfferItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Offers_OfferShippables", New Global.System.Data.DataColumn() {Me.tableOffers.OfferIDColumn}, New Global.System.Data.DataColumn() {Me.tableOfferShippables.OfferIDColumn})
        Me.tableOfferShippables.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ProductTypes_ProductFrequencyPrices", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductFrequencyPrices.ProductTypeIDColumn})
        Me.tableProductFrequencyPrices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_typShippingPackages_ProductShippables", New Global.System.Data.DataColumn() {Me.tabletypShippingPackages.PackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductShippables.PackageTypeIDColumn})
        Me.tableProductShippables.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ProductTypes_ProductShippables", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductShippables.ProductTypeIDColumn})
        Me.tableProductShippables.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ProductTypes_ProductDiscountPrices", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductDiscountPrices.ProductTypeIDColumn})
        Me.tableProductDiscountPrices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ProductTypes_typAutoConvertChoices", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletypAutoConvertChoices.TrialProductTypeIDColumn})
        Me.tabletypAutoConvertChoices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Catalogs_CatalogOffers", New Global.System.Data.DataColumn() {Me.tableCatalogs.CatalogIDColumn}, New Global.System.Data.DataColumn() {Me.tableCatalogOffers.CatalogIDColumn})
        Me.tableCatalogOffers.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_SubItemAccessRights_SubItemTypes = New Global.System.Data.DataRelation("FK_SubItemAccessRights_SubItemTypes", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductAccessRights.ProductTypeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_SubItemAccessRights_SubItemTypes)
        Me.relationPreReqGroups_ProductPreReqs = New Global.System.Data.DataRelation("PreReqGroups_ProductPreReqs", New Global.System.Data.DataColumn() {Me.tablePreReqGroups.PreReqGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductPreReqs.PreReqGroupIdColumn}, false)
        Me.Relations.Add(Me.relationPreReqGroups_ProductPreReqs)
        Me.relationProductTypes_ProductPreReqs = New Global.System.Data.DataRelation("ProductTypes_ProductPreReqs", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductPreReqs.ProductTypeIDColumn}, false)
        Me.Relations.Add(Me.relationProductTypes_ProductPreReqs)
        Me.relationPreReqsGroupItems_typAccessRights = New Global.System.Data.DataRelation("PreReqsGroupItems_typAccessRights", New Global.System.Data.DataColumn() {Me.tabletypAccessRights.AccessRightIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreReqsGroupItems.AccessRightIDColumn}, false)
        Me.Relations.Add(Me.relationPreReqsGroupItems_typAccessRights)
        Me.relationPreReqGroups_PreReqsGroupItems = New Global.System.Data.DataRelation("PreReqGroups_PreReqsGroupItems", New Global.System.Data.DataColumn() {Me.tablePreReqGroups.PreReqGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreReqsGroupItems.PreReqGroupIDColumn}, false)
        Me.Relations.Add(Me.relationPreReqGroups_PreReqsGroupItems)
        Me.relationFK_typShippingItems_ShippingPackageItems = New Global.System.Data.DataRelation("FK_typShippingItems_ShippingPackageItems", New Global.System.Data.DataColumn() {Me.tabletypShippingItems.ShippingItemTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableShippingPackageItems.ShippingItemIDColumn}, false)
        Me.Relations.Add(Me.relationFK_typShippingItems_ShippingPackageItems)
        Me.relationFK_typShippingPackages_ShippingPackageItems = New Global.System.Data.DataRelation("FK_typShippingPackages_ShippingPackageItems", New Global.System.Data.DataColumn() {Me.tabletypShippingPackages.PackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableShippingPackageItems.PackageIDColumn}, false)
        Me.Relations.Add(Me.relationFK_typShippingPackages_ShippingPackageItems)
        Me.relationOffers_OfferItems = New Global.System.Data.DataRelation("Offers_OfferItems", New Global.System.Data.DataColumn() {Me.tableOffers.OfferIDColumn}, New Global.System.Data.DataColumn() {Me.tableOfferItems.OfferIDColumn}, false)
        Me.Relations.Add(Me.relationOffers_OfferItems)
        Me.relationOffers_OfferShippables = New Global.System.Data.DataRelation("Offers_OfferShippables", New Global.System.Data.DataColumn() {Me.tableOffers.OfferIDColumn}, New Global.System.Data.DataColumn() {Me.tableOfferShippables.OfferIDColumn}, false)
        Me.Relations.Add(Me.relationOffers_OfferShippables)
        Me.relationProductTypes_ProductFrequencyPrices = New Global.System.Data.DataRelation("ProductTypes_ProductFrequencyPrices", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductFrequencyPrices.ProductTypeIDColumn}, false)
        Me.Relations.Add(Me.relationProductTypes_ProductFrequencyPrices)
        Me.relationFK_typShippingPackages_ProductShippables = New Global.System.Data.DataRelation("FK_typShippingPackages_ProductShippables", New Global.System.Data.DataColumn() {Me.tabletypShippingPackages.PackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductShippables.PackageTypeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_typShippingPackages_ProductShippables)
        Me.relationProductTypes_ProductShippables = New Global.System.Data.DataRelation("ProductTypes_ProductShippables", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductShippables.ProductTypeIDColumn}, false)
        Me.Relations.Add(Me.relationProductTypes_ProductShippables)
        Me.relationProductTypes_ProductDiscountPrices = New Global.System.Data.DataRelation("ProductTypes_ProductDiscountPrices", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductDiscountPrices.ProductTypeIDColumn}, false)
        Me.Relations.Add(Me.relationProductTypes_ProductDiscountPrices)
        Me.relationFK_ProductTypes_typAutoConvertChoices = New Global.System.Data.DataRelation("FK_ProductTypes_typAutoConvertChoices", New Global.System.Data.DataColumn() {Me.tableProductTypes.ProductTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletypAutoConvertChoices.TrialProductTypeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ProductTypes_typAutoConvertChoices)
        Me.relationFK_Catalogs_CatalogOffers = New Global.System.Data.DataRelation("FK_Catalogs_CatalogOffers", New Global.System.Data.DataColumn() {Me.tableCatalogs.CatalogIDColumn}, New Global.System.Data.DataColumn() {Me.tableCatalogOffers.CatalogIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Catalogs_CatalogOffers)
        Me.relationtypAccessRights_SubItemAccessRights = New Global.System.Data.DataRelation("typAccessRights_SubItemAccessRights", New Global.System.Data.DataColumn() {Me.tabletypAccessRights.AccessRightIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductAccessRights.AccessRightIDColumn}, false)
        Me.Relations.Add(Me.relationtypAccessRights_SubItemAccessRights)
        Me.relationtypShippingPackages_ShippingRules = New Global.System.Data.DataRelation("typShippingPackages_ShippingRules", New Global.System.Data.DataColumn() {Me.tabletypShippingPackages.PackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableShippingRules.PackageIDColumn}, false)
        Me.Relations.Add(Me.relationtypShippingPackages_ShippingRules)
        Me.relationOffers_CatalogOffers = New Global.System.Data.DataRelation("Offers_CatalogOffers", New Global.System.Data.DataColumn() {Me.tableOffers.OfferIDColumn}, New Global.System.Data.DataColumn() {Me.tableCatalogOffers.OfferIDColumn}, false)
        Me.Relations.Add(Me.relationOffers_CatalogOffers)
        Me.relationtypCurrency_ProductFrequencyPrices = New Global.System.Data.DataRelation("typCurrency_ProductFrequencyPrices", New Global.System.Data.DataColumn() {Me.tabletypCurrency.CurrencyIDColumn}, New Global.System.Data.DataColumn() {Me.tableProductFrequencyPrices.CurrencyIDColumn}, false)
        Me.Relations.Add(Me.relationtypCurrency_ProductFrequencyPrices)
    End Sub
    
End Class
