Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OrderInfo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class OrderInfo
    Inherits Global.System.Data.DataSet
    
    Private tableOrderInfo As OrderInfoDataTable
    
    Private tableOrderItems As OrderItemsDataTable
    
    Private tableOrderPayments As OrderPaymentsDataTable
    
    Private tableOrderContactInfo As OrderContactInfoDataTable
    
    Private tableOrderAddressInfo As OrderAddressInfoDataTable
    
    Private tableCustomerShipments As CustomerShipmentsDataTable
    
    Private tableShippingPackage As ShippingPackageDataTable
    
    Private relationFK_OrderInfo_OrderItems As Global.System.Data.DataRelation
    
    Private relationFK_OrderInfo_OrderPayments As Global.System.Data.DataRelation
    
    Private relationFK_OrderInfo_OrderContactInfo As Global.System.Data.DataRelation
    
    Private relationFK_OrderInfo_OrderAddressInfo As Global.System.Data.DataRelation
    
    Private relationFK_OrderInfo_ShippingPackages As Global.System.Data.DataRelation
    
    Private relationShippingPackages_ShippingPackageItems As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("OrderInfo")) Is Nothing) Then
                MyBase.Tables.Add(New OrderInfoDataTable(ds.Tables("OrderInfo")))
            End If
            If (Not (ds.Tables("OrderItems")) Is Nothing) Then
                MyBase.Tables.Add(New OrderItemsDataTable(ds.Tables("OrderItems")))
            End If
            If (Not (ds.Tables("OrderPayments")) Is Nothing) Then
                MyBase.Tables.Add(New OrderPaymentsDataTable(ds.Tables("OrderPayments")))
            End If
            If (Not (ds.Tables("OrderContactInfo")) Is Nothing) Then
                MyBase.Tables.Add(New OrderContactInfoDataTable(ds.Tables("OrderContactInfo")))
            End If
            If (Not (ds.Tables("OrderAddressInfo")) Is Nothing) Then
                MyBase.Tables.Add(New OrderAddressInfoDataTable(ds.Tables("OrderAddressInfo")))
            End If
            If (Not (ds.Tables("CustomerShipments")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerShipmentsDataTable(ds.Tables("CustomerShipments")))
            End If
            If (Not (ds.Tables("ShippingPackage")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingPackageDataTable(ds.Tables("ShippingPackage")))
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
    Public ReadOnly Property _OrderInfo() As OrderInfoDataTable
        Get
            Return Me.tableOrderInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderItems() As OrderItemsDataTable
        Get
            Return Me.tableOrderItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderPayments() As OrderPaymentsDataTable
        Get
            Return Me.tableOrderPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderContactInfo() As OrderContactInfoDataTable
        Get
            Return Me.tableOrderContactInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderAddressInfo() As OrderAddressInfoDataTable
        Get
            Return Me.tableOrderAddressInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerShipments() As CustomerShipmentsDataTable
        Get
            Return Me.tableCustomerShipments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShippingPackage() As ShippingPackageDataTable
        Get
            Return Me.tableShippingPackage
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
        Dim cln As OrderInfo = CType(MyBase.Clone,OrderInfo)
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
            If (Not (ds.Tables("OrderInfo")) Is Nothing) Then
                MyBase.Tables.Add(New OrderInfoDataTable(ds.Tables("OrderInfo")))
            End If
            If (Not (ds.Tables("OrderItems")) Is Nothing) Then
                MyBase.Tables.Add(New OrderItemsDataTable(ds.Tables("OrderItems")))
            End If
            If (Not (ds.Tables("OrderPayments")) Is Nothing) Then
                MyBase.Tables.Add(New OrderPaymentsDataTable(ds.Tables("OrderPayments")))
            End If
            If (Not (ds.Tables("OrderContactInfo")) Is Nothing) Then
                MyBase.Tables.Add(New OrderContactInfoDataTable(ds.Tables("OrderContactInfo")))
            End If
            If (Not (ds.Tables("OrderAddressInfo")) Is Nothing) Then
                MyBase.Tables.Add(New OrderAddressInfoDataTable(ds.Tables("OrderAddressInfo")))
            End If
            If (Not (ds.Tables("CustomerShipments")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerShipmentsDataTable(ds.Tables("CustomerShipments")))
            End If
            If (Not (ds.Tables("ShippingPackage")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingPackageDataTable(ds.Tables("ShippingPackage")))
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
        Me.tableOrderInfo = CType(MyBase.Tables("OrderInfo"),OrderInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderInfo) Is Nothing) Then
                Me.tableOrderInfo.InitVars
            End If
        End If
        Me.tableOrderItems = CType(MyBase.Tables("OrderItems"),OrderItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderItems) Is Nothing) Then
                Me.tableOrderItems.InitVars
            End If
        End If
        Me.tableOrderPayments = CType(MyBase.Tables("OrderPayments"),OrderPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderPayments) Is Nothing) Then
                Me.tableOrderPayments.InitVars
            End If
        End If
        Me.tableOrderContactInfo = CType(MyBase.Tables("OrderContactInfo"),OrderContactInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderContactInfo) Is Nothing) Then
                Me.tableOrderContactInfo.InitVars
            End If
        End If
        Me.tableOrderAddressInfo = CType(MyBase.Tables("OrderAddressInfo"),OrderAddressInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderAddressInfo) Is Nothing) Then
                Me.tableOrderAddressInfo.InitVars
            End If
        End If
        Me.tableCustomerShipments = CType(MyBase.Tables("CustomerShipments"),CustomerShipmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerShipments) Is Nothing) Then
                Me.tableCustomerShipments.InitVars
            End If
        End If
        Me.tableShippingPackage = CType(MyBase.Tables("ShippingPackage"),ShippingPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShippingPackage) Is Nothing) Then
                Me.tableShippingPackage.InitVars
            End If
        End If
        Me.relationFK_OrderInfo_OrderItems = Me.Relations("FK_OrderInfo_OrderItems")
        Me.relationFK_OrderInfo_OrderPayments = Me.Relations("FK_OrderInfo_OrderPayments")
        Me.relationFK_OrderInfo_OrderContactInfo = Me.Relations("FK_OrderInfo_OrderContactInfo")
        Me.relationFK_OrderInfo_OrderAddressInfo = Me.Relations("FK_OrderInfo_OrderAddressInfo")
        Me.relationFK_OrderInfo_ShippingPackages = Me.Relations("FK_OrderInfo_ShippingPackages")
        Me.relationShippingPackages_ShippingPackageItems = Me.Relations("ShippingPackages_ShippingPackageItems")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "OrderInfo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OrderInfo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOrderInfo = New OrderInfoDataTable()
        MyBase.Tables.Add(Me.tableOrderInfo)
        Me.tableOrderItems = New OrderItemsDataTable()
        MyBase.Tables.Add(Me.tableOrderItems)
        Me.tableOrderPayments = New OrderPaymentsDataTable()
        MyBase.Tables.Add(Me.tableOrderPayments)
        Me.tableOrderContactInfo = New OrderContactInfoDataTable()
        MyBase.Tables.Add(Me.tableOrderContactInfo)
        Me.tableOrderAddressInfo = New OrderAddressInfoDataTable()
        MyBase.Tables.Add(Me.tableOrderAddressInfo)
        Me.tableCustomerShipments = New CustomerShipmentsDataTable()
        MyBase.Tables.Add(Me.tableCustomerShipments)
        Me.tableShippingPackage = New ShippingPackageDataTable()
        MyBase.Tables.Add(Me.tableShippingPackage)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_OrderInfo_OrderItems", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderItems.OrderIDColumn})
        Me.tableOrderItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_OrderInfo_OrderPayments", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderPayments.OrderIDColumn})
        Me.tableOrderPayments.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_OrderInfo_OrderContactInfo", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderContactInfo.OrderIDColumn})
        Me.tableOrderContactInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_OrderInfo_OrderAddressInfo", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderAddressInfo.OrderIDColumn})
        Me.tableOrderAddressInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_OrderInfo_ShippingPackages", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableCustomerShipments.OrderIDColumn})
        Me.tableCustomerShipments.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ShippingPackages_ShippingPackageItems", New Global.System.Data.DataColumn() {Me.tableCustomerShipments.ShipmentIDColumn}, New Global.System.Data.DataColumn() {Me.tableShippingPackage.ShipmentIDColumn})
        Me.tableShippingPackage.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_OrderInfo_OrderItems = New Global.System.Data.DataRelation("FK_OrderInfo_OrderItems", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderItems.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderInfo_OrderItems)
        Me.relationFK_OrderInfo_OrderPayments = New Global.System.Data.DataRelation("FK_OrderInfo_OrderPayments", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderPayments.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderInfo_OrderPayments)
        Me.relationFK_OrderInfo_OrderContactInfo = New Global.System.Data.DataRelation("FK_OrderInfo_OrderContactInfo", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderContactInfo.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderInfo_OrderContactInfo)
        Me.relationFK_OrderInfo_OrderAddressInfo = New Global.System.Data.DataRelation("FK_OrderInfo_OrderAddressInfo", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderAddressInfo.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderInfo_OrderAddressInfo)
        Me.relationFK_OrderInfo_ShippingPackages = New Global.System.Data.DataRelation("FK_OrderInfo_ShippingPackages", New Global.System.Data.DataColumn() {Me.tableOrderInfo.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableCustomerShipments.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderInfo_ShippingPackages)
        Me.relationShippingPackages_ShippingPackageItems = New Global.System.Data.DataRelation("ShippingPackages_ShippingPackageItems", New Global.System.Data.DataColumn() {Me.tableCustomerShipments.ShipmentIDColumn}, New Global.System.Data.DataColumn() {Me.tableShippingPackage.ShipmentIDColumn}, false)
        Me.Relations.Add(Me.relationShippingPackages_ShippingPackageItems)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_OrderInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrderItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrderPayments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrderContactInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrderAddressInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomerShipments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeShippingPackage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
