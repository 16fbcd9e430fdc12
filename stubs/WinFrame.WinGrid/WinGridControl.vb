' Stand-in for the third-party grid control WinFrame.WinGrid: the WinGrid control. It lays out its
' rows and nested grids as lines, draws them, scrolls, selects, sorts, edits in place, pastes and
' prints, and raises the grid events for itself and the grids nested in it.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports WinFrame.WinGrid.Rendering

Namespace WinFrame.WinGrid

    <ToolboxItem(True)>
    Public Class WinGrid
        Inherits WinGridBase

        ''' <summary>One line of the layout: a column header, a group header or a row of some grid.</summary>
        Private Class LayoutLine
            Public Grid As WinGridBase
            Public Row As GridRow
            Public GroupText As String
            Public Y As Integer
            Public Height As Integer
            Public Left As Integer
            Public Level As Integer
            Public Shade As Boolean
        End Class

        Private ReadOnly _lines As New List(Of LayoutLine)
        Private _layoutValid As Boolean
        Private _contentWidth As Integer
        Private _contentHeight As Integer
        Private ReadOnly _vscroll As New VScrollBar()
        Private ReadOnly _hscroll As New HScrollBar()
        Private _activeGrid As WinGridBase
        Private _focused As GridElement
        Private _editor As Control
        Private _editRow As GridRow
        Private _editColumn As GridColumn
        Private _ending As Boolean
        Private _downPoint As Point
        Private _downOnRow As Boolean
        Private _dragStarted As Boolean
        Private _printDocument As PrintDocument
        Private _printLine As Integer

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            _vscroll.Dock = DockStyle.Right
            _hscroll.Dock = DockStyle.Bottom
            _vscroll.Visible = False
            _hscroll.Visible = False
            AddHandler _vscroll.ValueChanged, AddressOf ScrollChanged
            AddHandler _hscroll.ValueChanged, AddressOf ScrollChanged
            Controls.Add(_vscroll)
            Controls.Add(_hscroll)
            _activeGrid = Me
        End Sub

        Friend Overrides ReadOnly Property RootGrid As WinGrid
            Get
                Return Me
            End Get
        End Property

        ''' <summary>The grid (this one or a nested one) that holds the current selection.</summary>
        Public ReadOnly Property ActiveGrid As WinGridBase
            Get
                Return _activeGrid
            End Get
        End Property

        ''' <summary>The element last clicked or selected.</summary>
        Public ReadOnly Property FocusedElement As GridElement
            Get
                Return _focused
            End Get
        End Property

        ''' <summary>How far the content is scrolled down, in pixels.</summary>
        Public Property VScrollOffset As Integer
            Get
                Return If(_vscroll.Visible, _vscroll.Value, 0)
            End Get
            Set(ByVal value As Integer)
                If Not _vscroll.Visible Then Return
                _vscroll.Value = Math.Max(_vscroll.Minimum, Math.Min(MaxScroll(_vscroll), value))
            End Set
        End Property

        Private ReadOnly Property HScrollOffset As Integer
            Get
                Return If(_hscroll.Visible, _hscroll.Value, 0)
            End Get
        End Property

        ''' <summary>A point of the control's client area in grid (content) coordinates.</summary>
        Public Function PointToGrid(ByVal pt As Point) As Point
            Return New Point(pt.X + HScrollOffset, pt.Y + VScrollOffset)
        End Function

        ''' <summary>The row or cell at a point in grid coordinates, or Nothing.</summary>
        Public Function GetElementAt(ByVal pt As Point) As GridElement
            EnsureLayout()
            Dim line = LineAt(pt.Y)
            If line Is Nothing OrElse line.Row Is Nothing Then Return Nothing
            Dim col = ColumnAt(line, pt.X)
            If col IsNot Nothing AndAlso line.Grid.SelectionGranularity = SelectionGranularity.Cell AndAlso col.Index < line.Row.Cells.Count Then
                Return line.Row.Cells(col.Index)
            End If
            Return line.Row
        End Function

        ''' <summary>Scrolls so that the row (or the row of the cell) is in view.</summary>
        Public Sub ScrollElementIntoView(ByVal element As GridElement)
            EnsureLayout()
            Dim row = TryCast(element, GridRow)
            If row Is Nothing AndAlso TypeOf element Is GridCell Then row = CType(element, GridCell).ParentRow
            Dim line = _lines.FirstOrDefault(Function(l) l.Row Is row)
            If line Is Nothing OrElse Not _vscroll.Visible Then Return
            Dim view As Integer = ViewRect.Height
            If line.Y < VScrollOffset Then
                VScrollOffset = line.Y
            ElseIf line.Y + line.Height > VScrollOffset + view Then
                VScrollOffset = line.Y + line.Height - view
            End If
        End Sub

        ''' <summary>Shows the rows as they would print; the preview's print button prints them.</summary>
        Public Sub PrintPreview()
            Using dlg As New PrintPreviewDialog()
                ' Mono's preview keeps its own controller in the document and leaves its print button
                ' (the first of its tool bar) without work: the button prints the rows to the printer.
                PrintDocument.PrintController = New StandardPrintController()
                dlg.Document = PrintDocument
                For Each bar In dlg.Controls.OfType(Of ToolBar)()
                    AddHandler bar.ButtonClick, Sub(s, e)
                                                    If e.Button IsNot bar.Buttons(0) Then Return
                                                    PrintDocument.PrintController = New StandardPrintController()
                                                    PrintDocument.Print()
                                                End Sub
                Next
                dlg.ShowDialog(FindForm())
            End Using
        End Sub

        ''' <summary>Lets the user choose the paper and margins the grid prints with.</summary>
        Public Sub PageSetup()
            Using dlg As New PageSetupDialog()
                dlg.Document = PrintDocument
                dlg.ShowDialog(FindForm())
            End Using
        End Sub

        Private ReadOnly Property PrintDocument As PrintDocument
            Get
                If _printDocument Is Nothing Then
                    _printDocument = New PrintDocument()
                    AddHandler _printDocument.BeginPrint, Sub(s, e) _printLine = 0
                    AddHandler _printDocument.PrintPage, AddressOf PrintPage
                End If
                Return _printDocument
            End Get
        End Property

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            EnsureLayout()
            Dim area As Rectangle = e.MarginBounds
            If _printLine >= _lines.Count Then
                e.HasMorePages = False
                Return
            End If
            Dim top As Integer = _lines(_printLine).Y
            ' The rows are drawn as on screen into a picture of the printable area (at 3 dots to its
            ' hundredth of an inch) that goes on the paper: Mono's printer drops or misplaces text
            ' laid out in a cell's box. Columns wider than the page are scaled down to its width.
            Dim scale As Single = Math.Min(1.0F, CSng(area.Width / Math.Max(1, _contentWidth)))
            Using page As New Bitmap(area.Width * 3, area.Height * 3), gfx = Graphics.FromImage(page)
                gfx.ScaleTransform(3 * scale, 3 * scale)
                gfx.Clear(Color.White)
                Using ctx As New RenderingContext(gfx, Renderer, Color.White, Color.Black)
                    While _printLine < _lines.Count
                        Dim line = _lines(_printLine)
                        If (line.Y + line.Height - top) * scale > area.Height AndAlso line.Y > top Then Exit While
                        PaintLine(ctx, line, 0, top)
                        _printLine += 1
                    End While
                End Using
                e.Graphics.DrawImage(page, area)
            End Using
            e.HasMorePages = _printLine < _lines.Count
            Invalidate()
        End Sub

        Friend Sub InvalidateLayout()
            _layoutValid = False
            Invalidate()
        End Sub

        Private ReadOnly Property ViewRect As Rectangle
            Get
                Dim r As Rectangle = ClientRectangle
                If _vscroll.Visible Then r.Width -= _vscroll.Width
                If _hscroll.Visible Then r.Height -= _hscroll.Height
                Return r
            End Get
        End Property

        Private Shared Function MaxScroll(ByVal bar As ScrollBar) As Integer
            Return Math.Max(0, bar.Maximum - bar.LargeChange + 1)
        End Function

        Private Sub ScrollChanged(ByVal sender As Object, ByVal e As EventArgs)
            EndEdit(True)
            Invalidate()
        End Sub

        ''' <summary>Every grid shown here: this one and the nested grids under its rows.</summary>
        Private Function AllGrids() As List(Of WinGridBase)
            Dim l As New List(Of WinGridBase)
            CollectGrids(Me, l)
            Return l
        End Function

        Private Shared Sub CollectGrids(ByVal g As WinGridBase, ByVal l As List(Of WinGridBase))
            l.Add(g)
            CollectGrids(g.Rows, l)
        End Sub

        Private Shared Sub CollectGrids(ByVal rows As GridRowCollection, ByVal l As List(Of WinGridBase))
            For Each r As GridRow In rows
                If TypeOf r Is NestedGridRow Then CollectGrids(CType(r, NestedGridRow).NestedGrid, l)
                If r.HasRows Then CollectGrids(r.NestedRows, l)
            Next
        End Sub

        ' ---- layout ----

        Friend Sub EnsureLayout()
            If _layoutValid Then Return
            _layoutValid = True
            _lines.Clear()
            _contentWidth = 0
            Dim y As Integer = 0
            AddGrid(Me, 0, y)
            _contentHeight = y
            UpdateScrollBars()
        End Sub

        Private Sub AddGrid(ByVal g As WinGridBase, ByVal left As Integer, ByRef y As Integer)
            g._hasTree = g.ShowTreeButtons AndAlso g.Rows.Any(Function(r) r.HasRows)
            Dim right As Integer = SizeColumns(g, left)
            _contentWidth = Math.Max(_contentWidth, right)
            If g.ShowColumnHeaders Then
                Dim h As Integer = g.Font.Height + 8
                For Each c As GridColumn In g.Columns
                    If c.AllowWrap AndAlso c.Visible Then h = Math.Max(h, TextRenderer.MeasureText(c.HeaderText, g.Font, New Size(c._actualWidth, 0), TextFormatFlags.WordBreak).Height + 6)
                Next
                _lines.Add(New LayoutLine With {.Grid = g, .Y = y, .Height = h, .Left = left})
                y += h
            End If
            Dim groupCol = g.GroupColumn
            If groupCol IsNot Nothing AndAlso groupCol._grid Is g Then
                Dim groups As New List(Of KeyValuePair(Of String, List(Of GridRow)))
                For Each r As GridRow In g.Rows
                    Dim key As String = groupCol.FormatValue(r.GetCellValue(groupCol))
                    Dim grp = groups.FirstOrDefault(Function(kv) kv.Key = key)
                    If grp.Value Is Nothing Then
                        grp = New KeyValuePair(Of String, List(Of GridRow))(key, New List(Of GridRow))
                        groups.Add(grp)
                    End If
                    grp.Value.Add(r)
                Next
                For Each grp In groups
                    Dim h As Integer = g.Font.Height + 8
                    _lines.Add(New LayoutLine With {.Grid = g, .GroupText = groupCol.HeaderText & ": " & grp.Key, .Y = y, .Height = h, .Left = left})
                    y += h
                    AddRows(g, grp.Value, left, 0, y)
                Next
            Else
                AddRows(g, g.Rows, left, 0, y)
            End If
        End Sub

        Private Sub AddRows(ByVal g As WinGridBase, ByVal rows As IEnumerable(Of GridRow), ByVal left As Integer, ByVal level As Integer, ByRef y As Integer)
            Dim n As Integer = 0
            For Each r As GridRow In rows
                If r._filteredOut Then Continue For
                If TypeOf r Is NestedGridRow Then
                    AddGrid(CType(r, NestedGridRow).NestedGrid, left + level * IndentWidth + IndentWidth + If(g.ShowRowHeaders, RowHeaderWidth, 0), y)
                    Continue For
                End If
                Dim h As Integer = r.Height
                _lines.Add(New LayoutLine With {.Grid = g, .Row = r, .Y = y, .Height = h, .Left = left, .Level = level, .Shade = g.ShadeAlternateRows AndAlso n Mod 2 = 1})
                n += 1
                y += h
                If r.Expanded AndAlso r.HasRows Then AddRows(g, r.NestedRows, left, level + 1, y)
            Next
        End Sub

        ''' <summary>Gives each column of the grid its width and place; returns the right edge.</summary>
        Private Function SizeColumns(ByVal g As WinGridBase, ByVal left As Integer) As Integer
            Dim x As Integer = left + If(g.ShowRowHeaders, RowHeaderWidth, 0)
            Dim treeCol = g.TreeColumn
            Dim fills As New List(Of GridColumn)
            For Each c As GridColumn In g.Columns
                c._actualWidth = 0
            Next
            For Each c As GridColumn In g.Columns.DisplayColumns
                Dim w As Integer
                Select Case c.AutoSize
                    Case ColumnAutoSizeMode.None
                        w = c.Width
                    Case ColumnAutoSizeMode.Fill
                        w = c.Width
                        fills.Add(c)
                    Case Else
                        w = MeasureColumn(g, c, c.AutoSize <> ColumnAutoSizeMode.Header AndAlso c.AutoSize <> ColumnAutoSizeMode.SizeToHeader)
                End Select
                If c Is treeCol Then w += If(g._hasTree, IndentWidth, 0) + If(g.CheckBoxes, IndentWidth, 0)
                w = Math.Max(w, c.MinimumWidth)
                c._actualWidth = w
                c._contentX = x
                x += w
            Next
            If fills.Count > 0 Then
                Dim room As Integer = ViewRect.Width - x
                If room > 0 Then
                    Dim shift As Integer = 0
                    For Each c As GridColumn In g.Columns.DisplayColumns
                        c._contentX += shift
                        If fills.Contains(c) Then
                            c._actualWidth += room \ fills.Count
                            shift += room \ fills.Count
                        End If
                    Next
                    x += shift
                End If
            End If
            For Each c As GridColumn In g.Columns
                c._bounds = New Rectangle(c._contentX, c._bounds.Y, c._actualWidth, c._bounds.Height)
            Next
            Return x
        End Function

        Private Function MeasureColumn(ByVal g As WinGridBase, ByVal c As GridColumn, ByVal values As Boolean) As Integer
            Dim font As Font = If(c._font, g.Font)
            Dim w As Integer = TextRenderer.MeasureText(c.HeaderText, g.Font).Width + 10
            If values Then
                Dim count As Integer = 0
                Dim indent As Integer = If(c Is g.TreeColumn, IndentWidth, 0)
                For Each r As GridRow In FlatRows(g.Rows)
                    count += 1
                    If count > 500 Then Exit For
                    Dim level As Integer = 0
                    Dim p = r.ParentRow
                    While p IsNot Nothing
                        level += 1
                        p = p.ParentRow
                    End While
                    w = Math.Max(w, TextRenderer.MeasureText(c.FormatValue(r.GetCellValue(c)), If(r._font, font)).Width + 8 + level * indent)
                Next
            End If
            Return w
        End Function

        Private Shared Iterator Function FlatRows(ByVal rows As GridRowCollection) As IEnumerable(Of GridRow)
            For Each r As GridRow In rows
                If TypeOf r Is NestedGridRow Then Continue For
                Yield r
                If r.HasRows Then
                    For Each n In FlatRows(r.NestedRows)
                        Yield n
                    Next
                End If
            Next
        End Function

        Private Sub UpdateScrollBars()
            Dim cr As Rectangle = ClientRectangle
            Dim needV As Boolean = _contentHeight > cr.Height
            Dim needH As Boolean = _contentWidth > cr.Width - If(needV, _vscroll.Width, 0)
            If needH AndAlso Not needV Then needV = _contentHeight > cr.Height - _hscroll.Height
            _vscroll.Visible = needV
            _hscroll.Visible = needH
            Dim view As Rectangle = ViewRect
            If needV Then
                _vscroll.Maximum = _contentHeight
                _vscroll.LargeChange = Math.Max(1, view.Height)
                _vscroll.SmallChange = Math.Max(1, Font.Height + 4)
                If _vscroll.Value > MaxScroll(_vscroll) Then _vscroll.Value = MaxScroll(_vscroll)
            Else
                _vscroll.Value = 0
            End If
            If needH Then
                _hscroll.Maximum = _contentWidth
                _hscroll.LargeChange = Math.Max(1, view.Width)
                _hscroll.SmallChange = 20
                If _hscroll.Value > MaxScroll(_hscroll) Then _hscroll.Value = MaxScroll(_hscroll)
            Else
                _hscroll.Value = 0
            End If
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            InvalidateLayout()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            InvalidateLayout()
        End Sub

        ' ---- painting ----

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            EnsureLayout()
            Dim view As Rectangle = ViewRect
            e.Graphics.SetClip(view)
            Using ctx As New RenderingContext(e.Graphics, Renderer, BackColor, ForeColor)
                e.Graphics.Clear(BackColor)
                Dim top As Integer = VScrollOffset
                For Each line In _lines
                    If line.Y + line.Height < top Then Continue For
                    If line.Y > top + view.Height Then Exit For
                    PaintLine(ctx, line, HScrollOffset, top)
                Next
            End Using
            PlaceEditor()
        End Sub

        Private Sub PositionColumns(ByVal g As WinGridBase, ByVal offX As Integer, ByVal lineY As Integer, ByVal h As Integer, ByVal header As Boolean)
            For Each c As GridColumn In g.Columns
                Dim b As Rectangle = c._bounds
                c._bounds = New Rectangle(c._contentX - offX, If(header, lineY, b.Y), c._actualWidth, If(header, h, b.Height))
            Next
        End Sub

        Private Sub PaintLine(ByVal ctx As RenderingContext, ByVal line As LayoutLine, ByVal offX As Integer, ByVal offY As Integer)
            Dim g = line.Grid
            Dim y As Integer = line.Y - offY
            Dim gfx = ctx.Graphics
            PositionColumns(g, offX, y, line.Height, line.Row Is Nothing AndAlso line.GroupText Is Nothing)
            Dim cols = g.Columns.DisplayColumns
            Dim x0 As Integer = line.Left - offX
            Dim right As Integer = If(cols.Length > 0, cols(cols.Length - 1)._bounds.Right, x0)
            Using headerBrush As New SolidBrush(ctx.HeaderBackColor), fore As New SolidBrush(g.ForeColor)
                If line.GroupText IsNot Nothing Then
                    Dim r As New Rectangle(x0, y, Math.Max(right, ViewRect.Right) - x0, line.Height)
                    gfx.FillRectangle(headerBrush, r)
                    Using bold As New Font(g.Font, FontStyle.Bold)
                        IndependentText.DrawText(gfx, line.GroupText, bold, r, Nothing, g.ForeColor)
                    End Using
                    Return
                End If
                If g.ShowRowHeaders Then
                    Dim rh As New Rectangle(x0, y, RowHeaderWidth, line.Height)
                    gfx.FillRectangle(headerBrush, rh)
                    ControlPaint.DrawBorder3D(gfx, rh, Border3DStyle.Etched)
                    If line.Row IsNot Nothing AndAlso line.Row Is _focused Then
                        gfx.FillPolygon(Brushes.Black, {New Point(rh.X + 5, rh.Y + rh.Height \ 2 - 4), New Point(rh.X + 5, rh.Y + rh.Height \ 2 + 4), New Point(rh.X + 9, rh.Y + rh.Height \ 2)})
                    End If
                End If
                If line.Row Is Nothing Then
                    For Each c In cols
                        Dim r = c._bounds
                        gfx.FillRectangle(headerBrush, r)
                        gfx.DrawRectangle(ctx.GridLinePen, r.X, r.Y, r.Width - 1, r.Height - 1)
                        Dim text As String = c.HeaderText
                        If c Is g.SortColumn Then text &= If(g.SortDescending, " ▼", " ▲")
                        IndependentText.DrawText(gfx, text, g.Font, r, New TextFormattingInformation(c.HeaderHorizontalAlignment, c.AllowWrap), g.ForeColor)
                    Next
                    Return
                End If
            End Using
            Dim row = line.Row
            Dim first As Integer = If(cols.Length > 0, cols(0)._bounds.X, x0)
            row._bounds = New Rectangle(first, y, Math.Max(0, right - first), line.Height)
            ctx.BackColor = If(line.Shade, Color.FromArgb(240, 240, 240), g.BackColor)
            If g.IsNested Then ctx.BackColor = If(line.Shade, Color.FromArgb(240, 240, 240), BackColor)
            row.Paint(ctx, g, g.TreeColumn, line.Level)
            If row Is _focused OrElse (TypeOf _focused Is GridCell AndAlso CType(_focused, GridCell).ParentRow Is row AndAlso g.SelectionGranularity <> SelectionGranularity.Cell) Then
                If Focused Then ControlPaint.DrawFocusRectangle(ctx.Graphics, row._bounds)
            End If
        End Sub

        ' ---- hit testing ----

        Private Function LineAt(ByVal contentY As Integer) As LayoutLine
            For Each l In _lines
                If contentY >= l.Y AndAlso contentY < l.Y + l.Height Then Return l
            Next
            Return Nothing
        End Function

        Private Shared Function ColumnAt(ByVal line As LayoutLine, ByVal contentX As Integer) As GridColumn
            For Each c In line.Grid.Columns.DisplayColumns
                If contentX >= c._contentX AndAlso contentX < c._contentX + c._actualWidth Then Return c
            Next
            Return Nothing
        End Function

        Friend Function NextRowOf(ByVal g As WinGridBase, ByVal row As GridRow) As GridRow
            EnsureLayout()
            Dim found As Boolean = False
            For Each l In _lines
                If l.Grid IsNot g OrElse l.Row Is Nothing Then Continue For
                If found Then Return l.Row
                If l.Row Is row Then found = True
            Next
            Return Nothing
        End Function

        Private Function PreviousRowOf(ByVal g As WinGridBase, ByVal row As GridRow) As GridRow
            EnsureLayout()
            Dim prev As GridRow = Nothing
            For Each l In _lines
                If l.Grid IsNot g OrElse l.Row Is Nothing Then Continue For
                If l.Row Is row Then Return prev
                prev = l.Row
            Next
            Return Nothing
        End Function

        ' ---- selection ----

        ''' <summary>Selects the element (alone, or added to the selection of its grid) and raises the events.</summary>
        Friend Sub SetSelection(ByVal element As GridElement, ByVal add As Boolean)
            Dim g As WinGridBase = If(element Is Nothing, _activeGrid, element.Grid)
            If g Is Nothing Then Return
            If Not add OrElse g IsNot _activeGrid Then
                For Each gr In AllGrids()
                    gr.ClearOwnSelection()
                Next
            End If
            If element IsNot Nothing Then g.SetOwnSelection(element, add)
            _focused = element
            Invalidate()
            If g IsNot _activeGrid Then
                _activeGrid = g
                OnActiveGridChanged(EventArgs.Empty)
            End If
            OnSelectionChanged(New SelectionChangedEventArgs())
        End Sub

        ''' <summary>Selects the clicked cell in a cell-select grid, else its row; a right click in a
        ''' row-select grid selects the cell too, and its row shows highlighted.</summary>
        Private Sub SelectAt(ByVal line As LayoutLine, ByVal col As GridColumn, ByVal modifiers As Keys, ByVal button As MouseButtons)
            Dim el As GridElement = line.Row
            Dim granularity = line.Grid.SelectionGranularity
            If col IsNot Nothing AndAlso (granularity = SelectionGranularity.Cell OrElse (granularity = SelectionGranularity.Row AndAlso button = MouseButtons.Right)) AndAlso col.Index < line.Row.Cells.Count Then
                el = line.Row.Cells(col.Index)
            End If
            Dim multi As Boolean = AllowMultipleSelection AndAlso (modifiers And (Keys.Control Or Keys.Shift)) <> 0
            If multi AndAlso el.Selected AndAlso (modifiers And Keys.Control) <> 0 Then
                line.Grid.Forget(el)
                Invalidate()
                Return
            End If
            SetSelection(el, multi)
        End Sub

        ' ---- mouse ----

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            EndEdit(True)
            Focus()
            _dragStarted = False
            _downOnRow = False
            _downPoint = e.Location
            If Not ViewRect.Contains(e.Location) Then Return
            Dim p = PointToGrid(e.Location)
            Dim line = LineAt(p.Y)
            If line Is Nothing Then
                If WhitespaceClickBehavior = WhitespaceClickBehavior.ClearSelection AndAlso e.Button = MouseButtons.Left Then SetSelection(Nothing, False)
                Return
            End If
            Dim g = line.Grid
            Dim col = ColumnAt(line, p.X)
            If line.GroupText IsNot Nothing Then Return
            If line.Row Is Nothing Then
                If e.Button = MouseButtons.Left AndAlso col IsNot Nothing Then HeaderClicked(g, col)
                Return
            End If
            Dim row = line.Row
            If col IsNot Nothing AndAlso col Is g.TreeColumn AndAlso e.Button = MouseButtons.Left Then
                Select Case g.HitTreePart(row, col._contentX, line.Level, p.X)
                    Case 1
                        row.Expanded = Not row.Expanded
                        Return
                    Case 2
                        ToggleCheck(row)
                        Return
                End Select
            End If
            Dim wasFocused As Boolean = _focused IsNot Nothing AndAlso (_focused Is row OrElse (TypeOf _focused Is GridCell AndAlso CType(_focused, GridCell).ParentRow Is row))
            If e.Button = MouseButtons.Right AndAlso row.Selected AndAlso g.SelectedElementCount > 1 Then Return
            SelectAt(line, col, ModifierKeys, e.Button)
            _downOnRow = e.Button = MouseButtons.Left
            If e.Button <> MouseButtons.Left OrElse col Is Nothing Then Return
            If col.TogglesOnClick OrElse TypeOf col Is Specialized.GridButtonColumn Then
                CellClicked(g, row, col)
                Return
            End If
            Select Case MouseEditMode
                Case MouseEditMode.OneClick, MouseEditMode.SingleClick, MouseEditMode.ClickEvents
                    BeginEdit(g, row, col, Nothing)
                Case MouseEditMode.ClickOnSelectedCell, MouseEditMode.Hybrid
                    If wasFocused Then BeginEdit(g, row, col, Nothing)
            End Select
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _downOnRow AndAlso Not _dragStarted AndAlso e.Button = MouseButtons.Left AndAlso _editor Is Nothing Then
                Dim ds As Size = SystemInformation.DragSize
                If Math.Abs(e.X - _downPoint.X) > ds.Width OrElse Math.Abs(e.Y - _downPoint.Y) > ds.Height Then
                    _dragStarted = True
                    OnItemDrag(New ItemDragEventArgs(MouseButtons.Left, ActiveGrid.SelectedElements))
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _downOnRow = False
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim p = PointToGrid(e.Location)
            Dim line = LineAt(p.Y)
            If line Is Nothing OrElse line.Row Is Nothing Then Return
            Dim row = line.Row
            Dim col = ColumnAt(line, p.X)
            If col IsNot Nothing AndAlso (col.TogglesOnClick OrElse TypeOf col Is Specialized.GridButtonColumn) Then Return
            If col IsNot Nothing AndAlso col Is line.Grid.TreeColumn AndAlso line.Grid.HitTreePart(row, col._contentX, line.Level, p.X) <> 0 Then Return
            If row.HasRows Then
                Select Case line.Grid.ParentRowDoubleClick
                    Case ParentRowDoubleClickBehavior.ToggleExpander, ParentRowDoubleClickBehavior.AutoExpandCollapse
                        row.Expanded = Not row.Expanded
                    Case ParentRowDoubleClickBehavior.Expand
                        row.Expanded = True
                End Select
            End If
            If MouseEditMode = MouseEditMode.DoubleClick AndAlso col IsNot Nothing AndAlso CanEdit(line.Grid, row, col) Then
                BeginEdit(line.Grid, row, col, Nothing)
            Else
                OnRowActivated(New GridRowEventArgs(row))
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            VScrollOffset -= (e.Delta \ 120) * 3 * (Font.Height + 4)
        End Sub

        Private Sub HeaderClicked(ByVal g As WinGridBase, ByVal col As GridColumn)
            Select Case g.ColumnClickBehavior
                Case ColumnClickBehavior.Sort, ColumnClickBehavior.SmartSort, ColumnClickBehavior.SortsEnabled, ColumnClickBehavior.Full
                    g.SortBy(col)
                Case ColumnClickBehavior.Select, ColumnClickBehavior.SelectColumn
                    For Each gr In AllGrids()
                        gr.ClearOwnSelection()
                    Next
                    For Each r In FlatRows(g.Rows)
                        If col.Index < r.Cells.Count Then g.SetOwnSelection(r.Cells(col.Index), True)
                    Next
                    _activeGrid = g
                    Invalidate()
                    OnSelectionChanged(New SelectionChangedEventArgs())
            End Select
        End Sub

        ''' <summary>A click on a button or check box cell; a check-box column's box toggles even where the
        ''' column's editing is off, a Boolean column's only where the cell can be edited.</summary>
        Private Sub CellClicked(ByVal g As WinGridBase, ByVal row As GridRow, ByVal col As GridColumn)
            If TypeOf col Is Specialized.GridBooleanColumn AndAlso Not CanEdit(g, row, col) Then Return
            col.CellClicked(Me, row)
        End Sub

        Private Sub ToggleCheck(ByVal row As GridRow)
            row.Checked = Not row.Checked
            Dim e As New GridRowCheckEventArgs(row)
            OnAfterCheck(e)
            If e.Cancel Then row.Checked = Not row.Checked
        End Sub

        ' ---- keyboard ----

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Enter, Keys.F2, Keys.Space
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        ''' <summary>Escape in a cell's editor cancels the edit, before the form's CancelButton gets it.</summary>
        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If keyData <> Keys.Escape OrElse _editor Is Nothing Then Return MyBase.ProcessDialogKey(keyData)
            EndEdit(False)
            Focus()
            Return True
        End Function

        Private Sub FocusedRowAndColumn(ByRef row As GridRow, ByRef col As GridColumn)
            row = TryCast(_focused, GridRow)
            col = Nothing
            Dim cell = TryCast(_focused, GridCell)
            If cell IsNot Nothing Then
                row = cell.ParentRow
                col = cell.ParentColumn
            End If
            If row IsNot Nothing AndAlso col Is Nothing AndAlso row.Grid IsNot Nothing Then
                For Each c In row.Grid.Columns.DisplayColumns
                    If c.AllowEditing Then
                        col = c
                        Exit For
                    End If
                Next
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            Dim row As GridRow = Nothing, col As GridColumn = Nothing
            FocusedRowAndColumn(row, col)
            Dim g As WinGridBase = If(row IsNot Nothing, row.Grid, Me)
            Select Case e.KeyCode
                Case Keys.Down, Keys.Up
                    Dim other As GridRow
                    If row Is Nothing Then
                        other = _lines.Where(Function(l) l.Row IsNot Nothing AndAlso l.Grid Is Me).Select(Function(l) l.Row).FirstOrDefault()
                    ElseIf e.KeyCode = Keys.Down Then
                        other = NextRowOf(g, row)
                    Else
                        other = PreviousRowOf(g, row)
                    End If
                    If other IsNot Nothing Then
                        Dim el As GridElement = other
                        If TypeOf _focused Is GridCell AndAlso col IsNot Nothing AndAlso col.Index < other.Cells.Count Then el = other.Cells(col.Index)
                        SetSelection(el, False)
                        ScrollElementIntoView(other)
                    End If
                    e.Handled = True
                Case Keys.Left, Keys.Right
                    Dim cell = TryCast(_focused, GridCell)
                    If cell IsNot Nothing Then
                        Dim nxt = cell.GetNextElement(If(e.KeyCode = Keys.Right, FocusAdvanceDirection.Right, FocusAdvanceDirection.Left))
                        If nxt IsNot Nothing Then SetSelection(nxt, False)
                    ElseIf row IsNot Nothing AndAlso row.HasRows Then
                        row.Expanded = e.KeyCode = Keys.Right
                    End If
                    e.Handled = True
                Case Keys.Enter
                    If row IsNot Nothing Then OnRowActivated(New GridRowEventArgs(row))
                    e.Handled = True
                Case Keys.F2
                    If row IsNot Nothing AndAlso col IsNot Nothing AndAlso KeyboardEditMode <> KeyboardEditMode.None Then BeginEdit(g, row, col, Nothing)
                    e.Handled = True
                Case Keys.Space
                    If row IsNot Nothing AndAlso g.CheckBoxes Then
                        ToggleCheck(row)
                        e.Handled = True
                    ElseIf row IsNot Nothing Then
                        ' The focused cell's check box, or in a focused row its first one.
                        Dim box = If(TypeOf _focused Is GridCell, col, g.Columns.DisplayColumns.FirstOrDefault(Function(c) c.TogglesOnClick))
                        If box IsNot Nothing AndAlso box.TogglesOnClick Then
                            CellClicked(g, row, box)
                            e.Handled = True
                            e.SuppressKeyPress = True
                        End If
                    End If
                Case Keys.V
                    If e.Control AndAlso AllowPaste AndAlso row IsNot Nothing AndAlso col IsNot Nothing Then
                        Paste(g, row, col)
                        e.Handled = True
                    End If
            End Select
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse KeyboardEditMode = KeyboardEditMode.None OrElse KeyboardEditMode = KeyboardEditMode.F2Key Then Return
            If e.KeyChar = " "c AndAlso ActiveGrid.CheckBoxes Then Return
            Dim row As GridRow = Nothing, col As GridColumn = Nothing
            FocusedRowAndColumn(row, col)
            If row Is Nothing OrElse col Is Nothing OrElse col.TogglesOnClick Then Return
            BeginEdit(row.Grid, row, col, e.KeyChar.ToString())
            e.Handled = True
        End Sub

        ' ---- editing ----

        Private Shared Function CanEdit(ByVal g As WinGridBase, ByVal row As GridRow, ByVal col As GridColumn) As Boolean
            If g Is Nothing OrElse Not row.AllowEditing OrElse Not col.AllowEditing Then Return False
            If g.IsNested AndAlso Not CType(g, InnerGrid).OwnerRow.AllowEditing Then Return False
            Return True
        End Function

        ''' <summary>Opens the column's editor over the cell, after BeforeEdit.</summary>
        Private Sub BeginEdit(ByVal g As WinGridBase, ByVal row As GridRow, ByVal col As GridColumn, ByVal typed As String)
            EndEdit(True)
            If Not CanEdit(g, row, col) OrElse col.TogglesOnClick Then Return
            Dim editor As Control = col.CreateEditor()
            Dim be As New GridBeforeEditEventArgs(row, col, editor)
            OnBeforeEdit(be)
            If be.Cancel Then
                editor.Dispose()
                Return
            End If
            ScrollElementIntoView(row)
            Dim value As Object = row.GetCellValue(col)
            _editor = editor
            _editRow = row
            _editColumn = col
            editor.Font = Font
            Controls.Add(editor)
            PlaceEditor()
            CType(editor, IGridEditor).SetEditValue(value, If(typed, col.EditText(value)))
            If typed IsNot Nothing AndAlso TypeOf editor Is TextBox Then CType(editor, TextBox).SelectionStart = typed.Length
            AddHandler editor.KeyDown, AddressOf EditorKeyDown
            AddHandler editor.Leave, AddressOf EditorLeave
            If TypeOf editor Is ComboBox Then AddHandler CType(editor, ComboBox).SelectionChangeCommitted, AddressOf EditorLeave
            editor.Focus()
        End Sub

        Private Sub PlaceEditor()
            If _editor Is Nothing Then Return
            Dim b As Rectangle = _editColumn._bounds
            _editor.Bounds = New Rectangle(b.X, _editRow._bounds.Y, b.Width, Math.Max(_editRow._bounds.Height, _editor.PreferredSize.Height))
        End Sub

        Private Sub EditorKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then
                EndEdit(True)
                e.Handled = True
                e.SuppressKeyPress = True
                Focus()
            ElseIf e.KeyCode = Keys.Escape Then
                EndEdit(False)
                e.Handled = True
                e.SuppressKeyPress = True
                Focus()
            End If
        End Sub

        Private Sub EditorLeave(ByVal sender As Object, ByVal e As EventArgs)
            EndEdit(True)
        End Sub

        ''' <summary>Closes the editor; with commit, its value goes through AfterEdit and ValueParsing into the row.</summary>
        Private Sub EndEdit(ByVal commit As Boolean)
            If _editor Is Nothing OrElse _ending Then Return
            _ending = True
            Try
                Dim editor = _editor
                Dim row = _editRow
                Dim col = _editColumn
                Dim raw As Object = CType(editor, IGridEditor).GetEditValue()
                _editor = Nothing
                RemoveHandler editor.Leave, AddressOf EditorLeave
                Controls.Remove(editor)
                editor.Dispose()
                If commit Then CommitValue(row, col, raw)
            Finally
                _ending = False
            End Try
            Invalidate()
        End Sub

        ''' <summary>Turns a value (text typed or pasted, a check box's CheckState) into the column's value, ValueParsing first; False when refused.</summary>
        Private Function ParseInput(ByVal row As GridRow, ByVal col As GridColumn, ByVal raw As Object, ByRef value As Object) As Boolean
            Dim vt As New GridValueTransformingEventArgs(row, col, raw)
            OnValueParsing(vt)
            If vt.Cancel Then Return False
            raw = vt.Value
            If TypeOf raw Is String Then
                Try
                    raw = col.ParseValue(CStr(raw))
                Catch ex As Exception
                    Dim de As New GridDataErrorEventArgs("Parse")
                    OnDataError(de)
                    If Not de.Cancel Then MessageBox.Show(FindForm(), ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End Try
            End If
            value = raw
            Return True
        End Function

        ''' <summary>An edit's value: the cell holds it (in the column's type, its Text still the former one) while AfterEdit gets it as the editor gives it;
        ''' unless it is cancelled, ValueParsing turns AfterEdit's value into the value stored in the row. A value AfterEdit's
        ''' handler set on the cell is kept; a cancelled or refused edit puts the former value back.</summary>
        Friend Sub CommitValue(ByVal row As GridRow, ByVal col As GridColumn, ByVal value As Object)
            Dim was As Object = row.GetCellValue(col)
            Dim edited As Object = value
            Try
                If TypeOf value Is String Then edited = col.ParseValue(CStr(value))
            Catch
                edited = was
            End Try
            row.SetCellValue(col, edited)
            Dim cell = If(col.Index < row.Cells.Count, row.Cells(col.Index), Nothing)
            If cell IsNot Nothing Then cell._shown = col.FormatValue(was)
            Dim ae As New GridAfterEditEventArgs(row, col, value)
            OnAfterEdit(ae)
            If cell IsNot Nothing Then cell._shown = Nothing
            Dim setByHandler = Not Object.Equals(edited, row.GetCellValue(col))
            If ae.Cancel OrElse Not ParseInput(row, col, ae.Value, value) Then value = was
            If setByHandler Then Invalidate() Else StoreValue(row, col, value)
        End Sub

        ''' <summary>A click or Space on a check box: ValueParsing gets its new CheckState, the row keeps it as a Boolean.</summary>
        Friend Sub ToggleValue(ByVal row As GridRow, ByVal col As GridColumn)
            Dim value As Object = Nothing
            If ParseInput(row, col, If(Specialized.GridCheckBoxColumn.AsBoolean(row.GetCellValue(col)), CheckState.Unchecked, CheckState.Checked), value) Then
                StoreValue(row, col, Specialized.GridCheckBoxColumn.AsBoolean(value))
            End If
        End Sub

        Private Sub StoreValue(ByVal row As GridRow, ByVal col As GridColumn, ByVal value As Object)
            Try
                row.SetCellValue(col, value)
            Catch ex As Exception
                Dim de As New GridDataErrorEventArgs("Commit")
                OnDataError(de)
                If Not de.Cancel Then MessageBox.Show(FindForm(), ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
            Invalidate()
        End Sub

        ''' <summary>Pastes the clipboard's tab- and line-separated text into the cells from the given one on.</summary>
        Private Sub Paste(ByVal g As WinGridBase, ByVal row As GridRow, ByVal col As GridColumn)
            Dim text As String = Clipboard.GetText()
            If String.IsNullOrEmpty(text) Then Return
            Dim lines = text.Replace(vbCrLf, vbLf).TrimEnd(CChar(vbLf)).Split(CChar(vbLf))
            Dim cols = g.Columns.DisplayColumns.ToList()
            Dim c0 As Integer = cols.IndexOf(col)
            If c0 < 0 Then Return
            Dim r As GridRow = row
            For Each l In lines
                If r Is Nothing Then Exit For
                Dim parts = l.Split(CChar(vbTab))
                For j As Integer = 0 To parts.Length - 1
                    If c0 + j >= cols.Count Then Exit For
                    Dim c = cols(c0 + j)
                    If Not CanEdit(g, r, c) Then Continue For
                    Dim value As Object = Nothing
                    If ParseInput(r, c, parts(j), value) Then r.SetCellValue(c, value)
                Next
                r = NextRowOf(g, r)
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _printDocument IsNot Nothing Then _printDocument.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
