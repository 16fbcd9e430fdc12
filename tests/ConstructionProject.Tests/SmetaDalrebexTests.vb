Imports System.Text
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports DalrebexNames = ConstructionProject.My.Resources.DALREBEXLoc_strings
Imports DalrebexMessages = ConstructionProject.My.Resources.DALREBEXLoc_messages

''' <summary>
''' Jobs of the estimate group (TP_Smeta) and of the construction-works ribbon (DALREBEX) run as
''' the program runs them, on an estimate file and a project the test makes.
''' </summary>
Public Class SmetaDalrebexTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "SmetaDalrebexTests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly estimate As String = Path.Combine(dir, "estimate.arp")
    Private ReadOnly savedEstimatePath As String = SM.SmetaFilePath

    Public Sub New()
        StartAddIn()
        ' The settings as the start reads them (the estimate settings among them).
        SM.LoadSettings()
        Directory.CreateDirectory(dir)
        ' Two chapters of one position each, with the same prices and twice the volume in the
        ' second, and the resources of each position.
        File.WriteAllLines(estimate, {
            "1#АРПС#Prog#1.10",
            "10#1#1#Земляные работы",
            "20#1#E01-01#м3#Разработка грунта#19#10#5#0#4#0#0#0#3#1#0#0#0#0#0#0#0#0#0#0#1#2#0#0#0",
            "30#1-100#чел.-ч#Рабочий#0#2#10#10#10",
            "30#C-200#т#Цемент#2#1#85#85#85",
            "10#1#2#Засыпка",
            "20#2#E01-02#м3#Засыпка пазух#19#10#5#0#4#0#0#0#3#1#0#0#0#0#0#0#0#0#0#0#1#4#0#0#0",
            "30#1-100#чел.-ч#Рабочий#0#2#10#10#10"}, Encoding.GetEncoding(Smeta.ARPS._CodePage))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(SM.SmetaXmlPath)
        SM.SmetaFilePath = savedEstimatePath
        CloseAll()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' Loading all resources of the estimate into the project, once the project is the current
    ''' one of the construction works (its calculation has been run), adds each resource of the
    ''' estimate once, with its code, kind and price, and a material with its unit also in a
    ''' construction project, whose resource handler refuses the user a unit; a project holding
    ''' resources without codes is refused.
    ''' </summary>
    <Fact>
    Public Sub AllResourcesOfTheEstimateAreAddedOnceWithTheirRates()
        SM.SmetaFilePath = estimate
        OpenExample(dir)
        Calculate()
        Assert.Equal({"message:" & TP_Smeta.MsgUnableToLoad}, Run("SmetaAllRes", AddressOf CloseMessage))

        App.FileNew()
        App.ActiveProject.ProjectSummaryTask.Flag18 = True
        Calculate()
        Run("SmetaAllRes", AddressOf CloseMessage)
        ' The job's progress window runs on a thread of its own: it is let come and go, as a
        ' window still starting when the test run ends takes the whole run down.
        Threading.SpinWait.SpinUntil(AddressOf ProgressOpen, 5000)
        Threading.SpinWait.SpinUntil(Function() Not ProgressOpen(), 5000)

        Dim added = App.ActiveProject.Resources.Cast(Of MSProject.Resource)().Select(Function(r) String.Join(" ", r.Name, r.Code, r.Type, CDbl(r.StandardRate)))
        Assert.Equal({"Рабочий 1-100 pjResourceTypeWork 10", "Цемент C-200 pjResourceTypeMaterial 85"}, added)
        Assert.Equal("т", CStr(App.ActiveProject.Resources("Цемент").MaterialLabel))
    End Sub

    ''' <summary>
    ''' The estimate chosen in the file dialog becomes the estimate path shown on the ribbon; a
    ''' file that is no estimate is refused by name and the path stays.
    ''' </summary>
    <Fact>
    Public Sub EstimateFileChoiceRefusesAFileThatIsNoEstimate()
        Dim notes = Path.Combine(dir, "notes.arp")
        File.WriteAllText(notes, "not an estimate")
        StartFileDialogsIn(dir)
        Dim ribbon As New Ribbon()
        Dim choose = Function(file As String)
                         Using answerer As New DialogAnswerer(Sub(f) If FileDialogOf(f) IsNot Nothing Then ChooseFile(f, file) Else f.Close())
                             ribbon.Ribbon_SmetaFilePath_OpenFileDialog(Nothing)
                             Return answerer.Seen
                         End Using
                     End Function
        SM.SmetaFilePath = ""

        Assert.Equal({"file:notes.arp", "message:Файл '" & notes & "' не является файлом формата АРПС"}, choose(notes))
        Assert.Equal("", ribbon.Ribbon_SmetaFilePath_getText(Nothing))

        Assert.Equal({"file:estimate.arp"}, choose(estimate))
        Assert.Equal(estimate, ribbon.Ribbon_SmetaFilePath_getText(Nothing))
    End Sub

    ''' <summary>
    ''' The estimate type chosen in the estimate's editor is saved with the estimate's settings and
    ''' shown when the editor opens again.
    ''' </summary>
    <Fact>
    Public Sub EstimateEditorSavesTheEstimateType()
        SM.SmetaFilePath = estimate
        App.FileNew()
        Dim shownType As Object = Nothing

        Dim seen = Run("SmetaEdit", Sub(f)
                                        CType(f, ARPSEdit).cbSmetaType.SelectedValue = CByte(Smeta.ESmetaType._OUT)
                                        Click(f, "OkButton")
                                    End Sub)
        seen.AddRange(Run("SmetaEdit", Sub(f)
                                           shownType = CType(f, ARPSEdit).cbSmetaType.SelectedValue
                                           Click(f, "Cancel_Button")
                                       End Sub))

        Assert.Equal({"ARPSEdit", "ARPSEdit"}, seen)
        Assert.Equal(CByte(Smeta.ESmetaType._OUT), shownType)
    End Sub

    ''' <summary>
    ''' The totals window shows each chapter's cost and the estimate's, from the positions' prices
    ''' and volumes (19 a unit, 2 and 4 units); the estimate's settings are asked for first.
    ''' </summary>
    <Fact>
    Public Sub TotalsShowTheCostPerChapterAndInAll()
        SM.SmetaFilePath = estimate
        App.FileNew()
        Dim shown As New List(Of String)

        Dim seen = Run("SmetaTotalsView", Sub(f)
                                              If TypeOf f Is ARPSEdit Then
                                                  Click(f, "OkButton")
                                                  Return
                                              End If
                                              Dim grid = CType(f, ARPSDocTotalsForm).ArpsDocTotals1.sGrid
                                              Dim total = grid.Rows(0)
                                              For Each row In {total}.Concat(total.NestedRows.Cast(Of WinFrame.WinGrid.GridRow)())
                                                  shown.Add(row.GetCellValue(grid.Columns("Name")) & ": " & row.GetCellValue(grid.Columns("Cost")))
                                              Next
                                              f.Close()
                                          End Sub)

        Assert.Equal({"ARPSEdit", "ARPSDocTotalsForm"}, seen)
        Assert.Equal({"estimate: " & (114.0).ToString("N"), "Земляные работы: " & (38.0).ToString("N"), "Засыпка: " & (76.0).ToString("N")}, shown)
    End Sub

    ''' <summary>
    ''' A database coefficient row for all cost kinds ("все") gives one coefficient to each cost kind,
    ''' salaries once each.
    ''' </summary>
    <Fact>
    Public Sub DatabaseCoefficientForAllCostKindsGivesEachKindOne()
        Dim doc As New Smeta.ARPSDoc(Smeta.ARPSDoc.SmetaLoadSettings.LoadSettings())
        Dim loader As New Smeta.DBSmetaLoader(Nothing, doc)
        Dim rows As New dsSmetaSS.Coeff_GetByParentDataTable()
        Dim row = rows.AddCoeff_GetByParentRow("K1", 0, "D", 1, 1, 0, 0, 0, 1.2F, "Зима", "", CByte(Smeta.ARPSScheme.CoeffType.Winter),
                                               CByte(Smeta.ARPSScheme.CoeffApplyesTo.All), CByte(Smeta.ARPSScheme.CoeffOperator.Multiplication), 1.2F)

        GetType(Smeta.DBSmetaLoader).GetMethod("AddCoeff", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(loader, New Object() {Smeta.ARPSScheme.CoeffApplyesTo.All, row, doc.CorrCoeffs})

        Dim kinds = doc.CorrCoeffs(Smeta.ARPSScheme.CoeffType.Winter).Select(Function(c) c.CoeffApplyesTo).ToList()
        Assert.Equal(kinds.Distinct().Count(), kinds.Count)
        Assert.Contains(Smeta.ARPSScheme.CoeffApplyesTo.BasicSalary, kinds)
        Assert.Contains(Smeta.ARPSScheme.CoeffApplyesTo.MaterialCost, kinds)
        Assert.DoesNotContain(Smeta.ARPSScheme.CoeffApplyesTo.All, kinds)
    End Sub

    ''' <summary>
    ''' Converting the open project to a construction project names the custom fields after the
    ''' template's aliases, fills the work-kind and unit lists, marks the project (its new tasks
    ''' not estimated), and, once the user agrees, applies the construction Gantt view.
    ''' </summary>
    <Fact>
    Public Sub ConvertExistingProjectAddsTheFieldsListsAndAliases()
        OpenExample(dir)
        Dim pj = App.ActiveProject
        Dim seen As List(Of String)

        Using answerer As New DialogAnswerer(Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes").PerformClick())
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
            seen = answerer.Seen
        End Using

        Assert.Equal({"message:" & String.Format(DalrebexMessages.ThisAddin_ConvertPj, vbCrLf)}, seen)
        Assert.True(CBool(pj.ProjectSummaryTask.Flag18))
        Assert.False(CBool(pj.Tasks.Add("Оплата").Estimated))
        Assert.Equal(DalrebexNames.tmpl_VIEW_MainGantt, CStr(pj.CurrentView))
        Assert.Equal(DalrebexNames.tmpl_CF_Number20, App.CustomFieldGetName(MSProject.PjCustomField.pjCustomTaskNumber20))
        Assert.Equal(DalrebexNames.tmpl_CF_Text22, App.CustomFieldGetName(MSProject.PjCustomField.pjCustomTaskText22))
        Assert.Superset(Of String)(New HashSet(Of String) From {DalrebexNames.SMR, DalrebexNames.Payment, DalrebexNames.Procurement}, ValueList(MSProject.PjCustomField.pjCustomTaskText29))
        Assert.Superset(Of String)(New HashSet(Of String) From {DalrebexNames.ML_m3, DalrebexNames.ML_lh}, ValueList(MSProject.PjCustomField.pjCustomTaskText30))
    End Sub

    ''' <summary>
    ''' In a construction project, converting the selected task marks it and its summary task as
    ''' construction works; in a project that is not one, the task stays as it is.
    ''' </summary>
    <Fact>
    Public Sub TaskConvertMarksTheTaskAndItsParentAsConstructionWorks()
        OpenExample(dir)
        Dim tasks = App.ActiveProject.Tasks
        App.SelectTaskRow(2)
        Dim ribbon As New Ribbon()
        ribbon.Btn2_SMR_TaskConvert_Click(Nothing)
        Assert.Equal("", CStr(tasks(2).Text29))

        App.ActiveProject.ProjectSummaryTask.Flag18 = True
        Assert.True(ribbon.IsVisibleConvert(Nothing))
        ribbon.Btn2_SMR_TaskConvert_Click(Nothing)

        Assert.Equal({DALREBEX_Constants.Text29_SMR, DALREBEX_Constants.Text29_SMR, ""}, {1, 2, 3}.Select(Function(i) CStr(tasks(i).Text29)))
        Assert.Equal(1.0, CDbl(tasks(2).Number20))
        Assert.False(ribbon.IsVisibleConvert(Nothing))
    End Sub

    ''' <summary>
    ''' In the estimate roll-up window, deleting the task of a construction-works row, once a task
    ''' inserted above it has moved its ID away from its UniqueID, deletes that row's task and no
    ''' other.
    ''' </summary>
    <Fact>
    Public Sub RollUpWindowDeletesTheTaskOfTheChosenRow()
        OpenExample(dir)
        App.ActiveProject.ProjectSummaryTask.Flag18 = True
        App.SelectTaskRow(2)
        Call New Ribbon().Btn2_SMR_TaskConvert_Click(Nothing)
        Calculate()
        Dim workName = CStr(App.ActiveProject.Tasks(2).Name)
        App.ActiveProject.Tasks.Add("Inserted", 2)

        Using rm As New SmetaRollUpManager(New Smeta.UASTS(estimate))
            SmetaRollUpManager.TaskGridReLoad(rm.wgProject)
            Dim row = rm.wgProject.Rows(0).NestedRows(0).NestedRows.Cast(Of WinFrame.WinGrid.GridRow)().Single(Function(r) CStr(r.GetCellValue(rm.wgProject.Columns("TaskName"))) = workName)
            rm.wgProject.SelectedElements.Add(row.Cells(0))
            Using New DialogAnswerer(Sub(f) f.DialogResult = DialogResult.Yes)
                rm.DeleteTaskToolStripMenuItem.PerformClick()
            End Using
        End Using

        Dim names = App.ActiveProject.Tasks.Cast(Of MSProject.Task)().Select(Function(t) CStr(t.Name)).ToList()
        Assert.Contains("Inserted", names)
        Assert.DoesNotContain(workName, names)
    End Sub

    ''' <summary>
    ''' Saving the rolled-up resources of a task whose second estimate row is a position no longer
    ''' in its estimate goes on with the first row's: the task's crew, which that position doesn't
    ''' hold, is taken off the task.
    ''' </summary>
    <Fact>
    Public Sub RollUpOfATaskWithAPositionGoneFromItsEstimateSavesTheOthers()
        OpenExample(dir)
        Dim task = App.ActiveProject.Tasks(2)
        Dim sts = Path.Combine(dir, "estimate.xml"), docId = Guid.NewGuid()
        File.WriteAllText(sts, $"<UASTSds><PROJECT><ID>P1</ID></PROJECT><DOCUMS><ID>{docId}</ID><TIP>3</TIP><NUMD>1</NUMD></DOCUMS>" &
                          $"<RASCENKA><ID>R1</ID><IDPD>{docId}</IDPD><NAMEP>Разработка грунта</NAMEP></RASCENKA></UASTSds>")
        Dim loader As New Smeta.UASTS(sts)
        Try
            Assert.True(loader.LoadARPS())
            Using rm As New SmetaRollUpManager(loader)
                Dim rollUp As New UASTSdsRollUp
                Dim info = rollUp.RollUpTaskInfo.AddRollUpTaskInfoRow(task.UniqueID, "", 1, "м3", CStr(task.Name), 0, True, "", "", "", task.UniqueID, 0)
                For Each key In {"R1", "R2"}
                    rollUp.RollUpTasks.AddRollUpTasksRow(key, info, docId.ToString, "", key, task.UniqueID, task.UniqueID, docId)
                Next
                SmetaRollUpManager.RollUpTasksDS = rollUp
                GetType(SmetaRollUpManager).GetMethod("SaveResourceAssignmentsRolledUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(rm, {New List(Of Integer)({CInt(task.UniqueID)}), False})
            End Using
            Assert.Equal(0, CInt(task.Assignments.Count))
        Finally
            SmetaRollUpManager.RollUpTasksDS = Nothing
            Smeta.UASTS.STS_doc = {}
            Smeta.UASTS.STS_DataSet = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' The roll-up selector's OK on a checked object of the estimate whose ID is no GUID fails, and
    ''' the project's later changes are undone each in its own step.
    ''' </summary>
    <Fact>
    Public Sub FailedInsertOfTheRollUpSelectorKeepsLaterChangesApartInTheUndoList()
        OpenExample(dir)
        Dim task = App.ActiveProject.Tasks(2), other = App.ActiveProject.Tasks(3)
        Dim sts = Path.Combine(dir, "estimate.xml"), docId = Guid.NewGuid()
        File.WriteAllText(sts, $"<UASTSds><PROJECT><ID>P1</ID></PROJECT><DOCUMS><ID>OBJ1</ID><TIP>8</TIP><NAMED>Склад</NAMED><NUMD>1</NUMD></DOCUMS>" &
                          $"<DOCUMS><ID>{docId}</ID><IDPARENT>OBJ1</IDPARENT><TIP>3</TIP><NUMD>2</NUMD></DOCUMS>" &
                          $"<RASCENKA><ID>R1</ID><IDPD>{docId}</IDPD><NAMEP>Разработка грунта</NAMEP></RASCENKA></UASTSds>")
        Dim loader As New Smeta.UASTS(sts)
        Dim failure As Exception = Nothing
        Try
            Assert.True(loader.LoadARPS())
            Using rm As New SmetaRollUpManager(loader), answerer As New DialogAnswerer(Sub(f) f.Close())
                rm.Show()
                rm.wgSmeta.Rows(0).Checked = True
                Using selector As New RollUpSelector(task, rm.wgSmeta)
                    selector.Show()
                    selector.rbNoRollUp.Checked = True
                    Try
                        selector.btOK.PerformClick()
                    Catch ex As Exception
                        failure = ex
                    End Try
                End Using
                Assert.IsType(Of FormatException)(failure)
            End Using
        Finally
            SmetaRollUpManager.RollUpTasksDS = Nothing
            Smeta.UASTS.STS_doc = {}
            Smeta.UASTS.STS_DataSet = Nothing
        End Try
        For Each name In {"Земляные работы", "Фундамент"}
            App.OpenUndoTransaction(name)
            other.Name = name
            App.CloseUndoTransaction()
        Next

        App.Undo(1)
        Assert.True("Земляные работы" = CStr(other.Name), failure.ToString())
    End Sub

    ''' <summary>The values of a custom field's value list.</summary>
    Private Shared Function ValueList(field As MSProject.PjCustomField) As ISet(Of String)
        Dim values As New HashSet(Of String)
        Try
            For index = 1 To Integer.MaxValue
                values.Add(App.CustomFieldValueListGetItem(field, MSProject.PjValueListItem.pjValueListValue, index))
            Next
        Catch ex As Exception
        End Try
        Return values
    End Function

    ''' <summary>The construction works' calculation of the active project, as its ribbon button runs it.</summary>
    Private Shared Sub Calculate()
        Using New DialogAnswerer(AddressOf CloseMessage)
            Call New Ribbon().Btn1_PjCalc_Click(Nothing)
        End Using
    End Sub

    Private Shared Function ProgressOpen() As Boolean
        Try
            Return System.Windows.Forms.Application.OpenForms.OfType(Of ProgressInfo)().Any()
        Catch ex As InvalidOperationException ' the list changed while read
            Return True
        End Try
    End Function

    Private Shared Sub CloseMessage(f As Form)
        f.Close()
    End Sub
End Class
