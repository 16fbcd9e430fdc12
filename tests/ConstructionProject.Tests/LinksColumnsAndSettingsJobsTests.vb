Imports System.Reflection
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports ObjectStrings = ConstructionProject.My.Resources.ObjectDependentStrings

''' <summary>
''' Jobs of TP_UpDown, TP_VisualColumns and TPOther (links between groups, visual columns, field
''' sets, settings, users, feedback) and the autostart script, run as the program runs them.
''' </summary>
Public Class LinksColumnsAndSettingsJobsTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "LinksColumnsAndSettingsJobsTests_" & Guid.NewGuid().ToString("N"))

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
    ''' custom fields once the window is closed; "Применить", as a double click on the row, opens
    ''' its column in the column's editor with its alias and the resource group it is linked to. A
    ''' column typed into the new row of a Russian session with the type "Затраты", once the new row
    ''' has been entered and left untouched and after a field that has a row and a name that is no field were typed there and refused,
    ''' is stored on "Выход" and filled by "Обновить столбцы" with the cost of the resource it names.
    ''' </summary>
    <Fact>
    Public Sub EditVisualColumnsAppliesTheAliasesOfTheBoundColumnSet()
        OpenExample(dir)
        Dim language = Threading.Thread.CurrentThread.CurrentUICulture
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("ru-RU")
        App.ActiveProject.Resources(1).Group = "Машины и механизмы"
        Directory.CreateDirectory(SM.LocalFieldSettingsPath)
        Dim setFile = Path.Combine(SM.LocalFieldSettingsPath, "columns-" & Guid.NewGuid().ToString("N") & ".xml")
        Dim columns As New SettingsTable("VisualColumns")
        columns.Rows.Add("ON", "Text7", "Захватка", "--", "OFF", "Group", "Машины и механизмы", "False", "Work", "Нет")
        columns.SaveToXml(setFile, "VisualColumns")
        StartFileDialogsIn(dir)
        Try
            Dim shown As New List(Of String)
            Run("TP_BTN_EDITVISCOLS", Sub(f)
                                          If TypeOf f Is ManageVisualColumns Then
                                              Try
                                                  CType(f, ManageVisualColumns).tsbBind.PerformClick()
                                                  CType(f, ManageVisualColumns).SettingsGridView.Rows(0).Selected = True
                                                  Click(f, "Button1") ' "Применить" opens the column's editor
                                                  GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                                                      Invoke(CType(f, ManageVisualColumns).SettingsGridView, {New DataGridViewCellEventArgs(0, 0)})
                                              Finally
                                                  f.Close()
                                              End Try
                                          ElseIf TypeOf f Is EditVisualColumns Then
                                              shown.Add(CType(f, EditVisualColumns).fieldAliasBox.Text & ": " & CType(f, EditVisualColumns).resourceList.SelectedValue)
                                              f.Close()
                                          Else
                                              ChooseFile(f, setFile.Replace("\", "/"))
                                          End If
                                      End Sub)

            Assert.Equal("Захватка", App.CustomFieldGetName(MSProject.PjCustomField.pjCustomTaskText7))
            Assert.Equal({"Захватка: Машины и механизмы", "Захватка: Машины и механизмы"}, shown)

            Run("TP_BTN_EDITVISCOLS", Sub(f)
                                          If TypeOf f IsNot ManageVisualColumns Then f.DialogResult = DialogResult.Cancel : Return
                                          Dim g = CType(f, ManageVisualColumns).SettingsGridView, n = g.NewRowIndex
                                          Try
                                              g.CurrentCell = g(0, n) : g.CurrentCell = g(0, 0) ' the new row left untouched
                                              For Each typed In {"0:Text7", "0:Text99", "2:Экскаватор", "0:Number8", "4:Excavator crew", "5:Затраты"} ' a field that has a row, a name that is no field (both refused), the title before the field
                                                  g.CurrentCell = g(CInt(typed.Split(":"c)(0)), n)
                                                  g.BeginEdit(True)
                                                  Dim list = TryCast(g.EditingControl, ComboBox)
                                                  If list IsNot Nothing Then list.SelectedIndex = list.FindStringExact(typed.Split(":"c)(1)) Else g.EditingControl.Text = typed.Split(":"c)(1)
                                                  g.EndEdit()
                                              Next
                                          Finally
                                              CType(f, ManageVisualColumns).Quit.PerformClick() ' "Выход"
                                          End Try
                                      End Sub)
            Run("TP_BTN_UPDVISCOLS", AddressOf CloseWindow)
            Assert.Equal(2160.0, CDbl(App.ActiveProject.Tasks(2).Number8))
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = language
            SM.ActiveProjectFieldSettings = String.Empty
            SM.InitCFSettings(False, True, Nothing, False)
            File.Delete(setFile)
        End Try
    End Sub

    ''' <summary>
    ''' Once the visual columns window is closed and the columns read again, the resource budget's
    ''' calculations no longer reuse the calculator made for that reading.
    ''' </summary>
    <Fact>
    Public Sub EditVisualColumnsLeavesNoCalculatorForLaterCalculations()
        OpenExample(dir)

        Run("TP_BTN_EDITVISCOLS", AddressOf CloseWindow)

        Assert.False(SM.RBMKeepProjCalc)
    End Sub

    ''' <summary>Saving an edited column keeps the field's reservation, which the editor does not show.</summary>
    <Fact>
    Public Sub EditVisualColumnsKeepsTheReservationOfTheEditedField()
        OpenExample(dir)
        App.ActiveProject.Resources(1).Group = "Machines"
        Dim setFile = Path.Combine(dir, "columns.xml")
        Dim columns As New SettingsTable("VisualColumns")
        columns.Rows.Add("OFF", "Text7", "Optimistic", "RISK.TRMOptDuration", "OFF", "Group", "Machines", "False", "Work", "No")
        columns.AcceptChanges()
        Dim status As String = Nothing
        Using answerer As New DialogAnswerer(Sub(f)
                                                 Dim editor = CType(f, EditVisualColumns)
                                                 editor.fieldBox.SelectedValue = "Text7"
                                                 editor.fieldAliasBox.Text = "Optimistic duration"
                                                 Click(f, "ok_button")
                                                 status = editor.StatusLabel.Text
                                                 f.Close()
                                             End Sub),
              form As New EditVisualColumns(columns, setFile, "VisualColumns")
            form.ShowDialog()
        End Using

        Assert.Equal(ConstructionProject.My.Resources.messages.VC_change, status)
        Assert.Equal({"Optimistic duration", "RISK.TRMOptDuration"}, {CStr(columns.Rows(0)("FieldAlias")), CStr(columns.Rows(0)("ReservedBy"))})
    End Sub

    ''' <summary>A file that holds no field set is refused by name.</summary>
    <Fact>
    Public Sub LoadFieldSetRefusesAFileThatIsNoFieldSet()
        OpenExample(dir)
        Dim wrong = Path.Combine(dir, "notes.xml")
        File.WriteAllText(wrong, "<notes>not a field set</notes>")
        StartFileDialogsIn(dir)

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
                                                  If TypeOf f IsNot SettingsMain Then
                                                      f.Close()
                                                      Return
                                                  End If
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
                Assert.Equal({"SettingsMain"}, Run("TP_BTN_TPSETTINGS", enter("Text6")))
                Assert.Equal("Text6", readBack())
                Assert.Equal(App.FieldNameToFieldConstant("Text6"), SM.Group_FieldId)

                Dim seen = Run("TP_BTN_TPSETTINGS", enter("Nofield9"))
                Assert.Equal({"message:" & String.Format(ConstructionProject.My.Resources.messages.invalidFieldName, "Nofield9"), "SettingsMain"}, seen)
                Assert.Equal("Text6", readBack())
            End Sub)
    End Sub

    ''' <summary>
    ''' A user added in the users window is kept and listed in the ribbon's user list; an empty
    ''' login is refused and the adding window waits for one.
    ''' </summary>
    <Fact>
    Public Sub UserManagementAddsAUserAndRefusesAnEmptyLogin()
        Dim savedList = User.LoadList()
        Dim savedUsers = SM.UserList
        Try
            Dim seen = Run("TP_BTN_USERMANAGMENT",
                           Sub(f)
                               If TypeOf f Is UserManagement Then
                                   CType(f, UserManagement).tsbAddUser.PerformClick()
                                   Click(f, "bSave")
                               ElseIf TypeOf f Is UserСhoice Then
                                   Click(f, "bOk")
                                   CType(f, UserСhoice).tbLogin.Text = "prorab"
                                   Click(f, "bOk")
                               Else
                                   f.Close()
                               End If
                           End Sub)

            Assert.Equal({"message:" & ConstructionProject.My.Resources.strings.LAB_ERROR & ": " & ConstructionProject.My.Resources.messages.DataEmpty, "UserСhoice", "UserManagement"}, seen)
            Assert.Contains("prorab", User.LoadList().Select(Function(u) u.Login))
            Dim ribbon As New Ribbon()
            Assert.Contains("prorab", Enumerable.Range(0, ribbon.Ribbon_GetItemCount(Nothing)).Select(Function(i) ribbon.Ribbon_GetItemLabel(Nothing, i)))
        Finally
            User.SaveList(savedList)
            SM.UserList = savedUsers
        End Try
    End Sub

    ''' <summary>
    ''' Feedback goes by mail to the support address through the SMTP server of the settings, with
    ''' the settings and the current project zipped as attachments; a subject under ten letters is
    ''' refused first.
    ''' </summary>
    <Fact>
    Public Sub FeedbackMailWithItsAttachmentsReachesTheSmtpServer()
        OpenExample(dir)
        Dim listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim received = Threading.Tasks.Task.Run(Function() ReceiveOneMail(listener))
        Dim settings = ConstructionProject.My.MySettings.Default
        Dim saved = {settings("supSMTP"), settings("supSMTPp")}
        settings("supSMTP") = "127.0.0.1"
        settings("supSMTPp") = CType(listener.LocalEndpoint, System.Net.IPEndPoint).Port
        Try
            Dim seen = Run("TP_BTN_FEEDBACK", Sub(f)
                                                  If TypeOf f Is FeedBack Then
                                                      Dim fb = CType(f, FeedBack)
                                                      fb.tb_title.Text = "Too short"
                                                      fb.tb_message.Text = "Links vanish after the project is saved."
                                                      fb.cbAddProject.Checked = True
                                                      fb.rbCurrentProject.Checked = True
                                                      Click(f, "btn_send")
                                                      fb.tb_title.Text = "Links vanish"
                                                      Click(f, "btn_send")
                                                  Else
                                                      f.Close()
                                                  End If
                                              End Sub)

            Assert.Equal({"message:" & ConstructionProject.My.Resources.strings.FeedBack_SubjectLen, "message:" & ConstructionProject.My.Resources.messages.MailSent, "FeedBack"}, seen)
            Assert.True(received.Wait(TimeSpan.FromSeconds(30)))
            Dim mail = MimeKit.MimeMessage.Load(New MemoryStream(Text.Encoding.UTF8.GetBytes(received.Result)))
            Assert.EndsWith("Links vanish", mail.Subject)
            Assert.Equal(settings.supMailAddress, mail.To.Mailboxes.Single().Address)
            Assert.Contains("Links vanish after the project is saved.", mail.TextBody)
            Assert.Equal({"Settings.zip", "Project.zip"}, mail.Attachments.Select(Function(a) a.ContentDisposition.FileName))
        Finally
            settings("supSMTP") = saved(0)
            settings("supSMTPp") = saved(1)
            listener.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' The autostart script of the user's settings folder, run as the start runs it, opens the
    ''' project beside it, sets a field and checks it twice, and its lines, the checks' results
    ''' and its echo are in the log window; its close of the changed project asks to save it, and
    ''' Cancel keeps it open.
    ''' </summary>
    <Fact>
    Public Sub AutostartScriptRunsItsCommandsAndLogsThem()
        Dim seen As List(Of String) = Nothing
        WithSharedFolder(
            Sub()
                Dim script = SM.LocalSettingsPath & "\autostart"
                File.Copy(RepoFile("stubs", "ProjectHost", "example.xml"), SM.LocalSettingsPath & "\example.xml")
                File.WriteAllLines(script, {"# checks at the start", "open example.xml", "set_task_field 2 Number1 12",
                                            "check_task_field 2 Number1 12 0", "check_task_field 2 Number1 99 0", "echo autostart-done", "close"})
                Using answerer As New DialogAnswerer(Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick())
                    Call New ScriptedTest(True).Run(script, Nothing)
                    seen = answerer.Seen
                End Using
            End Sub)

        Assert.Equal({"message:Do you want to save changes to 'example.xml'?"}, seen)
        Assert.Equal("example.xml", CStr(App.ActiveProject.Name))
        Assert.Equal(12.0, CDbl(App.ActiveProject.Tasks(2).Number1))
        Run("TP_BTN_LOG", AddressOf CloseWindow)
        Dim log = System.Windows.Forms.Application.OpenForms.OfType(Of GlobalLogView)().Last()
        Dim text = log.Controls.OfType(Of TextBox)().Single().Text
        log.Close()
        Dim at = Function(line As String) text.IndexOf(line, StringComparison.Ordinal)
        Assert.True(0 <= at("Command: 'open' 'example.xml'"), text)
        Assert.InRange(at("Test passed."), at("Command: 'check_task_field' '2' 'Number1' '12' '0'"), at("Test failed."))
        Assert.InRange(at("autostart-done"), at("Command: 'check_task_field' '2' 'Number1' '99' '0'"), text.Length)
    End Sub

#Region "Helpers"
    ''' <summary>Runs the action with the settings named (name, value, …) set, then puts them back.</summary>
    Private Shared Sub WithSettings(pairs As String(), action As Action)
        Dim names = Enumerable.Range(0, pairs.Length \ 2).Select(Function(i) pairs(2 * i)).ToList()
        Dim saved = names.Select(Function(n) SM.settingsStoreManager.GetItem(n)).ToList()
        Dim ids = FieldIds()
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
            RestoreFieldIds(ids)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the action with a shared folder of its own chosen, as at a start, and the settings
    ''' read from it; then goes back to the settings before.
    ''' </summary>
    Private Sub WithSharedFolder(action As Action)
        Dim saved = SM.DirectorySharingPath
        SM.DirectorySharingPath = Path.Combine(dir, "shared")
        Dim ids = FieldIds()
        Try
            SM.settingsStoreManager.Load()
            SM.usersSettingsStoreManager.Load()
            action()
        Finally
            SM.DirectorySharingPath = saved
            SM.settingsStoreManager.Load()
            SM.usersSettingsStoreManager.Load()
            RestoreFieldIds(ids)
        End Try
    End Sub

    ''' <summary>
    ''' The field ids the settings give; an emptied setting leaves its id as it was, so a test
    ''' that sets one puts the ids back.
    ''' </summary>
    Private Shared Function FieldIds() As Dictionary(Of FieldInfo, Object)
        Return GetType(SM).GetFields(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).
            Where(Function(f) f.FieldType Is GetType(Integer) AndAlso f.Name.EndsWith("FieldId")).ToDictionary(Function(f) f, Function(f) f.GetValue(Nothing))
    End Function

    Private Shared Sub RestoreFieldIds(ids As Dictionary(Of FieldInfo, Object))
        For Each id In ids
            id.Key.SetValue(Nothing, id.Value)
        Next
    End Sub

    ''' <summary>Plays an SMTP server for one mail and gives back what it was sent after DATA.</summary>
    Private Shared Function ReceiveOneMail(listener As System.Net.Sockets.TcpListener) As String
        Using client = listener.AcceptTcpClient(), stream = client.GetStream(),
              reader As New StreamReader(stream, Text.Encoding.ASCII), writer As New StreamWriter(stream, Text.Encoding.ASCII) With {.NewLine = vbCrLf, .AutoFlush = True}
            writer.WriteLine("220 localhost")
            Dim data As New Text.StringBuilder
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing OrElse line.StartsWith("QUIT") Then Exit Do
                If line.StartsWith("DATA") Then
                    writer.WriteLine("354 go on")
                    line = reader.ReadLine()
                    While line <> "."
                        data.AppendLine(If(line.StartsWith(".."), line.Substring(1), line))
                        line = reader.ReadLine()
                    End While
                End If
                writer.WriteLine("250 OK")
            Loop
            writer.WriteLine("221 bye")
            Return data.ToString()
        End Using
    End Function

    Private Shared Sub CloseWindow(f As Form)
        f.Close()
    End Sub
#End Region
End Class
