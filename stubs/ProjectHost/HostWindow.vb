' The host: its window. The add-in's ribbons on top (their tabs side by side), the active
' project's task list under it, and the host's own file commands (open, save, save as) in its
' menu. Closing the window raises the application's ApplicationBeforeClose and then the
' add-in's Shutdown.
Imports MSProject = Microsoft.Office.Interop.MSProject

Friend Class HostWindow
    Inherits Form

    Private ReadOnly app As MSProject.Application
    Private ReadOnly addIn As AddInHost
    Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Top, .Height = 170}
    Private ReadOnly taskList As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False}
    Private ReadOnly status As New StatusStrip()
    Private ReadOnly statusText As New ToolStripStatusLabel()
    Private ReadOnly ribbonViews As New List(Of RibbonView)

    Friend Sub New(app As MSProject.Application, addIn As AddInHost)
        Me.app = app
        Me.addIn = addIn
        Text = "Project"
        Size = New Size(1200, 760)

        For Each header In {"ID", "Name", "Duration", "Start", "Finish", "Resource Names"}
            taskList.Columns.Add(header, If(header = "Name", 300, If(header = "ID", 50, 130)))
        Next
        AddHandler taskList.SelectedIndexChanged, AddressOf TaskSelected

        Dim menu As New MenuStrip()
        Dim file As New ToolStripMenuItem("&File")
        file.DropDownItems.Add("&Open...", Nothing, AddressOf OpenFile)
        file.DropDownItems.Add("&Save", Nothing, Sub() Run(Sub() app.FileSave()))
        file.DropDownItems.Add("Save &As...", Nothing, AddressOf SaveFileAs)
        file.DropDownItems.Add("&Close project", Nothing, Sub() Run(Sub() app.FileCloseEx(MSProject.PjSaveType.pjPromptSave)))
        file.DropDownItems.Add("E&xit", Nothing, Sub() Close())
        menu.Items.Add(file)
        status.Items.Add(statusText)

        Controls.Add(taskList)
        If addIn IsNot Nothing AndAlso addIn.Ribbons.Count > 0 Then Controls.Add(tabs)
        Controls.Add(menu)
        Controls.Add(status)
        MainMenuStrip = menu

        AddHandler app.ProjectTaskNew, Sub(pj, id) ShowProject()
        AddHandler app.NewProject, Sub(pj) ShowProject()
        AddHandler app.ProjectBeforeOpen, Sub(pj) ShowProject()
        AddHandler app.ProjectAfterSave, Sub() ShowProject()
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        If addIn IsNot Nothing Then
            For Each ribbon In addIn.Ribbons
                Dim view As New RibbonView(ribbon, tabs, Me)
                AddHandler view.ActionDone, AddressOf ShowProject
                ribbonViews.Add(view)
            Next
        End If
        ShowProject()
    End Sub

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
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

    ''' <summary>The active project's tasks, indented by outline level.</summary>
    Private Sub ShowProject()
        Dim p = app.ActiveProject
        taskList.BeginUpdate()
        taskList.Items.Clear()
        If p Is Nothing Then
            Text = "Project"
            statusText.Text = "No project open" & If(addIn Is Nothing, " - no add-in", "")
        Else
            Text = p.Name & " - Project"
            Dim minutesPerDay = If(IsNumeric(p.HoursPerDay) AndAlso CDbl(p.HoursPerDay) > 0, CDbl(p.HoursPerDay) * 60, 480)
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
            statusText.Text = p.FullName & "  |  " & p.Tasks.Count & " tasks, " & p.Resources.Count & " resources" &
                If(addIn Is Nothing, "  |  no add-in", "")
        End If
        taskList.EndUpdate()
    End Sub

    Private Sub TaskSelected(sender As Object, e As EventArgs)
        If taskList.SelectedItems.Count = 0 Then Return
        app.SelectTaskRow(CType(taskList.SelectedItems(0).Tag, MSProject.Task).ID)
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
        ShowProject()
    End Sub
End Class
