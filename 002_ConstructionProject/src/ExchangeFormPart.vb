' Serves as the base for form parts that write cells into an XSheet model while keeping named
' ranges in step. Each cell written through WriteCell or WriteHeaderCell is added to an optional
' caller range and to every range in AllCellsRanges. Header cells also join the sheet's "Headers"
' range, which is created on first use. ShiftCell pads a row with blank cells, and
' SetColumnOutline sets the outline level, collapsed and hidden flags on a column.
Imports ConstructionProject.ExcelDocument

Public MustInherit Class ExchangeFormPart
	''' <summary>
	''' Every cell written after a range is added here gets recorded in it; cells written earlier do
	''' not.
	''' </summary>
	Public AllCellsRanges As New List(Of ExcelDocument.NamedRange)

#Region "Запись ячеек"
	Protected Function WriteCell(ByVal sheet As XSheet, ByVal coors As Coordinates, Optional ByVal value As Object = Nothing, Optional ByVal dataType As String = "String", Optional ByVal style As String = "", Optional ByVal range As NamedRange = Nothing) As XCell
		Dim cell As New XCell(coors, value, dataType, style)
		sheet.AddCell(cell)
		If range IsNot Nothing Then range.AddPart(New CellsRange(cell.Sheet.Name, cell.Coors))
		For Each ar In AllCellsRanges
			ar.AddPart(New CellsRange(cell.Sheet.Name, cell.Coors))
		Next
		Return cell
	End Function

	Protected Function WriteHeaderCell(ByVal sheet As XSheet, ByVal coors As Coordinates, ByVal hdr As Object, Optional ByVal range As NamedRange = Nothing, Optional ByVal style As String = "sHDR", Optional ByVal dataType As String = "String") As XCell
		Dim cell As New XCell(coors, hdr, dataType, style)
		sheet.AddCell(cell)
		Dim hdrRange As NamedRange = Nothing
		' If several ranges are named "Headers", the last one found is used.
		For Each nm As NamedRange In sheet.NamedRanges
			If nm.Name = "Headers" Then hdrRange = nm
		Next
		If hdrRange Is Nothing Then
			hdrRange = New NamedRange("Headers")
			sheet.NamedRanges.Add(hdrRange)
		End If
		hdrRange.AddPart(New CellsRange(cell.Sheet.Name, cell.Coors))
		If range IsNot Nothing Then range.AddPart(New CellsRange(cell.Sheet.Name, cell.Coors))
		For Each ar In AllCellsRanges
			ar.AddPart(New CellsRange(cell.Sheet.Name, cell.Coors))
		Next
		Return cell
	End Function

	''' <summary>
	''' Advances coors.x before each write, so blank cells land at x+1 through x+shiftstep and the
	''' starting cell is untouched; zero or negative steps write nothing.
	''' </summary>
	Protected Sub ShiftCell(ByVal sheet As XSheet, ByVal coors As Coordinates, ByVal shiftstep As Integer, Optional ByVal style As String = "")
		If shiftstep > 0 Then
			For i = 1 To shiftstep
				coors.x += 1
				WriteCell(sheet, coors, Nothing, "String", style, Nothing)
			Next
		End If
	End Sub

#End Region

	Protected Sub SetColumnOutline(ByRef col As XColumn, Optional ByVal outlineLevel As Integer = 1, Optional ByVal collapsed As Boolean = True, Optional ByVal hidden As Boolean = True)
		col.outlineLevel = outlineLevel
		col.Collapsed = collapsed
		col.Hidden = hidden
	End Sub

	''' <summary>
	''' Forwards the cell's Column to the column overload.
	''' </summary>
	Protected Sub SetColumnOutline(ByRef cell As XCell, Optional ByVal outlineLevel As Integer = 1, Optional ByVal collapsed As Boolean = True, Optional ByVal hidden As Boolean = True)
		SetColumnOutline(cell.Column, outlineLevel, collapsed, hidden)
	End Sub

End Class
