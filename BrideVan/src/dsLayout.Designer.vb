'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsLayout"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsLayout
    Inherits Global.System.Data.DataSet
    
    Private tableLayout As LayoutDataTable
    
    Private tableLayoutField As LayoutFieldDataTable
    
    Private tableField As FieldDataTable
    
    Private tableDataType As DataTypeDataTable
    
    Private tableGridPalette As GridPaletteDataTable
    
    Private tableLayoutFieldCustomColor As LayoutFieldCustomColorDataTable
    
    Private tableSkin_GridPalette As Skin_GridPaletteDataTable
    
    Private relationFK_Field_LayoutField As Global.System.Data.DataRelation
    
    Private relationFK_Layout_LayoutField As Global.System.Data.DataRelation
    
    Private relationFK_DataType_Field As Global.System.Data.DataRelation
    
    Private relationPrimarySortField As Global.System.Data.DataRelation
    
    Private relationSecondarySortField As Global.System.Data.DataRelation
    
    Private relationGridPalette_DefaultGridPaletteMap As Global.System.Data.DataRelation
    
    Private relationLayoutField_LayoutFieldColor As Global.System.Data.DataRelation
    
    Private relationGridPalette_Layout As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Layout")) Is Nothing) Then
                MyBase.Tables.Add(New LayoutDataTable(ds.Tables("Layout")))
            End If
            If (Not (ds.Tables("LayoutField")) Is Nothing) Then
                MyBase.Tables.Add(New LayoutFieldDataTable(ds.Tables("LayoutField")))
            End If
            If (Not (ds.Tables("Field")) Is Nothing) Then
                MyBase.Tables.Add(New FieldDataTable(ds.Tables("Field")))
            End If
            If (Not (ds.Tables("DataType")) Is Nothing) Then
                MyBase.Tables.Add(New DataTypeDataTable(ds.Tables("DataType")))
            End If
            If (Not (ds.Tables("GridPalette")) Is Nothing) Then
                MyBase.Tables.Add(New GridPaletteDataTable(ds.Tables("GridPalette")))
            End If
            If (Not (ds.Tables("LayoutFieldCustomColor")) Is Nothing) Then
                MyBase.Tables.Add(New LayoutFieldCustomColorDataTable(ds.Tables("LayoutFieldCustomColor")))
            End If
            If (Not (ds.Tables("Skin_GridPalette")) Is Nothing) Then
                MyBase.Tables.Add(New Skin_GridPaletteDataTable(ds.Tables("Skin_GridPalette")))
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
    Public ReadOnly Property Layout() As LayoutDataTable
        Get
            Return Me.tableLayout
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LayoutField() As LayoutFieldDataTable
        Get
            Return Me.tableLayoutField
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Field() As FieldDataTable
        Get
            Return Me.tableField
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataType() As DataTypeDataTable
        Get
            Return Me.tableDataType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GridPalette() As GridPaletteDataTable
        Get
            Return Me.tableGridPalette
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LayoutFieldCustomColor() As LayoutFieldCustomColorDataTable
        Get
            Return Me.tableLayoutFieldCustomColor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Skin_GridPalette() As Skin_GridPaletteDataTable
        Get
            Return Me.tableSkin_GridPalette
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
        Dim cln As dsLayout = CType(MyBase.Clone,dsLayout)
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
            If (Not (ds.Tables("Layout")) Is Nothing) Then
                MyBase.Tables.Add(New LayoutDataTable(ds.Tables("Layout")))
            End If
            If (Not (ds.Tables("LayoutField")) Is Nothing) Then
                MyBase.Tables.Add(New LayoutFieldDataTable(ds.Tables("LayoutField")))
            End If
            If (Not (ds.Tables("Field")) Is Nothing) Then
                MyBase.Tables.Add(New FieldDataTable(ds.Tables("Field")))
            End If
            If (Not (ds.Tables("DataType")) Is Nothing) Then
                MyBase.Tables.Add(New DataTypeDataTable(ds.Tables("DataType")))
            End If
            If (Not (ds.Tables("GridPalette")) Is Nothing) Then
                MyBase.Tables.Add(New GridPaletteDataTable(ds.Tables("GridPalette")))
            End If
            If (Not (ds.Tables("LayoutFieldCustomColor")) Is Nothing) Then
                MyBase.Tables.Add(New LayoutFieldCustomColorDataTable(ds.Tables("LayoutFieldCustomColor")))
            End If
            If (Not (ds.Tables("Skin_GridPalette")) Is Nothing) Then
                MyBase.Tables.Add(New Skin_GridPaletteDataTable(ds.Tables("Skin_GridPalette")))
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
        Me.tableLayout = CType(MyBase.Tables("Layout"),LayoutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLayout) Is Nothing) Then
                Me.tableLayout.InitVars
            End If
        End If
        Me.tableLayoutField = CType(MyBase.Tables("LayoutField"),LayoutFieldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLayoutField) Is Nothing) Then
                Me.tableLayoutField.InitVars
            End If
        End If
        Me.tableField = CType(MyBase.Tables("Field"),FieldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableField) Is Nothing) Then
                Me.tableField.InitVars
            End If
        End If
        Me.tableDataType = CType(MyBase.Tables("DataType"),DataTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataType) Is Nothing) Then
                Me.tableDataType.InitVars
            End If
        End If
        Me.tableGridPalette = CType(MyBase.Tables("GridPalette"),GridPaletteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGridPalette) Is Nothing) Then
                Me.tableGridPalette.InitVars
            End If
        End If
        Me.tableLayoutFieldCustomColor = CType(MyBase.Tables("LayoutFieldCustomColor"),LayoutFieldCustomColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLayoutFieldCustomColor) Is Nothing) Then
                Me.tableLayoutFieldCustomColor.InitVars
            End If
        End If
        Me.tableSkin_GridPalette = CType(MyBase.Tables("Skin_GridPalette"),Skin_GridPaletteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkin_GridPalette) Is Nothing) Then
                Me.tableSkin_GridPalette.InitVars
            End If
        End If
        Me.relationFK_Field_LayoutField = Me.Relations("FK_Field_LayoutField")
        Me.relationFK_Layout_LayoutField = Me.Relations("FK_Layout_LayoutField")
        Me.relationFK_DataType_Field = Me.Relations("FK_DataType_Field")
        Me.relationPrimarySortField = Me.Relations("PrimarySortField")
        Me.relationSecondarySortField = Me.Relations("SecondarySortField")
        Me.relationGridPalette_DefaultGridPaletteMap = Me.Relations("GridPalette_DefaultGridPaletteMap")
        Me.relationLayoutField_LayoutFieldColor = Me.Relations("LayoutField_LayoutFieldColor")
        Me.relationGridPalette_Layout = Me.Relations("GridPalette_Layout")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsLayout"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsLayout.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLayout = New LayoutDataTable()
        MyBase.Tables.Add(Me.tableLayout)
        Me.tableLayoutField = New LayoutFieldDataTable()
        MyBase.Tables.Add(Me.tableLayoutField)
        Me.tableField = New FieldDataTable()
        MyBase.Tables.Add(Me.tableField)
        Me.tableDataType = New DataTypeDataTable()
        MyBase.Tables.Add(Me.tableDataType)
        Me.tableGridPalette = New GridPaletteDataTable()
        MyBase.Tables.Add(Me.tableGridPalette)
        Me.tableLayoutFieldCustomColor = New LayoutFieldCustomColorDataTable()
        MyBase.Tables.Add(Me.tableLayoutFieldCustomColor)
        Me.tableSkin_GridPalette = New Skin_GridPaletteDataTable()
        MyBase.Tables.Add(Me.tableSkin_GridPalette)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Field_LayoutField", New Global.System.Data.DataColumn() {Me.tableField.Parameter_IDColumn}, New Global.System.Data.DataColumn() {Me.tableLayoutField.Parameter_IdColumn})
        Me.tableLayoutField.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Layout_LayoutField", New Global.System.Data.DataColumn() {Me.tableLayout.Layout_IdColumn}, New Global.System.Data.DataColumn() {Me.tableLayoutField.Layout_IdColumn})
        Me.tableLayoutField.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DataType_Field", New Global.System.Data.DataColumn() {Me.tableDataType.DataType_IDColumn}, New Global.System.Data.DataColumn() {Me.tableField.DataType_IDColumn})
        Me.tableField.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Field_LayoutField = New Global.System.Data.DataRelation("FK_Field_LayoutField", New Global.System.Data.DataColumn() {Me.tableField.Parameter_IDColumn}, New Global.System.Data.DataColumn() {Me.tableLayoutField.Parameter_IdColumn}, false)
        Me.Relations.Add(Me.relationFK_Field_LayoutField)
        Me.relationFK_Layout_LayoutField = New Global.System.Data.DataRelation("FK_Layout_LayoutField", New Global.System.Data.DataColumn() {Me.tableLayout.Layout_IdColumn}, New Global.System.Data.DataColumn() {Me.tableLayoutField.Layout_IdColumn}, false)
        Me.Relations.Add(Me.relationFK_Layout_LayoutField)
        Me.relationFK_DataType_Field = New Global.System.Data.DataRelation("FK_DataType_Field", New Global.System.Data.DataColumn() {Me.tableDataType.DataType_IDColumn}, New Global.System.Data.DataColumn() {Me.tableField.DataType_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DataType_Field)
        Me.relationPrimarySortField = New Global.System.Data.DataRelation("PrimarySortField", New Global.System.Data.DataColumn() {Me.tableField.Parameter_IDColumn}, New Global.System.Data.DataColumn() {Me.tableLayout.PriSortParamIdColumn}, false)
        Me.Relations.Add(Me.relationPrimarySortField)
        Me.relationSecondarySortField = New Global.System.Data.DataRelation("SecondarySortField", New Global.System.Data.DataColumn() {Me.tableField.Parameter_IDColumn}, New Global.System.Data.DataColumn() {Me.tableLayout.SecSortParamIdColumn}, false)
        Me.Relations.Add(Me.relationSecondarySortField)
        Me.relationGridPalette_DefaultGridPaletteMap = New Global.System.Data.DataRelation("GridPalette_DefaultGridPaletteMap", New Global.System.Data.DataColumn() {Me.tableGridPalette.GridPaletteIDColumn}, New Global.System.Data.DataColumn() {Me.tableSkin_GridPalette.GridPaletteIDColumn}, false)
        Me.Relations.Add(Me.relationGridPalette_DefaultGridPaletteMap)
        Me.relationLayoutField_LayoutFieldColor = New Global.System.Data.DataRelation("LayoutField_LayoutFieldColor", New Global.System.Data.DataColumn() {Me.tableLayoutField.Layout_IdColumn, Me.tableLayoutField.Parameter_IdColumn}, New Global.System.Data.DataColumn() {Me.tableLayoutFieldCustomColor.Layout_IDColumn, Me.tableLayoutFieldCustomColor.Parameter_IDColumn}, false)
        Me.Relations.Add(Me.relationLayoutField_LayoutFieldColor)
        Me.relationGridPalette_Layout = New Global.System.Data.DataRelation("GridPalette_Layout", New Global.System.Data.DataColumn() {Me.tableGridPalette.GridPaletteIDColumn}, New Global.System.Data.DataColumn() {Me.tableLayout.GridPaletteIDColumn}, false)
        Me.Relations.Add(Me.relationGridPalette_Layout)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLayout() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLayoutField() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeField() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDataType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGridPalette() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLayoutFieldCustomColor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSkin_GridPalette() As Boolean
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
        Dim ds As dsLayout = New dsLayout()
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
    Partial Public Class LayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of LayoutRow)
        
        Private columnLayout_Id As Global.System.Data.DataColumn
        
        Private columnOwner_Id As Global.System.Data.DataColumn
        
        Private columnPriSortParamId As Global.System.Data.DataColumn
        
        Private columnPriSortDirection As Global.System.Data.DataColumn
        
        Private columnSecSortParamId As Global.System.Data.DataColumn
        
        Private columnSecSortDirection As Global.System.Data.DataColumn
        
        Private columnLayoutType_ID As Global.System.Data.DataColumn
        
        Private columnNumRowsDisplayed As Global.System.Data.DataColumn
        
        Private columnFont As Global.System.Data.DataColumn
        
        Private columnAutoRefresh As Global.System.Data.DataColumn
        
        Private columnAutoRefreshRate As Global.System.Data.DataColumn
        
        Private columnGridPaletteID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Layout"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Layout_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayout_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Owner_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwner_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriSortParamIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriSortParamId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriSortDirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriSortDirection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecSortParamIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecSortParamId
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LayoutRowChanging As LayoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LayoutRowChanged As LayoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LayoutRowDeleting As LayoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LayoutRowDeleted As LayoutRowChangeEventHandler
        
    End Class
    
End Class
