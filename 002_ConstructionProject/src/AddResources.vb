Imports Microsoft.Office.Interop

Namespace Smeta
    ''' <summary>
    ''' The resources of an estimate file (code, name, unit, type, cost), shown beside the plan so
    ''' that they can be assigned to the selected task: "Назначить" (or a double click) assigns the
    ''' chosen resource, taking the plan's resource with the same code or adding it.
    ''' </summary>
    Public Class AddResources
        Inherits Form

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                        .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .RowHeadersVisible = False}
        Private ReadOnly resources As New DataView

        Public Sub New(ByVal path As String)
            Text = IO.Path.GetFileName(path)
            Size = New Size(600, 400)
            FormBorderStyle = FormBorderStyle.SizableToolWindow
            Dim assign As New Button With {.Text = "Назначить", .Dock = DockStyle.Bottom}
            Controls.AddRange(New Control() {grid, assign})
            AddHandler assign.Click, Sub(s, e) AssignSelected()
            AddHandler grid.CellDoubleClick, Sub(s, e) AssignSelected()

            Dim ardoc = New ARPSDoc(ARPSDoc.SmetaLoadSettings.LoadSettings())
            Dim loader As ARPSScheme.Loader = ARPSScheme.Loader.Create(ardoc, Nothing)
            If loader IsNot Nothing AndAlso loader.Load Then
                Dim dsFile As New dsARPS
                Dim saver As New ARPStoDataSetSaver(ardoc, dsFile)
                saver.Save()
                resources.Table = dsFile.Resource
                resources.RowFilter = "Storno=0"
                resources.Sort = "SumCost DESC"
            End If
            grid.DataSource = resources
        End Sub

        Private Sub AssignSelected()
            If grid.CurrentRow Is Nothing Then Exit Sub
            Dim row = CType(CType(grid.CurrentRow.DataBoundItem, DataRowView).Row, dsARPS.ResourceRow)
            Dim app As MSProject.Application = PPInterop.application
            If app.ActiveProject Is Nothing OrElse app.ActiveCell Is Nothing OrElse app.ActiveCell.Task Is Nothing Then
                MsgBox(My.Resources.messages.ULTRA_no_opened_project)
                Exit Sub
            End If
            Dim res As MSProject.Resource = Nothing
            For Each r As MSProject.Resource In app.ActiveProject.Resources
                If r IsNot Nothing AndAlso r.Code = row.Code Then res = r : Exit For
            Next
            If res Is Nothing Then
                res = app.ActiveProject.Resources.Add(row.Name)
                res.Code = row.Code
                res.Type = CType(row.MSPResType, MSProject.PjResourceTypes)
                If res.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then res.MaterialLabel = row.Measure
            End If
            app.ActiveCell.Task.Assignments.Add(ResourceID:=res.ID)
        End Sub
    End Class
End Namespace
