' Stand-in for the GridEX grid control: shows its DataSource (a DataTable, DataView or list of
' objects) in a DataGridView, in the columns of its current layout or else of the source's fields,
' and raises LinkClicked, ColumnButtonClick, SelectionChanged, ExpandingRow (card view),
' InitCustomEdit and EndCustomEdit when the user clicks, selects, expands a card or edits a cell.
Imports System.ComponentModel
Imports System.Xml.Linq

Public Class GridEX
    Inherits UserControl
    Implements ISupportInitialize

    Private WithEvents _grid As New DataGridView
    Private ReadOnly _binding As New BindingSource
    Private ReadOnly _expandedRows As New HashSet(Of DataGridViewRow)
    Private _dataSource As Object
    Private _view As View = View.TableView
    Private _customEditor As Control
    Private _customEditCell As DataGridViewCell
    Private _valueListEditor As ComboBox
    Private _layoutLoaded As Boolean
    Private _selectedRow As DataGridViewRow
    Private _columnsFromLayout As Boolean

    Public Event LinkClicked(sender As Object, e As ColumnActionEventArgs)
    Public Event ColumnButtonClick(sender As Object, e As ColumnActionEventArgs)
    Public Event SelectionChanged(sender As Object, e As EventArgs)
    Public Event ExpandingRow(sender As Object, e As RowActionCancelEventArgs)
    Public Event InitCustomEdit(sender As Object, e As InitCustomEditEventArgs)
    Public Event EndCustomEdit(sender As Object, e As EndCustomEditEventArgs)
    Public Event [Error](sender As Object, e As ErrorEventArgs)

    Public Sub New()
        RootTable = New GridEXTable(Me)
        With _grid
            .Dock = DockStyle.Fill
            .AutoGenerateColumns = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeRows = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .ShowCellToolTips = True
            .EnableHeadersVisualStyles = False
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            .BackgroundColor = SystemColors.Window
        End With
        Controls.Add(_grid)
    End Sub

