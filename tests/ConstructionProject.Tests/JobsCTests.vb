Imports System.Reflection
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports ObjectStrings = ConstructionProject.My.Resources.ObjectDependentStrings

''' <summary>
''' Jobs of TP_UpDown, TP_VisualColumns and TPOther (links between groups, visual columns, field
''' sets, settings, users, feedback) and the autostart script, run as the program runs them.
''' </summary>
Public Class JobsCTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "JobsCTests_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' Each "Вход" task of a group is linked after the "Выход" task that the group it names keeps
    ''' for it; a "Вход" naming a group no task is, is reported in the list of links.
    ''' </summary>
    <Fact>
    Public Sub AddLinksJoinsTheInputAndOutputTasksOfTwoGroupsAndReportsAMissingGroup()
        App.FileNew()
        Dim tasks = App.ActiveProject.Tasks
        Dim add = Sub(name As String, type As String, group As String, indent As Boolean)
                      Dim t = tasks.Add(name)
                      t.Text5 = type
                      t.Text6 = group
                      If indent Then t.OutlineIndent()
                  End Sub
        add("A", ObjectStrings.TP_TASKTYPE_GROUP, "A", False)
        add("A in", ObjectStrings.TP_TASKTYPE_IN, "B", True)
        add("A out", ObjectStrings.TP_TASKTYPE_OUT, "B", False)
        add("A in from C", ObjectStrings.TP_TASKTYPE_IN, "C", False)
        add("B", ObjectStrings.TP_TASKTYPE_GROUP, "B", False)
        tasks(5).OutlineOutdent()
        add("B in", ObjectStrings.TP_TASKTYPE_IN, "A", True)
        add("B out", ObjectStrings.TP_TASKTYPE_OUT, "A", False)

        Dim links As DataTable = Nothing
        WithSettings({"cfTaskType", "Text5", "cfGroup", "Text6"},
                     Sub() Run("TP_BTN_ADDLINKS", Sub(f)
                                                      links = CType(CType(f, CreatedLinks).dgv_Links.DataSource, DataTable)
                                                      f.Close()
                                                  End Sub))

        Assert.Equal("7", CStr(tasks(2).Predecessors))
        Assert.Equal("3", CStr(tasks(6).Predecessors))
        Assert.Equal("", CStr(tasks(4).Predecessors))
        Assert.Equal({"A in: ok", "A in from C: Не найдена группа 'C'", "B in: ok"},
                     links.Rows.Cast(Of DataRow)().Select(Function(r) r("TaskNameIn") & ": " & r("Status")))
    End Sub

    ''' <summary>
    ''' A visual column that reads work takes, on each task, the work of the resource it names,
    ''' in hours.
    ''' </summary>
    <Fact>
    Public Sub UpdateVisualColumnsWritesTheNamedResourcesWorkToItsTasks()
        OpenExample(dir)
        Dim row = SM.FieldSettings.Rows.Add("ON", "Number5", "", Nothing, "RO", "Name", "Excavator crew", "False", "Work")
        Try
            Run("TP_BTN_UPDVISCOLS", AddressOf CloseWindow)

            Dim tasks = App.ActiveProject.Tasks
            Assert.Equal(48.0, CDbl(tasks(2).Number5))
            Assert.Equal(0.0, CDbl(tasks(3).Number5))
        Finally
            SM.FieldSettings.Rows.Remove(row)
            Modules.VisualColumns.LoadSettings()
        End Try
    End Sub

    ''' <summary>
    ''' A column set bound to the project in the visual columns window gives its aliases to the
    ''' custom fields once the window is closed.
    ''' </summary>
    <Fact>
    Public Sub EditVisualColumnsAppliesTheAliasesOfTheBoundColumnSet()
        OpenExample(dir)
        Directory.CreateDirectory(SM.LocalFieldSettingsPath)
        Dim setFile = Path.Combine(SM.LocalFieldSettingsPath, "columns-" & Guid.NewGuid().ToString("N") & ".xml")
        Dim columns As New SettingsTable("VisualColumns")
        columns.Rows.Add("ON", "Text7", "Захватка", "--", "OFF", "Name", "", "False", "Work", "Нет")
        columns.SaveToXml(setFile, "VisualColumns")
        Try
            Run("TP_BTN_EDITVISCOLS", Sub(f)
                                          If TypeOf f Is ManageVisualColumns Then
                                              CType(f, ManageVisualColumns).tsbBind.PerformClick()
                                              f.Close()
                                          Else
                                              ChooseFile(f, setFile.Replace("\", "/"))
                                          End If
                                      End Sub)

            Assert.Equal("Захватка", App.CustomFieldGetName(MSProject.PjCustomField.pjCustomTaskText7))
        Finally
            App.CustomFieldRename(MSProject.PjCustomField.pjCustomTaskText7, "")
            SM.ActiveProjectFieldSettings = String.Empty
            SM.InitCFSettings(False, True, Nothing, False)
            File.Delete(setFile)
        End Try
    End Sub

    ''' <summary>A file that holds no field set is refused by name.</summary>
    <Fact>
    Public Sub LoadFieldSetRefusesAFileThatIsNoFieldSet()
        OpenExample(dir)
        Dim wrong = Path.Combine(dir, "notes.xml")
        File.WriteAllText(wrong, "<notes>not a field set</notes>")

        Dim seen = Run("TP_BTN_LOADCFSET", Sub(f)
                                               If FileDialogOf(f) IsNot Nothing Then ChooseFile(f, wrong) Else f.Close()
                                           End Sub)

        Assert.Equal({"file:notes.xml", "message:" & String.Format(ConstructionProject.My.Resources.strings.ERR_CANT_READ_CUSTOMFIELDS_LOCAL, wrong)}, seen)
    End Sub

    ''' <summary>The reserved fields window lists, on its tabs, the fields reserved on tasks, assignments and resources.</summary>
    <Fact>
    Public Sub ReservedFieldsWindowListsTheReservedFieldsOfEachObject()
        Dim shown As New List(Of String())
        Run("TP_BTN_RESERVEDFIELDS", Sub(f)
                                         Dim form = CType(f, ReservedFieldsForm)
                                         For Each c In {form.ReservedFieldsControl1, form.ReservedFieldsControl2, form.ReservedFieldsControl3}
                                             form.TabControl1.SelectedTab = CType(c.Parent, TabPage)
                                             shown.Add(c.dgvReservedFields.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
                                         Next
                                         f.Close()
                                     End Sub)

        Dim reserved = {ReservedFields.TaskFields, ReservedFields.AssnFields, CType(ReservedFields.ResFields, DataTable)}
        Assert.Equal(reserved.Select(Function(t) t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Name"))).ToArray()), shown)
        Assert.All(shown, Sub(names) Assert.NotEmpty(names))
    End Sub

    ''' <summary>
    ''' A field name changed in the settings window is saved to the shared settings file, from
    ''' which a fresh read gives it back; a name that is no field is refused and not saved.
    ''' </summary>
    <Fact>
    Public Sub SettingsWindowSavesAChangedFieldAndRefusesAnUnknownOne()
        App.FileNew()
        Dim enter = Function(value As String) Sub(f As Form)
                                                  f.Controls.Find("cfGroup", True).Single().Text = value
                                                  Click(f, "bSave")
                                                  If f.Visible Then Click(f, "bCancel")
                                              End Sub
        Dim readBack = Function()
                           Dim store As New SettingsStore(ObjectStrings.settingsLocation, True, App)
                           store.Load()
                           Return store.GetItem("cfGroup")
                       End Function
        WithSharedFolder(
            Sub()
                Assert.Empty(Run("TP_BTN_TPSETTINGS", enter("Text6")).Except({"SettingsMain"}))
                Assert.Equal("Text6", readBack())
                Assert.Equal(App.FieldNameToFieldConstant("Text6"), SM.Group_FieldId)

                Dim seen = Run("TP_BTN_TPSETTINGS", Sub(f) If TypeOf f Is SettingsMain Then enter("Nofield9")(f) Else f.Close())
                Assert.Equal({"message:" & String.Format(ConstructionProject.My.Resources.messages.invalidFieldName, "Nofield9"), "SettingsMain"}, seen)
                Assert.Equal("Text6", readBack())
            End Sub)
    End Sub

#Region "Helpers"
    ''' <summary>Runs the action with the settings named (name, value, …) set, then puts them back.</summary>
    Private Shared Sub WithSettings(pairs As String(), action As Action)
        Dim names = Enumerable.Range(0, pairs.Length \ 2).Select(Function(i) pairs(2 * i)).ToList()
        Dim saved = names.Select(Function(n) SM.settingsStoreManager.GetItem(n)).ToList()
        Try
            For i = 0 To names.Count - 1
                SM.settingsStoreManager.SetItem(names(i), pairs(2 * i + 1))
            Next
            SM.LoadSettings()
            action()
        Finally
            For i = 0 To names.Count - 1
                SM.settingsStoreManager.SetItem(names(i), saved(i))
            Next
            SM.LoadSettings()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the action with a shared folder of its own chosen, as at a start, and the settings
    ''' read from it; then goes back to the settings before.
    ''' </summary>
    Private Sub WithSharedFolder(action As Action)
        Dim saved = SM.DirectorySharingPath
        SM.DirectorySharingPath = Path.Combine(dir, "shared")
        Try
            SM.settingsStoreManager.Load()
            SM.usersSettingsStoreManager.Load()
            action()
        Finally
            SM.DirectorySharingPath = saved
            SM.settingsStoreManager.Load()
            SM.usersSettingsStoreManager.Load()
        End Try
    End Sub

    Private Shared Sub CloseWindow(f As Form)
        f.Close()
    End Sub
#End Region
End Class
