' Assigns the resource picked for a grid row to that row's task as its one flagged subcontractor
' assignment. Flagged assignments on the task are removed first, and the index column of the row's
' nested grid is kept in step. A new assignment is then added, and its quantity, rate and cost
' fields are derived from the row's value and the task's costs and copied back to the task. A last
' pass over the task's assignments gives the chosen resource's ones these values, clears the flag
' on the others and recomputes their fields; any exception shows an error and returns False.
Imports Microsoft.Office.Interop
Imports System.Threading
Imports System.Security
Imports WinFrame

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

    Private Function AssignSubcontractor(ByVal SelRow As WinFrame.WinGrid.GridRow, ByVal SelRes As Microsoft.Office.Interop.MSProject.Resource) As Boolean
        AssignSubcontractor = True
        Try
            Dim CurTask As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(SelRow.Cells(TaskID.Index).Text))

            If CurTask.Assignments.Count > 0 Then
                ' Walking from the last index down keeps the indices not yet visited valid after
                ' Delete renumbers the later assignments.
                For i As Integer = CurTask.Assignments.Count To 1 Step -1
                    Dim ass As Microsoft.Office.Interop.MSProject.Assignment = CurTask.Assignments(i)
                    If CBool(ass.Flag20) Then
                        Dim DelIndex As Long = ass.Index
                        ass.Delete()
                        ' The host renumbers the task's later assignments, so their rows take the new Index as the load gives it.
                        If SelRow.NestedRows.Count = 1 AndAlso TypeOf SelRow.NestedRows(0) Is WinFrame.WinGrid.NestedGridRow Then
                            For Each r As WinFrame.WinGrid.GridRow In CType(SelRow.NestedRows(0), WinFrame.WinGrid.NestedGridRow).NestedGrid.Rows
                                ' Stored indices above the deleted one shift down by one, e.g.
                                ' with index 2 deleted, 3 becomes 2 and 1 stays.
                                If CLng(r.GetCellValue(r.Grid.Columns("AssgID_Nested"))) > DelIndex Then r.SetCellValue(r.Grid.Columns("AssgID_Nested"), CLng(r.GetCellValue(r.Grid.Columns("AssgID_Nested"))) - 1)
                            Next
                        End If
                    End If
                Next
            End If

            Dim CurAss As Microsoft.Office.Interop.MSProject.Assignment = CurTask.Assignments.Add(Type.Missing, SelRes.ID)
            ' A zero value would give no work, so quantity 1 is used instead: Work becomes one
            ' WorkScaler, and the value cell, the performance cell and the task's Number20 all
            ' show 1.
            If Not CDec(SelRow.Cells(FValue.Index).GetValue) = 0 Then
                CurAss.Work = Math.Round(CDec(SelRow.Cells(FValue.Index).GetValue) * WorkScaler, 4)
            Else 'Il valore è pari a 0
                CurAss.Work = WorkScaler
                SelRow.Cells(Performance.Index).SetValue(1)
                CurAss.Task.Number20 = 1
                SelRow.Cells(FValue.Index).SetValue(1)
            End If

            CurAss.Cost2 = CurTask.Cost2
            CurAss.Cost3 = CurTask.Cost3
            ' Read after the zero case, so it holds the 1 written there.
            CurAss.Number20 = CDec(SelRow.Cells(FValue.Index).GetValue)
            If Not CurTask.Duration.Equals(0) Then
                ' Rate against the task duration, e.g. 8 h/day × 60 × 1200 / (60 × 2400) = 4; a
                ' zero duration gives 0.
                CurAss.Number17 = Math.Round((pj.HoursPerDay * 60 * CurAss.Work) / (WorkScaler * CurTask.Duration), 4)
            Else
                CurAss.Number17 = 0
            End If
            CurTask.Number17 = CurAss.Number17
            ' Unit costs times quantity, e.g. Cost2 of 10 and Number20 of 3 give a Cost5 of 30;
            ' both totals also go to the task.
            CurAss.Cost5 = Math.Round(CurAss.Cost2 * CurAss.Number20, 4)
            CurAss.Cost8 = Math.Round(CurAss.Cost3 * CurAss.Number20, 4)
            CurTask.Cost5 = CurAss.Cost5
            CurTask.Cost8 = CurAss.Cost8
            CurAss.Text30 = CurTask.Text30
            CurAss.Text29 = CurTask.Text29
            CurAss.Flag20 = True
            Try
                ' A failure to store the name in the outline code is swallowed so it does not
                ' abort the assignment.
                CurTask.OutlineCode8 = SelRes.Name
            Catch

            End Try

            ' Assignments held by the chosen resource, including the one just added, get the same
            ' values, so only they keep the flag.
            For Each tAss As Microsoft.Office.Interop.MSProject.Assignment In CurTask.Assignments
                If tAss.ResourceID.Equals(SelRes.ID) Then
                    ''''Questa lo compilo
                    tAss.Flag20 = True
                    tAss.Cost2 = CurTask.Cost2
                    tAss.Cost3 = CurTask.Cost3
                    tAss.Number20 = CurAss.Number20
                    tAss.Number17 = CurAss.Number17
                    tAss.Cost5 = CurAss.Cost5
                    tAss.Cost8 = CurAss.Cost8
                    tAss.Text30 = CurTask.Text30
                    tAss.Text29 = CurTask.Text29
                Else
                    tAss.Flag20 = False
                    ' Span over the task's calendar; when it is zero, the rate below stays 0
                    ' rather than dividing by zero.
                    Dim TSpan As Long = pj.Application.DateDifference(tAss.Start, tAss.Finish, tAss.Task.CalendarObject)
                    Dim tNew19, tNew As Double
                    tNew19 = 0
                    tNew = 0
                    If tAss.ResourceType = MSProject.PjResourceTypes.pjResourceTypeWork Then
                        tAss.Number20 = Math.Round(tAss.Work / DALREBEX_Main.WorkScaler, 4)
                        tAss.Number16 = Math.Round(tAss.ActualWork / DALREBEX_Main.WorkScaler, 4)

                        If CheckAndAddMeasure(DALREBEX_Main.WorkUnits, pj) Then tAss.Text30 = DALREBEX_Main.WorkUnits
                        ' Share of the task quantity, e.g. 6 over 3 gives 2, shown in Text23 as "2
                        ' unit/task unit"; it stays 0 when the task quantity is 0.
                        If Not CurTask.Number20 = 0 Then tNew19 = Math.Round(tAss.Number20 / CurTask.Number20, 4)
                        tAss.Text23 = String.Format("{0} {1}/{2}", tNew19, WorkUnits, CurTask.Text30)
                        If Not TSpan = 0 Then
                            tNew = Math.Round(60 * DALREBEX_Main.CurPj.HoursPerDay * tAss.Work / (DALREBEX_Main.WorkScaler * TSpan), 4)
                            tAss.Number19 = 0
                        Else
                            tNew = 0
                            tAss.Number19 = 0
                        End If
                    ElseIf tAss.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                        ' Material assignments take the resource's material label as their unit,
                        ' not WorkUnits.
                        tAss.Text30 = tAss.Resource.MaterialLabel
                        tAss.Number20 = Math.Round(tAss.Work / DALREBEX_Main.WorkScaler, 4)
                        tAss.Number16 = Math.Round(tAss.ActualWork / DALREBEX_Main.WorkScaler, 4)
                        If Not CurTask.Number20 = 0 Then tNew19 = Math.Round(tAss.Number20 / CurTask.Number20, 4)
                        tAss.Text23 = String.Format("{0} {1}/{2}", tNew19, tAss.Text30, CurTask.Text30)
                        If Not TSpan = 0 Then
                            tNew = Math.Round(60 * DALREBEX_Main.CurPj.HoursPerDay * tAss.Work / (DALREBEX_Main.WorkScaler * TSpan), 4)
                        Else
                            tNew = 0
                        End If
                    End If
                    ' Assignments that are neither work nor material keep tNew at 0, so their
                    ' Number17 is cleared.
                    tAss.Number17 = tNew
                End If
            Next
        Catch ex As Exception
            ' Any failure, such as a TaskID cell that cannot be converted to a number, ends here
            ' with False; nothing here rolls back changes already made.
            ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_SetSubcont_ex)
            AssignSubcontractor = False
        End Try
    End Function
End Class
