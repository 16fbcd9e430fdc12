' Brings one grid row in line with the current fields of an MS Project task and tints each cell
' whose shown value changed. RowRefresh1 goes through the row column by column. For each column it
' reads the cell and compares it with the matching task field, often after the same formatting
' used for display. When they differ it writes the task value and tints the cell; when they match
' it restores the grid's own back color. Most changed cells turn LavenderBlush, while Procure,
' ActsIN and ActsOUT turn Pink. Columns are looked up by name in sgrid.Columns.
Imports Microsoft.Office.Interop
Imports WinFrame.WinGrid

Partial Public Class DALREBEX_Grid_SMR_LoadRefresh

    ''' <summary>
    ''' Takes the grid, the row to refresh, the task whose values it shows, and the project, which
    ''' is read only for its hours per day. The row and its cell colors are changed in place. For
    ''' most columns a matching cell gets the grid back color again, so a second call on an
    ''' unchanged task clears the tints left by the first.
    ''' </summary>
    Private Shared Sub RowRefresh1(ByVal sgrid As WinGrid, ByVal Row As GridRow, ByVal task_ As MSProject.Task, ByVal pj As MSProject.Project)
        ' With this in effect, a statement that raises an error is skipped and execution goes on
        ' with the next one, so a bad column name or task field does not stop the later columns
        ' from being refreshed.
        On Error Resume Next

        'MAIN
        If Not (Row.GetCellValue(sgrid.Columns("Main")) = task_.Flag20) Then
            Row.SetCellValue(sgrid.Columns("Main"), task_.Flag20)
            Row.Cells(CType(sgrid.Columns("Main"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("Main"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        'NAME ITEM TASK
        If Not (Row.GetCellValue(sgrid.Columns("TaskName")) = task_.Name) Then
            Row.SetCellValue(sgrid.Columns("TaskName"), task_.Name)
            Row.Cells(CType(sgrid.Columns("TaskName"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("TaskName"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        If Not (Row.GetCellValue(sgrid.Columns("CodeName")) = task_.Text20) Then
            Row.SetCellValue(sgrid.Columns("CodeName"), task_.Text20)
            Row.Cells(CType(sgrid.Columns("CodeName"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("CodeName"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        ' FValue is compared against Number20 rounded to four places, so a change past the fourth
        ' decimal is neither written nor highlighted: 1.23451 and 1.23454 both round to 1.2345.
        If Not (Row.GetCellValue(sgrid.Columns("FValue")) = Math.Round(task_.Number20, 4)) Then
            ' A zero task value is written as an empty cell rather than 0.
            If task_.Number20 = 0 Then
                Row.SetCellValue(sgrid.Columns("FValue"), Nothing)
            Else
                Row.SetCellValue(sgrid.Columns("FValue"), Math.Round(task_.Number20, 4))
            End If
            Row.Cells(CType(sgrid.Columns("FValue"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("FValue"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        ' Text30 is also the unit appended to the Performance, ItemCostIN and ItemCostOUT texts
        ' below, so a changed unit changes those texts too.
        If Not (Row.GetCellValue(sgrid.Columns("Measure")) = task_.Text30) Then
            Row.SetCellValue(sgrid.Columns("Measure"), task_.Text30)
            Row.Cells(CType(sgrid.Columns("Measure"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("Measure"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        ' Duration comes from MS Project in minutes, so dividing by HoursPerDay times 60 gives
        ' working days: 1200 minutes on an 8 hour day is 1200 / 480 = 2.5 days. That number is
        ' formatted with group separators, up to two decimals and the DALREBEX_Constants.d suffix,
        ' and the comparison is made on the formatted string.
        If Not (Row.GetCellValue(sgrid.Columns("Duration")) = Format(task_.Duration / (pj.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}")) Then
            Row.Cells(CType(sgrid.Columns("Duration"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("Duration"), GridElement).Index).BackColor = sgrid.BackColor
        End If
        ' The value is rewritten whether or not it changed. This has to come after the color
        ' choice, because writing first would make the cell always compare equal.
        Row.SetCellValue(sgrid.Columns("Duration"), Format(task_.Duration / (pj.HoursPerDay * 60), $"#,###,###.## {DALREBEX_Constants.d}"))

        ' dbl serves as a scratch number for the Performance, ItemCostIN, ItemCostOUT and Progress
        ' blocks.
        Dim dbl As Double
        ' The Performance cell holds text built as Number17, a space, the Text30 unit, a slash and
        ' the day suffix. With 12.5 and "m3", splitting on "m3" and keeping the first part with
        ' spaces removed leaves "12.5", which parses to 12.5 in the current culture's number
        ' format.
        If Double.TryParse(Split(CStr(Row.GetCellValue(sgrid.Columns("Performance"))), task_.Text30).First().Replace(" ", ""), dbl) Then
            If dbl <> task_.Number17 Then
                Row.Cells(CType(sgrid.Columns("Performance"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("Performance"), GridElement).Index).BackColor = sgrid.BackColor
            End If
            ' After the color is chosen, the text is rebuilt from the task, and a zero rate clears
            ' the cell.
            If task_.Number17 = 0 Then
                Row.SetCellValue(sgrid.Columns("Performance"), String.Empty)
            Else
                Row.SetCellValue(sgrid.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{DALREBEX_Constants.d}")
            End If
        Else
            ' When the cell holds no number that parses, for example when it is empty, only a
            ' non-zero rate is written and highlighted. A zero rate leaves the cell as it is.
            If Not task_.Number17 = 0 Then
                Row.SetCellValue(sgrid.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{DALREBEX_Constants.d}")
                Row.Cells(CType(sgrid.Columns("Performance"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("Performance"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If

        If Not (Row.GetCellValue(sgrid.Columns("Start")) = task_.Start) Then
            Row.SetCellValue(sgrid.Columns("Start"), task_.Start)
            Row.Cells(CType(sgrid.Columns("Start"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("Start"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        If Not (Row.GetCellValue(sgrid.Columns("Finish")) = task_.Finish) Then
            Row.SetCellValue(sgrid.Columns("Finish"), task_.Finish)
            Row.Cells(CType(sgrid.Columns("Finish"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("Finish"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        ' The checkbox is set and highlighted only when Flag14 is on and the cell is not yet
        ' checked, and a cleared flag unchecks it and restores the color. When both are already
        ' on, neither branch runs and the cell keeps whatever color it had.
        If Not Row.GetCellValue(sgrid.Columns("ItemCostINdetailed")) = True AndAlso task_.Flag14 Then
            Row.SetCellValue(sgrid.Columns("ItemCostINdetailed"), True)
            Row.Cells(CType(sgrid.Columns("ItemCostINdetailed"), GridElement).Index).BackColor = Color.LavenderBlush
        ElseIf Not task_.Flag14 Then
            Row.SetCellValue(sgrid.Columns("ItemCostINdetailed"), False)
            Row.Cells(CType(sgrid.Columns("ItemCostINdetailed"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        ' When PPInterop.ParseNumber succeeds on the cell value, dbl is compared with Cost2
        ' rounded to two places. For example, a Cost2 of 10.004 rounds to 10.00 and matches a cell
        ' that reads 10.
        If PPInterop.ParseNumber(Row.GetCellValue(sgrid.Columns("ItemCostIN")), dbl) Then
            If Not dbl = Math.Round(task_.Cost2, 2) Then
                Row.Cells(CType(sgrid.Columns("ItemCostIN"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("ItemCostIN"), GridElement).Index).BackColor = sgrid.BackColor
            End If
            ' The cell is rewritten after the color choice. A zero cost clears it; otherwise it
            ' becomes the currency-formatted Cost2, a slash and the Text30 unit.
            If task_.Cost2 = 0 Then
                Row.SetCellValue(sgrid.Columns("ItemCostIN"), String.Empty)
            Else
                Row.SetCellValue(sgrid.Columns("ItemCostIN"), $"{Format(task_.Cost2, PPInterop.FormatCurrency())}/{task_.Text30}")
            End If
        Else
            ' Without a readable number in the cell, only a non-zero cost is written and
            ' highlighted.
            If Not task_.Cost2 = 0 Then
                Row.SetCellValue(sgrid.Columns("ItemCostIN"), $"{Format(task_.Cost2, PPInterop.FormatCurrency())}/{task_.Text30}")
                Row.Cells(CType(sgrid.Columns("ItemCostIN"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("ItemCostIN"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If

        ' Same rule as ItemCostINdetailed, driven by Flag15.
        If Not Row.GetCellValue(sgrid.Columns("ItemCostOUTdetailed")) = True AndAlso task_.Flag15 Then
            Row.SetCellValue(sgrid.Columns("ItemCostOUTdetailed"), True)
            Row.Cells(CType(sgrid.Columns("ItemCostOUTdetailed"), GridElement).Index).BackColor = Color.LavenderBlush
        ElseIf Not task_.Flag15 Then
            Row.SetCellValue(sgrid.Columns("ItemCostOUTdetailed"), False)
            Row.Cells(CType(sgrid.Columns("ItemCostOUTdetailed"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        ' Same parse, compare and rewrite as ItemCostIN, using Cost3.
        If PPInterop.ParseNumber(Row.GetCellValue(sgrid.Columns("ItemCostOUT")), dbl) Then
            If Not dbl = Math.Round(task_.Cost3, 2) Then
                Row.Cells(CType(sgrid.Columns("ItemCostOUT"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("ItemCostOUT"), GridElement).Index).BackColor = sgrid.BackColor
            End If
            If task_.Cost3 = 0 Then
                Row.SetCellValue(sgrid.Columns("ItemCostOUT"), String.Empty)
            Else
                Row.SetCellValue(sgrid.Columns("ItemCostOUT"), $"{Format(task_.Cost3, PPInterop.FormatCurrency())}/{task_.Text30}")
            End If
        Else
            If Not task_.Cost3 = 0 Then
                Row.SetCellValue(sgrid.Columns("ItemCostOUT"), $"{Format(task_.Cost3, PPInterop.FormatCurrency())}/{task_.Text30}")
                Row.Cells(CType(sgrid.Columns("ItemCostOUT"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("ItemCostOUT"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If

        ' CostIN compares currency-formatted strings, so it is highlighted only when the shown
        ' text of Cost5 changes. A zero Cost5 is formatted like any other amount rather than
        ' turned into an empty cell.
        If Not Row.GetCellValue(sgrid.Columns("CostIN")) = Format(task_.Cost5, PPInterop.FormatCurrency()) Then
            Row.Cells(CType(sgrid.Columns("CostIN"), GridElement).Index).BackColor = Color.LavenderBlush
            Row.SetCellValue(sgrid.Columns("CostIN"), Format(task_.Cost5, PPInterop.FormatCurrency()))
        Else
            Row.Cells(CType(sgrid.Columns("CostIN"), GridElement).Index).BackColor = sgrid.BackColor
        End If

        ' snum takes the cell value as a string, so an unset cell reads as Nothing and counts as
        ' empty in the test below.
        Dim snum As String
        snum = Row.GetCellValue(sgrid.Columns("Procure"))
        ' Procure, ActsIN and ActsOUT share this shape and mark changes in Pink. An empty cell
        ' gets the formatted value only when the task number is non-zero, and an empty cell with a
        ' zero number stays empty and uncolored.
        If String.IsNullOrEmpty(snum) Then
            If Not task_.Number15 = 0 Then
                Row.SetCellValue(sgrid.Columns("Procure"), Format(task_.Number15, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("Procure"), GridElement).Index).BackColor = Color.Pink
            Else
                Row.Cells(CType(sgrid.Columns("Procure"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        Else
            ' A filled cell is cleared when the number has dropped to zero, rewritten when its
            ' text differs from the formatted number, and otherwise returned to the grid color.
            If task_.Number15 = 0 Then
                Row.SetCellValue(sgrid.Columns("Procure"), String.Empty)
                Row.Cells(CType(sgrid.Columns("Procure"), GridElement).Index).BackColor = Color.Pink
            ElseIf Not snum = Format(task_.Number15, PPInterop.FormatCurrency()) Then
                Row.SetCellValue(sgrid.Columns("Procure"), Format(task_.Number15, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("Procure"), GridElement).Index).BackColor = Color.Pink
            Else
                Row.Cells(CType(sgrid.Columns("Procure"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If

        'Цена аренды
        If Not (task_.Summary AndAlso Not task_.Flag20 AndAlso Not task_.Cost3 = 0 AndAlso task_.Cost8 = 0) Then
            ' This block is skipped for a summary task that has Flag20 off, a non-zero Cost3 and a
            ' zero Cost8. In that case CostOUT keeps its earlier value and colors. In every other
            ' case the cell is compared, rewritten and given the grid's text color.
            If Not Row.GetCellValue(sgrid.Columns("CostOUT")) = Format(task_.Cost8, PPInterop.FormatCurrency()) Then
                Row.Cells(CType(sgrid.Columns("CostOUT"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("CostOUT"), GridElement).Index).BackColor = sgrid.BackColor
            End If
            Row.SetCellValue(sgrid.Columns("CostOUT"), Format(task_.Cost8, PPInterop.FormatCurrency()))
            ' CostOUT is the only column whose text color is reset here, and only when the block
            ' above runs.
            Row.Cells(CType(sgrid.Columns("CostOUT"), GridElement).Index).ForeColor = sgrid.ForeColor
        End If

        ' Margin is 1 − (Cost5 + Number15) / Cost8, rounded to four places and shown as a percent
        ' with two decimals. For 600 and 150 against 1000 this is 1 − 0.75 = 0.25, shown as 25.00
        ' percent. The strings are compared, so only a change visible in the shown percent is
        ' highlighted.
        ' A zero Cost8 has no margin, so the cell is left blank.
        Dim sMargin As String = If(task_.Cost8 = 0, String.Empty, FormatPercent(Math.Round(1 - ((task_.Cost5 + task_.Number15) / task_.Cost8), 4), 2))
        If Not Row.GetCellValue(sgrid.Columns("MarginAdd")) = sMargin Then
            Row.Cells(CType(sgrid.Columns("MarginAdd"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("MarginAdd"), GridElement).Index).BackColor = sgrid.BackColor
        End If
        Row.SetCellValue(sgrid.Columns("MarginAdd"), sMargin)

        ' Assigning the cell value to a Double turns an unset (Nothing) cell into 0, so a blank
        ' Progress cell and zero progress are treated alike.
        dbl = Row.GetCellValue(sgrid.Columns("Progress"))
        If dbl = 0 Then
            If Not task_.PhysicalPercentComplete = 0 Then
                ' PhysicalPercentComplete is a percent from 0 to 100, while the cell holds a
                ' fraction, so 45 is stored as 0.45. Zero progress is kept blank (Nothing) rather
                ' than 0.
                Row.SetCellValue(sgrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
                Row.Cells(CType(sgrid.Columns("Progress"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("Progress"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        Else
            If task_.PhysicalPercentComplete = 0 Then
                Row.SetCellValue(sgrid.Columns("Progress"), Nothing)
                Row.Cells(CType(sgrid.Columns("Progress"), GridElement).Index).BackColor = Color.LavenderBlush
            ElseIf Not dbl = CDbl(task_.PhysicalPercentComplete / 100) Then
                Row.SetCellValue(sgrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))
                Row.Cells(CType(sgrid.Columns("Progress"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("Progress"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If

        'Цена стоимость текущая
        snum = Row.GetCellValue(sgrid.Columns("FactCostIN"))
        ' FactCostIN follows the same empty-cell rules as Procure, using Cost4, but highlights in
        ' LavenderBlush.
        If String.IsNullOrEmpty(snum) Then
            If Not task_.Cost4 = 0 Then
                Row.SetCellValue(sgrid.Columns("FactCostIN"), Format(task_.Cost4, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("FactCostIN"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("FactCostIN"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        Else
            If task_.Cost4 = 0 Then
                Row.SetCellValue(sgrid.Columns("FactCostIN"), String.Empty)
                Row.Cells(CType(sgrid.Columns("FactCostIN"), GridElement).Index).BackColor = Color.LavenderBlush
            ElseIf Not snum = Format(task_.Cost4, PPInterop.FormatCurrency()) Then
                Row.SetCellValue(sgrid.Columns("FactCostIN"), Format(task_.Cost4, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("FactCostIN"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("FactCostIN"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If

        'Текущ затраты
        snum = Row.GetCellValue(sgrid.Columns("ActsIN"))
        ' ActsIN uses Number19 with the same rules and Pink highlighting as Procure.
        If String.IsNullOrEmpty(snum) Then
            If Not task_.Number19 = 0 Then
                Row.SetCellValue(sgrid.Columns("ActsIN"), Format(task_.Number19, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("ActsIN"), GridElement).Index).BackColor = Color.Pink
            Else
                Row.Cells(CType(sgrid.Columns("ActsIN"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        Else
            If task_.Number19 = 0 Then
                Row.SetCellValue(sgrid.Columns("ActsIN"), String.Empty)
                Row.Cells(CType(sgrid.Columns("ActsIN"), GridElement).Index).BackColor = Color.Pink
            ElseIf Not snum = Format(task_.Number19, PPInterop.FormatCurrency()) Then
                Row.SetCellValue(sgrid.Columns("ActsIN"), Format(task_.Number19, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("ActsIN"), GridElement).Index).BackColor = Color.Pink
            Else
                Row.Cells(CType(sgrid.Columns("ActsIN"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If
        'Цена стоимость текущая
        snum = Row.GetCellValue(sgrid.Columns("FactCostOUT"))
        ' FactCostOUT repeats the FactCostIN rules with Cost7.
        If String.IsNullOrEmpty(snum) Then
            If Not task_.Cost7 = 0 Then
                Row.SetCellValue(sgrid.Columns("FactCostOUT"), Format(task_.Cost7, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("FactCostOUT"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("FactCostOUT"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        Else
            If task_.Cost7 = 0 Then
                Row.SetCellValue(sgrid.Columns("FactCostOUT"), String.Empty)
                Row.Cells(CType(sgrid.Columns("FactCostOUT"), GridElement).Index).BackColor = Color.LavenderBlush
            ElseIf Not snum = Format(task_.Cost7, PPInterop.FormatCurrency()) Then
                Row.SetCellValue(sgrid.Columns("FactCostOUT"), Format(task_.Cost7, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("FactCostOUT"), GridElement).Index).BackColor = Color.LavenderBlush
            Else
                Row.Cells(CType(sgrid.Columns("FactCostOUT"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If
        'Текущий доход
        snum = Row.GetCellValue(sgrid.Columns("ActsOUT"))
        ' ActsOUT repeats the ActsIN rules with Number18.
        If String.IsNullOrEmpty(snum) Then
            If Not task_.Number18 = 0 Then
                Row.SetCellValue(sgrid.Columns("ActsOUT"), Format(task_.Number18, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("ActsOUT"), GridElement).Index).BackColor = Color.Pink
            Else
                Row.Cells(CType(sgrid.Columns("ActsOUT"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        Else
            If task_.Number18 = 0 Then
                Row.SetCellValue(sgrid.Columns("ActsOUT"), String.Empty)
                Row.Cells(CType(sgrid.Columns("ActsOUT"), GridElement).Index).BackColor = Color.Pink
            ElseIf Not snum = Format(task_.Number18, PPInterop.FormatCurrency()) Then
                Row.SetCellValue(sgrid.Columns("ActsOUT"), Format(task_.Number18, PPInterop.FormatCurrency()))
                Row.Cells(CType(sgrid.Columns("ActsOUT"), GridElement).Index).BackColor = Color.Pink
            Else
                Row.Cells(CType(sgrid.Columns("ActsOUT"), GridElement).Index).BackColor = sgrid.BackColor
            End If
        End If

        'Номер договора Поставка
        If Not Row.GetCellValue(sgrid.Columns("ContractsIN")) = task_.OutlineCode10 Then
            ' A changed OutlineCode10 is copied into ContractsIN without formatting and tinted.
            ' ContractsOUT below does the same with OutlineCode9.
            Row.SetCellValue(sgrid.Columns("ContractsIN"), task_.OutlineCode10)
            Row.Cells(CType(sgrid.Columns("ContractsIN"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("ContractsIN"), GridElement).Index).BackColor = sgrid.BackColor
        End If
        'номер договора аренда
        If Not Row.GetCellValue(sgrid.Columns("ContractsOUT")) = task_.OutlineCode9 Then
            Row.SetCellValue(sgrid.Columns("ContractsOUT"), task_.OutlineCode9)
            Row.Cells(CType(sgrid.Columns("ContractsOUT"), GridElement).Index).BackColor = Color.LavenderBlush
        Else
            Row.Cells(CType(sgrid.Columns("ContractsOUT"), GridElement).Index).BackColor = sgrid.BackColor
        End If
    End Sub

End Class
