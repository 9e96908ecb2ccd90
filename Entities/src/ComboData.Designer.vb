Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ComboData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ComboData
    Inherits Global.System.Data.DataSet
    
    Private tabletypShippingMethods As typShippingMethodsDataTable
    
    Private tabletypPaymentFrequencies As typPaymentFrequenciesDataTable
    
    Private tabletypPayMethods As typPayMethodsDataTable
    
    Private tabletypSubItemClasses As typSubItemClassesDataTable
    
    Private tabletypProductCategories As typProductCategoriesDataTable
    
    Private tabletypCustomer As typCustomerDataTable
    
    Private tableNewSubscriptionChoices As NewSubscriptionChoicesDataTable
    
    Private tableOneTimeDiscounts As OneTimeDiscountsDataTable
    
    Private tableNewProductChoices As NewProductChoicesDataTable
    
    Private tabletypMethodTypes_Primary As typMethodTypes_PrimaryDataTable
    
    Private tabletypMethodTypes_secondary As typMethodTypes_secondaryDataTable
    
    Private tabletypSourceTypes_Primary As typSourceTypes_PrimaryDataTable
    
    Private tabletypSourceTypes_secondary As typSourceTypes_secondaryDataTable
    
    Private tabletypContactMethods As typContactMethodsDataTable
    
    Private tabletypContactTypes As typContactTypesDataTable
    
    Private tabletypProductTypes As typProductTypesDataTable
    
    Private tableMarketingLists As MarketingListsDataTable
    
    Private tableClientProductDescription As ClientProductDescriptionDataTable
    
    Private tableClientProducts As ClientProductsDataTable
    
    Private tableAutoConvertChoiceInfo As AutoConvertChoiceInfoDataTable
    
    Private tabletypCancellationReasons As typCancellationReasonsDataTable
    
    Private tabletypCurrency As typCurrencyDataTable
    
    Private tableDenyOrderTriggers As DenyOrderTriggersDataTable
    
    Private tableBinaryContactTypes As BinaryContactTypesDataTable
    
    Private tableRepList As RepListDataTable
    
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
    Public ReadOnly Property typShippingMethods() As typShippingMethodsDataTable
        Get
            Return Me.tabletypShippingMethods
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
    Public ReadOnly Property typPayMethods() As typPayMethodsDataTable
        Get
            Return Me.tabletypPayMethods
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typSubItemClasses() As typSubItemClassesDataTable
        Get
            Return Me.tabletypSubItemClasses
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
    Public ReadOnly Property typCustomer() As typCustomerDataTable
        Get
            Return Me.tabletypCustomer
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
    Public ReadOnly Property OneTimeDiscounts() As OneTimeDiscountsDataTable
        Get
            Return Me.tableOneTimeDiscounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NewProductChoices() As NewProductChoicesDataTable
        Get
            Return Me.tableNewProductChoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typMethodTypes_Primary() As typMethodTypes_PrimaryDataTable
        Get
            Return Me.tabletypMethodTypes_Primary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typMethodTypes_secondary() As typMethodTypes_secondaryDataTable
        Get
            Return Me.tabletypMethodTypes_secondary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typSourceTypes_Primary() As typSourceTypes_PrimaryDataTable
        Get
            Return Me.tabletypSourceTypes_Primary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typSourceTypes_secondary() As typSourceTypes_secondaryDataTable
        Get
            Return Me.tabletypSourceTypes_secondary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typContactMethods() As typContactMethodsDataTable
        Get
            Return Me.tabletypContactMethods
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typContactTypes() As typContactTypesDataTable
        Get
            Return Me.tabletypContactTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typProductTypes() As typProductTypesDataTable
        Get
            Return Me.tabletypProductTypes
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
    Public ReadOnly Property ClientProductDescription() As ClientProductDescriptionDataTable
        Get
            Return Me.tableClientProductDescription
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClientProducts() As ClientProductsDataTable
        Get
            Return Me.tableClientProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AutoConvertChoiceInfo() As AutoConvertChoiceInfoDataTable
        Get
            Return Me.tableAutoConvertChoiceInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property typCancellationReasons() As typCancellationReasonsDataTable
        Get
            Return Me.tabletypCancellationReasons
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DenyOrderTriggers() As DenyOrderTriggersDataTable
        Get
            Return Me.tableDenyOrderTriggers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BinaryContactTypes() As BinaryContactTypesDataTable
        Get
            Return Me.tableBinaryContactTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepList() As RepListDataTable
        Get
            Return Me.tableRepList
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
        Dim cln As ComboData = CType(MyBase.Clone,ComboData)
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
    
End Class
