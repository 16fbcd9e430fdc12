' Stand-in for the third-party grid control WinFrame.WinGrid: columns, their collection and the cell editors.
Imports System.ComponentModel

Namespace WinFrame.WinGrid

    ''' <summary>
    ''' A grid column: header, width and how its cells show and edit values. Rows keep their values
    ''' in cells at the column's Index, or give them through GetCellValue.
    ''' </summary>
    Public Class GridColumn
        Inherits GridElement

        Friend _grid As WinGridBase
        Friend _actualWidth As Integer
        Friend _contentX As Integer
        Friend _displayIndex As Integer = -1
        Private _headerText As String = String.Empty
        Private _width As Integer = 100
        Private _visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal headerText As String)
            _headerText = If(headerText, String.Empty)
        End Sub

        Public Sub New(ByVal headerText As String, ByVal width As Integer)
            Me.New(headerText)
            _width = Math.Max(0, width)
        End Sub

        <Localizable(True)>
        Public Property HeaderText As String
            Get
                Return _headerText
            End Get
            Set(ByVal value As String)
                _headerText = If(value, String.Empty)
                Changed()
            End Set
        End Property

        Public Property DataPropertyName As String = String.Empty

        <Localizable(True)>
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = Math.Max(0, value)
                Changed()
            End Set
        End Property

        Public Property MinimumWidth As Integer

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property AllowEditing As Boolean = True
        Public Property AutoSize As ColumnAutoSizeMode = ColumnAutoSizeMode.None
        Public Property AutoSizeIncludeHeader As Boolean
        Public Property AutoSortType As ColumnAutoSortType = ColumnAutoSortType.Values
        Public Property CellHorizontalAlignment As StringAlignment = StringAlignment.Near
        Public Property HeaderHorizontalAlignment As StringAlignment = StringAlignment.Near
        Public Property ForeColorSource As CellForeColorSource = CellForeColorSource.Default
        <Localizable(True)>
        Public Property ToolTip As String = String.Empty
        Public Property AllowWrap As Boolean
        Public Property ClipText As Boolean = True
        Public Property UseCellFont As Boolean = True
        ''' <summary>The editor class (GridDateTimeEditor, GridComboBoxEditor); Nothing edits as text.</summary>
        Public Property EditorType As Type

        ''' <summary>The position in its grid's Columns, or -1 when the column is in no grid.</summary>
        Public Overrides ReadOnly Property Index As Integer
            Get
                If _grid Is Nothing Then Return -1
                Return _grid.Columns.IndexOf(Me)
            End Get
        End Property

        Public Overrides ReadOnly Property Grid As WinGridBase
            Get
                Return _grid
            End Get
        End Property

        Public Overrides ReadOnly Property ParentElement As GridElement
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>Where the column's header is; a grid not drawn yet is laid out first.</summary>
        Public Shadows ReadOnly Property Bounds As Rectangle
            Get
                Dim root = If(_grid IsNot Nothing, _grid.RootGrid, Nothing)
                If root IsNot Nothing Then root.EnsureLayout()
                Return _bounds
            End Get
        End Property

        Private Sub Changed()
            If _grid IsNot Nothing Then _grid.LayoutChanged()
        End Sub

        ''' <summary>The cell a new row gets for this column.</summary>
        Friend Overridable Function CreateCell() As GridCell
            Return New GridCell()
        End Function

        ''' <summary>The text a value shows as.</summary>
        Friend Overridable Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then
                If _grid IsNot Nothing Then Return _grid.NullRepresentation
                Return String.Empty
            End If
            Return Convert.ToString(value)
        End Function

        ''' <summary>The value typed text stands for; throws when it is not one.</summary>
        Friend Overridable Function ParseValue(ByVal text As String) As Object
            Return text
        End Function

        ''' <summary>Whether a click on the cell changes its value without an editor.</summary>
        Friend Overridable ReadOnly Property TogglesOnClick As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>The text an editor starts with.</summary>
        Friend Overridable Function EditText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
            Return Convert.ToString(value)
        End Function

        ''' <summary>A click on a cell of the column (not to edit it): check boxes toggle, buttons raise ButtonClicked.</summary>
        Friend Overridable Sub CellClicked(ByVal root As WinGrid, ByVal row As GridRow)
        End Sub

        ''' <summary>Draws a value that is not text (check box, button, bar, image); False draws it as text.</summary>
        Friend Overridable Function DrawValue(ByVal context As Rendering.RenderingContext, ByVal cell As GridCell, ByVal value As Object,
                                              ByVal bounds As Rectangle, ByVal font As Font, ByVal selected As Boolean) As Boolean
            Return False
        End Function

        Friend Overridable Function CreateEditor() As Control
            If EditorType IsNot Nothing AndAlso GetType(Control).IsAssignableFrom(EditorType) Then
                Return CType(Activator.CreateInstance(EditorType), Control)
            End If
            Return New GridTextEditor()
        End Function

        Public Overrides Function ToString() As String
            Return _headerText
        End Function
    End Class

    ''' <summary>The columns of one grid, by position or by DataPropertyName (else header text).</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _grid As WinGridBase

        Friend Sub New(ByVal grid As WinGridBase)
            _grid = grid
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As GridColumn
            Get
                For Each c As GridColumn In Me
                    If String.Equals(c.DataPropertyName, name, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                For Each c As GridColumn In Me
                    If String.Equals(c.HeaderText, name, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        ''' <summary>The visible columns in the order they are shown.</summary>
        Public ReadOnly Property DisplayColumns As GridColumn()
            Get
                Dim l As New List(Of GridColumn)
                For Each c As GridColumn In Me
                    If c.Visible Then l.Add(c)
                Next
                Return l.OrderBy(Function(c) If(c._displayIndex < 0, IndexOf(c), c._displayIndex)).ThenBy(Function(c) IndexOf(c)).ToArray()
            End Get
        End Property

        ''' <summary>Sets the display position of each column: indexes(i) for the column at i.</summary>
        Public Sub SetDisplayIndices(ByVal indexes() As Integer)
            For i As Integer = 0 To Math.Min(indexes.Length, Count) - 1
                Me(i)._displayIndex = indexes(i)
            Next
            _grid.LayoutChanged()
        End Sub

        Public Sub AddRange(ByVal columns() As GridColumn)
            For Each c As GridColumn In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            If item._grid IsNot Nothing AndAlso item._grid IsNot _grid Then item._grid.Columns.Remove(item)
            MyBase.InsertItem(index, item)
            item._grid = _grid
            _grid.LayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index)._grid = Nothing
            MyBase.RemoveItem(index)
            _grid.LayoutChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c As GridColumn In Me
                c._grid = Nothing
            Next
            MyBase.ClearItems()
            _grid.LayoutChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As GridColumn)
            Me(index)._grid = Nothing
            MyBase.SetItem(index, item)
            item._grid = _grid
            _grid.LayoutChanged()
        End Sub
    End Class

    ''' <summary>One choice of a combo box editor: the text shown and the value stored.</summary>
    Public Class NameValuePair
        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
        Public Property Name As String
        Public Property Value As Object
        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    ''' <summary>An editor control the grid places over a cell.</summary>
    Friend Interface IGridEditor
        Sub SetEditValue(ByVal value As Object, ByVal text As String)
        Function GetEditValue() As Object
    End Interface

    ''' <summary>The default editor: a text box; its value is the text.</summary>
    Friend Class GridTextEditor
        Inherits TextBox
        Implements IGridEditor

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Sub SetEditValue(ByVal value As Object, ByVal text As String) Implements IGridEditor.SetEditValue
            Me.Text = text
            SelectAll()
        End Sub

        Public Function GetEditValue() As Object Implements IGridEditor.GetEditValue
            Return Text
        End Function
    End Class

    ''' <summary>A date picker editor; its value is the chosen date.</summary>
    Public Class GridDateTimeEditor
        Inherits DateTimePicker
        Implements IGridEditor

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        Friend Sub SetEditValue(ByVal value As Object, ByVal text As String) Implements IGridEditor.SetEditValue
            Dim d As Date
            If TypeOf value Is Date Then
                d = CDate(value)
            ElseIf Not Date.TryParse(text, d) Then
                d = Date.Today
            End If
            If d < MinDate Then d = MinDate
            If d > MaxDate Then d = MaxDate
            Me.Value = d
        End Sub

        Friend Function GetEditValue() As Object Implements IGridEditor.GetEditValue
            Return Value
        End Function
    End Class

    ''' <summary>A drop-down editor; Populate gives its choices, the value is the chosen pair's Value.</summary>
    Public Class GridComboBoxEditor
        Inherits ComboBox
        Implements IGridEditor

        Public Sub Populate(ByVal items() As NameValuePair)
            Me.Items.Clear()
            If items IsNot Nothing Then
                For Each item As NameValuePair In items
                    Me.Items.Add(item)
                Next
            End If
        End Sub

        Friend Sub SetEditValue(ByVal value As Object, ByVal text As String) Implements IGridEditor.SetEditValue
            For Each item As Object In Items
                Dim p = TryCast(item, NameValuePair)
                If p IsNot Nothing AndAlso (Object.Equals(p.Value, value) OrElse p.Name = text) Then
                    SelectedItem = item
                    Return
                End If
            Next
            If DropDownStyle <> ComboBoxStyle.DropDownList Then Me.Text = text
        End Sub

        Friend Function GetEditValue() As Object Implements IGridEditor.GetEditValue
            Dim p = TryCast(SelectedItem, NameValuePair)
            If p IsNot Nothing Then Return p.Value
            Return Text
        End Function
    End Class

End Namespace
