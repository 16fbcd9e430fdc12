' A dialog for picking extra resources to assign to one task. The constructor takes the task and
' its parent project. On load the grid is filled with every resource that passes the filters, and
' each row gets a nested, read-only list of that resource's current assignments with totals. The
' search box hides rows without changing any checkbox. The add button gathers the checked rows
' into ResListToAssign and closes the form; cancel leaves that list empty.
Imports Microsoft.Office.Interop.MSProject
Imports WinFrame.Misc
Imports StringTable = ConstructionProject.My.Resources.DALREBEXLoc_messages
Imports StringUA = ConstructionProject.My.Resources.DALREBEXLoc_strings

Public Class ResSelection

    ''' <summary>
    ''' Result of the dialog, filled only by the add button and cleared by cancel or by any failure
    ''' while collecting.
    ''' </summary>
    Public Property ResListToAssign As Generic.List(Of Resource)
    Private Property Pj As Project
    Private Property task_ As Task

    ''' <summary>
    ''' The project is taken from the task's parent, so every UniqueID lookup later runs against the
    ''' project that owns this task.
    ''' </summary>
    Public Sub New(ByVal tsk As Task)
        MyBase.New
        InitializeComponent
        Me.Pj = tsk.Parent
        Me.task_ = tsk
        ' Created here so the result list is empty, not Nothing, even if the form closes without
        ' either button.
        ResListToAssign = New Generic.List(Of Resource)
    End Sub

    ''' <summary>
    ''' The grid is filled before any sizing, so rows exist by the time the minimum size is applied.
    ''' </summary>
    Private Sub ResSelection_Load(sender As Object, e As EventArgs) Handles Me.Load
        TskListloadProcChoice

        'формирование окна
        Me.CenterToParent
        Me.AutoSize = False
        Me.AutoScaleMode = AutoScaleMode.Dpi

        SplitContainer1.AutoScaleMode = AutoScaleMode.Inherit
        SplitContainer2.AutoScaleMode = AutoScaleMode.Inherit
        SplitContainer3.AutoScaleMode = AutoScaleMode.Inherit

        ' The scale is the current DPI over 96, so it is 1.0 at 96 DPI and 1.5 at 144 DPI.
        Dim DPI_Multiplicator As Double = Me.CurrentAutoScaleDimensions.Width / 96
        ' Only Panel2MinSize and the height are scaled. With SplitterWidth 4 and Panel2MinSize 100
        ' at 1.5, the minimum size is 750+4+150+16 = 920 by 675.
        Me.MinimumSize = New System.Drawing.Size(750 + SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize * DPI_Multiplicator + 16, 450 * DPI_Multiplicator)
        Me.Width = Me.MinimumSize.Width

        HelpProvider_SMR_PROC.HelpNamespace = DALREBEX_Main.HelpPathStr
    End Sub
    Private Sub Button3_AddChossen_Click(sender As Object, e As EventArgs) Handles Button3_AddChossen.Click
        ' Rebuilt from scratch on each click, so rows unchecked since an earlier pass are not
        ' kept.
        ResListToAssign.Clear
        Try
            For Each TmpRw As WinFrame.WinGrid.GridRow In SGrid_ResList.Rows
                If CBool(TmpRw.GetCellValue(SGrid_ResList.Columns("Checked"))) Then
                    ' The hidden ResID column holds the resource UniqueID written by AddResRow, so
                    ' the lookup returns that same resource object.
                    ResListToAssign.Add(Pj.Resources.UniqueID(CInt(TmpRw.GetCellValue(SGrid_ResList.Columns("ResID")))))
                End If
            Next
        Catch ex As Exception
            ' Any failed row empties the whole list, so the result is either every checked
            ' resource or none.
            ResListToAssign.Clear
        End Try
        Me.Close()
    End Sub
    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button5_Cancel.Click
        ResListToAssign.Clear
        Me.Close()
    End Sub

    Private Sub TskListloadProcChoice()
        ' The handler flag is saved and switched off while the grid is built. It is switched back
        ' on after the Try block only if it was on before, so a flag that was already off stays
        ' off.
        Dim BeforeChangeEventAllow As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If BeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Try
            SGrid_ResList.Rows.Clear
            SGrid_ResList.AllowGroupCollapse = True
            SGrid_ResList.ShowTreeButtons = True
            SGrid_ResList.ShowTreeLines = True
            SGrid_ResList.AllowPaste = True

            SGrid_ResList.CausesValidation = True
            SGrid_ResList.ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.SelectColumn
            SGrid_ResList.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
            SGrid_ResList.KeyboardEditMode = WinFrame.WinGrid.KeyboardEditMode.Excel2010Style
            SGrid_ResList.MouseEditMode = WinFrame.WinGrid.MouseEditMode.SingleClick
            SGrid_ResList.NullRepresentation = ""
            SGrid_ResList.RowEditMode = WinFrame.WinGrid.RowEditMode.OnKey
            SGrid_ResList.RowHighlightType = WinFrame.WinGrid.RowHighlightType.HighlightFocusedRowAndCell
            SGrid_ResList.TabStop = True

            Me.Cursor = Cursors.WaitCursor

            'проверка на "ненужные" ресурсы
            Dim Flag17_Flag As Boolean = False
            Dim Flag17Num As Long
            ' The field-constant lookup is tried only for enterprise projects that are checked out
            ' or read-only. If the lookup throws, the code falls back to the plain Flag17 check
            ' below.
            If Pj.Type = PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse Pj.Type = PjProjectType.pjProjectTypeEnterpriseReadOnly Then
                Flag17_Flag = True
                Try
                    Flag17Num = DirectCast(Pj.Application, _MSProject).FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, PjFieldType.pjResource)
                Catch
                    Flag17_Flag = False
                End Try
            End If

            For Each Res As Microsoft.Office.Interop.MSProject.Resource In Pj.Resources
                ' Resources that are Nothing, budget resources, unnamed resources, and those for
                ' which ResourceBelongsToProject returns False are never listed.
                If Not Res Is Nothing AndAlso Not Res.Budget AndAlso Not String.IsNullOrEmpty(Res.Name) AndAlso DALREBEX_PjServer.ResourceBelongsToProject(Pj, Res) Then

                    'проверка пересечения ресурсов по принадлежности задачи
                    Dim flag As Boolean = False
                    ' A resource is skipped once any of the task's assignments already uses its
                    ' ID, so the dialog never offers a duplicate assignment.
                    For Each asg As Assignment In task_.Assignments
                        If asg.ResourceID = Res.ID Then
                            flag = True
                            Exit For
                        End If
                    Next

                    If flag = False Then
                        ' Cost resources are excluded even when they pass every other check.
                        If Not Res.Type = PjResourceTypes.pjResourceTypeCost Then

                            If Flag17_Flag Then
                                If CBool(Res.Enterprise) Then
                                    ' An enterprise resource is listed only when the field reads
                                    ' exactly one of these three "No" texts; any other value,
                                    ' including empty, hides it.
                                    Select Case Res.GetField(Flag17Num)
                                        Case "Нет", "No", "Ні"
                                            ' A failure while adding this one row is swallowed, so
                                            ' the loop goes on to the next resource. Failures
                                            ' elsewhere end the whole load and are reported below.
                                            Try
                                                Call AddResRow(Res)
                                            Catch
                                            End Try
                                    End Select
                                Else
                                    If Not Res.Flag17 Then
                                        Call AddResRow(Res)
                                    End If
                                End If
                            Else
                                If Not Res.Flag17 Then
                                    Call AddResRow(Res)
                                End If
                            End If

                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            ' Resources added before the failure stay in the grid.
            ShowException(ex,StringTable.TskListloadProcEx)
        End Try
        If BeforeChangeEventAllow Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub AddResRow(res_ As Microsoft.Office.Interop.MSProject.Resource)
        Dim tmprow As WinFrame.WinGrid.GridRow = SGrid_ResList.NewRow()
        With tmprow 
                ' The visible ID and the hidden ResID differ: ResID holds the UniqueID that the
                ' add button uses for its lookup.
                .SetCellValue(SGrid_ResList.Columns("ID"), res_.ID)
                .SetCellValue(SGrid_ResList.Columns("ResName"), res_.Name)
                .SetCellValue(SGrid_ResList.Columns("ML"), res_.MaterialLabel)
                .SetCellValue(SGrid_ResList.Columns("ResID"), res_.UniqueID)
                ' Nested rows and totals are attached before the row is added to the grid.
                Call Resource_Task(tmprow,res_)
                SGrid_ResList.Rows.Add(tmprow)
        End With
    End Sub
    ''' <summary>
    ''' Builds a read-only sub-grid with one row per assignment of the resource, and writes the
    ''' summed work and cost into the parent row.
    ''' </summary>
    Private Sub Resource_Task(Row As WinFrame.WinGrid.GridRow , Res As Resource)

        Dim NestRow As WinFrame.WinGrid.GridRow
        Dim sumwrk As Decimal = 0
        Dim sum_cost As Double = 0

        Dim NestedRow As New WinFrame.WinGrid.NestedGridRow
        NestedRow.AllowEditing = False
        NestedRow.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn With {.HeaderText = "№", .DataPropertyName = "TaskID_Nested", .Width = 35, .AllowEditing = False})
        NestedRow.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn With {.HeaderText = StringUA.NestedTask, .DataPropertyName = "TaskName_Nested", .Width = 280, .HeaderHorizontalAlignment = Drawing.StringAlignment.Near, .AllowEditing = False})
        NestedRow.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn With {.HeaderText = StringUA.FV, .DataPropertyName = "FValue_Nested", .MinimumWidth = 60, .Width = 60, .CellHorizontalAlignment = Drawing.StringAlignment.Far, .HeaderHorizontalAlignment = Drawing.StringAlignment.Center, .AllowEditing = False})
        NestedRow.NestedGrid.Columns.Add(New WinFrame.WinGrid.Specialized.GridDateTimeColumn With {.HeaderText = StringUA.Start, .DataPropertyName = "Start_Nested", .DataFormatString = "{0:d}", .EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor), .HeaderHorizontalAlignment = Drawing.StringAlignment.Center, .MinimumWidth = 70, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.ContentsAndHeader, .CellHorizontalAlignment = Drawing.StringAlignment.Far, .AllowEditing = False})
        NestedRow.NestedGrid.Columns.Add(New WinFrame.WinGrid.Specialized.GridDateTimeColumn With {.HeaderText = StringUA.Finish, .DataPropertyName = "Finish_Nested", .DataFormatString = "{0:d}", .EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor), .HeaderHorizontalAlignment = Drawing.StringAlignment.Center, .MinimumWidth = 70, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.ContentsAndHeader, .CellHorizontalAlignment = Drawing.StringAlignment.Far, .AllowEditing = False})
        NestedRow.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn With {.HeaderText = StringUA.CostIN, .DataPropertyName = "CostIN_Nested", .HeaderHorizontalAlignment = Drawing.StringAlignment.Center, .CellHorizontalAlignment = Drawing.StringAlignment.Far, .AllowEditing = False})
        ' Hidden column; it receives the assignment's UniqueID.
        NestedRow.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn With {.HeaderText = "TaskID", .DataPropertyName = "TaskUID_Nested", .AllowEditing = False, .Visible = False})
        NestedRow.NestedGrid.AllowRowResize = True
        NestedRow.NestedGrid.RowEditMode = WinFrame.WinGrid.RowEditMode.OnKey
        NestedRow.NestedGrid.AllowGroupCollapse = True
        NestedRow.NestedGrid.ShowTreeButtons = True
        NestedRow.NestedGrid.ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.SelectColumn
        NestedRow.NestedGrid.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
        NestedRow.NestedGrid.ShowRootLines = False
        NestedRow.NestedGrid.NullRepresentation = ""
        NestedRow.NestedGrid.ParentRowDoubleClick = WinFrame.WinGrid.ParentRowDoubleClickBehavior.NothingSpecial
        NestedRow.NestedGrid.RowHighlightType = WinFrame.WinGrid.RowHighlightType.HighlightFocusedRow
        NestedRow.NestedGrid.ShowRowHeaders = False
        NestedRow.NestedGrid.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Row
        'вставка строк работ в Nestedrow

        For Each asg As Microsoft.Office.Interop.MSProject.Assignment In Res.Assignments
            NestRow = NestedRow.NestedGrid.NewRow()
            NestRow.SetCellValue(NestedRow.NestedGrid.Columns("TaskID_Nested"), asg.TaskID)
            NestRow.SetCellValue(NestedRow.NestedGrid.Columns("TaskName_Nested"), asg.TaskName)
            NestRow.SetCellValue(NestedRow.NestedGrid.Columns("Start_Nested"), asg.Start)
            NestRow.SetCellValue(NestedRow.NestedGrid.Columns("Finish_Nested"), asg.Finish)
            Dim fv As Double
            ' Material work is shown as stored. Other types are divided by WorkScaler, so Work 480
            ' with a scaler of 60 shows 8.00. Both are rounded to five decimals before display and
            ' summing.
            If asg.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                fv = Math.Round(asg.Work, 5)
            Else
                fv = Math.Round(asg.Work / DALREBEX_Main.WorkScaler, 5)
            End If
            NestRow.SetCellValue(NestedRow.NestedGrid.Columns("FValue_Nested"), Format(fv, "#,###,##0.00 "))
            NestRow.SetCellValue(NestedRow.NestedGrid.Columns("CostIN_Nested"), Format(asg.Cost5, PPInterop.FormatCurrency()))
            NestRow.SetCellValue(NestedRow.NestedGrid.Columns("TaskUID_Nested"), asg.UniqueID)
            NestedRow.NestedGrid.Rows.Add(NestRow)
            ' The total adds the rounded values, so it matches the sum of the displayed rows apart
            ' from the two-decimal formatting.
            sumwrk += fv
            sum_cost += asg.Cost5
        Next

        ' With no assignments, neither the nested grid nor any total is attached.
        If Res.Assignments.Count > 0 Then
            Row.NestedRows.Add(NestedRow)

            ' A zero total leaves the cell empty, which the grid shows as blank because
            ' NullRepresentation is "".
            If Not sumwrk.Equals(0D) Then
                Row.SetCellValue(SGrid_ResList.Columns("FValue"), Format(sumwrk, "#,###,##0.00 "))
            End If
            If Not sum_cost.Equals(0.0) Then
                Row.SetCellValue(SGrid_ResList.Columns("CostIN"), Format(sum_cost, PPInterop.FormatCurrency()))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filter by case-insensitive substring of the resource name. Empty text matches every row.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        For Each r As WinFrame.WinGrid.GridRow In SGrid_ResList.Rows
            ' Checked rows always stay visible, so a selection cannot be hidden by the search; the
            ' add button reads every row whether filtered out or not.
            If CBool(r.GetCellValue(SGrid_ResList.Columns("Checked"))) OrElse r.GetCellValue(SGrid_ResList.Columns("ResName")).ToString.ToLower.Contains(TextBox1.Text.ToLower) Then
                r.SetFilteredOut(False)
            Else
                r.SetFilteredOut(True)
            End If
        Next
    End Sub
End Class