#Region "Properties the designer and the client set"

    Public Property AllowCardSizing As Boolean
    ''' <summary>True lets the user delete the selected row with the Delete key.</summary>
    Public Property AllowDelete As InheritableBoolean
        Get
            Return If(_grid.AllowUserToDeleteRows, InheritableBoolean.True, InheritableBoolean.False)
        End Get
        Set(value As InheritableBoolean)
            _grid.AllowUserToDeleteRows = value = InheritableBoolean.True
        End Set
    End Property
    Public Property AlternatingColors As Boolean
    Public Property AutomaticSort As Boolean = True
    Private _cardWidth As Integer
    Public Property CardWidth As Integer
        Get
            Return _cardWidth
        End Get
        Set(value As Integer)
            _cardWidth = value
            LayoutCards()
        End Set
    End Property
    Public Property ColumnAutoSizeMode As ColumnAutoSizeMode
    Public Property FilterMode As FilterMode
    Public Property GridLineStyle As GridLineStyle = GridLineStyle.Solid
    Public Property GroupByBoxVisible As Boolean = True
    Public Property ImageList As ImageList
    Public Property OwnerDrawnAreas As GridEXOwnerDrawnArea
    Public Property ShowErrors As Boolean = True
    Public Property ThemedAreas As ThemedArea
    Public Property DesignTimeLayout As GridEXLayout
    Public ReadOnly Property Layouts As New GridEXLayoutCollection
    Public ReadOnly Property RootTable As GridEXTable
    Public ReadOnly Property ControlStyle As New GridEXControlStyle
    Public ReadOnly Property EditorsControlStyle As New GridEXControlStyle
    Public ReadOnly Property RowFormatStyle As New GridEXFormatStyle
    Public ReadOnly Property AlternatingRowFormatStyle As New GridEXFormatStyle
    Public ReadOnly Property HeaderFormatStyle As New GridEXFormatStyle
    Public ReadOnly Property SelectedFormatStyle As New GridEXFormatStyle
    Public ReadOnly Property CardCaptionFormatStyle As New GridEXFormatStyle
    Public ReadOnly Property CardColumnHeaderFormatStyle As New GridEXFormatStyle
    Public ReadOnly Property PreviewRowFormatStyle As New GridEXFormatStyle

    Public Shadows Property BorderStyle As BorderStyle
        Get
            Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, BorderStyle.None, If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D, BorderStyle.Sunken, BorderStyle.Flat))
        End Get
        Set(value As BorderStyle)
            MyBase.BorderStyle = If(value = BorderStyle.None, System.Windows.Forms.BorderStyle.None, If(value = BorderStyle.Sunken, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
        End Set
    End Property

    Public Property GridLineColor As Color
        Get
            Return _grid.GridColor
        End Get
        Set(value As Color)
            _grid.GridColor = value
        End Set
    End Property

    Public Property View As View
        Get
            Return _view
        End Get
        Set(value As View)
            _view = value
            ApplyStyles()
        End Set
    End Property

    ''' <summary>None ends the edit of the current cell.</summary>
    Public Property EditMode As EditMode
        Get
            Return If(_grid.IsCurrentCellInEditMode OrElse _customEditor IsNot Nothing, EditMode.EditOn, EditMode.None)
        End Get
        Set(value As EditMode)
            If value = EditMode.None Then
                EndCustomEditor(False)
                _grid.EndEdit()
            End If
        End Set
    End Property

    ''' <summary>Setting it shows the source's rows in the columns of the current layout.</summary>
    Public Property DataSource As Object
        Get
            Return _dataSource
        End Get
        Set(value As Object)
            _dataSource = value
            Bind()
        End Set
    End Property

    Public ReadOnly Property SelectedItems As GridEXSelectedItemCollection
        Get
            Dim items As New List(Of GridEXSelectedItem)
            Dim rows = _grid.SelectedRows.Cast(Of DataGridViewRow)().OrderBy(Function(r) r.Index).ToList()
            If rows.Count = 0 AndAlso _grid.CurrentRow IsNot Nothing Then rows.Add(_grid.CurrentRow)
            For Each row In rows
                items.Add(New GridEXSelectedItem(New GridEXRow(Me, row)))
            Next
            Return New GridEXSelectedItemCollection(items)
        End Get
    End Property

    ''' <summary>The layout the grid shows; setting its LayoutString applies it.</summary>
    Public ReadOnly Property CurrentLayout As GridEXLayout
        Get
            Dim layout = GetCurrentLayout()
            If layout Is Nothing Then
                layout = New GridEXLayout With {.Key = "Default", .IsCurrentLayout = True}
                Layouts.Add(layout)
            End If
            layout.Owner = Me
            Return layout
        End Get
    End Property

#End Region

#Region "Methods the client calls"

    ''' <summary>The rows shown, in their order.</summary>
    Public Function GetRows() As GridEXRow()
        Return _grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) New GridEXRow(Me, r)).ToArray()
    End Function

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        LoadLayoutColumns()
        Bind()
    End Sub

    ''' <summary>Shows the source's current values again.</summary>
    Public Sub Refetch()
        _binding.ResetBindings(False)
        FillPathCells()
    End Sub

    ''' <summary>Commits the edit of the current cell to the row's item.</summary>
    Public Sub UpdateData()
        EndCustomEditor(True)
        _grid.EndEdit()
        _binding.EndEdit()
    End Sub

    Public Sub AutoSizeColumns()
        _grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Public Sub RemoveFilters()
        RootTable.RemoveFilter()
    End Sub

    ''' <summary>Shows every card of the card view with its first line only.</summary>
    Public Sub CollapseCards()
        _expandedRows.Clear()
        For Each row As DataGridViewRow In _grid.Rows
            row.Height = _grid.RowTemplate.Height
        Next
    End Sub

#End Region

