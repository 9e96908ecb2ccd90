' Stand-in for the parts of the GridEX grid control that the analyzer client uses: columns, rows,
' cells, selection, filter conditions, value lists, layouts, styles and event arguments.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Xml.Linq

''' <summary>Colours, font and alignment of one area of the grid.</summary>
Public Class GridEXFormatStyle
    Public Property BackColor As Color = Color.Empty
    Public Property ForeColor As Color = Color.Empty
    Public Property Font As Font
    Public Property FontBold As TriState = TriState.Empty
    Public Property TextAlignment As TextAlignment = TextAlignment.Empty
    Public Property LineAlignment As TextAlignment = TextAlignment.Empty
    Public Property Appearance As Appearance

    ''' <summary>Copies what is set onto a cell style; baseFont is the grid's font.</summary>
    Friend Sub ApplyTo(style As DataGridViewCellStyle, baseFont As Font)
        If Not BackColor.IsEmpty Then style.BackColor = BackColor
        If Not ForeColor.IsEmpty Then style.ForeColor = ForeColor
        Dim f = If(Font, baseFont)
        If FontBold = TriState.True Then f = New Font(f, f.Style Or FontStyle.Bold)
        If Font IsNot Nothing OrElse FontBold = TriState.True Then style.Font = f
        If TextAlignment <> TextAlignment.Empty OrElse LineAlignment <> TextAlignment.Empty Then
            Dim vertical = If(LineAlignment = TextAlignment.Far, 2, 0)
            Dim horizontal = If(TextAlignment = TextAlignment.Far, 2, 0)
            ' DataGridViewContentAlignment: TopLeft 1, TopCenter 2, TopRight 4, MiddleLeft 16 ... BottomRight 1024.
            style.Alignment = CType(1 << (vertical * 4 + horizontal), DataGridViewContentAlignment)
        End If
    End Sub
End Class

Public Class GridEXControlStyle
    Public Property ButtonAppearance As ButtonAppearance
End Class

