' Brings one grid row in line with the Microsoft Project task it shows, field by field. It reads
' each task field and compares it with what the row currently shows. Changed values are written
' back, and the changed cells are painted LavenderBlush. Cells that already match get the grid's
' own background again, so after a refresh only the cells touched by that pass stay highlighted.
' The project is passed in only for its hours per day, which turn task minutes into days.
Imports Microsoft.Office.Interop

Partial Friend Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each block reads a cell, compares it with the task field and then sets both value and
    ''' colour. The blocks do not depend on each other, so they can be reordered or removed one at a
    ''' time. The same TaskGrid columns are looked up by key on every access, so a renamed column
    ''' key breaks only its own block.
    ''' </summary>
    Private Shared Sub RowRefresh1(TaskGrid As WinFrame.WinGrid.WinGrid, Row As WinFrame.WinGrid.GridRow, ByVal task_ As MSProject.Task, ByVal pj As MSProject.Project)
        ' Any failing call, such as a missing column key or a task field that cannot be read, is
        ' skipped and execution continues with the next statement. One bad cell therefore leaves
        ' the rest of the row refreshed, but it can also leave that cell with a stale value or
        ' colour.
        On Error Resume Next
        '##################    МЕТКА КАРТЫ
        If Row.GetCellValue(TaskGrid.Columns("Main")) <> task_.Flag20 Then
            Row.SetCellValue(TaskGrid.Columns("Main"), task_.Flag20)
            ' Highlight marks a difference found in this pass; the Else branch restores the grid
            ' background, which clears a highlight left by an earlier refresh.
            Row.Cells(TaskGrid.Columns("Main").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("Main").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    НАИМЕНОВАНИЕ ЗАДАЧИ
        If Row.GetCellValue(TaskGrid.Columns("TaskName")) <> task_.Name Then
            Row.SetCellValue(TaskGrid.Columns("TaskName"), task_.Name)
            Row.Cells(TaskGrid.Columns("TaskName").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("TaskName").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    ИМЯ ПАРАМЕТРА
        If Row.GetCellValue(TaskGrid.Columns("CodeName")) <> task_.Text20 Then
            Row.SetCellValue(TaskGrid.Columns("CodeName"), task_.Text20)
            Row.Cells(TaskGrid.Columns("CodeName").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("CodeName").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    ЗНАЧЕНИЕ ПАРАМЕТРА
        If Row.GetCellValue(TaskGrid.Columns("FValue")) <> Math.Round(task_.Number20, 4) Then
            ' A zero parameter value is stored as an empty cell rather than 0. The comparison
            ' above uses the value rounded to four places, so 1.23456 and 1.2346 count as equal.
            If task_.Number20 = 0 Then
                Row.SetCellValue(TaskGrid.Columns("FValue"), Nothing)
            Else
                Row.SetCellValue(TaskGrid.Columns("FValue"), Math.Round(task_.Number20, 4))
            End If
            Row.Cells(TaskGrid.Columns("FValue").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("FValue").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    ОБЪЕМЫ
        If Row.GetCellValue(TaskGrid.Columns("Measure")) <> task_.Text30 Then
            Row.SetCellValue(TaskGrid.Columns("Measure"), task_.Text30)
            Row.Cells(TaskGrid.Columns("Measure").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("Measure").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    ПРОДОЛЖИТЕЛЬНОСТЬ
        If Row.GetCellValue(TaskGrid.Columns("Duration")) <> Format(task_.Duration / (pj.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}") Then
            Row.Cells(TaskGrid.Columns("Duration").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("Duration").Index).BackColor = TaskGrid.BackColor
        End If
        ' Unlike most blocks, the duration text is written on every pass, whether or not it
        ' differed.
        Row.SetCellValue(TaskGrid.Columns("Duration"), Format(task_.Duration / (pj.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}"))
        '##################    ПРОИЗВОДИТЕЛЬНОСТЬ
        Dim CP As Double
        ' The cell holds text like "12.5 m3/<suffix>", so splitting on the unit text Text30 and
        ' taking the first piece leaves "12.5 ". The spaces are then removed, which also strips
        ' thousands separators, before parsing.
        Dim tmpArray As String() = Split(Row.GetCellValue(TaskGrid.Columns("Performance")), task_.Text30)
        If Double.TryParse(tmpArray.First.Replace(" ", ""), CP) Then
            ' A parsed cell value is compared with Number17 directly, with no rounding.
            If CP <> task_.Number17 Then
                Row.Cells(TaskGrid.Columns("Performance").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("Performance").Index).BackColor = TaskGrid.BackColor
            End If
            ' A zero rate clears the cell. Otherwise the rate is rebuilt as "<rate>
            ' <unit>/<suffix>", which is the same shape the split above expects to parse next
            ' time.
            If task_.Number17 = 0 Then
                Row.SetCellValue(TaskGrid.Columns("Performance"), String.Empty)
            Else
                Row.SetCellValue(TaskGrid.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{DALREBEX_Constants.d}")
            End If
        Else
            ' The cell did not parse, for example because it is empty. A nonzero rate is written
            ' and flagged; a zero rate leaves the cell as is.
            If task_.Number17 <> 0 Then
                Row.SetCellValue(TaskGrid.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{DALREBEX_Constants.d}")
                Row.Cells(TaskGrid.Columns("Performance").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("Performance").Index).BackColor = TaskGrid.BackColor
            End If
        End If
        '##################    НАЧАЛО
        If Row.GetCellValue(TaskGrid.Columns("Start")) <> task_.Start Then
            Row.SetCellValue(TaskGrid.Columns("Start"), task_.Start)
            Row.Cells(TaskGrid.Columns("Start").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("Start").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    ОКОНЧАНИЕ
        If Row.GetCellValue(TaskGrid.Columns("Finish")) <> task_.Finish Then
            Row.SetCellValue(TaskGrid.Columns("Finish"), task_.Finish)
            Row.Cells(TaskGrid.Columns("Finish").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("Finish").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    РАСЦЕНКА ВВОД
        Dim CostIN As Double
        ' The cell holds "<amount>/<unit>". ParseNumber's Boolean result picks the branch and its
        ' output gives the number to compare.
        If PPInterop.ParseNumber(Row.GetCellValue(TaskGrid.Columns("ItemCostIN")), CostIN) Then
            ' Cost2 is rounded to two places before the comparison, so 1234.567 matches a cell
            ' showing 1234.57.
            If CostIN <> Math.Round(task_.Cost2, 2) Then
                Row.Cells(TaskGrid.Columns("ItemCostIN").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("ItemCostIN").Index).BackColor = TaskGrid.BackColor
            End If
            If task_.Cost2 = 0 Then
                Row.SetCellValue(TaskGrid.Columns("ItemCostIN"), String.Empty)
            Else
                ' Zero shows as empty, as with the other optional amounts, so an empty cell falls
                ' to the Else branch on the next pass.
                Row.SetCellValue(TaskGrid.Columns("ItemCostIN"), $"{Format(task_.Cost2, PPInterop.FormatCurrency)}/{task_.Text30}")
            End If
        Else
            If task_.Cost2 <> 0 Then
                Row.SetCellValue(TaskGrid.Columns("ItemCostIN"), $"{Format(task_.Cost2, PPInterop.FormatCurrency)}/{task_.Text30}")
                Row.Cells(TaskGrid.Columns("ItemCostIN").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("ItemCostIN").Index).BackColor = TaskGrid.BackColor
            End If
        End If
        '##################    РАСЦЕНКА ВЫВОД
        Dim CostOUT As Double
        If PPInterop.ParseNumber(Row.GetCellValue(TaskGrid.Columns("ItemCostOUT")), CostOUT) Then
            If CostOUT <> Math.Round(task_.Cost3, 2) Then
                Row.Cells(TaskGrid.Columns("ItemCostOUT").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("ItemCostOUT").Index).BackColor = TaskGrid.BackColor
            End If
            If task_.Cost3 = 0 Then
                Row.SetCellValue(TaskGrid.Columns("ItemCostOUT"), String.Empty)
            Else
                Row.SetCellValue(TaskGrid.Columns("ItemCostOUT"), $"{Format(task_.Cost3, PPInterop.FormatCurrency)}/{task_.Text30}")
            End If
        Else
            If task_.Cost3 <> 0 Then
                Row.SetCellValue(TaskGrid.Columns("ItemCostOUT"), $"{Format(task_.Cost3, PPInterop.FormatCurrency)}/{task_.Text30}")
                Row.Cells(TaskGrid.Columns("ItemCostOUT").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("ItemCostOUT").Index).BackColor = TaskGrid.BackColor
            End If
        End If
        '##################    ПЛАНОВЫЕ ЗАТРАТЫ ВВОД
        If Row.GetCellValue(TaskGrid.Columns("CostIN")) <> Format(task_.Cost5, PPInterop.FormatCurrency) Then
            ' Planned input cost is compared as formatted text. The colour is set before the
            ' value, but the order makes no difference here.
            Row.Cells(TaskGrid.Columns("CostIN").Index).BackColor = Color.LavenderBlush
            Row.SetCellValue(TaskGrid.Columns("CostIN"), Format(task_.Cost5, PPInterop.FormatCurrency))
        Else
            Row.Cells(TaskGrid.Columns("CostIN").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    ПЛАНОВЫЕ ЗАТРАТЫ ВЫВОД
        If Not (task_.Summary AndAlso Not task_.Flag20 AndAlso Not task_.Cost3 = 0 AndAlso task_.Cost8 = 0) Then
            ' This block runs unless the task is a summary task with Flag20 off, a nonzero Cost3
            ' and a zero Cost8. In that case the output cost cell keeps its current value and
            ' colours untouched.
            If Row.GetCellValue(TaskGrid.Columns("CostOUT")) <> Format(task_.Cost8, PPInterop.FormatCurrency) Then
                Row.Cells(TaskGrid.Columns("CostOUT").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("CostOUT").Index).BackColor = TaskGrid.BackColor
            End If
            Row.SetCellValue(TaskGrid.Columns("CostOUT"), Format(task_.Cost8, PPInterop.FormatCurrency))
            ' The foreground is reset to the grid default, undoing any other text colour this cell
            ' may carry.
            Row.Cells(TaskGrid.Columns("CostOUT").Index).ForeColor = TaskGrid.ForeColor
        End If

        '##################    НАКРУТКА
        ' With no planned output cost there is no margin, so the cell is shown empty.
        Dim MarginText As String = If(task_.Cost8 = 0, String.Empty, FormatPercent(Math.Round(1 - ((task_.Cost5 + task_.Number15) / task_.Cost8), 4), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault))
        ' Worked example: Cost5 = 800, Number15 = 100 and Cost8 = 1000 give 1 - 900 / 1000 = 0.1.
        ' That is shown as 10 percent with two decimals. The text is always written, and the
        ' highlight only marks that it changed.
        If Row.GetCellValue(TaskGrid.Columns("MarginAdd")) <> MarginText Then
            Row.Cells(TaskGrid.Columns("MarginAdd").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("MarginAdd").Index).BackColor = TaskGrid.BackColor
        End If
        Row.SetCellValue(TaskGrid.Columns("MarginAdd"), MarginText)
        '##################    ПРОЦЕНТ ГОТОВНОСТИ
        Dim fProgress As Double = Row.GetCellValue(TaskGrid.Columns("Progress"))
        ' The cell stores a fraction, with 0 or empty meaning no progress. A zero cell is filled
        ' only when the task reports progress; otherwise nothing is written.
        If fProgress = 0 Then
            If task_.PhysicalPercentComplete <> 0 Then
                ' PhysicalPercentComplete runs from 0 to 100, so 45 becomes 0.45 in the cell.
                Row.SetCellValue(TaskGrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
                Row.Cells(TaskGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("Progress").Index).BackColor = TaskGrid.BackColor
            End If
        Else
            If task_.PhysicalPercentComplete = 0 Then
                ' The task now reports no progress, so a previously filled cell is emptied and
                ' flagged as changed.
                Row.SetCellValue(TaskGrid.Columns("Progress"), Nothing)
                Row.Cells(TaskGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
            Else
                If fProgress <> CDbl(task_.PhysicalPercentComplete / 100) Then
                    Row.SetCellValue(TaskGrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
                    Row.Cells(TaskGrid.Columns("Progress").Index).BackColor = Color.LavenderBlush
                Else
                    Row.Cells(TaskGrid.Columns("Progress").Index).BackColor = TaskGrid.BackColor
                End If
            End If

        End If
        '##################    ФАКТИЧЕСКИЕ ЗАТРАТЫ ВВОД
        Dim FactCostIN As String = Row.GetCellValue(TaskGrid.Columns("FactCostIN"))
        ' An empty cell stands for a zero actual cost. It is filled only when Cost4 is nonzero,
        ' and a filled cell is cleared when Cost4 drops to zero.
        If String.IsNullOrEmpty(FactCostIN) Then
            If task_.Cost4 <> 0 Then
                Row.SetCellValue(TaskGrid.Columns("FactCostIN"), Format(task_.Cost4, PPInterop.FormatCurrency))
                Row.Cells(TaskGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("FactCostIN").Index).BackColor = TaskGrid.BackColor
            End If
        Else
            If task_.Cost4 = 0 Then
                Row.SetCellValue(TaskGrid.Columns("FactCostIN"), String.Empty)
                Row.Cells(TaskGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
            Else
                ' Both sides are compared as text in the currency format, so a cell edited into a
                ' different but equal spelling of the amount is rewritten and flagged.
                If FactCostIN <> Format(task_.Cost4, PPInterop.FormatCurrency) Then
                    Row.SetCellValue(TaskGrid.Columns("FactCostIN"), Format(task_.Cost4, PPInterop.FormatCurrency))
                    Row.Cells(TaskGrid.Columns("FactCostIN").Index).BackColor = Color.LavenderBlush
                Else
                    Row.Cells(TaskGrid.Columns("FactCostIN").Index).BackColor = TaskGrid.BackColor
                End If
            End If

        End If
        '##################    ФАКТИЧЕСКИЕ ЗАТРАТЫ ВЫВОД
        Dim FactCostOUT As String = Row.GetCellValue(TaskGrid.Columns("FactCostOUT"))

        ' Same three-way rule as the actual input cost, driven by Cost7: empty cell with a zero
        ' cost stays quiet, zero cost clears, and a differing amount is rewritten.
        If String.IsNullOrEmpty(FactCostOUT) Then
            If task_.Cost7 <> 0 Then
                Row.SetCellValue(TaskGrid.Columns("FactCostOUT"), Format(task_.Cost7, PPInterop.FormatCurrency))
                Row.Cells(TaskGrid.Columns("FactCostOUT").Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(TaskGrid.Columns("FactCostOUT").Index).BackColor = TaskGrid.BackColor
            End If
        Else
            If task_.Cost7 = 0 Then
                Row.SetCellValue(TaskGrid.Columns("FactCostOUT"), String.Empty)
                Row.Cells(TaskGrid.Columns("FactCostOUT").Index).BackColor = Color.LavenderBlush
            Else
                If FactCostOUT <> Format(task_.Cost7, PPInterop.FormatCurrency) Then
                    Row.SetCellValue(TaskGrid.Columns("FactCostOUT"), Format(task_.Cost7, PPInterop.FormatCurrency))
                    Row.Cells(TaskGrid.Columns("FactCostOUT").Index).BackColor = Color.LavenderBlush
                Else
                    Row.Cells(TaskGrid.Columns("FactCostOUT").Index).BackColor = TaskGrid.BackColor
                End If
            End If

        End If
        '##################    ДОГОВОРА ВВОД
        If Row.GetCellValue(TaskGrid.Columns("ContractsIN")) <> task_.OutlineCode10 Then
            ' Input contracts come from the task's outline code field OutlineCode10 and are
            ' compared as plain text.
            Row.SetCellValue(TaskGrid.Columns("ContractsIN"), task_.OutlineCode10)
            Row.Cells(TaskGrid.Columns("ContractsIN").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("ContractsIN").Index).BackColor = TaskGrid.BackColor
        End If
        '##################    ДОГОВОРА ВЫВОД
        If Row.GetCellValue(TaskGrid.Columns("ContractsOUT")) <> task_.OutlineCode9 Then
            ' Output contracts use OutlineCode9 and follow the same compare, write and highlight
            ' rule as the input contracts.
            Row.SetCellValue(TaskGrid.Columns("ContractsOUT"), task_.OutlineCode9)
            Row.Cells(TaskGrid.Columns("ContractsOUT").Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(TaskGrid.Columns("ContractsOUT").Index).BackColor = TaskGrid.BackColor
        End If
    End Sub

End Class