#Region "Binding"

    Private Function GetCurrentLayout() As GridEXLayout
        If DesignTimeLayout IsNot Nothing AndAlso Not String.IsNullOrEmpty(DesignTimeLayout.StoredLayoutString) Then Return DesignTimeLayout
        Return Layouts.Where(Function(l) l.IsCurrentLayout).Concat(Layouts).FirstOrDefault()
    End Function

    ''' <summary>Takes the columns of the current layout; none when it names none.</summary>
    Private Sub LoadLayoutColumns()
        RootTable.Columns.Clear()
        Dim layout = GetCurrentLayout()
        If layout IsNot Nothing Then
            For Each column In layout.GetColumns()
                column.GridEX = Me
                RootTable.Columns.Add(column)
            Next
        End If
        _columnsFromLayout = RootTable.Columns.Count > 0
        _layoutLoaded = True
    End Sub

    ''' <summary>
    ''' Shows the source's rows in the table's columns: the layout's, which keep their settings
    ''' from one source to the next, or else one column per field of the source.
    ''' </summary>
    Private Sub Bind()
        If Not _layoutLoaded Then LoadLayoutColumns()
        _expandedRows.Clear()
        _grid.DataSource = Nothing
        _grid.Columns.Clear()

        ' The fields of the source's items: a table's columns or a class's public properties.
        Dim fields = If(_dataSource Is Nothing, PropertyDescriptorCollection.Empty, ListBindingHelper.GetListItemProperties(_dataSource))
        If Not _columnsFromLayout Then
            RootTable.Columns.Clear()
            For Each field As PropertyDescriptor In fields
                Dim column As New GridEXColumn(field.Name)
                column.DataMember = field.Name
                column.GridEX = Me
                RootTable.Columns.Add(column)
            Next
        End If

        For Each column In RootTable.Columns
            Dim field = If(column.DataMember Is Nothing, Nothing, fields.Find(column.DataMember, True))
            Dim gridColumn As DataGridViewColumn
            ' A picture column bound to a field of text shows the text.
            If (field Is Nothing AndAlso column.ColumnType = ColumnType.PictureBox) OrElse (field IsNot Nothing AndAlso (GetType(Image).IsAssignableFrom(field.PropertyType) OrElse field.PropertyType Is GetType(Byte()))) Then
                gridColumn = New DataGridViewImageColumn() With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
            Else
                gridColumn = New DataGridViewTextBoxColumn()
            End If
            gridColumn.Name = column.Key
            column.IsPath = field Is Nothing
            If field IsNot Nothing Then gridColumn.DataPropertyName = field.Name
            gridColumn.SortMode = If(AutomaticSort AndAlso field IsNot Nothing, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            _grid.Columns.Add(gridColumn)
            column.DataGridViewColumn = gridColumn
        Next

        ' The binding starts again, so a list that shrank since it was last shown is read anew.
        _binding.DataSource = Nothing
        If _dataSource IsNot Nothing Then
            _binding.DataSource = _dataSource
            _grid.DataSource = _binding
        End If
        ApplyStyles()
        FillPathCells()
    End Sub

    ''' <summary>Shows the source again in the columns of the current layout.</summary>
    Friend Sub ApplyLayout()
        LoadLayoutColumns()
        Bind()
    End Sub

    ''' <summary>The columns as they are now (order, width, visibility), as a layout string.</summary>
    Friend Function GetLayoutString() As String
        Dim columns As New XElement("Columns")
        For Each column In RootTable.Columns.OrderBy(Function(c) c.DataGridViewColumn.DisplayIndex)
            Dim element As New XElement("Column", New XAttribute("Key", column.Key), New XAttribute("Caption", If(column.Caption, column.Key)),
                New XAttribute("Visible", column.Visible), New XAttribute("Width", column.Width), New XAttribute("ColumnType", column.ColumnType),
                New XAttribute("EditType", column.EditType), New XAttribute("ButtonStyle", column.ButtonStyle), New XAttribute("WordWrap", column.WordWrap),
                New XAttribute("MaxLines", column.MaxLines), New XAttribute("CardCaption", column.CardCaption))
            If column.DataMember IsNot Nothing Then element.Add(New XAttribute("DataMember", column.DataMember))
            If Not String.IsNullOrEmpty(column.FormatString) Then element.Add(New XAttribute("FormatString", column.FormatString))
            columns.Add(element)
        Next
        Return New XElement("GridEXLayoutData", New XElement("RootTable", columns)).ToString()
    End Function

    Friend Function IsRowExpanded(row As DataGridViewRow) As Boolean
        Return _expandedRows.Contains(row)
    End Function

    Friend Sub SetRowExpanded(row As DataGridViewRow, expanded As Boolean)
        If expanded Then
            _expandedRows.Add(row)
            _grid.AutoResizeRow(row.Index, DataGridViewAutoSizeRowMode.AllCells)
        Else
            _expandedRows.Remove(row)
            row.Height = _grid.RowTemplate.Height
        End If
    End Sub

    ''' <summary>Fills the columns that show a property path (or nothing) of the row's item.</summary>
    Private Sub FillPathCells()
        For Each column In RootTable.Columns.Where(Function(c) c.IsPath AndAlso c.DataMember IsNot Nothing)
            For Each row As DataGridViewRow In _grid.Rows
                row.Cells(column.DataGridViewColumn.Index).Value = GetPathValue(row.DataBoundItem, column.DataMember)
            Next
        Next
    End Sub

    Private Shared Function GetPathValue(item As Object, path As String) As Object
        For Each part In path.Split("."c)
            If item Is Nothing Then Return Nothing
            Dim field = TypeDescriptor.GetProperties(item).Find(part, True)
            If field Is Nothing Then Return Nothing
            item = field.GetValue(item)
        Next
        Return item
    End Function

    Friend Shared Sub SetPathValue(item As Object, path As String, value As Object)
        Dim names = path.Split("."c)
        For Each part In names.Take(names.Length - 1)
            item = GetPathValue(item, part)
        Next
        Dim field = If(item Is Nothing, Nothing, TypeDescriptor.GetProperties(item).Find(names.Last(), True))
        If field Is Nothing OrElse field.IsReadOnly Then Return
        field.SetValue(item, If(value Is Nothing OrElse IsDBNull(value), Nothing, Convert.ChangeType(value, If(Nullable.GetUnderlyingType(field.PropertyType), field.PropertyType))))
    End Sub

    Friend Sub ApplyFilter()
        Dim condition = RootTable.FilterCondition
        If condition Is Nothing Then
            _binding.RemoveFilter()
        Else
            _binding.Filter = condition.ToRowFilter()
        End If
        FillPathCells()
        CollapseCards()
    End Sub

    Private Sub ApplyStyles()
        Dim font = Me.Font
        RowFormatStyle.ApplyTo(_grid.DefaultCellStyle, font)
        _grid.AlternatingRowsDefaultCellStyle = New DataGridViewCellStyle()
        If AlternatingColors Then AlternatingRowFormatStyle.ApplyTo(_grid.AlternatingRowsDefaultCellStyle, font)
        HeaderFormatStyle.ApplyTo(_grid.ColumnHeadersDefaultCellStyle, font)
        If Not SelectedFormatStyle.BackColor.IsEmpty Then _grid.DefaultCellStyle.SelectionBackColor = SelectedFormatStyle.BackColor
        ' The card view shows one card per row, wrapping its text, without column headers.
        Dim cards = _view = View.CardView
        _grid.ColumnHeadersVisible = Not cards
        _grid.DefaultCellStyle.WrapMode = If(cards, DataGridViewTriState.True, DataGridViewTriState.False)
        _grid.RowHeadersVisible = cards
        _grid.RowHeadersWidth = If(cards, 20, _grid.RowHeadersWidth)
        For Each column In RootTable.Columns.Where(Function(c) c.CardCaption)
            CardCaptionFormatStyle.ApplyTo(column.DataGridViewColumn.DefaultCellStyle, font)
        Next
        LayoutCards()
    End Sub

    ''' <summary>
    ''' In card view the visible columns share the card's width (CardWidth, else the grid's);
    ''' pictures get a small square.
    ''' </summary>
    Private Sub LayoutCards()
        If _view <> View.CardView Then Return
        Dim visible = RootTable.Columns.Where(Function(c) c.Visible AndAlso c.DataGridViewColumn IsNot Nothing).ToList()
        Dim pictures = visible.Where(Function(c) TypeOf c.DataGridViewColumn Is DataGridViewImageColumn).ToList()
        Dim texts = visible.Except(pictures).ToList()
        Dim width = If(CardWidth > 0, Math.Min(CardWidth, _grid.ClientSize.Width), _grid.ClientSize.Width) - _grid.RowHeadersWidth - 4
        For Each column In pictures
            column.DataGridViewColumn.Width = 32
        Next
        For Each column In texts
            column.DataGridViewColumn.Width = Math.Max(20, (width - 32 * pictures.Count) \ Math.Max(1, texts.Count))
        Next
    End Sub

    Friend Sub ColumnChanged()
        LayoutCards()
    End Sub

    Private Sub Grid_Resize(sender As Object, e As EventArgs) Handles _grid.Resize
        LayoutCards()
    End Sub

    Protected Overrides Sub OnContextMenuChanged(e As EventArgs)
        MyBase.OnContextMenuChanged(e)
        _grid.ContextMenu = ContextMenu
    End Sub

