' Produces per-date income, outcome, turnover and balance rows for one resource, a resource group,
' or the difference between two groups, and writes them into an Excel exchange sheet. InitPart
' must run first. It may narrow the resource list through the norm store, then reads plan values
' for every period of the GanttPeriod into a date-keyed table, adding actual values when Fact is
' set. InsertInto then walks that table and places each date's values in a column block whose
' width comes from ValueSpan. Each named range is registered on the sheet only once.
Imports Microsoft.Office.Interop

Public Class ResUsagePart
	Inherits ExchangeFormPart

	''' <summary>
	''' Stored as one less than the span; values of 0 or below are ignored, so the span stays at
	''' least 1. Example: setting 3 stores 2, and each date then moves x by 3.
	''' </summary>
	Public Property ValueSpan As Integer
		Get
			Return _shiftstep + 1
		End Get
		Set(value As Integer)
			If value > 0 Then _shiftstep = value - 1
		End Set
	End Property

	Public Property GanttPeriod As GanttPeriod
		Get
			Return _gp
		End Get
		Set(value As GanttPeriod)
			_gp = value
		End Set
	End Property

	''' <summary>
	''' When set, InitPart also reads actual values, and InsertInto puts plan values one column to
	''' the right of the actual ones.
	''' </summary>
	Public Fact As Boolean = False
	Public PlanDataType As Integer = 0
	Public TurnoverPlanNamedRange As New ExcelDocument.NamedRange("ResourceTurnover")
	Public InPlanNamedRange As New ExcelDocument.NamedRange("ResourceIncome")
	Public CostPlanNamedRange As New ExcelDocument.NamedRange("ResopurceOutcome")
	Public TurnoverFactNamedRange As New ExcelDocument.NamedRange("ResourceTurnOverActual")
	Public InFactNamedRange As New ExcelDocument.NamedRange("ResourceIncomeActual")
	Public CostFactNamedRange As New ExcelDocument.NamedRange("ResopurceOutcomeActual")
	Public BalancePlanNamedRange As New ExcelDocument.NamedRange("ResourceBalance")
	Public BalanceFactNamedRange As New ExcelDocument.NamedRange("ResourceBalanceActual")

	Public Balance As Boolean = False
	Public Turnover As Boolean = False
	Public ResGroupName As String = ""
	Public ResUid As Integer = 0
	Public IncomeGroupName As String = ""
	Private _gp As GanttPeriod
	Private _resList As List(Of MSProject.Resource)
	Private _shiftstep As Integer
	''' <summary>
	''' Per date, four slots in fixed order: turnover plan, balance plan, turnover actual, balance
	''' actual; disabled ones stay Nothing.
	''' </summary>
	Private _tsvDic As New Dictionary(Of Date, ResTimescaledValue())

	Public Sub New(resources As List(Of MSProject.Resource))
		_resList = resources
	End Sub

	Public Sub InsertInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, rowHeaderColumn As Integer)
		' Starting column, used to return to the left edge for the balance row.
		Dim y = coors.x
		Dim TurnoverNR As ExcelDocument.NamedRange
		Dim OutcomeNR As ExcelDocument.NamedRange
		Dim TurnoverOutcomeNR As ExcelDocument.NamedRange
		Dim BalanceNR As ExcelDocument.NamedRange
		Dim shift As Integer
		If Turnover Then
			' Three row labels for income, outcome and turnover occupy rows y, y+1 and y+2 in the
			' header column.
			Dim cIncome As New ExcelDocument.XCell(New ExcelDocument.Coordinates(rowHeaderColumn, coors.y), My.Resources.strings.ExchangeForm_ResIncomeHeader, "String", "")
			sheet.AddCell(cIncome)
			Dim cOutcome As New ExcelDocument.XCell(New ExcelDocument.Coordinates(rowHeaderColumn, coors.y + 1), My.Resources.strings.ExchangeForm_ResOutcomeHeader, "String", "")
			sheet.AddCell(cOutcome)
			Dim cTurnover As New ExcelDocument.XCell(New ExcelDocument.Coordinates(rowHeaderColumn, coors.y + 2), My.Resources.strings.ExchangeForm_ResTurnoverHeader, "String", "")
			sheet.AddCell(cTurnover)

			For Each tsv In _tsvDic
				For Each t As ResTimescaledValue In tsv.Value
					If t Is Nothing Then Continue For
					Dim turnoverStyle = "sRES"
					' The positive style applies only to the turnover cell, and only when the
					' value object reports itself as a balance value.
					If t.Value > 0 And t.IsBalanceValue Then
						turnoverStyle = "sRES_PositiveTurnover"
					End If
					If TypeOf t Is ResTurnoverValue Or TypeOf t Is ResTurnoverFactValue Then
						' Example with Fact set and x=10: actual values go to column 10 and plan
						' values to column 11.
						If Fact And TypeOf t Is ResTurnoverValue Then
							shift = 1
						Else
							shift = 0
						End If
						If TypeOf t Is ResTurnoverValue Then
							TurnoverNR = TurnoverPlanNamedRange
							TurnoverOutcomeNR = InPlanNamedRange
							OutcomeNR = CostPlanNamedRange
						Else
							TurnoverNR = TurnoverFactNamedRange
							TurnoverOutcomeNR = InFactNamedRange
							OutcomeNR = CostFactNamedRange
						End If
						' The sheet's range list is scanned by name so that each range is added
						' once, even though this runs for every date.
						Dim isAdded As Boolean = False
						For Each nr As ExcelDocument.NamedRange In sheet.NamedRanges
							If nr.Name = TurnoverOutcomeNR.Name Then isAdded = True
						Next
						If Not isAdded Then sheet.NamedRanges.Add(TurnoverOutcomeNR)
						Dim outcomeCo As New ExcelDocument.Coordinates(coors.x + shift, coors.y)
						WriteCell(sheet, outcomeCo, t.IncomeValue, "Number", "sRES", TurnoverOutcomeNR)
						' ShiftCell receives coors, not outcomeCo, so it works from the date
						' block's left column.
						ShiftCell(sheet, coors, _shiftstep - 1, "")
						isAdded = False
						For Each nr As ExcelDocument.NamedRange In sheet.NamedRanges
							If nr.Name = OutcomeNR.Name Then isAdded = True
						Next
						If Not isAdded Then sheet.NamedRanges.Add(OutcomeNR)
						Dim turnoverCo As New ExcelDocument.Coordinates(outcomeCo.x, outcomeCo.y + 1)
						WriteCell(sheet, turnoverCo, t.CostValue, "Number", "sRES", OutcomeNR)
						isAdded = False
						For Each nr As ExcelDocument.NamedRange In sheet.NamedRanges
							If nr.Name = TurnoverNR.Name Then isAdded = True
						Next
						If Not isAdded Then sheet.NamedRanges.Add(TurnoverNR)
						Dim co As New ExcelDocument.Coordinates(turnoverCo.x, turnoverCo.y + 1)
						WriteCell(sheet, co, t.Value, "Number", turnoverStyle, TurnoverNR)
					End If
				Next
				' Example: ValueSpan 2 gives _shiftstep 1, so the next date starts two columns to
				' the right.
				coors.x += _shiftstep + 1
			Next

		End If
		If Balance Then
			If Turnover Then
				' The balance row goes below the three turnover rows and starts again at the left
				' column.
				coors.y += 3
				coors.x = y
			End If
			Dim cBalance As New ExcelDocument.XCell(New ExcelDocument.Coordinates(rowHeaderColumn, coors.y), My.Resources.strings.ExchangeForm_ResBalanceHeader, "String", "")
			sheet.AddCell(cBalance)
			For Each tsv In _tsvDic
				For Each t As ResTimescaledValue In tsv.Value
					' Turnover entries share the same array and are skipped here.
					If t Is Nothing OrElse Not (TypeOf t Is ResBalanceValue Or TypeOf t Is ResBalanceFactValue) Then Continue For
					If Fact And TypeOf t Is ResBalanceValue Then
						shift = 1
					Else
						shift = 0
					End If
					If TypeOf t Is ResBalanceValue Then
						BalanceNR = BalancePlanNamedRange
					Else
						BalanceNR = BalanceFactNamedRange
					End If
					Dim blStyle = "sRES"
					If t.Value < 0 Then blStyle = "sRES_NegativeBalance"
					Dim isAdded As Boolean = False
					For Each nr As ExcelDocument.NamedRange In sheet.NamedRanges
						If nr.Name = BalanceNR.Name Then isAdded = True
					Next
					If Not isAdded Then sheet.NamedRanges.Add(BalanceNR)
					Dim co As New ExcelDocument.Coordinates(coors.x + shift, coors.y)
					WriteCell(sheet, co, t.Value, "Number", blStyle, BalanceNR)
					ShiftCell(sheet, coors, _shiftstep - 1, "")
				Next
				coors.x += _shiftstep + 1
			Next
		End If
	End Sub

	Public Sub InitPart()
		' Narrowing applies only when both a resource UID and a group name are given.
		If ResUid > 0 And ResGroupName <> "" Then
			Dim ns As ResourceBudget.NormPool = Modules.ResourceBudget.GetNormStore(Nothing)
			Dim crs As MSProject.Resource = Nothing
			For Each r As MSProject.Resource In _resList
				If r.UniqueID = ResUid Then
					crs = r
					Exit For
				End If
			Next
			If crs IsNot Nothing AndAlso ns IsNot Nothing Then
				Dim l As New List(Of MSProject.Resource)
				Try
					' The group is looked up by the matched resource's name. A resource is kept
					' only if its norm-store entry has the Payment or Item category and the group
					' contains its code.
					Dim group As ResourceBudget.ComplexResource = ns.GetCRByName(crs.Name)
					For Each r As MSProject.Resource In _resList
						If ns.ContainsResName(r.Name) Then
							Dim rs As ResourceBudget.ComplexResource = ns.GetCRByName(r.Name)
							If rs IsNot Nothing _
							AndAlso (rs.Resource.Category = ResourceBudget.ResProperties.Categories.Payment Or rs.Resource.Category = ResourceBudget.ResProperties.Categories.Item) _
							AndAlso group IsNot Nothing AndAlso group.ContainsCode(rs.Code) Then
								l.Add(r)
							End If
						End If
					Next
				Catch
					Throw
				End Try
				' If nothing matches, the full list is kept rather than emptied.
				If l.Count > 0 Then
					_resList = l
				End If
			End If
		End If
		' Previous results are dropped so that repeated calls rebuild the table. _gp must be set
		' beforehand, since its Items are read unconditionally once a list exists.
		_tsvDic.Clear()
		If _resList IsNot Nothing Then
			For Each v In _gp.Items
				Dim incTs As ResTimescaledValue = Nothing
				Dim costTs As ResTimescaledValue = Nothing
				Dim incFTs As ResTimescaledValue = Nothing
				Dim costFTs As ResTimescaledValue = Nothing

				Dim tstd = MSProject.PjResourceTimescaledData.pjResourceTimescaledWork
				If Turnover Then
					incTs = New ResTurnoverValue
					' Source choice: both group names give a differential read, a group name alone
					' gives a group read, and otherwise a single resource is read by UID. With
					' none of these, the value object stays at its initial state.
					If ResGroupName <> "" Then
						If IncomeGroupName <> "" Then
							incTs.ReadDifferentialValue(_resList, ResGroupName, IncomeGroupName, v.Key, v.Value, _gp.Dimension, tstd)
						Else
							incTs.ReadGroupValue(_resList, ResGroupName, v.Key, v.Value, _gp.Dimension, tstd)
						End If
					Else
						If ResUid > 0 Then incTs.ReadResValue(_resList, ResUid, v.Key, v.Value, _gp.Dimension, tstd)
					End If
					If Fact Then
						incFTs = New ResTurnoverFactValue
						If ResGroupName <> "" Then
							If IncomeGroupName <> "" Then
								incFTs.ReadDifferentialValue(_resList, ResGroupName, IncomeGroupName, v.Key, v.Value, _gp.Dimension, 14)
							Else
								incFTs.ReadGroupValue(_resList, ResGroupName, v.Key, v.Value, _gp.Dimension, 14)
							End If
						Else
							If ResUid > 0 Then incFTs.ReadResValue(_resList, ResUid, v.Key, v.Value, _gp.Dimension, 14)
						End If
					End If
				End If
				' Balance values use cumulative work, while turnover values use per-period work.
				tstd = MSProject.PjResourceTimescaledData.pjResourceTimescaledCumulativeWork
				If Balance Then
					costTs = New ResBalanceValue
					If ResGroupName <> "" Then
						If IncomeGroupName <> "" Then
							costTs.ReadDifferentialValue(_resList, ResGroupName, IncomeGroupName, v.Key, v.Value, _gp.Dimension, tstd)
						Else
							costTs.ReadGroupValue(_resList, ResGroupName, v.Key, v.Value, _gp.Dimension, tstd)
						End If
					Else
						If ResUid > 0 Then costTs.ReadResValue(_resList, ResUid, v.Key, v.Value, _gp.Dimension, tstd)
					End If
					If Fact Then
						costFTs = New ResBalanceFactValue
						If ResGroupName <> "" Then
							If IncomeGroupName <> "" Then
								costFTs.ReadDifferentialValue(_resList, ResGroupName, IncomeGroupName, v.Key, v.Value, _gp.Dimension, 811)
							Else
								costFTs.ReadGroupValue(_resList, ResGroupName, v.Key, v.Value, _gp.Dimension, 811)
							End If
						Else
							If ResUid > 0 Then costFTs.ReadResValue(_resList, ResUid, v.Key, v.Value, _gp.Dimension, 811)
						End If
					End If
				End If
				Dim tsv = {incTs, costTs, incFTs, costFTs}
				_tsvDic.Add(v.Key, tsv)
			Next
		End If
	End Sub

End Class
