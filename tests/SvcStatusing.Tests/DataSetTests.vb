Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' The data sets as the add-in fills and reads them, and as they cross the wire: through the
''' DataContractSerializer that the clients use.
''' </summary>
Public Class DataSetTests

    Private Shared Function OverTheWire(Of T)(value As T) As T
        Dim serializer As New DataContractSerializer(GetType(T))
        Using stream As New MemoryStream()
            serializer.WriteObject(stream, value)
            stream.Position = 0
            Return CType(serializer.ReadObject(stream), T)
        End Using
    End Function

    Private Shared Function TreeRow(ds As SvcLookupTable.LookupTableDataSet, ltUid As Guid, parent As Guid?, text As String, desc As String) As SvcLookupTable.LookupTableDataSet.LookupTableTreesRow
        Dim row = ds.LookupTableTrees.NewLookupTableTreesRow()
        row.LT_UID = ltUid
        row.LT_STRUCT_UID = Guid.NewGuid()
        If parent.HasValue Then row.LT_PARENT_STRUCT_UID = parent.Value Else row.SetLT_PARENT_STRUCT_UIDNull()
        row.LT_VALUE_TEXT = text
        row.LT_VALUE_FULL = text
        row.LT_VALUE_DESC = desc
        ds.LookupTableTrees.AddLookupTableTreesRow(row)
        Return row
    End Function

    <Fact>
    Public Sub LookupTableTreeComesBackTypedWithItsNullParent()
        Dim ds As New SvcLookupTable.LookupTableDataSet
        Dim table = ds.LookupTables.NewLookupTablesRow()
        table.LT_UID = Guid.NewGuid()
        table("LT_NAME") = "RBS"
        ds.LookupTables.Rows.Add(table)
        Dim root = TreeRow(ds, table.LT_UID, Nothing, "01", "root")
        Dim child = TreeRow(ds, table.LT_UID, root.LT_STRUCT_UID, "02", "child")

        Dim back = OverTheWire(ds)

        Assert.Equal(table.LT_UID, back.LookupTables(0).LT_UID)
        Dim rows = back.LookupTableTrees.Cast(Of SvcLookupTable.LookupTableDataSet.LookupTableTreesRow)().ToList()
        Assert.Equal({"01", "02"}, rows.Select(Function(r) r.LT_VALUE_FULL))
        Assert.True(rows(0).IsNull(back.LookupTableTrees.LT_PARENT_STRUCT_UIDColumn))
        Assert.Equal(root.LT_STRUCT_UID, rows(1).LT_PARENT_STRUCT_UID)
    End Sub

    <Fact>
    Public Sub TreeRowsKeepThePositionsTheRbsReadersUse()
        ' The RBS forms read LookupTableTrees.Select() by position: 0 key, 2 parent key, 3 text, 4 tooltip.
        Dim ds As New SvcLookupTable.LookupTableDataSet
        Dim ltUid = Guid.NewGuid()
        Dim root = TreeRow(ds, ltUid, Nothing, "Works", "All works")
        TreeRow(ds, ltUid, root.LT_STRUCT_UID, "Steel", "Steel works")

        Dim all_RBS As DataRow() = ds.LookupTableTrees.Select()
        Dim rootRow = all_RBS.Single(Function(r) r.ItemArray(2).ToString = "")
        Dim children = all_RBS(0).Table.Select(String.Format("{0} = '{1}'", all_RBS(0).Table.Columns(2).ColumnName, rootRow.ItemArray(0)))

        Assert.Equal("Works", rootRow.ItemArray(3).ToString)
        Assert.Equal("Steel", children.Single().ItemArray(3).ToString)
        Assert.Equal("Steel works", children.Single().ItemArray(4).ToString)
    End Sub

    <Fact>
    Public Sub TypedColumnsRefuseEmptyValuesAndDuplicateKeys()
        Dim cf As New SvcCustomFields.CustomFieldDataSet
        Dim row = cf.CustomFields.NewCustomFieldsRow()
        row.MD_PROP_UID = Guid.NewGuid()
        row.SetMD_LOOKUP_TABLE_UIDNull()
        cf.CustomFields.Rows.Add(row)
        Assert.Throws(Of StrongTypingException)(Function() row.MD_LOOKUP_TABLE_UID)

        Dim twin = cf.CustomFields.NewCustomFieldsRow()
        twin.MD_PROP_UID = row.MD_PROP_UID
        Assert.Throws(Of ConstraintException)(Sub() cf.CustomFields.Rows.Add(twin))
    End Sub

    <Fact>
    Public Sub QueueStatusCountsTheJobsInTheReply()
        Dim status As New SvcQueueSystem.QueueStatusDataSet
        For i = 1 To 2
            Dim row = status.Status.NewRow()
            row("JobUID") = Guid.NewGuid()
            status.Status.Rows.Add(row)
        Next
        Assert.Equal(2, OverTheWire(status).Status.Count)
    End Sub

    <Fact>
    Public Sub ProjectTasksAreFoundByTaskAndProjectAndReadTyped()
        Dim ds As New SvcStatusing.ProjectDataSet
        Dim task = CType(ds.Task.NewRow(), SvcStatusing.ProjectDataSet.TaskRow)
        Dim projUid = Guid.NewGuid(), taskUid = Guid.NewGuid()
        task("PROJ_UID") = projUid
        task("TASK_UID") = taskUid
        task.TASK_DUR = 4800
        ds.Task.AddTaskRow(task)

        Dim back = OverTheWire(ds)
        Dim found = back.Task.FindByTASK_UIDPROJ_UID(taskUid, projUid)

        Assert.Equal(4800, found.TASK_DUR)
        Assert.False(found.TASK_LOCKDOWN_BY_MANAGER)
        Assert.Throws(Of StrongTypingException)(Function() found.TASK_WORK)
        Assert.Null(back.Task.FindByTASK_UIDPROJ_UID(projUid, taskUid))
    End Sub

    <Fact>
    Public Sub DeletingARowRaisesBothDeleteEvents()
        Dim ds As New SvcProject.ProjectDataSet
        Dim seen As New List(Of String)
        AddHandler ds.Assignment.AssignmentRowDeleting, Sub(s, e) seen.Add("deleting " & e.Action.ToString)
        AddHandler ds.Assignment.AssignmentRowDeleted, Sub(s, e) seen.Add("deleted " & e.Action.ToString)
        Dim row = ds.Assignment.NewRow()
        row("ASSN_UID") = Guid.NewGuid()
        row("PROJ_UID") = Guid.NewGuid()
        ds.Assignment.Rows.Add(row)

        row.Delete()

        Assert.Equal({"deleting Delete", "deleted Delete"}, seen)
    End Sub

End Class