#End Region

#Region "User actions"

    Private Function ColumnAt(columnIndex As Integer) As GridEXColumn
        If columnIndex < 0 Then Return Nothing
        Return RootTable.Columns.FirstOrDefault(Function(c) c.DataGridViewColumn.Index = columnIndex)
    End Function

    Private Sub Grid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles _grid.CellClick
        Dim column = ColumnAt(e.ColumnIndex)
        If column Is Nothing OrElse e.RowIndex < 0 Then Return
        _grid.CurrentCell = _grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        ' As in the grid stood in for, a click starts the edit of a custom or drop-down cell.
        If Not _grid.CurrentCell.ReadOnly AndAlso (column.EditType = EditType.Custom OrElse column.ValueList.Count > 0) Then _grid.BeginEdit(False)
        ' A card's caption is clicked as a link is.
        If column.ColumnType = ColumnType.Link OrElse (_view = View.CardView AndAlso column.CardCaption) Then RaiseEvent LinkClicked(Me, New ColumnActionEventArgs(column))
        If column.HasButton Then RaiseEvent ColumnButtonClick(Me, New ColumnActionEventArgs(column))
    End Sub

    ''' <summary>In card view a click on a card's header expands it to show all its text, or collapses it.</summary>
    Private Sub Grid_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles _grid.RowHeaderMouseClick
        If _view <> View.CardView OrElse e.RowIndex < 0 Then Return
        Dim row = _grid.Rows(e.RowIndex)
        If IsRowExpanded(row) Then
            SetRowExpanded(row, False)
            Return
        End If
        Dim args As New RowActionCancelEventArgs(New GridEXRow(Me, row))
        RaiseEvent ExpandingRow(Me, args)
        If Not args.Cancel Then SetRowExpanded(row, True)
    End Sub

    ''' <summary>Raised when another row is selected, not on each move within the row.</summary>
    Private Sub Grid_SelectionChanged(sender As Object, e As EventArgs) Handles _grid.SelectionChanged
        Dim selected = If(_grid.SelectedRows.Count > 0, _grid.SelectedRows(0), _grid.CurrentRow)
        If selected Is _selectedRow Then Return
        _selectedRow = selected
        RaiseEvent SelectionChanged(Me, e)
    End Sub

    Private Sub Grid_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles _grid.DataBindingComplete
        FillPathCells()
    End Sub

    ''' <summary>Pictures held as bytes are shown as images; an empty picture shows nothing.</summary>
    Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles _grid.CellFormatting
        If e.ColumnIndex < 0 OrElse Not TypeOf _grid.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then Return
        If TypeOf e.Value Is Byte() Then
            e.Value = Image.FromStream(New IO.MemoryStream(DirectCast(e.Value, Byte())))
        ElseIf Not TypeOf e.Value Is Image Then
            e.Value = New Bitmap(1, 1)
        End If
        e.FormattingApplied = True
    End Sub

    Private Sub Grid_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles _grid.CellPainting
        ' A button column shows its image at the right of the cell.
        Dim column = ColumnAt(e.ColumnIndex)
        If e.RowIndex < 0 OrElse column Is Nothing OrElse Not column.HasButton Then Return
        Dim image = If(column.ButtonImage, column.Image)
        If image Is Nothing Then Return
        e.Paint(e.CellBounds, DataGridViewPaintParts.All)
        Dim size = Math.Min(e.CellBounds.Height - 2, image.Height)
        e.Graphics.DrawImage(image, New Rectangle(e.CellBounds.Right - size - 2, e.CellBounds.Top + (e.CellBounds.Height - size) \ 2, size, size))
        e.Handled = True
    End Sub

    ''' <summary>A custom column is edited in the control the InitCustomEdit handler gives.</summary>
    Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles _grid.CellBeginEdit
        Dim column = ColumnAt(e.ColumnIndex)
        If column Is Nothing OrElse (column.EditType <> EditType.Custom AndAlso column.ValueList.Count = 0) Then Return
        e.Cancel = True
        Dim cell = _grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        If column.EditType = EditType.Custom Then
            Dim args As New InitCustomEditEventArgs(New GridEXRow(Me, cell.OwningRow), column, cell.Value)
            RaiseEvent InitCustomEdit(Me, args)
            If args.EditControl Is Nothing Then Return
            _customEditor = args.EditControl
        Else
            ' A value list column is edited by choosing one of the list's texts.
            _valueListEditor = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
            _valueListEditor.Items.AddRange(column.ValueList.Select(Function(item) item.Text).ToArray())
            _valueListEditor.SelectedIndex = column.ValueList.ToList().FindIndex(Function(item) Object.Equals(item.Value, cell.Value))
            AddHandler _valueListEditor.SelectionChangeCommitted, AddressOf CustomEditor_Leave
            _customEditor = _valueListEditor
        End If
        _customEditCell = cell
        _grid.Controls.Add(_customEditor)
        _customEditor.Bounds = _grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        _customEditor.Visible = True
        _customEditor.BringToFront()
        AddHandler _customEditor.Leave, AddressOf CustomEditor_Leave
        AddHandler _customEditor.PreviewKeyDown, AddressOf CustomEditor_PreviewKeyDown
        AddHandler _customEditor.KeyDown, AddressOf CustomEditor_KeyDown
        _customEditor.Focus()
    End Sub

    Private Sub CustomEditor_Leave(sender As Object, e As EventArgs)
        EndCustomEditor(True)
    End Sub

    ''' <summary>Enter and Escape go to the editor; the grid would take them to move to the next row.</summary>
    Private Sub CustomEditor_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs)
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Escape Then e.IsInputKey = True
    End Sub

    Private Sub CustomEditor_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then EndCustomEditor(True)
        If e.KeyCode = Keys.Escape Then EndCustomEditor(False)
    End Sub

    ''' <summary>Closes the custom editor; raises EndCustomEdit when the edit is to be kept.</summary>
    Private Sub EndCustomEditor(keep As Boolean)
        Dim editor = _customEditor
        If editor Is Nothing Then Return
        _customEditor = Nothing
        RemoveHandler editor.Leave, AddressOf CustomEditor_Leave
        RemoveHandler editor.PreviewKeyDown, AddressOf CustomEditor_PreviewKeyDown
        RemoveHandler editor.KeyDown, AddressOf CustomEditor_KeyDown
        Dim column = ColumnAt(_customEditCell.ColumnIndex)
        editor.Visible = False
        If editor Is _valueListEditor Then
            _valueListEditor = Nothing
            If keep AndAlso DirectCast(editor, ComboBox).SelectedIndex >= 0 Then
                Dim cell As New GridEXCell(Me, _customEditCell, column)
                cell.Value = column.ValueList(DirectCast(editor, ComboBox).SelectedIndex).Value
                _binding.EndEdit()
            End If
            editor.Dispose()
        ElseIf keep Then
            RaiseEvent EndCustomEdit(Me, New EndCustomEditEventArgs(New GridEXRow(Me, _customEditCell.OwningRow), column, editor))
        End If
        _grid.Focus()
        _grid.InvalidateRow(_customEditCell.RowIndex)
    End Sub

    Private Sub Grid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles _grid.CellEndEdit
        ' A path column's edit is written to the row's item.
        Dim column = ColumnAt(e.ColumnIndex)
        If column IsNot Nothing AndAlso column.IsPath AndAlso column.DataMember IsNot Nothing Then
            Dim cell = _grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
            SetPathValue(cell.OwningRow.DataBoundItem, column.DataMember, cell.Value)
        End If
    End Sub

    Private Sub Grid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles _grid.DataError
        ' A value the field cannot take is refused and the cell keeps its old value.
        e.ThrowException = False
        Dim args As New ErrorEventArgs(e.Exception, ShowErrors)
        RaiseEvent [Error](Me, args)
        If args.DisplayErrorMessage Then MessageBox.Show(e.Exception.Message, "Invalid value", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        e.Cancel = True
    End Sub

#End Region

End Class
