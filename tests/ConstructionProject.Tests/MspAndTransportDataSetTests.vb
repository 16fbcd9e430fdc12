Imports ConstructionProject

''' <summary>
''' The rules the msp and transport DataSets keep in memory, without a server: keys, required
''' fields, typed null handling and the relations between their tables.
''' </summary>
Public Class MspAndTransportDataSetTests

    <Fact>
    Public Sub AssignmentKeyRejectsARepeatedProjectTaskAndResource()
        Dim t = New MSP_ASSN().MSP_ASSIGNMENTS_SQL
        t.AddMSP_ASSIGNMENTS_SQLRow(1, 10, 100, 1D, 8D)
        t.AddMSP_ASSIGNMENTS_SQLRow(1, 10, 101, 0.5D, 4D)
        Assert.Throws(Of ConstraintException)(Sub() t.AddMSP_ASSIGNMENTS_SQLRow(1, 10, 100, 2D, 16D))

        Dim row = t.NewMSP_ASSIGNMENTS_SQLRow()
        row.PROJ_ID = 1
        row.TASK_UID = 11
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddMSP_ASSIGNMENTS_SQLRow(row))
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub TaskNumberFieldClearsToNullAndReadingItThenFails()
        Dim t = New MSP_TASKS()._MSP_TASKS
        Dim task = t.NewMSP_TASKSRow()
        FillRequired(task)
        task.TASK_NUM14 = 5D
        t.AddMSP_TASKSRow(task)
        Assert.False(task.IsTASK_NUM14Null())

        task.SetTASK_NUM14Null()
        Assert.True(task.IsTASK_NUM14Null())
        Assert.Throws(Of StrongTypingException)(Function() task.TASK_NUM14)

        Dim twin = t.NewMSP_TASKSRow()
        FillRequired(twin)
        Assert.Throws(Of ConstraintException)(Sub() t.AddMSP_TASKSRow(twin))
    End Sub

    <Fact>
    Public Sub TransportRootOwnsItsSectionsAndDeletingItCascades()
        Dim ds As New UASTSds()
        Dim root = ds.COREN.AddCORENRow("code", "pk", "sn", "u1", "user", "store", "s1")
        Dim other = ds.COREN.AddCORENRow("code2", "pk", "sn", "u1", "user", "store", "s1")
        Assert.NotEqual(root.COREN_Id, other.COREN_Id)
        Dim section = ds.RAZDEL.AddRAZDELRow("1", "", "", "1", "", "Section", 2.5, root)
        ds.RAZDEL.AddRAZDELRow("2", "", "", "2", "", "Other", 1, other)

        Assert.Same(root, section.CORENRow)
        Assert.Equal({section}, root.GetRAZDELRows())

        root.Delete()
        Assert.Equal(1, ds.RAZDEL.Count)
        Assert.Equal("Other", ds.RAZDEL(0).NAMER)
    End Sub

    <Fact>
    Public Sub TransportTasksNestUnderTheirParentTask()
        Dim t = New UASTSds().TASK
        Dim parent = t.AddTASKRow("1", Nothing, 1, "Stage", "", 0, 0, 0, 0, 0)
        Dim child = t.AddTASKRow("2", parent, 2, "Work", "m3", 3, 0, 0, 0, 0)

        Assert.Equal("1", child.IDPARENT)
        Assert.Same(parent, child.TASKRowParent)
        Assert.Equal({child}, parent.GetTASKRows())
        Assert.Empty(child.GetTASKRows())
    End Sub

    ''' <summary>Gives each column that takes no DBNull and has no default a value of its type.</summary>
    Private Shared Sub FillRequired(ByVal row As DataRow)
        For Each c As DataColumn In row.Table.Columns
            If Not c.AllowDBNull AndAlso c.DefaultValue Is DBNull.Value Then
                row(c) = If(c.DataType Is GetType(String), CObj("GUID-1"), Activator.CreateInstance(c.DataType))
            End If
        Next
    End Sub
End Class
