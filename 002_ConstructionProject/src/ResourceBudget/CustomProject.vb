' Adds a resource-kind column to the resource sheet, colours assignment rows in the task usage
' view by that column's text, and reads and writes string custom document properties of a project.
' The shared methods drive the active application through cell selection: they switch views,
' locate a column, move the selection row by row and read each cell's text, so each step depends
' on where the previous one left the cursor. Instances keep the project's custom property
' collection in dps, which the property helpers read, overwrite, delete or extend, including
' numbered lists stored as separate properties.
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports Office = Microsoft.Office

Namespace ResourceBudget
    Friend Class CustomProject
        Protected ppApp As MSProject.Application
        Protected proj As MSProject.Project
        Protected dps As Office.Core.DocumentProperties


        'Добавление столбца на лист ресурсов
        Private Shared Sub addResCol(ByVal entryFields As MSProject.TableFields, ByVal fieldId As MSProject.PjField, ByVal fieldTitle As String)
            Try
                ' A failed rename is ignored so that the column can still be added below.
                PPInterop.application.CustomFieldRename(fieldId, fieldTitle)
            Catch ex As Exception

            End Try
            ' Scans the table's existing fields first, so repeated calls never add a second copy
            ' of the same column.
            Dim isFieldPresent = False
            For Each fld As MSProject.TableField In entryFields
                If fld.Field = fieldId Then
                    isFieldPresent = True
                    Exit For
                End If
            Next
            If Not isFieldPresent Then
                entryFields.Add(fieldId, MSProject.PjAlignment.pjRight, 10, "", MSProject.PjAlignment.pjCenter, -1, True)
            End If
        End Sub

        Public Shared Sub AddResCols()
            With PPInterop.application
                ' All work happens only when the resource sheet view could be applied; otherwise
                ' nothing changes.
                If .ViewApply(Name:=My.Resources.ApplicationDependentStrings.PP_VIEW_RESOURCESHEET) Then
                    Dim tflds As MSProject.TableFields = Nothing
                    Try
                        tflds = .ActiveProject.ResourceTables(SM.TableEntry).TableFields
                    Catch ex As Exception

                    End Try
                    If Not tflds Is Nothing Then
                        addResCol(tflds, ResProperties.ResKindFieldId, "Вид ресурса")
                        .TableApply(SM.TableEntry)
                    Else
                        Try
                            tflds = .ActiveProject.ResourceTables(SM.TableEntry).TableFields
                        Catch ex As Exception

                        End Try
                        If Not tflds Is Nothing Then
                            addResCol(tflds, ResProperties.ResKindFieldId, "Вид ресурса")
                            .TableApply(SM.TableEntry)
                        End If
                    End If
                End If
            End With
        End Sub


        'Поиск столбца "Вид ресурса"
        Private Shared Function findResKindCol(ByVal fieldName As String) As Integer
            ' N starts at 1 and is incremented before the first check, so it equals the selected
            ' column: the first cell tested is column 2, and a match in the third cell tested
            ' returns 4.
            Dim N As Integer = 1
            With PPInterop.application
                .SelectCell(0, 2)
                Dim fi As Long
                Do
                    N += 1
                    fi = .ActiveCell.FieldID
                    If fi = .FieldNameToFieldConstant(fieldName) Then
                        Return N
                    Else
                        .SelectCellRight()
                    End If
                Loop Until fi = .ActiveCell.FieldID
            End With
            Return 0
        End Function

        'Перемотка строк вперед до задачи
        Private Shared Sub forwardToTask(ByVal taskId As Integer)
            With PPInterop.application
                ' Starts at the top row, column 2, and walks down until the row's task has the
                ' wanted ID or no task can be read; if the ID is never found, the selection stays
                ' on the first row without a task.
                .SelectCell(1, 2)
                Dim t As MSProject.Task
                Try
                    t = .ActiveCell.Task
                Catch ex As Exception
                    t = Nothing
                End Try
                While Not t Is Nothing
                    If t.ID = taskId Then
                        Exit While
                    Else
                        .SelectCell(1)
                    End If
                    Try
                        t = .ActiveCell.Task
                    Catch ex As Exception
                        t = Nothing
                    End Try
                End While
            End With
        End Sub

        'Перематывает строки до первой строки с текущей задачей
        Private Shared Sub rewindToTask(ByVal taskId As Integer)
            With PPInterop.application
                Dim t As MSProject.Task
                Try
                    t = .ActiveCell.Task
                Catch ex As Exception
                    t = Nothing
                End Try
                ' When the cursor is not already on the wanted task, a search from the top is used
                ' instead.
                If t Is Nothing Then
                    forwardToTask(taskId)
                Else
                    If t.ID <> taskId Then
                        forwardToTask(taskId)
                    Else
                        ' Moves up while rows still belong to the same task, then steps back down
                        ' one row, leaving the cursor on that task's first row; an error while
                        ' moving up stops the search where it is.
                        Do While Not t Is Nothing
                            If t.ID <> taskId Then
                                .SelectCell(1)
                                Exit Do
                            End If
                            Try
                                .SelectCell(-1)
                                t = .ActiveCell.Task
                            Catch ex As Exception
                                Exit Do
                            End Try
                        Loop
                    End If
                End If
            End With
        End Sub

        'Выводит значение столбца в текущей строке
        Private Shared Function colValue(ByVal n As Integer) As String
            With PPInterop.application
                ' Selecting the cell in column n moves the cursor within the current row, so later
                ' row moves start from that column.
                .SelectCell(0, n)
                Return .ActiveCell.Text
            End With
        End Function

        Public Shared Sub ColorizeAssignments(ByVal fieldName As String, Optional taskId As Integer = 0)
            ' A negative taskId does nothing; 0 means every task and a positive value means that
            ' one task only.
            If taskId < 0 Then Exit Sub
            Dim ab = AppState.Disable(False, True, False)
            With PPInterop.application
                ' The starting view is saved so that it can be reapplied after the rows are
                ' coloured.
                Dim vn0 As String = .ActiveProject.CurrentView
                Dim vsw As Boolean
                Try
                    vsw = .ViewApply(Name:=My.Resources.ApplicationDependentStrings.PP_VIEW_TASKUSAGE)
                Catch ex As Exception

                End Try
                If vsw Then
                    Dim c2 As Integer = findResKindCol(fieldName)
                    If c2 = 0 Then
                        MsgBox("На листе использования задач отсутствует столбец 'Вид ресурса'")
                        AppState.Revert(ab)
                        Exit Sub
                    End If
                    ' Sorting by the kind field orders the rows before they are walked.
                    .Sort(fieldName)
                    Dim cur_taskId As Integer = 0
                    If taskId <> 0 Then
                        rewindToTask(taskId)
                    Else
                        .SelectCell(1, 2)
                    End If

                    Dim iter As Integer = 0
                    Dim t3 As MSProject.Task = Nothing
                    Try
                        t3 = .ActiveCell.Task
                    Catch ex As Exception

                    End Try
                    ' Each task's first row (iter = 1) is left unchanged; only its following
                    ' assignment rows are coloured. In single-task mode the loop stops as soon as
                    ' a second task ID appears.
                    While Not t3 Is Nothing
                        If cur_taskId <> t3.ID Then
                            If taskId <> 0 And cur_taskId <> 0 Then
                                Exit While
                            End If
                            cur_taskId = t3.ID
                            iter = 0
                        End If
                        iter += 1
                        If iter > 1 Then
                            Dim rkind = colValue(c2)
                            ' Rows of this kind are greyed with the first colour argument; the
                            ' kinds listed below pass a colour number in a later FontEx argument,
                            ' and any other kind keeps its formatting.
                            If rkind = "Служебный" Then
                                .SelectRow()
                                .FontEx(, , , , , MSProject.PjColor.pjGray)
                            Else
                                Dim color2 As Integer = 0
                                Select Case rkind
                                    Case "0.ОБЪЕМЫ"
                                        color2 = 2
                                    Case "1.СТАТЬИ"
                                        color2 = 3
                                    Case "6.ЦЕНТРЫ", "6.ЦТРУД", "6.ЦМАТ"
                                        color2 = 4
                                    Case "2.МАТ", "2.КОМПЛ", "2.ПОЛУФ"
                                        color2 = 6
                                    Case Else
                                        color2 = 0
                                End Select
                                If color2 > 0 Then
                                    .SelectRow()
                                    .FontEx(, , , , , , , color2)
                                End If
                            End If
                        End If
                        Try
                            ' A move or read that fails past the last row sets t3 to Nothing and
                            ' ends the loop.
                            .SelectCell(1)
                            t3 = .ActiveCell.Task
                        Catch ex As Exception
                            t3 = Nothing
                        End Try
                    End While
                    ' Puts the selection back on the first row, or on the current row when only
                    ' one task was processed.
                    If taskId = 0 Then
                        .SelectCell(1, 2)
                    Else
                        .SelectCell(0, 2, True)
                    End If
                    If vn0 <> .ActiveProject.CurrentView Then
                        .ViewApply(vn0)
                    End If
                End If
            End With
            ' Application state is restored on both the normal path and the missing-column path.
            AppState.Revert(ab)
        End Sub

        Public Sub New(ByRef pProj As MSProject.Project)
            ppApp = PPInterop.application
            proj = pProj
            ' The property collection is fetched once and shared by all of the property helpers
            ' below.
            dps = proj.CustomDocumentProperties
        End Sub

        ''' <summary>
        ''' Returns an empty string when the property is absent, when the lookup throws, or when the
        ''' value is empty, so callers cannot tell these cases apart.
        ''' </summary>
        Protected Function getStringDP(ByVal propName As String) As String
            Try

                If dps(propName) IsNot Nothing Then
                    Return dps(propName).Value
                End If
            Catch ex As Exception
            End Try
            Return ""
        End Function

        ''' <summary>
        ''' An existing property is overwritten, or deleted when the value is empty. A lookup that
        ''' throws lands in the Catch, which adds a new string property only for a non-empty value.
        ''' </summary>
        Protected Sub setStringDP(ByVal propName As String, ByVal value As String)
            Try
                If dps(propName) IsNot Nothing Then
                    If value = "" Then
                        dps(propName).Delete()
                    Else
                        dps(propName).Value = value
                    End If
                End If
            Catch ex As Exception
                If value <> "" Then
                    dps.Add(propName, False, Office.Core.MsoDocProperties.msoPropertyTypeString, value)
                End If
            End Try
        End Sub

        Protected Sub setStringDPList(ByVal listName As String, ByVal values As List(Of Object))
            setStringDP(listName, "")

            ' Iterates from the last index down to 1, so deleting a property never shifts an index
            ' that has not been visited yet.
            For idx As Integer = dps.Count To 1 Step -1
                Dim prop As Office.Core.DocumentProperty = dps(idx)
                If prop.Name.StartsWith(listName) Then
                    prop.Delete()
                End If
            Next
            ' Items are stored as "listName 1", "listName 2", and so on, keyed by their position
            ' in the list. Empty items are skipped but still use up a number, so {"a", "", "b"} is
            ' stored as "listName 1" and "listName 3".
            For i As Short = 1 To values.Count
                Dim val As String = values(i - 1)
                If val <> "" Then
                    dps.Add(listName + " " + i.ToString(), False, Office.Core.MsoDocProperties.msoPropertyTypeString, val)
                End If
            Next
        End Sub

        Protected Function getStringDPList(ByVal listName As String) As List(Of Object)
            ' The plain property named listName, if it is not empty, comes first in the result; it
            ' is followed by string properties whose names begin with listName, in the
            ' collection's own order.
            getStringDPList = New List(Of Object)
            Dim val As String = getStringDP(listName)
            If val <> "" Then
                getStringDPList.Add(val)
            End If

            For Each prop As Office.Core.DocumentProperty In dps
                If prop.Type = Office.Core.MsoDocProperties.msoPropertyTypeString And
                prop.Name <> listName And prop.Name.StartsWith(listName) Then
                    getStringDPList.Add(CStr(prop.Value))
                End If
            Next
        End Function
    End Class
End Namespace
