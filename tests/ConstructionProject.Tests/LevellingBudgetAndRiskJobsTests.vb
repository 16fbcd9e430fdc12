Imports System.Reflection
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' Jobs of ResLeveling, TP_ResourceBudget and TP_TurboRiskManager run by their ids through CallbackRegistrator against
''' the host with the example project open; a timer answers the message boxes they show.
''' </summary>
Public Class LevellingBudgetAndRiskJobsTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "LevellingBudgetAndRiskJobsTests_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
        OpenExample(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' Levelling links the later of two overlapping tasks of one resource to the earlier, after
    ''' the user agrees to add links where tasks already have some, and notes the link in Text12;
    ''' removing the links takes away only the ones it noted, and the successors of a summary
    ''' whose subtask it puts back follow it in the same calculation.
    ''' </summary>
    <Fact>
    Public Sub LevellingLinksOverlappingTasksOfOneResourceAndRemovesOnlyItsOwnLinks()
        Dim tasks = App.ActiveProject.Tasks
        ' Manually scheduled, so that its link does not move it after its predecessor, as the host does.
        tasks(4).Manual = True
        tasks(4).Start = #3/4/2025 8:00:00 AM#
        tasks(4).Assignments.Add(4, 1)
        ' A summary (5) whose subtask (6) of the same resource levelling puts after task 4, its
        ' successor, a summary (7, of 8), and that one's successor (9).
        tasks.Add("Roof")
        tasks.Add("Roof sheets").OutlineIndent()
        tasks.Add("Fit-out").OutlineOutdent()
        tasks.Add("Fit-out works").OutlineIndent()
        tasks.Add("Handover").OutlineOutdent()
        tasks(7).Predecessors = "5"
        tasks(9).Predecessors = "7"
        tasks(6).Start = #3/6/2025 8:00:00 AM#
        tasks(6).Assignments.Add(6, 1)

        Dim asked = Run("TP_BTN_RL_ADDLINKS", "Yes")

        Assert.Equal({"MessageBoxForm"}, asked)
        Assert.Equal("3,2", tasks(4).Predecessors)
        Assert.Equal("2", tasks(4).Text12)
        Assert.Equal("", tasks(4).Text13)
        Assert.Equal(#3/26/2025 8:00:00 AM#, CDate(tasks(9).Start))

        Run("TP_BTN_RL_DELLINKS", Nothing)

        Assert.Equal(#3/10/2025 8:00:00 AM#, CDate(tasks(9).Start))

        Assert.Equal("3", tasks(4).Predecessors)
        Assert.Equal("2", tasks(3).Predecessors)
        Assert.Equal("", tasks(4).Text12)
    End Sub

    ''' <summary>
    ''' A task that levelling linked after another keeps its note of the link when the user then
    ''' deletes that other task; removing the links passes over the deleted one and clears the note.
    ''' </summary>
    <Fact>
    Public Sub RemovingLevellingLinksPassesOverAPredecessorDeletedSince()
        Dim tasks = App.ActiveProject.Tasks
        Dim later = tasks(4)
        later.Manual = True
        later.Start = #3/4/2025 8:00:00 AM#
        later.Assignments.Add(4, 1)
        Run("TP_BTN_RL_ADDLINKS", "Yes")
        Assert.Equal("2", later.Text12)
        tasks(2).Delete()

        Run("TP_BTN_RL_DELLINKS", Nothing)

        Assert.Equal("", later.Text12)
    End Sub

    ''' <summary>
    ''' The resource module's jobs want all its field settings: without them a filter job only
    ''' names the missing ones. With them a kind filter is applied to the resource sheet, a new
    ''' resource takes the filtered kind's name, and the reset job clears the filter.
    ''' </summary>
    <Fact>
    Public Sub ResourceKindFilterNeedsTheModuleSettingsAndNamesNewResourcesByTheFilteredKind()
        Dim pj = App.ActiveProject
        Assert.Equal({"MessageBoxForm"}, Run("RB_BTN_FilterWork", Nothing))
        Assert.Equal("", CStr(pj.CurrentFilter))

        Dim fields = GetType(SM).GetFields(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).Where(Function(f) f.Name.StartsWith("cfRB")).ToList()
        Try
            For Each f In fields
                f.SetValue(Nothing, "Text" & (21 + fields.IndexOf(f)))
            Next

            Assert.Empty(Run("RB_BTN_FilterWork", Nothing))
            Assert.Equal("3.ТРУД", CStr(pj.CurrentFilter))
            Run("RB_BTN_CreateRes", Nothing)
            Assert.Equal("Новый трудовой ресурс", CStr(pj.Resources(4).Name))

            Run("RB_BTN_ResetFilter", Nothing)
            Assert.Equal("", CStr(pj.CurrentFilter))
        Finally
            For Each f In fields
                f.SetValue(Nothing, String.Empty)
            Next
        End Try
    End Sub

    ''' <summary>
    ''' Risk analysis wants the risk fields reserved in the field settings. With them, once its
    ''' settings dialog is confirmed, it draws each task's duration from the triangle of the
    ''' optimistic, expected and pessimistic estimates and writes the mean to the precise-duration
    ''' field and the spread to the dispersion field.
    ''' </summary>
    <Fact>
    Public Sub RiskAnalysisWritesTheMeanOfTheDrawnDurationsToThePreciseDurationField()
        Dim pj = App.ActiveProject
        Assert.DoesNotContain("TRMSettings", Run("TRM_MONTECARLO_BUTTONNAME", Nothing))

        Dim reserved = {"OptDuration=Duration1", "EstDuration=Duration2", "PesDuration=Duration3", "PreciseDuration=Number1", "DurationDisp=Number2",
                        "OptCost=Cost1", "EstCost=Cost2", "PesCost=Cost3", "PreciseCost=Number3", "CostDisp=Number4", "OutlineCode=OutlineCode7"}
        Dim rows = reserved.Select(Function(r) SM.FieldSettings.Rows.Add(Nothing, r.Split("="c)(1), Nothing, "RISK.TRM" & r.Split("="c)(0))).ToList()
        Try
            For Each t As MSProject.Task In pj.Tasks
                t.Duration1 = 480 : t.Duration2 = 960 : t.Duration3 = 1920
            Next

            Dim seen = Run("TRM_MONTECARLO_BUTTONNAME", Nothing, "TRMSettings")

            Assert.Equal({"TRMSettings"}, seen.Where(Function(n) n <> "MessageBoxForm"))

            For Each t In pj.Tasks.Cast(Of MSProject.Task)().Where(Function(x) Not x.Summary)
                Assert.InRange(CDbl(t.Number1), 1120 * 0.85, 1120 * 1.15)
                Assert.InRange(CDbl(t.Number2), 1.0, 1920 - 480)
            Next
        Finally
            rows.ForEach(Sub(r) SM.FieldSettings.Rows.Remove(r))
        End Try
    End Sub

    ''' <summary>
    ''' The aliases given to fields in the field settings become the names of the host's custom
    ''' fields.
    ''' </summary>
    <Fact>
    Public Sub FieldAliasesFromTheFieldSettingsRenameTheCustomFields()
        Dim row = SM.FieldSettings.Rows.Add("ON", "Text5", "Объём работ")
        Try
            Run("TP_BTN_SETCFALIASES", Nothing)

            Assert.Equal("Объём работ", App.CustomFieldGetName(MSProject.PjCustomField.pjCustomTaskText5))
        Finally
            SM.FieldSettings.Rows.Remove(row)
            App.CustomFieldRename(MSProject.PjCustomField.pjCustomTaskText5, "")
        End Try
    End Sub

#Region "Harness"
    ''' <summary>
    ''' Runs the command; a message box that opens meanwhile is answered with the button
    ''' messageAnswer (or closed), a window of the type named confirm with OK, any other window is
    ''' closed. The type names of the windows seen are returned.
    ''' </summary>
    Private Shared Function Run(id As String, messageAnswer As String, Optional confirm As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim f = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso Not handled.Contains(x))
                    If f Is Nothing Then Return
                    handled.Add(f)
                    seen.Add(f.GetType().Name)
                    f.BeginInvoke(Sub()
                                      If messageAnswer IsNot Nothing AndAlso f.GetType().Name = "MessageBoxForm" Then
                                          f.Controls.OfType(Of Button)().First(Function(b) b.Text = messageAnswer).PerformClick()
                                      ElseIf f.GetType().Name = confirm Then
                                          f.DialogResult = DialogResult.OK
                                      Else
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
