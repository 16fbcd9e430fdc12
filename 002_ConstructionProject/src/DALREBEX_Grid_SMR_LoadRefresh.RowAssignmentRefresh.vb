' Brings one loaded grid row and its nested assignment rows up to date from a Microsoft Project
' task. The row's cells then show current assignment values, and each cell whose value changed
' since the last load or refresh is painted LavenderBlush. RowRefresh2 first settles the
' Subcontractor cell from the assignment with Flag20 set. It then walks the task's other non-cost
' assignments and updates the matching nested row column by column. Each column reads the old cell
' value before overwriting it, so every comparison must stay ahead of its SetCellValue. For most
' cost and VA cells, an unchanged value shows the grid background when the task's Flag14 (IN side)
' or Flag15 (OUT and VA side) is set, and WhiteSmoke when it is not.
Imports WinFrame.WinGrid
Imports Microsoft.Office.Interop

Imports System.Math

Partial Public Class DALREBEX_Grid_SMR_LoadRefresh



    ''' <summary>
    ''' Sgrid must hold every column looked up by name here, and Row must be one of its rows built
    ''' from task_. Summary tasks skip the Subcontractor step and go straight to the nested rows.
    ''' Nothing is returned; all results are cell values and colors.
    ''' </summary>
    Private Shared Sub RowRefresh2(Sgrid As WinFrame.WinGrid.WinGrid, Row As WinFrame.WinGrid.GridRow, task_ As MSProject.Task)

        Dim prj = CType(task_.Parent, MSProject.Project)

        Dim nestedRow As WinFrame.WinGrid.NestedGridRow


        ' Only non-summary tasks get their Subcontractor cell refreshed; a summary row's
        ' Subcontractor cell and row colors stay as they are.
        If Not task_.Summary Then

            'find assgn whit flag20=true
            Dim str = DALREBEX_Constants.NotAssigned
            'Появялвается если задача назнончена на р.с., которого больше не существует
            For Each assign As Object In task_.Assignments
                ' assign is typed As Object, so Flag20 and ResourceName are resolved late, at run
                ' time. The first assignment with Flag20 set supplies the name and ends the
                ' search; any later ones are ignored.
                If assign.Flag20 Then
                    str = assign.ResourceName
                    Exit For
                End If
            Next

            ' When no assignment has Flag20, str still holds NotAssigned. The cell then shows that
            ' text in DarkRed on LightYellow, and the whole row goes to SetRowGrayed.
            If str = DALREBEX_Constants.NotAssigned Then

                Row.SetCellValue(Sgrid.Columns("Subcontractor"), str)
                Row.Cells(Sgrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow
                Row.Cells(Sgrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed

                SetRowGrayed(Row)

            Else

                ' A DimGray TaskName foreground is the test for handing the row to
                ' SetRowNormalColors with the grid's own colors. Any other foreground leaves the
                ' row's coloring untouched here.
                If Row.Cells(Sgrid.Columns("TaskName").Index).ForeColor = Color.DimGray Then
                    SetRowNormalColors(Row, Sgrid.ForeColor, Sgrid.BackColor)
                End If

                ' A changed name is written and marked LavenderBlush. An unchanged one resets the
                ' cell to grid colors, so the mark lasts only until the next refresh that finds no
                ' change. For example, "A" becoming "B" highlights the cell, and a later refresh
                ' still finding "B" clears the highlight.
                If Not Row.GetCellValue(Sgrid.Columns("Subcontractor")) = str Then

                    Row.SetCellValue(Sgrid.Columns("Subcontractor"), str)

                    Row.Cells(Sgrid.Columns("Subcontractor").Index).BackColor = Color.LavenderBlush
                    Row.Cells(Sgrid.Columns("Subcontractor").Index).ForeColor = Sgrid.ForeColor
                Else
                    Row.Cells(Sgrid.Columns("Subcontractor").Index).BackColor = Sgrid.BackColor
                    Row.Cells(Sgrid.Columns("Subcontractor").Index).ForeColor = Sgrid.ForeColor

                End If
            End If

        End If


        ' Assignment details are refreshed only when the row has exactly one nested row and it is
        ' a NestedGridRow. Any other shape leaves every nested cell as it was.
        If Row.NestedRows.Count = 1 AndAlso TypeOf Row.NestedRows(0) Is WinFrame.WinGrid.NestedGridRow Then
            nestedRow = Row.NestedRows(0)

            For Each assgn As MSProject.Assignment In task_.Assignments

                ' The Flag20 assignment is skipped because the Subcontractor cell already covers
                ' it, and cost-type resources are skipped too. The rest are matched to nested rows
                ' whose AssgID_Nested equals the assignment's Index; an assignment with no such
                ' row is passed over, and no row is added for it.
                If Not assgn.Flag20 AndAlso assgn.ResourceType <> MSProject.PjResourceTypes.pjResourceTypeCost Then

                    'ВЫБИРАЕТСЯ СТРОКА Nestd
                    For Each r As WinFrame.WinGrid.GridRow In nestedRow.NestedGrid.Rows
                        'такая же строка
                        If r.GetCellValue(r.Grid.Columns("AssgID_Nested")) = assgn.Index Then

                            ' Number20 is rounded to 4 places, then formatted, so 1234.56789
                            ' becomes "1,234.5679" and 2 becomes "2.0", with separators taken from
                            ' the current culture. The cell is compared with that text, not with
                            ' the number.
                            If Not r.GetCellValue(r.Grid.Columns("FValue_Nested")) = Format(Round(assgn.Number20, 4), "#,###,##0.0###") Then

                                r.SetCellValue(r.Grid.Columns("FValue_Nested"), Format(Round(assgn.Number20, 4), "#,###,##0.0###"))
                                r.Cells(r.Grid.Columns("FValue_Nested").Index).BackColor = Color.LavenderBlush

                            Else
                                ' An unchanged FValue_Nested returns to the grid background
                                ' whatever the task's flags.
                                r.Cells(nestedRow.NestedGrid.Columns("FValue_Nested").Index).BackColor = Sgrid.BackColor
                            End If

                            ' Text30 serves as the unit text; it is reused below in the
                            ' Performance and item cost cells.
                            If Not r.GetCellValue(r.Grid.Columns("Measure_Nested")) = assgn.Text30 Then

                                r.SetCellValue(r.Grid.Columns("Measure_Nested"), assgn.Text30)
                                r.Cells(r.Grid.Columns("Measure_Nested").Index).BackColor = Color.LavenderBlush
                            Else
                                r.Cells(nestedRow.NestedGrid.Columns("Measure_Nested").Index).BackColor = Sgrid.BackColor

                            End If


                            ' An empty or missing Text23 leaves the Consumption cell and its color
                            ' untouched. If a step fails, the RowRefresh2_cons message names the
                            ' task and resource, and the refresh carries on with the next column.
                            Try
                                'консумция
                                If Not String.IsNullOrEmpty(assgn.Text23) Then

                                    ' The comparison uses the cell's displayed Text, and the new
                                    ' value is written only after the color is chosen.
                                    If Not r.Cells(r.Grid.Columns("Consumption_Nested").Index).Text = assgn.Text23 Then
                                        r.Cells(r.Grid.Columns("Consumption_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        r.Cells(nestedRow.NestedGrid.Columns("Consumption_Nested").Index).BackColor = Sgrid.BackColor
                                    End If

                                    r.SetCellValue(r.Grid.Columns("Consumption_Nested"), assgn.Text23)

                                End If
                            Catch ex As Exception

                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.RowRefresh2_cons, Row.GetCellValue(Sgrid.Columns("TaskName")), assgn.ResourceName), MsgBoxStyle.Exclamation)
                            End Try

                            ' Text22 is written even when empty. Any failure in this block is
                            ' swallowed without a message, unlike the consumption and performance
                            ' blocks.
                            Try
                                'перформанс
                                If Not r.Cells(r.Grid.Columns("TaskPerformance_Nested").Index).Text = assgn.Text22 Then

                                    r.Cells(r.Grid.Columns("TaskPerformance_Nested").Index).BackColor = Color.LavenderBlush
                                Else
                                    r.Cells(nestedRow.NestedGrid.Columns("TaskPerformance_Nested").Index).BackColor = Sgrid.BackColor
                                End If
                                r.SetCellValue(r.Grid.Columns("TaskPerformance_Nested"), assgn.Text22)

                            Catch ex As Exception
                            End Try


                            'перформанс
                            Try
                                ' A zero Number17 leaves the cell as it was. Otherwise the text is
                                ' quantity, unit and DALREBEX_Constants.d; for example, 12.5 with
                                ' Text30 "m3" gives "12.5 m3/" followed by d.
                                If assgn.Number17 <> 0 Then

                                    ' The same text is built again for SetCellValue, so both
                                    ' expressions must stay identical, or the cell will be
                                    ' highlighted on every refresh. A failure shows the
                                    ' RowRefresh2_perf message with task and resource names and
                                    ' moves on.
                                    If Not r.GetCellValue(r.Grid.Columns("Performance_Nested")) = String.Format("{0} {1}/{2}", Format(assgn.Number17, "#,###,##0.0###"), assgn.Text30, DALREBEX_Constants.d) Then
                                        r.Cells(r.Grid.Columns("Performance_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        r.Cells(nestedRow.NestedGrid.Columns("Performance_Nested").Index).BackColor = Sgrid.BackColor
                                    End If
                                    r.SetCellValue(r.Grid.Columns("Performance_Nested"), String.Format("{0} {1}/{2}", Format(assgn.Number17, "#,###,##0.0###"), assgn.Text30, DALREBEX_Constants.d))

                                End If
                            Catch ex As Exception
                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.RowRefresh2_perf, Row.GetCellValue(Sgrid.Columns("TaskName")), assgn.ResourceName), MsgBoxStyle.Exclamation)

                            End Try

                            '#########################################################################################################################
                            'ЮНИТС

                            Try
                                ' A nonzero Number19 is compared numerically with a 0.01
                                ' tolerance. A cell of 1.005 against 1.01 differs by 0.005 and
                                ' stays unmarked, while 1.00 against 1.05 is highlighted. An empty
                                ' cell short-circuits the AndAlso into the Else branch, so its
                                ' first value arrives unhighlighted.
                                If assgn.Number19 <> 0 Then


                                    If r.GetCellValue(r.Grid.Columns("Units_Nested")) IsNot Nothing AndAlso
                              Math.Abs(r.GetCellValue(r.Grid.Columns("Units_Nested")) - assgn.Number19) > 0.01 Then

                                        r.Cells(r.Grid.Columns("Units_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        r.Cells(nestedRow.NestedGrid.Columns("Units_Nested").Index).BackColor = Sgrid.BackColor
                                    End If
                                    ' The stored value is Number19 rounded to 4 places, so the
                                    ' next comparison works against that rounded figure.
                                    r.SetCellValue(r.Grid.Columns("Units_Nested"), Round(assgn.Number19, 4))
                                Else

                                    ' A zero Number19 empties the cell and leaves its background
                                    ' color as it was. Any exception in this block is swallowed,
                                    ' so the cell keeps whatever state it had reached.
                                    r.SetCellValue(r.Grid.Columns("Units_Nested"), Nothing)
                                End If
                            Catch ex As Exception
                            End Try

                            'START

                            If Not r.GetCellValue(r.Grid.Columns("Start_Nested")) = assgn.Start Then

                                ' Start is compared directly with the assignment date; a changed
                                ' date is written and highlighted.
                                r.SetCellValue(r.Grid.Columns("Start_Nested"), assgn.Start)
                                r.Cells(r.Grid.Columns("Start_Nested").Index).BackColor = Color.LavenderBlush
                            Else
                                r.Cells(nestedRow.NestedGrid.Columns("Start_Nested").Index).BackColor = Sgrid.BackColor
                            End If
                            'FINISH
                            If Not r.GetCellValue(r.Grid.Columns("Finish_Nested")) = assgn.Finish Then

                                ' Finish follows the same rule as Start.
                                r.SetCellValue(r.Grid.Columns("Finish_Nested"), assgn.Finish)
                                r.Cells(r.Grid.Columns("Finish_Nested").Index).BackColor = Color.LavenderBlush
                            Else
                                r.Cells(nestedRow.NestedGrid.Columns("Finish_Nested").Index).BackColor = Sgrid.BackColor
                            End If



                            'Prorated
                            If Not r.GetCellValue(r.Grid.Columns("Prorated")) = assgn.Flag16 Then

                                ' Prorated mirrors the assignment's Flag16.
                                r.SetCellValue(r.Grid.Columns("Prorated"), assgn.Flag16)
                                r.Cells(r.Grid.Columns("Prorated").Index).BackColor = Color.LavenderBlush
                            Else
                                r.Cells(nestedRow.NestedGrid.Columns("Prorated").Index).BackColor = Sgrid.BackColor
                            End If


                            ' This second Flag16 check keeps any LavenderBlush mark already on the
                            ' cell. Only other colors are reset to the grid background.
                            If Not r.GetCellValue(r.Grid.Columns("Prorated")) = assgn.Flag16 Then

                                r.SetCellValue(r.Grid.Columns("Prorated"), assgn.Flag16)
                                r.Cells(r.Grid.Columns("Prorated").Index).BackColor = Color.LavenderBlush
                            ElseIf r.Cells(r.Grid.Columns("Prorated").Index).BackColor <> Color.LavenderBlush Then
                                r.Cells(nestedRow.NestedGrid.Columns("Prorated").Index).BackColor = Sgrid.BackColor
                            End If


                            ' With the assignment's Flag14 clear, the IN columns are recomputed,
                            ' and unchanged cells are colored by the task's Flag14. With it set,
                            ' the Else branch forces the rate table to __ and uses WhiteSmoke for
                            ' unchanged cells.
                            If Not assgn.Flag14 Then


                                '1) Считаем только коэффициент
                                'name*rate
                                If Not r.GetCellValue(r.Grid.Columns("CostRateTableIN")) = assgn.Number12 Then

                                    ' Number12 from 0 to 5 is rounded and cast to
                                    ' RateTablesApplied. Math.Round rounds halves to even, so 2.5
                                    ' gives 2 and 3.5 gives 4. Outside that range, or when
                                    ' Number20 is zero, the cell gets RateTablesApplied.__.
                                    If assgn.Number12 >= 0 AndAlso assgn.Number12 <= 5 Then
                                        'проверка на нулевую задачу

                                        If Not assgn.Number20.Equals(0) Then
                                            r.SetCellValue(r.Grid.Columns("CostRateTableIN"), CType(Round(assgn.Number12, 0), DALREBEX_Constants.RateTablesApplied))
                                        Else
                                            r.SetCellValue(r.Grid.Columns("CostRateTableIN"), DALREBEX_Constants.RateTablesApplied.__)

                                        End If
                                    Else
                                        r.SetCellValue(r.Grid.Columns("CostRateTableIN"), DALREBEX_Constants.RateTablesApplied.__)


                                    End If
                                    ' Once this branch writes a value, the cell is marked
                                    ' LavenderBlush whichever enum value was chosen.
                                    r.Cells(r.Grid.Columns("CostRateTableIN").Index).BackColor = Color.LavenderBlush
                                ElseIf assgn.Task.Flag14 Then

                                    ' Here and in the IN cost cells below, an unchanged cell shows
                                    ' the grid background when the task's Flag14 is set, and
                                    ' WhiteSmoke when it is not.
                                    r.Cells(r.Grid.Columns("CostRateTableIN").Index).BackColor = Sgrid.BackColor
                                Else
                                    r.Cells(r.Grid.Columns("CostRateTableIN").Index).BackColor = Color.WhiteSmoke
                                End If

                                '2) Считаем только cost пер 1 
                                'или current Cost пер 1 или пустоту

                                Dim d As Double
                                ' The current ItemCostIN_Res cell is read back through
                                ' PPInterop.ParseNumber. When that yields d, d is compared with
                                ' Cost2 rounded to 2 places, so a Cost2 of 12.499 rounds to 12.5
                                ' and matches a d of 12.5.
                                If PPInterop.ParseNumber(r.GetCellValue(r.Grid.Columns("ItemCostIN_Res")), d) Then


                                    If Not d = Round(CDbl(assgn.Cost2), 2) Then

                                        r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.LavenderBlush
                                    ElseIf assgn.Task.Flag14 Then

                                        r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Sgrid.BackColor
                                    Else
                                        r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
                                    End If

                                    ' A zero Cost2 blanks the cell. Otherwise the text is Cost2 in
                                    ' the PPInterop.FormatCurrency() format, a slash and the
                                    ' Text30 unit; for example, 12.5 with "m3" gives the formatted
                                    ' 12.5 followed by "/m3".
                                    If CDbl(assgn.Cost2).Equals(0) Then

                                        r.SetCellValue(r.Grid.Columns("ItemCostIN_Res"), String.Empty)
                                    Else

                                        r.SetCellValue(r.Grid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(CDbl(assgn.Cost2), PPInterop.FormatCurrency()), assgn.Text30))

                                    End If

                                ElseIf Not CDbl(assgn.Cost2).Equals(0) Then

                                    ' When the cell yields no number, for instance when it is
                                    ' blank, a nonzero Cost2 is written and highlighted. If Cost2
                                    ' is zero as well, the cell keeps its content and only its
                                    ' color is reset.
                                    r.SetCellValue(r.Grid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(CDbl(assgn.Cost2), PPInterop.FormatCurrency()), assgn.Text30))
                                    r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.LavenderBlush
                                ElseIf assgn.Task.Flag14 Then
                                    r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Sgrid.BackColor
                                Else
                                    r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
                                End If

                                '3 Cost per day
                                'name*rate*item
                                If Not r.GetCellValue(r.Grid.Columns("CostIN_Res")) = Format(CDbl(assgn.Cost2) * assgn.Number20, PPInterop.FormatCurrency()) Then

                                    r.Cells(r.Grid.Columns("CostIN_Res").Index).BackColor = Color.LavenderBlush
                                    r.SetCellValue(r.Grid.Columns("CostIN_Res"), Format(CDbl(assgn.Cost2) * assgn.Number20, PPInterop.FormatCurrency()))
                                ElseIf assgn.Task.Flag14 Then
                                    r.Cells(r.Grid.Columns("CostIN_Res").Index).BackColor = Sgrid.BackColor
                                Else
                                    r.Cells(r.Grid.Columns("CostIN_Res").Index).BackColor = Color.WhiteSmoke
                                End If

                                ' The task's Flag14 also sets the foreground of the three IN
                                ' columns: the grid's own foreground when set, DimGray when not.
                                If assgn.Task.Flag14 Then
                                    r.Cells(r.Grid.Columns("CostRateTableIN").Index).ForeColor = Sgrid.ForeColor
                                    r.Cells(r.Grid.Columns("CostIN_Res").Index).ForeColor = Sgrid.ForeColor
                                    r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).ForeColor = Sgrid.ForeColor

                                Else

                                    r.Cells(r.Grid.Columns("CostIN_Res").Index).ForeColor = Color.DimGray
                                    r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).ForeColor = Color.DimGray
                                    r.Cells(r.Grid.Columns("CostRateTableIN").Index).ForeColor = Color.DimGray
                                End If

                            Else

                                ' With the assignment's Flag14 set, the rate table shows __, and
                                ' every unchanged IN cell in this branch turns WhiteSmoke whatever
                                ' the task's flags. Foregrounds of these columns are not touched
                                ' here.
                                If Not r.GetCellValue(r.Grid.Columns("CostRateTableIN")) = DALREBEX_Constants.RateTablesApplied.__ Then

                                    r.SetCellValue(r.Grid.Columns("CostRateTableIN"), DALREBEX_Constants.RateTablesApplied.__)
                                    r.Cells(r.Grid.Columns("CostRateTableIN").Index).BackColor = Color.LavenderBlush
                                Else
                                    r.Cells(r.Grid.Columns("CostRateTableIN").Index).BackColor = Color.WhiteSmoke
                                End If


                                Dim d As Double
                                ' The same item-cost rules as the branch above apply, but an
                                ' unchanged or zero-cost cell goes to WhiteSmoke instead of
                                ' following the task's Flag14.
                                If PPInterop.ParseNumber(r.GetCellValue(r.Grid.Columns("ItemCostIN_Res")), d) Then
                                    If Not d = Round(CDbl(assgn.Cost2), 2) Then

                                        r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.LavenderBlush
                                    Else
                                        r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
                                    End If

                                    If CDbl(assgn.Cost2).Equals(0) Then

                                        r.SetCellValue(r.Grid.Columns("ItemCostIN_Res"), String.Empty)
                                    Else

                                        r.SetCellValue(r.Grid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(CDbl(assgn.Cost2), PPInterop.FormatCurrency()), assgn.Text30))

                                    End If


                                ElseIf Not CDbl(assgn.Cost2).Equals(0) Then
                                    r.SetCellValue(r.Grid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(CDbl(assgn.Cost2), PPInterop.FormatCurrency()), assgn.Text30))
                                    r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.LavenderBlush
                                Else
                                    r.Cells(r.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
                                End If


                                'COST READ


                                If Not r.GetCellValue(r.Grid.Columns("CostIN_Res")) = Format(CDbl(assgn.Cost2) * assgn.Number20, PPInterop.FormatCurrency()) Then

                                    ' The same Cost2 × Number20 product and formatted-text
                                    ' comparison as the branch above.
                                    r.Cells(r.Grid.Columns("CostIN_Res").Index).BackColor = Color.LavenderBlush
                                    r.SetCellValue(r.Grid.Columns("CostIN_Res"), Format(CDbl(assgn.Cost2) * assgn.Number20, PPInterop.FormatCurrency()))

                                Else
                                    r.Cells(r.Grid.Columns("CostIN_Res").Index).BackColor = Color.WhiteSmoke

                                End If


                            End If

                            'выходной кост
                            If Not r.GetCellValue(r.Grid.Columns("CostRateTableOUT")) = assgn.Number13 Then

                                ' Number13 sets the OUT rate table under the same 0 to 5 range,
                                ' rounding and zero-Number20 rules as the IN side. Unchanged cells
                                ' follow the task's Flag15 instead of Flag14.
                                If assgn.Number13 >= 0 AndAlso assgn.Number13 <= 5 Then
                                    'проверка на нулевую задачу
                                    If Not assgn.Number20.Equals(0) Then

                                        r.SetCellValue(r.Grid.Columns("CostRateTableOUT"), CType(Round(assgn.Number13, 0), DALREBEX_Constants.RateTablesApplied))
                                    Else
                                        r.SetCellValue(r.Grid.Columns("CostRateTableOUT"), DALREBEX_Constants.RateTablesApplied.__)


                                    End If
                                Else
                                    r.SetCellValue(r.Grid.Columns("CostRateTableOUT"), DALREBEX_Constants.RateTablesApplied.__)

                                End If

                                r.Cells(r.Grid.Columns("CostRateTableOUT").Index).BackColor = Color.LavenderBlush

                            ElseIf assgn.Task.Flag15 Then
                                r.Cells(r.Grid.Columns("CostRateTableOUT").Index).BackColor = Sgrid.BackColor

                            Else
                                r.Cells(r.Grid.Columns("CostRateTableOUT").Index).BackColor = Color.WhiteSmoke
                            End If

                            '2) Считаем только cost пер 1 
                            'или current Cost пер 1 или пустоту - выходной

                            'COST ITEM OUT
                            Dim ddd As Double
                            ' ddd is compared with Cost3 rounded to 2 places. Unlike the IN side,
                            ' when the cell yields no number and Cost3 is zero, the cell is
                            ' blanked as well as recolored.
                            If PPInterop.ParseNumber(r.GetCellValue(r.Grid.Columns("ItemCostOUT_Res")), ddd) Then

                                If Not ddd = Round(CDbl(assgn.Cost3), 2) Then

                                    r.Cells(r.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Color.LavenderBlush
                                ElseIf assgn.Task.Flag15 Then

                                    r.Cells(r.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Sgrid.BackColor
                                Else
                                    r.Cells(r.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Color.WhiteSmoke
                                End If

                                If CDbl(assgn.Cost3).Equals(0) Then

                                    r.SetCellValue(r.Grid.Columns("ItemCostOUT_Res"), String.Empty)

                                Else
                                    r.SetCellValue(r.Grid.Columns("ItemCostOUT_Res"), String.Format("{0}/{1}", Format(CDbl(assgn.Cost3), PPInterop.FormatCurrency()), assgn.Text30))
                                End If


                            ElseIf Not CDbl(assgn.Cost3).Equals(0) Then

                                r.SetCellValue(r.Grid.Columns("ItemCostOUT_Res"), String.Format("{0}/{1}", Format(CDbl(assgn.Cost3), PPInterop.FormatCurrency()), assgn.Text30))
                                r.Cells(r.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Color.LavenderBlush

                            ElseIf assgn.Task.Flag15 Then
                                r.SetCellValue(r.Grid.Columns("ItemCostOUT_Res"), String.Empty)
                                r.Cells(r.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Sgrid.BackColor

                            Else
                                r.SetCellValue(r.Grid.Columns("ItemCostOUT_Res"), String.Empty)
                                r.Cells(r.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Color.WhiteSmoke
                            End If


                            ' CostOUT_Res holds Cost3 times Number20 in currency format; for
                            ' example, 15 × 8 gives the formatted 120.
                            If Not r.GetCellValue(r.Grid.Columns("CostOUT_Res")) = Format(CDbl(assgn.Cost3) * assgn.Number20, PPInterop.FormatCurrency()) Then

                                r.Cells(r.Grid.Columns("CostOUT_Res").Index).BackColor = Color.LavenderBlush
                                r.SetCellValue(r.Grid.Columns("CostOUT_Res"), Format(CDbl(assgn.Cost3) * assgn.Number20, PPInterop.FormatCurrency()))
                            ElseIf assgn.Task.Flag15 Then
                                r.Cells(r.Grid.Columns("CostOUT_Res").Index).BackColor = Sgrid.BackColor

                            Else
                                r.Cells(r.Grid.Columns("CostOUT_Res").Index).BackColor = Color.WhiteSmoke
                            End If

                            ' The task's Flag15 sets the foreground of the three OUT columns: grid
                            ' foreground when set, DimGray when not.
                            If assgn.Task.Flag15 Then
                                r.Cells(r.Grid.Columns("CostRateTableOUT").Index).ForeColor = Sgrid.ForeColor
                                r.Cells(r.Grid.Columns("ItemCostOUT_Res").Index).ForeColor = Sgrid.ForeColor
                                r.Cells(r.Grid.Columns("CostOUT_Res").Index).ForeColor = Sgrid.ForeColor

                            Else
                                r.Cells(r.Grid.Columns("CostRateTableOUT").Index).ForeColor = Color.DimGray
                                r.Cells(r.Grid.Columns("ItemCostOUT_Res").Index).ForeColor = Color.DimGray
                                r.Cells(r.Grid.Columns("CostOUT_Res").Index).ForeColor = Color.DimGray
                            End If

                            'VA       
                            '##########################################################
                            If Not assgn.Cost3.Equals(0.0) OrElse Not assgn.Number20.Equals(0) Then

                                ' The margin percent is 1 − Cost2/Cost3, rounded to 4 places and
                                ' shown with 2 decimals. For example, 80 against 100 gives 0.2,
                                ' shown as "20.00%". A zero Cost3 has no margin percent, so that
                                ' cell is left blank, as the load leaves it.
                                Dim sVA As String = If(CDbl(assgn.Cost3).Equals(0), String.Empty, FormatPercent(Round(1 - CDbl(assgn.Cost2) / CDbl(assgn.Cost3), 4), 2))
                                ' This branch runs when Cost3 or Number20 is nonzero. For example,
                                ' a zero Cost3 with Number20 of 5 leaves VA_Res blank, but
                                ' VAvalue_Res still gets 5 × (0 − Cost2), a negative amount.
                                If Not r.GetCellValue(r.Grid.Columns("VA_Res")) = sVA Then


                                    r.Cells(r.Grid.Columns("VA_Res").Index).BackColor = Color.LavenderBlush
                                ElseIf assgn.Task.Flag15 Then

                                    r.Cells(r.Grid.Columns("VA_Res").Index).BackColor = Sgrid.BackColor
                                Else
                                    r.Cells(r.Grid.Columns("VA_Res").Index).BackColor = Color.WhiteSmoke

                                End If


                                r.SetCellValue(r.Grid.Columns("VA_Res"), sVA)

                                ' VAvalue_Res is Number20 × (Cost3 − Cost2) in currency format;
                                ' for example, 10 × (100 − 80) gives the formatted 200. The value
                                ' compared and the value written below must stay the same
                                ' expression.
                                If Not r.GetCellValue(r.Grid.Columns("VAvalue_Res")) = Format((assgn.Number20 * (CDbl(assgn.Cost3) - assgn.Cost2)), PPInterop.FormatCurrency()) Then
                                    r.Cells(r.Grid.Columns("VAvalue_Res").Index).BackColor = Color.LavenderBlush

                                ElseIf assgn.Task.Flag15 Then

                                    r.Cells(r.Grid.Columns("VAvalue_Res").Index).BackColor = Sgrid.BackColor
                                Else
                                    r.Cells(r.Grid.Columns("VAvalue_Res").Index).BackColor = Color.WhiteSmoke
                                End If

                                r.SetCellValue(r.Grid.Columns("VAvalue_Res"), Format((assgn.Number20 * (CDbl(assgn.Cost3) - CDbl(assgn.Cost2))), PPInterop.FormatCurrency()))

                            Else
                                ' When both Cost3 and Number20 are zero, both VA cells are blanked
                                ' without highlighting, and their background follows the task's
                                ' Flag15.
                                r.SetCellValue(r.Grid.Columns("VA_Res"), String.Empty)
                                r.SetCellValue(r.Grid.Columns("VAvalue_Res"), String.Empty)

                                If assgn.Task.Flag15 Then

                                    r.Cells(r.Grid.Columns("VA_Res").Index).BackColor = Sgrid.BackColor
                                    r.Cells(r.Grid.Columns("VAvalue_Res").Index).BackColor = Sgrid.BackColor
                                Else
                                    r.Cells(r.Grid.Columns("VA_Res").Index).BackColor = Color.WhiteSmoke
                                    r.Cells(r.Grid.Columns("VAvalue_Res").Index).BackColor = Color.WhiteSmoke

                                End If

                            End If

                            ' VA foregrounds are set only when the task's Flag15 is set. Otherwise
                            ' they keep whatever foreground they had, unlike the OUT cost columns,
                            ' which are set to DimGray.
                            If assgn.Task.Flag15 Then
                                r.Cells(r.Grid.Columns("VA_Res").Index).ForeColor = Sgrid.ForeColor
                                r.Cells(r.Grid.Columns("VAvalue_Res").Index).ForeColor = Sgrid.ForeColor
                            End If

                            ' The search stops at the first nested row whose AssgID_Nested
                            ' matches, so any later row with the same id is not updated.
                            Exit For
                        End If

                    Next

                End If
            Next


        End If

    End Sub

End Class
