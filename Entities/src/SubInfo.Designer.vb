Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SubInfo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SubInfo
    Inherits Global.System.Data.DataSet
    
    Private tableSubscriptionInfo As SubscriptionInfoDataTable
    
    Private tableSubscriptionItems As SubscriptionItemsDataTable
    
    Private tableTrialInfo As TrialInfoDataTable
    
    Private tablePluginInfo As PluginInfoDataTable
    
    Private tableAutoConversionInfo As AutoConversionInfoDataTable
    
    Private tableReactivations As ReactivationsDataTable
    
    Private tableBilledSubscriptionItems As BilledSubscriptionItemsDataTable
    
    Private tableSubscriptionPaidItem As SubscriptionPaidItemDataTable
    
    Private relationFK_SubscriptionInfo_SubscriptionItems As Global.System.Data.DataRelation
    
    Private relationFK_TrialInfo_AutoConversionInfo As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("SubscriptionInfo")) Is Nothing) Then
                MyBase.Tables.Add(New SubscriptionInfoDataTable(ds.Tables("SubscriptionInfo")))
            End If
            If (Not (ds.Tables("SubscriptionItems")) Is Nothing) Then
                MyBase.Tables.Add(New SubscriptionItemsDataTable(ds.Tables("SubscriptionItems")))
            End If
            If (Not (ds.Tables("TrialInfo")) Is Nothing) Then
                MyBase.Tables.Add(New TrialInfoDataTable(ds.Tables("TrialInfo")))
            End If
            If (Not (ds.Tables("PluginInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PluginInfoDataTable(ds.Tables("PluginInfo")))
            End If
            If (Not (ds.Tables("AutoConversionInfo")) Is Nothing) Then
                MyBase.Tables.Add(New AutoConversionInfoDataTable(ds.Tables("AutoConversionInfo")))
            End If
            If (Not (ds.Tables("Reactivations")) Is Nothing) Then
                MyBase.Tables.Add(New ReactivationsDataTable(ds.Tables("Reactivations")))
            End If
            If (Not (ds.Tables("BilledSubscriptionItems")) Is Nothing) Then
                MyBase.Tables.Add(New BilledSubscriptionItemsDataTable(ds.Tables("BilledSubscriptionItems")))
            End If
            If (Not (ds.Tables("SubscriptionPaidItem")) Is Nothing) Then
                MyBase.Tables.Add(New SubscriptionPaidItemDataTable(ds.Tables("SubscriptionPaidItem")))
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
    Public ReadOnly Property SubscriptionInfo() As SubscriptionInfoDataTable
        Get
            Return Me.tableSubscriptionInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubscriptionItems() As SubscriptionItemsDataTable
        Get
            Return Me.tableSubscriptionItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrialInfo() As TrialInfoDataTable
        Get
            Return Me.tableTrialInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PluginInfo() As PluginInfoDataTable
        Get
            Return Me.tablePluginInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AutoConversionInfo() As AutoConversionInfoDataTable
        Get
            Return Me.tableAutoConversionInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reactivations() As ReactivationsDataTable
        Get
            Return Me.tableReactivations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BilledSubscriptionItems() As BilledSubscriptionItemsDataTable
        Get
            Return Me.tableBilledSubscriptionItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubscriptionPaidItem() As SubscriptionPaidItemDataTable
        Get
            Return Me.tableSubscriptionPaidItem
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
        Dim cln As SubInfo = CType(MyBase.Clone,SubInfo)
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
            If (Not (ds.Tables("SubscriptionInfo")) Is Nothing) Then
                MyBase.Tables.Add(New SubscriptionInfoDataTable(ds.Tables("SubscriptionInfo")))
            End If
            If (Not (ds.Tables("SubscriptionItems")) Is Nothing) Then
                MyBase.Tables.Add(New SubscriptionItemsDataTable(ds.Tables("SubscriptionItems")))
            End If
            If (Not (ds.Tables("TrialInfo")) Is Nothing) Then
                MyBase.Tables.Add(New TrialInfoDataTable(ds.Tables("TrialInfo")))
            End If
            If (Not (ds.Tables("PluginInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PluginInfoDataTable(ds.Tables("PluginInfo")))
            End If
            If (Not (ds.Tables("AutoConversionInfo")) Is Nothing) Then
                MyBase.Tables.Add(New AutoConversionInfoDataTable(ds.Tables("AutoConversionInfo")))
            End If
            If (Not (ds.Tables("Reactivations")) Is Nothing) Then
                MyBase.Tables.Add(New ReactivationsDataTable(ds.Tables("Reactivations")))
            End If
            If (Not (ds.Tables("BilledSubscriptionItems")) Is Nothing) Then
                MyBase.Tables.Add(New BilledSubscriptionItemsDataTable(ds.Tables("BilledSubscriptionItems")))
            End If
            If (Not (ds.Tables("SubscriptionPaidItem")) Is Nothing) Then
                MyBase.Tables.Add(New SubscriptionPaidItemDataTable(ds.Tables("SubscriptionPaidItem")))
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
        Me.tableSubscriptionInfo = CType(MyBase.Tables("SubscriptionInfo"),SubscriptionInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubscriptionInfo) Is Nothing) Then
                Me.tableSubscriptionInfo.InitVars
            End If
        End If
        Me.tableSubscriptionItems = CType(MyBase.Tables("SubscriptionItems"),SubscriptionItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubscriptionItems) Is Nothing) Then
                Me.tableSubscriptionItems.InitVars
            End If
        End If
        Me.tableTrialInfo = CType(MyBase.Tables("TrialInfo"),TrialInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrialInfo) Is Nothing) Then
                Me.tableTrialInfo.InitVars
            End If
        End If
        Me.tablePluginInfo = CType(MyBase.Tables("PluginInfo"),PluginInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePluginInfo) Is Nothing) Then
                Me.tablePluginInfo.InitVars
            End If
        End If
        Me.tableAutoConversionInfo = CType(MyBase.Tables("AutoConversionInfo"),AutoConversionInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAutoConversionInfo) Is Nothing) Then
                Me.tableAutoConversionInfo.InitVars
            End If
        End If
        Me.tableReactivations = CType(MyBase.Tables("Reactivations"),ReactivationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReactivations) Is Nothing) Then
                Me.tableReactivations.InitVars
            End If
        End If
        Me.tableBilledSubscriptionItems = CType(MyBase.Tables("BilledSubscriptionItems"),BilledSubscriptionItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilledSubscriptionItems) Is Nothing) Then
                Me.tableBilledSubscriptionItems.InitVars
            End If
        End If
        Me.tableSubscriptionPaidItem = CType(MyBase.Tables("SubscriptionPaidItem"),SubscriptionPaidItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubscriptionPaidItem) Is Nothing) Then
                Me.tableSubscriptionPaidItem.InitVars
            End If
        End If
        Me.relationFK_SubscriptionInfo_SubscriptionItems = Me.Relations("FK_SubscriptionInfo_SubscriptionItems")
        Me.relationFK_TrialInfo_AutoConversionInfo = Me.Relations("FK_TrialInfo_AutoConversionInfo")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SubInfo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SubInfo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSubscriptionInfo = New SubscriptionInfoDataTable()
        MyBase.Tables.Add(Me.tableSubscriptionInfo)
        Me.tableSubscriptionItems = New SubscriptionItemsDataTable()
        MyBase.Tables.Add(Me.tableSubscriptionItems)
        Me.tableTrialInfo = New TrialInfoDataTable()
        MyBase.Tables.Add(Me.tableTrialInfo)
        Me.tablePluginInfo = New PluginInfoDataTable()
        MyBase.Tables.Add(Me.tablePluginInfo)
        Me.tableAutoConversionInfo = New AutoConversionInfoDataTable()
        MyBase.Tables.Add(Me.tableAutoConversionInfo)
        Me.tableReactivations = New ReactivationsDataTable()
        MyBase.Tables.Add(Me.tableReactivations)
        Me.tableBilledSubscriptionItems = New BilledSubscriptionItemsDataTable()
        MyBase.Tables.Add(Me.tableBilledSubscriptionItems)
        Me.tableSubscriptionPaidItem = New SubscriptionPaidItemDataTable()
        MyBase.Tables.Add(Me.tableSubscriptionPaidItem)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SubscriptionInfo_SubscriptionItems", New Global.System.Data.DataColumn() {Me.tableSubscriptionInfo.SubscriptionIDColumn}, New Global.System.Data.DataColumn() {Me.tableSubscriptionItems.SubscriptionIDColumn})
        Me.tableSubscriptionItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TrialInfo_AutoConversionInfo", New Global.System.Data.DataColumn() {Me.tableTrialInfo.TrialIDColumn}, New Global.System.Data.DataColumn() {Me.tableAutoConversionInfo.TrialIDColumn})
        Me.tableAutoConversionInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_SubscriptionInfo_SubscriptionItems = New Global.System.Data.DataRelation("FK_SubscriptionInfo_SubscriptionItems", New Global.System.Data.DataColumn() {Me.tableSubscriptionInfo.SubscriptionIDColumn}, New Global.System.Data.DataColumn() {Me.tableSubscriptionItems.SubscriptionIDColumn}, false)
        Me.Relations.Add(Me.relationFK_SubscriptionInfo_SubscriptionItems)
        Me.relationFK_TrialInfo_AutoConversionInfo = New Global.System.Data.DataRelation("FK_TrialInfo_AutoConversionInfo", New Global.System.Data.DataColumn() {Me.tableTrialInfo.TrialIDColumn}, New Global.System.Data.DataColumn() {Me.tableAutoConversionInfo.TrialIDColumn}, false)
        Me.Relations.Add(Me.relationFK_TrialInfo_AutoConversionInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSubscriptionInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSubscriptionItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTrialInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePluginInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAutoConversionInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReactivations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBilledSubscriptionItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSubscriptionPaidItem() As Boolean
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
        Dim ds As SubInfo = New SubInfo()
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
    Partial Public Class SubscriptionInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubscriptionInfoRow)
        
        Private columnSubInfoRowID As Global.System.Data.DataColumn
        
        Private columnSubscriptionID As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnPaymentFrequencyID As Global.System.Data.DataColumn
        
        Private columnPaymentHistoryID As Global.System.Data.DataColumn
        
        Private columnPaymentTypeID As Global.System.Data.DataColumn
        
        Private columnSubStatusTypeID As Global.System.Data.DataColumn
        
        Private columnSubChangeTypeID As Global.System.Data.DataColumn
        
        Private columnSubModDate As Global.System.Data.DataColumn
        
        Private columnModifiedBy As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnBillStart As Global.System.Data.DataColumn
        
        Private columnBillEnd As Global.System.Data.DataColumn
        
        Private columnContinueService As Global.System.Data.DataColumn
        
        Private columnAccessStart As Global.System.Data.DataColumn
        
        Private columnAccessEnd As Global.System.Data.DataColumn
        
        Private columnDefaultLength As Global.System.Data.DataColumn
        
        Private columnCurrencyID As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubscriptionInfoRowChanging As SubscriptionInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubscriptionInfoRowChanged As SubscriptionInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubscriptionInfoRowDeleting As SubscriptionInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubscriptionInfoRowDeleted As SubscriptionInfoRowChangeEventHandler
        
    End Class
    
End Class
