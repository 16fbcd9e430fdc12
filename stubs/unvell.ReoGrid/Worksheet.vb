' Stand-in for the ReoGrid spreadsheet control (unvell.ReoGrid): a worksheet of cells with named
' ranges, outlines, hidden columns, row heights and column widths, the cell positions and ranges
' that address it, and its cells with data, format, display text and style.
Imports unvell.ReoGrid.DataFormat

Namespace unvell.ReoGrid

    Public Enum RowOrColumn
        Row
        Column
    End Enum

    Public Structure CellPosition
        Public Row As Integer
        Public Col As Integer
        Public Sub New(row As Integer, col As Integer)
            Me.Row = row
            Me.Col = col
        End Sub
    End Structure

    Public Class CellStyle
        Public Property BackColor As Color = Color.Empty
    End Class

    Public Class Cell
        Public Property Data As Object
        Public Property DataFormat As CellDataFormatFlag = CellDataFormatFlag.General
        Public ReadOnly Property Style As New CellStyle
        ''' <summary>Text the workbook showed for the cell when it was read.</summary>
        Friend Text As String

        ''' <summary>The data as shown: through the format's formatter where one is registered.</summary>
        Public ReadOnly Property DisplayText As String
            Get
                Dim f As IDataFormatter = Nothing
                If DataFormatterManager.Instance.DataFormatters.TryGetValue(DataFormat, f) Then Return f.FormatCell(Me)
                If Data Is Nothing Then Return String.Empty
                If DataFormat = CellDataFormatFlag.DateTime AndAlso TypeOf Data Is Date Then Return CDate(Data).ToShortDateString()
                If Text IsNot Nothing Then Return Text
                Return Convert.ToString(Data)
            End Get
        End Property
    End Class

    ''' <summary>A rectangle of cells of a worksheet under a name; its Cells take sheet coordinates.</summary>
    Public Class NamedRange
        Public ReadOnly Property Worksheet As Worksheet
        Public ReadOnly Property Name As String
        Public ReadOnly Property StartPos As CellPosition
        Public ReadOnly Property EndPos As CellPosition

        Public Sub New(sheet As Worksheet, name As String, startPos As CellPosition, endPos As CellPosition)
            Worksheet = sheet
            Me.Name = name
            Me.StartPos = startPos
            Me.EndPos = endPos
        End Sub

        Public ReadOnly Property Row As Integer
            Get
                Return StartPos.Row
            End Get
        End Property
        Public ReadOnly Property Column As Integer
            Get
                Return StartPos.Col
            End Get
        End Property
        Public ReadOnly Property EndRow As Integer
            Get
                Return EndPos.Row
            End Get
        End Property
        Public ReadOnly Property EndColumn As Integer
            Get
                Return EndPos.Col
            End Get
        End Property
        Public ReadOnly Property Rows As Integer
            Get
                Return EndPos.Row - StartPos.Row + 1
            End Get
        End Property

        Public ReadOnly Property Cells(row As Integer, col As Integer) As Cell
            Get
                Return Worksheet.Cells(row, col)
            End Get
        End Property
    End Class

    ''' <summary>The worksheet's named ranges; Item gives Nothing for a name not defined.</summary>
    Public Class NamedRangeCollection
        Private ReadOnly ranges As New Dictionary(Of String, NamedRange)(StringComparer.OrdinalIgnoreCase)
        Default Public ReadOnly Property Item(name As String) As NamedRange
            Get
                Dim r As NamedRange = Nothing
                ranges.TryGetValue(name, r)
                Return r
            End Get
        End Property
        Friend Sub Add(range As NamedRange)
            ranges(range.Name) = range
        End Sub
    End Class

    ''' <summary>A group of rows or columns that can be collapsed (hidden) together.</summary>
    Public Class Outline
        Private ReadOnly sheet As Worksheet
        Private ReadOnly kind As RowOrColumn
        Private ReadOnly start As Integer, count As Integer
        Friend Sub New(sheet As Worksheet, kind As RowOrColumn, start As Integer, count As Integer)
            Me.sheet = sheet : Me.kind = kind : Me.start = start : Me.count = count
        End Sub
        Public Sub Collapse()
            For i = start To start + count - 1
                If kind = RowOrColumn.Row Then sheet.HiddenRows.Add(i) Else sheet.HiddenColumns.Add(i)
            Next
            sheet.OnChanged()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly cellsByPos As New Dictionary(Of Long, Cell)
        Public ReadOnly Property Name As String
        Public ReadOnly Property NamedRanges As New NamedRangeCollection
        Public Property RowCount As Integer
        Public Property ColumnCount As Integer
        Friend ReadOnly HiddenRows As New HashSet(Of Integer)
        Friend ReadOnly HiddenColumns As New HashSet(Of Integer)
        Friend ReadOnly ColumnWidths As New Dictionary(Of Integer, Integer)
        Friend ReadOnly RowHeights As New Dictionary(Of Integer, Integer)
        Friend Scale As Single = 1.0F
        Friend Event Changed()

        Public Sub New(name As String, rows As Integer, columns As Integer)
            Me.Name = name
            RowCount = rows
            ColumnCount = columns
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed()
        End Sub

        ''' <summary>The cell at the position, created empty on first use.</summary>
        Public ReadOnly Property Cells(row As Integer, col As Integer) As Cell
            Get
                Dim key = CLng(row) << 32 Or CLng(col)
                Dim c As Cell = Nothing
                If Not cellsByPos.TryGetValue(key, c) Then
                    c = New Cell
                    cellsByPos(key) = c
                    If row >= RowCount Then RowCount = row + 1
                    If col >= ColumnCount Then ColumnCount = col + 1
                End If
                Return c
            End Get
        End Property

        ''' <summary>Values are those the workbook held when it was read; the display is refreshed.</summary>
        Public Sub Recalculate()
            OnChanged()
        End Sub

        Public Sub SetScale(scale As Single)
            Me.Scale = scale
            OnChanged()
        End Sub

        Public Sub SetColumnsWidth(col As Integer, count As Integer, width As Integer)
            For i = col To col + count - 1
                ColumnWidths(i) = width
            Next
            OnChanged()
        End Sub

        Public Sub SetRowsHeight(row As Integer, count As Integer, height As Integer)
            For i = row To row + count - 1
                RowHeights(i) = height
            Next
            OnChanged()
        End Sub

        Public Sub HideColumns(col As Integer, count As Integer)
            For i = col To col + count - 1
                HiddenColumns.Add(i)
            Next
            OnChanged()
        End Sub

        Public Function DefineNamedRange(name As String, row As Integer, col As Integer, rows As Integer, cols As Integer) As NamedRange
            Dim r As New NamedRange(Me, name, New CellPosition(row, col), New CellPosition(row + rows - 1, col + cols - 1))
            NamedRanges.Add(r)
            Return r
        End Function

        Public Sub SetRangeDataFormat(range As NamedRange, format As CellDataFormatFlag)
            For r = range.Row To range.EndRow
                For c = range.Column To range.EndColumn
                    Cells(r, c).DataFormat = format
                Next
            Next
            OnChanged()
        End Sub

        Public Function AddOutline(kind As RowOrColumn, start As Integer, count As Integer) As Outline
            Return New Outline(Me, kind, start, count)
        End Function

        ''' <summary>Calls the function for each cell of the range, row by row, until it returns False.</summary>
        Public Sub IterateCells(range As NamedRange, iterator As Func(Of Integer, Integer, Cell, Boolean))
            For r = range.Row To range.EndRow
                For c = range.Column To range.EndColumn
                    If Not iterator(r, c, Cells(r, c)) Then Exit Sub
                Next
            Next
        End Sub
    End Class

End Namespace
