' Stand-in for the ReoGrid spreadsheet control (unvell.ReoGrid.ReoGridControl): loads a workbook
' (Office Open XML, through EPPlus) into worksheets and shows the first one in a grid, with its
' display texts, back colours, hidden rows and columns, widths, heights and scale.
Imports OfficeOpenXml
Imports unvell.ReoGrid.DataFormat

Namespace unvell.ReoGrid

    Public Class ReoGridControl
        Inherits UserControl

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersWidth = 50}
        Private ReadOnly sheets As New List(Of Worksheet)
        Private WithEvents shown As Worksheet

        Public Property ColumnHeaderContextMenuStrip As ContextMenuStrip
        Public Property LeadHeaderContextMenuStrip As ContextMenuStrip
        Public Property RowHeaderContextMenuStrip As ContextMenuStrip
        Public Property SheetTabContextMenuStrip As ContextMenuStrip
        Public Property Script As Object
        Public Property SheetTabNewButtonVisible As Boolean
        Public Property SheetTabVisible As Boolean
        Public Property SheetTabWidth As Integer
        Public Property ShowScrollEndSpacing As Boolean

        Public Sub New()
            Controls.Add(grid)
            AddHandler grid.CellFormatting, AddressOf Grid_CellFormatting
        End Sub

        Public Property [Readonly] As Boolean
            Get
                Return grid.ReadOnly
            End Get
            Set(value As Boolean)
                grid.ReadOnly = value
            End Set
        End Property

        Public ReadOnly Property Worksheets As IList(Of Worksheet)
            Get
                Return sheets
            End Get
        End Property

        ''' <summary>Reads every worksheet of the workbook file, with its cells, formats and named ranges.</summary>
        Public Overloads Sub Load(path As String)
            sheets.Clear()
            Using pkg As New ExcelPackage(New IO.FileInfo(path))
                Try
                    pkg.Workbook.Calculate()
                Catch
                End Try
                For Each ws In pkg.Workbook.Worksheets
                    Dim dim_ = ws.Dimension
                    Dim sheet As New Worksheet(ws.Name, If(dim_ Is Nothing, 0, dim_.End.Row), If(dim_ Is Nothing, 0, dim_.End.Column))
                    If dim_ IsNot Nothing Then
                        For Each c In ws.Cells(1, 1, dim_.End.Row, dim_.End.Column)
                            If c.Value Is Nothing Then Continue For
                            Dim cell = sheet.Cells(c.Start.Row - 1, c.Start.Column - 1)
                            Dim v = c.Value
                            If TypeOf v Is Date Then
                                cell.DataFormat = CellDataFormatFlag.DateTime
                            ElseIf TypeOf v Is Double AndAlso IsDateFormat(c.Style.Numberformat.NumFmtID, c.Style.Numberformat.Format) Then
                                v = Date.FromOADate(CDbl(v))
                                cell.DataFormat = CellDataFormatFlag.DateTime
                            End If
                            cell.Data = v
                            cell.Text = c.Text
                        Next
                        For col = 1 To dim_.End.Column
                            If ws.Column(col).Hidden Then sheet.HiddenColumns.Add(col - 1)
                        Next
                        For row = 1 To dim_.End.Row
                            If ws.Row(row).Hidden Then sheet.HiddenRows.Add(row - 1)
                        Next
                    End If
                    sheets.Add(sheet)
                Next
                For Each sheet In sheets
                    Dim ws = pkg.Workbook.Worksheets(sheet.Name)
                    For Each n In pkg.Workbook.Names.Where(Function(x) x.Worksheet IsNot Nothing AndAlso x.Worksheet.Name = ws.Name).Concat(ws.Names)
                        sheet.DefineNamedRange(n.Name, n.Start.Row - 1, n.Start.Column - 1, n.End.Row - n.Start.Row + 1, n.End.Column - n.Start.Column + 1)
                    Next
                Next
            End Using
            shown = sheets.FirstOrDefault()
            ShowSheet()
        End Sub

        Private Shared Function IsDateFormat(id As Integer, format As String) As Boolean
            If (id >= 14 AndAlso id <= 22) OrElse (id >= 45 AndAlso id <= 47) Then Return True
            If String.IsNullOrEmpty(format) OrElse format = "General" Then Return False
            Dim f = System.Text.RegularExpressions.Regex.Replace(format, "\[[^\]]*\]|""[^""]*""", "")
            Return f.IndexOfAny({"d"c, "y"c}) >= 0 OrElse (f.Contains("m") AndAlso Not f.Contains("0") AndAlso Not f.Contains("#"))
        End Function

        Private Sub shown_Changed() Handles shown.Changed
            ShowSheet()
        End Sub

        Private Sub ShowSheet()
            grid.Rows.Clear()
            grid.Columns.Clear()
            If shown Is Nothing Then Return
            grid.DefaultCellStyle.Font = New Font(Font.FontFamily, Math.Max(1.0F, Font.Size * shown.Scale))
            For c = 0 To shown.ColumnCount - 1
                Dim col As New DataGridViewTextBoxColumn With {.HeaderText = ColumnName(c), .SortMode = DataGridViewColumnSortMode.NotSortable, .Visible = Not shown.HiddenColumns.Contains(c)}
                Dim w As Integer
                If shown.ColumnWidths.TryGetValue(c, w) Then col.Width = Math.Max(2, CInt(w * shown.Scale))
                grid.Columns.Add(col)
            Next
            If shown.ColumnCount = 0 Then Return
            For r = 0 To shown.RowCount - 1
                Dim i = grid.Rows.Add()
                grid.Rows(i).HeaderCell.Value = (r + 1).ToString()
                grid.Rows(i).Visible = Not shown.HiddenRows.Contains(r)
                Dim h As Integer
                If shown.RowHeights.TryGetValue(r, h) Then grid.Rows(i).Height = Math.Max(2, CInt(h * shown.Scale))
            Next
        End Sub

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If shown Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim cell = shown.Cells(e.RowIndex, e.ColumnIndex)
            e.Value = cell.DisplayText
            If Not cell.Style.BackColor.IsEmpty Then e.CellStyle.BackColor = cell.Style.BackColor
            e.FormattingApplied = True
        End Sub

        Public Overrides Sub Refresh()
            grid.Invalidate()
            MyBase.Refresh()
        End Sub

        Private Shared Function ColumnName(index As Integer) As String
            Dim s = String.Empty
            index += 1
            While index > 0
                Dim m = (index - 1) Mod 26
                s = ChrW(65 + m) & s
                index = (index - m) \ 26
            End While
            Return s
        End Function
    End Class

End Namespace
