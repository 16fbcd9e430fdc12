' Builds and fills the expandable child grid that lists Microsoft Project resource assignments
' inside the roll-up form. GreateNewNestedRow creates an empty NestedGridRow whose nested grid
' holds the full column set. AddNestedRow then appends one child row per assignment, finding
' columns by the same name strings. Besides filling cells, AddNestedRow writes derived values back
' into the assignment's custom fields, so it turns off the shared assignment before-change flag
' while it runs. SetRowGrayed repaints a whole row in the same muted colours that AddNestedRow
' gives to single cost cells.
Imports Microsoft.Office.Interop
Imports WinFrame
Imports WinFrame.WinGrid
Imports WinFrame.WinGrid.Specialized
Imports VB = Microsoft.VisualBasic
Imports ConstructionProject.DALREBEX_Constants

Partial Friend Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

#Region "Nested"

    ''' <summary>
    ''' Appends one child row to NGridRow's nested grid, filled from Assg_. Quantities, productivity
    ''' and costs are branched on resource type: work figures are divided by WorkScaler and labelled
    ''' with WorkUnits, while material figures are shown raw with the resource's MaterialLabel. Any
    ''' other resource type gets neither branch, so its quantity, productivity and unit cells stay
    ''' unset. The method also writes Number19, Number17 and, when out of range, Number12 and
    ''' Number13 back into the assignment.
    ''' </summary>
    Friend Shared Sub AddNestedRow(ByVal NGridRow As NestedGridRow, ByVal Assg_ As MSProject.Assignment)

        ' The previous value of the shared flag is saved so that it is switched back on at the end
        ' only if it was on on entry. A caller that had already turned it off keeps it off.
        Dim OldVal As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If OldVal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Dim Pr As MSProject.Project = Assg_.Task.Parent

        Dim Productivity As Double
        Dim WorkDays As Long


        ' The row is only created here. It is not part of the nested grid until Rows.Add at the
        ' end, after every cell has been set.
        Dim NGridRow_ As GridRow = NGridRow.NestedGrid.NewRow()
        Dim MeasureTitle As String = Assg_.Resource.MaterialLabel
        ' MeasureTitle is the unit shown after the per-unit prices further down. Work resources
        ' use WorkUnits in place of a material label.
        If Assg_.ResourceType = MSProject.PjResourceTypes.pjResourceTypeWork Then MeasureTitle = WorkUnits

        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("TaskID_Nested"), Assg_.TaskUniqueID)
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("AssgID_Nested"), Assg_.Index)
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Resource_Nested"), Assg_.ResourceName)

        ' Microsoft Project's DateDifference returns the working time between Start and Finish in
        ' minutes, measured on the task calendar. Every productivity and Number19 figure below
        ' divides by this value, so each division is guarded against zero.
        WorkDays = Pr.Application.DateDifference(Assg_.Start, Assg_.Finish, Assg_.Task.CalendarObject)

        If Assg_.ResourceType = MSProject.PjResourceTypes.pjResourceTypeWork Then

            ' The planned quantity is stored as formatted text, while the actual quantity on the
            ' next line is kept as a rounded number. The pattern keeps at least one decimal and at
            ' most four: 20 shows as 20.0 and 1234.56789 as 1,234.5679.
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("FValue_Nested"), VB.Format(System.Math.Round(Assg_.Work / WorkScaler, 4), "#,###,##0.0###"))
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("FactFValue_Nested"), System.Math.Round(Assg_.ActualWork / WorkScaler, 4))
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Measure_Nested"), WorkUnits)

            If WorkDays <> 0 Then
                ' 60 × HoursPerDay is the minutes in one working day, so this scales work per
                ' working minute up to work per day. WorkScaler is also applied to the work before
                ' the division.
                Productivity = System.Math.Round(60 * CurPj.HoursPerDay * Assg_.Work / (WorkScaler * WorkDays), 4)
            Else
                Productivity = 0
            End If


            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Consumption_Nested"), Assg_.Text23)
            ' Produces text such as "20.0 <WorkUnits>/<d>": the formatted productivity followed by
            ' the unit per day-label.
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Performance_Nested"), String.Format("{0} {1}/{2}", VB.Format(Productivity, "#,###,##0.0###"), WorkUnits, d))


            If Not String.IsNullOrEmpty(Assg_.Text22) Then NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("TaskPerformance_Nested"), Assg_.Text22)


            If WorkDays <> 0 Then
                ' Number19 is the assignment's unscaled work divided by the span in minutes, and
                ' it is stored on the assignment itself. A zero span stores 0.
                Assg_.Number19 = Assg_.Work / WorkDays
            Else
                Assg_.Number19 = 0
            End If

            If Not Assg_.Number19.Equals(0) Then
                NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Units_Nested"), System.Math.Round(Assg_.Number19, 2))
            Else
                ' A zero value leaves the Units cell empty, which the nested grid shows as a blank
                ' because its NullRepresentation is "".
                NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Units_Nested"), Nothing)
            End If

        ElseIf Assg_.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then

            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Measure_Nested"), Assg_.Resource.MaterialLabel)
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("FValue_Nested"), VB.Format(System.Math.Round(Assg_.Work, 4), "#,###,##0.0###"))
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("FactFValue_Nested"), System.Math.Round(Assg_.ActualWork, 4))


            If WorkDays <> 0 Then
                ' Same per-day rate as the work branch but without WorkScaler. Example: Work 100,
                ' span 2400 minutes and HoursPerDay 8 give 8 × 60 × 100 / 2400 = 20 per day.
                Productivity = System.Math.Round(CurPj.HoursPerDay * 60 * Assg_.Work / WorkDays, 4)
            Else
                Productivity = 0
            End If

            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Performance_Nested"), String.Format("{0} {1}/{2}", VB.Format(Productivity, "#,###,##0.0###"), Assg_.Resource.MaterialLabel, d))

        End If

        ' Set for both resource types. For work resources this repeats the assignment from inside
        ' the work branch with the same value.
        If Not String.IsNullOrEmpty(Assg_.Text22) Then NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("TaskPerformance_Nested"), Assg_.Text22)

        ' Only 0 to 5 are accepted as the IN rate-table choice. Anything outside, such as 7 or −1,
        ' is reset to 0 on the assignment before it is cast to RateTablesApplied for the combo-box
        ' column.
        If Assg_.Number12 > 5 OrElse Assg_.Number12 < 0 Then Assg_.Number12 = 0
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("CostRateTableIN"), CType(Assg_.Number12, RateTablesApplied))
        ' Unit price shown as "<currency-formatted Cost2>/<MeasureTitle>", for example a price per
        ' unit of material.
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("ItemCostIN_Res"), String.Format("{0}/{1}", VB.Format(Assg_.Cost2, PPInterop.FormatCurrency()), MeasureTitle))

        ' CurCost is the quantity used to turn unit prices into totals: work is scaled by
        ' WorkScaler, and material work is used as is. Example: a material with Work 50 and Cost2
        ' 12 gives CostIN 600.
        Dim CurCost As Double = Assg_.Work
        If Assg_.ResourceType = MSProject.PjResourceTypes.pjResourceTypeWork Then
            CurCost /= WorkScaler
        End If

        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("CostIN_Res"), VB.Format(Assg_.Cost2 * CurCost, PPInterop.FormatCurrency()))


        ' The IN cost cells are muted when the task's Flag14 is off or the assignment's own Flag14
        ' is on. These cells stay editable; only their colours change.
        If Not Assg_.Task.Flag14 OrElse Assg_.Flag14 Then
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("CostRateTableIN").Index).ForeColor = Color.DimGray
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("ItemCostIN_Res").Index).ForeColor = Color.DimGray
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("CostIN_Res").Index).ForeColor = Color.DimGray

            NGridRow_.Cells(NGridRow.NestedGrid.Columns("CostRateTableIN").Index).BackColor = Color.WhiteSmoke
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("ItemCostIN_Res").Index).BackColor = Color.WhiteSmoke
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("CostIN_Res").Index).BackColor = Color.WhiteSmoke
        End If

        ' Same 0 to 5 clamp as Number12, applied to the OUT rate-table choice.
        If Assg_.Number13 > 5 OrElse Assg_.Number13 < 0 Then Assg_.Number13 = 0
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("CostRateTableOUT"), CType(Assg_.Number13, RateTablesApplied))
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("ItemCostOUT_Res"), String.Format("{0}/{1}", VB.Format(Assg_.Cost3, PPInterop.FormatCurrency()), MeasureTitle))
        ' The OUT total uses the same CurCost quantity as the IN total, so both columns are in the
        ' same units.
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("CostOUT_Res"), VB.Format(Assg_.Cost3 * CurCost, PPInterop.FormatCurrency()))


        ' When the task's Flag15 is off, the OUT cost cells and both VA cells are muted together.
        ' This check is separate from the Flag14 rule for the IN side, so either side can be muted
        ' alone.
        If Not Assg_.Task.Flag15 Then
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("CostRateTableOUT").Index).ForeColor = Color.DimGray
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("ItemCostOUT_Res").Index).ForeColor = Color.DimGray
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("CostOUT_Res").Index).ForeColor = Color.DimGray
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("VA_Res").Index).ForeColor = Color.DimGray
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("VAvalue_Res").Index).ForeColor = Color.DimGray

            NGridRow_.Cells(NGridRow.NestedGrid.Columns("CostRateTableOUT").Index).BackColor = Color.WhiteSmoke
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("ItemCostOUT_Res").Index).BackColor = Color.WhiteSmoke
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("CostOUT_Res").Index).BackColor = Color.WhiteSmoke
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("VA_Res").Index).BackColor = Color.WhiteSmoke
            NGridRow_.Cells(NGridRow.NestedGrid.Columns("VAvalue_Res").Index).BackColor = Color.WhiteSmoke

        End If

        ' The margin fields stay blank when both Cost3 and Number20 are zero, and VA stays blank
        ' whenever Cost3 is zero. VA is 1 −
        ' Cost2/Cost3. Example: Cost2 = 80 and Cost3 = 100 give 20.00%. VAvalue is Number20 ×
        ' (Cost3 − Cost2), so Number20 = 10 gives 200.
        If Not Assg_.Cost3.Equals(0#) OrElse Not Assg_.Number20.Equals(0#) Then
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("VA_Res"), If(Assg_.Cost3.Equals(0#), String.Empty, FormatPercent(System.Math.Round(1 - Assg_.Cost2 / Assg_.Cost3, 4), 2)))
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("VAvalue_Res"), VB.Format(Assg_.Number20 * (Assg_.Cost3 - Assg_.Cost2), PPInterop.FormatCurrency()))

        Else
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("VA_Res"), String.Empty)
            NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("VAvalue_Res"), String.Empty)
        End If

        ' Number17 receives the productivity for both resource types. It stays 0 when the span is
        ' zero or the resource is neither work nor material.
        Assg_.Number17 = Productivity

        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Consumption_Nested"), Assg_.Text23)

        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Start_Nested"), Assg_.Start)
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Finish_Nested"), Assg_.Finish)
        ' Flag16 drives the Prorated check box, the only boolean column in the nested grid.
        NGridRow_.SetCellValue(NGridRow.NestedGrid.Columns("Prorated"), Assg_.Flag16)


        ' Adding the row last means the grid only ever sees a fully filled row. The event flag is
        ' restored only after that.
        NGridRow.NestedGrid.Rows.Add(NGridRow_)
        If OldVal Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

    End Sub


    ''' <summary>
    ''' Each column's DataPropertyName is the key that AddNestedRow uses to find it, so a renamed
    ''' key must be changed in both methods. The columns are added in display order, and the last
    ''' two are hidden.
    ''' </summary>
    Friend Shared Function GreateNewNestedRow() As NestedGridRow         ' Создание строки Nested-ресурсов       ((+))

        Dim NGridRow As NestedGridRow = New NestedGridRow()
        NGridRow.AllowEditing = True

        Dim Column As GridColumn = New GridColumn()
        Column.HeaderText = DALREBEX_Constants.Resources
        Column.DataPropertyName = "Resource_Nested"
        Column.Width = 210
        Column.CellHorizontalAlignment = StringAlignment.Near
        Column.AllowEditing = False
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.FV
        Column.DataPropertyName = "FValue_Nested"
        Column.MinimumWidth = 35
        Column.Width = 40
        ' DisplayedCells lets the planned-quantity column grow from its 40-pixel start to fit the
        ' widest visible value.
        Column.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.ML
        Column.DataPropertyName = "Measure_Nested"
        Column.MinimumWidth = 40
        Column.Width = 40
        Column.AllowEditing = False
        Column.AutoSize = ColumnAutoSizeMode.None
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)


        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.ActFV
        Column.DataPropertyName = "FactFValue_Nested"
        Column.MinimumWidth = 50
        Column.AllowEditing = False
        Column.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.Consumption
        Column.DataPropertyName = "Consumption_Nested"
        Column.MinimumWidth = 50
        Column.AutoSize = ColumnAutoSizeMode.None
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        Column.ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_Consumption_Nested
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.Performance
        ' The Performance header belongs to the TaskPerformance_Nested key, which receives Text22.
        ' The Productivity header on the next column shows the computed Performance_Nested text.
        Column.DataPropertyName = "TaskPerformance_Nested"
        Column.MinimumWidth = 50
        Column.AutoSize = ColumnAutoSizeMode.None
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        Column.ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_TaskPerformance_Nested
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.Productivity
        Column.DataPropertyName = "Performance_Nested"
        Column.MinimumWidth = 50
        Column.AllowEditing = False
        Column.AutoSize = ColumnAutoSizeMode.None
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        ' A double-typed column with format N2, so Units shows Number19 rounded to two decimals
        ' and stays editable.
        Dim Column1 As TypedGridColumn = New Specialized.GridDoubleColumn()
        Column1.HeaderText = My.Resources.DALREBEXLoc_strings.Unit_sh
        Column1.DataPropertyName = "Units_Nested"
        Column1.DataFormatString = "{0:N2}"
        Column1.MinimumWidth = 20
        Column1.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column1.AutoSizeIncludeHeader = True
        Column1.CellHorizontalAlignment = StringAlignment.Center
        Column1.HeaderHorizontalAlignment = StringAlignment.Center
        Column1.ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_Units_Nested
        NGridRow.NestedGrid.Columns.Add(Column1)


        Column1 = New GridDateTimeColumn()
        Column1.HeaderText = DALREBEX_Constants.Start
        Column1.DataPropertyName = "Start_Nested"
        Column1.DataFormatString = "{0:d}"
        Column1.AllowEditing = False
        Column1.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Column1.HeaderHorizontalAlignment = StringAlignment.Center
        Column1.MinimumWidth = 70
        Column1.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column1.AutoSizeIncludeHeader = True
        Column1.CellHorizontalAlignment = StringAlignment.Far
        NGridRow.NestedGrid.Columns.Add(Column1)


        Column1 = New GridDateTimeColumn()
        Column1.HeaderText = DALREBEX_Constants.Finish
        Column1.DataPropertyName = "Finish_Nested"
        Column1.DataFormatString = "{0:d}"
        Column1.AllowEditing = False
        Column1.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Column1.HeaderHorizontalAlignment = StringAlignment.Center
        Column1.MinimumWidth = 70
        Column1.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column1.AutoSizeIncludeHeader = True
        Column1.CellHorizontalAlignment = StringAlignment.Far
        NGridRow.NestedGrid.Columns.Add(Column1)

        Dim Column2 As GridCheckBoxColumn = New GridCheckBoxColumn()
        Column2.HeaderText = My.Resources.DALREBEXLoc_strings.Prorated & "?"
        Column2.DataPropertyName = "Prorated"
        Column2.AllowEditing = True
        Column2.HeaderHorizontalAlignment = StringAlignment.Center
        Column2.ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_Prorated
        Column2.MinimumWidth = 30
        Column2.Width = 35
        Column2.AutoSize = ColumnAutoSizeMode.None
        Column2.CellHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column2)


        ' A column typed on RateTablesApplied and edited with a combo box. It holds the IN value
        ' that AddNestedRow clamps to 0 to 5 before casting.
        Dim Column3 As GridColumn(Of RateTablesApplied) = New GridColumn(Of RateTablesApplied)()
        Column3.HeaderText = "IN"
        Column3.DataPropertyName = "CostRateTableIN"
        Column3.AllowEditing = True
        Column3.EditorType = GetType(WinFrame.WinGrid.GridComboBoxEditor)
        ' CellStyle as the fore-colour source matches the per-cell ForeColor that AddNestedRow
        ' sets to DimGray on muted cost cells.
        Column3.ForeColorSource = CellForeColorSource.CellStyle
        Column3.HeaderHorizontalAlignment = StringAlignment.Center
        Column3.ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_CostRateTableIN
        Column3.MinimumWidth = 30
        Column3.Width = 30
        Column3.AutoSize = ColumnAutoSizeMode.None
        Column3.CellHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column3)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.ItemCostIN
        Column.DataPropertyName = "ItemCostIN_Res"
        Column.MinimumWidth = 70
        Column.AllowEditing = True
        Column.AutoSize = ColumnAutoSizeMode.None
        Column.ForeColorSource = CellForeColorSource.CellStyle
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column3 = New GridColumn(Of RateTablesApplied)()
        Column3.HeaderText = "OUT"
        Column3.DataPropertyName = "CostRateTableOUT"
        Column3.AllowEditing = True
        Column3.EditorType = GetType(WinFrame.WinGrid.GridComboBoxEditor)
        Column3.ForeColorSource = CellForeColorSource.CellStyle
        Column3.HeaderHorizontalAlignment = StringAlignment.Center
        Column3.ToolTip = My.Resources.DALREBEXLoc_strings.t_SMR_CostRateTableOUT
        Column3.MinimumWidth = 30
        Column3.Width = 30
        Column3.AutoSize = ColumnAutoSizeMode.None
        Column3.CellHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column3)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.ItemCostOUT
        Column.DataPropertyName = "ItemCostOUT_Res"
        Column.MinimumWidth = 70
        Column.AllowEditing = True
        Column.AutoSize = ColumnAutoSizeMode.None
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.ForeColorSource = CellForeColorSource.CellStyle
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.CostIN
        Column.DataPropertyName = "CostIN_Res"
        Column.MinimumWidth = 70
        Column.AllowEditing = True
        Column.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column.ForeColorSource = CellForeColorSource.CellStyle
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.CostOUT
        Column.DataPropertyName = "CostOUT_Res"
        Column.MinimumWidth = 70
        Column.AllowEditing = True
        Column.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column.CellHorizontalAlignment = StringAlignment.Far
        Column.ForeColorSource = CellForeColorSource.CellStyle
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = "VA"
        Column.DataPropertyName = "VA_Res"
        Column.MinimumWidth = 70
        Column.AllowEditing = True
        Column.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column.AutoSizeIncludeHeader = True
        Column.CellHorizontalAlignment = StringAlignment.Center
        Column.ForeColorSource = CellForeColorSource.CellStyle
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        Column.HeaderText = My.Resources.DALREBEXLoc_strings.VAvalue_sh
        Column.DataPropertyName = "VAvalue_Res"
        Column.MinimumWidth = 70
        Column.AllowEditing = True
        Column.AutoSize = ColumnAutoSizeMode.DisplayedCells
        Column.AutoSizeIncludeHeader = True
        Column.CellHorizontalAlignment = StringAlignment.Center
        Column.ForeColorSource = CellForeColorSource.CellStyle
        Column.HeaderHorizontalAlignment = StringAlignment.Center
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        ' Holds the assignment's TaskUniqueID. It is hidden and read-only, so it travels with the
        ' row without being shown.
        Column.HeaderText = "TaskID"
        Column.DataPropertyName = "TaskID_Nested"
        Column.AllowEditing = False
        Column.Visible = False
        NGridRow.NestedGrid.Columns.Add(Column)

        Column = New GridColumn()
        ' Holds the assignment's Index within its task, kept hidden next to TaskID.
        Column.HeaderText = "AssgID"
        Column.DataPropertyName = "AssgID_Nested"
        Column.AllowEditing = False
        Column.Visible = False
        NGridRow.NestedGrid.Columns.Add(Column)

        NGridRow.NestedGrid.AllowRowResize = True

        NGridRow.NestedGrid.RowEditMode = RowEditMode.RowClick
        NGridRow.NestedGrid.AllowGroupCollapse = True
        NGridRow.NestedGrid.ShowTreeButtons = True
        NGridRow.NestedGrid.ColumnClickBehavior = ColumnClickBehavior.MouseClickAndMove
        NGridRow.NestedGrid.GridLines = GridLinesDisplayType.Both
        NGridRow.NestedGrid.ShowRootLines = False
        ' An empty NullRepresentation is what makes the Units cell blank when AddNestedRow stores
        ' Nothing for a zero Number19.
        NGridRow.NestedGrid.NullRepresentation = ""
        NGridRow.NestedGrid.ParentRowDoubleClick = ParentRowDoubleClickBehavior.Expand
        NGridRow.NestedGrid.RowHighlightType = RowHighlightType.Cell
        NGridRow.NestedGrid.ShowRowHeaders = False
        NGridRow.NestedGrid.SelectionGranularity = SelectionGranularity.Row


        Return NGridRow

    End Function


    ''' <summary>
    ''' Mutes every cell of a row but keeps marked cells visible. Backgrounds already LavenderBlush,
    ''' LightYellow or Pink are left as they are, and DarkRed text stays DarkRed. Each other cell
    ''' gets a WhiteSmoke background and DimGray text.
    ''' </summary>
    Private Shared Sub SetRowGrayed(ByVal Row As GridRow)

        For Each c As GridCell In Row.Cells
            If c.BackColor <> Color.LavenderBlush AndAlso c.BackColor <> Color.LightYellow AndAlso c.BackColor <> Color.Pink Then c.BackColor = Color.WhiteSmoke
            If c.ForeColor <> Color.DarkRed Then c.ForeColor = Color.DimGray
        Next

    End Sub


#End Region

End Class
