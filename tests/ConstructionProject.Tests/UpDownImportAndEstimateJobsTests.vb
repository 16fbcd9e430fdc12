Imports System.Reflection
Imports System.Text
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' Jobs of TP_UpDown, TpImportExport and TP_Smeta run by their ids through CallbackRegistrator
''' against the host with a project open; the user's part in their dialogs is played by a timer
''' that picks the file in a file dialog and closes every other window.
''' </summary>
Public Class UpDownImportAndEstimateJobsTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "UpDownImportAndEstimateJobsTests_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Directory.Delete(dir, True)
        ' The licence type a job read is cached; the next reader looks it up again.
        SM.CurrLicense = String.Empty
        LicenseRestrictions.currentLic = String.Empty
    End Sub

    ''' <summary>
    ''' Deleting links clears the predecessors of the tasks the task-type field marks as input and
    ''' leaves the others'; with no task-type field set the job changes nothing.
    ''' </summary>
    <Fact>
    Public Sub DeleteLinksClearsOnlyInputTasksPredecessors()
        App.FileNew()
        Dim tasks = {"Земляные работы", "Фундамент", "Каркас"}.Select(Function(n) App.ActiveProject.Tasks.Add(n)).ToList()
        tasks(1).Predecessors = "1"
        tasks(2).Predecessors = "1"
        tasks(1).Text5 = ConstructionProject.My.Resources.ObjectDependentStrings.TP_TASKTYPE_IN

        Dim saved = SM.settingsStoreManager.GetItem("cfTaskType")
        Try
            SM.settingsStoreManager.SetItem("cfTaskType", "")
            SM.LoadSettings()
            Run("TP_BTN_DELLINKS", Nothing)
            Assert.Equal("1", CStr(tasks(1).Predecessors))

            SM.settingsStoreManager.SetItem("cfTaskType", "Text5")
            SM.LoadSettings()
            Dim seen = Run("TP_BTN_DELLINKS", Nothing)
            Assert.Empty(seen)
            Assert.Equal("", CStr(tasks(1).Predecessors))
            Assert.Equal("1", CStr(tasks(2).Predecessors))
        Finally
            SM.settingsStoreManager.SetItem("cfTaskType", saved)
            SM.LoadSettings()
        End Try
    End Sub

    ''' <summary>
    ''' Undoing a group, once the user agrees, puts one task of the group's name in place of the
    ''' summary task and the tasks under it; a later task's link to a task deleted goes with it.
    ''' </summary>
    <Fact>
    Public Sub UndoGroupLeavesOneTaskInPlaceOfTheSummary()
        OpenExample(dir)
        Dim names = App.ActiveProject.Tasks.Cast(Of MSProject.Task)().Select(Function(t) CStr(t.Name)).ToArray()
        App.ActiveProject.Tasks.Add("Монтаж").OutlineIndent()
        Dim roof = App.ActiveProject.Tasks.Add("Кровля")
        roof.OutlineOutdent()
        roof.Predecessors = CStr(names.Length + 1)
        App.SelectTaskRow(names.Length)

        Dim seen = Run("TP_BTN_UNDOSUBPROJ", Nothing, "Yes")

        Assert.Empty(seen)
        Assert.Equal(names.Concat({"Кровля"}), App.ActiveProject.Tasks.Cast(Of MSProject.Task)().Select(Function(t) CStr(t.Name)))
        Assert.False(App.ActiveProject.Tasks(names.Length).Summary)
        Assert.Equal("", CStr(roof.Predecessors))
    End Sub

    ''' <summary>
    ''' Undoing an inserted subproject with no cost field set, once the user agrees, puts a task
    ''' of the subproject's name in its place and deletes the subproject's file.
    ''' </summary>
    <Fact>
    Public Sub UndoSubprojectWithNoCostFieldPutsATaskInItsPlace()
        Dim subproject = Path.Combine(dir, "Roof - example.mpp")
        File.Copy(RepoFile("stubs", "ProjectHost", "example.xml"), subproject)
        OpenExample(dir)
        App.SelectTaskRow(5)
        App.ConsolidateProjects(subproject, AttachToSources:=True, HideSubtasks:=True)
        App.SelectTaskRow(App.ActiveProject.Tasks(5).Index)

        Dim saved = SM.settingsStoreManager.GetItem("cfCost")
        Try
            SM.settingsStoreManager.SetItem("cfCost", "")
            SM.LoadSettings()
            Dim seen = Run("TP_BTN_UNDOSUBPROJ", Nothing, "Yes")

            Assert.Empty(seen)
            Assert.Equal({"Roof", ""}, {CStr(App.ActiveProject.Tasks(5).Name), CStr(App.ActiveProject.Tasks(5).Subproject)})
            Assert.False(File.Exists(subproject))
        Finally
            SM.settingsStoreManager.SetItem("cfCost", saved)
            SM.LoadSettings()
        End Try
    End Sub

    ''' <summary>The Primavera export writes the chosen .xer file with a TASK row for each task.</summary>
    <Fact>
    Public Sub XerExportWritesEachTaskToTheChosenFile()
        OpenExample(dir)
        Dim target = Path.Combine(dir, "out.xer")

        Run("TP_BTN_EXPORTXER", target)

        Assert.True(File.Exists(target))
        Dim text = File.ReadAllText(target, Encoding.GetEncoding(1251))
        Assert.Contains("%T" & vbTab & "TASK", text)
        For Each t As MSProject.Task In App.ActiveProject.Tasks
            Assert.Contains(vbTab & t.Name & vbTab, text)
        Next
    End Sub

    ''' <summary>
    ''' A field marked for the Primavera export gets a UDFVALUE row for each task of the TASK table
    ''' and none for the summary task, which goes to the WBS table.
    ''' </summary>
    <Fact>
    Public Sub XerExportWritesFieldValuesOnlyForTheTasksOfTheTaskTable()
        OpenExample(dir)
        Dim target = Path.Combine(dir, "out.xer")
        Dim row = SM.FieldSettings.Rows.Add("ON", "Number5", "", Nothing, "OFF", Nothing, Nothing, Nothing, Nothing, ConstructionProject.My.Resources.ApplicationDependentStrings.YES)
        Dim empty = SM.FieldSettings.Empty
        SM.FieldSettings.Empty = False
        Try
            Run("TP_BTN_EXPORTXER", target)
        Finally
            SM.FieldSettings.Rows.Remove(row)
            SM.FieldSettings.Empty = empty
        End Try

        Dim tables = File.ReadAllText(target, Encoding.GetEncoding(1251)).Replace(vbCr, "").Split({"%T" & vbTab}, StringSplitOptions.None)
        Dim column = Function(table As String, field As String)
                         Dim lines = tables.Single(Function(t) t.StartsWith(table & vbLf)).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
                         Dim i = Array.IndexOf(lines(1).Split(vbTab), field)
                         Return lines.Where(Function(l) l.StartsWith("%R")).Select(Function(l) l.Split(vbTab)(i)).ToArray()
                     End Function
        Assert.Equal(column("TASK", "task_id"), column("UDFVALUE", "fk_id"))
    End Sub

    ''' <summary>
    ''' Import by e-mail opens the list of received documents even when no mail server is set up
    ''' (the port is read when the inbox is opened); a document received earlier and not loaded
    ''' yet, kept in the list's file as "Получить" writes it, is listed again.
    ''' </summary>
    <Fact>
    Public Sub ImportByEmailOpensTheReceivedDocumentsList()
        OpenExample(dir)
        Dim list = SM.LocalSettingsPath & "\IncomingDocs.xml", kept = If(File.Exists(list), File.ReadAllBytes(list), Nothing)
        File.Delete(list)
        Dim received = New LocalMailManager().IncomingDocs
        received.Rows.Add(Nothing, "plan.xlsx", "plan.xlsx", Path.Combine(dir, "plan.xlsx"), "site@example.test", "Site", Date.Now)
        ConfigManager.SaveDataST(list, "IncomingDocs", received)
        Dim listed = -1
        Try
            Dim seen = Harness.Run("Excel_ImportByEmail", Sub(f)
                                                              listed = CType(f, LoadFromMailer).DocumentsGridView.Rows.Count
                                                              f.Close()
                                                          End Sub)

            Assert.Equal({"LoadFromLocalReceiver"}, seen)
            Assert.Equal(1, listed)
        Finally
            If kept Is Nothing Then File.Delete(list) Else File.WriteAllBytes(list, kept)
        End Try
    End Sub

    ''' <summary>
    ''' Loading norms from the estimate file saves them, to the file the user picks, as a norm pool
    ''' with the estimate's work position and its resources' rates.
    ''' </summary>
    <Fact>
    Public Sub EstimateNormsAreSavedAsANormPool()
        OpenExample(dir)
        Dim estimate = Path.Combine(dir, "est.arp")
        File.WriteAllLines(estimate, {
            "1#АРПС#Prog#1.10",
            "20#1#E01-01#м3#Разработка грунта#0#10#5#0#4#0#0#0#3#1#0#0#0#0#0#0#0#0#0#0#1#2#0#0#0",
            "30#1-100#чел.-ч#Рабочий#0#2#10#10#10"}, Encoding.GetEncoding(Smeta.ARPS._CodePage))
        Dim target = Path.Combine(dir, "norms.xml")
        Dim savedPath = SM.SmetaFilePath
        Try
            SM.SmetaFilePath = estimate
            Run("SmetaLoadRBNorms", target)
        Finally
            SM.SmetaFilePath = savedPath
        End Try

        Dim pool = ResourceBudget.XMLNormPool.Load(target, New CalcLogger())
        Dim work = pool.GetCRByName("Разработка грунта")
        Assert.Equal("E01-01", work.Code)
        Assert.Equal(2D, work.NormByCode("1-100").Rate)
    End Sub

#Region "Harness"
    ''' <summary>
    ''' Runs the command; each modal window that opens meanwhile is answered: a file dialog gets
    ''' fileName, a message box its button messageAnswer (or it is closed), any other window is
    ''' closed. The type names of the windows seen other than file dialogs and messages are
    ''' returned.
    ''' </summary>
    Private Shared Function Run(id As String, fileName As String, Optional messageAnswer As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        ' Mono's file dialogs open in the folder used last (kept in its settings), which a former
        ' run may have deleted; they start in the chosen file's folder instead.
        If fileName IsNot Nothing Then
            StartFileDialogsIn(Path.GetDirectoryName(fileName))
        End If
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim f = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso Not handled.Contains(x))
                    If f Is Nothing Then Return
                    handled.Add(f)
                    f.BeginInvoke(Sub()
                                      Dim owner = TryCast(f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(f), FileDialog)
                                      If owner IsNot Nothing AndAlso fileName IsNot Nothing Then
                                          Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(owner)
                                          CType(field("fileNameComboBox"), ComboBox).Text = fileName
                                          CType(field("openSaveButton"), Button).PerformClick()
                                      ElseIf messageAnswer IsNot Nothing AndAlso f.GetType().Name = "MessageBoxForm" Then
                                          f.Controls.OfType(Of Button)().First(Function(b) b.Text = messageAnswer).PerformClick()
                                      Else
                                          If owner Is Nothing AndAlso f.GetType().Name <> "MessageBoxForm" Then seen.Add(f.GetType().Name)
                                          f.DialogResult = DialogResult.Cancel
                                          f.Close()
                                      End If
                                  End Sub)
                End Sub
            timer.Start()
            CallbackRegistrator.OnAction(id)
        End Using
        Return seen
    End Function
#End Region
End Class
