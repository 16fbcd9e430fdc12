' Builds a nested grid of MS Project assignments: one function creates the nested row and its
' columns, and the other fills one row per assignment. GreateNewNestedRow gives each column a
' DataPropertyName. AddNestedRow looks columns up by those same names, so it needs a row created
' by GreateNewNestedRow. AddNestedRow reads quantities, dates and cost fields from the assignment
' and derives a per-day rate, scaled IN and OUT totals, and a VA percentage and amount. It also
' writes several clamped or derived values back into the assignment's custom fields, and it keeps
' the shared DALREBEX_Handlers.AsgBeforeChangeEventAllow flag off while it does so.
Imports WinFrame.WinGrid
Imports MSP = Microsoft.Office.Interop.MSProject
Partial Public Class DALREBEX_Grid_SMR_LoadRefresh


    Friend Shared Sub AddNestedRow(ByVal NGridRow As NestedGridRow, ByVal Assg_ As MSP.Assignment)
        ' MAC records whether the flag was on. The method turns it off here and back on at the end
        ' only in that case, so a caller that already switched it off finds it still off
        ' afterwards.
        Dim MAC As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If MAC Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Dim pj As MSP.Project = Assg_.Task.Parent
        Dim НратаПроизводительности As Double
        Dim AsgRow As GridRow = NGridRow.NestedGrid.NewRow()
        ' Measure starts as the material label and becomes WorkUnits for work resources. It is
        ' used only as the per-unit suffix of the two item-cost cells.
        Dim Measure As String = Assg_.Resource.MaterialLabel
        If Assg_.ResourceType = MSP.PjResourceTypes.pjResourceTypeWork Then
            Measure = DALREBEX_Main.WorkUnits
        End If

        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("TaskID_Nested"), Assg_.TaskUniqueID)
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("AssgID_Nested"), Assg_.Index)
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Resource_Nested"), Assg_.ResourceName)
        Dim DD As Long
        ' DateDifference gives the working minutes between Start and Finish on the task's
        ' calendar. DD is zero when they coincide, which is why every division by DD below is
        ' guarded.
        DD = pj.Application.DateDifference(Assg_.Start, Assg_.Finish, Assg_.Task.CalendarObject)

        Dim Ac As Double
        If Assg_.ResourceType = MSP.PjResourceTypes.pjResourceTypeWork Then

            ' FValue gets a formatted string of Work over WorkScaler, rounded to 4 decimals.
            ' FactFValue gets the rounded number itself, unformatted.
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("FValue_Nested"), Format(Math.Round(Assg_.Work / DALREBEX_Main.WorkScaler, 4), "#,###,##0.0###"))
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("FactFValue_Nested"), Math.Round(Assg_.ActualWork / DALREBEX_Main.WorkScaler, 4))
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Measure_Nested"), DALREBEX_Main.WorkUnits)

            ' Converts DD to working days by dividing by 60 times HoursPerDay, then divides the
            ' scaled work by it. For example, with HoursPerDay 8, WorkScaler 60, Work 960 and DD
            ' 960: 60*8*960/(60*960) = 8 units per day, since 960 minutes is 2 days and 960/60 =
            ' 16 units.
            If DD <> 0 Then
                НратаПроизводительности = Math.Round(60 * DALREBEX_Main.CurPj.HoursPerDay * Assg_.Work / (DALREBEX_Main.WorkScaler * DD), 4)
            Else
                НратаПроизводительности = 0
            End If

            ' Text23 is copied unchanged. It is written again near the end for every resource
            ' type.
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Consumption_Nested"), Assg_.Text23)
            ' Shows the rate with its unit and the d constant, e.g. a rate of 8 formats as "8.0",
            ' followed by WorkUnits and d.
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Performance_Nested"), String.Format("{0} {1}/{2}", Format(НратаПроизводительности, "#,###,##0.0###"), DALREBEX_Main.WorkUnits, DALREBEX_Constants.d))
            If Not String.IsNullOrEmpty(Assg_.Text22) Then AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("TaskPerformance_Nested"), Assg_.Text22)
            If DD <> 0 Then
                ' Number19 is Work over DD, both in minutes, without WorkScaler, and it is stored
                ' back on the assignment. For example, Work 1920 over DD 960 gives 2, shown as
                ' 2.00 in Units.
                Assg_.Number19 = Assg_.Work / DD
            Else
                Assg_.Number19 = 0
            End If

            ' A zero ratio is written as Nothing, which the nested grid shows as an empty cell
            ' through its NullRepresentation.
            If Not Assg_.Number19.Equals(0) Then
                AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Units_Nested"), Math.Round(Assg_.Number19, 2))
            Else
                AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Units_Nested"), Nothing)

            End If

        ElseIf Assg_.ResourceType = MSP.PjResourceTypes.pjResourceTypeMaterial Then
            ' The material branch never sets Units_Nested, so that cell stays empty for material
            ' assignments. Consumption is filled later, after the branch.
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Measure_Nested"), Assg_.Resource.MaterialLabel)
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("FValue_Nested"), Format(Math.Round(Assg_.Work / DALREBEX_Main.WorkScaler, 4), "#,###,##0.0###"))
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("FactFValue_Nested"), Math.Round(Assg_.ActualWork / DALREBEX_Main.WorkScaler, 4))

            ' Same rate formula as for work, but labelled with the material label instead of
            ' WorkUnits.
            If DD <> 0 Then
                НратаПроизводительности = Math.Round(60 * DALREBEX_Main.CurPj.HoursPerDay * Assg_.Work / (DALREBEX_Main.WorkScaler * DD), 4)
            Else
                НратаПроизводительности = 0
            End If

            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Performance_Nested"), String.Format("{0} {1}/{2}", Format(НратаПроизводительности, "#,###,##0.0###"), Assg_.Resource.MaterialLabel, DALREBEX_Constants.d))

        End If

        ' Runs for every resource type. For work resources it repeats the Text22 write made inside
        ' the work branch.
        If Not String.IsNullOrEmpty(Assg_.Text22) Then AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("TaskPerformance_Nested"), Assg_.Text22)

        ' Values outside 0 to 5 are reset to 0 and saved back before the cast to
        ' RateTablesApplied. For example, Number12 = 7 becomes 0 on the assignment.
        If Assg_.Number12 > 5 OrElse Assg_.Number12 < 0 Then Assg_.Number12 = 0
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("CostRateTableIN"), CType(Assg_.Number12, DALREBEX_Constants.RateTablesApplied))
        ' The item IN cost reads as price per unit, e.g. Cost2 formatted as currency followed by
        ' "/" and Measure.
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", Format(CDbl(Assg_.Cost2), PPInterop.FormatCurrency), Measure))
        ' Ac is the quantity that both the IN and OUT totals multiply by: Work over WorkScaler,
        ' for work and material resources alike. Ac must be set before the OUT total is computed.
        Ac = Assg_.Work / DALREBEX_Main.WorkScaler
        ' The IN total is Cost2 times Ac. For example, Cost2 150 and Ac 16 give 2400, formatted as
        ' currency.
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("CostIN_Res"), Format(CDbl(Assg_.Cost2) * Ac, PPInterop.FormatCurrency))
        ' The IN cells are greyed on WhiteSmoke when the task's Flag14 is off or the assignment's
        ' own Flag14 is on. Their values are still filled.
        If Not Assg_.Task.Flag14 OrElse Assg_.Flag14 Then
            AsgRow.Cells(NGridRow.NestedGrid.Columns("CostRateTableIN").Index).ForeColor = Color.DimGray
            AsgRow.Cells(NGridRow.NestedGrid.Columns("ItemCostIN_Res").Index).ForeColor = Color.DimGray
            AsgRow.Cells(NGridRow.NestedGrid.Columns("CostIN_Res").Index).ForeColor = Color.DimGray
            AsgRow.Cells(NGridRow.NestedGrid.Columns("CostRateTableIN").Index).BackColor = Color.WhiteSmoke
            AsgRow.Cells(NGridRow.NestedGrid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
            AsgRow.Cells(NGridRow.NestedGrid.Columns("CostIN_Res").Index).BackColor = Color.WhiteSmoke
        End If

        ' Same 0 to 5 clamp and write-back for the OUT table index held in Number13.
        If Assg_.Number13 > 5 OrElse Assg_.Number13 < 0 Then Assg_.Number13 = 0
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("CostRateTableOUT"), CType(Assg_.Number13, DALREBEX_Constants.RateTablesApplied))
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("ItemCostOUT_Res"), String.Format("{0}/{1}", Format(Assg_.Cost3, PPInterop.FormatCurrency), Measure))
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("CostOUT_Res"), Format(CDbl(Assg_.Cost3) * Ac, PPInterop.FormatCurrency))
        ' When the task's Flag15 is off, the OUT cells and both VA cells are greyed together.
        If Not Assg_.Task.Flag15 Then
            AsgRow.Cells(NGridRow.NestedGrid.Columns("CostRateTableOUT").Index).ForeColor = Color.DimGray
            AsgRow.Cells(NGridRow.NestedGrid.Columns("ItemCostOUT_Res").Index).ForeColor = Color.DimGray
            AsgRow.Cells(NGridRow.NestedGrid.Columns("CostOUT_Res").Index).ForeColor = Color.DimGray
            AsgRow.Cells(NGridRow.NestedGrid.Columns("VA_Res").Index).ForeColor = Color.DimGray
            AsgRow.Cells(NGridRow.NestedGrid.Columns("VAvalue_Res").Index).ForeColor = Color.DimGray
            AsgRow.Cells(NGridRow.NestedGrid.Columns("CostRateTableOUT").Index).BackColor = Color.WhiteSmoke
            AsgRow.Cells(NGridRow.NestedGrid.Columns("ItemCostOUT_Res").Index).BackColor = Color.WhiteSmoke
            AsgRow.Cells(NGridRow.NestedGrid.Columns("CostOUT_Res").Index).BackColor = Color.WhiteSmoke
            AsgRow.Cells(NGridRow.NestedGrid.Columns("VA_Res").Index).BackColor = Color.WhiteSmoke
            AsgRow.Cells(NGridRow.NestedGrid.Columns("VAvalue_Res").Index).BackColor = Color.WhiteSmoke
        End If
        ' The VA cells are filled when either Cost3 or Number20 is nonzero. If both are zero, both
        ' cells are set to empty strings.
        If Not CDbl(Assg_.Cost3).Equals(0) OrElse Not Assg_.Number20.Equals(0) Then
            ' VA is 1 minus Cost2 over Cost3, rounded to 4 places and shown as a percent with 2
            ' decimals. For example, Cost2 80 and Cost3 100 give 0.2, i.e. 20.00%. The cell is
            ' empty when Cost3 is zero, which avoids the division.
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("VA_Res"), If(CDbl(Assg_.Cost3).Equals(0), String.Empty, FormatPercent(Math.Round(1 - CDbl(Assg_.Cost2) / CDbl(Assg_.Cost3), 4), 2)))
            ' The VA amount is Number20 times the price gap. For example, Number20 10 with Cost3
            ' 100 and Cost2 80 gives 200.
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("VAvalue_Res"), Format(Assg_.Number20 * (CDbl(Assg_.Cost3) - CDbl(Assg_.Cost2)), PPInterop.FormatCurrency))
        Else
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("VA_Res"), String.Empty)
            AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("VAvalue_Res"), String.Empty)
        End If
        ' Number17 receives the per-day rate. It stays 0 for resource types other than work and
        ' material, because only those branches assign the rate.
        Assg_.Number17 = НратаПроизводительности
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Consumption_Nested"), Assg_.Text23)
        ' Start and Finish are stored as dates. The columns render them in short date format.
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Start_Nested"), Assg_.Start)
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Finish_Nested"), Assg_.Finish)
        AsgRow.SetCellValue(NGridRow.NestedGrid.Columns("Prorated"), Assg_.Flag16)
        ' The row is added to the nested grid only after every cell and colour has been set.
        NGridRow.NestedGrid.Rows.Add(AsgRow)

        ' Turns the handler flag back on only if it was on when the method started.
        If MAC Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True


    End Sub

    ''' <summary>
    ''' Returns an editable nested row with all its columns defined and no data rows. AddNestedRow
    ''' depends on these DataPropertyName keys to find its cells.
    ''' </summary>
    Friend Shared Function GreateNewNestedRow() As NestedGridRow
        Dim NR As New NestedGridRow With {.AllowEditing = True}

        ' The resource name is shown but cannot be edited.
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = DALREBEX_Constants.Resources, .DataPropertyName = "Resource_Nested", .Width = 210, .CellHorizontalAlignment = StringAlignment.Near, .AllowEditing = False, .HeaderHorizontalAlignment = StringAlignment.Center})
        ' FValue stays editable and sizes to its widest cell, but no narrower than 35.
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.FV, .DataPropertyName = "FValue_Nested", .MinimumWidth = 35, .Width = 40, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center})
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.ML, .DataPropertyName = "Measure_Nested", .MinimumWidth = 40, .Width = 40, .AllowEditing = False, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center})

        ' The actual value is read-only, unlike the planned value before it.
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.ActFV, .DataPropertyName = "FactFValue_Nested", .MinimumWidth = 50, .AllowEditing = False, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center})
        ' Consumption and TaskPerformance are editable text columns, filled from Text23 and
        ' Text22.
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.Consumption, .DataPropertyName = "Consumption_Nested", .MinimumWidth = 50, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center, .ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_Consumption_Nested})
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.Performance, .DataPropertyName = "TaskPerformance_Nested", .MinimumWidth = 50, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center, .ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_TaskPerformance_Nested})
        ' The computed productivity text is read-only.
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.Productivity, .DataPropertyName = "Performance_Nested", .MinimumWidth = 50, .AllowEditing = False, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center})

        ' A double column with N2 formatting, matching the 2-decimal rounding AddNestedRow applies
        ' to Number19.
        NR.NestedGrid.Columns.Add(New Specialized.GridDoubleColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.Unit_sh, .DataPropertyName = "Units_Nested", .MinimumWidth = 20, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .AutoSizeIncludeHeader = True, .ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_Units_Nested, .CellHorizontalAlignment = StringAlignment.Center, .DataFormatString = "{0:N2}", .HeaderHorizontalAlignment = StringAlignment.Center})

        ' Start and Finish use date editors but have AllowEditing off.
        NR.NestedGrid.Columns.Add(New Specialized.GridDateTimeColumn With {.HeaderText = DALREBEX_Constants.Start, .DataPropertyName = "Start_Nested", .MinimumWidth = 70, .EditorType = GetType(GridDateTimeEditor), .DataFormatString = "{0:d}", .AutoSizeIncludeHeader = True, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .AllowEditing = False, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center})
        NR.NestedGrid.Columns.Add(New Specialized.GridDateTimeColumn With {.HeaderText = DALREBEX_Constants.Finish, .DataFormatString = "{0:d}", .DataPropertyName = "Finish_Nested", .MinimumWidth = 70, .EditorType = GetType(GridDateTimeEditor), .AutoSizeIncludeHeader = True, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .AllowEditing = False, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center})
        ' An editable checkbox column, filled from the assignment's Flag16.
        NR.NestedGrid.Columns.Add(New Specialized.GridCheckBoxColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.Prorated & "?", .DataPropertyName = "Prorated", .MinimumWidth = 30, .Width = 35, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .AllowEditing = True, .CellHorizontalAlignment = StringAlignment.Center, .HeaderHorizontalAlignment = StringAlignment.Center, .ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_Prorated})
        ' The IN and OUT rate-table columns are typed by RateTablesApplied and use a combo-box
        ' editor, so they hold the enum values that AddNestedRow casts from Number12 and Number13.
        NR.NestedGrid.Columns.Add(New Specialized.GridColumn(Of DALREBEX_Constants.RateTablesApplied) With {.HeaderText = "IN", .DataPropertyName = "CostRateTableIN", .MinimumWidth = 30, .AllowEditing = True, .EditorType = GetType(GridComboBoxEditor), .ForeColorSource = CellForeColorSource.Style, .CellHorizontalAlignment = StringAlignment.Center, .Width = 30, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .HeaderHorizontalAlignment = StringAlignment.Center, .ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_CostRateTableIN})
        ' ForeColorSource Style is set on exactly the eight columns whose cells AddNestedRow may
        ' grey.
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.ItemCostIN, .DataPropertyName = "ItemCostIN_Res", .MinimumWidth = 70, .AllowEditing = True, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .ForeColorSource = CellForeColorSource.Style, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center})
        NR.NestedGrid.Columns.Add(New Specialized.GridColumn(Of DALREBEX_Constants.RateTablesApplied) With {.HeaderText = "OUT", .DataPropertyName = "CostRateTableOUT", .MinimumWidth = 30, .AllowEditing = True, .EditorType = GetType(GridComboBoxEditor), .ForeColorSource = CellForeColorSource.Style, .CellHorizontalAlignment = StringAlignment.Center, .Width = 30, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .HeaderHorizontalAlignment = StringAlignment.Center, .ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_CostRateTableOUT})
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.ItemCostOUT, .DataPropertyName = "ItemCostOUT_Res", .MinimumWidth = 70, .AllowEditing = True, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.None, .CellHorizontalAlignment = StringAlignment.Far, .ForeColorSource = CellForeColorSource.Style, .HeaderHorizontalAlignment = StringAlignment.Center})
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.CostIN, .DataPropertyName = "CostIN_Res", .MinimumWidth = 70, .AllowEditing = True, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .ForeColorSource = CellForeColorSource.Style, .CellHorizontalAlignment = StringAlignment.Far, .HeaderHorizontalAlignment = StringAlignment.Center})
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.CostOUT, .DataPropertyName = "CostOUT_Res", .MinimumWidth = 70, .AllowEditing = True, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .CellHorizontalAlignment = StringAlignment.Far, .ForeColorSource = CellForeColorSource.Style, .HeaderHorizontalAlignment = StringAlignment.Center})
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = "VA", .DataPropertyName = "VA_Res", .MinimumWidth = 70, .AllowEditing = True, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .AutoSizeIncludeHeader = True, .CellHorizontalAlignment = StringAlignment.Center, .ForeColorSource = CellForeColorSource.Style, .HeaderHorizontalAlignment = StringAlignment.Center})

        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.VAvalue_sh, .DataPropertyName = "VAvalue_Res", .MinimumWidth = 70, .AllowEditing = True, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells, .AutoSizeIncludeHeader = True, .CellHorizontalAlignment = StringAlignment.Center, .ForeColorSource = CellForeColorSource.Style, .HeaderHorizontalAlignment = StringAlignment.Center})

        ' The hidden columns hold the task unique ID and assignment index written by AddNestedRow,
        ' keeping them in the row without showing them.
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = "TaskID", .DataPropertyName = "TaskID_Nested", .AllowEditing = False, .Visible = False})
        NR.NestedGrid.Columns.Add(New GridColumn() With {.HeaderText = "AssgID", .DataPropertyName = "AssgID_Nested", .AllowEditing = False, .Visible = False})

        NR.NestedGrid.AllowRowResize = True


        ' Editing applies to the whole row rather than to single cells.
        NR.NestedGrid.RowEditMode = RowEditMode.FullRowEdit
        NR.NestedGrid.AllowGroupCollapse = True

        NR.NestedGrid.ShowTreeButtons = True
        NR.NestedGrid.ColumnClickBehavior = ColumnClickBehavior.Sort
        NR.NestedGrid.GridLines = GridLinesDisplayType.Horizontal
        NR.NestedGrid.ShowRootLines = False
        ' An empty NullRepresentation makes Nothing values, such as a zero Units, appear blank.
        NR.NestedGrid.NullRepresentation = ""
        NR.NestedGrid.ParentRowDoubleClick = ParentRowDoubleClickBehavior.ToggleExpander
        NR.NestedGrid.RowHighlightType = RowHighlightType.FullRowBack
        NR.NestedGrid.ShowRowHeaders = False
        ' Clicking selects whole rows, and the row background highlights the selection.
        NR.NestedGrid.SelectionGranularity = SelectionGranularity.Row
        Return NR
    End Function

End Class
