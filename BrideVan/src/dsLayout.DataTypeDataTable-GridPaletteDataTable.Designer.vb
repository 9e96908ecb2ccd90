Option Strict Off
Option Explicit On

Partial Public Class dsLayout
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTypeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsLayout = New dsLayout()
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
            attribute2.FixedValue = "DataTypeDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GridPaletteDataTable
        Inherits Global.System.Data.TypedTableBase(Of GridPaletteRow)
        
        Private columnGridPaletteID As Global.System.Data.DataColumn
        
        Private columnPaletteName As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnGridBackground As Global.System.Data.DataColumn
        
        Private columnRowBackground As Global.System.Data.DataColumn
        
        Private columnAltRowBackground As Global.System.Data.DataColumn
        
        Private columnStaticForeground As Global.System.Data.DataColumn
        
        Private columnAltRowStaticForeground As Global.System.Data.DataColumn
        
        Private columnTickUpBackground As Global.System.Data.DataColumn
        
        Private columnTickUpForeground As Global.System.Data.DataColumn
        
        Private columnTickDownBackground As Global.System.Data.DataColumn
        
        Private columnTickDownForeground As Global.System.Data.DataColumn
        
        Private columnHeaderBackground As Global.System.Data.DataColumn
        
        Private columnHeaderForeground As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GridPalette"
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
        Public ReadOnly Property GridPaletteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGridPaletteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaletteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaletteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GridBackgroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGridBackground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowBackgroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowBackground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AltRowBackgroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltRowBackground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StaticForegroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStaticForeground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AltRowStaticForegroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltRowStaticForeground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TickUpBackgroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickUpBackground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TickUpForegroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickUpForeground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TickDownBackgroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickDownBackground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TickDownForegroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickDownForeground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeaderBackgroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderBackground
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeaderForegroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderForeground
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GridPaletteRow
            Get
                Return CType(Me.Rows(index),GridPaletteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GridPaletteRowChanging As GridPaletteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GridPaletteRowChanged As GridPaletteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GridPaletteRowDeleting As GridPaletteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GridPaletteRowDeleted As GridPaletteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGridPaletteRow(ByVal row As GridPaletteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGridPaletteRow(ByVal PaletteName As String, ByVal UserID As Integer, ByVal GridBackground As Integer, ByVal RowBackground As Integer, ByVal AltRowBackground As Integer, ByVal StaticForeground As Integer, ByVal AltRowStaticForeground As Integer, ByVal TickUpBackground As Integer, ByVal TickUpForeground As Integer, ByVal TickDownBackground As Integer, ByVal TickDownForeground As Integer, ByVal HeaderBackground As Integer, ByVal HeaderForeground As Integer) As GridPaletteRow
            Dim rowGridPaletteRow As GridPaletteRow = CType(Me.NewRow,GridPaletteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PaletteName, UserID, GridBackground, RowBackground, AltRowBackground, StaticForeground, AltRowStaticForeground, TickUpBackground, TickUpForeground, TickDownBackground, TickDownForeground, HeaderBackground, HeaderForeground}
            rowGridPaletteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGridPaletteRow)
            Return rowGridPaletteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByGridPaletteID(ByVal GridPaletteID As Integer) As GridPaletteRow
            Return CType(Me.Rows.Find(New Object() {GridPaletteID}),GridPaletteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GridPaletteDataTable = CType(MyBase.Clone,GridPaletteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GridPaletteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGridPaletteID = MyBase.Columns("GridPaletteID")
            Me.columnPaletteName = MyBase.Columns("PaletteName")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnGridBackground = MyBase.Columns("GridBackground")
            Me.columnRowBackground = MyBase.Columns("RowBackground")
            Me.columnAltRowBackground = MyBase.Columns("AltRowBackground")
            Me.columnStaticForeground = MyBase.Columns("StaticForeground")
            Me.columnAltRowStaticForeground = MyBase.Columns("AltRowStaticForeground")
            Me.columnTickUpBackground = MyBase.Columns("TickUpBackground")
            Me.columnTickUpForeground = MyBase.Columns("TickUpForeground")
            Me.columnTickDownBackground = MyBase.Columns("TickDownBackground")
            Me.columnTickDownForeground = MyBase.Columns("TickDownForeground")
            Me.columnHeaderBackground = MyBase.Columns("HeaderBackground")
            Me.columnHeaderForeground = MyBase.Columns("HeaderForeground")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGridPaletteID = New Global.System.Data.DataColumn("GridPaletteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGridPaletteID)
            Me.columnPaletteName = New Global.System.Data.DataColumn("PaletteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaletteName)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnGridBackground = New Global.System.Data.DataColumn("GridBackground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGridBackground)
            Me.columnRowBackground = New Global.System.Data.DataColumn("RowBackground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowBackground)
            Me.columnAltRowBackground = New Global.System.Data.DataColumn("AltRowBackground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltRowBackground)
            Me.columnStaticForeground = New Global.System.Data.DataColumn("StaticForeground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStaticForeground)
            Me.columnAltRowStaticForeground = New Global.System.Data.DataColumn("AltRowStaticForeground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltRowStaticForeground)
            Me.columnTickUpBackground = New Global.System.Data.DataColumn("TickUpBackground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickUpBackground)
            Me.columnTickUpForeground = New Global.System.Data.DataColumn("TickUpForeground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickUpForeground)
            Me.columnTickDownBackground = New Global.System.Data.DataColumn("TickDownBackground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickDownBackground)
            Me.columnTickDownForeground = New Global.System.Data.DataColumn("TickDownForeground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickDownForeground)
            Me.columnHeaderBackground = New Global.System.Data.DataColumn("HeaderBackground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderBackground)
            Me.columnHeaderForeground = New Global.System.Data.DataColumn("HeaderForeground", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderForeground)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGridPaletteID}, true))
            Me.columnGridPaletteID.AutoIncrement = true
            Me.columnGridPaletteID.AllowDBNull = false
            Me.columnGridPaletteID.ReadOnly = true
            Me.columnGridPaletteID.Unique = true
            Me.columnGridBackground.AllowDBNull = false
            Me.columnRowBackground.AllowDBNull = false
            Me.columnAltRowBackground.AllowDBNull = false
            Me.columnStaticForeground.AllowDBNull = false
            Me.columnAltRowStaticForeground.AllowDBNull = false
            Me.columnTickUpBackground.AllowDBNull = false
            Me.columnTickUpForeground.AllowDBNull = false
            Me.columnTickDownBackground.AllowDBNull = false
            Me.columnTickDownForeground.AllowDBNull = false
            Me.columnHeaderBackground.AllowDBNull = false
            Me.columnHeaderForeground.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGridPaletteRow() As GridPaletteRow
            Return CType(Me.NewRow,GridPaletteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GridPaletteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GridPaletteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GridPaletteRowChangedEvent) Is Nothing) Then
                RaiseEvent GridPaletteRowChanged(Me, New GridPaletteRowChangeEvent(CType(e.Row,GridPaletteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GridPaletteRowChangingEvent) Is Nothing) Then
                RaiseEvent GridPaletteRowChanging(Me, New GridPaletteRowChangeEvent(CType(e.Row,GridPaletteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GridPaletteRowDeletedEvent) Is Nothing) Then
                RaiseEvent GridPaletteRowDeleted(Me, New GridPaletteRowChangeEvent(CType(e.Row,GridPaletteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GridPaletteRowDeletingEvent) Is Nothing) Then
                RaiseEvent GridPaletteRowDeleting(Me, New GridPaletteRowChangeEvent(CType(e.Row,GridPaletteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGridPaletteRow(ByVal row As GridPaletteRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
