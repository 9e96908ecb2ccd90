'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPortfolios"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPortfolios
    Inherits Global.System.Data.DataSet
    
    Private tablePortfolioGroups As PortfolioGroupsDataTable
    
    Private tablePortfolios As PortfoliosDataTable
    
    Private tablePortfolios_Static As Portfolios_StaticDataTable
    
    Private tablePortfolioDefaults As PortfolioDefaultsDataTable
    
    Private tablePortfolios_NoCurrent As Portfolios_NoCurrentDataTable
    
    Private tableCurrentHoldings As CurrentHoldingsDataTable
    
    Private tablePortfolioLog As PortfolioLogDataTable
    
    Private tableTransactions As TransactionsDataTable
    
    Private tablePortfolios_NoCurrent_BT As Portfolios_NoCurrent_BTDataTable
    
    Private tableCurrentHoldings_BT As CurrentHoldings_BTDataTable
    
    Private tablePortfolioSituations As PortfolioSituationsDataTable
    
    Private tablePortfolioMonitors As PortfolioMonitorsDataTable
    
    Private tableQuickFolioDefaults As QuickFolioDefaultsDataTable
    
    Private relationPortfolios_Portfolios_Static As Global.System.Data.DataRelation
    
    Private relationPortfolios_Portfolios_NoCurrent As Global.System.Data.DataRelation
    
    Private relationPortfolios_CurrentHoldings As Global.System.Data.DataRelation
    
    Private relationPortfolios_PortfolioLog As Global.System.Data.DataRelation
    
    Private relationFK_Portfolios_Portfolios_NoCurrent_BT As Global.System.Data.DataRelation
    
    Private relationFK_Portfolios_CurrentHoldings_BT As Global.System.Data.DataRelation
    
    Private relationFK_Portfolios_PortfolioSituations As Global.System.Data.DataRelation
    
    Private relationPortfolioGroups_Portfolios As Global.System.Data.DataRelation
    
    Private relationPortfolios_PortfolioMonitors As Global.System.Data.DataRelation
    
    Private relationPortfolios_Transactions As Global.System.Data.DataRelation
    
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
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
            If (Not (ds.Tables("PortfolioGroups")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioGroupsDataTable(ds.Tables("PortfolioGroups")))
            End If
            If (Not (ds.Tables("Portfolios")) Is Nothing) Then
                MyBase.Tables.Add(New PortfoliosDataTable(ds.Tables("Portfolios")))
            End If
            If (Not (ds.Tables("Portfolios_Static")) Is Nothing) Then
                MyBase.Tables.Add(New Portfolios_StaticDataTable(ds.Tables("Portfolios_Static")))
            End If
            If (Not (ds.Tables("PortfolioDefaults")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioDefaultsDataTable(ds.Tables("PortfolioDefaults")))
            End If
            If (Not (ds.Tables("Portfolios_NoCurrent")) Is Nothing) Then
                MyBase.Tables.Add(New Portfolios_NoCurrentDataTable(ds.Tables("Portfolios_NoCurrent")))
            End If
            If (Not (ds.Tables("CurrentHoldings")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentHoldingsDataTable(ds.Tables("CurrentHoldings")))
            End If
            If (Not (ds.Tables("PortfolioLog")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioLogDataTable(ds.Tables("PortfolioLog")))
            End If
            If (Not (ds.Tables("Transactions")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionsDataTable(ds.Tables("Transactions")))
            End If
            If (Not (ds.Tables("Portfolios_NoCurrent_BT")) Is Nothing) Then
                MyBase.Tables.Add(New Portfolios_NoCurrent_BTDataTable(ds.Tables("Portfolios_NoCurrent_BT")))
            End If
            If (Not (ds.Tables("CurrentHoldings_BT")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentHoldings_BTDataTable(ds.Tables("CurrentHoldings_BT")))
            End If
            If (Not (ds.Tables("PortfolioSituations")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioSituationsDataTable(ds.Tables("PortfolioSituations")))
            End If
            If (Not (ds.Tables("PortfolioMonitors")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioMonitorsDataTable(ds.Tables("PortfolioMonitors")))
            End If
            If (Not (ds.Tables("QuickFolioDefaults")) Is Nothing) Then
                MyBase.Tables.Add(New QuickFolioDefaultsDataTable(ds.Tables("QuickFolioDefaults")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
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
    Public ReadOnly Property PortfolioGroups() As PortfolioGroupsDataTable
        Get
            Return Me.tablePortfolioGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Portfolios() As PortfoliosDataTable
        Get
            Return Me.tablePortfolios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Portfolios_Static() As Portfolios_StaticDataTable
        Get
            Return Me.tablePortfolios_Static
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PortfolioDefaults() As PortfolioDefaultsDataTable
        Get
            Return Me.tablePortfolioDefaults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Portfolios_NoCurrent() As Portfolios_NoCurrentDataTable
        Get
            Return Me.tablePortfolios_NoCurrent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CurrentHoldings() As CurrentHoldingsDataTable
        Get
            Return Me.tableCurrentHoldings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PortfolioLog() As PortfolioLogDataTable
        Get
            Return Me.tablePortfolioLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Transactions() As TransactionsDataTable
        Get
            Return Me.tableTransactions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Portfolios_NoCurrent_BT() As Portfolios_NoCurrent_BTDataTable
        Get
            Return Me.tablePortfolios_NoCurrent_BT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CurrentHoldings_BT() As CurrentHoldings_BTDataTable
        Get
            Return Me.tableCurrentHoldings_BT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PortfolioSituations() As PortfolioSituationsDataTable
        Get
            Return Me.tablePortfolioSituations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PortfolioMonitors() As PortfolioMonitorsDataTable
        Get
            Return Me.tablePortfolioMonitors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QuickFolioDefaults() As QuickFolioDefaultsDataTable
        Get
            Return Me.tableQuickFolioDefaults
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
        Dim cln As dsPortfolios = CType(MyBase.Clone,dsPortfolios)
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
            If (Not (ds.Tables("PortfolioGroups")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioGroupsDataTable(ds.Tables("PortfolioGroups")))
            End If
            If (Not (ds.Tables("Portfolios")) Is Nothing) Then
                MyBase.Tables.Add(New PortfoliosDataTable(ds.Tables("Portfolios")))
            End If
            If (Not (ds.Tables("Portfolios_Static")) Is Nothing) Then
                MyBase.Tables.Add(New Portfolios_StaticDataTable(ds.Tables("Portfolios_Static")))
            End If
            If (Not (ds.Tables("PortfolioDefaults")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioDefaultsDataTable(ds.Tables("PortfolioDefaults")))
            End If
            If (Not (ds.Tables("Portfolios_NoCurrent")) Is Nothing) Then
                MyBase.Tables.Add(New Portfolios_NoCurrentDataTable(ds.Tables("Portfolios_NoCurrent")))
            End If
            If (Not (ds.Tables("CurrentHoldings")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentHoldingsDataTable(ds.Tables("CurrentHoldings")))
            End If
            If (Not (ds.Tables("PortfolioLog")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioLogDataTable(ds.Tables("PortfolioLog")))
            End If
            If (Not (ds.Tables("Transactions")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionsDataTable(ds.Tables("Transactions")))
            End If
            If (Not (ds.Tables("Portfolios_NoCurrent_BT")) Is Nothing) Then
                MyBase.Tables.Add(New Portfolios_NoCurrent_BTDataTable(ds.Tables("Portfolios_NoCurrent_BT")))
            End If
            If (Not (ds.Tables("CurrentHoldings_BT")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentHoldings_BTDataTable(ds.Tables("CurrentHoldings_BT")))
            End If
            If (Not (ds.Tables("PortfolioSituations")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioSituationsDataTable(ds.Tables("PortfolioSituations")))
            End If
            If (Not (ds.Tables("PortfolioMonitors")) Is Nothing) Then
                MyBase.Tables.Add(New PortfolioMonitorsDataTable(ds.Tables("PortfolioMonitors")))
            End If
            If (Not (ds.Tables("QuickFolioDefaults")) Is Nothing) Then
                MyBase.Tables.Add(New QuickFolioDefaultsDataTable(ds.Tables("QuickFolioDefaults")))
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
        Me.tablePortfolioGroups = CType(MyBase.Tables("PortfolioGroups"),PortfolioGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolioGroups) Is Nothing) Then
                Me.tablePortfolioGroups.InitVars
            End If
        End If
        Me.tablePortfolios = CType(MyBase.Tables("Portfolios"),PortfoliosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolios) Is Nothing) Then
                Me.tablePortfolios.InitVars
            End If
        End If
        Me.tablePortfolios_Static = CType(MyBase.Tables("Portfolios_Static"),Portfolios_StaticDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolios_Static) Is Nothing) Then
                Me.tablePortfolios_Static.InitVars
            End If
        End If
        Me.tablePortfolioDefaults = CType(MyBase.Tables("PortfolioDefaults"),PortfolioDefaultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolioDefaults) Is Nothing) Then
                Me.tablePortfolioDefaults.InitVars
            End If
        End If
        Me.tablePortfolios_NoCurrent = CType(MyBase.Tables("Portfolios_NoCurrent"),Portfolios_NoCurrentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolios_NoCurrent) Is Nothing) Then
                Me.tablePortfolios_NoCurrent.InitVars
            End If
        End If
        Me.tableCurrentHoldings = CType(MyBase.Tables("CurrentHoldings"),CurrentHoldingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentHoldings) Is Nothing) Then
                Me.tableCurrentHoldings.InitVars
            End If
        End If
        Me.tablePortfolioLog = CType(MyBase.Tables("PortfolioLog"),PortfolioLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolioLog) Is Nothing) Then
                Me.tablePortfolioLog.InitVars
            End If
        End If
        Me.tableTransactions = CType(MyBase.Tables("Transactions"),TransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransactions) Is Nothing) Then
                Me.tableTransactions.InitVars
            End If
        End If
        Me.tablePortfolios_NoCurrent_BT = CType(MyBase.Tables("Portfolios_NoCurrent_BT"),Portfolios_NoCurrent_BTDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolios_NoCurrent_BT) Is Nothing) Then
                Me.tablePortfolios_NoCurrent_BT.InitVars
            End If
        End If
        Me.tableCurrentHoldings_BT = CType(MyBase.Tables("CurrentHoldings_BT"),CurrentHoldings_BTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentHoldings_BT) Is Nothing) Then
                Me.tableCurrentHoldings_BT.InitVars
            End If
        End If
        Me.tablePortfolioSituations = CType(MyBase.Tables("PortfolioSituations"),PortfolioSituationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolioSituations) Is Nothing) Then
                Me.tablePortfolioSituations.InitVars
            End If
        End If
        Me.tablePortfolioMonitors = CType(MyBase.Tables("PortfolioMonitors"),PortfolioMonitorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePortfolioMonitors) Is Nothing) Then
                Me.tablePortfolioMonitors.InitVars
            End If
        End If
        Me.tableQuickFolioDefaults = CType(MyBase.Tables("QuickFolioDefaults"),QuickFolioDefaultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuickFolioDefaults) Is Nothing) Then
                Me.tableQuickFolioDefaults.InitVars
            End If
        End If
        Me.relationPortfolios_Portfolios_Static = Me.Relations("Portfolios_Portfolios_Static")
        Me.relationPortfolios_Portfolios_NoCurrent = Me.Relations("Portfolios_Portfolios_NoCurrent")
        Me.relationPortfolios_CurrentHoldings = Me.Relations("Portfolios_CurrentHoldings")
        Me.relationPortfolios_PortfolioLog = Me.Relations("Portfolios_PortfolioLog")
        Me.relationFK_Portfolios_Portfolios_NoCurrent_BT = Me.Relations("FK_Portfolios_Portfolios_NoCurrent_BT")
        Me.relationFK_Portfolios_CurrentHoldings_BT = Me.Relations("FK_Portfolios_CurrentHoldings_BT")
        Me.relationFK_Portfolios_PortfolioSituations = Me.Relations("FK_Portfolios_PortfolioSituations")
        Me.relationPortfolioGroups_Portfolios = Me.Relations("PortfolioGroups_Portfolios")
        Me.relationPortfolios_PortfolioMonitors = Me.Relations("Portfolios_PortfolioMonitors")
        Me.relationPortfolios_Transactions = Me.Relations("Portfolios_Transactions")
    End Sub
    
End Class
