' Stand-in for the third-party grid control WinFrame.WinGrid: the grid itself. WinGrid is an owner-drawn
' WinForms control that shows the rows of its Rows (and their expanded NestedRows as a tree), the
' nested grids of NestedGridRows under their parent rows, selects, sorts, edits cells in place and
' raises the grid's events; nested grids are drawn and handled by the WinGrid they sit in.
Imports System.ComponentModel
Imports WinFrame.WinGrid.Rendering

Namespace WinFrame.WinGrid

    ''' <summary>What a grid is, whether shown by itself (WinGrid) or nested in a row (InnerGrid).</summary>
    Public Class WinGridBase
        Inherits Control

        Friend Const IndentWidth As Integer = 16
        Friend Const RowHeaderWidth As Integer = 16

        Private ReadOnly _columns As GridColumnCollection
        Private ReadOnly _rows As GridRowCollection
        Private ReadOnly _selected As SelectedElementCollection
        Private _sortColumn As GridColumn
        Private _sortDescending As Boolean
        Private _nullRepresentation As String = String.Empty
        Private _dataSource As Object
        Private _boundList As IBindingList

        Public Sub New()
            _columns = New GridColumnCollection(Me)
            _rows = New GridRowCollection(Me, Nothing)
            _selected = New SelectedElementCollection(Me)
        End Sub

        Public Event AfterEdit As EventHandler(Of GridAfterEditEventArgs)
        Public Event BeforeEdit As EventHandler(Of GridBeforeEditEventArgs)
        Public Event ValueParsing As EventHandler(Of GridValueTransformingEventArgs)
        Public Event DataError As EventHandler(Of GridDataErrorEventArgs)
        Public Event SelectionChanged As EventHandler(Of SelectionChangedEventArgs)
        Public Event RowActivated As EventHandler(Of GridRowEventArgs)
        Public Event AfterCheck As EventHandler(Of GridRowCheckEventArgs)
        Public Event SortChanged As EventHandler(Of GridEventArgs)
        Public Event ItemDrag As ItemDragEventHandler
        Public Event ActiveGridChanged As EventHandler

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property Rows As GridRowCollection
            Get
                Return _rows
            End Get
        End Property

        Public ReadOnly Property SelectedElements As SelectedElementCollection
            Get
                Return _selected
            End Get
        End Property

        Public ReadOnly Property SelectedElementCount As Integer
            Get
                Return _selected.Count
            End Get
        End Property

        ''' <summary>The NestedGridRow a nested grid is shown in; Nothing for a grid on its own.</summary>
        Public Overridable ReadOnly Property ParentElement As GridElement
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>True for the grid of a NestedGridRow.</summary>
        Public Overridable ReadOnly Property IsNested As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>The WinGrid control that shows this grid, or Nothing while it is in none.</summary>
        Friend Overridable ReadOnly Property RootGrid As WinGrid
            Get
                Return Nothing
            End Get
        End Property

        Public Property AllowPaste As Boolean
        Public Property AllowRowResize As Boolean
        Public Property AllowGroupCollapse As Boolean
        Public Property AllowMultipleSelection As Boolean
        Public Property CellDragBehavior As CellDragBehavior = CellDragBehavior.Everywhere
        Public Property ColumnClickBehavior As ColumnClickBehavior = ColumnClickBehavior.Sort
        Public Property GridLines As GridLinesDisplayType = GridLinesDisplayType.Default
        Public Property HideSelection As Boolean
        Public Property HighlightImages As Boolean = True
        Public Property ImageTextSeparation As Integer = 4
        Public Property KeyboardEditMode As KeyboardEditMode = KeyboardEditMode.Default
        Public Property MouseEditMode As MouseEditMode = MouseEditMode.DoubleClick
        Public Property ParentRowDoubleClick As ParentRowDoubleClickBehavior = ParentRowDoubleClickBehavior.ToggleExpander
        Public Property Renderer As ISandGridRenderer
        Public Property RowDragBehavior As RowDragBehavior = RowDragBehavior.Default
        Public Property RowEditMode As RowEditMode = RowEditMode.Inline
        Public Property RowHighlightType As RowHighlightType = RowHighlightType.Row
        Public Property SelectionGranularity As SelectionGranularity = SelectionGranularity.Row
        Public Property WhitespaceClickBehavior As WhitespaceClickBehavior = WhitespaceClickBehavior.ClearSelection
        Public Property ShowRootLines As Boolean = True
        Public Property ShowTreeLines As Boolean

        Private _checkBoxes As Boolean
        Private _shade As Boolean
        Private _showColumnHeaders As Boolean = True
        Private _showRowHeaders As Boolean
        Private _showTreeButtons As Boolean = True
        Private _primaryColumn As GridColumn
        Private _groupColumn As GridColumn

        Public Property CheckBoxes As Boolean
            Get
                Return _checkBoxes
            End Get
            Set(ByVal value As Boolean)
                _checkBoxes = value
                LayoutChanged()
            End Set
        End Property

        Public Property ShadeAlternateRows As Boolean
            Get
                Return _shade
            End Get
            Set(ByVal value As Boolean)
                _shade = value
                LayoutChanged()
            End Set
        End Property

        Public Property ShowColumnHeaders As Boolean
            Get
                Return _showColumnHeaders
            End Get
            Set(ByVal value As Boolean)
                _showColumnHeaders = value
                LayoutChanged()
            End Set
        End Property

        Public Property ShowRowHeaders As Boolean
            Get
                Return _showRowHeaders
            End Get
            Set(ByVal value As Boolean)
                _showRowHeaders = value
                LayoutChanged()
            End Set
        End Property

        Public Property ShowTreeButtons As Boolean
            Get
                Return _showTreeButtons
            End Get
            Set(ByVal value As Boolean)
                _showTreeButtons = value
                LayoutChanged()
            End Set
        End Property

        ''' <summary>The column that shows the tree (indent, expander, check box); Nothing: the first shown.</summary>
        Public Property PrimaryColumn As GridColumn
            Get
                Return _primaryColumn
            End Get
            Set(ByVal value As GridColumn)
                _primaryColumn = value
                LayoutChanged()
            End Set
        End Property

        ''' <summary>Top-level rows are shown in groups of equal values of this column.</summary>
        Public Property GroupColumn As GridColumn
            Get
                Return _groupColumn
            End Get
            Set(ByVal value As GridColumn)
                _groupColumn = value
                LayoutChanged()
            End Set
        End Property

        ''' <summary>The text shown for Nothing and DBNull values.</summary>
        Public Property NullRepresentation As String
            Get
                Return _nullRepresentation
            End Get
            Set(ByVal value As String)
                _nullRepresentation = If(value, String.Empty)
                LayoutChanged()
            End Set
        End Property

        ''' <summary>The column the rows were last sorted by. Setting it sorts the rows.</summary>
        Public Property SortColumn As GridColumn
            Get
                Return _sortColumn
            End Get
            Set(ByVal value As GridColumn)
                _sortColumn = value
                _sortDescending = False
                If value IsNot Nothing Then SortRows()
            End Set
        End Property

        ''' <summary>
        ''' A DataTable, DataView or other list: the grid makes a column for each field (when it has
        ''' none) and a row for each item, and follows the list's changes.
        ''' </summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                If _boundList IsNot Nothing Then RemoveHandler _boundList.ListChanged, AddressOf BoundListChanged
                _dataSource = value
                _boundList = Nothing
                Dim list As IList = Nothing
                If TypeOf value Is IListSource Then
                    list = CType(value, IListSource).GetList()
                ElseIf TypeOf value Is IList Then
                    list = CType(value, IList)
                End If
                If list IsNot Nothing AndAlso Columns.Count = 0 Then
                    For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(list)
                        Columns.Add(New GridColumn(pd.DisplayName) With {.DataPropertyName = pd.Name})
                    Next
                End If
                _boundList = TryCast(list, IBindingList)
                If _boundList IsNot Nothing Then AddHandler _boundList.ListChanged, AddressOf BoundListChanged
                FillBoundRows(list)
            End Set
        End Property

        Private Sub BoundListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged Then
                LayoutChanged()
            Else
                FillBoundRows(_boundList)
            End If
        End Sub

        Private Sub FillBoundRows(ByVal list As IList)
            Rows.Clear()
            If list Is Nothing Then Return
            For Each item As Object In list
                Rows.Add(New BoundGridRow(item))
            Next
        End Sub

        ''' <summary>A new row with a cell for each column, not yet in any collection.</summary>
        Public Function NewRow() As GridRow
            Dim r As New GridRow()
            For Each c As GridColumn In Columns
                r.Cells.Add(c.CreateCell())
            Next
            Return r
        End Function

        ''' <summary>Asks the grid on screen to lay out and draw again.</summary>
        Friend Sub LayoutChanged()
            Dim root = RootGrid
            If root IsNot Nothing Then root.InvalidateLayout()
        End Sub

        ''' <summary>Takes a row (and what is under it) out of the selection when it leaves the grid.</summary>
        Friend Sub Forget(ByVal row As GridRow)
            Dim changed As Boolean = _selected.List.RemoveAll(Function(el) el Is row OrElse (TypeOf el Is GridCell AndAlso CType(el, GridCell).ParentRow Is row)) > 0
            If changed Then OnSelectionChanged(New SelectionChangedEventArgs())
        End Sub

        Friend Function DefaultRowHeight(ByVal row As GridRow) As Integer
            Dim h As Integer = If(row._font, Font).Height + 4
            For Each c As GridCell In row.Cells
                If c.Image IsNot Nothing Then h = Math.Max(h, c.Image.Height + 4)
                If c._font IsNot Nothing Then h = Math.Max(h, c._font.Height + 4)
                If TypeOf c.GetValue() Is String AndAlso CStr(c.GetValue()).Contains(vbLf) Then
                    h = Math.Max(h, (Font.Height) * (CStr(c.GetValue()).Split(CChar(vbLf)).Length) + 6)
                End If
            Next
            Return h
        End Function

        Friend ReadOnly Property ShowVerticalLines As Boolean
            Get
                Select Case GridLines
                    Case GridLinesDisplayType.All, GridLinesDisplayType.Both, GridLinesDisplayType.Columns, GridLinesDisplayType.RowsAndColumns,
                         GridLinesDisplayType.Vertical, GridLinesDisplayType.VerticalAndHorizontal
                        Return True
                End Select
                Return False
            End Get
        End Property

        Friend ReadOnly Property ShowHorizontalLines As Boolean
            Get
                Select Case GridLines
                    Case GridLinesDisplayType.All, GridLinesDisplayType.Both, GridLinesDisplayType.RowsAndColumns,
                         GridLinesDisplayType.Horizontal, GridLinesDisplayType.VerticalAndHorizontal
                        Return True
                End Select
                Return False
            End Get
        End Property

        ''' <summary>The column the tree is drawn in.</summary>
        Friend ReadOnly Property TreeColumn As GridColumn
            Get
                If _primaryColumn IsNot Nothing AndAlso _primaryColumn._grid Is Me AndAlso _primaryColumn.Visible Then Return _primaryColumn
                For Each c As GridColumn In Columns.DisplayColumns
                    Return c
                Next
                Return Nothing
            End Get
        End Property

        ''' <summary>Whether the tree column keeps room for expanders.</summary>
        Friend _hasTree As Boolean

        ''' <summary>Draws the indent, expander and check box of a row; gives the room left for the value.</summary>
        Friend Function PaintTreePart(ByVal context As RenderingContext, ByVal row As GridRow, ByVal cell As Rectangle, ByVal level As Integer) As Rectangle
            Dim x As Integer = cell.X + level * IndentWidth
            If _hasTree Then
                If row.HasRows AndAlso ShowTreeButtons Then
                    Dim b As New Rectangle(x + 3, cell.Y + (cell.Height - 9) \ 2, 9, 9)
                    context.Graphics.FillRectangle(Brushes.White, b)
                    context.Graphics.DrawRectangle(Pens.Gray, b)
                    context.Graphics.DrawLine(Pens.Black, b.X + 2, b.Y + 4, b.Right - 2, b.Y + 4)
                    If Not row.Expanded Then context.Graphics.DrawLine(Pens.Black, b.X + 4, b.Y + 2, b.X + 4, b.Bottom - 2)
                End If
                x += IndentWidth
            End If
            If CheckBoxes Then
                ControlPaint.DrawCheckBox(context.Graphics, x + 1, cell.Y + (cell.Height - 13) \ 2, 13, 13, If(row.Checked, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
                x += IndentWidth
            End If
            Return New Rectangle(x, cell.Y, Math.Max(0, cell.Right - x), cell.Height)
        End Function

        ''' <summary>Which part of the tree column a point is on: 1 the expander, 2 the check box, 0 neither.</summary>
        Friend Function HitTreePart(ByVal row As GridRow, ByVal cellX As Integer, ByVal level As Integer, ByVal x As Integer) As Integer
            Dim p As Integer = cellX + level * IndentWidth
            If _hasTree Then
                If x >= p AndAlso x < p + IndentWidth AndAlso row.HasRows Then Return 1
                p += IndentWidth
            End If
            If CheckBoxes AndAlso x >= p AndAlso x < p + IndentWidth Then Return 2
            Return 0
        End Function

        ''' <summary>The next row shown after the given one in this grid, or Nothing.</summary>
        Friend Function NextVisibleRow(ByVal row As GridRow) As GridRow
            Dim root = RootGrid
            If root Is Nothing Then Return Nothing
            Return root.NextRowOf(Me, row)
        End Function

        ''' <summary>Sorts the rows (each level of the tree) by SortColumn.</summary>
        Friend Sub SortRows()
            Dim col = _sortColumn
            If col Is Nothing Then Return
            Dim sign As Integer = If(_sortDescending, -1, 1)
            Rows.Sort(Function(a, b) sign * CompareValues(a.GetCellValue(col), b.GetCellValue(col), col))
            LayoutChanged()
        End Sub

        Friend ReadOnly Property SortDescending As Boolean
            Get
                Return _sortDescending
            End Get
        End Property

        Friend Sub SortBy(ByVal column As GridColumn)
            If column Is _sortColumn Then
                _sortDescending = Not _sortDescending
            Else
                _sortColumn = column
                _sortDescending = False
            End If
            SortRows()
            Dim root = RootGrid
            If root IsNot Nothing Then root.OnSortChanged(New GridEventArgs())
        End Sub

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object, ByVal col As GridColumn) As Integer
            Dim an As Boolean = a Is Nothing OrElse IsDBNull(a)
            Dim bn As Boolean = b Is Nothing OrElse IsDBNull(b)
            If an OrElse bn Then Return If(an, 0, 1) - If(bn, 0, 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return CType(a, IComparable).CompareTo(b)
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then
                Return Convert.ToDouble(a).CompareTo(Convert.ToDouble(b))
            End If
            Return String.Compare(col.FormatValue(a), col.FormatValue(b), StringComparison.CurrentCultureIgnoreCase)
        End Function

        ''' <summary>Makes the element the only selected one (of every grid shown with this one).</summary>
        Public Sub SelectElement(ByVal element As GridElement)
            Dim root = RootGrid
            If root IsNot Nothing Then
                root.SetSelection(element, False)
            Else
                SetOwnSelection(element, False)
            End If
        End Sub

        Public Sub SelectRow(ByVal row As GridRow)
            SelectElement(row)
        End Sub

        Friend Sub SetOwnSelection(ByVal element As GridElement, ByVal add As Boolean)
            If Not add Then _selected.List.Clear()
            If element IsNot Nothing AndAlso Not _selected.Contains(element) Then _selected.List.Add(element)
        End Sub

        Friend Sub ClearOwnSelection()
            _selected.List.Clear()
        End Sub

        Friend Sub OnAfterEdit(ByVal e As GridAfterEditEventArgs)
            RaiseEvent AfterEdit(Me, e)
        End Sub

        Friend Sub OnBeforeEdit(ByVal e As GridBeforeEditEventArgs)
            RaiseEvent BeforeEdit(Me, e)
        End Sub

        Friend Sub OnValueParsing(ByVal e As GridValueTransformingEventArgs)
            RaiseEvent ValueParsing(Me, e)
        End Sub

        Friend Sub OnDataError(ByVal e As GridDataErrorEventArgs)
            RaiseEvent DataError(Me, e)
        End Sub

        Friend Sub OnSelectionChanged(ByVal e As SelectionChangedEventArgs)
            RaiseEvent SelectionChanged(Me, e)
        End Sub

        Friend Sub OnRowActivated(ByVal e As GridRowEventArgs)
            RaiseEvent RowActivated(Me, e)
        End Sub

        Friend Sub OnAfterCheck(ByVal e As GridRowCheckEventArgs)
            RaiseEvent AfterCheck(Me, e)
        End Sub

        Friend Sub OnSortChanged(ByVal e As GridEventArgs)
            RaiseEvent SortChanged(Me, e)
        End Sub

        Friend Sub OnItemDrag(ByVal e As ItemDragEventArgs)
            RaiseEvent ItemDrag(Me, e)
        End Sub

        Friend Sub OnActiveGridChanged(ByVal e As EventArgs)
            RaiseEvent ActiveGridChanged(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' The grid of a NestedGridRow. It is shown, and its events are raised, by the WinGrid its row is
    ''' in.
    ''' </summary>
    <ToolboxItem(False)>
    Public Class InnerGrid
        Inherits WinGridBase

        Private ReadOnly _ownerRow As NestedGridRow

        Friend Sub New(ByVal ownerRow As NestedGridRow)
            _ownerRow = ownerRow
            ShowTreeButtons = False
        End Sub

        Friend ReadOnly Property OwnerRow As NestedGridRow
            Get
                Return _ownerRow
            End Get
        End Property

        Public Overrides ReadOnly Property ParentElement As GridElement
            Get
                Return _ownerRow
            End Get
        End Property

        Public Overrides ReadOnly Property IsNested As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overrides ReadOnly Property RootGrid As WinGrid
            Get
                If _ownerRow Is Nothing Then Return Nothing
                Dim g = _ownerRow.Grid
                If g Is Nothing Then Return Nothing
                Return g.RootGrid
            End Get
        End Property

        Public Overrides Property Font As Font
            Get
                Dim root = If(_ownerRow IsNot Nothing, RootGrid, Nothing)
                If root IsNot Nothing Then Return root.Font
                Return MyBase.Font
            End Get
            Set(ByVal value As Font)
                MyBase.Font = value
            End Set
        End Property

        Public Overrides Sub Refresh()
            LayoutChanged()
        End Sub
    End Class

    ''' <summary>A row of a grid bound to a list (DataSource): it reads and writes the item's fields.</summary>
    Friend Class BoundGridRow
        Inherits GridRow

        Private ReadOnly _item As Object

        Public Sub New(ByVal item As Object)
            _item = item
        End Sub

        Private Function FieldOf(ByVal column As GridColumn) As PropertyDescriptor
            If column Is Nothing OrElse String.IsNullOrEmpty(column.DataPropertyName) Then Return Nothing
            Return TypeDescriptor.GetProperties(_item).Find(column.DataPropertyName, True)
        End Function

        Public Overrides Function GetCellValue(ByVal column As GridColumn) As Object
            Dim pd = FieldOf(column)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(_item)
        End Function

        Public Overrides Sub SetCellValue(ByVal column As GridColumn, ByVal value As Object)
            Dim pd = FieldOf(column)
            If pd Is Nothing Then Return
            pd.SetValue(_item, If(value, DBNull.Value))
            If TypeOf _item Is IEditableObject Then CType(_item, IEditableObject).EndEdit()
            RedrawNeeded()
        End Sub
    End Class

End Namespace
