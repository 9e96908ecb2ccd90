Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsGidgetLayout"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsGidgetLayout
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds the Gidget table, the DashboardLayout and HomePageLayout tables, and the item tables
    ''' that place Gidget rows in a layout. Items are tied to their layout by cascading foreign keys
    ''' and to a Gidget row by relations without constraints. Table and relation names are looked up
    ''' as strings in InitVars and in the row classes, so these strings must stay in step with
    ''' InitClass.
    ''' </summary>
    Private tableGidget As GidgetDataTable
    
    ''' <summary>
    ''' Typed reference to the DashboardLayout table. InitClass assigns it when it creates the
    ''' table, and InitVars reads it again by name after a load, merge, clone or removal. It is
    ''' therefore Nothing whenever the set holds no table called DashboardLayout.
    ''' </summary>
    Private tableDashboardLayout As DashboardLayoutDataTable
    
    ''' <summary>
    ''' Typed reference to the HomePageLayout table. InitVars keeps it in step with the Tables
    ''' collection in the same way, and the HomePageLayout property returns it unchanged.
    ''' </summary>
    Private tableHomePageLayout As HomePageLayoutDataTable
    
    ''' <summary>
    ''' Typed reference to the DashboardLayoutItem table. This table is the child side of both the
    ''' cascading DashboardLayout foreign key and the constraint-free Gidget relation for
    ''' dashboards.
    ''' </summary>
    Private tableDashboardLayoutItem As DashboardLayoutItemDataTable
    
    ''' <summary>
    ''' Typed reference to the HomePageLayoutItem table. This table is the child side of the
    ''' cascading HomePageLayout foreign key and of the second Gidget relation.
    ''' </summary>
    Private tableHomePageLayoutItem As HomePageLayoutItemDataTable
    
    ''' <summary>
    ''' Relation from a DashboardLayout row to its items by DashboardLayoutID. The relation object
    ''' carries no constraint of its own; the foreign key of the same name on the item table is what
    ''' enforces the link.
    ''' </summary>
    Private relationDashboardLayout_DashboardLayoutItem As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Relation from a HomePageLayout row to its items by HomePageLayout_ID. It is paired with the
    ''' cascading foreign key of the same name that InitClass puts on HomePageLayoutItem.
    ''' </summary>
    Private relationHomePageLayout_HomePageLayoutItem As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Relation from a Gidget row to the dashboard items that carry its GidgetID. No constraint
    ''' stands behind it, so it serves only navigation, through GidgetRow on the item and
    ''' GetDashboardLayoutItemRows on the Gidget row.
    ''' </summary>
    Private relationGidget_DashboardLayoutItem As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Relation from a Gidget row to the home page items that hold its GidgetID. It is navigation
    ''' only, used by GidgetRow on HomePageLayoutItemRow and by GetHomePageLayoutItemRows.
    ''' </summary>
    Private relationGidget_HomePageLayoutItem As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Starts as IncludeSchema. InitClass sets the same value again.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty set with the full typed schema. InitClass runs inside the BeginInit and
    ''' EndInit bracket. The SchemaChanged handler is attached only afterwards, so none of the
    ''' tables and relations InitClass adds ever reach it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' Tables, keys and relations are built by InitClass between BeginInit and EndInit.
        MyBase.New
        Me.BeginInit
        ' InitClass assigns all five typed table fields and all four relation fields directly, so
        ' this path needs no InitVars call.
        Me.InitClass
        ' One handler serves both collections, keeping the typed fields current when a table or
        ' relation is later removed.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Subscribing to the table collection means that, for example, Tables.Remove on the Gidget
        ' table runs SchemaChanged, which then sets tableGidget to Nothing.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relation removals re-bind too. After the relation named Gidget_DashboardLayoutItem is
        ' removed, relationGidget_DashboardLayoutItem becomes Nothing, and
        ' GetDashboardLayoutItemRows on any Gidget row returns an empty array.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor, used when a dsGidgetLayout is read back through a serialization
    ''' formatter. It takes one of two routes, chosen by how the set was written: the binary form,
    ''' or the XML form with a schema string and row data stored in info.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary form, the base constructor has already restored the tables and relations,
        ' each typed table through its own serialization constructor, which binds its column
        ' fields. InitVars(False) therefore binds only the set-level table and relation fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' InitVars(False) looks up each of the five tables and the four relations by name. Any
            ' of them that the stream did not contain leaves its field Nothing.
            Me.InitVars(false)
            ' The handler is attached only after the fields are bound. This branch returns before
            ' the XML path below, so the handler is never attached twice.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' SerializationInfo.GetValue throws SerializationException when no entry named XmlSchema
        ' was stored, so an XML-form stream without that entry cannot be read by this constructor.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' DetermineSchemaSerializationMode reads the mode recorded in info when the set was
        ' written. It does not consult this instance's SchemaSerializationMode field, which at
        ' this point still holds its initial IncludeSchema.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A scratch DataSet holds the parsed schema, so each table name can be tested there
            ' before any typed table is created in this set.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The schema string is read into a plain DataSet first. Only tables under the five
            ' known names are recreated as typed tables. A known table missing from the schema
            ' leaves its typed field Nothing after InitVars.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each of the five checks follows one pattern: test the name in the scratch set, then
            ' add an empty typed shell. Its columns and rows come later from the Merge.
            If (Not (ds.Tables("Gidget")) Is Nothing) Then
                ' The copying constructor takes TableName, Prefix and MinimumCapacity from the
                ' plain table, and also CaseSensitive, Locale and Namespace wherever they differ
                ' from ds. The new GidgetDataTable has no columns yet.
                MyBase.Tables.Add(New GidgetDataTable(ds.Tables("Gidget")))
            End If
            If (Not (ds.Tables("DashboardLayout")) Is Nothing) Then
                ' Same step for DashboardLayout. Its typed shell is added even though none of its
                ' columns exist until the Merge.
                MyBase.Tables.Add(New DashboardLayoutDataTable(ds.Tables("DashboardLayout")))
            End If
            If (Not (ds.Tables("HomePageLayout")) Is Nothing) Then
                ' Same step for HomePageLayout.
                MyBase.Tables.Add(New HomePageLayoutDataTable(ds.Tables("HomePageLayout")))
            End If
            If (Not (ds.Tables("DashboardLayoutItem")) Is Nothing) Then
                ' Same step for DashboardLayoutItem. Its foreign key to DashboardLayout arrives
                ' through the Merge, together with the columns it refers to.
                MyBase.Tables.Add(New DashboardLayoutItemDataTable(ds.Tables("DashboardLayoutItem")))
            End If
            If (Not (ds.Tables("HomePageLayoutItem")) Is Nothing) Then
                ' Same step for HomePageLayoutItem, the last of the five known names.
                MyBase.Tables.Add(New HomePageLayoutItemDataTable(ds.Tables("HomePageLayoutItem")))
            End If
            ' CaseSensitive and Locale of the set apply to every table that does not set its own,
            ' so they are taken from the source before its rows are merged in.
            Me.DataSetName = ds.DataSetName
            ' Prefix and Namespace come from the schema as written, so a set read this way uses
            ' whatever namespace the stream carried, which need not be the one InitClass assigns.
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' The set-level Locale governs string comparison and sorting in every table that did
            ' not receive its own Locale from the copying constructor.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as written. If the source set had it False, the merged
            ' foreign keys are not checked while rows are loaded or changed afterwards.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables added above were built by the table-copying constructor, which
            ' copies only table-level settings. Their columns, rows and relations arrive through
            ' this Merge, because MissingSchemaAction.Add takes whatever ds has and this set
            ' lacks. Tables in ds under other names also arrive, as plain DataTables. InitVars has
            ' to follow so the typed table, column and relation fields point at the merged
            ' objects.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars passes True, so each typed table's column fields are
            ' bound to the columns the Merge has just added.
            Me.InitVars
        Else
            ' In this branch the schema is read straight into this set. No typed table shells are
            ' created first, unlike in the IncludeSchema branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded from info into the tables built above. It must come after the schema
        ' is in place, or the rows have no tables to go into.
        Me.GetSerializationData(info, context)
        ' From here on, removing a table or relation re-binds the typed fields through
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Same handler wiring as the binary branch, reached only on the XML path after the rows
        ' are in place.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations returns MyBase.Relations through the shadowing property, so this is the
        ' same collection that the public constructor subscribes to.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Browsable(False) hides the property from property grids. The getter only returns the cached
    ''' field and does no name lookup, so its value changes only when InitClass or InitVars runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gidget() As GidgetDataTable
        Get
            ' Returns the field bound by InitVars. It is Nothing after a table of this name has
            ' been removed, or when a load brought no such table.
            Return Me.tableGidget
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached DashboardLayout table. It is Nothing in the same cases as the Gidget
    ''' property: after a removal, or after a load without that table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DashboardLayout() As DashboardLayoutDataTable
        Get
            Return Me.tableDashboardLayout
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached HomePageLayout table, bound by InitClass or InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HomePageLayout() As HomePageLayoutDataTable
        Get
            Return Me.tableHomePageLayout
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached DashboardLayoutItem table, which holds the child rows of both
    ''' DashboardLayout and Gidget.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DashboardLayoutItem() As DashboardLayoutItemDataTable
        Get
            Return Me.tableDashboardLayoutItem
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached HomePageLayoutItem table, which holds the child rows of both
    ''' HomePageLayout and Gidget.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HomePageLayoutItem() As HomePageLayoutItemDataTable
        Get
            Return Me.tableHomePageLayoutItem
        End Get
    End Property
    
    ''' <summary>
    ''' Defaults to IncludeSchema. With ExcludeSchema, the serialized form carries no inline schema,
    ''' and the reading side must already have the same typed structure.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The base DataSet and callers both read the mode through this override, so the
            ' private field is the single place the mode is kept for this set.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The setter stores any value without a check. InitClass assigns IncludeSchema through
            ' it on every path that runs InitClass.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the same collection as the base's. It is shadowed only to hide it from designer
    ''' serialization, since InitClass recreates the tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the base collection itself. Tables.Add or Tables.Remove through this
            ' property therefore raise the CollectionChanged events that SchemaChanged listens to.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed in the same way as Tables. MyBase.Relations is returned unchanged, and only its
    ''' designer visibility differs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the typed tables, keys and relations through InitClass inside an init bracket.
    ''' Unlike the public constructor, this path attaches no SchemaChanged handler.
    ''' </summary>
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
        ' The base Clone copies structure but no rows. InitVars binds the clone's typed fields to
        ' its own tables. SchemaSerializationMode is held in a field of this class, which is why
        ' it is copied here by hand.
        Dim cln As dsGidgetLayout = CType(MyBase.Clone,dsGidgetLayout)
        ' The parameterless InitVars also re-binds each typed table's column fields to the clone's
        ' own column objects, not just the set-level table and relation fields.
        cln.InitVars
        ' Without this line, the clone would report the IncludeSchema it starts with, whatever
        ' mode this set uses.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing the Tables collection out, because the typed
    ''' set builds its own tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Together with ShouldSerializeRelations and the five per-table ShouldSerialize functions
        ' further down, this makes every collection and table property report False, so designer
        ' code never writes them.
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are likewise rebuilt by InitClass, so designers skip them as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads an XML form of the set from reader and re-binds the typed fields afterwards. Two
    ''' shapes are handled: XML that carries an inline schema, and XML that carries data only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is determined from the reader's content, so the branch taken follows what was
        ' written, not this set's own SchemaSerializationMode.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops every table, relation and row before the read. Until InitVars runs at
            ' the end of this branch, the typed fields still point at objects that are no longer
            ' in the set.
            Me.Reset
            ' This scratch set plays the same role as in the deserialization constructor: the
            ' schema and data land here first, and the known tables are then recreated as typed
            ' shells.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Both the inline schema and the data are read here. If the read throws, this set has
            ' already been emptied by Reset.
            ds.ReadXml(reader)
            ' Same five-name pattern as in the deserialization constructor. A table under any
            ' other name reaches this set only through the Merge, as a plain DataTable.
            If (Not (ds.Tables("Gidget")) Is Nothing) Then
                MyBase.Tables.Add(New GidgetDataTable(ds.Tables("Gidget")))
            End If
            If (Not (ds.Tables("DashboardLayout")) Is Nothing) Then
                MyBase.Tables.Add(New DashboardLayoutDataTable(ds.Tables("DashboardLayout")))
            End If
            If (Not (ds.Tables("HomePageLayout")) Is Nothing) Then
                MyBase.Tables.Add(New HomePageLayoutDataTable(ds.Tables("HomePageLayout")))
            End If
            If (Not (ds.Tables("DashboardLayoutItem")) Is Nothing) Then
                MyBase.Tables.Add(New DashboardLayoutItemDataTable(ds.Tables("DashboardLayoutItem")))
            End If
            If (Not (ds.Tables("HomePageLayoutItem")) Is Nothing) Then
                MyBase.Tables.Add(New HomePageLayoutItemDataTable(ds.Tables("HomePageLayoutItem")))
            End If
            ' These six set-level settings mirror the ones copied in the deserialization
            ' constructor, here taken from the XML just read.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' After Reset this set holds no rows, so the Merge brings in every row of ds with the
            ' row state it was read with, along with columns, keys and relations.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Without this call, the typed fields would still refer to the tables that Reset
            ' removed.
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the existing typed tables. Rows
            ' already in the set are kept, and the rows read are added to them.
            Me.ReadXml(reader)
            ' Re-binding after the read keeps the typed fields consistent with whatever Tables
            ' holds once ReadXml returns.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this set's XSD as an XmlSchema object. GetTypedDataSetSchema and every
    ''' GetTypedTableSchema call it on a freshly built dsGidgetLayout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back as an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' With Nothing as the encoding, XmlTextWriter writes UTF-8 into the memory stream.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end. Without rewinding, XmlSchema.Read would find no
        ' content.
        stream.Position = 0
        ' Passing Nothing as the validation handler makes XmlSchema.Read throw XmlSchemaException
        ' on a schema error instead of reporting it through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full re-bind, used after Merge, Clone, ReadXmlSerializable and by SchemaChanged. It differs
    ''' from InitVars(False) only in also refreshing every table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' This overload also re-binds each typed table's column fields, which InitVars(False)
        ' skips.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads every typed table field and relation field by name from the current collections.
    ''' Passing False skips the column re-bind inside each table; the binary deserialization path
    ''' uses that, because those tables have already bound their own columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' DataTableCollection returns Nothing for an unknown name, so a table missing under this
        ' exact name leaves the field Nothing instead of failing. If a table of that name exists
        ' but is a plain DataTable, the CType throws InvalidCastException.
        Me.tableGidget = CType(MyBase.Tables("Gidget"),GidgetDataTable)
        ' A table is asked to re-bind its columns only when initTable is True and the field is not
        ' Nothing. A missing table is skipped instead of being dereferenced.
        If (initTable = true) Then
            If (Not (Me.tableGidget) Is Nothing) Then
                Me.tableGidget.InitVars
            End If
        End If
        ' The same steps follow for each remaining table: look the table up by name, cast it to
        ' its typed class, then optionally re-bind its columns.
        Me.tableDashboardLayout = CType(MyBase.Tables("DashboardLayout"),DashboardLayoutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDashboardLayout) Is Nothing) Then
                Me.tableDashboardLayout.InitVars
            End If
        End If
        ' HomePageLayout is bound third, after Gidget and DashboardLayout; the order of these
        ' lookups does not matter, since each is independent.
        Me.tableHomePageLayout = CType(MyBase.Tables("HomePageLayout"),HomePageLayoutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHomePageLayout) Is Nothing) Then
                Me.tableHomePageLayout.InitVars
            End If
        End If
        ' DashboardLayoutItem is looked up by the exact name that its table constructor assigns.
        Me.tableDashboardLayoutItem = CType(MyBase.Tables("DashboardLayoutItem"),DashboardLayoutItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDashboardLayoutItem) Is Nothing) Then
                Me.tableDashboardLayoutItem.InitVars
            End If
        End If
        ' HomePageLayoutItem is the last table field bound.
        Me.tableHomePageLayoutItem = CType(MyBase.Tables("HomePageLayoutItem"),HomePageLayoutItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHomePageLayoutItem) Is Nothing) Then
                Me.tableHomePageLayoutItem.InitVars
            End If
        End If
        ' DataRelationCollection also returns Nothing for an unknown name. These names must match
        ' InitClass and the strings used in the row classes' ParentRelations and ChildRelations
        ' lookups.
        Me.relationDashboardLayout_DashboardLayoutItem = Me.Relations("DashboardLayout_DashboardLayoutItem")
        ' Bound by the same name that HomePageLayoutRow.GetHomePageLayoutItemRows looks up in
        ' ChildRelations.
        Me.relationHomePageLayout_HomePageLayoutItem = Me.Relations("HomePageLayout_HomePageLayoutItem")
        ' Bound by the same name that DashboardLayoutItemRow.GidgetRow looks up in
        ' ParentRelations.
        Me.relationGidget_DashboardLayoutItem = Me.Relations("Gidget_DashboardLayoutItem")
        ' Bound by the same name that HomePageLayoutItemRow.GidgetRow looks up in ParentRelations.
        Me.relationGidget_HomePageLayoutItem = Me.Relations("Gidget_HomePageLayoutItem")
    End Sub
    
    ''' <summary>
    ''' Builds the whole schema of a new set: set-level names and settings, the five typed tables,
    ''' two cascading foreign keys on the item tables, and four relations. The public constructor
    ''' and InitializeDerivedDataSet are its only callers, and both call it between BeginInit and
    ''' EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName matches the XmlRootAttribute on the class. Namespace becomes the target
        ' namespace returned by GetSchemaSerializable and the fixed namespace attribute in each
        ' GetTypedTableSchema, and both values are written into every XML output.
        Me.DataSetName = "dsGidgetLayout"
        ' An empty Prefix means elements in written XML use the default namespace and carry no
        ' prefix.
        Me.Prefix = ""
        ' Every schema provider in this class reads this Namespace back through a new
        ' dsGidgetLayout, so changing it changes the namespace that all of them declare.
        Me.Namespace = "http://tempuri.org/dsGidgetLayout.xsd"
        ' With EnforceConstraints True, the unique keys and the two foreign keys are checked as
        ' rows change, not only at save time.
        Me.EnforceConstraints = true
        ' The assignment goes through the SchemaSerializationMode property, which only stores the
        ' value in the private field.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The five tables are added before any constraint or relation, because those refer to
        ' columns in two tables of the same set.
        Me.tableGidget = New GidgetDataTable()
        ' Each typed table has already run its own InitClass in its constructor, so its column
        ' fields are valid before it is added. The add order fixes each table's index in Tables:
        ' Gidget 0, DashboardLayout 1, HomePageLayout 2, DashboardLayoutItem 3, HomePageLayoutItem
        ' 4.
        MyBase.Tables.Add(Me.tableGidget)
        Me.tableDashboardLayout = New DashboardLayoutDataTable()
        MyBase.Tables.Add(Me.tableDashboardLayout)
        Me.tableHomePageLayout = New HomePageLayoutDataTable()
        MyBase.Tables.Add(Me.tableHomePageLayout)
        Me.tableDashboardLayoutItem = New DashboardLayoutItemDataTable()
        MyBase.Tables.Add(Me.tableDashboardLayoutItem)
        Me.tableHomePageLayoutItem = New HomePageLayoutItemDataTable()
        MyBase.Tables.Add(Me.tableHomePageLayoutItem)
        ' One variable serves both foreign keys. The second New replaces the reference only after
        ' the first constraint already belongs to its table.
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' These foreign keys are the only referential rules in the set. While EnforceConstraints
        ' is True, a layout item must name a DashboardLayoutID that exists. Deleting a layout row
        ' deletes its item rows, and changing a layout's ID rewrites that ID in its items.
        ' AcceptRejectRule.None means AcceptChanges or RejectChanges on a layout row does not
        ' reach its items, so each item row is accepted or rejected on its own.
        fkc = New Global.System.Data.ForeignKeyConstraint("DashboardLayout_DashboardLayoutItem", New Global.System.Data.DataColumn() {Me.tableDashboardLayout.DashboardLayoutIDColumn}, New Global.System.Data.DataColumn() {Me.tableDashboardLayoutItem.DashboardLayoutIDColumn})
        ' The constraint belongs to the child table, and both tables must already be in this set,
        ' which is why all tables are added first.
        Me.tableDashboardLayoutItem.Constraints.Add(fkc)
        ' The rules are set after Constraints.Add. The table holds this same constraint object, so
        ' the settings still take effect on it.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Worked case for the cascade delete: deleting the layout with DashboardLayoutID 5 marks
        ' every item holding DashboardLayoutID 5 as Deleted in the same call.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        ' Worked case for the cascade update: changing a layout's DashboardLayoutID from 5 to 9
        ' rewrites 5 to 9 in each of its items, so the constraint remains satisfied.
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Same rules for home pages. An item needs an existing HomePageLayout_ID while constraints
        ' are enforced. Deleting or renumbering a home page layout deletes or renumbers its items.
        ' Accept and reject do not cascade.
        fkc = New Global.System.Data.ForeignKeyConstraint("HomePageLayout_HomePageLayoutItem", New Global.System.Data.DataColumn() {Me.tableHomePageLayout.HomePageLayout_IDColumn}, New Global.System.Data.DataColumn() {Me.tableHomePageLayoutItem.HomePageLayout_IDColumn})
        ' The home page foreign key is owned by HomePageLayoutItem, the child table, just as the
        ' dashboard key is owned by DashboardLayoutItem.
        Me.tableHomePageLayoutItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Worked case: deleting the home page layout with HomePageLayout_ID 2 marks every item
        ' holding HomePageLayout_ID 2 as Deleted.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        ' Renumbering a home page layout from 2 to 4 rewrites the HomePageLayout_ID of each of its
        ' items to 4.
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Relations are created with createConstraints False. The layout relations rely on the
        ' foreign keys added just above, and the Gidget relations below get no constraint at all.
        ' With True, each relation would try to create its own constraints as well.
        Me.relationDashboardLayout_DashboardLayoutItem = New Global.System.Data.DataRelation("DashboardLayout_DashboardLayoutItem", New Global.System.Data.DataColumn() {Me.tableDashboardLayout.DashboardLayoutIDColumn}, New Global.System.Data.DataColumn() {Me.tableDashboardLayoutItem.DashboardLayoutIDColumn}, false)
        ' Relations.Add requires both tables to be in this set. The name passed to the relation is
        ' the key that InitVars and the row classes use to find it again.
        Me.Relations.Add(Me.relationDashboardLayout_DashboardLayoutItem)
        ' The relation name matches the foreign key's name, and both tie HomePageLayout_IDColumn
        ' to the item's HomePageLayout_ID.
        Me.relationHomePageLayout_HomePageLayoutItem = New Global.System.Data.DataRelation("HomePageLayout_HomePageLayoutItem", New Global.System.Data.DataColumn() {Me.tableHomePageLayout.HomePageLayout_IDColumn}, New Global.System.Data.DataColumn() {Me.tableHomePageLayoutItem.HomePageLayout_IDColumn}, false)
        ' After this add, HomePageLayoutRow.GetHomePageLayoutItemRows finds the relation and no
        ' longer returns an empty array.
        Me.Relations.Add(Me.relationHomePageLayout_HomePageLayoutItem)
        ' The two Gidget relations have no constraint behind them. A layout item may therefore
        ' hold a GidgetID that matches no Gidget row; its GidgetRow property then returns Nothing.
        ' Deleting or renumbering a Gidget row leaves its items unchanged, still holding the old
        ' ID.
        Me.relationGidget_DashboardLayoutItem = New Global.System.Data.DataRelation("Gidget_DashboardLayoutItem", New Global.System.Data.DataColumn() {Me.tableGidget.GidgetIDColumn}, New Global.System.Data.DataColumn() {Me.tableDashboardLayoutItem.GidgetIDColumn}, false)
        Me.Relations.Add(Me.relationGidget_DashboardLayoutItem)
        ' Built like the dashboard Gidget relation, from GidgetIDColumn to the item's GidgetID,
        ' with no constraint.
        Me.relationGidget_HomePageLayoutItem = New Global.System.Data.DataRelation("Gidget_HomePageLayoutItem", New Global.System.Data.DataColumn() {Me.tableGidget.GidgetIDColumn}, New Global.System.Data.DataColumn() {Me.tableHomePageLayoutItem.GidgetIDColumn}, false)
        ' This is the last relation added, giving Relations the order: dashboard layout, home page
        ' layout, Gidget to dashboard items, Gidget to home page items.
        Me.Relations.Add(Me.relationGidget_HomePageLayoutItem)
    End Sub
    
    ''' <summary>
    ''' Designer serialization looks for a ShouldSerialize method named after each property.
    ''' Returning False keeps the Gidget table's content out of designer code, and the four
    ''' functions below do the same for the other tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGidget() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDashboardLayout() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHomePageLayout() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDashboardLayoutItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHomePageLayoutItem() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Shared CollectionChanged handler for the Tables and Relations collections. The action can be
    ''' Add, Remove or Refresh; Add and Refresh are ignored here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals re-bind, so a removed table or relation leaves its field Nothing instead
        ' of pointing at an object outside the set. A table added later under a known name is not
        ' picked up until InitVars runs again.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The parameterless InitVars re-binds columns too, so any removal re-reads every
            ' table's column fields, not only those of the removed table.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the class's XmlSchemaProviderAttribute. It returns a complex type
    ''' whose content is any element of the set's namespace, and it makes sure xs holds the set's
    ''' full schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' XmlSerializer calls this through the XmlSchemaProviderAttribute on the class, so the
        ' method name must stay equal to the string in that attribute. A complete dsGidgetLayout
        ' is built on every call just to obtain its namespace and schema.
        Dim ds As dsGidgetLayout = New dsGidgetLayout()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' This wildcard keeps the default occurrence counts of 1 and 1, so the returned type
        ' allows exactly one element of the set's namespace.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The returned type accepts any element of this set's namespace, so the real structure is
        ' carried by the schema added to xs.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        ' The sequence holding that single wildcard becomes the content model of the returned
        ' type.
        type.Particle = sequence
        ' GetSchemaSerializable writes this fresh set's schema and parses it back. Its
        ' TargetNamespace is therefore the Namespace assigned in InitClass.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Every schema already registered under this target namespace is written out and compared
        ' with this set's schema. On a match, xs is left as it is, so calling this for the set and
        ' for each typed table does not register the same schema twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Two buffers are used: s1 holds this set's schema once, and s2 is reused for each
            ' registered schema in turn.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This set's schema is written once, before the loop, because it is compared
                ' against every candidate.
                dsSchema.Write(s1)
                ' xs.Schemas with a namespace returns the schemas registered under that namespace,
                ' and the enumerator walks them one after another.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is cut back to zero each pass so bytes from a longer earlier schema do
                    ' not trail the current one.
                    s2.SetLength(0)
                    ' SetLength(0) has already moved s2's position back to 0, so the candidate is
                    ' written from the start of the buffer.
                    schema.Write(s2)
                    ' Schemas of a different length are skipped without being read.
                    If (s1.Length = s2.Length) Then
                        ' Write leaves both streams at their ends, so each is rewound before
                        ' ReadByte starts.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops right after the first byte that differs, and reaching the
                        ' end of s1 is taken as a match. Example: two 10-byte schemas that differ
                        ' at byte 4 stop with Position 5, which is not 10, so the next registered
                        ' schema is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed in Finally even when Write throws or a match returns
                ' early.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No registered schema matched, so this one is added. The same content type is returned on
        ' both paths.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the four HomePageLayoutDataTable row events. sender is the table, and e
    ''' carries the typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HomePageLayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As HomePageLayoutRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the GidgetRowChanging, Changed, Deleting and Deleted events of
    ''' GidgetDataTable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GidgetRowChangeEventHandler(ByVal sender As Object, ByVal e As GidgetRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the four DashboardLayoutDataTable row events, which are raised after the
    ''' matching untyped DataTable events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DashboardLayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As DashboardLayoutRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the DashboardLayoutItemDataTable row events, including the deletes caused by
    ''' the layout cascade.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DashboardLayoutItemRowChangeEventHandler(ByVal sender As Object, ByVal e As DashboardLayoutItemRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the HomePageLayoutItemDataTable row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HomePageLayoutItemRowChangeEventHandler(ByVal sender As Object, ByVal e As HomePageLayoutItemRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DashboardLayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of DashboardLayoutRow)
        
        ''' <summary>
        ''' DashboardLayout table. DashboardLayoutID is the auto-numbered primary key and the parent
        ''' key for DashboardLayoutItem. User_ID and IsEndOfDay reject DBNull, and DisplayDashboard
        ''' may be DBNull.
        ''' </summary>
        Private columnDashboardLayoutID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' User_ID holds a Long, and it must be set before the row is added.
        ''' </summary>
        Private columnUser_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DisplayDashboard holds a Boolean and is the one nullable column here, so call
        ''' IsDisplayDashboardNull before reading it.
        ''' </summary>
        Private columnDisplayDashboard As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsEndOfDay holds a Boolean and is required.
        ''' </summary>
        Private columnIsEndOfDay As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty standalone table named DashboardLayout with its four columns and its
        ''' key. dsGidgetLayout.InitClass and CreateInstance both use this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This is the name InitVars and the relations look for. A table under any other name
            ' would not be bound to the typed field.
            Me.TableName = "DashboardLayout"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed shell that takes table-level settings from a plain table read from
        ''' XML. The table must belong to a DataSet, because its settings are compared with
        ''' table.DataSet; a Nothing DataSet would throw NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source set's value. Otherwise
            ' the table follows whatever the receiving set is given later.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: a value equal to the source set's is left to be
            ' inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor for the table. It does not run InitClass, so all structure
        ''' comes from info.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from info. InitClass does not run here, so
            ' InitVars only binds the column fields to what was restored.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The four column properties return the fields bound by InitClass or InitVars.
        ''' dsGidgetLayout.InitClass reads DashboardLayoutIDColumn to build the foreign key and the
        ''' relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DashboardLayoutIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDashboardLayoutID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayDashboardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayDashboard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsEndOfDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEndOfDay
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows in Deleted state until AcceptChanges, so it can be larger than
        ''' the number of live layouts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' index runs from 0 to Count - 1. A Deleted row is returned as well, and reading its
        ''' fields throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DashboardLayoutRow
            Get
                ' The cast to DashboardLayoutRow holds because NewRowFromBuilder makes every row
                ' of this table a DashboardLayoutRow. An index outside 0 to Count - 1 throws
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),DashboardLayoutRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging with the same row cast to DashboardLayoutRow, after the
        ''' untyped RowChanging event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DashboardLayoutRowChanging As DashboardLayoutRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once a change has been applied, including adds, edits, commits
        ''' and rollbacks.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DashboardLayoutRowChanged As DashboardLayoutRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a layout row is marked Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DashboardLayoutRowDeleting As DashboardLayoutRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DashboardLayoutRowDeleted As DashboardLayoutRowChangeEventHandler
        
        ''' <summary>
        ''' row must come from NewDashboardLayoutRow of this table and must not be in a table yet;
        ''' otherwise Rows.Add throws ArgumentException. User_ID and IsEndOfDay must be set first,
        ''' or NoNullAllowedException is thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDashboardLayoutRow(ByVal row As DashboardLayoutRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' DisplayDashboard is a Boolean parameter here, so this overload always stores a value in
        ''' that column, never DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDashboardLayoutRow(ByVal User_ID As Long, ByVal DisplayDashboard As Boolean, ByVal IsEndOfDay As Boolean) As DashboardLayoutRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast holds, and it draws the
            ' next AutoIncrement ID at the same moment.
            Dim rowDashboardLayoutRow As DashboardLayoutRow = CType(Me.NewRow,DashboardLayoutRow)
            ' Nothing in an ItemArray leaves that column's current value, so the DashboardLayoutID
            ' assigned by AutoIncrement when NewRow ran is kept.
            Dim columnValuesArray() As Object = New Object() {Nothing, User_ID, DisplayDashboard, IsEndOfDay}
            ' The boxed Long and Booleans match their column types exactly, so assigning ItemArray
            ' performs no conversion.
            rowDashboardLayoutRow.ItemArray = columnValuesArray
            ' Worked case: User_ID 42, DisplayDashboard False and IsEndOfDay True add a row whose
            ' DashboardLayoutID is the number NewRow took. Rows.Add checks the key and the DBNull
            ' rules.
            Me.Rows.Add(rowDashboardLayoutRow)
            Return rowDashboardLayoutRow
        End Function
        
        ''' <summary>
        ''' Looks a layout up by its primary key. FindByDashboardLayoutID(3) returns the layout
        ''' whose key is 3, or Nothing when there is none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDashboardLayoutID(ByVal DashboardLayoutID As Long) As DashboardLayoutRow
            ' The key is wrapped in a one-element array because Rows.Find takes one value per
            ' primary key column, and this table's key has one column.
            Return CType(Me.Rows.Find(New Object() {DashboardLayoutID}),DashboardLayoutRow)
        End Function
        
        ''' <summary>
        ''' Returns a structural copy of the table, typed as DashboardLayoutDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance, so the cast holds. InitVars
            ' then points the column fields at the copy's own columns.
            Dim cln As DashboardLayoutDataTable = CType(MyBase.Clone,DashboardLayoutDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning a new typed table makes Clone and Copy produce a DashboardLayoutDataTable
            ' rather than a plain DataTable.
            Return New DashboardLayoutDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds the column fields by name. A column missing under its exact name leaves its
        ''' field Nothing. It is called after Clone, deserialization and the set-level
        ''' InitVars(True).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDashboardLayoutID = MyBase.Columns("DashboardLayoutID")
            Me.columnUser_ID = MyBase.Columns("User_ID")
            Me.columnDisplayDashboard = MyBase.Columns("DisplayDashboard")
            Me.columnIsEndOfDay = MyBase.Columns("IsEndOfDay")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes the ItemArray positions in
            ' AddDashboardLayoutRow and the index 0 that AddDashboardLayoutItemRow reads from a
            ' parent row.
            Me.columnDashboardLayoutID = New Global.System.Data.DataColumn("DashboardLayoutID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDashboardLayoutID)
            ' User_ID is a Long, unlike Owner_ID in HomePageLayout, which is an Integer.
            Me.columnUser_ID = New Global.System.Data.DataColumn("User_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_ID)
            ' DisplayDashboard gets no AllowDBNull line below, so it keeps the default True and
            ' may hold DBNull.
            Me.columnDisplayDashboard = New Global.System.Data.DataColumn("DisplayDashboard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayDashboard)
            Me.columnIsEndOfDay = New Global.System.Data.DataColumn("IsEndOfDay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEndOfDay)
            ' isPrimaryKey True makes DashboardLayoutID the table's PrimaryKey.
            ' FindByDashboardLayoutID depends on it, because Rows.Find throws
            ' MissingPrimaryKeyException on a table with no primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDashboardLayoutID}, true))
            ' AutoIncrement uses ADO.NET's default seed 0 and step 1, and the number is taken when
            ' NewRow runs. Example: the first added row gets 0. If a second row is created with
            ' NewDashboardLayoutRow and never added, the next added row gets 2.
            Me.columnDashboardLayoutID.AutoIncrement = true
            ' Making the column the primary key already makes it non-null and unique. These two
            ' lines state the same on the column itself.
            Me.columnDashboardLayoutID.AllowDBNull = false
            Me.columnDashboardLayoutID.Unique = true
            ' User_ID and IsEndOfDay must hold values before Rows.Add. DisplayDashboard is the
            ' only optional column.
            Me.columnUser_ID.AllowDBNull = false
            Me.columnIsEndOfDay.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's columns. It is not in Rows until one of the Add
        ''' methods is called, but it has already taken an AutoIncrement number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDashboardLayoutRow() As DashboardLayoutRow
            Return CType(Me.NewRow,DashboardLayoutRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this for each row it creates, so every row of this table is a
        ''' DashboardLayoutRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DashboardLayoutRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type to use for the arrays of rows it creates for this table,
        ''' so those arrays can be cast to DashboardLayoutRow().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DashboardLayoutRow)
        End Function
        
        ''' <summary>
        ''' Runs the base first, which raises the untyped RowChanged event, then raises the typed
        ''' event only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' DashboardLayoutRowChangedEvent is the hidden delegate field that Visual Basic
            ' declares for the event. It is Nothing with no handler attached, which skips building
            ' the event argument.
            If (Not (Me.DashboardLayoutRowChangedEvent) Is Nothing) Then
                RaiseEvent DashboardLayoutRowChanged(Me, New DashboardLayoutRowChangeEvent(CType(e.Row,DashboardLayoutRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowChanging: the untyped event first, then the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DashboardLayoutRowChangingEvent) Is Nothing) Then
                RaiseEvent DashboardLayoutRowChanging(Me, New DashboardLayoutRowChangeEvent(CType(e.Row,DashboardLayoutRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleted. The row passed to handlers is already in Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DashboardLayoutRowDeletedEvent) Is Nothing) Then
                RaiseEvent DashboardLayoutRowDeleted(Me, New DashboardLayoutRowChangeEvent(CType(e.Row,DashboardLayoutRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleting. The row can still be read here, because it is not yet
        ''' Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Because of the cascade rule, deleting a layout also raises the item table's deleting
            ' and deleted events, once for each of its items.
            If (Not (Me.DashboardLayoutRowDeletingEvent) Is Nothing) Then
                RaiseEvent DashboardLayoutRowDeleting(Me, New DashboardLayoutRowChangeEvent(CType(e.Row,DashboardLayoutRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the layout out of the table at once. Through the cascade, its items are marked
        ''' Deleted and stay in that state, because accept does not cascade to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDashboardLayoutRow(ByVal row As DashboardLayoutRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for this table. It returns a type made of an optional inline schema
        ''' followed by one diffgram element, and registers the set's schema in xs unless an
        ''' identical one is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsGidgetLayout is built just to read its namespace and its schema.
            Dim ds As dsGidgetLayout = New dsGidgetLayout()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Zero or more elements from the XML Schema namespace, which is the inline schema. In
            ' System.Xml.Schema, Decimal.MaxValue stands for maxOccurs "unbounded". Lax means the
            ' content is validated only where a declaration is found.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one element from the diffgram namespace, which carries the rows together
            ' with their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed namespace and tableTypeName attributes tie this type to this set's
            ' namespace and to the DashboardLayoutDataTable class.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DashboardLayoutDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence, with the schema wildcard first and the diffgram wildcard second,
            ' becomes the content of the returned type.
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Registers the set's schema only if no byte-identical schema is already present under
            ' its namespace. The comparison works as in GetTypedDataSetSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This set's schema is written once, and every schema registered under its
                    ' namespace is compared against that copy.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of exactly the same byte length go on to the byte
                        ' comparison.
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
            ' Reached when xs had no schema under this namespace or none compared equal. The set's
            ' schema is then registered, and the same type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GidgetDataTable
        Inherits Global.System.Data.TypedTableBase(Of GidgetRow)
        
        ''' <summary>
        ''' Gidget table. GidgetID is the auto-numbered, read-only primary key that both item tables
        ''' refer to without a constraint. ModuleMask, Assembly and Type reject DBNull.
        ''' </summary>
        Private columnGidgetID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ModuleMask holds a Long and must be set before the row is added.
        ''' </summary>
        Private columnModuleMask As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Backs the row property _Assembly. It is required and limited to 100 characters.
        ''' </summary>
        Private columnAssembly As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Type is a required string, limited to 100 characters.
        ''' </summary>
        Private columnType As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ToolTip is optional and starts as DBNull on a new row.
        ''' </summary>
        Private columnToolTip As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' HelpHeader starts as an empty string, through its DefaultValue.
        ''' </summary>
        Private columnHelpHeader As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' HelpBody also starts as an empty string.
        ''' </summary>
        Private columnHelpBody As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty standalone table named Gidget, with its seven columns, key and defaults.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This is the name that InitVars and both Gidget relations look for.
            Me.TableName = "Gidget"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copying constructor used while reading XML. The source table must belong to a DataSet,
        ''' since its settings are compared with that set's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table settings only; the columns arrive later through Merge, and InitVars
            ' must then bind them.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, two separate CultureInfo
            ' objects for the same culture count as equal, so nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base restores the structure and rows, and InitVars
        ''' binds the seven column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' GidgetIDColumn is the parent column of both Gidget relations that
        ''' dsGidgetLayout.InitClass builds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GidgetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGidgetID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the bound ModuleMask column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModuleMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleMask
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column named Assembly, which the row exposes as _Assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AssemblyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssembly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToolTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToolTip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HelpHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHelpHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HelpBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHelpBody
            End Get
        End Property
        
        ''' <summary>
        ''' Counts Deleted rows too until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GidgetRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row here a GidgetRow.
                ' Deleted rows are included and cannot be read.
                Return CType(Me.Rows(index),GidgetRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised with a typed GidgetRow after the untyped RowChanging event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GidgetRowChanging As GidgetRowChangeEventHandler
        
        ''' <summary>
        ''' Raised with a typed GidgetRow after the untyped RowChanged event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GidgetRowChanged As GidgetRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a Gidget row is marked Deleted. No item rows are deleted along with it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GidgetRowDeleting As GidgetRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a Gidget row is marked Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GidgetRowDeleted As GidgetRowChangeEventHandler
        
        ''' <summary>
        ''' row must come from NewGidgetRow of this table. ModuleMask, Assembly and Type must be set
        ''' first, or Rows.Add throws NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGidgetRow(ByVal row As GidgetRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' A Nothing argument keeps the column's current value: ToolTip stays DBNull, and
        ''' HelpHeader and HelpBody keep "". A Nothing Assembly or Type stays DBNull, so the add
        ''' fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGidgetRow(ByVal ModuleMask As Long, ByVal _Assembly As String, ByVal Type As String, ByVal ToolTip As String, ByVal HelpHeader As String, ByVal HelpBody As String) As GidgetRow
            ' NewRow assigns the next GidgetID even though the column is ReadOnly, since the row
            ' is not yet in the table.
            Dim rowGidgetRow As GidgetRow = CType(Me.NewRow,GidgetRow)
            ' The order must match InitClass: ID, ModuleMask, Assembly, Type, ToolTip, HelpHeader,
            ' HelpBody.
            Dim columnValuesArray() As Object = New Object() {Nothing, ModuleMask, _Assembly, Type, ToolTip, HelpHeader, HelpBody}
            rowGidgetRow.ItemArray = columnValuesArray
            ' ModuleMask is a Long argument and can never be DBNull. Only a Nothing _Assembly or
            ' Type makes Rows.Add throw NoNullAllowedException.
            Me.Rows.Add(rowGidgetRow)
            Return rowGidgetRow
        End Function
        
        ''' <summary>
        ''' Looks a Gidget up by its primary key, returning Nothing when no row has that GidgetID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByGidgetID(ByVal GidgetID As Long) As GidgetRow
            ' The one-element array matches the single-column primary key.
            Return CType(Me.Rows.Find(New Object() {GidgetID}),GidgetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is made through CreateInstance, so the cast to GidgetDataTable holds.
            ' InitVars re-binds the seven column fields to the copy.
            Dim cln As GidgetDataTable = CType(MyBase.Clone,GidgetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns a typed Gidget table, so Clone and Copy produce GidgetDataTable.
            Return New GidgetDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds all seven column fields by name, leaving Nothing for any column that is absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGidgetID = MyBase.Columns("GidgetID")
            Me.columnModuleMask = MyBase.Columns("ModuleMask")
            Me.columnAssembly = MyBase.Columns("Assembly")
            Me.columnType = MyBase.Columns("Type")
            Me.columnToolTip = MyBase.Columns("ToolTip")
            Me.columnHelpHeader = MyBase.Columns("HelpHeader")
            Me.columnHelpBody = MyBase.Columns("HelpBody")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' GidgetID is the first column added, which is why the item tables read index 0 of a
            ' Gidget row as its ID.
            Me.columnGidgetID = New Global.System.Data.DataColumn("GidgetID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGidgetID)
            ' ModuleMask is a Long column; no range or bit check is applied to its value.
            Me.columnModuleMask = New Global.System.Data.DataColumn("ModuleMask", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleMask)
            Me.columnAssembly = New Global.System.Data.DataColumn("Assembly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record the names Assembly is given in code: the column
            ' property AssemblyColumn, the field columnAssembly and the row property _Assembly.
            Me.columnAssembly.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "AssemblyColumn")
            Me.columnAssembly.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAssembly")
            Me.columnAssembly.ExtendedProperties.Add("Generator_UserColumnName", "Assembly")
            MyBase.Columns.Add(Me.columnAssembly)
            ' Type is a String column, exposed by the row's Type property.
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            ' ToolTip is a String column with no default, so new rows hold DBNull in it.
            Me.columnToolTip = New Global.System.Data.DataColumn("ToolTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToolTip)
            ' HelpHeader is a String column; its default is set at the end of InitClass.
            Me.columnHelpHeader = New Global.System.Data.DataColumn("HelpHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHelpHeader)
            Me.columnHelpBody = New Global.System.Data.DataColumn("HelpBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHelpBody)
            ' The key on GidgetID makes FindByGidgetID work and makes the table's PrimaryKey this
            ' one column.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGidgetID}, true))
            ' Numbering starts at 0 and steps by 1. For example, three rows created and added in
            ' turn get GidgetIDs 0, 1 and 2.
            Me.columnGidgetID.AutoIncrement = true
            Me.columnGidgetID.AllowDBNull = false
            ' ReadOnly blocks any change to GidgetID once the row is in the table: the GidgetID
            ' property setter then throws ReadOnlyException. The ID columns of the other tables
            ' are not read-only.
            Me.columnGidgetID.ReadOnly = true
            ' Unique repeats what the primary key already enforces.
            Me.columnGidgetID.Unique = true
            ' ModuleMask must be supplied before the row is added.
            Me.columnModuleMask.AllowDBNull = false
            Me.columnAssembly.AllowDBNull = false
            ' Assigning an Assembly or Type longer than 100 characters throws ArgumentException.
            ' Both columns must also hold a value before the row is added.
            Me.columnAssembly.MaxLength = 100
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 100
            ' New Gidget rows start with an empty string in HelpHeader and HelpBody, not DBNull.
            ' ToolTip has no default and starts as DBNull.
            Me.columnHelpHeader.DefaultValue = CType("",String)
            Me.columnHelpBody.DefaultValue = CType("",String)
        End Sub
        
        ''' <summary>
        ''' Creates a detached Gidget row with a fresh GidgetID, HelpHeader and HelpBody set to "",
        ''' and the other columns DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGidgetRow() As GidgetRow
            Return CType(Me.NewRow,GidgetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a GidgetRow, which caches a typed reference to this
            ' table.
            Return New GidgetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base allocate GidgetRow arrays for this table.
            Return GetType(GidgetRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then the typed GidgetRowChanged event if anyone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GidgetRowChangedEvent) Is Nothing) Then
                RaiseEvent GidgetRowChanged(Me, New GidgetRowChangeEvent(CType(e.Row,GidgetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then GidgetRowChanging.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GidgetRowChangingEvent) Is Nothing) Then
                RaiseEvent GidgetRowChanging(Me, New GidgetRowChangeEvent(CType(e.Row,GidgetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then GidgetRowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GidgetRowDeletedEvent) Is Nothing) Then
                RaiseEvent GidgetRowDeleted(Me, New GidgetRowChangeEvent(CType(e.Row,GidgetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then GidgetRowDeleting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GidgetRowDeletingEvent) Is Nothing) Then
                RaiseEvent GidgetRowDeleting(Me, New GidgetRowChangeEvent(CType(e.Row,GidgetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The Gidget relations carry no constraint, so removing a Gidget row raises no cascade
        ''' events in either item table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGidgetRow(ByVal row As GidgetRow)
            ' No foreign key hangs off a Gidget row, so items that use its GidgetID stay in place
            ' after it is removed.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the Gidget table. It builds the same type shape as the other table
        ''' providers and differs only in its tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsGidgetLayout is built here only for its namespace and schema.
            Dim ds As dsGidgetLayout = New dsGidgetLayout()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits zero or more elements of the XML Schema namespace.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one diffgram element.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' This fixed namespace value is read from a new dsGidgetLayout, so it follows
            ' InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName names this typed table class.
            attribute2.FixedValue = "GidgetDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as GetTypedDataSetSchema: an identical registered schema means
            ' xs is left unchanged.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once before the loop, then compared against each registered schema.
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
            ' Added only when no registered schema under this namespace compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class HomePageLayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of HomePageLayoutRow)
        
        ''' <summary>
        ''' HomePageLayout table. HomePageLayout_ID is the auto-numbered primary key and the parent
        ''' key for HomePageLayoutItem. Owner_ID and IsEndOfDay reject DBNull.
        ''' </summary>
        Private columnHomePageLayout_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Owner_ID holds an Integer, unlike User_ID in DashboardLayout, which is a Long.
        ''' </summary>
        Private columnOwner_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsEndOfDay holds a Boolean and is required.
        ''' </summary>
        Private columnIsEndOfDay As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty standalone table named HomePageLayout, with three columns and its key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This is the name that InitVars and the HomePageLayout relation look for.
            Me.TableName = "HomePageLayout"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copying constructor used while reading XML. The source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Deserialization constructor. InitVars binds the three column fields to the restored
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' HomePageLayout_IDColumn is the parent column of the home page foreign key and relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HomePageLayout_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePageLayout_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Owner_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwner_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsEndOfDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEndOfDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As HomePageLayoutRow
            Get
                ' The cast holds because every row of this table is a HomePageLayoutRow.
                Return CType(Me.Rows(index),HomePageLayoutRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the untyped RowChanging event, with the row cast to HomePageLayoutRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HomePageLayoutRowChanging As HomePageLayoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HomePageLayoutRowChanged As HomePageLayoutRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before the row is marked Deleted. The cascade then raises the item table's
        ''' deleting events too.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HomePageLayoutRowDeleting As HomePageLayoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HomePageLayoutRowDeleted As HomePageLayoutRowChangeEventHandler
        
        ''' <summary>
        ''' row must come from NewHomePageLayoutRow of this table, and Owner_ID and IsEndOfDay need
        ''' values before the add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddHomePageLayoutRow(ByVal row As HomePageLayoutRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Both arguments are value types, so the two columns always get a value and the add does
        ''' not fail on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddHomePageLayoutRow(ByVal Owner_ID As Integer, ByVal IsEndOfDay As Boolean) As HomePageLayoutRow
            ' NewRow takes the next HomePageLayout_ID as it builds the row.
            Dim rowHomePageLayoutRow As HomePageLayoutRow = CType(Me.NewRow,HomePageLayoutRow)
            ' The ID slot is Nothing so the AutoIncrement value from NewRow is kept.
            Dim columnValuesArray() As Object = New Object() {Nothing, Owner_ID, IsEndOfDay}
            rowHomePageLayoutRow.ItemArray = columnValuesArray
            ' Worked case: Owner_ID 12 with IsEndOfDay False adds a layout whose HomePageLayout_ID
            ' is the number NewRow took.
            Me.Rows.Add(rowHomePageLayoutRow)
            Return rowHomePageLayoutRow
        End Function
        
        ''' <summary>
        ''' Looks a home page layout up by key, returning Nothing when there is no match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByHomePageLayout_ID(ByVal HomePageLayout_ID As Long) As HomePageLayoutRow
            Return CType(Me.Rows.Find(New Object() {HomePageLayout_ID}),HomePageLayoutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is made through CreateInstance, so the cast holds, and InitVars binds its
            ' columns.
            Dim cln As HomePageLayoutDataTable = CType(MyBase.Clone,HomePageLayoutDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes Clone and Copy produce a HomePageLayoutDataTable.
            Return New HomePageLayoutDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds the three column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHomePageLayout_ID = MyBase.Columns("HomePageLayout_ID")
            Me.columnOwner_ID = MyBase.Columns("Owner_ID")
            Me.columnIsEndOfDay = MyBase.Columns("IsEndOfDay")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' HomePageLayout_ID is the first column added, which is why the item table reads index
            ' 0 of a layout row as its ID.
            Me.columnHomePageLayout_ID = New Global.System.Data.DataColumn("HomePageLayout_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePageLayout_ID)
            ' Owner_ID holds an Integer. AddHomePageLayoutRow and the Owner_ID row property use
            ' Integer as well.
            Me.columnOwner_ID = New Global.System.Data.DataColumn("Owner_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwner_ID)
            ' IsEndOfDay is a Boolean column and rejects DBNull.
            Me.columnIsEndOfDay = New Global.System.Data.DataColumn("IsEndOfDay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEndOfDay)
            ' The key on HomePageLayout_ID is what FindByHomePageLayout_ID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHomePageLayout_ID}, true))
            ' AutoIncrement starts at 0 and steps by 1. Rows created by NewHomePageLayoutRow and
            ' never added still use up a number.
            Me.columnHomePageLayout_ID.AutoIncrement = true
            Me.columnHomePageLayout_ID.AllowDBNull = false
            ' Unique repeats what the primary key enforces.
            Me.columnHomePageLayout_ID.Unique = true
            ' Owner_ID and IsEndOfDay must both hold values before a row is added.
            Me.columnOwner_ID.AllowDBNull = false
            Me.columnIsEndOfDay.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Creates a detached layout row with a fresh ID, and Owner_ID and IsEndOfDay still DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewHomePageLayoutRow() As HomePageLayoutRow
            Return CType(Me.NewRow,HomePageLayoutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a HomePageLayoutRow.
            Return New HomePageLayoutRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HomePageLayoutRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then the typed HomePageLayoutRowChanged event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HomePageLayoutRowChangedEvent) Is Nothing) Then
                RaiseEvent HomePageLayoutRowChanged(Me, New HomePageLayoutRowChangeEvent(CType(e.Row,HomePageLayoutRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then HomePageLayoutRowChanging.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HomePageLayoutRowChangingEvent) Is Nothing) Then
                RaiseEvent HomePageLayoutRowChanging(Me, New HomePageLayoutRowChangeEvent(CType(e.Row,HomePageLayoutRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then HomePageLayoutRowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HomePageLayoutRowDeletedEvent) Is Nothing) Then
                RaiseEvent HomePageLayoutRowDeleted(Me, New HomePageLayoutRowChangeEvent(CType(e.Row,HomePageLayoutRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then HomePageLayoutRowDeleting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HomePageLayoutRowDeletingEvent) Is Nothing) Then
                RaiseEvent HomePageLayoutRowDeleting(Me, New HomePageLayoutRowChangeEvent(CType(e.Row,HomePageLayoutRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveHomePageLayoutRow(ByVal row As HomePageLayoutRow)
            ' The row is deleted and accepted at once. Its items are deleted by the cascade rule
            ' and stay in Deleted state until they are accepted themselves.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the HomePageLayout table. Only its tableTypeName differs from the
        ''' other table providers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsGidgetLayout is built here only for its namespace and schema.
            Dim ds As dsGidgetLayout = New dsGidgetLayout()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HomePageLayoutDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as the other schema providers in this set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This set's schema is written once, for comparison against each candidate.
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
            ' Registers the set's schema when no equal schema is already in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DashboardLayoutItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of DashboardLayoutItemRow)
        
        ''' <summary>
        ''' DashboardLayoutItem table: one placed Gidget in a dashboard layout. Every column except
        ''' the ID must be set before the row is added, since all of them reject DBNull.
        ''' </summary>
        Private columnDashboardLayoutItemID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DashboardLayoutID is the child column of the cascading foreign key to DashboardLayout.
        ''' </summary>
        Private columnDashboardLayoutID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Width holds a Double and is required.
        ''' </summary>
        Private columnWidth As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Height holds a Double and is required.
        ''' </summary>
        Private columnHeight As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index holds an Integer and is required. Nothing here keeps it unique within a layout.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' GidgetID holds a Long that refers to a Gidget row without any constraint.
        ''' </summary>
        Private columnGidgetID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Settings is a required string with no practical length limit.
        ''' </summary>
        Private columnSettings As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty standalone DashboardLayoutItem table, with seven columns and its key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DashboardLayoutItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copying constructor used while reading XML. The source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Deserialization constructor. InitVars binds the seven column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties let dsGidgetLayout.InitClass build the foreign key and both
        ''' relations on this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DashboardLayoutItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDashboardLayoutItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DashboardLayoutIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDashboardLayoutID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GidgetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGidgetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SettingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DashboardLayoutItemRow
            Get
                ' The cast holds because every row of this table is a DashboardLayoutItemRow.
                Return CType(Me.Rows(index),DashboardLayoutItemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the untyped RowChanging event, with the typed item row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DashboardLayoutItemRowChanging As DashboardLayoutItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DashboardLayoutItemRowChanged As DashboardLayoutItemRowChangeEventHandler
        
        ''' <summary>
        ''' Raised for direct deletes and for deletes cascaded from a layout.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DashboardLayoutItemRowDeleting As DashboardLayoutItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DashboardLayoutItemRowDeleted As DashboardLayoutItemRowChangeEventHandler
        
        ''' <summary>
        ''' row must come from NewDashboardLayoutItemRow. All six non-key columns must be set, and
        ''' while constraints are enforced, DashboardLayoutID must match an existing layout.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDashboardLayoutItemRow(ByVal row As DashboardLayoutItemRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Both parents must be passed for the add to succeed. The layout must also be in this set
        ''' while constraints are enforced, or InvalidConstraintException is thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDashboardLayoutItemRow(ByVal parentDashboardLayoutRowByDashboardLayout_DashboardLayoutItem As DashboardLayoutRow, ByVal Width As Double, ByVal Height As Double, ByVal Index As Integer, ByVal parentGidgetRowByGidget_DashboardLayoutItem As GidgetRow, ByVal Settings As String) As DashboardLayoutItemRow
            ' NewRow takes the next DashboardLayoutItemID as it builds the row.
            Dim rowDashboardLayoutItemRow As DashboardLayoutItemRow = CType(Me.NewRow,DashboardLayoutItemRow)
            ' The array must follow the column order of InitClass: ID, DashboardLayoutID, Width,
            ' Height, Index, GidgetID, Settings. A Nothing entry in an ItemArray leaves the
            ' column's current value, so the first slot keeps the ID that AutoIncrement assigned
            ' in NewRow.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Width, Height, Index, Nothing, Settings}
            If (Not (parentDashboardLayoutRowByDashboardLayout_DashboardLayoutItem) Is Nothing) Then
                ' Index 0 of the parent row is its DashboardLayoutID, because that is the first
                ' column the layout table adds in InitClass. Reordering the parent's columns would
                ' copy a different value here. If the parent is Nothing, DashboardLayoutID stays
                ' DBNull, and because the column rejects DBNull, Rows.Add below throws
                ' NoNullAllowedException.
                columnValuesArray(1) = parentDashboardLayoutRowByDashboardLayout_DashboardLayoutItem(0)
            End If
            If (Not (parentGidgetRowByGidget_DashboardLayoutItem) Is Nothing) Then
                ' Index 0 of a Gidget row is GidgetID, the first column of that table. If the
                ' Gidget row is Nothing, GidgetID stays DBNull and the add fails the same way. No
                ' constraint checks that the Gidget row belongs to this set.
                columnValuesArray(5) = parentGidgetRowByGidget_DashboardLayoutItem(0)
            End If
            ' Width and Height are Doubles, Index an Integer and Settings a String, as their
            ' columns are. A Nothing Settings keeps DBNull, and the add then fails.
            rowDashboardLayoutItemRow.ItemArray = columnValuesArray
            ' Worked case: a layout with ID 3 and a Gidget with ID 7 give an item with
            ' DashboardLayoutID 3 and GidgetID 7. Rows.Add then checks that layout 3 exists in
            ' this set.
            Me.Rows.Add(rowDashboardLayoutItemRow)
            Return rowDashboardLayoutItemRow
        End Function
        
        ''' <summary>
        ''' Looks an item up by its own key, returning Nothing when there is no match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDashboardLayoutItemID(ByVal DashboardLayoutItemID As Long) As DashboardLayoutItemRow
            Return CType(Me.Rows.Find(New Object() {DashboardLayoutItemID}),DashboardLayoutItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is made through CreateInstance, so the cast holds, and InitVars binds its
            ' columns.
            Dim cln As DashboardLayoutItemDataTable = CType(MyBase.Clone,DashboardLayoutItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes Clone and Copy produce a DashboardLayoutItemDataTable.
            Return New DashboardLayoutItemDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds the seven column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDashboardLayoutItemID = MyBase.Columns("DashboardLayoutItemID")
            Me.columnDashboardLayoutID = MyBase.Columns("DashboardLayoutID")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnIndex = MyBase.Columns("Index")
            Me.columnGidgetID = MyBase.Columns("GidgetID")
            Me.columnSettings = MyBase.Columns("Settings")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The item's own ID is the first column, at ItemArray index 0.
            Me.columnDashboardLayoutItemID = New Global.System.Data.DataColumn("DashboardLayoutItemID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDashboardLayoutItemID)
            ' DashboardLayoutID is the second column, at ItemArray index 1, where
            ' AddDashboardLayoutItemRow writes the parent's key.
            Me.columnDashboardLayoutID = New Global.System.Data.DataColumn("DashboardLayoutID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDashboardLayoutID)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            ' Index is the fifth column, at ItemArray index 4.
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' GidgetID is the sixth column, at ItemArray index 5, where the Gidget row's ID is
            ' written.
            Me.columnGidgetID = New Global.System.Data.DataColumn("GidgetID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGidgetID)
            Me.columnSettings = New Global.System.Data.DataColumn("Settings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettings)
            ' The key on DashboardLayoutItemID is what FindByDashboardLayoutItemID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDashboardLayoutItemID}, true))
            ' AutoIncrement starts at 0 and steps by 1, and the number is taken at NewRow.
            Me.columnDashboardLayoutItemID.AutoIncrement = true
            Me.columnDashboardLayoutItemID.AllowDBNull = false
            Me.columnDashboardLayoutItemID.Unique = true
            ' Every non-key column is required as well, so an item cannot be added with any field
            ' missing.
            Me.columnDashboardLayoutID.AllowDBNull = false
            Me.columnWidth.AllowDBNull = false
            Me.columnHeight.AllowDBNull = false
            Me.columnIndex.AllowDBNull = false
            Me.columnGidgetID.AllowDBNull = false
            Me.columnSettings.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so Settings has no practical length limit. It still
            ' rejects DBNull, so every item needs a Settings string, which may be empty, before it
            ' is added.
            Me.columnSettings.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Creates a detached item with a fresh ID and every other column DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDashboardLayoutItemRow() As DashboardLayoutItemRow
            Return CType(Me.NewRow,DashboardLayoutItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a DashboardLayoutItemRow.
            Return New DashboardLayoutItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DashboardLayoutItemRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then DashboardLayoutItemRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DashboardLayoutItemRowChangedEvent) Is Nothing) Then
                RaiseEvent DashboardLayoutItemRowChanged(Me, New DashboardLayoutItemRowChangeEvent(CType(e.Row,DashboardLayoutItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then DashboardLayoutItemRowChanging.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DashboardLayoutItemRowChangingEvent) Is Nothing) Then
                RaiseEvent DashboardLayoutItemRowChanging(Me, New DashboardLayoutItemRowChangeEvent(CType(e.Row,DashboardLayoutItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then DashboardLayoutItemRowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DashboardLayoutItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent DashboardLayoutItemRowDeleted(Me, New DashboardLayoutItemRowChangeEvent(CType(e.Row,DashboardLayoutItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This is also raised for each item when its layout is deleted, through the cascade
            ' rule.
            MyBase.OnRowDeleting(e)
            If (Not (Me.DashboardLayoutItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent DashboardLayoutItemRowDeleting(Me, New DashboardLayoutItemRowChangeEvent(CType(e.Row,DashboardLayoutItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a single item. The layout and the Gidget it refers to are left as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDashboardLayoutItemRow(ByVal row As DashboardLayoutItemRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the DashboardLayoutItem table, differing from the others only in its
        ''' tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsGidgetLayout is built here only for its namespace and schema.
            Dim ds As dsGidgetLayout = New dsGidgetLayout()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DashboardLayoutItemDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as the other schema providers in this set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This set's schema is written once for the comparison loop.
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
            ' Registers the set's schema when none already in xs compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class HomePageLayoutItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of HomePageLayoutItemRow)
        
        ''' <summary>
        ''' HomePageLayoutItem table: one placed Gidget in a home page layout, located by
        ''' ColumnNumber and Sequence. All columns reject DBNull.
        ''' </summary>
        Private columnHomePageLayoutItem_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' HomePageLayout_ID is the child column of the cascading foreign key to HomePageLayout.
        ''' </summary>
        Private columnHomePageLayout_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ColumnNumber holds a Byte and is required.
        ''' </summary>
        Private columnColumnNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sequence holds a Byte and is required. Nothing keeps it unique within a column.
        ''' </summary>
        Private columnSequence As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' GidgetID holds a Long that refers to a Gidget row without a constraint.
        ''' </summary>
        Private columnGidgetID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Settings is a required string with no practical length limit.
        ''' </summary>
        Private columnSettings As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty standalone HomePageLayoutItem table, with six columns and its key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HomePageLayoutItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copying constructor used while reading XML. The source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Deserialization constructor. InitVars binds the six column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties let dsGidgetLayout.InitClass build the foreign key and the Gidget
        ''' relation on this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HomePageLayoutItem_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePageLayoutItem_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HomePageLayout_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePageLayout_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColumnNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GidgetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGidgetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SettingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As HomePageLayoutItemRow
            Get
                ' The cast holds because every row of this table is a HomePageLayoutItemRow.
                Return CType(Me.Rows(index),HomePageLayoutItemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the untyped RowChanging event, with the typed item row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HomePageLayoutItemRowChanging As HomePageLayoutItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HomePageLayoutItemRowChanged As HomePageLayoutItemRowChangeEventHandler
        
        ''' <summary>
        ''' Raised for direct deletes and for deletes cascaded from a home page layout.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HomePageLayoutItemRowDeleting As HomePageLayoutItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HomePageLayoutItemRowDeleted As HomePageLayoutItemRowChangeEventHandler
        
        ''' <summary>
        ''' row must come from NewHomePageLayoutItemRow. All five non-key columns must be set, and
        ''' its HomePageLayout_ID must exist while constraints are enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddHomePageLayoutItemRow(ByVal row As HomePageLayoutItemRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Both parents must be passed for the add to succeed. The home page layout must also be in
        ''' this set while constraints are enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddHomePageLayoutItemRow(ByVal parentHomePageLayoutRowByHomePageLayout_HomePageLayoutItem As HomePageLayoutRow, ByVal ColumnNumber As Byte, ByVal Sequence As Byte, ByVal parentGidgetRowByGidget_HomePageLayoutItem As GidgetRow, ByVal Settings As String) As HomePageLayoutItemRow
            ' NewRow takes the next HomePageLayoutItem_ID as it builds the row.
            Dim rowHomePageLayoutItemRow As HomePageLayoutItemRow = CType(Me.NewRow,HomePageLayoutItemRow)
            ' The order must match InitClass: ID, HomePageLayout_ID, ColumnNumber, Sequence,
            ' GidgetID, Settings. The ID slot is Nothing so the AutoIncrement value from NewRow is
            ' kept.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ColumnNumber, Sequence, Nothing, Settings}
            If (Not (parentHomePageLayoutRowByHomePageLayout_HomePageLayoutItem) Is Nothing) Then
                ' Index 0 of the parent row is HomePageLayout_ID, the first column of that table.
                ' A parent of Nothing leaves the column DBNull, and Rows.Add below then throws
                ' NoNullAllowedException.
                columnValuesArray(1) = parentHomePageLayoutRowByHomePageLayout_HomePageLayoutItem(0)
            End If
            ' GidgetID, at index 4, is taken from index 0 of the Gidget row. A Nothing Gidget row
            ' leaves it DBNull, and the add then fails.
            If (Not (parentGidgetRowByGidget_HomePageLayoutItem) Is Nothing) Then
                columnValuesArray(4) = parentGidgetRowByGidget_HomePageLayoutItem(0)
            End If
            rowHomePageLayoutItemRow.ItemArray = columnValuesArray
            ' Worked case: layout 1, ColumnNumber 2, Sequence 0 and a Gidget with ID 7 add an item
            ' placed in column 2 at sequence 0 of layout 1.
            Me.Rows.Add(rowHomePageLayoutItemRow)
            Return rowHomePageLayoutItemRow
        End Function
        
        ''' <summary>
        ''' Looks an item up by its own key, returning Nothing when there is no match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByHomePageLayoutItem_ID(ByVal HomePageLayoutItem_ID As Long) As HomePageLayoutItemRow
            Return CType(Me.Rows.Find(New Object() {HomePageLayoutItem_ID}),HomePageLayoutItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is made through CreateInstance, so the cast holds, and InitVars binds its
            ' columns.
            Dim cln As HomePageLayoutItemDataTable = CType(MyBase.Clone,HomePageLayoutItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes Clone and Copy produce a HomePageLayoutItemDataTable.
            Return New HomePageLayoutItemDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds the six column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHomePageLayoutItem_ID = MyBase.Columns("HomePageLayoutItem_ID")
            Me.columnHomePageLayout_ID = MyBase.Columns("HomePageLayout_ID")
            Me.columnColumnNumber = MyBase.Columns("ColumnNumber")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnGidgetID = MyBase.Columns("GidgetID")
            Me.columnSettings = MyBase.Columns("Settings")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The item's own ID is the first column, at ItemArray index 0.
            Me.columnHomePageLayoutItem_ID = New Global.System.Data.DataColumn("HomePageLayoutItem_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePageLayoutItem_ID)
            ' HomePageLayout_ID is the second column, at ItemArray index 1, where the parent's key
            ' is written.
            Me.columnHomePageLayout_ID = New Global.System.Data.DataColumn("HomePageLayout_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePageLayout_ID)
            ' ColumnNumber and Sequence are Byte columns, so each holds 0 to 255.
            ' AddHomePageLayoutItemRow takes Byte parameters to match.
            Me.columnColumnNumber = New Global.System.Data.DataColumn("ColumnNumber", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnNumber)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            ' GidgetID is the fifth column, at ItemArray index 4.
            Me.columnGidgetID = New Global.System.Data.DataColumn("GidgetID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGidgetID)
            Me.columnSettings = New Global.System.Data.DataColumn("Settings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettings)
            ' The key on HomePageLayoutItem_ID is what FindByHomePageLayoutItem_ID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHomePageLayoutItem_ID}, true))
            ' AutoIncrement starts at 0 and steps by 1, and the number is taken at NewRow.
            Me.columnHomePageLayoutItem_ID.AutoIncrement = true
            Me.columnHomePageLayoutItem_ID.AllowDBNull = false
            Me.columnHomePageLayoutItem_ID.Unique = true
            ' Every non-key column is required, so all of them need values before the add.
            Me.columnHomePageLayout_ID.AllowDBNull = false
            Me.columnColumnNumber.AllowDBNull = false
            Me.columnSequence.AllowDBNull = false
            Me.columnGidgetID.AllowDBNull = false
            Me.columnSettings.AllowDBNull = false
            ' Same as the dashboard items: no practical length limit, but DBNull is rejected
            ' before the row can be added.
            Me.columnSettings.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Creates a detached item with a fresh ID and every other column DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewHomePageLayoutItemRow() As HomePageLayoutItemRow
            Return CType(Me.NewRow,HomePageLayoutItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a HomePageLayoutItemRow.
            Return New HomePageLayoutItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HomePageLayoutItemRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then HomePageLayoutItemRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HomePageLayoutItemRowChangedEvent) Is Nothing) Then
                RaiseEvent HomePageLayoutItemRowChanged(Me, New HomePageLayoutItemRowChangeEvent(CType(e.Row,HomePageLayoutItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then HomePageLayoutItemRowChanging.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HomePageLayoutItemRowChangingEvent) Is Nothing) Then
                RaiseEvent HomePageLayoutItemRowChanging(Me, New HomePageLayoutItemRowChangeEvent(CType(e.Row,HomePageLayoutItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then HomePageLayoutItemRowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HomePageLayoutItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent HomePageLayoutItemRowDeleted(Me, New HomePageLayoutItemRowChangeEvent(CType(e.Row,HomePageLayoutItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base event first, then HomePageLayoutItemRowDeleting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HomePageLayoutItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent HomePageLayoutItemRowDeleting(Me, New HomePageLayoutItemRowChangeEvent(CType(e.Row,HomePageLayoutItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a single item. The layout and the Gidget it refers to are left as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveHomePageLayoutItemRow(ByVal row As HomePageLayoutItemRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the HomePageLayoutItem table, differing from the others only in its
        ''' tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsGidgetLayout is built here only for its namespace and schema.
            Dim ds As dsGidgetLayout = New dsGidgetLayout()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HomePageLayoutItemDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as the other schema providers in this set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This set's schema is written once for the comparison loop.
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
            ' Registers the set's schema when none already in xs compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GidgetRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed row of the Gidget table. Rows are created only through NewGidgetRow or
        ''' NewRowFromBuilder, so this cached cast to the table always succeeds.
        ''' </summary>
        Private tableGidget As GidgetDataTable
        
        ''' <summary>
        ''' Called only from GidgetDataTable.NewRowFromBuilder. Me.Table is already set by the base
        ''' constructor, so the cached cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGidget = CType(Me.Table,GidgetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GidgetID() As Long
            Get
                ' GidgetID is never DBNull on a row that exists, because NewRow filled it.
                Return CType(Me(Me.tableGidget.GidgetIDColumn),Long)
            End Get
            Set
                Me(Me.tableGidget.GidgetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModuleMask() As Long
            Get
                ' A new row holds DBNull here until ModuleMask is set, and this getter then throws
                ' InvalidCastException.
                Return CType(Me(Me.tableGidget.ModuleMaskColumn),Long)
            End Get
            Set
                Me(Me.tableGidget.ModuleMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Assembly() As String
            Get
                ' Backed by the column named Assembly. An assignment longer than 100 characters
                ' throws ArgumentException.
                Return CType(Me(Me.tableGidget.AssemblyColumn),String)
            End Get
            Set
                Me(Me.tableGidget.AssemblyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Type() As String
            Get
                ' Reading Type on a new row before it is set throws InvalidCastException, since
                ' DBNull cannot be cast to String.
                Return CType(Me(Me.tableGidget.TypeColumn),String)
            End Get
            Set
                ' Type must be at most 100 characters.
                Me(Me.tableGidget.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ToolTip() As String
            Get
                ' ToolTip may be DBNull. The InvalidCastException from that case is rethrown as
                ' StrongTypingException, so call IsToolTipNull first.
                Try 
                    Return CType(Me(Me.tableGidget.ToolTipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToolTip' in table 'Gidget' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a string sets ToolTip. SetToolTipNull is the way back to DBNull.
                Me(Me.tableGidget.ToolTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HelpHeader() As String
            Get
                ' DBNull is returned as an empty string, so a null header and an empty header read
                ' the same. IsHelpHeaderNull tells them apart.
                If Me.IsHelpHeaderNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableGidget.HelpHeaderColumn),String)
                End If
            End Get
            Set
                ' Assigning "" and calling SetHelpHeaderNull read back the same through the
                ' getter.
                Me(Me.tableGidget.HelpHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HelpBody() As String
            Get
                ' DBNull is returned as an empty string. IsHelpBodyNull tells a null body from an
                ' empty one.
                If Me.IsHelpBodyNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableGidget.HelpBodyColumn),String)
                End If
            End Get
            Set
                Me(Me.tableGidget.HelpBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToolTipNull() As Boolean
            ' True when the current value is DBNull, which is the starting state of a new row.
            Return Me.IsNull(Me.tableGidget.ToolTipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToolTipNull()
            ' After this call, the ToolTip getter throws StrongTypingException until a string is
            ' assigned again.
            Me(Me.tableGidget.ToolTipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHelpHeaderNull() As Boolean
            ' True only after SetHelpHeaderNull, or after a load that left the column DBNull,
            ' because new rows start with "".
            Return Me.IsNull(Me.tableGidget.HelpHeaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHelpHeaderNull()
            ' Stores DBNull, which the HelpHeader getter then reports as "".
            Me(Me.tableGidget.HelpHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHelpBodyNull() As Boolean
            ' True only when HelpBody holds DBNull, never for the "" a new row starts with.
            Return Me.IsNull(Me.tableGidget.HelpBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHelpBodyNull()
            ' The HelpBody getter then reports "" while IsHelpBodyNull reports True.
            Me(Me.tableGidget.HelpBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDashboardLayoutItemRows() As DashboardLayoutItemRow()
            ' When the relation is absent, a zero-length array is returned (upper bound -1), never
            ' Nothing. Otherwise the result holds the items with this GidgetID, which may be none.
            If (Me.Table.ChildRelations("Gidget_DashboardLayoutItem") Is Nothing) Then
                Return New DashboardLayoutItemRow(-1) {}
            Else
                ' The cast to the typed array holds because the child table's GetRowType makes the
                ' base allocate DashboardLayoutItemRow arrays.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Gidget_DashboardLayoutItem")),DashboardLayoutItemRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetHomePageLayoutItemRows() As HomePageLayoutItemRow()
            ' Returns a zero-length array, never Nothing, when the relation is absent.
            If (Me.Table.ChildRelations("Gidget_HomePageLayoutItem") Is Nothing) Then
                Return New HomePageLayoutItemRow(-1) {}
            Else
                ' Returns the home page items that hold this row's GidgetID, typed through the
                ' child table's GetRowType.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Gidget_HomePageLayoutItem")),HomePageLayoutItemRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DashboardLayoutRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed row of the DashboardLayout table.
        ''' </summary>
        Private tableDashboardLayout As DashboardLayoutDataTable
        
        ''' <summary>
        ''' Called only from DashboardLayoutDataTable.NewRowFromBuilder, so the cached cast
        ''' succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDashboardLayout = CType(Me.Table,DashboardLayoutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DashboardLayoutID() As Long
            Get
                ' Never DBNull after NewRow, since AutoIncrement filled it.
                Return CType(Me(Me.tableDashboardLayout.DashboardLayoutIDColumn),Long)
            End Get
            Set
                ' A new value reaches every item through the cascading update rule. For example,
                ' setting 8 on layout 4 makes all of layout 4's items read 8.
                Me(Me.tableDashboardLayout.DashboardLayoutIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User_ID() As Long
            Get
                ' On a new row, User_ID is DBNull until set, and this getter throws
                ' InvalidCastException.
                Return CType(Me(Me.tableDashboardLayout.User_IDColumn),Long)
            End Get
            Set
                ' Setting User_ID is the only way to give the row the value it needs before the
                ' add.
                Me(Me.tableDashboardLayout.User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayDashboard() As Boolean
            Get
                ' DisplayDashboard may be DBNull. The InvalidCastException is rethrown as
                ' StrongTypingException, so check IsDisplayDashboardNull first.
                Try 
                    Return CType(Me(Me.tableDashboardLayout.DisplayDashboardColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayDashboard' in table 'DashboardLayout' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Assigning a Boolean clears any DBNull. SetDisplayDashboardNull sets it back.
                Me(Me.tableDashboardLayout.DisplayDashboardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsEndOfDay() As Boolean
            Get
                ' The column rejects DBNull once the row is added. On a new row that was never
                ' set, this getter throws InvalidCastException.
                Return CType(Me(Me.tableDashboardLayout.IsEndOfDayColumn),Boolean)
            End Get
            Set
                Me(Me.tableDashboardLayout.IsEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayDashboardNull() As Boolean
            ' True when DisplayDashboard holds DBNull. A row added through the three-argument
            ' AddDashboardLayoutRow is never in this state.
            Return Me.IsNull(Me.tableDashboardLayout.DisplayDashboardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayDashboardNull()
            ' After this call, the DisplayDashboard getter throws StrongTypingException until a
            ' value is assigned.
            Me(Me.tableDashboardLayout.DisplayDashboardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDashboardLayoutItemRows() As DashboardLayoutItemRow()
            ' Returns a zero-length array, never Nothing, when the relation is absent. The result
            ' reflects items currently in the set.
            If (Me.Table.ChildRelations("DashboardLayout_DashboardLayoutItem") Is Nothing) Then
                Return New DashboardLayoutItemRow(-1) {}
            Else
                ' The cast holds because the item table allocates DashboardLayoutItemRow arrays.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DashboardLayout_DashboardLayoutItem")),DashboardLayoutItemRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class HomePageLayoutRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed row of the HomePageLayout table.
        ''' </summary>
        Private tableHomePageLayout As HomePageLayoutDataTable
        
        ''' <summary>
        ''' Called only from HomePageLayoutDataTable.NewRowFromBuilder, so the cached cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHomePageLayout = CType(Me.Table,HomePageLayoutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HomePageLayout_ID() As Long
            Get
                ' Never DBNull after NewRow, since AutoIncrement filled it.
                Return CType(Me(Me.tableHomePageLayout.HomePageLayout_IDColumn),Long)
            End Get
            Set
                ' A new value cascades to every item of this layout through the update rule.
                Me(Me.tableHomePageLayout.HomePageLayout_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Owner_ID() As Integer
            Get
                ' Reading Owner_ID on a new row before it is set throws InvalidCastException.
                Return CType(Me(Me.tableHomePageLayout.Owner_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableHomePageLayout.Owner_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsEndOfDay() As Boolean
            Get
                ' Reading IsEndOfDay on a new row before it is set throws InvalidCastException.
                Return CType(Me(Me.tableHomePageLayout.IsEndOfDayColumn),Boolean)
            End Get
            Set
                Me(Me.tableHomePageLayout.IsEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetHomePageLayoutItemRows() As HomePageLayoutItemRow()
            ' Returns a zero-length array, never Nothing, when the relation is absent.
            If (Me.Table.ChildRelations("HomePageLayout_HomePageLayoutItem") Is Nothing) Then
                Return New HomePageLayoutItemRow(-1) {}
            Else
                ' The cast holds because the item table allocates HomePageLayoutItemRow arrays.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("HomePageLayout_HomePageLayoutItem")),HomePageLayoutItemRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DashboardLayoutItemRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed row of the DashboardLayoutItem table.
        ''' </summary>
        Private tableDashboardLayoutItem As DashboardLayoutItemDataTable
        
        ''' <summary>
        ''' Called only from DashboardLayoutItemDataTable.NewRowFromBuilder, so the cached cast
        ''' succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDashboardLayoutItem = CType(Me.Table,DashboardLayoutItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DashboardLayoutItemID() As Long
            Get
                ' Never DBNull after NewRow, since AutoIncrement filled it.
                Return CType(Me(Me.tableDashboardLayoutItem.DashboardLayoutItemIDColumn),Long)
            End Get
            Set
                Me(Me.tableDashboardLayoutItem.DashboardLayoutItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DashboardLayoutID() As Long
            Get
                Return CType(Me(Me.tableDashboardLayoutItem.DashboardLayoutIDColumn),Long)
            End Get
            Set
                ' While constraints are enforced, an ID with no matching layout row throws
                ' InvalidConstraintException when the row is in the table.
                Me(Me.tableDashboardLayoutItem.DashboardLayoutIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Width() As Double
            Get
                Return CType(Me(Me.tableDashboardLayoutItem.WidthColumn),Double)
            End Get
            Set
                ' Nothing here checks the range or sign of Width and Height.
                Me(Me.tableDashboardLayoutItem.WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Height() As Double
            Get
                Return CType(Me(Me.tableDashboardLayoutItem.HeightColumn),Double)
            End Get
            Set
                Me(Me.tableDashboardLayoutItem.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Integer
            Get
                ' Reading Index on a new row before it is set throws InvalidCastException.
                Return CType(Me(Me.tableDashboardLayoutItem.IndexColumn),Integer)
            End Get
            Set
                ' Any Integer is accepted. No check keeps indexes within a layout distinct or
                ' contiguous.
                Me(Me.tableDashboardLayoutItem.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GidgetID() As Long
            Get
                Return CType(Me(Me.tableDashboardLayoutItem.GidgetIDColumn),Long)
            End Get
            Set
                ' No constraint checks this value against the Gidget table, so any Long is
                ' accepted.
                Me(Me.tableDashboardLayoutItem.GidgetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Settings() As String
            Get
                ' Settings may be an empty string but never DBNull once the row is in the table.
                Return CType(Me(Me.tableDashboardLayoutItem.SettingsColumn),String)
            End Get
            Set
                Me(Me.tableDashboardLayoutItem.SettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DashboardLayoutRow() As DashboardLayoutRow
            Get
                ' Returns Nothing when no layout row has this DashboardLayoutID. The relation must
                ' exist in the table's ParentRelations.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DashboardLayout_DashboardLayoutItem")),DashboardLayoutRow)
            End Get
            Set
                ' Copies the parent's DashboardLayoutID into this row. Assigning Nothing clears
                ' the ID to DBNull, which this column rejects.
                Me.SetParentRow(value, Me.Table.ParentRelations("DashboardLayout_DashboardLayoutItem"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GidgetRow() As GidgetRow
            Get
                ' Can return Nothing even with constraints enforced, because this relation has no
                ' foreign key behind it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Gidget_DashboardLayoutItem")),GidgetRow)
            End Get
            Set
                ' Copies the Gidget row's GidgetID into this item, with no constraint check.
                Me.SetParentRow(value, Me.Table.ParentRelations("Gidget_DashboardLayoutItem"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class HomePageLayoutItemRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed row of the HomePageLayoutItem table.
        ''' </summary>
        Private tableHomePageLayoutItem As HomePageLayoutItemDataTable
        
        ''' <summary>
        ''' Called only from HomePageLayoutItemDataTable.NewRowFromBuilder, so the cached cast
        ''' succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHomePageLayoutItem = CType(Me.Table,HomePageLayoutItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HomePageLayoutItem_ID() As Long
            Get
                ' Never DBNull after NewRow, since AutoIncrement filled it.
                Return CType(Me(Me.tableHomePageLayoutItem.HomePageLayoutItem_IDColumn),Long)
            End Get
            Set
                Me(Me.tableHomePageLayoutItem.HomePageLayoutItem_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HomePageLayout_ID() As Long
            Get
                Return CType(Me(Me.tableHomePageLayoutItem.HomePageLayout_IDColumn),Long)
            End Get
            Set
                ' While constraints are enforced, an ID with no matching home page layout throws
                ' InvalidConstraintException when the row is in the table.
                Me(Me.tableHomePageLayoutItem.HomePageLayout_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ColumnNumber() As Byte
            Get
                Return CType(Me(Me.tableHomePageLayoutItem.ColumnNumberColumn),Byte)
            End Get
            Set
                ' A Byte value, so 0 to 255.
                Me(Me.tableHomePageLayoutItem.ColumnNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sequence() As Byte
            Get
                ' Reading Sequence on a new row before it is set throws InvalidCastException.
                Return CType(Me(Me.tableHomePageLayoutItem.SequenceColumn),Byte)
            End Get
            Set
                ' A Byte value, so 0 to 255. No check keeps sequences within a column distinct.
                Me(Me.tableHomePageLayoutItem.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GidgetID() As Long
            Get
                Return CType(Me(Me.tableHomePageLayoutItem.GidgetIDColumn),Long)
            End Get
            Set
                ' No constraint checks this value against the Gidget table.
                Me(Me.tableHomePageLayoutItem.GidgetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Settings() As String
            Get
                ' Settings may be empty but not DBNull once the row is in the table.
                Return CType(Me(Me.tableHomePageLayoutItem.SettingsColumn),String)
            End Get
            Set
                Me(Me.tableHomePageLayoutItem.SettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HomePageLayoutRow() As HomePageLayoutRow
            Get
                ' Returns Nothing when no home page layout has this ID.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("HomePageLayout_HomePageLayoutItem")),HomePageLayoutRow)
            End Get
            Set
                ' Copies the layout's HomePageLayout_ID into this item. Assigning Nothing clears
                ' it to DBNull, which the column rejects.
                Me.SetParentRow(value, Me.Table.ParentRelations("HomePageLayout_HomePageLayoutItem"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GidgetRow() As GidgetRow
            Get
                ' Can return Nothing even with constraints enforced, because this relation has no
                ' foreign key.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Gidget_HomePageLayoutItem")),GidgetRow)
            End Get
            Set
                ' Copies the Gidget row's GidgetID into this item, with no constraint check.
                Me.SetParentRow(value, Me.Table.ParentRelations("Gidget_HomePageLayoutItem"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class HomePageLayoutRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the typed row and the action passed to the typed table events. In the Deleted
        ''' event the row is already Deleted, so reading its current fields throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Private eventRow As HomePageLayoutRow
        
        ''' <summary>
        ''' The DataRowAction that the table passed along, such as Add, Change, Delete, Commit or
        ''' Rollback.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the HomePageLayoutDataTable event methods from the base event's row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As HomePageLayoutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As HomePageLayoutRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Handlers can test Action to tell, for example, a Commit from a Change on the
                ' same row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GidgetRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the typed row and action. In the Deleted event the row's current fields can no
        ''' longer be read.
        ''' </summary>
        Private eventRow As GidgetRow
        
        ''' <summary>
        ''' Copied from the base DataRowChangeEventArgs.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the GidgetDataTable event methods with the row already cast to GidgetRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GidgetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GidgetRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DashboardLayoutRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the typed row and action. In the Deleted event the row's current fields can no
        ''' longer be read.
        ''' </summary>
        Private eventRow As DashboardLayoutRow
        
        ''' <summary>
        ''' Copied from the base DataRowChangeEventArgs.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the DashboardLayoutDataTable event methods with the row cast to
        ''' DashboardLayoutRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DashboardLayoutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DashboardLayoutRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DashboardLayoutItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the typed row and action, including deletions caused by the layout cascade.
        ''' </summary>
        Private eventRow As DashboardLayoutItemRow
        
        ''' <summary>
        ''' Copied from the base DataRowChangeEventArgs.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the DashboardLayoutItemDataTable event methods with the row cast to
        ''' DashboardLayoutItemRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DashboardLayoutItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DashboardLayoutItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class HomePageLayoutItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the typed row and action, including deletions caused by the home page layout
        ''' cascade.
        ''' </summary>
        Private eventRow As HomePageLayoutItemRow
        
        ''' <summary>
        ''' Copied from the base DataRowChangeEventArgs.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the HomePageLayoutItemDataTable event methods with the row cast to
        ''' HomePageLayoutItemRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As HomePageLayoutItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As HomePageLayoutItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
