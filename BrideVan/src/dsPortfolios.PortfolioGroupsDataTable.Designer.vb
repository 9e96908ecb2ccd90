Option Strict Off
Option Explicit On

Partial Public Class dsPortfolios
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Initializes the dataset.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsPortfolios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPortfolios.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePortfolioGroups = New PortfolioGroupsDataTable()
        MyBase.Tables.Add(Me.tablePortfolioGroups)
        Me.tablePortfolios = New PortfoliosDataTable()
        MyBase.Tables.Add(Me.tablePortfolios)
        Me.tablePortfolios_Static = New Portfolios_StaticDataTable()
        MyBase.Tables.Add(Me.tablePortfolios_Static)
        Me.tablePortfolioDefaults = New PortfolioDefaultsDataTable()
        MyBase.Tables.Add(Me.tablePortfolioDefaults)
        Me.tablePortfolios_NoCurrent = New Portfolios_NoCurrentDataTable()
        MyBase.Tables.Add(Me.tablePortfolios_NoCurrent)
        Me.tableCurrentHoldings = New CurrentHoldingsDataTable()
        MyBase.Tables.Add(Me.tableCurrentHoldings)
        Me.tablePortfolioLog = New PortfolioLogDataTable()
        MyBase.Tables.Add(Me.tablePortfolioLog)
        Me.tableTransactions = New TransactionsDataTable()
        MyBase.Tables.Add(Me.tableTransactions)
        Me.tablePortfolios_NoCurrent_BT = New Portfolios_NoCurrent_BTDataTable()
        MyBase.Tables.Add(Me.tablePortfolios_NoCurrent_BT)
        Me.tableCurrentHoldings_BT = New CurrentHoldings_BTDataTable()
        MyBase.Tables.Add(Me.tableCurrentHoldings_BT)
        Me.tablePortfolioSituations = New PortfolioSituationsDataTable()
        MyBase.Tables.Add(Me.tablePortfolioSituations)
        Me.tablePortfolioMonitors = New PortfolioMonitorsDataTable()
        MyBase.Tables.Add(Me.tablePortfolioMonitors)
        Me.tableQuickFolioDefaults = New QuickFolioDefaultsDataTable()
        MyBase.Tables.Add(Me.tableQuickFolioDefaults)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        
        fkc = New Global.System.Data.ForeignKeyConstraint("Portfolios_Portfolios_Static", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolios_Static.Portfolio_IDColumn})
        Me.tablePortfolios_Static.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Portfolios_Portfolios_NoCurrent", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolios_NoCurrent.Portfolio_IDColumn})
        Me.tablePortfolios_NoCurrent.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Portfolios_CurrentHoldings", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentHoldings.Portfolio_IDColumn})
        Me.tableCurrentHoldings.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Portfolios_PortfolioLog", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolioLog.Portfolio_IDColumn})
        Me.tablePortfolioLog.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Portfolios_Portfolios_NoCurrent_BT", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolios_NoCurrent_BT.Portfolio_IDColumn})
        Me.tablePortfolios_NoCurrent_BT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Portfolios_CurrentHoldings_BT", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentHoldings_BT.Portfolio_IDColumn})
        Me.tableCurrentHoldings_BT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Portfolios_PortfolioSituations", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolioSituations.Portfolio_IDColumn})
        Me.tablePortfolioSituations.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationPortfolios_Portfolios_Static = New Global.System.Data.DataRelation("Portfolios_Portfolios_Static", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolios_Static.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationPortfolios_Portfolios_Static)
        Me.relationPortfolios_Portfolios_NoCurrent = New Global.System.Data.DataRelation("Portfolios_Portfolios_NoCurrent", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolios_NoCurrent.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationPortfolios_Portfolios_NoCurrent)
        Me.relationPortfolios_CurrentHoldings = New Global.System.Data.DataRelation("Portfolios_CurrentHoldings", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentHoldings.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationPortfolios_CurrentHoldings)
        Me.relationPortfolios_PortfolioLog = New Global.System.Data.DataRelation("Portfolios_PortfolioLog", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolioLog.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationPortfolios_PortfolioLog)
        Me.relationFK_Portfolios_Portfolios_NoCurrent_BT = New Global.System.Data.DataRelation("FK_Portfolios_Portfolios_NoCurrent_BT", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolios_NoCurrent_BT.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Portfolios_Portfolios_NoCurrent_BT)
        Me.relationFK_Portfolios_CurrentHoldings_BT = New Global.System.Data.DataRelation("FK_Portfolios_CurrentHoldings_BT", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentHoldings_BT.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Portfolios_CurrentHoldings_BT)
        Me.relationFK_Portfolios_PortfolioSituations = New Global.System.Data.DataRelation("FK_Portfolios_PortfolioSituations", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolioSituations.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Portfolios_PortfolioSituations)
        Me.relationPortfolioGroups_Portfolios = New Global.System.Data.DataRelation("PortfolioGroups_Portfolios", New Global.System.Data.DataColumn() {Me.tablePortfolioGroups.Group_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolios.Group_IDColumn}, false)
        Me.Relations.Add(Me.relationPortfolioGroups_Portfolios)
        Me.relationPortfolios_PortfolioMonitors = New Global.System.Data.DataRelation("Portfolios_PortfolioMonitors", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePortfolioMonitors.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationPortfolios_PortfolioMonitors)
        Me.relationPortfolios_Transactions = New Global.System.Data.DataRelation("Portfolios_Transactions", New Global.System.Data.DataColumn() {Me.tablePortfolios.Portfolio_IDColumn}, New Global.System.Data.DataColumn() {Me.tableTransactions.Portfolio_IDColumn}, false)
        Me.Relations.Add(Me.relationPortfolios_Transactions)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolioGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolios_Static() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolioDefaults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolios_NoCurrent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCurrentHoldings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolioLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTransactions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolios_NoCurrent_BT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCurrentHoldings_BT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolioSituations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePortfolioMonitors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQuickFolioDefaults() As Boolean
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
        Dim ds As dsPortfolios = New dsPortfolios()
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
    Partial Public Class PortfolioGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PortfolioGroupsRow)
        
        Private columnGroup_ID As Global.System.Data.DataColumn
        
        Private columnOwner_ID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PortfolioGroups"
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
        Public ReadOnly Property Group_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_ID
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PortfolioGroupsRow
            Get
                Return CType(Me.Rows(index),PortfolioGroupsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PortfolioGroupsRowChanging As PortfolioGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PortfolioGroupsRowChanged As PortfolioGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PortfolioGroupsRowDeleting As PortfolioGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PortfolioGroupsRowDeleted As PortfolioGroupsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPortfolioGroupsRow(ByVal row As PortfolioGroupsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPortfolioGroupsRow(ByVal Group_ID As Integer, ByVal Owner_ID As Integer, ByVal Name As String, ByVal Comments As String) As PortfolioGroupsRow
            Dim rowPortfolioGroupsRow As PortfolioGroupsRow = CType(Me.NewRow,PortfolioGroupsRow)
            Dim columnValuesArray() As Object = New Object() {Group_ID, Owner_ID, Name, Comments}
            rowPortfolioGroupsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPortfolioGroupsRow)
            Return rowPortfolioGroupsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByGroup_ID(ByVal Group_ID As Integer) As PortfolioGroupsRow
            Return CType(Me.Rows.Find(New Object() {Group_ID}),PortfolioGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PortfolioGroupsDataTable = CType(MyBase.Clone,PortfolioGroupsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PortfolioGroupsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGroup_ID = MyBase.Columns("Group_ID")
            Me.columnOwner_ID = MyBase.Columns("Owner_ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnComments = MyBase.Columns("Comments")
        End Sub
        
    End Class
    
End Class
