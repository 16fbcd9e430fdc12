' The host: its window. The add-in's ribbons on top (their tabs side by side), the active
' project's view under it: its task list, or its resource sheet when the view applied (from the
' View menu or by ViewApply) is a resource view; the host's own file commands (open, save, save
' as) in its menu. The row of the active cell is shown selected; moving the selection, a host
' command (a view switch) or a ribbon's action (which may change the view, the active cell or its
' task) makes the ribbons ask their callbacks again, as the controls that follow the active cell
' need; a right click on a row shows the host's context menu of a task or a resource with the
' add-in's entries. The view is drawn anew when the project's data changes (a task's or a
' resource's field, a new task, assignment or resource, an undo, a calculation) and when the window
' is activated again, so what the add-in's own windows change shows in it, as the host shows each
' change; while the application's ScreenUpdating is off, a change draws nothing, and turning it on
' again draws the view once.
' Closing a project (File > Close project) or the window (Exit) asks first whether to save each
' changed project, as the host does (Application.FileCloseEx, Quit; Cancel keeps it open); closing
' the window then raises the application's ApplicationBeforeClose and the add-in's Shutdown;
' the add-in's code, whose forms are not the host's window, does not close it.
Imports MSProject = Microsoft.Office.Interop.MSProject

Friend Class HostWindow
    Inherits Form

    Private ReadOnly app As MSProject.Application
    Private ReadOnly addIn As AddInHost
    Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Top, .Height = 170}
    Private ReadOnly taskList As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False}
    Private ReadOnly status As New StatusStrip()
    Private ReadOnly statusText As New ToolStripStatusLabel()
    ''' <summary>While the view is drawn anew: its selection is the active cell's, not the user's choice.</summary>
    Private showing As Boolean

    Friend Sub New(app As MSProject.Application, addIn As AddInHost)
        Me.app = app
        Me.addIn = addIn
        Text = "Project"
        Size = New Size(1200, 760)

        AddHandler taskList.SelectedIndexChanged, AddressOf TaskSelected
        AddHandler taskList.MouseUp, AddressOf ShowContextMenu

        Dim menu As New MenuStrip()
        Dim file As New ToolStripMenuItem("&File")
        file.DropDownItems.Add("&Open...", Nothing, AddressOf OpenFile)
        file.DropDownItems.Add("&Save", Nothing, Sub() Run(Sub() app.FileSave()))
        file.DropDownItems.Add("Save &As...", Nothing, AddressOf SaveFileAs)
        file.DropDownItems.Add("&Close project", Nothing, Sub() Run(Sub() app.FileCloseEx(MSProject.PjSaveType.pjPromptSave)))
        file.DropDownItems.Add("E&xit", Nothing, Sub() Close())
        menu.Items.Add(file)
        Dim view As New ToolStripMenuItem("&View")
        For Each viewName In {"Gantt Chart", "Resource Sheet"}
            view.DropDownItems.Add(viewName, Nothing, Sub() Run(Sub() app.ViewApply(viewName)))
        Next
        menu.Items.Add(view)
        status.Items.Add(statusText)

        Controls.Add(taskList)
        If addIn IsNot Nothing AndAlso addIn.Ribbons.Count > 0 Then Controls.Add(tabs)
        Controls.Add(menu)
        Controls.Add(status)
        MainMenuStrip = menu

        AddHandler app.ProjectTaskNew, Sub(pj, id) If app.ScreenUpdating Then ShowProject()
        AddHandler app.NewProject, Sub(pj) ShowProject()
        AddHandler app.ProjectBeforeOpen, Sub(pj) ShowProject()
        AddHandler app.ProjectAfterSave, Sub() ShowProject()
        AddHandler app.ProjectCalculate, Sub(pj) ShowLater()
        AddHandler app.ProjectBeforeTaskChange, Sub() ShowLater()
        AddHandler app.ProjectBeforeResourceChange, Sub() ShowLater()
        AddHandler app.ProjectAssignmentNew, Sub(pj, id) ShowLater()
        AddHandler app.ScreenUpdated, Sub() ShowLater()
    End Sub

    Private showPending As Boolean
    ''' <summary>As the host shows each change of the project's data: the view drawn anew once the change is done,
    ''' unless screen updating is off by then.</summary>
    Private Sub ShowLater()
        If showPending OrElse Not IsHandleCreated Then Return
        showPending = True
        BeginInvoke(Sub()
                        showPending = False
                        If app.ScreenUpdating Then ShowProject()
                    End Sub)
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        If addIn IsNot Nothing Then
            For Each view In addIn.Ribbons
                AddHandler view.ActionDone, AddressOf ShowAgain
                view.Show(tabs, Me)
            Next
        End If
        ShowProject()
    End Sub

    Protected Overrides Sub OnActivated(e As EventArgs)
        MyBase.OnActivated(e)
        ShowProject()
    End Sub

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        ' The host's window is no form of the add-in's: a Close from the add-in's code (as when it
        ' closes its open forms with a project) leaves it open.
        If addIn IsNot Nothing AndAlso New StackTrace().GetFrames().Any(Function(f) f.GetMethod()?.DeclaringType?.Assembly Is addIn.Assembly) Then
            e.Cancel = True
            Return
        End If
        If Not app.Quit() Then
            e.Cancel = True
            Return
        End If
        MyBase.OnFormClosing(e)
    End Sub

    Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
        If addIn IsNot Nothing Then addIn.Shutdown()
        MyBase.OnFormClosed(e)
    End Sub

    ''' <summary>The active view of the active project: its resources in a resource view, else its tasks, indented by outline level;
    ''' the row of the active cell selected.</summary>
    Private Sub ShowProject()
        Dim p = app.ActiveProject
        showing = True
        taskList.BeginUpdate()
        taskList.Items.Clear()
        Dim headers = If(OnResources(), {"ID", "Name", "Type", "Material Label", "Initials", "Std. Rate", "Code"}, {"ID", "Name", "Duration", "Start", "Finish", "Resource Names"})
        If Not taskList.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text).SequenceEqual(headers) Then
            taskList.Columns.Clear()
            For Each header In headers
                taskList.Columns.Add(header, If(header = "Name", 300, If(header = "ID", 50, 130)))
            Next
        End If
        If p Is Nothing Then
            Text = "Project"
            statusText.Text = "No project open" & If(addIn Is Nothing, " - no add-in", "")
        Else
            Text = p.Name & " - Project"
            Dim minutesPerDay = If(IsNumeric(p.HoursPerDay) AndAlso CDbl(p.HoursPerDay) > 0, CDbl(p.HoursPerDay) * 60, 480)
            If OnResources() Then
                For Each r As MSProject.Resource In p.Resources
                    Dim row As New ListViewItem(CStr(r.ID))
                    row.SubItems.Add(CStr(r.Name))
                    row.SubItems.Add(r.Type.ToString().Replace("pjResourceType", ""))
                    row.SubItems.Add(CStr(r.MaterialLabel))
                    row.SubItems.Add(CStr(r.Initials))
                    row.SubItems.Add(CStr(r.StandardRate))
                    row.SubItems.Add(CStr(r.Code))
                    row.Tag = r
                    taskList.Items.Add(row)
                Next
            Else
                For Each t As MSProject.Task In p.Tasks
                    Dim row As New ListViewItem(CStr(t.ID))
                    row.SubItems.Add(New String(" "c, 4 * Math.Max(0, t.OutlineLevel - 1)) & CStr(t.Name))
                    row.SubItems.Add(If(IsNumeric(t.Duration), (CDbl(t.Duration) / minutesPerDay).ToString("0.##") & " d", ""))
                    row.SubItems.Add(If(TypeOf t.Start Is Date, CDate(t.Start).ToString("g"), CStr(t.Start)))
                    row.SubItems.Add(If(TypeOf t.Finish Is Date, CDate(t.Finish).ToString("g"), CStr(t.Finish)))
                    row.SubItems.Add(t.ResourceNames)
                    If t.Summary Then row.Font = New Font(taskList.Font, FontStyle.Bold)
                    row.Tag = t
                    taskList.Items.Add(row)
                Next
            End If
            statusText.Text = p.FullName & "  |  " & p.Tasks.Cast(Of Object)().Count() & " tasks, " & p.Resources.Count & " resources" &
                If(addIn Is Nothing, "  |  no add-in", "")
            Dim current = If(OnResources(), CObj(app.ActiveCell.Resource), app.ActiveCell.Task)
            For Each row As ListViewItem In taskList.Items
                row.Selected = current IsNot Nothing AndAlso row.Tag Is current
            Next
        End If
        taskList.EndUpdate()
        showing = False
    End Sub

    ''' <summary>Whether the active project's view lists resources (Resource Sheet, Resource Usage...).</summary>
    Private Function OnResources() As Boolean
        Return app.ActiveProject IsNot Nothing AndAlso CStr(app.ActiveProject.CurrentView).StartsWith("Resource", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>Moves the active cell to the row chosen; the ribbons ask their callbacks again.</summary>
    Private Sub TaskSelected(sender As Object, e As EventArgs)
        If showing OrElse taskList.SelectedItems.Count = 0 Then Return
        If OnResources() Then
            app.SelectRow(taskList.SelectedIndices(0) + 1, False)
        Else
            app.SelectTaskRow(taskList.SelectedIndices(0) + 1)
        End If
        If addIn IsNot Nothing Then addIn.Ribbons.ForEach(Sub(v) v.Invalidate())
    End Sub

    ''' <summary>A right click selects the row under the mouse and shows the context menu of a task
    ''' or a resource with the entries the add-in's markup adds to it.</summary>
    Private Sub ShowContextMenu(sender As Object, e As MouseEventArgs)
        Dim hit = taskList.GetItemAt(e.X, e.Y)
        If e.Button <> MouseButtons.Right OrElse hit Is Nothing OrElse addIn Is Nothing Then Return
        hit.Selected = True
        Dim menu As New ContextMenuStrip()
        For Each view In addIn.Ribbons
            view.AddContextMenu(If(OnResources(), "ContextMenuResource", "ContextMenuTask"), menu.Items)
        Next
        If menu.Items.Count > 0 Then menu.Show(taskList, e.Location)
    End Sub

    Private Sub OpenFile(sender As Object, e As EventArgs)
        Using d As New OpenFileDialog With {.Filter = "Project files (*.xml;*.mpp)|*.xml;*.mpp|All files|*.*"}
            If d.ShowDialog(Me) = DialogResult.OK Then Run(Sub() app.FileOpenEx(d.FileName))
        End Using
    End Sub

    Private Sub SaveFileAs(sender As Object, e As EventArgs)
        Using d As New SaveFileDialog With {.Filter = "Project files (*.xml;*.mpp)|*.xml;*.mpp|All files|*.*"}
            If d.ShowDialog(Me) = DialogResult.OK Then Run(Sub() app.FileSaveAs(d.FileName))
        End Using
    End Sub

    ''' <summary>Runs a host command; its error is shown, as the host shows it.</summary>
    Private Sub Run(command As Action)
        Try
            command()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Project", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ShowAgain()
    End Sub

    ''' <summary>The view drawn anew and the ribbons asked again: the view, the active cell or the task under it may have changed.</summary>
    Private Sub ShowAgain()
        ShowProject()
        If addIn IsNot Nothing Then addIn.Ribbons.ForEach(Sub(v) v.Invalidate())
    End Sub
End Class
