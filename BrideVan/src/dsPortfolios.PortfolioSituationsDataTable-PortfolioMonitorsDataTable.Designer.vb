Option Strict Off
Option Explicit On

Partial Public Class dsPortfolios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PortfolioSituationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PortfolioSituationsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPortfolioSituationsRow(ByVal parentPortfoliosRowByFK_Portfolios_PortfolioSituations As PortfoliosRow, ByVal PortfolioMode_Type_ID As Integer, ByVal AcquireSearch_ID As Integer, ByVal AcquireSearchName As String, ByVal StopCriteriaData As String, ByVal NumPositions As Integer, ByVal RoundLots As Boolean, ByVal MaxPerIndustry As Integer, ByVal MaxPerSector As Integer, ByVal MaxAvgVol As Decimal, ByVal MaxShares As Decimal, ByVal StopCriteriaAction As Byte, ByVal AutoRepurchase As Boolean, ByVal InvestmentType As Byte, ByVal IncludeExtHours As Boolean, ByVal MonitorAggregationBasis As Integer, ByVal LimitDuplicateHoldingsByXDays As Integer) As PortfolioSituationsRow
            Dim rowPortfolioSituationsRow As PortfolioSituationsRow = CType(Me.NewRow,PortfolioSituationsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PortfolioMode_Type_ID, AcquireSearch_ID, AcquireSearchName, StopCriteriaData, NumPositions, RoundLots, MaxPerIndustry, MaxPerSector, MaxAvgVol, MaxShares, StopCriteriaAction, AutoRepurchase, InvestmentType, IncludeExtHours, MonitorAggregationBasis, LimitDuplicateHoldingsByXDays}
            If (Not (parentPortfoliosRowByFK_Portfolios_PortfolioSituations) Is Nothing) Then
                columnValuesArray(0) = parentPortfoliosRowByFK_Portfolios_PortfolioSituations(0)
            End If
            rowPortfolioSituationsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPortfolioSituationsRow)
            Return rowPortfolioSituationsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPortfolio_IDPortfolioMode_Type_ID(ByVal Portfolio_ID As Integer, ByVal PortfolioMode_Type_ID As Integer) As PortfolioSituationsRow
            Return CType(Me.Rows.Find(New Object() {Portfolio_ID, PortfolioMode_Type_ID}),PortfolioSituationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PortfolioSituationsDataTable = CType(MyBase.Clone,PortfolioSituationsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PortfolioSituationsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPortfolio_ID = MyBase.Columns("Portfolio_ID")
            Me.columnPortfolioMode_Type_ID = MyBase.Columns("PortfolioMode_Type_ID")
            Me.columnAcquireSearch_ID = MyBase.Columns("AcquireSearch_ID")
            Me.columnAcquireSearchName = MyBase.Columns("AcquireSearchName")
            Me.columnStopCriteriaData = MyBase.Columns("StopCriteriaData")
            Me.columnNumPositions = MyBase.Columns("NumPositions")
            Me.columnRoundLots = MyBase.Columns("RoundLots")
            Me.columnMaxPerIndustry = MyBase.Columns("MaxPerIndustry")
            Me.columnMaxPerSector = MyBase.Columns("MaxPerSector")
            Me.columnMaxAvgVol = MyBase.Columns("MaxAvgVol")
            Me.columnMaxShares = MyBase.Columns("MaxShares")
            Me.columnStopCriteriaAction = MyBase.Columns("StopCriteriaAction")
            Me.columnAutoRepurchase = MyBase.Columns("AutoRepurchase")
            Me.columnInvestmentType = MyBase.Columns("InvestmentType")
            Me.columnIncludeExtHours = MyBase.Columns("IncludeExtHours")
            Me.columnMonitorAggregationBasis = MyBase.Columns("MonitorAggregationBasis")
            Me.columnLimitDuplicateHoldingsByXDays = MyBase.Columns("LimitDuplicateHoldingsByXDays")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPortfolio_ID = New Global.System.Data.DataColumn("Portfolio_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfolio_ID)
            Me.columnPortfolioMode_Type_ID = New Global.System.Data.DataColumn("PortfolioMode_Type_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfolioMode_Type_ID)
            Me.columnAcquireSearch_ID = New Global.System.Data.DataColumn("AcquireSearch_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquireSearch_ID)
            Me.columnAcquireSearchName = New Global.System.Data.DataColumn("AcquireSearchName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquireSearchName)
            Me.columnStopCriteriaData = New Global.System.Data.DataColumn("StopCriteriaData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopCriteriaData)
            Me.columnNumPositions = New Global.System.Data.DataColumn("NumPositions", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumPositions)
            Me.columnRoundLots = New Global.System.Data.DataColumn("RoundLots", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundLots)
            Me.columnMaxPerIndustry = New Global.System.Data.DataColumn("MaxPerIndustry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPerIndustry)
            Me.columnMaxPerSector = New Global.System.Data.DataColumn("MaxPerSector", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPerSector)
            Me.columnMaxAvgVol = New Global.System.Data.DataColumn("MaxAvgVol", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAvgVol)
            Me.columnMaxShares = New Global.System.Data.DataColumn("MaxShares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxShares)
            Me.columnStopCriteriaAction = New Global.System.Data.DataColumn("StopCriteriaAction", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopCriteriaAction)
            Me.columnAutoRepurchase = New Global.System.Data.DataColumn("AutoRepurchase", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoRepurchase)
            Me.columnInvestmentType = New Global.System.Data.DataColumn("InvestmentType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentType)
            Me.columnIncludeExtHours = New Global.System.Data.DataColumn("IncludeExtHours", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeExtHours)
            Me.columnMonitorAggregationBasis = New Global.System.Data.DataColumn("MonitorAggregationBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitorAggregationBasis)
            Me.columnLimitDuplicateHoldingsByXDays = New Global.System.Data.DataColumn("LimitDuplicateHoldingsByXDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitDuplicateHoldingsByXDays)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPortfolio_ID, Me.columnPortfolioMode_Type_ID}, true))
            Me.columnPortfolio_ID.AllowDBNull = false
            Me.columnPortfolioMode_Type_ID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPortfolioSituationsRow() As PortfolioSituationsRow
            Return CType(Me.NewRow,PortfolioSituationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PortfolioSituationsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PortfolioSituationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PortfolioSituationsRowChangedEvent) Is Nothing) Then
                RaiseEvent PortfolioSituationsRowChanged(Me, New PortfolioSituationsRowChangeEvent(CType(e.Row,PortfolioSituationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PortfolioSituationsRowChangingEvent) Is Nothing) Then
                RaiseEvent PortfolioSituationsRowChanging(Me, New PortfolioSituationsRowChangeEvent(CType(e.Row,PortfolioSituationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PortfolioSituationsRowDeletedEvent) Is Nothing) Then
                RaiseEvent PortfolioSituationsRowDeleted(Me, New PortfolioSituationsRowChangeEvent(CType(e.Row,PortfolioSituationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PortfolioSituationsRowDeletingEvent) Is Nothing) Then
                RaiseEvent PortfolioSituationsRowDeleting(Me, New PortfolioSituationsRowChangeEvent(CType(e.Row,PortfolioSituationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePortfolioSituationsRow(ByVal row As PortfolioSituationsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPortfolios = New dsPortfolios()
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
            attribute2.FixedValue = "PortfolioSituationsDataTable"
            type.Attributes.Add(attribute2)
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
        
        Private Sub PortfolioSituationsDataTable_PortfolioSituationsRowChanging(ByVal sender As System.Object, ByVal e As PortfolioSituationsRowChangeEvent) Handles Me.PortfolioSituationsRowChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PortfolioMonitorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PortfolioMonitorsRow)
        
        Private columnPortfolio_ID As Global.System.Data.DataColumn
        
        Private columnStock_ID As Global.System.Data.DataColumn
        
        Private columnMonitor_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PortfolioMonitors"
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
        Public ReadOnly Property Portfolio_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortfolio_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Stock_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Monitor_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitor_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PortfolioMonitorsRow
            Get
                Return CType(Me.Rows(index),PortfolioMonitorsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PortfolioMonitorsRowChanging As PortfolioMonitorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PortfolioMonitorsRowChanged As PortfolioMonitorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PortfolioMonitorsRowDeleting As PortfolioMonitorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PortfolioMonitorsRowDeleted As PortfolioMonitorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPortfolioMonitorsRow(ByVal row As PortfolioMonitorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPortfolioMonitorsRow(ByVal parentPortfoliosRowByPortfolios_PortfolioMonitors As PortfoliosRow, ByVal Stock_ID As Integer, ByVal Monitor_ID As Integer) As PortfolioMonitorsRow
            Dim rowPortfolioMonitorsRow As PortfolioMonitorsRow = CType(Me.NewRow,PortfolioMonitorsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Stock_ID, Monitor_ID}
            If (Not (parentPortfoliosRowByPortfolios_PortfolioMonitors) Is Nothing) Then
                columnValuesArray(0) = parentPortfoliosRowByPortfolios_PortfolioMonitors(0)
            End If
            rowPortfolioMonitorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPortfolioMonitorsRow)
            Return rowPortfolioMonitorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPortfolio_IDStock_ID(ByVal Portfolio_ID As Integer, ByVal Stock_ID As Integer) As PortfolioMonitorsRow
            Return CType(Me.Rows.Find(New Object() {Portfolio_ID, Stock_ID}),PortfolioMonitorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PortfolioMonitorsDataTable = CType(MyBase.Clone,PortfolioMonitorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PortfolioMonitorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPortfolio_ID = MyBase.Columns("Portfolio_ID")
            Me.columnStock_ID = MyBase.Columns("Stock_ID")
            Me.columnMonitor_ID = MyBase.Columns("Monitor_ID")
        End Sub
        
    End Class
    
End Class
