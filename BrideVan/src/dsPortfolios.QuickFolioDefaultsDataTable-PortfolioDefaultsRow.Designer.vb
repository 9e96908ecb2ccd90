Option Strict Off
Option Explicit On

Partial Public Class dsPortfolios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QuickFolioDefaultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of QuickFolioDefaultsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QuickFolioDefaultsRowChangingEvent) Is Nothing) Then
                RaiseEvent QuickFolioDefaultsRowChanging(Me, New QuickFolioDefaultsRowChangeEvent(CType(e.Row,QuickFolioDefaultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QuickFolioDefaultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent QuickFolioDefaultsRowDeleted(Me, New QuickFolioDefaultsRowChangeEvent(CType(e.Row,QuickFolioDefaultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QuickFolioDefaultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent QuickFolioDefaultsRowDeleting(Me, New QuickFolioDefaultsRowChangeEvent(CType(e.Row,QuickFolioDefaultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQuickFolioDefaultsRow(ByVal row As QuickFolioDefaultsRow)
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
            attribute2.FixedValue = "QuickFolioDefaultsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PortfolioGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePortfolioGroups As PortfolioGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePortfolioGroups = CType(Me.Table,PortfolioGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Group_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolioGroups.Group_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolioGroups.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Owner_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolioGroups.Owner_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolioGroups.Owner_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablePortfolioGroups.NameColumn),String)
            End Get
            Set
                Me(Me.tablePortfolioGroups.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Return CType(Me(Me.tablePortfolioGroups.CommentsColumn),String)
            End Get
            Set
                Me(Me.tablePortfolioGroups.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPortfoliosRows() As PortfoliosRow()
            If (Me.Table.ChildRelations("PortfolioGroups_Portfolios") Is Nothing) Then
                Return New PortfoliosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PortfolioGroups_Portfolios")),PortfoliosRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PortfoliosRow
        Inherits Global.System.Data.DataRow
        
        Private tablePortfolios As PortfoliosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePortfolios = CType(Me.Table,PortfoliosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Portfolio_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolios.Portfolio_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolios.Portfolio_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Group_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolios.Group_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolios.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfolioType_ID() As Byte
            Get
                Return CType(Me(Me.tablePortfolios.PortfolioType_IDColumn),Byte)
            End Get
            Set
                Me(Me.tablePortfolios.PortfolioType_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablePortfolios.NameColumn),String)
            End Get
            Set
                Me(Me.tablePortfolios.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Return CType(Me(Me.tablePortfolios.CommentsColumn),String)
            End Get
            Set
                Me(Me.tablePortfolios.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Owner_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolios.Owner_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolios.Owner_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios.Temp_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp_ID' in table 'Portfolios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios.Temp_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfolioMode() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios.PortfolioModeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortfolioMode' in table 'Portfolios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios.PortfolioModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GraphColor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios.GraphColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GraphColor' in table 'Portfolios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios.GraphColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsBackTest() As Boolean
            Get
                Return CType(Me(Me.tablePortfolios.IsBackTestColumn),Boolean)
            End Get
            Set
                Me(Me.tablePortfolios.IsBackTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfolioGroupsRow() As PortfolioGroupsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PortfolioGroups_Portfolios")),PortfolioGroupsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PortfolioGroups_Portfolios"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemp_IDNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios.Temp_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemp_IDNull()
            Me(Me.tablePortfolios.Temp_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPortfolioModeNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios.PortfolioModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPortfolioModeNull()
            Me(Me.tablePortfolios.PortfolioModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGraphColorNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios.GraphColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGraphColorNull()
            Me(Me.tablePortfolios.GraphColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPortfolioSituationsRows() As PortfolioSituationsRow()
            If (Me.Table.ChildRelations("FK_Portfolios_PortfolioSituations") Is Nothing) Then
                Return New PortfolioSituationsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Portfolios_PortfolioSituations")),PortfolioSituationsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCurrentHoldings_BTRows() As CurrentHoldings_BTRow()
            If (Me.Table.ChildRelations("FK_Portfolios_CurrentHoldings_BT") Is Nothing) Then
                Return New CurrentHoldings_BTRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Portfolios_CurrentHoldings_BT")),CurrentHoldings_BTRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPortfolios_NoCurrent_BTRows() As Portfolios_NoCurrent_BTRow()
            If (Me.Table.ChildRelations("FK_Portfolios_Portfolios_NoCurrent_BT") Is Nothing) Then
                Return New Portfolios_NoCurrent_BTRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Portfolios_Portfolios_NoCurrent_BT")),Portfolios_NoCurrent_BTRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPortfolioLogRows() As PortfolioLogRow()
            If (Me.Table.ChildRelations("Portfolios_PortfolioLog") Is Nothing) Then
                Return New PortfolioLogRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Portfolios_PortfolioLog")),PortfolioLogRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCurrentHoldingsRows() As CurrentHoldingsRow()
            If (Me.Table.ChildRelations("Portfolios_CurrentHoldings") Is Nothing) Then
                Return New CurrentHoldingsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Portfolios_CurrentHoldings")),CurrentHoldingsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPortfolios_NoCurrentRows() As Portfolios_NoCurrentRow()
            If (Me.Table.ChildRelations("Portfolios_Portfolios_NoCurrent") Is Nothing) Then
                Return New Portfolios_NoCurrentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Portfolios_Portfolios_NoCurrent")),Portfolios_NoCurrentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPortfolios_StaticRows() As Portfolios_StaticRow()
            If (Me.Table.ChildRelations("Portfolios_Portfolios_Static") Is Nothing) Then
                Return New Portfolios_StaticRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Portfolios_Portfolios_Static")),Portfolios_StaticRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPortfolioMonitorsRows() As PortfolioMonitorsRow()
            If (Me.Table.ChildRelations("Portfolios_PortfolioMonitors") Is Nothing) Then
                Return New PortfolioMonitorsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Portfolios_PortfolioMonitors")),PortfolioMonitorsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTransactionsRows() As TransactionsRow()
            If (Me.Table.ChildRelations("Portfolios_Transactions") Is Nothing) Then
                Return New TransactionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Portfolios_Transactions")),TransactionsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Portfolios_StaticRow
        Inherits Global.System.Data.DataRow
        
        Private tablePortfolios_Static As Portfolios_StaticDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePortfolios_Static = CType(Me.Table,Portfolios_StaticDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Portfolio_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolios_Static.Portfolio_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolios_Static.Portfolio_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionType() As Byte
            Get
                Return CType(Me(Me.tablePortfolios_Static.CommissionTypeColumn),Byte)
            End Get
            Set
                Me(Me.tablePortfolios_Static.CommissionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionData() As String
            Get
                Return CType(Me(Me.tablePortfolios_Static.CommissionDataColumn),String)
            End Get
            Set
                Me(Me.tablePortfolios_Static.CommissionDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinInitMargin() As Decimal
            Get
                Return CType(Me(Me.tablePortfolios_Static.MinInitMarginColumn),Decimal)
            End Get
            Set
                Me(Me.tablePortfolios_Static.MinInitMarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialInvestment() As Decimal
            Get
                Return CType(Me(Me.tablePortfolios_Static.InitialInvestmentColumn),Decimal)
            End Get
            Set
                Me(Me.tablePortfolios_Static.InitialInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashInterestRate() As Decimal
            Get
                Return CType(Me(Me.tablePortfolios_Static.CashInterestRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablePortfolios_Static.CashInterestRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarginInterestRate() As Decimal
            Get
                Return CType(Me(Me.tablePortfolios_Static.MarginInterestRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablePortfolios_Static.MarginInterestRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseMargin() As Boolean
            Get
                Return CType(Me(Me.tablePortfolios_Static.UseMarginColumn),Boolean)
            End Get
            Set
                Me(Me.tablePortfolios_Static.UseMarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInterest() As Boolean
            Get
                Return CType(Me(Me.tablePortfolios_Static.UseInterestColumn),Boolean)
            End Get
            Set
                Me(Me.tablePortfolios_Static.UseInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfoliosRow() As PortfoliosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Portfolios_Portfolios_Static")),PortfoliosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Portfolios_Portfolios_Static"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PortfolioDefaultsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePortfolioDefaults As PortfolioDefaultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePortfolioDefaults = CType(Me.Table,PortfolioDefaultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Owner_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolioDefaults.Owner_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.Owner_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionType() As Byte
            Get
                Return CType(Me(Me.tablePortfolioDefaults.CommissionTypeColumn),Byte)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.CommissionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionData() As String
            Get
                Return CType(Me(Me.tablePortfolioDefaults.CommissionDataColumn),String)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.CommissionDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinInitMargin() As Decimal
            Get
                Return CType(Me(Me.tablePortfolioDefaults.MinInitMarginColumn),Decimal)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.MinInitMarginColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
