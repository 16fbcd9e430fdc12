' Gives two task custom text fields project meanings: one holds a task GUID and the other a
' location that is shown as a table column. PM_ShowFields renames the location field and inserts
' it into the task table. The shared properties read and write the same fields on any task.
Imports Microsoft.Office.Interop

Class PMTaskFields

    Private Shared Sub ShowField(Field As String, FieldName As String, Optional Position As Integer = 3, Optional Width As Integer = 15)
        ' The rename and the column insertion are guarded separately, so a failed rename still
        ' lets the column be added, and any error is swallowed silently.
        Try
            Dim fld As MSProject.PjField = PPInterop.application.FieldNameToFieldConstant(Field, MSProject.PjFieldType.pjTask)
            PPInterop.application.CustomFieldRename(fld, FieldName)
        Catch ex As Exception
        End Try
        Try
            PPInterop.application.TableEdit(Name:=SM.TableEntry, TaskTable:=True,
                                           NewName:="", FieldName:="",
                                           NewFieldName:=FieldName,
                                           Title:=FieldName, Width:=Width,
                                           Align:=2, ShowInMenu:=True,
                                           LockFirstColumn:=True, DateFormat:=255, RowHeight:=1,
                                           ColumnPosition:=Position, AlignTitle:=1)
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub PM_ShowFields()
        ' Text17 is the same field that PM_Location reads and writes, so the column shows those
        ' values.
        ShowField("Текст17", "Площадка")
    End Sub

    'Поля
    Public Shared Property PM_TASK_GUID(t As MSProject.Task) As String
        Get
            Return t.Text16
        End Get
        Set(value As String)
            t.Text16 = value
        End Set
    End Property

    Public Shared Property PM_Location(t As MSProject.Task) As String
        Get
            Return t.Text17
        End Get
        Set(value As String)
            t.Text17 = value
        End Set
    End Property
End Class