''' <summary>
''' A saved arrangement of the grid's columns. LayoutString is XML:
''' &lt;GridEXLayoutData&gt;&lt;RootTable&gt;&lt;Columns&gt; then one element per column (any name) whose
''' attributes or child elements give Key, Caption, DataMember, Visible, Width, FormatString,
''' ColumnType, EditType, ButtonStyle, WordWrap, MaxLines and CardCaption. DataMember may be a
''' property path (OptionTrade.StrikePrice); a column without one is unbound.
''' </summary>
Public Class GridEXLayout
    Private _layoutString As String

    Public Property Key As String
    Public Property IsCurrentLayout As Boolean
    ''' <summary>The grid showing this layout, which writes and applies its string.</summary>
    Friend Property Owner As GridEX

    ''' <summary>
    ''' Read from a grid's current layout it describes the grid's columns as they are now; set, it
    ''' is applied to the grid.
    ''' </summary>
    Public Property LayoutString As String
        Get
            If Owner IsNot Nothing AndAlso Owner.RootTable.Columns.Count > 0 Then Return Owner.GetLayoutString()
            Return _layoutString
        End Get
        Set(value As String)
            _layoutString = value
            If Owner IsNot Nothing Then Owner.ApplyLayout()
        End Set
    End Property

    ''' <summary>The columns the layout string names, in order; none when it names none.</summary>
    Friend ReadOnly Property StoredLayoutString As String
        Get
            Return _layoutString
        End Get
    End Property

    Friend Function GetColumns() As List(Of GridEXColumn)
        Dim columns As New List(Of GridEXColumn)
        If String.IsNullOrEmpty(_layoutString) Then Return columns
        Dim root = XElement.Parse(_layoutString)
        Dim columnList = root.Descendants("RootTable").Elements("Columns").FirstOrDefault()
        If columnList Is Nothing Then Return columns
        For Each element In columnList.Elements()
            Dim read = Function(name As String) As String
                           If element.Attribute(name) IsNot Nothing Then Return element.Attribute(name).Value
                           If element.Element(name) IsNot Nothing Then Return element.Element(name).Value
                           Return Nothing
                       End Function
            Dim column As New GridEXColumn(If(read("Key"), read("ID")))
            column.Caption = If(read("Caption"), column.Key)
            column.DataMember = If(String.IsNullOrEmpty(read("DataMember")), Nothing, read("DataMember"))
            If read("Visible") IsNot Nothing Then column.Visible = CBool(read("Visible"))
            If read("Width") IsNot Nothing Then column.Width = CInt(read("Width"))
            If read("FormatString") IsNot Nothing Then column.FormatString = read("FormatString")
            If read("ColumnType") IsNot Nothing Then column.ColumnType = CType([Enum].Parse(GetType(ColumnType), read("ColumnType")), ColumnType)
            If read("EditType") IsNot Nothing Then column.EditType = CType([Enum].Parse(GetType(EditType), read("EditType")), EditType)
            If read("ButtonStyle") IsNot Nothing Then column.ButtonStyle = CType([Enum].Parse(GetType(ButtonStyle), read("ButtonStyle")), ButtonStyle)
            If read("WordWrap") IsNot Nothing Then column.WordWrap = CBool(read("WordWrap"))
            If read("MaxLines") IsNot Nothing Then column.MaxLines = CInt(read("MaxLines"))
            If read("CardCaption") IsNot Nothing Then column.CardCaption = CBool(read("CardCaption"))
            columns.Add(column)
        Next
        Return columns
    End Function
End Class

Public Class GridEXLayoutCollection
    Inherits Collection(Of GridEXLayout)

    Public Sub AddRange(layouts As GridEXLayout())
        For Each layoutItem In layouts
            Add(layoutItem)
        Next
    End Sub
End Class

''' <summary>A column of the grid, found in RootTable.Columns by its key.</summary>
Public Class GridEXColumn
    Private _column As DataGridViewColumn
    Private _caption As String
    Private _visible As Boolean = True
    Private _width As Integer
    Private _wordWrap As Boolean
    Private _formatString As String
    Private _columnType As ColumnType
    Private _editType As EditType
    Private _buttonStyle As ButtonStyle
    Private _cardCaption As Boolean
    Private _gridEX As GridEX

    Friend Sub New(key As String)
        Me.Key = key
    End Sub

    Public ReadOnly Property Key As String
    Friend Property DataMember As String
    Public Property MaxLines As Integer
    Public Property ButtonImage As Image
    Public Property Image As Image

    Public Property GridEX As GridEX
        Get
            Return _gridEX
        End Get
        Friend Set(value As GridEX)
            _gridEX = value
        End Set
    End Property

    ''' <summary>When it holds items, the cell is edited by choosing one of their texts.</summary>
    Public ReadOnly Property ValueList As New GridEXValueListItemCollection

    Friend Property Caption As String
        Get
            Return _caption
        End Get
        Set(value As String)
            _caption = value
            Apply()
        End Set
    End Property

    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(value As Boolean)
            _visible = value
            Apply()
        End Set
    End Property

    Friend Property Width As Integer
        Get
            Return If(_column IsNot Nothing, _column.Width, _width)
        End Get
        Set(value As Integer)
            _width = value
            Apply()
        End Set
    End Property

    Public Property WordWrap As Boolean
        Get
            Return _wordWrap
        End Get
        Set(value As Boolean)
            _wordWrap = value
            Apply()
        End Set
    End Property

    Public Property FormatString As String
        Get
            Return _formatString
        End Get
        Set(value As String)
            _formatString = value
            Apply()
        End Set
    End Property

    Public Property ColumnType As ColumnType
        Get
            Return _columnType
        End Get
        Set(value As ColumnType)
            _columnType = value
            Apply()
        End Set
    End Property

    Public Property EditType As EditType
        Get
            Return _editType
        End Get
        Set(value As EditType)
            _editType = value
            Apply()
        End Set
    End Property

    Public Property ButtonStyle As ButtonStyle
        Get
            Return _buttonStyle
        End Get
        Set(value As ButtonStyle)
            _buttonStyle = value
            Apply()
        End Set
    End Property

    ''' <summary>In card view the caption column is shown bold, as the card's title.</summary>
    Public Property CardCaption As Boolean
        Get
            Return _cardCaption
        End Get
        Set(value As Boolean)
            _cardCaption = value
            Apply()
        End Set
    End Property

    ''' <summary>True when a click on the column's cells raises ColumnButtonClick.</summary>
    Friend ReadOnly Property HasButton As Boolean
        Get
            Return _buttonStyle <> ButtonStyle.NoButton OrElse ButtonImage IsNot Nothing
        End Get
    End Property

    ''' <summary>True when the column shows a property path of the row's item, filled by the grid.</summary>
    Friend Property IsPath As Boolean

    Friend Property DataGridViewColumn As DataGridViewColumn
        Get
            Return _column
        End Get
        Set(value As DataGridViewColumn)
            _column = value
            If _width > 0 Then _column.Width = _width
            Apply()
        End Set
    End Property

    Private Sub Apply()
        If _column Is Nothing Then Return
        If GridEX IsNot Nothing Then GridEX.ColumnChanged()
        _column.HeaderText = If(_caption, Key)
        _column.Visible = _visible
        If _width > 0 Then _column.Width = _width
        _column.ReadOnly = _editType = EditType.NoEdit OrElse _columnType = ColumnType.Link
        _column.DefaultCellStyle.WrapMode = If(_wordWrap, DataGridViewTriState.True, DataGridViewTriState.NotSet)
        _column.DefaultCellStyle.Format = _formatString
        Dim baseFont = If(_column.DataGridView IsNot Nothing, _column.DataGridView.Font, Control.DefaultFont)
        Dim style = FontStyle.Regular
        If _cardCaption Then style = style Or FontStyle.Bold
        If _columnType = ColumnType.Link Then
            style = style Or FontStyle.Underline
            _column.DefaultCellStyle.ForeColor = Color.Blue
        Else
            _column.DefaultCellStyle.ForeColor = Color.Empty
        End If
        _column.DefaultCellStyle.Font = If(style = FontStyle.Regular, Nothing, New Font(baseFont, style))
    End Sub
