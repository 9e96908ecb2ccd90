Option Strict Off
Option Explicit On

Partial Public Class dsTime
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Market_HoursDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Market_HoursRow)
        
        Private columnTime_ID As Global.System.Data.DataColumn
        
        Private columnPreMarket_Begin_Minute_ID As Global.System.Data.DataColumn
        
        Private columnPreMarket_End_Minute_ID As Global.System.Data.DataColumn
        
        Private columnMarket_Begin_Minute_ID As Global.System.Data.DataColumn
        
        Private columnMarket_End_Minute_ID As Global.System.Data.DataColumn
        
        Private columnPostMarket_Begin_Minute_ID As Global.System.Data.DataColumn
        
        Private columnPostMarket_End_Minute_ID As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Market_HoursRowChanging As Default_Market_HoursRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Market_HoursRowChanged As Default_Market_HoursRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Market_HoursRowDeleting As Default_Market_HoursRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Market_HoursRowDeleted As Default_Market_HoursRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDefault_Market_HoursRow(ByVal row As Default_Market_HoursRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDefault_Market_HoursRow(ByVal Time_ID As Integer, ByVal PreMarket_Begin_Minute_ID As Integer, ByVal PreMarket_End_Minute_ID As Integer, ByVal Market_Begin_Minute_ID As Integer, ByVal Market_End_Minute_ID As Integer, ByVal PostMarket_Begin_Minute_ID As Integer, ByVal PostMarket_End_Minute_ID As Integer) As Default_Market_HoursRow
            Dim rowDefault_Market_HoursRow As Default_Market_HoursRow = CType(Me.NewRow,Default_Market_HoursRow)
            Dim columnValuesArray() As Object = New Object() {Time_ID, PreMarket_Begin_Minute_ID, PreMarket_End_Minute_ID, Market_Begin_Minute_ID, Market_End_Minute_ID, PostMarket_Begin_Minute_ID, PostMarket_End_Minute_ID}
            rowDefault_Market_HoursRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefault_Market_HoursRow)
            Return rowDefault_Market_HoursRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTime_ID(ByVal Time_ID As Integer) As Default_Market_HoursRow
            Return CType(Me.Rows.Find(New Object() {Time_ID}),Default_Market_HoursRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Default_Market_HoursDataTable = CType(MyBase.Clone,Default_Market_HoursDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Default_Market_HoursDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTime_ID = MyBase.Columns("Time_ID")
            Me.columnPreMarket_Begin_Minute_ID = MyBase.Columns("PreMarket_Begin_Minute_ID")
            Me.columnPreMarket_End_Minute_ID = MyBase.Columns("PreMarket_End_Minute_ID")
            Me.columnMarket_Begin_Minute_ID = MyBase.Columns("Market_Begin_Minute_ID")
            Me.columnMarket_End_Minute_ID = MyBase.Columns("Market_End_Minute_ID")
            Me.columnPostMarket_Begin_Minute_ID = MyBase.Columns("PostMarket_Begin_Minute_ID")
            Me.columnPostMarket_End_Minute_ID = MyBase.Columns("PostMarket_End_Minute_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTime_ID = New Global.System.Data.DataColumn("Time_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime_ID)
            Me.columnPreMarket_Begin_Minute_ID = New Global.System.Data.DataColumn("PreMarket_Begin_Minute_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreMarket_Begin_Minute_ID)
            Me.columnPreMarket_End_Minute_ID = New Global.System.Data.DataColumn("PreMarket_End_Minute_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreMarket_End_Minute_ID)
            Me.columnMarket_Begin_Minute_ID = New Global.System.Data.DataColumn("Market_Begin_Minute_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarket_Begin_Minute_ID)
            Me.columnMarket_End_Minute_ID = New Global.System.Data.DataColumn("Market_End_Minute_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarket_End_Minute_ID)
            Me.columnPostMarket_Begin_Minute_ID = New Global.System.Data.DataColumn("PostMarket_Begin_Minute_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostMarket_Begin_Minute_ID)
            Me.columnPostMarket_End_Minute_ID = New Global.System.Data.DataColumn("PostMarket_End_Minute_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostMarket_End_Minute_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTime_ID}, true))
            Me.columnTime_ID.AllowDBNull = false
            Me.columnTime_ID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefault_Market_HoursRow() As Default_Market_HoursRow
            Return CType(Me.NewRow,Default_Market_HoursRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Default_Market_HoursRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Default_Market_HoursRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Default_Market_HoursRowChangedEvent) Is Nothing) Then
                RaiseEvent Default_Market_HoursRowChanged(Me, New Default_Market_HoursRowChangeEvent(CType(e.Row,Default_Market_HoursRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Default_Market_HoursRowChangingEvent) Is Nothing) Then
                RaiseEvent Default_Market_HoursRowChanging(Me, New Default_Market_HoursRowChangeEvent(CType(e.Row,Default_Market_HoursRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Default_Market_HoursRowDeletedEvent) Is Nothing) Then
                RaiseEvent Default_Market_HoursRowDeleted(Me, New Default_Market_HoursRowChangeEvent(CType(e.Row,Default_Market_HoursRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Default_Market_HoursRowDeletingEvent) Is Nothing) Then
                RaiseEvent Default_Market_HoursRowDeleting(Me, New Default_Market_HoursRowChangeEvent(CType(e.Row,Default_Market_HoursRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefault_Market_HoursRow(ByVal row As Default_Market_HoursRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTime = New dsTime()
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
            attribute2.FixedValue = "Default_Market_HoursDataTable"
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
        
        Private Sub Default_Market_HoursDataTable_Default_Market_HoursRowChanging(ByVal sender As Object, ByVal e As Default_Market_HoursRowChangeEvent)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TimeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTime As TimeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTime = CType(Me.Table,TimeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Time_ID() As Integer
            Get
                Return CType(Me(Me.tableTime.Time_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTime.Time_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trading_Date() As Date
            Get
                Return CType(Me(Me.tableTime.Trading_DateColumn),Date)
            End Get
            Set
                Me(Me.tableTime.Trading_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EOW_Indicator() As Boolean
            Get
                Return CType(Me(Me.tableTime.EOW_IndicatorColumn),Boolean)
            End Get
            Set
                Me(Me.tableTime.EOW_IndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EOM_Indicator() As Boolean
            Get
                Return CType(Me(Me.tableTime.EOM_IndicatorColumn),Boolean)
            End Get
            Set
                Me(Me.tableTime.EOM_IndicatorColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Time_With_Counts_EODRow
        Inherits Global.System.Data.DataRow
        
        Private tableTime_With_Counts_EOD As Time_With_Counts_EODDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTime_With_Counts_EOD = CType(Me.Table,Time_With_Counts_EODDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property time_ID() As Integer
            Get
                Return CType(Me(Me.tableTime_With_Counts_EOD.time_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTime_With_Counts_EOD.time_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trading_date() As Date
            Get
                Return CType(Me(Me.tableTime_With_Counts_EOD.trading_dateColumn),Date)
            End Get
            Set
                Me(Me.tableTime_With_Counts_EOD.trading_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eow_indicator() As Boolean
            Get
                Return CType(Me(Me.tableTime_With_Counts_EOD.eow_indicatorColumn),Boolean)
            End Get
            Set
                Me(Me.tableTime_With_Counts_EOD.eow_indicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eom_indicator() As Boolean
            Get
                Return CType(Me(Me.tableTime_With_Counts_EOD.eom_indicatorColumn),Boolean)
            End Get
            Set
                Me(Me.tableTime_With_Counts_EOD.eom_indicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property day_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTime_With_Counts_EOD.day_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'day_count' in table 'Time_With_Counts_EOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTime_With_Counts_EOD.day_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property week_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTime_With_Counts_EOD.week_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'week_count' in table 'Time_With_Counts_EOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTime_With_Counts_EOD.week_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property month_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTime_With_Counts_EOD.month_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month_count' in table 'Time_With_Counts_EOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTime_With_Counts_EOD.month_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isday_countNull() As Boolean
            Return Me.IsNull(Me.tableTime_With_Counts_EOD.day_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setday_countNull()
            Me(Me.tableTime_With_Counts_EOD.day_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isweek_countNull() As Boolean
            Return Me.IsNull(Me.tableTime_With_Counts_EOD.week_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setweek_countNull()
            Me(Me.tableTime_With_Counts_EOD.week_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismonth_countNull() As Boolean
            Return Me.IsNull(Me.tableTime_With_Counts_EOD.month_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmonth_countNull()
            Me(Me.tableTime_With_Counts_EOD.month_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTime_With_Minute_CountsRows() As Time_With_Minute_CountsRow()
            If (Me.Table.ChildRelations("Time_With_Counts_EOD_Time_With_Minute_Counts") Is Nothing) Then
                Return New Time_With_Minute_CountsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Time_With_Counts_EOD_Time_With_Minute_Counts")),Time_With_Minute_CountsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTime_With_Minute_Counts_ExtRows() As Time_With_Minute_Counts_ExtRow()
            If (Me.Table.ChildRelations("Time_With_Counts_EOD_Time_With_Minute_Counts_Ext") Is Nothing) Then
                Return New Time_With_Minute_Counts_ExtRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Time_With_Counts_EOD_Time_With_Minute_Counts_Ext")),Time_With_Minute_Counts_ExtRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Time_With_Minute_CountsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTime_With_Minute_Counts As Time_With_Minute_CountsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTime_With_Minute_Counts = CType(Me.Table,Time_With_Minute_CountsDataTable)
        End Sub
        
    End Class
    
End Class
