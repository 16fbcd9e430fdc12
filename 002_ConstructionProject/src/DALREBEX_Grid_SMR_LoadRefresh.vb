' Fills the SMR grid on a DALREBEX_Grid_SMR form from one Microsoft Project task and its active
' outline descendants. TskListload sets up the grid, switches off
' DALREBEX_Handlers.AsgBeforeChangeEventAllow while loading, reads project properties to decide
' column visibility, then routes the task by its Summary and Flag20 values. Plain summary tasks
' become bold rows through GridBuilder, which calls itself for each summary child to build nested
' rows; other tasks go to SingleContractSMR_Task or MultiContractSMR_Task. Cell values come from
' the task's custom fields (Cost2 to Cost8, Number15 to Number20, Text30, Flag14, Flag15, Flag20).
' DALREBEX_Main.CurPj is set to the task's project before any row is built.
Imports System.Data.OleDb
Imports WinFrame
Imports WinFrame.WinGrid
Imports psiInterop
Imports UltraXLS.CommonMisc


Partial Public Class DALREBEX_Grid_SMR_LoadRefresh

	Friend Shared Sub TskListload(ByVal task_ As Microsoft.Office.Interop.MSProject.Task, ByVal frm_SMR As DALREBEX_Grid_SMR)
		Dim Pj As Microsoft.Office.Interop.MSProject.Project = task_.Parent
		' Leaves the grid, the form and CurPj untouched when the project's work units fail the
		' check.
		If DALREBEX_Main.IsWorkUnitsCorrect(Pj) = False Then Exit Sub
		Dim SGrid = frm_SMR.SGrid_SMR
		DALREBEX_Main.CurPj = Pj
		With SGrid
			.AllowGroupCollapse = True
			.ShowTreeButtons = True
			.ShowTreeLines = True
			.AllowPaste = True
			.CausesValidation = True
			.ColumnClickBehavior = ColumnClickBehavior.Sort
			.GridLines = GridLinesDisplayType.Both
			.KeyboardEditMode = KeyboardEditMode.EnterTab
			.MouseEditMode = MouseEditMode.DoubleClick
			.NullRepresentation = String.Empty
			.RowEditMode = RowEditMode.Object
			.RowHighlightType = RowHighlightType.Cell
			.TabStop = True
			' The flag's current value is kept so the change handlers stay off while rows are
			' filled; it is set back to True at the end only if it was True on entry.
			Dim bflg = DALREBEX_Handlers.AsgBeforeChangeEventAllow
			If bflg Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

			frm_SMR.Cursor = Cursors.WaitCursor
			Try
				Try
					' Any error while reading ConnectServer is swallowed, leaving the checkbox's
					' visibility as it was.
					frm_SMR.CheckBox1_ShowCode.Visible = Not String.IsNullOrEmpty(ConnectServer)
				Catch
				End Try
				' AndAlso short-circuits, so the IsCodeShown property is not read at all when the
				' checkbox is hidden; a property text that CBool cannot convert throws into the
				' outer Catch.
				Dim IsCodeShown = CBool(frm_SMR.CheckBox1_ShowCode.Visible AndAlso GetText25ProjectProperties(Pj, "IsCodeShown"))
				frm_SMR.CheckBox1_ShowCode.Checked = IsCodeShown
				.Columns("CodeName").Visible = IsCodeShown

				Dim IsActsShown = CBool(GetText25ProjectProperties(Pj, "IsActsShown"))
				frm_SMR.CheckBox2_ShowActs.Checked = IsActsShown
				.Columns("ActsIN").Visible = IsActsShown
				.Columns("ActsOUT").Visible = IsActsShown

				Dim row_ As GridRow
				If task_.Summary Then
					' A Flag20 summary task with no summary task inside it is built by
					' MultiContractSMR_Task; passing Nothing as the parent row places it at the
					' top level.
					If CBool(task_.Flag20) AndAlso Not DALREBEX_Main.IsSummaryTaskExistInsideComplexTask(task_) Then
						MultiContractSMR_Task(SGrid, task_, Nothing)
					Else
						row_ = SGrid.NewRow()	'Add a row
						' GridBuilder runs before the values are set, so bold fonts, the grey
						' colouring and nested child rows are already in place, and in the VA case
						' CostOUT already holds its computed value.
						GridBuilder(SGrid, task_, row_)

						row_.SetCellValue(.Columns("Main"), task_.Flag20)
						row_.SetCellValue(.Columns("TaskName"), task_.Name)
						row_.SetCellValue(.Columns("Measure"), task_.Text30)
						row_.SetCellValue(.Columns("Start"), task_.Start)
						row_.SetCellValue(.Columns("Finish"), task_.Finish)

						' Duration is in minutes, so dividing by 60 times HoursPerDay gives days,
						' e.g. 4800 minutes with 8 hours per day gives 4800 / 480 = 10 days.
						row_.SetCellValue(.Columns("Duration"), Format(task_.Duration / (60 * Pj.HoursPerDay), $"#,###,###.## {DALREBEX_Constants.d}"))
						row_.SetCellValue(.Columns("TaskID"), task_.UniqueID)
						If task_.Flag14 Then	'detail cost IN
							row_.SetCellValue(.Columns("ItemCostINdetailed"), True)
						End If
						If task_.Flag15 Then	'detail cost OUT
							row_.SetCellValue(.Columns("ItemCostOUTdetailed"), True)
						End If
						If task_.Number20 <> 0 Then row_.SetCellValue(.Columns("FValue"), task_.Number20)
						row_.SetCellValue(.Columns("CostIN"), Format(task_.Cost5, FormatCurrency))
						Try
							' Only a read error on Number15 is swallowed here; the row is still
							' added without a Procure value.
							If task_.Number15 <> 0 Then row_.SetCellValue(.Columns("Procure"), Format(task_.Number15, FormatCurrency))
						Catch
						End Try
						' Uses the same test GridBuilder uses for the VA case, so the Cost3 times
						' Number20 value written there is not overwritten by a zero Cost8.
						If Not (task_.Number20 <> 0 AndAlso task_.Cost3 <> 0 AndAlso task_.Cost8 = 0) Then row_.SetCellValue(.Columns("CostOUT"), Format(task_.Cost8, FormatCurrency))
						' Margin is 1 minus (Cost5 + Number15) / Cost8, rounded to 4 places and
						' shown with 2, e.g. 700 + 100 over 1000 gives 0.2, shown as 20.00%; the
						' nonzero test avoids dividing by zero.
						If task_.Cost8 <> 0 Then row_.SetCellValue(.Columns("MarginAdd"), FormatPercent(Math.Round(1 - ((task_.Cost5 + task_.Number15) / task_.Cost8), 4), 2))
						' Percent complete is stored as a fraction, e.g. 45 becomes 0.45.
						If task_.PhysicalPercentComplete <> 0 Then row_.SetCellValue(.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
						If task_.Number17 <> 0 Then row_.SetCellValue(.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{DALREBEX_Constants.d}")

						If task_.Cost2 <> 0 Then row_.SetCellValue(.Columns("ItemCostIN"), $"{Format(task_.Cost2, FormatCurrency)}/{task_.Text30}")	'cost per measure
						If task_.Cost3 <> 0 Then row_.SetCellValue(.Columns("ItemCostOUT"), $"{Format(task_.Cost3, FormatCurrency)}/{task_.Text30}")
						If task_.Cost4 <> 0 Then row_.SetCellValue(.Columns("FactCostIN"), Format(task_.Cost4, FormatCurrency))	'thisMonth fact IN cost
						If task_.Number19 <> 0 Then row_.SetCellValue(.Columns("ActsIN"), Format(task_.Number19, FormatCurrency))	'ActsIN in cost

						If task_.Cost7 <> 0 Then row_.SetCellValue(.Columns("FactCostOUT"), Format(task_.Cost7, FormatCurrency))	'thisMonth fact OUT cost
						If task_.Number18 <> 0 Then row_.SetCellValue(.Columns("ActsOUT"), Format(task_.Number18, FormatCurrency))	'ActsOUT in cost

						.Rows.Add(row_)
					End If
				Else		'this is not a summary task: sub, leaf, etc.
					SingleContractSMR_Task(SGrid, task_, Nothing)
				End If

				' Only the first top-level row is expanded; nested summary rows are expanded by
				' GridBuilder.
				If .Rows.Count > 0 Then
					.Rows(0).Expanded = True
				End If
			Catch ex As Exception
				' Every exception raised while loading ends here, so the cursor reset and the flag
				' restore below still run.
				ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.TskListLoadEx, vbCrLf))
			End Try

			frm_SMR.Cursor = Cursors.Default

			If bflg Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
		End With
	End Sub

	''' <summary>
	''' Formats the given row and appends one nested row per qualifying child, so its recursion
	''' depth follows the outline depth under the task.
	''' </summary>
	Private Shared Sub GridBuilder(ByVal SGrid As WinGrid, ByVal task_ As Microsoft.Office.Interop.MSProject.Task, ByVal Row As GridRow)
		Dim Pj As Microsoft.Office.Interop.MSProject.Project = task_.Parent
		Dim fontBold = New Font(SGrid.Font.FontFamily, SGrid.Font.Size, FontStyle.Bold)
		Row.Cells(SGrid.Columns("TaskName").Index).Font = fontBold
		Row.Cells(SGrid.Columns("Procure").Index).Font = fontBold
		Row.Cells(SGrid.Columns("Duration").Index).Font = fontBold
		Row.Cells(SGrid.Columns("Start").Index).Font = fontBold
		Row.Cells(SGrid.Columns("Finish").Index).Font = fontBold
		Row.Cells(SGrid.Columns("CostIN").Index).Font = fontBold
		Row.Cells(SGrid.Columns("Procure").Index).Font = fontBold
		Row.Cells(SGrid.Columns("CostOUT").Index).Font = fontBold
		Row.Cells(SGrid.Columns("MarginAdd").Index).Font = fontBold
		Row.Cells(SGrid.Columns("Progress").Index).Font = fontBold
		Row.Cells(SGrid.Columns("FactCostIN").Index).Font = fontBold
		Row.Cells(SGrid.Columns("ActsIN").Index).Font = fontBold
		Row.Cells(SGrid.Columns("FactCostOUT").Index).Font = fontBold
		Row.Cells(SGrid.Columns("ActsOUT").Index).Font = fontBold

		' VA case: when both Number20 and Cost3 are nonzero, the per-unit cells are greyed; if
		' Cost8 is zero, CostOUT is set to Cost3 times Number20, e.g. 50 × 20 = 1000, in OrangeRed
		' with the VAspread text as its tag.
		If task_.Number20 <> 0 AndAlso task_.Cost3 <> 0 Then	'VA is available and cost is filled-->cost is irrelevant
			Row.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.DimGray
			Row.Cells(SGrid.Columns("Measure").Index).ForeColor = Color.DimGray
			Row.Cells(SGrid.Columns("Performance").Index).ForeColor = Color.DimGray
			Row.Cells(SGrid.Columns("ItemCostIN").Index).ForeColor = Color.DimGray
			Row.Cells(SGrid.Columns("ItemCostOUT").Index).ForeColor = Color.DimGray
			If task_.Cost8 = 0 Then
				Row.SetCellValue(SGrid.Columns("CostOUT"), Format(task_.Cost3 * task_.Number20, FormatCurrency))
				Row.Cells(SGrid.Columns("CostOUT").Index).ForeColor = Color.OrangeRed
				Row.Cells(SGrid.Columns("CostOUT").Index).Tag = My.Resources.DALREBEXLoc_strings.VAspread
			End If
		End If

		For Each childTask As Microsoft.Office.Interop.MSProject.Task In task_.OutlineChildren
			Dim row_ As GridRow
			' Children that are Nothing, inactive, or rejected by IsInside_SMR get no row, and
			' their descendants are not visited.
			If childTask IsNot Nothing AndAlso childTask.Active AndAlso
		   IsInside_SMR(childTask) Then
				If childTask.Summary Then
					If CBool(childTask.Flag20) AndAlso Not DALREBEX_Main.IsSummaryTaskExistInsideComplexTask(childTask) Then
						' Multi-contract children are attached under the current Row rather than
						' at the top level.
						MultiContractSMR_Task(SGrid, childTask, Row)
					Else
						row_ = SGrid.NewRow()	  'Add a row

						' The new row is nested under its parent before the recursive call, so the
						' grandchildren attach beneath it.
						Row.NestedRows.Add(row_)
						GridBuilder(SGrid, childTask, row_)

						row_.SetCellValue(SGrid.Columns("Main"), childTask.Flag20)
						row_.SetCellValue(SGrid.Columns("TaskName"), childTask.Name)
						row_.SetCellValue(SGrid.Columns("Measure"), childTask.Text30)
						row_.SetCellValue(SGrid.Columns("Duration"), Format(childTask.Duration / (Pj.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}"))
						row_.SetCellValue(SGrid.Columns("Start"), childTask.Start)
						row_.SetCellValue(SGrid.Columns("Finish"), childTask.Finish)

						row_.SetCellValue(SGrid.Columns("TaskID"), childTask.UniqueID)
						If childTask.Flag14 Then	'detail cost IN
							row_.SetCellValue(SGrid.Columns("ItemCostINdetailed"), True)
						End If
						If childTask.Flag15 Then	'detail cost OUT
							row_.SetCellValue(SGrid.Columns("ItemCostOUTdetailed"), True)
						End If

						If childTask.Number20 <> 0 Then row_.SetCellValue(SGrid.Columns("FValue"), childTask.Number20)

						row_.SetCellValue(SGrid.Columns("CostIN"), Format(childTask.Cost5, FormatCurrency))
						' Unlike the top-level path, Number15 is read without its own Try, so an
						' error here reaches TskListload's outer handler.
						If childTask.Number15 <> 0 Then row_.SetCellValue(SGrid.Columns("Procure"), Format(childTask.Number15, FormatCurrency))
						If Not (childTask.Number20 <> 0 AndAlso childTask.Cost3 <> 0 AndAlso childTask.Cost8 = 0) Then row_.SetCellValue(SGrid.Columns("CostOUT"), Format(childTask.Cost8, FormatCurrency))
						If childTask.Cost8 <> 0 Then row_.SetCellValue(SGrid.Columns("MarginAdd"), FormatPercent(Math.Round(1 - ((childTask.Cost5 + childTask.Number15) / childTask.Cost8), 4), 2))
						If childTask.PhysicalPercentComplete <> 0 Then row_.SetCellValue(SGrid.Columns("Progress"), CDbl(childTask.PhysicalPercentComplete / 100))
						If childTask.Number17 <> 0 Then row_.SetCellValue(SGrid.Columns("Performance"), $"{childTask.Number17} {childTask.Text30}/{DALREBEX_Constants.d}")

						If childTask.Cost2 <> 0 Then row_.SetCellValue(SGrid.Columns("ItemCostIN"), $"{Format(childTask.Cost2, FormatCurrency)}/{childTask.Text30}")
						If childTask.Cost3 <> 0 Then row_.SetCellValue(SGrid.Columns("ItemCostOUT"), $"{Format(childTask.Cost3, FormatCurrency)}/{childTask.Text30}")

						If childTask.Cost4 <> 0 Then row_.SetCellValue(SGrid.Columns("FactCostIN"), Format(childTask.Cost4, FormatCurrency))	  'thisMonth fact IN cost
						If childTask.Number19 <> 0 Then row_.SetCellValue(SGrid.Columns("ActsIN"), Format(childTask.Number19, FormatCurrency))	  'ActsIN in cost

						If childTask.Cost7 <> 0 Then row_.SetCellValue(SGrid.Columns("FactCostOUT"), Format(childTask.Cost7, FormatCurrency))	'thisMonth fact OUT cost
						If childTask.Number18 <> 0 Then row_.SetCellValue(SGrid.Columns("ActsOUT"), Format(childTask.Number18, FormatCurrency))	'ActsOUT in cost

						' Every nested summary row built here is expanded, so the whole tree shows
						' open.
						row_.Expanded = True
					End If
				Else		'this is not a summary task: sub, leaf, etc.
					' Non-summary children are passed to SingleContractSMR_Task with the current
					' Row as their parent.
					SingleContractSMR_Task(SGrid, childTask, Row)
				End If
			End If
		Next
	End Sub

End Class