End Class

Public Class GridEXColumnCollection
    Inherits Collection(Of GridEXColumn)

    ''' <summary>The column with the key, or Nothing when there is none.</summary>
    Default Public Overloads ReadOnly Property Item(key As String) As GridEXColumn
        Get
            Return Me.FirstOrDefault(Function(c) String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase))
        End Get
    End Property
End Class

''' <summary>Raised for a value the grid cannot store; DisplayErrorMessage shows it to the user.</summary>
Public Class ErrorEventArgs
    Inherits EventArgs

    Friend Sub New(exception As Exception, displayErrorMessage As Boolean)
        Me.Exception = exception
        Me.DisplayErrorMessage = displayErrorMessage
    End Sub

    Public ReadOnly Property Exception As Exception
    Public Property DisplayErrorMessage As Boolean
End Class

''' <summary>The grid's table: its columns and the filter on its rows.</summary>
Public Class GridEXTable
    Private ReadOnly _grid As GridEX
    Private _filterCondition As GridEXFilterCondition

    Friend Sub New(grid As GridEX)
        _grid = grid
    End Sub

    Public ReadOnly Property Columns As New GridEXColumnCollection

    ''' <summary>Setting a condition shows only the rows that meet it.</summary>
    Public Property FilterCondition As GridEXFilterCondition
        Get
            Return _filterCondition
        End Get
        Set(value As GridEXFilterCondition)
            _filterCondition = value
            _grid.ApplyFilter()
        End Set
    End Property

    Public Sub RemoveFilter()
        FilterCondition = Nothing
    End Sub
End Class

''' <summary>"Column operator value"; only the operators the client uses are known.</summary>
Public Class GridEXFilterCondition
    Public Sub New(column As GridEXColumn, conditionOperator As ConditionOperator, value As Object)
        Me.Column = column
        Me.ConditionOperator = conditionOperator
        Me.Value = value
    End Sub

    Friend ReadOnly Property Column As GridEXColumn
    Friend ReadOnly Property ConditionOperator As ConditionOperator
    Friend ReadOnly Property Value As Object

    ''' <summary>The condition as a DataView row filter.</summary>
    Friend Function ToRowFilter() As String
        Dim literal As String
        If TypeOf Value Is String Then
            literal = "'" & CStr(Value).Replace("'", "''") & "'"
        Else
            literal = Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
        End If
        Return String.Format("[{0}] = {1}", If(Column.DataMember, Column.Key), literal)
    End Function
End Class

