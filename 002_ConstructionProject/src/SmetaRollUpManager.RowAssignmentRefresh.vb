' Refreshes one task row of a grid, and the resource rows nested under it, from a Microsoft
' Project task and its assignments. Each cell takes the current assignment value, and cells whose
' shown value changed turn LavenderBlush. Cells that did not change go back to the grid colour, or
' to WhiteSmoke when the task's Flag14 (IN costs) or Flag15 (OUT costs) is off. The subcontractor
' comes from the first assignment with Flag20 set, and every other non-cost assignment is matched
' to a nested row by its Index. In nearly every block the old cell content is read and compared
' before the new value is written, because the highlight depends on that order.
Imports WinFrame.WinGrid
Imports Microsoft.Office.Interop
Imports System.Drawing

Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

#Region "Grid Rows Refresh"

#Region "Slave Grid Level Refresh"

    ''' <summary>
    ''' TaskGrid supplies the column lookups and the default colours, Row is the task's own row, and
    ''' task_ is the source of all values. For a summary task the subcontractor part is skipped. The
    ''' resource part runs only when Row holds exactly one nested row of type NestedGridRow. Nothing
    ''' is returned; the method works only through cell values and colours.
    ''' </summary>
    Private Shared Sub RowRefresh2(ByVal TaskGrid As WinFrame.WinGrid.WinGrid,
                                   ByVal Row As WinFrame.WinGrid.GridRow,
                                   ByVal task_ As MSProject.Task)

        Dim prj_ As MSProject.Project = task_.Parent

        '------------------------ task subcontractor and color ------------------------

        If Not task_.Summary Then

            ' Starting from the NotAssigned sentinel means that when no assignment carries Flag20,
            ' the value stays unchanged and selects the "no assignments" branch below.
            Dim zayavlen As String = DALREBEX_Constants.NotAssigned

            ' The loop variable is typed Object, so Flag20 and ResourceName are read through late
            ' binding. Only the first assignment with Flag20 counts: with assignments A (False), B
            ' (True) and C (True), the result is B's ResourceName.
            For Each asgmnt_ As Object In task_.Assignments
                If asgmnt_.Flag20 Then zayavlen = asgmnt_.ResourceName : Exit For
            Next

            If zayavlen = DALREBEX_Constants.NotAssigned Then ' Назначений нет вообще
                ' The sentinel text itself is written into the Subcontractor cell, so the cell
                ' shows NotAssigned rather than going blank.
                Row.SetCellValue(TaskGrid.Columns("Subcontractor"), zayavlen)
                Row.Cells(TaskGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow
                Row.Cells(TaskGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed
                ' Beyond the yellow and dark-red Subcontractor cell, the whole row is grayed
                ' through SetRowGrayed.
                SetRowGrayed(Row)
            Else
                ' A DimGray foreground on the TaskName cell serves as the sign of a grayed row.
                ' Normal colours are restored first, so the Subcontractor colours set just below
                ' are applied after that reset.
                If Row.Cells(TaskGrid.Columns("TaskName").Index).ForeColor = Color.DimGray Then SetRowNormalColors(Row, TaskGrid.ForeColor, TaskGrid.BackColor)
                ' The cell is compared before it is written, so LavenderBlush marks a
                ' subcontractor that differs from the one shown by the previous refresh. If it is
                ' unchanged, both colours go back to the grid defaults.
                If Not Row.GetCellValue(TaskGrid.Columns("Subcontractor")) = zayavlen Then ' Субподрядчики не совпадают
                    Row.SetCellValue(TaskGrid.Columns("Subcontractor"), zayavlen)
                    Row.Cells(TaskGrid.Columns("Subcontractor").Index).BackColor = Color.LavenderBlush
                    Row.Cells(TaskGrid.Columns("Subcontractor").Index).ForeColor = TaskGrid.ForeColor
                Else
                    Row.Cells(TaskGrid.Columns("Subcontractor").Index).BackColor = TaskGrid.BackColor
                    Row.Cells(TaskGrid.Columns("Subcontractor").Index).ForeColor = TaskGrid.ForeColor
                End If
            End If

        End If

        '------------------------ resources ------------------------

        If Row.NestedRows.Count = 1 AndAlso TypeOf (Row.NestedRows(0)) Is WinFrame.WinGrid.NestedGridRow Then
            ' The single nested row carries the grid of resource rows that the loop below
            ' searches.
            Dim nested As WinFrame.WinGrid.NestedGridRow = Row.NestedRows(0)

            ' Here the loop is typed as Assignment, so it uses early binding, unlike the
            ' subcontractor loop above.
            For Each asgmnt_ As MSProject.Assignment In task_.Assignments

                ' Flag20 assignments are left out because they were used as the subcontractor
                ' above. Cost-type resources are also left out, so neither kind gets a resource
                ' row updated here.
                If Not asgmnt_.Flag20 AndAlso asgmnt_.ResourceType <> MSProject.PjResourceTypes.pjResourceTypeCost Then
                    For Each resRow As WinFrame.WinGrid.GridRow In nested.NestedGrid.Rows
                        ' The key is the assignment's Index held in the AssgID_Nested cell. The
                        ' refresh writes only into rows that already exist; it never creates or
                        ' removes them.
                        If resRow.GetCellValue(resRow.Grid.Columns("AssgID_Nested")) = asgmnt_.Index Then

                            ' Calculated Volume

                            If Not resRow.GetCellValue(resRow.Grid.Columns("FValue_Nested")) = Format(Math.Round(asgmnt_.Number20, 4), "#,###,##0.0###") Then
                                ' The volume is Number20 rounded to 4 places and formatted as
                                ' "#,###,##0.0###". For example, 1234.56789 becomes "1,234.5679",
                                ' 12 becomes "12.0" and 0.5 becomes "0.5". The comparison uses the
                                ' same formatted string, so a change beyond the fourth decimal is
                                ' neither shown nor highlighted.
                                resRow.SetCellValue(resRow.Grid.Columns("FValue_Nested"), Format(Math.Round(asgmnt_.Number20, 4), "#,###,##0.0###"))
                                resRow.Cells(resRow.Grid.Columns("FValue_Nested").Index).BackColor = Color.LavenderBlush
                            Else
                                ' The reset colour is the main TaskGrid's BackColor, not the
                                ' nested grid's, and this holds for each reset in the nested rows.
                                resRow.Cells(nested.NestedGrid.Columns("FValue_Nested").Index).BackColor = TaskGrid.BackColor
                            End If

                            ' Measure of Calculated Volume

                            If Not resRow.GetCellValue(resRow.Grid.Columns("Measure_Nested")) = asgmnt_.Text30 Then
                                ' Text30 is used as the unit. It also becomes the suffix of the
                                ' performance text and of the per-unit IN and OUT cost strings
                                ' below, so changing it affects all three.
                                resRow.SetCellValue(resRow.Grid.Columns("Measure_Nested"), asgmnt_.Text30)
                                resRow.Cells(resRow.Grid.Columns("Measure_Nested").Index).BackColor = Color.LavenderBlush
                            Else
                                resRow.Cells(nested.NestedGrid.Columns("Measure_Nested").Index).BackColor = TaskGrid.BackColor
                            End If

                            'Consumption
                            Try
                                ' An empty or Nothing Text23 leaves both the Consumption cell and
                                ' its colour as they were. The comparison uses the cell's
                                ' displayed Text, not GetCellValue, and it runs before the write
                                ' so it sees the old text.
                                If Not String.IsNullOrEmpty(asgmnt_.Text23) Then
                                    If Not resRow.Cells(resRow.Grid.Columns("Consumption_Nested").Index).Text = asgmnt_.Text23 Then
                                        resRow.Cells(resRow.Grid.Columns("Consumption_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        resRow.Cells(nested.NestedGrid.Columns("Consumption_Nested").Index).BackColor = TaskGrid.BackColor
                                    End If
                                    resRow.SetCellValue(resRow.Grid.Columns("Consumption_Nested"), asgmnt_.Text23)
                                End If
                            Catch ex As Exception
                                ' A failure here shows a localized exclamation box built from the
                                ' task name and the resource name. The remaining fields of the
                                ' same resource row are still refreshed after it.
                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.RowRefresh2_cons,
                                                     Row.GetCellValue(TaskGrid.Columns("TaskName")),
                                                     asgmnt_.ResourceName),
                                       MsgBoxStyle.Exclamation)
                            End Try

                            ' TaskPerformance
                            Try
                                ' There is no empty check for Text22, so the cell is overwritten
                                ' even with an empty value. Exceptions in this block are ignored
                                ' without any message.
                                If Not resRow.Cells(resRow.Grid.Columns("TaskPerformance_Nested").Index).Text = asgmnt_.Text22 Then
                                    resRow.Cells(resRow.Grid.Columns("TaskPerformance_Nested").Index).BackColor = Color.LavenderBlush
                                Else
                                    resRow.Cells(nested.NestedGrid.Columns("TaskPerformance_Nested").Index).BackColor = TaskGrid.BackColor
                                End If
                                resRow.SetCellValue(resRow.Grid.Columns("TaskPerformance_Nested"), asgmnt_.Text22)
                            Catch ex As Exception

                            End Try

                            ' Days Performance

                            Try
                                ' A zero Number17 leaves the cell untouched. The text is built as
                                ' "<Number17> <Text30>/<DALREBEX_Constants.d>", with the number
                                ' formatted like the volume, so 12.5 appears as 12.5.
                                If asgmnt_.Number17 <> 0 Then
                                    If Not resRow.GetCellValue(resRow.Grid.Columns("Performance_Nested")) =
                                        String.Format("{0} {1}/{2}", Format(asgmnt_.Number17, "#,###,##0.0###"), asgmnt_.Text30, DALREBEX_Constants.d) Then
                                        resRow.Cells(resRow.Grid.Columns("Performance_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        resRow.Cells(nested.NestedGrid.Columns("Performance_Nested").Index).BackColor = TaskGrid.BackColor
                                    End If
                                    ' The performance string is built twice, once for the
                                    ' comparison and once for the write. Any change to its format
                                    ' must be made in both places, or the cell will be highlighted
                                    ' on every refresh.
                                    resRow.SetCellValue(resRow.Grid.Columns("Performance_Nested"),
                                        String.Format("{0} {1}/{2}", Format(asgmnt_.Number17, "#,###,##0.0###"), asgmnt_.Text30, DALREBEX_Constants.d))
                                End If
                            Catch ex As Exception
                                ' Works like the consumption handler, with its own localized
                                ' message, and the loop goes on to the next field.
                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.RowRefresh2_perf,
                                                     Row.GetCellValue(TaskGrid.Columns("TaskName")),
                                                     asgmnt_.ResourceName),
                                       MsgBoxStyle.Exclamation)
                            End Try

                            ' Units

                            Try
                                ' A zero Number19 clears the Units cell to Nothing and leaves its
                                ' colour alone. Otherwise a difference above 0.01 is highlighted:
                                ' for a cell at 2.0, a value of 2.004 keeps the default colour
                                ' while 2.02 turns LavenderBlush. An empty cell also gets the
                                ' default colour. The stored value is rounded to 4 places.
                                If asgmnt_.Number19 <> 0 Then
                                    If Not resRow.GetCellValue(resRow.Grid.Columns("Units_Nested")) Is Nothing AndAlso _
                                        Math.Abs(resRow.GetCellValue(resRow.Grid.Columns("Units_Nested")) - asgmnt_.Number19) > 0.01 Then
                                        resRow.Cells(resRow.Grid.Columns("Units_Nested").Index).BackColor = Color.LavenderBlush
                                    Else
                                        resRow.Cells(nested.NestedGrid.Columns("Units_Nested").Index).BackColor = TaskGrid.BackColor
                                    End If
                                    resRow.SetCellValue(resRow.Grid.Columns("Units_Nested"), Math.Round(asgmnt_.Number19, 4))
                                Else
                                    resRow.SetCellValue(resRow.Grid.Columns("Units_Nested"), Nothing)
                                End If
                            Catch ex As Exception
                            End Try

                            ' Start Date
                            If Not resRow.GetCellValue(resRow.Grid.Columns("Start_Nested")) = asgmnt_.Start Then
                                ' The Start and Finish dates are stored as the assignment's raw
                                ' values, and the same compare-then-highlight pattern as the text
                                ' fields is applied.
                                resRow.SetCellValue(resRow.Grid.Columns("Start_Nested"), asgmnt_.Start)
                                resRow.Cells(resRow.Grid.Columns("Start_Nested").Index).BackColor = Color.LavenderBlush
                            Else
                                resRow.Cells(nested.NestedGrid.Columns("Start_Nested").Index).BackColor = TaskGrid.BackColor
                            End If

                            ' Finish Date
                            If Not resRow.GetCellValue(resRow.Grid.Columns("Finish_Nested")) = asgmnt_.Finish Then
                                resRow.SetCellValue(resRow.Grid.Columns("Finish_Nested"), asgmnt_.Finish)
                                resRow.Cells(resRow.Grid.Columns("Finish_Nested").Index).BackColor = Color.LavenderBlush
                            Else
                                resRow.Cells(nested.NestedGrid.Columns("Finish_Nested").Index).BackColor = TaskGrid.BackColor
                            End If

                            ' Prorated
                            If Not resRow.GetCellValue(resRow.Grid.Columns("Prorated")) = asgmnt_.Flag16 Then
                                ' Flag16 is written as the Boolean value of the Prorated cell.
                                resRow.SetCellValue(resRow.Grid.Columns("Prorated"), asgmnt_.Flag16)
                                resRow.Cells(resRow.Grid.Columns("Prorated").Index).BackColor = Color.LavenderBlush
                            Else
                                resRow.Cells(nested.NestedGrid.Columns("Prorated").Index).BackColor = TaskGrid.BackColor
                            End If

                            ' Prorated Resource Cost

                            Dim num As Double

                            ' The assignment's Flag14 chooses between the two IN-cost branches.
                            ' When it is off, the rate table comes from Number12, and unchanged
                            ' cells take their colour from the task's Flag14. When it is on, the
                            ' rate table is forced to RateTablesApplied.__, unchanged cells are
                            ' WhiteSmoke, and no foreground colours are touched.
                            If Not asgmnt_.Flag14 Then

                                If Not resRow.GetCellValue(resRow.Grid.Columns("CostRateTableIN")) = asgmnt_.Number12 Then
                                    ' Only a Number12 from 0 through 5 together with a non-zero
                                    ' Number20 gives a real table. For example, Number12 = 2.4
                                    ' with Number20 = 10 rounds to 2 and is cast to
                                    ' RateTablesApplied. Both Number12 = 7, and Number12 = 3 with
                                    ' Number20 = 0, give RateTablesApplied.__.
                                    If asgmnt_.Number12 >= 0 AndAlso asgmnt_.Number12 <= 5 Then
                                        If Not asgmnt_.Number20.Equals(0) Then
                                            resRow.SetCellValue(resRow.Grid.Columns("CostRateTableIN"), CType(Math.Round(asgmnt_.Number12, 0), DALREBEX_Constants.RateTablesApplied))
                                        Else ' пустое значение (для пустой трудоемкости и мультипликации)"
                                            resRow.SetCellValue(resRow.Grid.Columns("CostRateTableIN"), DALREBEX_Constants.RateTablesApplied.__)
                                        End If
                                    Else ' пустое значение (для пустой трудоемкости и мультипликации)"
                                        resRow.SetCellValue(resRow.Grid.Columns("CostRateTableIN"), DALREBEX_Constants.RateTablesApplied.__)
                                    End If
                                    resRow.Cells(resRow.Grid.Columns("CostRateTableIN").Index).BackColor = Color.LavenderBlush
                                Else
                                    ' An unchanged rate table keeps the normal grid colour only
                                    ' when the task's own Flag14 is set; otherwise it becomes
                                    ' WhiteSmoke.
                                    If asgmnt_.Task.Flag14 Then
                                        resRow.Cells(resRow.Grid.Columns("CostRateTableIN").Index).BackColor = TaskGrid.BackColor
                                    Else
                                        resRow.Cells(resRow.Grid.Columns("CostRateTableIN").Index).BackColor = Color.WhiteSmoke
                                    End If
                                End If

                                ' The cell holds text such as "<cost>/<unit>". When ParseNumber
                                ' reads a number from it into num, that number is compared with
                                ' Cost2 rounded to 2 places. The cell is then rewritten: empty for
                                ' a zero Cost2, otherwise the Cost2 formatted with FormatCurrency,
                                ' a slash and Text30.
                                If PPInterop.ParseNumber(resRow.GetCellValue(resRow.Grid.Columns("ItemCostIN_Res")), num) Then
                                    If Not num = Math.Round(asgmnt_.Cost2, 2) Then
                                        resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.LavenderBlush
                                    Else
                                        If asgmnt_.Task.Flag14 Then
                                            resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = TaskGrid.BackColor
                                        Else
                                            resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
                                        End If
                                    End If

                                    If asgmnt_.Cost2 = 0 Then
                                        resRow.SetCellValue(resRow.Grid.Columns("ItemCostIN_Res"), String.Empty)
                                    Else
                                        resRow.SetCellValue(resRow.Grid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(asgmnt_.Cost2, PPInterop.FormatCurrency()), asgmnt_.Text30))
                                    End If

                                ElseIf asgmnt_.Cost2 <> 0 Then
                                    ' This path runs when the cell could not be parsed, for
                                    ' example because it is empty. A non-zero Cost2 is then
                                    ' written and highlighted; with a zero Cost2 only the colour
                                    ' is set and the cell text stays.
                                    resRow.SetCellValue(resRow.Grid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(asgmnt_.Cost2, PPInterop.FormatCurrency()), asgmnt_.Text30))
                                    resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.LavenderBlush
                                Else
                                    If asgmnt_.Task.Flag14 Then
                                        resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = TaskGrid.BackColor
                                    Else
                                        resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
                                    End If
                                End If


                                ' The total IN cost is Cost2 × Number20, formatted with
                                ' FormatCurrency and compared as a string. For example, Cost2 =
                                ' 150 with Number20 = 12.5 gives 1875 in currency format.
                                If Not resRow.GetCellValue(resRow.Grid.Columns("CostIN_Res")) = Format(asgmnt_.Cost2 * asgmnt_.Number20, PPInterop.FormatCurrency()) Then
                                    resRow.Cells(resRow.Grid.Columns("CostIN_Res").Index).BackColor = Color.LavenderBlush
                                    resRow.SetCellValue(resRow.Grid.Columns("CostIN_Res"), Format(asgmnt_.Cost2 * asgmnt_.Number20, PPInterop.FormatCurrency()))
                                Else
                                    If asgmnt_.Task.Flag14 Then
                                        resRow.Cells(resRow.Grid.Columns("CostIN_Res").Index).BackColor = TaskGrid.BackColor
                                    Else
                                        resRow.Cells(resRow.Grid.Columns("CostIN_Res").Index).BackColor = Color.WhiteSmoke
                                    End If
                                End If

                                ' The task's Flag14 decides the text colour of the three IN cells:
                                ' the grid's foreground when set, DimGray when not.
                                If asgmnt_.Task.Flag14 Then
                                    resRow.Cells(resRow.Grid.Columns("CostRateTableIN").Index).ForeColor = TaskGrid.ForeColor
                                    resRow.Cells(resRow.Grid.Columns("CostIN_Res").Index).ForeColor = TaskGrid.ForeColor
                                    resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).ForeColor = TaskGrid.ForeColor
                                Else
                                    resRow.Cells(resRow.Grid.Columns("CostIN_Res").Index).ForeColor = Color.DimGray
                                    resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).ForeColor = Color.DimGray
                                    resRow.Cells(resRow.Grid.Columns("CostRateTableIN").Index).ForeColor = Color.DimGray
                                End If

                            Else
                                ' With the assignment's Flag14 set, the IN rate table always shows
                                ' RateTablesApplied.__, and it is highlighted only when a
                                ' different value was shown before.
                                If Not resRow.GetCellValue(resRow.Grid.Columns("CostRateTableIN")) = DALREBEX_Constants.RateTablesApplied.__ Then
                                    resRow.SetCellValue(resRow.Grid.Columns("CostRateTableIN"), DALREBEX_Constants.RateTablesApplied.__)
                                    resRow.Cells(resRow.Grid.Columns("CostRateTableIN").Index).BackColor = Color.LavenderBlush
                                Else
                                    resRow.Cells(resRow.Grid.Columns("CostRateTableIN").Index).BackColor = Color.WhiteSmoke
                                End If

                                ' This mirrors the parsing in the other branch, but an unchanged
                                ' cost always turns WhiteSmoke whatever the task's flags are.
                                If PPInterop.ParseNumber(resRow.GetCellValue(resRow.Grid.Columns("ItemCostIN_Res")), num) Then
                                    If Not num = Math.Round(asgmnt_.Cost2, 2) Then
                                        resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.LavenderBlush
                                    Else
                                        resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
                                    End If

                                    If asgmnt_.Cost2 = 0 Then
                                        resRow.SetCellValue(resRow.Grid.Columns("ItemCostIN_Res"), String.Empty)
                                    Else
                                        resRow.SetCellValue(resRow.Grid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(asgmnt_.Cost2, PPInterop.FormatCurrency()), asgmnt_.Text30))
                                    End If

                                ElseIf asgmnt_.Cost2 <> 0 Then
                                    resRow.SetCellValue(resRow.Grid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(asgmnt_.Cost2, PPInterop.FormatCurrency()), asgmnt_.Text30))
                                    resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.LavenderBlush
                                Else
                                    resRow.Cells(resRow.Grid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
                                End If


                                ' The total is calculated the same way as above; an unchanged
                                ' total is WhiteSmoke.
                                If Not resRow.GetCellValue(resRow.Grid.Columns("CostIN_Res")) = Format(asgmnt_.Cost2 * asgmnt_.Number20, PPInterop.FormatCurrency()) Then
                                    resRow.Cells(resRow.Grid.Columns("CostIN_Res").Index).BackColor = Color.LavenderBlush
                                    resRow.SetCellValue(resRow.Grid.Columns("CostIN_Res"), Format(asgmnt_.Cost2 * asgmnt_.Number20, PPInterop.FormatCurrency()))

                                Else
                                    resRow.Cells(resRow.Grid.Columns("CostIN_Res").Index).BackColor = Color.WhiteSmoke
                                End If
                            End If

                            ' Prorated Resource Cost - Volume Variance

                            If Not resRow.GetCellValue(resRow.Grid.Columns("CostRateTableOUT")) = asgmnt_.Number13 Then
                                ' The OUT rate table follows the IN rules using Number13, with a 0
                                ' to 5 range and a zero Number20 giving RateTablesApplied.__. The
                                ' task's Flag15 chooses the unchanged colour, and no
                                ' assignment-level flag gives a separate branch.
                                If asgmnt_.Number13 >= 0 AndAlso asgmnt_.Number13 <= 5 Then
                                    If Not asgmnt_.Number20.Equals(0) Then
                                        resRow.SetCellValue(resRow.Grid.Columns("CostRateTableOUT"), CType(Math.Round(asgmnt_.Number13, 0), DALREBEX_Constants.RateTablesApplied))
                                    Else ' пустое значение (для пустой трудоемкости и мультипликации)"
                                        resRow.SetCellValue(resRow.Grid.Columns("CostRateTableOUT"), DALREBEX_Constants.RateTablesApplied.__)
                                    End If
                                Else ' пустое значение (для пустой трудоемкости и мультипликации)"
                                    resRow.SetCellValue(resRow.Grid.Columns("CostRateTableOUT"), DALREBEX_Constants.RateTablesApplied.__)
                                End If
                                resRow.Cells(resRow.Grid.Columns("CostRateTableOUT").Index).BackColor = Color.LavenderBlush
                            Else
                                If asgmnt_.Task.Flag15 Then
                                    resRow.Cells(resRow.Grid.Columns("CostRateTableOUT").Index).BackColor = TaskGrid.BackColor
                                Else
                                    resRow.Cells(resRow.Grid.Columns("CostRateTableOUT").Index).BackColor = Color.WhiteSmoke
                                End If
                            End If

                            ' The OUT per-unit cost is parsed and written like the IN one, but
                            ' from Cost3.
                            If PPInterop.ParseNumber(resRow.GetCellValue(resRow.Grid.Columns("ItemCostOUT_Res")), num) Then
                                If Not num = Math.Round(asgmnt_.Cost3, 2) Then
                                    resRow.Cells(resRow.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Color.LavenderBlush
                                Else
                                    If asgmnt_.Task.Flag15 Then
                                        resRow.Cells(resRow.Grid.Columns("ItemCostOUT_Res").Index).BackColor = TaskGrid.BackColor
                                    Else
                                        resRow.Cells(resRow.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Color.WhiteSmoke
                                    End If
                                End If

                                If asgmnt_.Cost3 = 0 Then
                                    resRow.SetCellValue(resRow.Grid.Columns("ItemCostOUT_Res"), String.Empty)
                                Else
                                    resRow.SetCellValue(resRow.Grid.Columns("ItemCostOUT_Res"), String.Format("{0}/{1}", Format(asgmnt_.Cost3, PPInterop.FormatCurrency()), asgmnt_.Text30))
                                End If

                            ElseIf asgmnt_.Cost3 <> 0 Then
                                resRow.SetCellValue(resRow.Grid.Columns("ItemCostOUT_Res"), String.Format("{0}/{1}", Format(asgmnt_.Cost3, PPInterop.FormatCurrency()), asgmnt_.Text30))
                                resRow.Cells(resRow.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Color.LavenderBlush
                            ElseIf asgmnt_.Task.Flag15 Then
                                resRow.SetCellValue(resRow.Grid.Columns("ItemCostOUT_Res"), String.Empty)
                                resRow.Cells(resRow.Grid.Columns("ItemCostOUT_Res").Index).BackColor = TaskGrid.BackColor
                            Else
                                resRow.SetCellValue(resRow.Grid.Columns("ItemCostOUT_Res"), String.Empty)
                                resRow.Cells(resRow.Grid.Columns("ItemCostOUT_Res").Index).BackColor = Color.WhiteSmoke
                            End If

                            'Prorated Resource Cost - Volume Variance Value
                            If Not resRow.GetCellValue(resRow.Grid.Columns("CostOUT_Res")) = Format(asgmnt_.Cost3 * asgmnt_.Number20, PPInterop.FormatCurrency()) Then
                                ' The total OUT cost is Cost3 × Number20 in currency format; for
                                ' example, 120 × 10 gives 1200.
                                resRow.Cells(resRow.Grid.Columns("CostOUT_Res").Index).BackColor = Color.LavenderBlush
                                resRow.SetCellValue(resRow.Grid.Columns("CostOUT_Res"), Format(asgmnt_.Cost3 * asgmnt_.Number20, PPInterop.FormatCurrency()))
                            Else
                                If asgmnt_.Task.Flag15 Then
                                    resRow.Cells(resRow.Grid.Columns("CostOUT_Res").Index).BackColor = TaskGrid.BackColor
                                Else
                                    resRow.Cells(resRow.Grid.Columns("CostOUT_Res").Index).BackColor = Color.WhiteSmoke
                                End If
                            End If

                            ' The task's Flag15 decides the text colour of the three OUT cells, as
                            ' Flag14 does for the IN cells.
                            If asgmnt_.Task.Flag15 Then
                                resRow.Cells(resRow.Grid.Columns("CostRateTableOUT").Index).ForeColor = TaskGrid.ForeColor
                                resRow.Cells(resRow.Grid.Columns("ItemCostOUT_Res").Index).ForeColor = TaskGrid.ForeColor
                                resRow.Cells(resRow.Grid.Columns("CostOUT_Res").Index).ForeColor = TaskGrid.ForeColor
                            Else
                                resRow.Cells(resRow.Grid.Columns("CostRateTableOUT").Index).ForeColor = Color.DimGray
                                resRow.Cells(resRow.Grid.Columns("ItemCostOUT_Res").Index).ForeColor = Color.DimGray
                                resRow.Cells(resRow.Grid.Columns("CostOUT_Res").Index).ForeColor = Color.DimGray
                            End If

                            'VA
                            If asgmnt_.Cost3.Equals(0.0) AndAlso asgmnt_.Number20.Equals(0) Then
                                ' When both Cost3 and Number20 are zero, both VA cells are emptied
                                ' without any change highlight. Only their background follows the
                                ' task's Flag15.
                                resRow.SetCellValue(resRow.Grid.Columns("VA_Res"), String.Empty)
                                resRow.SetCellValue(resRow.Grid.Columns("VAvalue_Res"), String.Empty)

                                If asgmnt_.Task.Flag15 Then
                                    resRow.Cells(resRow.Grid.Columns("VA_Res").Index).BackColor = TaskGrid.BackColor
                                    resRow.Cells(resRow.Grid.Columns("VAvalue_Res").Index).BackColor = TaskGrid.BackColor
                                Else
                                    resRow.Cells(resRow.Grid.Columns("VA_Res").Index).BackColor = Color.WhiteSmoke
                                    resRow.Cells(resRow.Grid.Columns("VAvalue_Res").Index).BackColor = Color.WhiteSmoke
                                End If

                            Else
                                ' VA is 1 − Cost2/Cost3, rounded to 4 places and shown as a
                                ' percent with 2 decimals. For example, Cost2 = 90 and Cost3 = 120
                                ' give 0.25, shown as "25.00%". A zero Cost3 gives empty text and
                                ' avoids the division.
                                Dim vaText As String = If(asgmnt_.Cost3 = 0, String.Empty, FormatPercent(Math.Round(1 - asgmnt_.Cost2 / asgmnt_.Cost3, 4), 2))
                                If Not resRow.GetCellValue(resRow.Grid.Columns("VA_Res")) = vaText Then
                                    resRow.Cells(resRow.Grid.Columns("VA_Res").Index).BackColor = Color.LavenderBlush
                                Else
                                    If asgmnt_.Task.Flag15 Then
                                        resRow.Cells(resRow.Grid.Columns("VA_Res").Index).BackColor = TaskGrid.BackColor
                                    Else
                                        resRow.Cells(resRow.Grid.Columns("VA_Res").Index).BackColor = Color.WhiteSmoke
                                    End If
                                End If

                                ' The write comes after the comparison above, so the highlight
                                ' reflects the previous content of the VA cell.
                                resRow.SetCellValue(resRow.Grid.Columns("VA_Res"), vaText)

                                ' The VA value is Number20 × (Cost3 − Cost2) in currency format.
                                ' With Number20 = 10 and the costs above, it is 10 × 30 = 300.
                                If Not resRow.GetCellValue(resRow.Grid.Columns("VAvalue_Res")) = Format(asgmnt_.Number20 * (asgmnt_.Cost3 - asgmnt_.Cost2), PPInterop.FormatCurrency()) Then
                                    resRow.Cells(resRow.Grid.Columns("VAvalue_Res").Index).BackColor = Color.LavenderBlush
                                Else
                                    If asgmnt_.Task.Flag15 Then
                                        resRow.Cells(resRow.Grid.Columns("VAvalue_Res").Index).BackColor = TaskGrid.BackColor
                                    Else
                                        resRow.Cells(resRow.Grid.Columns("VAvalue_Res").Index).BackColor = Color.WhiteSmoke
                                    End If
                                End If

                                resRow.SetCellValue(resRow.Grid.Columns("VAvalue_Res"), Format(asgmnt_.Number20 * (asgmnt_.Cost3 - asgmnt_.Cost2), PPInterop.FormatCurrency()))
                            End If

                            If asgmnt_.Task.Flag15 Then
                                resRow.Cells(resRow.Grid.Columns("VA_Res").Index).ForeColor = TaskGrid.ForeColor
                                resRow.Cells(resRow.Grid.Columns("VAvalue_Res").Index).ForeColor = TaskGrid.ForeColor
                                ' Both branches leave the row loop, so only the first nested row
                                ' whose AssgID_Nested matches is refreshed. The VA foreground is
                                ' reset when the task's Flag15 is set; otherwise it turns
                                ' DimGray like the other OUT cells.
                                Exit For
                            Else
                                resRow.Cells(resRow.Grid.Columns("VA_Res").Index).ForeColor = Color.DimGray
                                resRow.Cells(resRow.Grid.Columns("VAvalue_Res").Index).ForeColor = Color.DimGray
                            End If
                            Exit For

                        End If
                    Next
                End If
            Next
        End If
    End Sub


#End Region

#End Region

End Class
