' Holds two in-memory tables with typed columns, typed rows, key lookups and row events, built on
' System.Data: WebsiteContent, keyed by SeminarId, and EventTypeDefaults, keyed by EventTypeId.
' The outer DataSet builds both tables in InitClass and caches them in fields. InitVars binds
' those fields again after a table is removed, after Clone, and after the tables are rebuilt from
' a stream. Each table class creates its columns and key in its own InitClass and caches the
' column objects, and the row classes read through them on every property get and set.
' Serialization restores the schema first, wraps the raw tables in the typed classes and merges
' the columns in before it binds the cached fields again, so that order must be kept.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsEventTrainingDisplay"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsEventTrainingDisplay
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the WebsiteContent table in MyBase.Tables. InitClass sets it for a fresh
    ''' instance, and InitVars reads it again after deserialization, cloning or a table removal. It
    ''' is Nothing whenever the collection holds no table of that name.
    ''' </summary>
    Private tableWebsiteContent As WebsiteContentDataTable
    
    ''' <summary>
    ''' Cached reference to EventTypeDefaults, kept under the same rule as the WebsiteContent field.
    ''' The typed properties return these fields directly rather than looking the table up in
    ''' MyBase.Tables, which is why InitVars has to run after any change that swaps the tables.
    ''' </summary>
    Private tableEventTypeDefaults As EventTypeDefaultsDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass assigns IncludeSchema again, and Clone copies it explicitly onto
    ''' the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty instance with its schema. BeginInit and EndInit bracket InitClass so that
    ''' the two tables are added during an initialization phase. The same handler is then hooked to
    ''' both Tables and Relations so that removing any table or relation runs InitVars. The handlers
    ''' are attached after InitClass, so the initial Tables.Add calls do not pass through
    ''' SchemaChanged.
    ''' </summary>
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
    
    ''' <summary>
    ''' Deserialization constructor. The base call passes False, so the base does not construct the
    ''' schema and this constructor decides how to restore it. A binary payload already carries
    ''' typed tables, while any other payload carries schema text under the "XmlSchema" key followed
    ''' by row data that GetSerializationData loads last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' Passing False skips the per-table InitVars calls, because each typed table restored
            ' from the binary form has already called InitVars in its own serialization
            ' constructor. Only the two dataset-level fields are read again here.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Early return: the binary path never reads the "XmlSchema" entry, never calls
            ' GetSerializationData, and never runs the merge logic below.
            Return
        End If
        ' The schema arrives as a single string in the serialization info. Both branches below
        ' parse it from this one value, using a StringReader wrapped in an XmlTextReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema is read into a throwaway plain DataSet first. That lets
        ' each known table be replaced by its typed class before any columns exist, so the Merge
        ' below fills typed tables rather than plain ones.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each table is wrapped only if the parsed schema has a table by that name. A schema
            ' without "WebsiteContent" leaves no such table in the set, and InitVars later leaves
            ' the cached field as Nothing.
            If (Not (ds.Tables("WebsiteContent")) Is Nothing) Then
                ' The Friend table constructor copies the name, locale, case rule, namespace,
                ' prefix and minimum capacity, but it adds no columns. The columns arrive through
                ' the Merge call below.
                MyBase.Tables.Add(New WebsiteContentDataTable(ds.Tables("WebsiteContent")))
            End If
            If (Not (ds.Tables("EventTypeDefaults")) Is Nothing) Then
                MyBase.Tables.Add(New EventTypeDefaultsDataTable(ds.Tables("EventTypeDefaults")))
            End If
            ' The dataset-level settings are copied one by one from the parsed schema, so this
            ' instance takes the sender's name, prefix, namespace, locale, case sensitivity and
            ' constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies into the typed
            ' tables added above the columns and constraints that exist only in the plain DataSet.
            ' Until this call those typed tables have no columns at all.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge because each table's InitVars looks its columns up by name. Before
            ' the merge every lookup would return Nothing and the row properties would have no
            ' columns to read through.
            Me.InitVars
        Else
            ' ExcludeSchema mode reads the schema straight onto this instance and does not go
            ' through the wrap-and-merge step.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only now, after one of the two branches has put in place the tables
        ' and columns the data needs.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, as in the public constructor, so none of the setup above
        ' triggers SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the WebsiteContent table through the cached field. Browsable False hides it
    ''' from property grids, and Content visibility lets designer serialization work on the table's
    ''' contents instead of the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WebsiteContent() As WebsiteContentDataTable
        Get
            Return Me.tableWebsiteContent
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the EventTypeDefaults table through its cached field. It returns Nothing if
    ''' that table was removed and InitVars has run since.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventTypeDefaults() As EventTypeDefaultsDataTable
        Get
            Return Me.tableEventTypeDefaults
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so that the mode lives in this class's own field. When reading a stream, the
    ''' constructor and ReadXmlSerializable decide their path with DetermineSchemaSerializationMode
    ''' on the incoming data, not with this value.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base property only to mark it Hidden for designer serialization. It returns the
    ''' same MyBase.Tables collection, so a removal made through it still raises the
    ''' CollectionChanged event hooked in the constructors.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadows Relations for the same Hidden marking. InitClass adds no relations, so this
    ''' collection starts empty and the two tables are not linked.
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
    ''' Override through which the base DataSet can ask for the typed schema to be built on an
    ''' instance. It repeats the constructor's BeginInit, InitClass, EndInit sequence but does not
    ''' attach the CollectionChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies structure, not data. The base clone creates a new instance of this class and copies
    ''' the tables into it, so cln.InitVars must bind the cached table and column fields before the
    ''' clone is used. SchemaSerializationMode is copied explicitly afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base DataSet clone instantiates the runtime type of the
        ' instance being cloned, which here is this class.
        Dim cln As dsEventTrainingDisplay = CType(MyBase.Clone,dsEventTrainingDisplay)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from writing out the Tables collection.
    ''' The tables come from InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False for Relations as well; there are no relations to write in any case.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this instance from an XmlReader during XML serialization. In IncludeSchema mode it
    ''' clears everything, reads schema and rows into a plain DataSet, wraps the known tables in
    ''' typed classes and merges the content in, as the serialization constructor does. Otherwise it
    ''' reads into the typed schema already on this instance and binds the fields again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the tables that InitClass built. Without it, adding typed tables with
            ' the same names below would raise a duplicate-name error in the tables collection.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the constructor, this reads the schema and the rows together from one reader,
            ' so the Merge below brings the rows in along with the columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("WebsiteContent")) Is Nothing) Then
                MyBase.Tables.Add(New WebsiteContentDataTable(ds.Tables("WebsiteContent")))
            End If
            If (Not (ds.Tables("EventTypeDefaults")) Is Nothing) Then
                MyBase.Tables.Add(New EventTypeDefaultsDataTable(ds.Tables("EventTypeDefaults")))
            End If
            ' The settings are copied before Merge, as in the serialization constructor, so the
            ' merged data lands under the incoming name, locale and case rule.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the table and column fields again, which is only possible once Merge has given
            ' the typed tables their columns.
            Me.InitVars
        Else
            ' In ExcludeSchema mode the stream carries no schema, so its rows are read into the
            ' tables already defined on this instance.
            Me.ReadXml(reader)
            ' Even though the tables were not replaced, InitVars binds the cached fields again so
            ' they match whatever the read left in the collections.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces an XmlSchema object for this instance by writing the schema to a memory stream and
    ''' parsing it back. Both schema-provider methods call it on a new instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream has to be rewound, because after the write its position sits at the end and
        ' the reader would find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Parameterless form, used after Clone, Merge, ReadXml and table removal. It always binds each
    ''' present table's column fields as well as the table fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up each table by name and casts it to its typed class. A missing table leaves its
    ''' field Nothing and skips its column binding. With initTable False only the two dataset-level
    ''' fields are set, which suits tables whose columns are already bound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If a table named "WebsiteContent" exists but is a plain DataTable rather than
        ' WebsiteContentDataTable, this CType raises InvalidCastException.
        Me.tableWebsiteContent = CType(MyBase.Tables("WebsiteContent"),WebsiteContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWebsiteContent) Is Nothing) Then
                Me.tableWebsiteContent.InitVars
            End If
        End If
        ' Same lookup and cast for "EventTypeDefaults", done independently, so either table can be
        ' absent while the other is bound.
        Me.tableEventTypeDefaults = CType(MyBase.Tables("EventTypeDefaults"),EventTypeDefaultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventTypeDefaults) Is Nothing) Then
                Me.tableEventTypeDefaults.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the schema of a fresh instance: the dataset name, prefix and namespace, constraint
    ''' enforcement, the serialization mode, and the two tables in that order. The order sets their
    ''' index positions in MyBase.Tables, WebsiteContent at 0 and EventTypeDefaults at 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsEventTrainingDisplay"
        Me.Prefix = ""
        ' Both schema-provider methods read this namespace from a new instance, and it becomes the
        ' target namespace of the schema that GetSchemaSerializable writes.
        Me.Namespace = "http://www.pelrirel.com/dsEventTrainingDisplay.xsd"
        ' With EnforceConstraints True, the primary keys on SeminarId and EventTypeId reject a
        ' duplicate or null key as soon as a row is added or its key is changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's constructor runs its own InitClass, so the columns and key exist before the
        ' table joins the set.
        Me.tableWebsiteContent = New WebsiteContentDataTable()
        MyBase.Tables.Add(Me.tableWebsiteContent)
        Me.tableEventTypeDefaults = New EventTypeDefaultsDataTable()
        MyBase.Tables.Add(Me.tableEventTypeDefaults)
    End Sub
    
    ''' <summary>
    ''' Designer convention of ShouldSerialize plus the property name: returning False stops code
    ''' serialization of the WebsiteContent property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWebsiteContent() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same convention for EventTypeDefaults: the property is not written out by designer
    ''' serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEventTypeDefaults() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles changes to both Tables and Relations, but acts only on removals, which can leave a
    ''' cached field pointing at a table no longer in the set. Additions do not refresh the fields,
    ''' so code that adds a replacement table has to call InitVars itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Example: removing WebsiteContent from Tables makes InitVars find no table by that
            ' name, so the WebsiteContent property returns Nothing from then on.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute, which XmlSerializer calls
    ''' to describe this type. It returns a complex type made of a sequence holding one any element
    ''' in the dataset namespace. It also adds the full dataset schema to xs, unless a
    ''' byte-identical schema for that namespace is already present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance supplies the namespace and the schema text, so each call runs InitClass
        ' once more.
        Dim ds As dsEventTrainingDisplay = New dsEventTrainingDisplay()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The set may already hold schemas for this target namespace, for example from an earlier
        ' call. Comparing the serialized bytes keeps the same schema from being added a second
        ' time.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' dsSchema is written once into s1, and each candidate from the set is written
                ' into s2 in turn for comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write keeps the bytes of a longer earlier
                    ' candidate from trailing behind the current one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates of a different length are passed over without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' ReadByte advances both streams in step. Example: with both streams 10
                        ' bytes long and the first difference at index 4, the loop stops at
                        ' Position 5, which is not 10, so the candidate is passed over. When every
                        ' byte matches, Position reaches 10 and the candidate counts as a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            ' On a match the type is returned without adding dsSchema, so the set
                            ' keeps a single copy.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the set held no schema for this namespace or none matched byte for byte.
        ' The set then gains dsSchema.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Delegate type for the four WebsiteContent row events. Its argument carries the typed row and
    ''' the DataRowAction taken from the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WebsiteContentRowChangeEventHandler(ByVal sender As Object, ByVal e As WebsiteContentRowChangeEvent)
    
    ''' <summary>
    ''' Delegate type for the four EventTypeDefaults row events, with the same row-and-action
    ''' argument shape.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EventTypeDefaultsRowChangeEventHandler(ByVal sender As Object, ByVal e As EventTypeDefaultsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class WebsiteContentDataTable
        Inherits Global.System.Data.TypedTableBase(Of WebsiteContentRow)
        
        ''' <summary>
        ''' Fifteen column objects are cached in these fields, by InitClass for a new table or by
        ''' InitVars for a table built from a schema. The row properties read through them, so they
        ''' must be bound before any row value is read or written.
        ''' </summary>
        Private columnEventTypeId As Global.System.Data.DataColumn
        
        Private columnEventBranding As Global.System.Data.DataColumn
        
        Private columnEventSpecialHeaderLink As Global.System.Data.DataColumn
        
        Private columnEventNotes As Global.System.Data.DataColumn
        
        Private columnEventRegistrationUrl As Global.System.Data.DataColumn
        
        Private columnEventAgenda As Global.System.Data.DataColumn
        
        Private columnEventPageHeaderText As Global.System.Data.DataColumn
        
        Private columnEventPageText As Global.System.Data.DataColumn
        
        Private columnEventHeaderImageUrl As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsLive is a String column, not Boolean, so whatever text is stored comes back unchanged
        ''' and any flag meaning is up to the caller.
        ''' </summary>
        Private columnIsLive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SeminarId is this table's primary key and the value FindBySeminarId looks up.
        ''' </summary>
        Private columnSeminarId As Global.System.Data.DataColumn
        
        Private columnHotelAccomodations As Global.System.Data.DataColumn
        
        Private columnHotelTransportation As Global.System.Data.DataColumn
        
        Private columnCancellationPolicy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' GlobalRegionId is the only non-String column here: it is Short, with a default of 0.
        ''' </summary>
        Private columnGlobalRegionId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table with its schema. The name is set first, then BeginInit and
        ''' EndInit bracket InitClass, which adds the columns, key and column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WebsiteContent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table parsed from schema text. It copies only table-level settings and adds no
        ''' columns, so the owning dataset must Merge columns in and call InitVars before the table
        ''' is used. CaseSensitive, Locale and Namespace are set only when they differ from
        ''' table.DataSet's; otherwise they follow the owning dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is dereferenced here, so the source table must belong to a DataSet.
            ' Both callers take it from ds.Tables.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name through ToString. For example, "en-US" against "en-US"
            ' counts as equal and nothing is copied, while "fr-FR" against "en-US" copies the
            ' table's own locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores the columns and rows from the stream,
        ''' then InitVars binds the column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the following column accessors return the cached fields. Callers can use them
        ''' for column-based row access without repeating column names as strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventBrandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventBranding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventSpecialHeaderLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventSpecialHeaderLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventRegistrationUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventRegistrationUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventAgendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventAgenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventPageHeaderTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventPageHeaderText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventPageTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventPageText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventHeaderImageUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventHeaderImageUrl
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String IsLive column. Filters on it compare text, not booleans.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsLiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLive
            End Get
        End Property
        
        ''' <summary>
        ''' The column that Constraint1 makes the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeminarIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HotelAccomodationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHotelAccomodations
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HotelTransportationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHotelTransportation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CancellationPolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancellationPolicy
            End Get
        End Property
        
        ''' <summary>
        ''' The one Short column; filter expressions on it compare numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GlobalRegionIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalRegionId
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which includes rows marked Deleted until their changes are accepted.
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
        ''' Zero-based index into Rows. An index at or beyond Count makes Rows raise
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder creates every row as
        ''' a WebsiteContentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WebsiteContentRow
            Get
                Return CType(Me.Rows(index),WebsiteContentRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events are raised by the OnRow overrides below, each after the base handler has
        ''' run and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WebsiteContentRowChanging As WebsiteContentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WebsiteContentRowChanged As WebsiteContentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WebsiteContentRowDeleting As WebsiteContentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WebsiteContentRowDeleted As WebsiteContentRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an already-built row, which must have been created by this table, for example
        ''' through NewWebsiteContentRow. The null and key rules are checked at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddWebsiteContentRow(ByVal row As WebsiteContentRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from positional values in the column order that InitClass creates.
        ''' Example: a call whose SeminarId argument is "S-10" and GlobalRegionId is 2 stores "S-10"
        ''' at index 10 and 2 at index 14. A second call with "S-10" is rejected by the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddWebsiteContentRow( _
                    ByVal EventTypeId As String,  _
                    ByVal EventBranding As String,  _
                    ByVal EventSpecialHeaderLink As String,  _
                    ByVal EventNotes As String,  _
                    ByVal EventRegistrationUrl As String,  _
                    ByVal EventAgenda As String,  _
                    ByVal EventPageHeaderText As String,  _
                    ByVal EventPageText As String,  _
                    ByVal EventHeaderImageUrl As String,  _
                    ByVal IsLive As String,  _
                    ByVal SeminarId As String,  _
                    ByVal HotelAccomodations As String,  _
                    ByVal HotelTransportation As String,  _
                    ByVal CancellationPolicy As String,  _
                    ByVal GlobalRegionId As Short) As WebsiteContentRow
            Dim rowWebsiteContentRow As WebsiteContentRow = CType(Me.NewRow,WebsiteContentRow)
            ' Array positions map to columns: 0 EventTypeId, 9 IsLive, 10 SeminarId, 13
            ' CancellationPolicy, 14 GlobalRegionId. Reordering the columns in InitClass without
            ' changing this array would put values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {EventTypeId, EventBranding, EventSpecialHeaderLink, EventNotes, EventRegistrationUrl, EventAgenda, EventPageHeaderText, EventPageText, EventHeaderImageUrl, IsLive, SeminarId, HotelAccomodations, HotelTransportation, CancellationPolicy, GlobalRegionId}
            ' The row is still detached while ItemArray is assigned, so the key and non-null
            ' checks run only at the Rows.Add call below.
            rowWebsiteContentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWebsiteContentRow)
            Return rowWebsiteContentRow
        End Function
        
        ''' <summary>
        ''' Relies on the primary key that Constraint1 sets on SeminarId, and returns Nothing when
        ''' no row has that value. Matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySeminarId(ByVal SeminarId As String) As WebsiteContentRow
            Return CType(Me.Rows.Find(New Object() {SeminarId}),WebsiteContentRow)
        End Function
        
        ''' <summary>
        ''' Copies structure only. The base clone creates the copy through CreateInstance, so the
        ''' cast succeeds, and InitVars binds the copy's cached fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WebsiteContentDataTable = CType(MyBase.Clone,WebsiteContentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed instance that the base Clone and Copy use. A plain DataTable here
        ''' would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WebsiteContentDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by name. A column absent from the table leaves its field Nothing
        ''' without raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventTypeId = MyBase.Columns("EventTypeId")
            Me.columnEventBranding = MyBase.Columns("EventBranding")
            Me.columnEventSpecialHeaderLink = MyBase.Columns("EventSpecialHeaderLink")
            Me.columnEventNotes = MyBase.Columns("EventNotes")
            Me.columnEventRegistrationUrl = MyBase.Columns("EventRegistrationUrl")
            Me.columnEventAgenda = MyBase.Columns("EventAgenda")
            Me.columnEventPageHeaderText = MyBase.Columns("EventPageHeaderText")
            Me.columnEventPageText = MyBase.Columns("EventPageText")
            Me.columnEventHeaderImageUrl = MyBase.Columns("EventHeaderImageUrl")
            Me.columnIsLive = MyBase.Columns("IsLive")
            Me.columnSeminarId = MyBase.Columns("SeminarId")
            Me.columnHotelAccomodations = MyBase.Columns("HotelAccomodations")
            Me.columnHotelTransportation = MyBase.Columns("HotelTransportation")
            Me.columnCancellationPolicy = MyBase.Columns("CancellationPolicy")
            Me.columnGlobalRegionId = MyBase.Columns("GlobalRegionId")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the fixed order that AddWebsiteContentRow's value array follows,
        ''' then adds the primary key and the per-column rules. Every column maps to an XML element,
        ''' not an attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventTypeId = New Global.System.Data.DataColumn("EventTypeId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventTypeId)
            Me.columnEventBranding = New Global.System.Data.DataColumn("EventBranding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventBranding)
            Me.columnEventSpecialHeaderLink = New Global.System.Data.DataColumn("EventSpecialHeaderLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSpecialHeaderLink)
            Me.columnEventNotes = New Global.System.Data.DataColumn("EventNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNotes)
            Me.columnEventRegistrationUrl = New Global.System.Data.DataColumn("EventRegistrationUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventRegistrationUrl)
            Me.columnEventAgenda = New Global.System.Data.DataColumn("EventAgenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventAgenda)
            Me.columnEventPageHeaderText = New Global.System.Data.DataColumn("EventPageHeaderText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventPageHeaderText)
            Me.columnEventPageText = New Global.System.Data.DataColumn("EventPageText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventPageText)
            Me.columnEventHeaderImageUrl = New Global.System.Data.DataColumn("EventHeaderImageUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventHeaderImageUrl)
            Me.columnIsLive = New Global.System.Data.DataColumn("IsLive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLive)
            Me.columnSeminarId = New Global.System.Data.DataColumn("SeminarId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarId)
            Me.columnHotelAccomodations = New Global.System.Data.DataColumn("HotelAccomodations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHotelAccomodations)
            Me.columnHotelTransportation = New Global.System.Data.DataColumn("HotelTransportation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHotelTransportation)
            Me.columnCancellationPolicy = New Global.System.Data.DataColumn("CancellationPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancellationPolicy)
            ' The Short type limits stored values to -32768 through 32767, so a value such as
            ' 40000 cannot be stored.
            Me.columnGlobalRegionId = New Global.System.Data.DataColumn("GlobalRegionId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobalRegionId)
            ' The third argument True makes SeminarId the primary key, which Rows.Find in
            ' FindBySeminarId depends on. Constraint names need only be unique within a table, so
            ' EventTypeDefaults can reuse "Constraint1".
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSeminarId}, true))
            ' EventTypeId must be non-null although it is not part of the key, so a row without it
            ' cannot be added.
            Me.columnEventTypeId.AllowDBNull = false
            Me.columnSeminarId.AllowDBNull = false
            Me.columnSeminarId.Unique = true
            ' The default applies to rows created by NewWebsiteContentRow. For example, setting
            ' only EventTypeId and SeminarId on such a row leaves GlobalRegionId at 0.
            ' AddWebsiteContentRow always passes a Short, so there the caller's value wins.
            Me.columnGlobalRegionId.DefaultValue = CType(0,Short)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with defaults applied. EventTypeId and SeminarId must be set
        ''' before the row is passed to AddWebsiteContentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewWebsiteContentRow() As WebsiteContentRow
            Return CType(Me.NewRow,WebsiteContentRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it creates a row, so every row in this table is a
        ''' WebsiteContentRow and the casts in Item and the events succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WebsiteContentRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports WebsiteContentRow as the row type to the base table, consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WebsiteContentRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first. WebsiteContentRowChangedEvent is the hidden delegate field
        ''' behind the VB event, and checking it skips creating the argument object when nothing
        ''' listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WebsiteContentRowChangedEvent) Is Nothing) Then
                RaiseEvent WebsiteContentRowChanged(Me, New WebsiteContentRowChangeEvent(CType(e.Row,WebsiteContentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed; the row passed on is the one being added or edited.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WebsiteContentRowChangingEvent) Is Nothing) Then
                RaiseEvent WebsiteContentRowChanging(Me, New WebsiteContentRowChangeEvent(CType(e.Row,WebsiteContentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in Deleted state, so handlers that read its current
        ''' values get an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WebsiteContentRowDeletedEvent) Is Nothing) Then
                RaiseEvent WebsiteContentRowDeleted(Me, New WebsiteContentRowChangeEvent(CType(e.Row,WebsiteContentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WebsiteContentRowDeletingEvent) Is Nothing) Then
                RaiseEvent WebsiteContentRowDeleting(Me, New WebsiteContentRowChangeEvent(CType(e.Row,WebsiteContentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so the removal is
        ''' not kept as a pending deletion in the row states.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveWebsiteContentRow(ByVal row As WebsiteContentRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. It describes a sequence of any elements in the XSD
        ''' namespace, occurring from zero to unbounded times for an inline schema, followed by one
        ''' required DiffGram element. Fixed attributes name the dataset namespace and the table
        ''' type, and the dataset schema is added to xs as in GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsEventTrainingDisplay = New dsEventTrainingDisplay()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the DiffGram element required, unlike the optional schema elements
            ' before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value comes from the new dataset's Namespace, as set in its InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed value names the typed table class, which lets a schema consumer tell this
            ' table type apart from EventTypeDefaultsDataTable.
            attribute2.FixedValue = "WebsiteContentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same duplicate check as in GetTypedDataSetSchema: the dataset schema is added
            ' only if no byte-identical schema for its namespace is already in xs.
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
                            
                            ' Both streams advance together. When all bytes are equal the loop
                            ' ends with Position equal to Length, which is treated as a match.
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
            ' Reached when nothing matched, so xs gains the dataset schema that describes this
            ' table's columns.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EventTypeDefaultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of EventTypeDefaultsRow)
        
        ''' <summary>
        ''' Eleven String column fields, bound by InitClass or InitVars and read by
        ''' EventTypeDefaultsRow on each property access.
        ''' </summary>
        Private columnEventTypeId As Global.System.Data.DataColumn
        
        Private columnEventTypeName As Global.System.Data.DataColumn
        
        Private columnEventAgenda As Global.System.Data.DataColumn
        
        Private columnEventPageHeaderText As Global.System.Data.DataColumn
        
        Private columnEventPageText As Global.System.Data.DataColumn
        
        Private columnEventHeaderImageUrl As Global.System.Data.DataColumn
        
        Private columnEventRegistrationUrl As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsShownOnWebsite is held as a String, so any text is stored and returned as is.
        ''' </summary>
        Private columnIsShownOnWebsite As Global.System.Data.DataColumn
        
        Private columnHotelAccomodations As Global.System.Data.DataColumn
        
        Private columnHotelTransportation As Global.System.Data.DataColumn
        
        Private columnCancellationPolicy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the empty EventTypeDefaults table. Its name is set before InitClass adds the
        ''' columns and key inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EventTypeDefaults"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a parsed table for the dataset's merge path. It copies table-level settings, and
        ''' only those that differ from the owning DataSet for case sensitivity, locale and
        ''' namespace. Columns come later through Merge, followed by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale names are compared as text, for example "en-US" against "en-US", and the
            ' table's locale is copied only when the names differ.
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
        ''' Restores the table from the stream through the base, then binds the eleven column fields
        ''' by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the key column, which FindByEventTypeId searches through the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventTypeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventAgendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventAgenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventPageHeaderTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventPageHeaderText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventPageTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventPageText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventHeaderImageUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventHeaderImageUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventRegistrationUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventRegistrationUrl
            End Get
        End Property
        
        ''' <summary>
        ''' The String flag column; comparisons against it are text comparisons.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsShownOnWebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShownOnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HotelAccomodationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHotelAccomodations
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HotelTransportationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHotelTransportation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CancellationPolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancellationPolicy
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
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
        ''' Index must be between 0 and Count minus 1, otherwise Rows raises
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EventTypeDefaultsRow
            Get
                Return CType(Me.Rows(index),EventTypeDefaultsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of these events fires from the matching OnRow override, after the base event and
        ''' only if a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventTypeDefaultsRowChanging As EventTypeDefaultsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventTypeDefaultsRowChanged As EventTypeDefaultsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventTypeDefaultsRowDeleting As EventTypeDefaultsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventTypeDefaultsRowDeleted As EventTypeDefaultsRowChangeEventHandler
        
        ''' <summary>
        ''' The row must belong to this table, and its EventTypeId must be non-null and not already
        ''' present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEventTypeDefaultsRow(ByVal row As EventTypeDefaultsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from eleven positional String values. Example: EventTypeId "W1"
        ''' lands at index 0 and IsShownOnWebsite at index 7. Calling again with "W1" is rejected by
        ''' the unique key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEventTypeDefaultsRow( _
                    ByVal EventTypeId As String,  _
                    ByVal EventTypeName As String,  _
                    ByVal EventAgenda As String,  _
                    ByVal EventPageHeaderText As String,  _
                    ByVal EventPageText As String,  _
                    ByVal EventHeaderImageUrl As String,  _
                    ByVal EventRegistrationUrl As String,  _
                    ByVal IsShownOnWebsite As String,  _
                    ByVal HotelAccomodations As String,  _
                    ByVal HotelTransportation As String,  _
                    ByVal CancellationPolicy As String) As EventTypeDefaultsRow
            Dim rowEventTypeDefaultsRow As EventTypeDefaultsRow = CType(Me.NewRow,EventTypeDefaultsRow)
            ' The order here must stay aligned with the column order in InitClass: 0 EventTypeId,
            ' 1 EventTypeName, 7 IsShownOnWebsite, 10 CancellationPolicy.
            Dim columnValuesArray() As Object = New Object() {EventTypeId, EventTypeName, EventAgenda, EventPageHeaderText, EventPageText, EventHeaderImageUrl, EventRegistrationUrl, IsShownOnWebsite, HotelAccomodations, HotelTransportation, CancellationPolicy}
            rowEventTypeDefaultsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEventTypeDefaultsRow)
            Return rowEventTypeDefaultsRow
        End Function
        
        ''' <summary>
        ''' Searches by the primary key set by Constraint1 and returns Nothing when no row has that
        ''' EventTypeId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEventTypeId(ByVal EventTypeId As String) As EventTypeDefaultsRow
            Return CType(Me.Rows.Find(New Object() {EventTypeId}),EventTypeDefaultsRow)
        End Function
        
        ''' <summary>
        ''' The base clone builds the copy through CreateInstance. InitVars then binds the copy's
        ''' column fields to its own columns, so it shares none with this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EventTypeDefaultsDataTable = CType(MyBase.Clone,EventTypeDefaultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps the base Clone and Copy producing EventTypeDefaultsDataTable instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EventTypeDefaultsDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the column fields from the current Columns collection. Any name that is not
        ''' present leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventTypeId = MyBase.Columns("EventTypeId")
            Me.columnEventTypeName = MyBase.Columns("EventTypeName")
            Me.columnEventAgenda = MyBase.Columns("EventAgenda")
            Me.columnEventPageHeaderText = MyBase.Columns("EventPageHeaderText")
            Me.columnEventPageText = MyBase.Columns("EventPageText")
            Me.columnEventHeaderImageUrl = MyBase.Columns("EventHeaderImageUrl")
            Me.columnEventRegistrationUrl = MyBase.Columns("EventRegistrationUrl")
            Me.columnIsShownOnWebsite = MyBase.Columns("IsShownOnWebsite")
            Me.columnHotelAccomodations = MyBase.Columns("HotelAccomodations")
            Me.columnHotelTransportation = MyBase.Columns("HotelTransportation")
            Me.columnCancellationPolicy = MyBase.Columns("CancellationPolicy")
        End Sub
        
        ''' <summary>
        ''' Adds eleven String element columns in the fixed order that AddEventTypeDefaultsRow
        ''' relies on, then makes EventTypeId the non-null primary key. No column here has a default
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventTypeId = New Global.System.Data.DataColumn("EventTypeId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventTypeId)
            Me.columnEventTypeName = New Global.System.Data.DataColumn("EventTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventTypeName)
            Me.columnEventAgenda = New Global.System.Data.DataColumn("EventAgenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventAgenda)
            Me.columnEventPageHeaderText = New Global.System.Data.DataColumn("EventPageHeaderText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventPageHeaderText)
            Me.columnEventPageText = New Global.System.Data.DataColumn("EventPageText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventPageText)
            Me.columnEventHeaderImageUrl = New Global.System.Data.DataColumn("EventHeaderImageUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventHeaderImageUrl)
            Me.columnEventRegistrationUrl = New Global.System.Data.DataColumn("EventRegistrationUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventRegistrationUrl)
            Me.columnIsShownOnWebsite = New Global.System.Data.DataColumn("IsShownOnWebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShownOnWebsite)
            Me.columnHotelAccomodations = New Global.System.Data.DataColumn("HotelAccomodations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHotelAccomodations)
            Me.columnHotelTransportation = New Global.System.Data.DataColumn("HotelTransportation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHotelTransportation)
            Me.columnCancellationPolicy = New Global.System.Data.DataColumn("CancellationPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancellationPolicy)
            ' The True argument makes this the primary key, which Rows.Find in FindByEventTypeId
            ' needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEventTypeId}, true))
            Me.columnEventTypeId.AllowDBNull = false
            Me.columnEventTypeId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose columns are all DBNull. EventTypeId must be set before the
        ''' row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEventTypeDefaultsRow() As EventTypeDefaultsRow
            Return CType(Me.NewRow,EventTypeDefaultsRow)
        End Function
        
        ''' <summary>
        ''' Guarantees that every row the base table creates is an EventTypeDefaultsRow, so the
        ''' typed casts in Item and the events hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EventTypeDefaultsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EventTypeDefaultsRow)
        End Function
        
        ''' <summary>
        ''' The base event runs first; the typed event follows only if a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EventTypeDefaultsRowChangedEvent) Is Nothing) Then
                RaiseEvent EventTypeDefaultsRowChanged(Me, New EventTypeDefaultsRowChangeEvent(CType(e.Row,EventTypeDefaultsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while a change is pending, before it is committed to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EventTypeDefaultsRowChangingEvent) Is Nothing) Then
                RaiseEvent EventTypeDefaultsRowChanging(Me, New EventTypeDefaultsRowChangeEvent(CType(e.Row,EventTypeDefaultsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already marked Deleted here, so its current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EventTypeDefaultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent EventTypeDefaultsRowDeleted(Me, New EventTypeDefaultsRowChangeEvent(CType(e.Row,EventTypeDefaultsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EventTypeDefaultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent EventTypeDefaultsRowDeleting(Me, New EventTypeDefaultsRowChangeEvent(CType(e.Row,EventTypeDefaultsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEventTypeDefaultsRow(ByVal row As EventTypeDefaultsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the EventTypeDefaults table type to XmlSerializer with the same structure as
        ''' GetTypedTableSchema above, differing only in the fixed tableTypeName value. It adds the
        ''' dataset schema to xs unless a byte-identical copy is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsEventTrainingDisplay = New dsEventTrainingDisplay()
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
            ' The fixed table type name that marks this table class in the schema.
            attribute2.FixedValue = "EventTypeDefaultsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Checked against every schema the set already holds for this namespace before adding
            ' one.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated so each candidate is compared on its own bytes.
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
            ' No identical schema was found, so the dataset schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WebsiteContentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, captured once at construction. Every property reads through its
        ''' cached column objects, which must be bound by InitClass or InitVars before a row is read
        ''' or written.
        ''' </summary>
        Private tableWebsiteContent As WebsiteContentDataTable
        
        ''' <summary>
        ''' Called through the table's NewRowFromBuilder. The builder ties the row to its table, so
        ''' Me.Table is already set when the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWebsiteContent = CType(Me.Table,WebsiteContentDataTable)
        End Sub
        
        ''' <summary>
        ''' No DBNull handling because the column disallows nulls. On a new row where EventTypeId
        ''' was never set, the value is still DBNull and the cast raises InvalidCastException
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventTypeId() As String
            Get
                Return CType(Me(Me.tableWebsiteContent.EventTypeIdColumn),String)
            End Get
            Set
                Me(Me.tableWebsiteContent.EventTypeIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull cell makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column. Calling IsEventBrandingNull first avoids the
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventBranding() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.EventBrandingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventBranding' in table 'WebsiteContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.EventBrandingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as EventBranding. The setter stores the string without checking its
        ''' form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventSpecialHeaderLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.EventSpecialHeaderLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventSpecialHeaderLink' in table 'WebsiteContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.EventSpecialHeaderLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null cell surfaces as StrongTypingException; SetEventNotesNull is how a value is
        ''' cleared back to null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.EventNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventNotes' in table 'WebsiteContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.EventNotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as plain text; the setter performs no URL check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventRegistrationUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.EventRegistrationUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventRegistrationUrl' in table 'WebsiteContent' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.EventRegistrationUrlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column. Reading it when it is null throws, so guard with
        ''' IsEventAgendaNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventAgenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.EventAgendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventAgenda' in table 'WebsiteContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.EventAgendaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other optional text columns, the getter only converts; it never substitutes an
        ''' empty string for null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventPageHeaderText() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.EventPageHeaderTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventPageHeaderText' in table 'WebsiteContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.EventPageHeaderTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventPageText() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.EventPageTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventPageText' in table 'WebsiteContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.EventPageTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventHeaderImageUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.EventHeaderImageUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventHeaderImageUrl' in table 'WebsiteContent' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.EventHeaderImageUrlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text as is, with no conversion to Boolean. A null cell raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsLive() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.IsLiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLive' in table 'WebsiteContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.IsLiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No DBNull handling, because the key column disallows nulls. Assigning a value that
        ''' another row in the table already holds is rejected by the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarId() As String
            Get
                Return CType(Me(Me.tableWebsiteContent.SeminarIdColumn),String)
            End Get
            Set
                Me(Me.tableWebsiteContent.SeminarIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional text column read through the same InvalidCastException-to-StrongTypingException
        ''' wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HotelAccomodations() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.HotelAccomodationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotelAccomodations' in table 'WebsiteContent' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.HotelAccomodationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HotelTransportation() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.HotelTransportationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotelTransportation' in table 'WebsiteContent' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.HotelTransportationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CancellationPolicy() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.CancellationPolicyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancellationPolicy' in table 'WebsiteContent' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.CancellationPolicyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GlobalRegionId is 0 by default but can be cleared with SetGlobalRegionIdNull. After
        ''' that, the cast of DBNull to Short fails and StrongTypingException is thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GlobalRegionId() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWebsiteContent.GlobalRegionIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GlobalRegionId' in table 'WebsiteContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebsiteContent.GlobalRegionIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True both for a cell never given a value and for one cleared with SetEventBrandingNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventBrandingNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.EventBrandingColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the column, after which the EventBranding getter throws until a string
        ''' is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventBrandingNull()
            Me(Me.tableWebsiteContent.EventBrandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventSpecialHeaderLinkNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.EventSpecialHeaderLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventSpecialHeaderLinkNull()
            Me(Me.tableWebsiteContent.EventSpecialHeaderLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventNotesNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.EventNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventNotesNull()
            Me(Me.tableWebsiteContent.EventNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventRegistrationUrlNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.EventRegistrationUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventRegistrationUrlNull()
            Me(Me.tableWebsiteContent.EventRegistrationUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventAgendaNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.EventAgendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventAgendaNull()
            Me(Me.tableWebsiteContent.EventAgendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventPageHeaderTextNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.EventPageHeaderTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventPageHeaderTextNull()
            Me(Me.tableWebsiteContent.EventPageHeaderTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventPageTextNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.EventPageTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventPageTextNull()
            Me(Me.tableWebsiteContent.EventPageTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventHeaderImageUrlNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.EventHeaderImageUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventHeaderImageUrlNull()
            Me(Me.tableWebsiteContent.EventHeaderImageUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The doubled "IsIs" comes from prefixing the column name IsLive with "Is"; it tests
        ''' whether IsLive is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsLiveNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.IsLiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsLiveNull()
            Me(Me.tableWebsiteContent.IsLiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHotelAccomodationsNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.HotelAccomodationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHotelAccomodationsNull()
            Me(Me.tableWebsiteContent.HotelAccomodationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHotelTransportationNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.HotelTransportationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHotelTransportationNull()
            Me(Me.tableWebsiteContent.HotelTransportationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCancellationPolicyNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.CancellationPolicyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCancellationPolicyNull()
            Me(Me.tableWebsiteContent.CancellationPolicyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' False on a fresh row from NewWebsiteContentRow, because the column's default of 0 is
        ''' already in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGlobalRegionIdNull() As Boolean
            Return Me.IsNull(Me.tableWebsiteContent.GlobalRegionIdColumn)
        End Function
        
        ''' <summary>
        ''' Replaces the 0 default or any stored value with DBNull; the column allows nulls, so no
        ''' constraint objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGlobalRegionIdNull()
            Me(Me.tableWebsiteContent.GlobalRegionIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EventTypeDefaultsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning EventTypeDefaults table, cast once in the constructor. Its column fields are
        ''' what every property below indexes with.
        ''' </summary>
        Private tableEventTypeDefaults As EventTypeDefaultsDataTable
        
        ''' <summary>
        ''' Reached only through the table's NewRowFromBuilder, which supplies the builder binding
        ''' this row to its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEventTypeDefaults = CType(Me.Table,EventTypeDefaultsDataTable)
        End Sub
        
        ''' <summary>
        ''' The key property has no null guard. An unset value on a new row raises
        ''' InvalidCastException from the cast, and a duplicate value is rejected by the primary
        ''' key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventTypeId() As String
            Get
                Return CType(Me(Me.tableEventTypeDefaults.EventTypeIdColumn),String)
            End Get
            Set
                Me(Me.tableEventTypeDefaults.EventTypeIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EventTypeName may be null. Reading it then throws StrongTypingException, so check
        ''' IsEventTypeNameNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.EventTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventTypeName' in table 'EventTypeDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.EventTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventAgenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.EventAgendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventAgenda' in table 'EventTypeDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.EventAgendaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The error message text is split over two literals joined with &amp;, which produces one
        ''' continuous message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventPageHeaderText() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.EventPageHeaderTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventPageHeaderText' in table 'EventTypeDefaults' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.EventPageHeaderTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventPageText() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.EventPageTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventPageText' in table 'EventTypeDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.EventPageTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventHeaderImageUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.EventHeaderImageUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventHeaderImageUrl' in table 'EventTypeDefaults' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.EventHeaderImageUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventRegistrationUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.EventRegistrationUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventRegistrationUrl' in table 'EventTypeDefaults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.EventRegistrationUrlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as text. Null cells raise StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShownOnWebsite() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.IsShownOnWebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShownOnWebsite' in table 'EventTypeDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.IsShownOnWebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HotelAccomodations() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.HotelAccomodationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotelAccomodations' in table 'EventTypeDefaults' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.HotelAccomodationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HotelTransportation() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.HotelTransportationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotelTransportation' in table 'EventTypeDefaults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.HotelTransportationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same optional-column pattern. Clear the value with SetCancellationPolicyNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CancellationPolicy() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventTypeDefaults.CancellationPolicyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancellationPolicy' in table 'EventTypeDefaults' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEventTypeDefaults.CancellationPolicyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the EventTypeName cell for DBNull through the cached column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventTypeNameNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.EventTypeNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears EventTypeName to DBNull. This column has no default, so this is also the state of
        ''' a new row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventTypeNameNull()
            Me(Me.tableEventTypeDefaults.EventTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventAgendaNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.EventAgendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventAgendaNull()
            Me(Me.tableEventTypeDefaults.EventAgendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventPageHeaderTextNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.EventPageHeaderTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventPageHeaderTextNull()
            Me(Me.tableEventTypeDefaults.EventPageHeaderTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventPageTextNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.EventPageTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventPageTextNull()
            Me(Me.tableEventTypeDefaults.EventPageTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventHeaderImageUrlNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.EventHeaderImageUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventHeaderImageUrlNull()
            Me(Me.tableEventTypeDefaults.EventHeaderImageUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventRegistrationUrlNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.EventRegistrationUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventRegistrationUrlNull()
            Me(Me.tableEventTypeDefaults.EventRegistrationUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the IsShownOnWebsite cell for DBNull, not for any particular text value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsShownOnWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.IsShownOnWebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsShownOnWebsiteNull()
            Me(Me.tableEventTypeDefaults.IsShownOnWebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHotelAccomodationsNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.HotelAccomodationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHotelAccomodationsNull()
            Me(Me.tableEventTypeDefaults.HotelAccomodationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHotelTransportationNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.HotelTransportationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHotelTransportationNull()
            Me(Me.tableEventTypeDefaults.HotelTransportationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCancellationPolicyNull() As Boolean
            Return Me.IsNull(Me.tableEventTypeDefaults.CancellationPolicyColumn)
        End Function
        
        ''' <summary>
        ''' Clears the last of the optional columns; EventTypeId, the key, has no such setter since
        ''' it cannot hold null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCancellationPolicyNull()
            Me(Me.tableEventTypeDefaults.CancellationPolicyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class WebsiteContentRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, as cast by the table. For the Deleted events it is already
        ''' marked deleted, so reading its current values raises an exception.
        ''' </summary>
        Private eventRow As WebsiteContentRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event, such as Add, Change, Delete or Commit,
        ''' telling handlers what happened to the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created by the WebsiteContentDataTable OnRow overrides with the cast row and the base
        ''' action; both are stored unchanged and exposed read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As WebsiteContentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As WebsiteContentRow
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
    Public Class EventTypeDefaultsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The EventTypeDefaults row the event refers to, held for the lifetime of the argument
        ''' object.
        ''' </summary>
        Private eventRow As EventTypeDefaultsRow
        
        ''' <summary>
        ''' The action reported by the base table event, passed through without translation.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built only when a handler is attached, by the EventTypeDefaultsDataTable OnRow
        ''' overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As EventTypeDefaultsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As EventTypeDefaultsRow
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
