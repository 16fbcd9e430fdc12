' Stand-in for the third-party grid control WinFrame.WinGrid: grid elements (rows, nested-grid rows,
' cells) and their collections.
Imports WinFrame.WinGrid.Rendering

Namespace WinFrame.WinGrid

    ''' <summary>Anything the grid shows and can select: a row or a cell.</summary>
    Public MustInherit Class GridElement
        Friend _bounds As Rectangle

        ''' <summary>The grid (top-level or nested) the element is in, or Nothing.</summary>
        Public MustOverride ReadOnly Property Grid As WinGridBase

        ''' <summary>The position of the element among its own kind: row among its siblings, cell in its row, column in its grid.</summary>
        Public MustOverride ReadOnly Property Index As Integer

        ''' <summary>The element this one is part of: a cell's row, a nested row's parent row.</summary>
        Public MustOverride ReadOnly Property ParentElement As GridElement

        Friend _font As Font

        ''' <summary>The font the element is drawn in: its own, else the one of its row or grid.</summary>
        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                Return InheritedFont
            End Get
            Set(ByVal value As Font)
                _font = value
                RedrawNeeded()
            End Set
        End Property

        Friend Overridable ReadOnly Property InheritedFont As Font
            Get
                Dim g = Grid
                Return If(g IsNot Nothing, g.Font, Control.DefaultFont)
            End Get
        End Property

        ''' <summary>Where the element was last drawn, in the coordinates of the grid control.</summary>
        Public ReadOnly Property Bounds As Rectangle
            Get
                Return _bounds
            End Get
        End Property

        ''' <summary>Whether the element is selected; setting True adds it to its grid's selection.</summary>
        Public Property Selected As Boolean
            Get
                Dim g = Grid
                Return g IsNot Nothing AndAlso g.SelectedElements.Contains(Me)
            End Get
            Set(ByVal value As Boolean)
                Dim g = Grid
                If g Is Nothing OrElse value = Selected Then Return
                Dim root = g.RootGrid
                If value AndAlso root IsNot Nothing Then
                    root.SetSelection(Me, True)
                ElseIf value Then
                    g.SetOwnSelection(Me, True)
                Else
                    g.Forget(Me)
                    g.LayoutChanged()
                End If
            End Set
        End Property

        ''' <summary>Asks the grid that shows the element to draw it again.</summary>
        Protected Sub RedrawNeeded()
            Dim g = Grid
            If g IsNot Nothing Then g.LayoutChanged()
        End Sub
    End Class

    ''' <summary>An element the keyboard focus can move between.</summary>
    Public MustInherit Class FocusableGridElement
        Inherits GridElement

        ''' <summary>The neighbour in the given direction, or Nothing at the edge.</summary>
        Public MustOverride Function GetNextElement(ByVal direction As FocusAdvanceDirection) As FocusableGridElement
    End Class

    ''' <summary>
    ''' A row. It keeps its values in Cells (one per column, made by the grid's NewRow) or, in a
    ''' class that overrides GetCellValue, gives them itself. NestedRows hold its child rows.
    ''' </summary>
    Public Class GridRow
        Inherits FocusableGridElement

        Friend _grid As WinGridBase
        Friend _parentRow As GridRow
        Friend _owner As GridRowCollection
        Friend _filteredOut As Boolean
        Private ReadOnly _cells As GridCellCollection
        Private _nestedRows As GridRowCollection
        Private _expanded As Boolean
        Private _checked As Boolean
        Private _height As Integer

        Public Sub New()
            _cells = New GridCellCollection(Me)
        End Sub

        Public ReadOnly Property Cells As GridCellCollection
            Get
                Return _cells
            End Get
        End Property

        Public ReadOnly Property NestedRows As GridRowCollection
            Get
                If _nestedRows Is Nothing Then _nestedRows = New GridRowCollection(Nothing, Me)
                Return _nestedRows
            End Get
        End Property

        Public ReadOnly Property HasRows As Boolean
            Get
                Return _nestedRows IsNot Nothing AndAlso _nestedRows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property Grid As WinGridBase
            Get
                If _parentRow IsNot Nothing Then Return _parentRow.Grid
                Return _grid
            End Get
        End Property

        Public ReadOnly Property ParentRow As GridRow
            Get
                Return _parentRow
            End Get
        End Property

        Public Overrides ReadOnly Property ParentElement As GridElement
            Get
                Return _parentRow
            End Get
        End Property

        ''' <summary>The position among its siblings, or -1.</summary>
        Public Overrides ReadOnly Property Index As Integer
            Get
                If _owner Is Nothing Then Return -1
                Return _owner.IndexOf(Me)
            End Get
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(ByVal value As Boolean)
                If _expanded <> value Then
                    _expanded = value
                    RedrawNeeded()
                End If
            End Set
        End Property

        ''' <summary>The state of the row's check box (shown when the grid's CheckBoxes is on).</summary>
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If _checked <> value Then
                    _checked = value
                    RedrawNeeded()
                End If
            End Set
        End Property

        Public Property Height As Integer
            Get
                If _height > 0 Then Return _height
                Dim g = Grid
                Return If(g IsNot Nothing, g.DefaultRowHeight(Me), 18)
            End Get
            Set(ByVal value As Integer)
                _height = value
                RedrawNeeded()
            End Set
        End Property

        Public Property AllowEditing As Boolean = True
        Public Property Tag As Object

        ''' <summary>A filtered-out row stays in Rows but is not shown.</summary>
        Public Sub SetFilteredOut(ByVal filteredOut As Boolean)
            _filteredOut = filteredOut
            RedrawNeeded()
        End Sub

        ''' <summary>The cell of the first visible column.</summary>
        Public ReadOnly Property FirstVisibleCell As GridCell
            Get
                Dim g = Grid
                If g Is Nothing Then Return If(_cells.Count > 0, _cells(0), Nothing)
                For Each c As GridColumn In g.Columns
                    If c.Visible AndAlso c.Index < _cells.Count Then Return _cells(c.Index)
                Next
                Return Nothing
            End Get
        End Property

        ''' <summary>Takes the row out of the collection it is in; its nested rows stay with it.</summary>
        Public Sub Remove()
            If _owner IsNot Nothing Then _owner.Remove(Me)
        End Sub

        ''' <summary>The value shown in the column: by default the value of the row's cell there.</summary>
        Public Overridable Function GetCellValue(ByVal column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Dim i As Integer = column.Index
            If i >= 0 AndAlso i < _cells.Count Then Return _cells(i).GetValue()
            Return Nothing
        End Function

        ''' <summary>Stores the value in the row's cell for the column, making the cells up to it.</summary>
        Public Overridable Sub SetCellValue(ByVal column As GridColumn, ByVal value As Object)
            If column Is Nothing Then Return
            Dim i As Integer = column.Index
            If i < 0 Then Return
            Dim g = column._grid
            While _cells.Count <= i
                _cells.Add(g.Columns(_cells.Count).CreateCell())
            End While
            _cells(i).SetValue(value)
        End Sub

        Public Overrides Function GetNextElement(ByVal direction As FocusAdvanceDirection) As FocusableGridElement
            If direction <> FocusAdvanceDirection.Down Then Return Me
            Dim g = Grid
            If g Is Nothing Then Return Nothing
            Return g.NextVisibleRow(Me)
        End Function

        ''' <summary>"GridRow: {" and the texts of the row's cells "}".</summary>
        Public Overrides Function ToString() As String
            Return "GridRow: {" & String.Join(", ", _cells.Select(Function(c) c.Text)) & "}"
        End Function

        ''' <summary>Selected, or in a row-select grid holding the selected cell.</summary>
        Private ReadOnly Property Highlighted As Boolean
            Get
                Dim g = Grid
                Return Selected OrElse (g IsNot Nothing AndAlso g.SelectionGranularity = SelectionGranularity.Row AndAlso _cells.Any(Function(c) c.Selected))
            End Get
        End Property

        ''' <summary>Paints the row's background over Bounds.</summary>
        Protected Overridable Sub DrawRowBackground(ByVal context As RenderingContext)
            Dim color As Color = context.BackColor
            If Highlighted Then color = context.SelectionBackColor
            Using b As New SolidBrush(color)
                context.Graphics.FillRectangle(b, Bounds)
            End Using
        End Sub

        ''' <summary>Paints the value of a column for which the row has no cell.</summary>
        Protected Overridable Sub DrawVirtualCell(ByVal context As RenderingContext, ByVal column As GridColumn, ByVal value As Object,
                                                  ByVal font As Font, ByVal image As Image, ByVal bounds As Rectangle, ByVal selected As Boolean,
                                                  ByVal textFormat As TextFormattingInformation, ByVal foreColor As Color)
            If column.DrawValue(context, Nothing, value, bounds, font, selected) Then Return
            Dim r As Rectangle = bounds
            If image IsNot Nothing Then
                context.Graphics.DrawImage(image, r.X + 2, r.Y + (r.Height - image.Height) \ 2, image.Width, image.Height)
                r = New Rectangle(r.X + image.Width + 4, r.Y, Math.Max(0, r.Width - image.Width - 4), r.Height)
            End If
            IndependentText.DrawText(context.Graphics, column.FormatValue(value), font, r, textFormat, foreColor)
        End Sub

        ''' <summary>Draws the row: background, then each visible column's cell.</summary>
        Friend Sub Paint(ByVal context As RenderingContext, ByVal g As WinGridBase, ByVal treeColumn As GridColumn, ByVal level As Integer)
            DrawRowBackground(context)
            Dim rowSelected As Boolean = Highlighted
            Dim font As Font = If(_font, g.Font)
            For Each col As GridColumn In g.Columns
                If Not col.Visible OrElse col._actualWidth <= 0 Then Continue For
                Dim cb As New Rectangle(col._bounds.X, Bounds.Y, col._bounds.Width, Bounds.Height)
                If col Is treeColumn Then cb = g.PaintTreePart(context, Me, cb, level)
                Dim tf As New TextFormattingInformation(col.CellHorizontalAlignment, col.AllowWrap)
                Dim i As Integer = col.Index
                If i < _cells.Count Then
                    Dim cell = _cells(i)
                    cell._bounds = cb
                    cell.PaintCell(context, font, rowSelected, tf)
                Else
                    Dim fore As Color = If(rowSelected, context.SelectionForeColor, g.ForeColor)
                    DrawVirtualCell(context, col, GetCellValue(col), If(col._font, font), Nothing, cb, rowSelected, tf, fore)
                End If
                If g.ShowVerticalLines Then context.Graphics.DrawLine(context.GridLinePen, cb.Right - 1, Bounds.Y, cb.Right - 1, Bounds.Bottom - 1)
            Next
            If g.ShowHorizontalLines Then context.Graphics.DrawLine(context.GridLinePen, Bounds.X, Bounds.Bottom - 1, Bounds.Right, Bounds.Bottom - 1)
        End Sub
    End Class

    ''' <summary>A row that shows a grid of its own (NestedGrid) under its parent row.</summary>
    Public Class NestedGridRow
        Inherits GridRow

        Private ReadOnly _nestedGrid As InnerGrid

        Public Sub New()
            _nestedGrid = New InnerGrid(Me)
        End Sub

        Public ReadOnly Property NestedGrid As InnerGrid
            Get
                Return _nestedGrid
            End Get
        End Property
    End Class

    ''' <summary>One value of a row, shown in the column at the same position.</summary>
    Public Class GridCell
        Inherits FocusableGridElement

        Friend _row As GridRow
        Private _value As Object
        ''' <summary>The text the cell shows while an edit of it is committed: its former value's, until the cell is written.</summary>
        Friend _shown As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            _value = text
        End Sub

        Public Sub New(ByVal image As Image)
            Me.Image = image
        End Sub

        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Image As Image
        Public Property Tag As Object

        ''' <summary>The cell's value; a Text set stores the string as it is.</summary>
        Public Property Value As Object
            Get
                Return GetValue()
            End Get
            Set(ByVal value As Object)
                SetValue(value)
            End Set
        End Property

        Public Property Text As String
            Get
                If _shown IsNot Nothing Then Return _shown
                Dim c = ParentColumn
                If c IsNot Nothing Then Return c.FormatValue(GetValue())
                Return If(GetValue() Is Nothing, String.Empty, Convert.ToString(GetValue()))
            End Get
            Set(ByVal value As String)
                SetValue(value)
            End Set
        End Property

        Public Function GetValue() As Object
            Return _value
        End Function

        Public Sub SetValue(ByVal value As Object)
            _value = value
            _shown = Nothing
            RedrawNeeded()
        End Sub

        Public ReadOnly Property ParentRow As GridRow
            Get
                Return _row
            End Get
        End Property

        Public Overrides ReadOnly Property ParentElement As GridElement
            Get
                Return _row
            End Get
        End Property

        Friend Overrides ReadOnly Property InheritedFont As Font
            Get
                If _row IsNot Nothing Then Return _row.Font
                Return MyBase.InheritedFont
            End Get
        End Property

        Public Overrides ReadOnly Property Index As Integer
            Get
                If _row Is Nothing Then Return -1
                Return _row.Cells.IndexOf(Me)
            End Get
        End Property

        Public ReadOnly Property ParentColumn As GridColumn
            Get
                Dim g = Grid
                Dim i = Index
                If g Is Nothing OrElse i < 0 OrElse i >= g.Columns.Count Then Return Nothing
                Return g.Columns(i)
            End Get
        End Property

        Public Overrides ReadOnly Property Grid As WinGridBase
            Get
                If _row Is Nothing Then Return Nothing
                Return _row.Grid
            End Get
        End Property

        Public Overrides Function GetNextElement(ByVal direction As FocusAdvanceDirection) As FocusableGridElement
            If _row Is Nothing Then Return Nothing
            Dim g = Grid
            Dim i As Integer = Index
            Select Case direction
                Case FocusAdvanceDirection.Down
                    If g Is Nothing Then Return Nothing
                    Dim r = g.NextVisibleRow(_row)
                    If r Is Nothing OrElse i >= r.Cells.Count Then Return r
                    Return r.Cells(i)
                Case Else
                    Dim i_step As Integer = If(direction = FocusAdvanceDirection.Right, 1, -1)
                    Dim j As Integer = i + i_step
                    While j >= 0 AndAlso j < _row.Cells.Count
                        If g Is Nothing OrElse j >= g.Columns.Count OrElse g.Columns(j).Visible Then Return _row.Cells(j)
                        j += i_step
                    End While
                    Return Nothing
            End Select
        End Function

        Friend Sub PaintCell(ByVal context As RenderingContext, ByVal rowFont As Font, ByVal rowSelected As Boolean, ByVal textFormat As TextFormattingInformation)
            Draw(context, rowFont, rowSelected, textFormat)
        End Sub

        ''' <summary>Paints the cell over Bounds: its back colour, image and formatted value.</summary>
        Protected Overridable Sub Draw(ByVal context As RenderingContext, ByVal rowFont As Font, ByVal rowSelected As Boolean, ByVal textFormat As TextFormattingInformation)
            Dim sel As Boolean = rowSelected OrElse Selected
            If Selected Then
                Using b As New SolidBrush(context.SelectionBackColor)
                    context.Graphics.FillRectangle(b, Bounds)
                End Using
            ElseIf Not rowSelected AndAlso Not BackColor.IsEmpty AndAlso BackColor <> Color.Transparent Then
                Using b As New SolidBrush(BackColor)
                    context.Graphics.FillRectangle(b, Bounds)
                End Using
            End If
            DrawContent(context, If(_font, rowFont), sel, textFormat)
        End Sub

        ''' <summary>Paints what the cell holds; special cells (check boxes, buttons) draw other things.</summary>
        Friend Sub DrawContent(ByVal context As RenderingContext, ByVal font As Font, ByVal selected As Boolean, ByVal textFormat As TextFormattingInformation)
            Dim col = ParentColumn
            If col IsNot Nothing AndAlso col.DrawValue(context, Me, GetValue(), Bounds, font, selected) Then Return
            Dim r As Rectangle = Bounds
            If Image IsNot Nothing Then
                context.Graphics.DrawImage(Image, r.X + 2, r.Y + Math.Max(0, (r.Height - Image.Height) \ 2), Image.Width, Image.Height)
                Dim sep As Integer = If(Grid IsNot Nothing, Grid.ImageTextSeparation, 4)
                r = New Rectangle(r.X + 2 + Image.Width + sep, r.Y, Math.Max(0, r.Width - Image.Width - sep - 2), r.Height)
            End If
            Dim fore As Color
            If selected Then
                fore = context.SelectionForeColor
            ElseIf Not ForeColor.IsEmpty Then
                fore = ForeColor
            Else
                fore = context.ForeColor
            End If
            IndependentText.DrawText(context.Graphics, Text, font, r, textFormat, fore)
        End Sub
    End Class

    ''' <summary>The cells of a row.</summary>
    Public Class GridCellCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridCell)

        Private ReadOnly _row As GridRow

        Friend Sub New(ByVal row As GridRow)
            _row = row
        End Sub

        Public Sub AddRange(ByVal cells() As GridCell)
            For Each c As GridCell In cells
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridCell)
            MyBase.InsertItem(index, item)
            item._row = _row
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As GridCell)
            MyBase.SetItem(index, item)
            item._row = _row
        End Sub
    End Class

    ''' <summary>The rows of a grid, or the nested rows of a row.</summary>
    Public Class GridRowCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridRow)

        Private ReadOnly _grid As WinGridBase
        Private ReadOnly _parentRow As GridRow

        Friend Sub New(ByVal grid As WinGridBase, ByVal parentRow As GridRow)
            _grid = grid
            _parentRow = parentRow
        End Sub

        Public Sub AddRange(ByVal rows() As GridRow)
            For Each r As GridRow In rows
                Add(r)
            Next
        End Sub

        Private ReadOnly Property OwnerGrid As WinGridBase
            Get
                If _parentRow IsNot Nothing Then Return _parentRow.Grid
                Return _grid
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridRow)
            If item._owner IsNot Nothing Then item._owner.Remove(item)
            MyBase.InsertItem(index, item)
            item._owner = Me
            item._parentRow = _parentRow
            item._grid = If(_parentRow Is Nothing, _grid, Nothing)
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item = Me(index)
            Dim g = OwnerGrid
            If g IsNot Nothing Then g.Forget(item)
            MyBase.RemoveItem(index)
            item._owner = Nothing
            item._parentRow = Nothing
            item._grid = Nothing
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            Dim g = OwnerGrid
            For Each item As GridRow In Me
                If g IsNot Nothing Then g.Forget(item)
                item._owner = Nothing
                item._parentRow = Nothing
                item._grid = Nothing
            Next
            MyBase.ClearItems()
            Changed()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As GridRow)
            RemoveItem(index)
            InsertItem(index, item)
        End Sub

        Friend Sub Sort(ByVal comparison As Comparison(Of GridRow))
            CType(Items, List(Of GridRow)).Sort(comparison)
            For Each r As GridRow In Me
                If r.HasRows Then r.NestedRows.Sort(comparison)
            Next
        End Sub

        Private Sub Changed()
            Dim g = OwnerGrid
            If g IsNot Nothing Then g.LayoutChanged()
        End Sub
    End Class

    ''' <summary>The selected rows or cells of a grid.</summary>
    Public Class SelectedElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridElement)

        Private ReadOnly _grid As WinGridBase

        Friend Sub New(ByVal grid As WinGridBase)
            MyBase.New(New List(Of GridElement))
            _grid = grid
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _grid.LayoutChanged()
        End Sub

        Friend ReadOnly Property List As List(Of GridElement)
            Get
                Return CType(Items, List(Of GridElement))
            End Get
        End Property
    End Class

End Namespace
