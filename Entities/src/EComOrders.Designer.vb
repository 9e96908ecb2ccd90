Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EComOrders"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class EComOrders
    Inherits Global.System.Data.DataSet
    
    Private tableEComCust As EComCustDataTable
    
    Private tableEComProduct As EComProductDataTable
    
    Private tableEComCredit As EComCreditDataTable
    
    Private tableEcomCustomerShipping As EcomCustomerShippingDataTable
    
    Private tableEcomCustomerShippingItems As EcomCustomerShippingItemsDataTable
    
    Private tableEcomSeminarGuests As EcomSeminarGuestsDataTable
    
    Private relationEComCust_EComProduct As Global.System.Data.DataRelation
    
    Private relationEComProduct_EComCredit As Global.System.Data.DataRelation
    
    Private relationEComCust_EcomCustomerShipping As Global.System.Data.DataRelation
    
    Private relationEcomCustomerShipping_EcomCustomerShippingItems As Global.System.Data.DataRelation
    
    Private relationEComCust_EcomSeminarGuests As Global.System.Data.DataRelation
    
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
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("EComCust")) Is Nothing) Then
                MyBase.Tables.Add(New EComCustDataTable(ds.Tables("EComCust")))
            End If
            If (Not (ds.Tables("EComProduct")) Is Nothing) Then
                MyBase.Tables.Add(New EComProductDataTable(ds.Tables("EComProduct")))
            End If
            If (Not (ds.Tables("EComCredit")) Is Nothing) Then
                MyBase.Tables.Add(New EComCreditDataTable(ds.Tables("EComCredit")))
            End If
            If (Not (ds.Tables("EcomCustomerShipping")) Is Nothing) Then
                MyBase.Tables.Add(New EcomCustomerShippingDataTable(ds.Tables("EcomCustomerShipping")))
            End If
            If (Not (ds.Tables("EcomCustomerShippingItems")) Is Nothing) Then
                MyBase.Tables.Add(New EcomCustomerShippingItemsDataTable(ds.Tables("EcomCustomerShippingItems")))
            End If
            If (Not (ds.Tables("EcomSeminarGuests")) Is Nothing) Then
                MyBase.Tables.Add(New EcomSeminarGuestsDataTable(ds.Tables("EcomSeminarGuests")))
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
    Public ReadOnly Property EComCust() As EComCustDataTable
        Get
            Return Me.tableEComCust
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EComProduct() As EComProductDataTable
        Get
            Return Me.tableEComProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EComCredit() As EComCreditDataTable
        Get
            Return Me.tableEComCredit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EcomCustomerShipping() As EcomCustomerShippingDataTable
        Get
            Return Me.tableEcomCustomerShipping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EcomCustomerShippingItems() As EcomCustomerShippingItemsDataTable
        Get
            Return Me.tableEcomCustomerShippingItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EcomSeminarGuests() As EcomSeminarGuestsDataTable
        Get
            Return Me.tableEcomSeminarGuests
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
        Dim cln As EComOrders = CType(MyBase.Clone,EComOrders)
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
            If (Not (ds.Tables("EComCust")) Is Nothing) Then
                MyBase.Tables.Add(New EComCustDataTable(ds.Tables("EComCust")))
            End If
            If (Not (ds.Tables("EComProduct")) Is Nothing) Then
                MyBase.Tables.Add(New EComProductDataTable(ds.Tables("EComProduct")))
            End If
            If (Not (ds.Tables("EComCredit")) Is Nothing) Then
                MyBase.Tables.Add(New EComCreditDataTable(ds.Tables("EComCredit")))
            End If
            If (Not (ds.Tables("EcomCustomerShipping")) Is Nothing) Then
                MyBase.Tables.Add(New EcomCustomerShippingDataTable(ds.Tables("EcomCustomerShipping")))
            End If
            If (Not (ds.Tables("EcomCustomerShippingItems")) Is Nothing) Then
                MyBase.Tables.Add(New EcomCustomerShippingItemsDataTable(ds.Tables("EcomCustomerShippingItems")))
            End If
            If (Not (ds.Tables("EcomSeminarGuests")) Is Nothing) Then
                MyBase.Tables.Add(New EcomSeminarGuestsDataTable(ds.Tables("EcomSeminarGuests")))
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
        Me.tableEComCust = CType(MyBase.Tables("EComCust"),EComCustDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEComCust) Is Nothing) Then
                Me.tableEComCust.InitVars
            End If
        End If
        Me.tableEComProduct = CType(MyBase.Tables("EComProduct"),EComProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEComProduct) Is Nothing) Then
                Me.tableEComProduct.InitVars
            End If
        End If
        Me.tableEComCredit = CType(MyBase.Tables("EComCredit"),EComCreditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEComCredit) Is Nothing) Then
                Me.tableEComCredit.InitVars
            End If
        End If
        Me.tableEcomCustomerShipping = CType(MyBase.Tables("EcomCustomerShipping"),EcomCustomerShippingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEcomCustomerShipping) Is Nothing) Then
                Me.tableEcomCustomerShipping.InitVars
            End If
        End If
        Me.tableEcomCustomerShippingItems = CType(MyBase.Tables("EcomCustomerShippingItems"),EcomCustomerShippingItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEcomCustomerShippingItems) Is Nothing) Then
                Me.tableEcomCustomerShippingItems.InitVars
            End If
        End If
        Me.tableEcomSeminarGuests = CType(MyBase.Tables("EcomSeminarGuests"),EcomSeminarGuestsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEcomSeminarGuests) Is Nothing) Then
                Me.tableEcomSeminarGuests.InitVars
            End If
        End If
        Me.relationEComCust_EComProduct = Me.Relations("EComCust_EComProduct")
        Me.relationEComProduct_EComCredit = Me.Relations("EComProduct_EComCredit")
        Me.relationEComCust_EcomCustomerShipping = Me.Relations("EComCust_EcomCustomerShipping")
        Me.relationEcomCustomerShipping_EcomCustomerShippingItems = Me.Relations("EcomCustomerShipping_EcomCustomerShippingItems")
        Me.relationEComCust_EcomSeminarGuests = Me.Relations("EComCust_EcomSeminarGuests")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "EComOrders"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EComOrders.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEComCust = New EComCustDataTable()
        MyBase.Tables.Add(Me.tableEComCust)
        Me.tableEComProduct = New EComProductDataTable()
        MyBase.Tables.Add(Me.tableEComProduct)
        Me.tableEComCredit = New EComCreditDataTable()
        MyBase.Tables.Add(Me.tableEComCredit)
        Me.tableEcomCustomerShipping = New EcomCustomerShippingDataTable()
        MyBase.Tables.Add(Me.tableEcomCustomerShipping)
        Me.tableEcomCustomerShippingItems = New EcomCustomerShippingItemsDataTable()
        MyBase.Tables.Add(Me.tableEcomCustomerShippingItems)
        Me.tableEcomSeminarGuests = New EcomSeminarGuestsDataTable()
        MyBase.Tables.Add(Me.tableEcomSeminarGuests)
        Me.relationEComCust_EComProduct = New Global.System.Data.DataRelation("EComCust_EComProduct", New Global.System.Data.DataColumn() {Me.tableEComCust.BillIDColumn}, New Global.System.Data.DataColumn() {Me.tableEComProduct.BillIDColumn}, false)
        Me.Relations.Add(Me.relationEComCust_EComProduct)
        Me.relationEComProduct_EComCredit = New Global.System.Data.DataRelation("EComProduct_EComCredit", New Global.System.Data.DataColumn() {Me.tableEComProduct.IDForEditColumn}, New Global.System.Data.DataColumn() {Me.tableEComCredit.IdForEditColumn}, false)
        Me.Relations.Add(Me.relationEComProduct_EComCredit)
        Me.relationEComCust_EcomCustomerShipping = New Global.System.Data.DataRelation("EComCust_EcomCustomerShipping", New Global.System.Data.DataColumn() {Me.tableEComCust.BillIDColumn}, New Global.System.Data.DataColumn() {Me.tableEcomCustomerShipping.BillingIDColumn}, false)
        Me.Relations.Add(Me.relationEComCust_EcomCustomerShipping)
        Me.relationEcomCustomerShipping_EcomCustomerShippingItems = New Global.System.Data.DataRelation("EcomCustomerShipping_EcomCustomerShippingItems", New Global.System.Data.DataColumn() {Me.tableEcomCustomerShipping.PackageIDColumn}, New Global.System.Data.DataColumn() {Me.tableEcomCustomerShippingItems.PackageIDColumn}, false)
        Me.Relations.Add(Me.relationEcomCustomerShipping_EcomCustomerShippingItems)
        Me.relationEComCust_EcomSeminarGuests = New Global.System.Data.DataRelation("EComCust_EcomSeminarGuests", New Global.System.Data.DataColumn() {Me.tableEComCust.BillIDColumn}, New Global.System.Data.DataColumn() {Me.tableEcomSeminarGuests.EcomBillIDColumn}, false)
        Me.Relations.Add(Me.relationEComCust_EcomSeminarGuests)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEComCust() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEComProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEComCredit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEcomCustomerShipping() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEcomCustomerShippingItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEcomSeminarGuests() As Boolean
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
        Dim ds As EComOrders = New EComOrders()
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
    Partial Public Class EComCustDataTable
        Inherits Global.System.Data.TypedTableBase(Of EComCustRow)
        
        Private columnBillID As Global.System.Data.DataColumn
        
        Private columnSal As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnMI As Global.System.Data.DataColumn
        
        Private columnBillAddress As Global.System.Data.DataColumn
        
        Private columnBillCity As Global.System.Data.DataColumn
        
        Private columnBillZip As Global.System.Data.DataColumn
        
        Private columnBillCountry As Global.System.Data.DataColumn
        
        Private columnBillState As Global.System.Data.DataColumn
        
        Private columnPhone1 As Global.System.Data.DataColumn
        
        Private columnPhone2 As Global.System.Data.DataColumn
        
        Private columnWorkPhone As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnCity2 As Global.System.Data.DataColumn
        
        Private columnZip2 As Global.System.Data.DataColumn
        
        Private columnCountry2 As Global.System.Data.DataColumn
        
        Private columnState2 As Global.System.Data.DataColumn
        
        Private columnAmountToBill As Global.System.Data.DataColumn
        
        Private columnEmail1 As Global.System.Data.DataColumn
        
        Private columnEmail2 As Global.System.Data.DataColumn
        
        Private columnCardName As Global.System.Data.DataColumn
        
        Private columnCCExpire As Global.System.Data.DataColumn
        
        Private columnCardNum As Global.System.Data.DataColumn
        
        Private columnBillIt As Global.System.Data.DataColumn
        
        Private columnNameOnCard As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnCCVerify As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnNewOrder As Global.System.Data.DataColumn
        
        Private columnBillSuite As Global.System.Data.DataColumn
        
        Private columnSuite2 As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnRespCode As Global.System.Data.DataColumn
        
        Private columnRespText As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnCity1 As Global.System.Data.DataColumn
        
        Private columnZip1 As Global.System.Data.DataColumn
        
        Private columnState1 As Global.System.Data.DataColumn
        
        Private columnSuite1 As Global.System.Data.DataColumn
        
        Private columnTransType As Global.System.Data.DataColumn
        
        Private columnSource2 As Global.System.Data.DataColumn
        
        Private columnWhatTable As Global.System.Data.DataColumn
        
        Private columnCheckNum As Global.System.Data.DataColumn
        
        Private columnAuthCode As Global.System.Data.DataColumn
        
        Private columnCountry1 As Global.System.Data.DataColumn
        
        Private columnOriginalRef As Global.System.Data.DataColumn
        
        Private columnCurrentRef As Global.System.Data.DataColumn
        
        Private columnTotalViews As Global.System.Data.DataColumn
        
        Private columnDateBilled As Global.System.Data.DataColumn
        
        Private columnSendRec As Global.System.Data.DataColumn
        
        Private columnIsWebOrder As Global.System.Data.DataColumn
        
        Private columnInvoiceNum As Global.System.Data.DataColumn
        
        Private columnWholeNameMatch As Global.System.Data.DataColumn
        
        Private columnBillCityMatch As Global.System.Data.DataColumn
        
        Private columnBillAddressMatch As Global.System.Data.DataColumn
        
        Private columnBillZipMatch As Global.System.Data.DataColumn
        
        Private columnCCNumMatch As Global.System.Data.DataColumn
        
        Private columnPhone1Match As Global.System.Data.DataColumn
        
        Private columnBillingComment As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnReferenceNum As Global.System.Data.DataColumn
        
        Private columnPassWord As Global.System.Data.DataColumn
        
        Private columnLookedAt As Global.System.Data.DataColumn
        
        Private columnAdID As Global.System.Data.DataColumn
        
        Private columnWhenLookedAt As Global.System.Data.DataColumn
        
        Private columnCIDCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EComCust"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EComCustRowChanging As EComCustRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EComCustRowChanged As EComCustRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EComCustRowDeleting As EComCustRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EComCustRowDeleted As EComCustRowChangeEventHandler
        
    End Class
    
End Class
