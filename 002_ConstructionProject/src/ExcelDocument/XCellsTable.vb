' Stores a sheet's cells in an in-memory DataTable keyed by sheet name, row and column, with the
' XCell object kept in an extra column. Adding replaces any cell at the same key. Enumeration and
' range queries return cells sorted by sheet, then row, then column. Range removal deletes rows
' and then commits, so Count reflects the removal.
Namespace ExcelDocument
Public Class XCellsTable
    Implements IEnumerable

    ''' <summary>
    ''' Turns each sorted DataRow into its XCell, so For Each over the table yields XCell objects.
    ''' </summary>
    Public Class XCellEnumerator
        Implements IEnumerator

        Private tableEnumerator As IEnumerator(Of DataRow)

        Public Sub New(ByVal tableEnumerator As IEnumerator(Of DataRow))
            Me.tableEnumerator = tableEnumerator
        End Sub

        Public ReadOnly Property Current As Object Implements IEnumerator.Current
            Get
                ' Reads the object kept in the Item column of the current row.
                Return CType(tableEnumerator.Current.Item(Const_Item), XCell)
            End Get
        End Property

        Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
            Return tableEnumerator.MoveNext
        End Function

        Public Sub Reset() Implements IEnumerator.Reset
            tableEnumerator.Reset()
        End Sub

    End Class

#Region "Schema"

    Private Const Const_TableName As String = "CellsTable"
    Public Const Const_SheetName As String = "SheetName"
    Public Const Const_RowId As String = "RowId"
    Public Const Const_ColId As String = "ColumnId"
    Public Const Const_Item As String = "Item"

    Private cellsTable As DataTable
    Private pk_sheetName As DataColumn
    Private pk_rowId As DataColumn
    Private pk_colId As DataColumn
#End Region

    Public Sub New()
        cellsTable = New DataTable(Const_TableName)
        pk_sheetName = cellsTable.Columns.Add(Const_SheetName, GetType(String))
        pk_rowId = cellsTable.Columns.Add(Const_RowId, GetType(Integer))
        pk_colId = cellsTable.Columns.Add(Const_ColId, GetType(Integer))
        ' The composite key makes (sheet, row, column) unique and lets Rows.Find look a cell up by
        ' those three values.
        cellsTable.PrimaryKey = {pk_sheetName, pk_rowId, pk_colId}
        cellsTable.Columns.Add(Const_Item, GetType(XCell))
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return cellsTable.Rows.Count
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        ' Takes a sorted snapshot of the rows, so enumeration is row-major: every cell of row 1 by
        ' column, then row 2, and so on.
        Return New XCellEnumerator(getSortedRows.GetEnumerator)
    End Function

    Private Function getSortedRows() As IEnumerable(Of DataRow)
        ' An empty filter selects all rows, and the second argument sets the sort order.
        Return cellsTable.Select(String.Empty, Const_SheetName & "," & Const_RowId & "," & Const_ColId)
    End Function

    ''' <summary>
    ''' cell.Sheet must already be set, because its Name is part of the key. A Nothing sheet makes
    ''' the Name access throw.
    ''' </summary>
    Public Sub AddCell(ByVal cell As XCell)
        ' Removing first lets a new cell at the same position replace the old one instead of
        ' breaking the primary key.
        Me.RemoveCell(cell)
        Dim cellRow As DataRow = cellsTable.NewRow
        cellRow.Item(Const_SheetName) = cell.Sheet.Name
        cellRow.Item(Const_RowId) = cell.Coors.y
        cellRow.Item(Const_ColId) = cell.Coors.x
        cellRow.Item(Const_Item) = cell
        cellsTable.Rows.Add(cellRow)
    End Sub

    Public Sub RemoveCell(ByVal cell As XCell)
        ' The key values are listed in the order of the PrimaryKey columns: sheet, row, column.
        Dim row As DataRow = cellsTable.Rows.Find({cell.Sheet.Name, cell.Coors.y, cell.Coors.x})
        If row IsNot Nothing Then cellsTable.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Handles each part of the range in turn, looking rows up only by the part's corners.
    ''' </summary>
    Public Sub RemoveCells(ByVal range As NamedRange)
        For Each part As CellsRange In range.Parts
            Dim rows() As DataRow = getCellRows(part.TopLeft, part.BottomRight)
            For Each row As DataRow In rows
                ' Delete only marks a row that has already been committed. AcceptChanges after the
                ' loop removes such rows from the table.
                row.Delete()
            Next
            ' Committing inside the loop means the next part's query no longer sees the rows just
            ' deleted.
            cellsTable.AcceptChanges()
        Next
    End Sub

    Public Sub RemoveCells(ByVal topLeft As Coordinates, ByVal bottomRight As Coordinates)
        Dim cellRows() As DataRow = getCellRows(topLeft, bottomRight)
        For Each row As DataRow In cellRows
            row.Delete()
        Next
        cellsTable.AcceptChanges()
    End Sub

    Public Function GetCell(ByVal sheetName As String, ByVal rowId As Integer, ByVal colId As Integer) As XCell
        Dim cellRow As DataRow = cellsTable.Rows.Find({sheetName, rowId, colId})
        Dim ret As XCell = Nothing
        If cellRow IsNot Nothing Then
            ret = cellRow.Item(Const_Item)
        End If
        Return ret
    End Function

    Public Function GetCell(ByVal sheetName As String, ByVal coors As Coordinates) As XCell
        Return Me.GetCell(sheetName, coors.y, coors.x)
    End Function

    ''' <summary>
    ''' Builds a row filter from the corners. A pair of zero y values leaves the rows unbounded, and
    ''' a pair of zero x values leaves the columns unbounded. For example, (0,3)-(0,5) keeps RowId 3
    ''' to 5 in every column.
    ''' </summary>
    Private Function getCellRows(ByVal topLeft As Coordinates, ByVal bottomRight As Coordinates) As DataRow()
        Dim filter As String = String.Empty
        ' No sheet-name condition is added, so every row stored in this table within the bounds is
        ' returned.
        If topLeft.y > 0 And bottomRight.y > 0 Then
            Dim yFilter As String = Const_RowId & " >= '" & topLeft.y & "' AND " & Const_RowId & " <= '" & bottomRight.y & "'"
            filter &= yFilter
        End If
        ' " AND " is inserted only when a row condition is already present. With both pairs zero,
        ' the filter stays empty and selects every row.
        If topLeft.x > 0 And bottomRight.x > 0 Then
            Dim xFilter As String = Const_ColId & " >= '" & topLeft.x & "' AND " & Const_ColId & " <= '" & bottomRight.x & "'"
            filter &= IIf(Not String.IsNullOrEmpty(filter), " AND ", String.Empty) & xFilter
        End If
        ' Sorted the same way as enumeration, by sheet, row and column.
        Return cellsTable.Select(filter, Const_SheetName & "," & Const_RowId & "," & Const_ColId)
    End Function

    ''' <summary>
    ''' Collects the cells of all parts in order, one part after another. A cell inside two
    ''' overlapping parts appears once for each part.
    ''' </summary>
    Public Function GetCells(ByVal range As NamedRange) As IEnumerable(Of XCell)
        Dim ret As New List(Of XCell)
        For Each part As CellsRange In range.Parts
            Dim topLeft As Coordinates = part.TopLeft
            Dim bottomRight As Coordinates = part.BottomRight
            Dim rows() As DataRow = getCellRows(topLeft, bottomRight)
            For Each row As DataRow In rows
                ret.Add(row.Item(Const_Item))
            Next
        Next
        Return ret
    End Function

End Class
End Namespace
