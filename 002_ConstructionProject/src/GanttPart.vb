''' <summary>
''' Combines an optional resource usage part and an optional task usage part into one timephased
''' block of an Excel exchange sheet. HeaderSpan comes from the task part and sets how many columns
''' each date occupies; it is pushed into the resource part before that part writes. The derived
''' finance variant renames the date and balance ranges.
''' </summary>
Public Class GanttPart
	Inherits ExchangeFormPart

	Protected Gp As GanttPeriod
	Public DatesNamedRange As New ExcelDocument.NamedRange("TimephasedData_Dates")

	Public Sub New(parts() As Object, ganttPeriod As GanttPeriod)
		Gp = ganttPeriod
		For Each p In parts
			If TypeOf p Is ResUsagePart Then _resUsagePart = p
			If TypeOf p Is TaskUsagePart Then _taskUsagePart = p
		Next
	End Sub

	Private _taskUsagePart As TaskUsagePart
	Private _resUsagePart As ResUsagePart
	Public ReadOnly Property TaskUsagePart As TaskUsagePart
		Get
			Return _taskUsagePart
		End Get
	End Property
	Public ReadOnly Property ResUsagePart As ResUsagePart
		Get
			Return _resUsagePart
		End Get
	End Property

	''' <summary>
	''' 1 without a task usage part, otherwise its ValuesByDateCount.
	''' </summary>
	Public ReadOnly Property HeaderSpan As Integer
		Get
			Dim span As Integer = 1
			If _taskUsagePart IsNot Nothing Then span = _taskUsagePart.ValuesByDateCount
			Return span
		End Get
	End Property

	''' <summary>
	''' Resource rows come first, then the task header and rows; coors is ByRef, so the caller gets
	''' the final position.
	''' </summary>
	Public Sub InsertInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, rowHeaderColumn As Integer, IsMultiResource As Boolean)
		Dim y As ExcelDocument.Coordinates = coors
		If _resUsagePart IsNot Nothing Then
			_resUsagePart.ValueSpan = HeaderSpan
			_resUsagePart.InsertInto(sheet, coors, rowHeaderColumn)
		End If
		' A spacer row is added only when both parts exist.
		If _resUsagePart IsNot Nothing And _taskUsagePart IsNot Nothing Then coors.y += 1
		DirectCast(sheet.NamedRanges("Headers"), ExcelDocument.NamedRange).SolidRange()
		If _taskUsagePart IsNot Nothing Then
			coors = New ExcelDocument.Coordinates(y.x, coors.y)
			_taskUsagePart.InsertHeaderInto(sheet, coors)
			coors = New ExcelDocument.Coordinates(y.x, coors.y + 1)
			_taskUsagePart.InsertInto(sheet, coors, IsMultiResource)
		End If
	End Sub
	
	Public Overridable Sub InsertHeaderInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
		If Gp IsNot Nothing Then
			Dim shiftStep As Integer = 0
			Dim dimension As ExcelDocument.NamedRange = DatesNamedRange
			' Example: HeaderSpan 3 gives shiftStep 2, so x advances 3 per date; a span of 0
			' leaves shiftStep 0 and advances x by 1.
			If HeaderSpan > 0 Then shiftStep = HeaderSpan - 1
			For Each dt In Gp.Items.Keys
				WriteHeaderCell(sheet, coors, dt.ToString("d"), dimension, "sHDR_Date", "DateTime")
				ShiftCell(sheet, coors, shiftStep, "sHDR_Date")
				coors.x += shiftStep + 1
			Next
			If dimension.Parts.Count > 0 Then sheet.NamedRanges.Add(dimension)
		End If
	End Sub
End Class

Public Class FinCalcGanttPart
	Inherits GanttPart

	Public Sub New(parts() As Object, ganttPeriod As GanttPeriod)
		MyBase.New(parts, ganttPeriod)
		For Each p In parts
			Try
				' For elements that are not resource parts, the cast or member access throws and
				' the empty Catch moves on to the next element.
				DirectCast(p, ResUsagePart).BalancePlanNamedRange = New ExcelDocument.NamedRange("ResourceRevenue_Calc")
			Catch ex As Exception
			End Try
		Next
		DatesNamedRange = New ExcelDocument.NamedRange("TimephasedData_Dates_Calc")

	End Sub

End Class