''' <summary>A row of the grid; DataRow is the item it shows (a DataRowView for a table).</summary>
Public Class GridEXRow
    Private ReadOnly _grid As GridEX
    Private ReadOnly _row As DataGridViewRow

    Friend Sub New(grid As GridEX, row As DataGridViewRow)
        _grid = grid
        _row = row
    End Sub

    Public ReadOnly Property DataRow As Object
        Get
            Return _row.DataBoundItem
        End Get
    End Property

    Public ReadOnly Property RowIndex As Integer
        Get
            Return _row.Index
        End Get
    End Property

    ''' <summary>In card view, whether the card shows all its text.</summary>
    Public Property IsExpanded As Boolean
        Get
            Return _grid.IsRowExpanded(_row)
        End Get
        Set(value As Boolean)
            _grid.SetRowExpanded(_row, value)
        End Set
    End Property

    Public ReadOnly Property Cells(key As String) As GridEXCell
        Get
            Dim column = _grid.RootTable.Columns(key)
            If column Is Nothing Then Throw New ArgumentException(String.Format("The grid has no column '{0}'.", key), "key")
            Return New GridEXCell(_grid, _row.Cells(column.DataGridViewColumn.Index), column)
        End Get
    End Property
End Class

Public Class GridEXCell
    Private ReadOnly _grid As GridEX
    Private ReadOnly _cell As DataGridViewCell
    Private ReadOnly _column As GridEXColumn

    Friend Sub New(grid As GridEX, cell As DataGridViewCell, column As GridEXColumn)
        _grid = grid
        _cell = cell
        _column = column
    End Sub

    ''' <summary>Setting it writes through to the row's item.</summary>
    Public Property Value As Object
        Get
            Return _cell.Value
        End Get
        Set(value As Object)
            _cell.Value = value
            If _column.IsPath AndAlso _column.DataMember IsNot Nothing Then GridEX.SetPathValue(_cell.OwningRow.DataBoundItem, _column.DataMember, value)
        End Set
    End Property

    Public Property ToolTipText As String
        Get
            Return _cell.ToolTipText
        End Get
        Set(value As String)
            _cell.ToolTipText = value
        End Set
    End Property
End Class

Public Class GridEXSelectedItem
    Private ReadOnly _row As GridEXRow

    Friend Sub New(row As GridEXRow)
        _row = row
    End Sub

    Public Function GetRow() As GridEXRow
        Return _row
    End Function
End Class

Public Class GridEXSelectedItemCollection
    Inherits ReadOnlyCollection(Of GridEXSelectedItem)

    Friend Sub New(items As IList(Of GridEXSelectedItem))
        MyBase.New(items)
    End Sub
End Class

''' <summary>A value and the text shown for it in a drop-down list.</summary>
Public Class GridEXValueListItem
    Public Sub New(value As Object, text As String)
        Me.Value = value
        Me.Text = text
    End Sub

    Public ReadOnly Property Value As Object
    Friend ReadOnly Property Text As String
End Class

Public Class GridEXValueListItemCollection
    Inherits Collection(Of GridEXValueListItem)
End Class

Public Class GridEXSortKey
End Class

Public Class ColumnActionEventArgs
    Inherits EventArgs

    Public Sub New(column As GridEXColumn)
        Me.Column = column
    End Sub

    Public ReadOnly Property Column As GridEXColumn
End Class

Public Class RowActionCancelEventArgs
    Inherits CancelEventArgs

    Friend Sub New(row As GridEXRow)
        Me.Row = row
    End Sub

    Public ReadOnly Property Row As GridEXRow
End Class

''' <summary>The handler puts the editor control in EditControl; Value is the cell's value.</summary>
Public Class InitCustomEditEventArgs
    Inherits EventArgs

    Friend Sub New(row As GridEXRow, column As GridEXColumn, value As Object)
        Me.Row = row
        Me.Column = column
        Me.Value = value
    End Sub

    Public ReadOnly Property Row As GridEXRow
    Public ReadOnly Property Column As GridEXColumn
    Public Property Value As Object
    Public Property EditControl As Control
End Class

''' <summary>Raised when the user leaves a custom editor; CancelUpdate discards the edit.</summary>
Public Class EndCustomEditEventArgs
    Inherits EventArgs

    Friend Sub New(row As GridEXRow, column As GridEXColumn, editControl As Control)
        Me.Row = row
        Me.Column = column
        Me.EditControl = editControl
    End Sub

    Public ReadOnly Property Row As GridEXRow
    Public ReadOnly Property Column As GridEXColumn
    Public ReadOnly Property EditControl As Control
    Public Property CancelUpdate As Boolean
End Class
