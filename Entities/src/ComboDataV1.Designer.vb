Partial Public Class ComboData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("typShippingMethods")) Is Nothing) Then
                MyBase.Tables.Add(New typShippingMethodsDataTable(ds.Tables("typShippingMethods")))
            End If
            If (Not (ds.Tables("typPaymentFrequencies")) Is Nothing) Then
                MyBase.Tables.Add(New typPaymentFrequenciesDataTable(ds.Tables("typPaymentFrequencies")))
            End If
            If (Not (ds.Tables("typPayMethods")) Is Nothing) Then
                MyBase.Tables.Add(New typPayMethodsDataTable(ds.Tables("typPayMethods")))
            End If
            If (Not (ds.Tables("typSubItemClasses")) Is Nothing) Then
                MyBase.Tables.Add(New typSubItemClassesDataTable(ds.Tables("typSubItemClasses")))
            End If
            If (Not (ds.Tables("typProductCategories")) Is Nothing) Then
                MyBase.Tables.Add(New typProductCategoriesDataTable(ds.Tables("typProductCategories")))
            End If
            If (Not (ds.Tables("typCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New typCustomerDataTable(ds.Tables("typCustomer")))
            End If
            If (Not (ds.Tables("NewSubscriptionChoices")) Is Nothing) Then
                MyBase.Tables.Add(New NewSubscriptionChoicesDataTable(ds.Tables("NewSubscriptionChoices")))
            End If
            If (Not (ds.Tables("OneTimeDiscounts")) Is Nothing) Then
                MyBase.Tables.Add(New OneTimeDiscountsDataTable(ds.Tables("OneTimeDiscounts")))
            End If
            If (Not (ds.Tables("NewProductChoices")) Is Nothing) Then
                MyBase.Tables.Add(New NewProductChoicesDataTable(ds.Tables("NewProductChoices")))
            End If
            If (Not (ds.Tables("typMethodTypes_Primary")) Is Nothing) Then
                MyBase.Tables.Add(New typMethodTypes_PrimaryDataTable(ds.Tables("typMethodTypes_Primary")))
            End If
            If (Not (ds.Tables("typMethodTypes_secondary")) Is Nothing) Then
                MyBase.Tables.Add(New typMethodTypes_secondaryDataTable(ds.Tables("typMethodTypes_secondary")))
            End If
            If (Not (ds.Tables("typSourceTypes_Primary")) Is Nothing) Then
                MyBase.Tables.Add(New typSourceTypes_PrimaryDataTable(ds.Tables("typSourceTypes_Primary")))
            End If
            If (Not (ds.Tables("typSourceTypes_secondary")) Is Nothing) Then
                MyBase.Tables.Add(New typSourceTypes_secondaryDataTable(ds.Tables("typSourceTypes_secondary")))
            End If
            If (Not (ds.Tables("typContactMethods")) Is Nothing) Then
                MyBase.Tables.Add(New typContactMethodsDataTable(ds.Tables("typContactMethods")))
            End If
            If (Not (ds.Tables("typContactTypes")) Is Nothing) Then
                MyBase.Tables.Add(New typContactTypesDataTable(ds.Tables("typContactTypes")))
            End If
            If (Not (ds.Tables("typProductTypes")) Is Nothing) Then
                MyBase.Tables.Add(New typProductTypesDataTable(ds.Tables("typProductTypes")))
            End If
            If (Not (ds.Tables("MarketingLists")) Is Nothing) Then
                MyBase.Tables.Add(New MarketingListsDataTable(ds.Tables("MarketingLists")))
            End If
            If (Not (ds.Tables("ClientProductDescription")) Is Nothing) Then
                MyBase.Tables.Add(New ClientProductDescriptionDataTable(ds.Tables("ClientProductDescription")))
            End If
            If (Not (ds.Tables("ClientProducts")) Is Nothing) Then
                MyBase.Tables.Add(New ClientProductsDataTable(ds.Tables("ClientProducts")))
            End If
            If (Not (ds.Tables("AutoConvertChoiceInfo")) Is Nothing) Then
                MyBase.Tables.Add(New AutoConvertChoiceInfoDataTable(ds.Tables("AutoConvertChoiceInfo")))
            End If
            If (Not (ds.Tables("typCancellationReasons")) Is Nothing) Then
                MyBase.Tables.Add(New typCancellationReasonsDataTable(ds.Tables("typCancellationReasons")))
            End If
            If (Not (ds.Tables("typCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New typCurrencyDataTable(ds.Tables("typCurrency")))
            End If
            If (Not (ds.Tables("DenyOrderTriggers")) Is Nothing) Then
                MyBase.Tables.Add(New DenyOrderTriggersDataTable(ds.Tables("DenyOrderTriggers")))
            End If
            If (Not (ds.Tables("BinaryContactTypes")) Is Nothing) Then
                MyBase.Tables.Add(New BinaryContactTypesDataTable(ds.Tables("BinaryContactTypes")))
            End If
            If (Not (ds.Tables("RepList")) Is Nothing) Then
                MyBase.Tables.Add(New RepListDataTable(ds.Tables("RepList")))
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
        Me.tabletypShippingMethods = CType(MyBase.Tables("typShippingMethods"),typShippingMethodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypShippingMethods) Is Nothing) Then
                Me.tabletypShippingMethods.InitVars
            End If
        End If
        Me.tabletypPaymentFrequencies = CType(MyBase.Tables("typPaymentFrequencies"),typPaymentFrequenciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypPaymentFrequencies) Is Nothing) Then
                Me.tabletypPaymentFrequencies.InitVars
            End If
        End If
        Me.tabletypPayMethods = CType(MyBase.Tables("typPayMethods"),typPayMethodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypPayMethods) Is Nothing) Then
                Me.tabletypPayMethods.InitVars
            End If
        End If
        Me.tabletypSubItemClasses = CType(MyBase.Tables("typSubItemClasses"),typSubItemClassesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypSubItemClasses) Is Nothing) Then
                Me.tabletypSubItemClasses.InitVars
            End If
        End If
        Me.tabletypProductCategories = CType(MyBase.Tables("typProductCategories"),typProductCategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypProductCategories) Is Nothing) Then
                Me.tabletypProductCategories.InitVars
            End If
        End If
        Me.tabletypCustomer = CType(MyBase.Tables("typCustomer"),typCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypCustomer) Is Nothing) Then
                Me.tabletypCustomer.InitVars
            End If
        End If
        Me.tableNewSubscriptionChoices = CType(MyBase.Tables("NewSubscriptionChoices"),NewSubscriptionChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNewSubscriptionChoices) Is Nothing) Then
                Me.tableNewSubscriptionChoices.InitVars
            End If
        End If
        Me.tableOneTimeDiscounts = CType(MyBase.Tables("OneTimeDiscounts"),OneTimeDiscountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOneTimeDiscounts) Is Nothing) Then
                Me.tableOneTimeDiscounts.InitVars
            End If
        End If
        Me.tableNewProductChoices = CType(MyBase.Tables("NewProductChoices"),NewProductChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNewProductChoices) Is Nothing) Then
                Me.tableNewProductChoices.InitVars
            End If
        End If
        Me.tabletypMethodTypes_Primary = CType(MyBase.Tables("typMethodTypes_Primary"),typMethodTypes_PrimaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypMethodTypes_Primary) Is Nothing) Then
                Me.tabletypMethodTypes_Primary.InitVars
            End If
        End If
        Me.tabletypMethodTypes_secondary = CType(MyBase.Tables("typMethodTypes_secondary"),typMethodTypes_secondaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypMethodTypes_secondary) Is Nothing) Then
                Me.tabletypMethodTypes_secondary.InitVars
            End If
        End If
        Me.tabletypSourceTypes_Primary = CType(MyBase.Tables("typSourceTypes_Primary"),typSourceTypes_PrimaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypSourceTypes_Primary) Is Nothing) Then
                Me.tabletypSourceTypes_Primary.InitVars
            End If
        End If
        Me.tabletypSourceTypes_secondary = CType(MyBase.Tables("typSourceTypes_secondary"),typSourceTypes_secondaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypSourceTypes_secondary) Is Nothing) Then
                Me.tabletypSourceTypes_secondary.InitVars
            End If
        End If
        Me.tabletypContactMethods = CType(MyBase.Tables("typContactMethods"),typContactMethodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypContactMethods) Is Nothing) Then
                Me.tabletypContactMethods.InitVars
            End If
        End If
        Me.tabletypContactTypes = CType(MyBase.Tables("typContactTypes"),typContactTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypContactTypes) Is Nothing) Then
                Me.tabletypContactTypes.InitVars
            End If
        End If
        Me.tabletypProductTypes = CType(MyBase.Tables("typProductTypes"),typProductTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypProductTypes) Is Nothing) Then
                Me.tabletypProductTypes.InitVars
            End If
        End If
        Me.tableMarketingLists = CType(MyBase.Tables("MarketingLists"),MarketingListsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarketingLists) Is Nothing) Then
                Me.tableMarketingLists.InitVars
            End If
        End If
        Me.tableClientProductDescription = CType(MyBase.Tables("ClientProductDescription"),ClientProductDescriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientProductDescription) Is Nothing) Then
                Me.tableClientProductDescription.InitVars
            End If
        End If
        Me.tableClientProducts = CType(MyBase.Tables("ClientProducts"),ClientProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientProducts) Is Nothing) Then
                Me.tableClientProducts.InitVars
            End If
        End If
        Me.tableAutoConvertChoiceInfo = CType(MyBase.Tables("AutoConvertChoiceInfo"),AutoConvertChoiceInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAutoConvertChoiceInfo) Is Nothing) Then
                Me.tableAutoConvertChoiceInfo.InitVars
            End If
        End If
        Me.tabletypCancellationReasons = CType(MyBase.Tables("typCancellationReasons"),typCancellationReasonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypCancellationReasons) Is Nothing) Then
                Me.tabletypCancellationReasons.InitVars
            End If
        End If
        Me.tabletypCurrency = CType(MyBase.Tables("typCurrency"),typCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletypCurrency) Is Nothing) Then
                Me.tabletypCurrency.InitVars
            End If
        End If
        Me.tableDenyOrderTriggers = CType(MyBase.Tables("DenyOrderTriggers"),DenyOrderTriggersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDenyOrderTriggers) Is Nothing) Then
                Me.tableDenyOrderTriggers.InitVars
            End If
        End If
        Me.tableBinaryContactTypes = CType(MyBase.Tables("BinaryContactTypes"),BinaryContactTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBinaryContactTypes) Is Nothing) Then
                Me.tableBinaryContactTypes.InitVars
            End If
        End If
        Me.tableRepList = CType(MyBase.Tables("RepList"),RepListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepList) Is Nothing) Then
                Me.tableRepList.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ComboData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ComboData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletypShippingMethods = New typShippingMethodsDataTable()
        MyBase.Tables.Add(Me.tabletypShippingMethods)
        Me.tabletypPaymentFrequencies = New typPaymentFrequenciesDataTable()
        MyBase.Tables.Add(Me.tabletypPaymentFrequencies)
        Me.tabletypPayMethods = New typPayMethodsDataTable()
        MyBase.Tables.Add(Me.tabletypPayMethods)
        Me.tabletypSubItemClasses = New typSubItemClassesDataTable()
        MyBase.Tables.Add(Me.tabletypSubItemClasses)
        Me.tabletypProductCategories = New typProductCategoriesDataTable()
        MyBase.Tables.Add(Me.tabletypProductCategories)
        Me.tabletypCustomer = New typCustomerDataTable()
        MyBase.Tables.Add(Me.tabletypCustomer)
        Me.tableNewSubscriptionChoices = New NewSubscriptionChoicesDataTable()
        MyBase.Tables.Add(Me.tableNewSubscriptionChoices)
        Me.tableOneTimeDiscounts = New OneTimeDiscountsDataTable()
        MyBase.Tables.Add(Me.tableOneTimeDiscounts)
        Me.tableNewProductChoices = New NewProductChoicesDataTable()
        MyBase.Tables.Add(Me.tableNewProductChoices)
        Me.tabletypMethodTypes_Primary = New typMethodTypes_PrimaryDataTable()
        MyBase.Tables.Add(Me.tabletypMethodTypes_Primary)
        Me.tabletypMethodTypes_secondary = New typMethodTypes_secondaryDataTable()
        MyBase.Tables.Add(Me.tabletypMethodTypes_secondary)
        Me.tabletypSourceTypes_Primary = New typSourceTypes_PrimaryDataTable()
        MyBase.Tables.Add(Me.tabletypSourceTypes_Primary)
        Me.tabletypSourceTypes_secondary = New typSourceTypes_secondaryDataTable()
        MyBase.Tables.Add(Me.tabletypSourceTypes_secondary)
        Me.tabletypContactMethods = New typContactMethodsDataTable()
        MyBase.Tables.Add(Me.tabletypContactMethods)
        Me.tabletypContactTypes = New typContactTypesDataTable()
        MyBase.Tables.Add(Me.tabletypContactTypes)
        Me.tabletypProductTypes = New typProductTypesDataTable()
        MyBase.Tables.Add(Me.tabletypProductTypes)
        Me.tableMarketingLists = New MarketingListsDataTable()
        MyBase.Tables.Add(Me.tableMarketingLists)
        Me.tableClientProductDescription = New ClientProductDescriptionDataTable()
        MyBase.Tables.Add(Me.tableClientProductDescription)
        Me.tableClientProducts = New ClientProductsDataTable()
        MyBase.Tables.Add(Me.tableClientProducts)
        Me.tableAutoConvertChoiceInfo = New AutoConvertChoiceInfoDataTable()
        MyBase.Tables.Add(Me.tableAutoConvertChoiceInfo)
        Me.tabletypCancellationReasons = New typCancellationReasonsDataTable()
        MyBase.Tables.Add(Me.tabletypCancellationReasons)
        Me.tabletypCurrency = New typCurrencyDataTable()
        MyBase.Tables.Add(Me.tabletypCurrency)
        Me.tableDenyOrderTriggers = New DenyOrderTriggersDataTable()
        MyBase.Tables.Add(Me.tableDenyOrderTriggers)
        Me.tableBinaryContactTypes = New BinaryContactTypesDataTable()
        MyBase.Tables.Add(Me.tableBinaryContactTypes)
        Me.tableRepList = New RepListDataTable()
        MyBase.Tables.Add(Me.tableRepList)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypShippingMethods() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypPaymentFrequencies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypPayMethods() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypSubItemClasses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypProductCategories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNewSubscriptionChoices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOneTimeDiscounts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNewProductChoices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypMethodTypes_Primary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypMethodTypes_secondary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypSourceTypes_Primary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypSourceTypes_secondary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypContactMethods() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypContactTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypProductTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMarketingLists() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClientProductDescription() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClientProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAutoConvertChoiceInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypCancellationReasons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetypCurrency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDenyOrderTriggers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBinaryContactTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ComboData = New ComboData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class typShippingMethodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of typShippingMethodsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "typShippingMethods"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
End Class
