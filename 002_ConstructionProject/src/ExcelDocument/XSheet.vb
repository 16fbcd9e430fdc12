' Describes one worksheet: its cells, the column and row entries created for them, sheet-level
' named ranges, the frozen pane, conditional formats, data validations and the autofilter area.
' AddCell links a cell to this sheet before storing it, so the cell table can key it by sheet
' name. It also creates any missing XColumn and XRow for the cell's position.
Imports System.Collections.ObjectModel

Namespace ExcelDocument
Public Class XSheet
    Public Id As Integer
    Public Uid As Integer
    Public Name As String
    Public IsProtected As Boolean
    Public Columns As New KeyedCollection(Of Integer, XColumn)
    Public Rows As New KeyedCollection(Of Integer, XRow)
    Public Cells As XCellsTable
    Public NamedRanges As New NamedRangesCollection
    Public frozenPaneCoors As Coordinates
    Public conditionalFormattings As New xConditionalFormattings
    Public dataValidations As New List(Of XDataValidation)
    ''' <summary>
    ''' A range of all zeros stands for "no autofilter area".
    ''' </summary>
    Public autoFilterRef As New Range(0, 0, 0, 0)

    Public Sub New(ByVal name As String)
        Cells = New XCellsTable
        Me.Name = name
    End Sub

    Public Sub New()
        Cells = New XCellsTable
    End Sub

    ''' <summary>
    ''' Converts a zero-based column index to letters by recursion in base 26. For example, 0 gives
    ''' "A", 25 gives "Z", 26 gives "AA", 701 gives "ZZ" and 702 gives "AAA".
    ''' </summary>
    Public Function GetExcelColumn(ByVal index As Integer) As String
        Dim ret As String
        ' The quotient less one selects the leading letters, and the remainder gives the last
        ' letter.
        Dim k As Integer = index \ 26
        If k > 0 Then
            ret = GetExcelColumn(k - 1) & Chr(index Mod 26 + 65).ToString
        Else
            ret = Chr(index + 65).ToString
        End If
        Return ret
    End Function

    Public Sub AddCell(ByVal cell As XCell)
        ' This must come before Cells.AddCell, which reads cell.Sheet.Name for its key.
        cell.Sheet = Me
        Cells.AddCell(cell)
        ' Columns are keyed by x and rows by y, matching the XCell.Column and XCell.Row lookups.
        ' Entries that already exist keep their width, height and other settings.
        If Not Columns.ContainsKey(cell.Coors.x) Then
            Dim column As New XColumn(cell.Coors.x)
            Columns.Add(column.ID, column)
        End If
        If Not Rows.ContainsKey(cell.Coors.y) Then
            Dim row As New XRow(cell.Coors.y)
            Rows.Add(row.ID, row)
        End If
    End Sub

    Public Sub RemoveCells(ByVal topLeft As Coordinates, ByVal bottomRight As Coordinates)
        Cells.RemoveCells(topLeft, bottomRight)
    End Sub

    Public Function GetCell(ByVal rowId As Integer, ByVal columnId As Integer) As XCell
        Return Me.Cells.GetCell(Me.Name, rowId, columnId)
    End Function

End Class

Public Class XColumn
    Private _id As Double
    Public Width As Double
    Public Span As Integer
    ''' <summary>
    ''' outlineLevel attribute of column
    ''' </summary>
    Public outlineLevel As Integer
    Public Collapsed As Boolean = False
    Public Hidden As Boolean = False
    Public ReadOnly Property ID As Integer
        Get
            Return _id
        End Get
    End Property

    Public Sub New(ByVal id As Integer)
        _id = id
    End Sub

End Class

Public Class XRow
    Private _id As Double
    Public Height As Double
    Public IsHidden As Boolean = False
    ''' <summary>
    ''' outlineLevel attribute of row
    ''' </summary>
    Public outlineLevel As Integer
    Public Collapsed As Boolean = False
    Public Hidden As Boolean = False

    Public ReadOnly Property ID As Integer
        Get
            Return _id
        End Get
    End Property

    Public Sub New(ByVal id As Integer)
        _id = id
    End Sub

End Class
End Namespace
