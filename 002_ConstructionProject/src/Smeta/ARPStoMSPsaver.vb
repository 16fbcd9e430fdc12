' Writes an ARPSDoc estimate into a Microsoft Project plan, either as a fresh load or as an update
' of tasks loaded earlier. SaveToMSP chooses the path. LoadToMSP inserts new chapter and position
' tasks, UpdateMSP matches tasks by SyncCode, and UpdateMSP_UASTS matches them by UASTS ids. Each
' position task is written by SavePositionToMSP, and SavePositionAssignmentsToTask turns its
' resources and leftover costs into assignments. Tasks are found through the project wrapper's
' indexer using a smeta key plus a code. The key is the upper-case UASTS_DOCUMS_ID for UASTS
' documents and DocNo & DocName otherwise, so writers and lookups must build it the same way.
Imports ConstructionProject.PServer
Imports MSP = Microsoft.Office.Interop.MSProject

Namespace Smeta
  ''' <summary>
  ''' Экспортирует данные из объекта ARPSDoc в проект Microsoft Project.
  ''' </summary>
  Friend Class ARPStoMSPsaver
    ''' <summary>
    ''' Source document read by every export path; each lookup key and each chapter and position
    ''' list comes from it.
    ''' </summary>
    Public arpsDocument As ARPSDoc
    ''' <summary>
    ''' Always the wrapper's own PjProject, so direct Tasks.Add and Resources.Add calls and wrapper
    ''' calls act on the same plan.
    ''' </summary>
    Private msProject As MSP.Project
    ''' <summary>
    ''' Anchor task; may be Nothing. LoadToMSP inserts after it and takes its outline level, and
    ''' UpdateMSP_UASTS walks its outline children to deactivate removed chapters.
    ''' </summary>
    Private sumTask As MSP.Task
    ''' <summary>
    ''' Wrapper that indexes smeta tasks by key and code and adds or deletes resources and
    ''' assignments; most writes go through it rather than msProject.
    ''' </summary>
    Public project As Project

    ''' <summary>
    ''' Builds the wrapper from the raw project and anchor task, then delegates to the main
    ''' constructor.
    ''' </summary>
    Public Sub New(arpsDocument As ARPSDoc, msProject As MSP.Project, sumTask As MSP.Task)
      Me.New(arpsDocument, New Project(msProject, sumTask), sumTask)
    End Sub

    ''' <summary>
    ''' The anchor task is stored separately from the wrapper because both load paths read it
    ''' directly.
    ''' </summary>
    Public Sub New(arpsDocument As ARPSDoc, project As Project, sumTask As MSP.Task)
      MyBase.New()
      Me.arpsDocument = arpsDocument
      Me.msProject = project.PjProject
      Me.sumTask = sumTask
      Me.project = project
    End Sub

    ''' <summary>
    ''' Does nothing when the document is not loaded. For sources other than the UA_STS xml file, an
    ''' estimate whose DocNo &amp; DocName key is already in the project is only updated after the
    ''' user answers Yes; No leaves the plan untouched. For the UA_STS xml source,
    ''' UASTS.CurPjLoadedMode decides: Full updates and None loads. Any other mode writes nothing.
    ''' </summary>
    Public Sub SaveToMSP()
      Try
        If arpsDocument.Loaded = False Then Return
        ' The returned state is restored by Revert on success; on an exception EnableAll is used,
        ' because Revert would be skipped.
        Dim ast = AppState.Disable(True, True, True)
        If SM.Smeta.LoadSource <> SmetaSettings.LoadSources.FileUA_STSxml Then
          If project.ContainsSmeta(arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName) Then
            ' The long warning about sync by position number is added only for the FileARPS110
            ' source; for any other source IIf adds an empty string.
            If MsgBox("В проект '" & msProject.Name & "' смета '" & arpsDocument.DocDescr.DocNo & "' уже загружена. " &
                      IIf(SM.Smeta.LoadSource = SmetaSettings.LoadSources.FileARPS110,
                          "В режиме обновления будут обновляться затраты на уже загруженных позициях. Добавление новых позиций не поддерживается." & vbCrLf &
                          "Если в загружаемом файле порядок или количество позиций изменились, то не рекомендуется загружать этот файл в режиме обновления, так как синхронизация выполняется по номеру позиции." & vbCrLf &
                          "В таком случае следует отказаться от загрузки сметы в режиме обновления, удалить из проекта загруженную смету и произвести загрузку с нуля.", "") &
                      vbCrLf & vbCrLf & "Выполнить загрузку сметы в режиме обновления?", MsgBoxStyle.YesNo) = vbYes Then
              UpdateMSP()
            End If
          Else
            LoadToMSP()
          End If
        ElseIf UASTS.CurPjLoadedMode = UASTS.LoadedMode.Full Then
          UpdateMSP_UASTS()
        ElseIf UASTS.CurPjLoadedMode = UASTS.LoadedMode.None Then
          LoadToMSP()
        End If
        AppState.Revert(ast)
      Catch ex As Exception
        AppState.EnableAll()
        ShowExtError(ex.Message, ex.ToString)
      End Try
    End Sub

    ''' <summary>
    ''' Rebuilds one position task's assignments in this order: merge duplicate resource codes,
    ''' assign loaded favourite resources, handle the other-work line, drop stale assignments, then
    ''' write the cost lines. Lookup uses the same key pair that SavePositionToMSP stores, so a task
    ''' written there is found here.
    ''' </summary>
    Public Sub SavePositionAssignmentsToTask(position As ARPSDoc.Position)
      Try
        Dim t As MSP.Task
        If arpsDocument.isUASTS Then
          t = project(arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper(), position.UASTS_ID)
        Else
          t = project(arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName, position.SyncCode)
        End If

        ' A position with no task in the project is skipped without error.
        If t Is Nothing Then Exit Sub

        ' The task is switched to fixed duration while work is added so new assignments do not
        ' stretch its duration. The original type is put back at the end.
        Dim PrevTaskType = t.Type
        t.Type = MSP.PjTaskFixedType.pjFixedDuration

        ' Keyed by resource code. The first assignment seen for a code is kept, and later ones
        ' with the same code are folded into it.
        Dim resAssignments As New Dictionary(Of String, ARPSDoc.ResourceAssignment)
        For Each ra As ARPSDoc.ResourceAssignment In position.Resources
          If resAssignments.ContainsKey(ra.Code) Then
            Dim raL = resAssignments(ra.Code)
            ' Example merge: the first has price 10 and count 2, the second has price 20 and count
            ' 3. Then rawcSumm is 10·2+20·3 = 80 and ResCnt is 5. With MeasureCoeff 1, the kept
            ' one gets count 5 and price 80/5 = 16, the cost-weighted average.
            Dim rawcSumm As Double = raL.NormPriceWCorr * raL.ResCntWMeasureCoeff + ra.NormPriceWCorr * ra.ResCntWMeasureCoeff
            Dim ResCnt As Double = raL.ResCntWMeasureCoeff + ra.ResCntWMeasureCoeff
            raL.ResCntWCorr = ResCnt / raL.Resource.MeasureCoeff
            raL.CorrectedNormPrice = rawcSumm * raL.Resource.MeasureCoeff / ResCnt
          Else
            resAssignments.Add(ra.Code, ra)
          End If
        Next

        For Each kvp As KeyValuePair(Of String, ARPSDoc.ResourceAssignment) In resAssignments
          ' If value is favorite or resource was loaded - save assignment
          If kvp.Value.Resource.isFavoriteResource AndAlso project.ResourcesByCode.ContainsKey(kvp.Key) Then
            Dim r As MSP.Resource = project.ResourcesByCode(kvp.Key)
            ' Only resources present in ResourcesByCode get an assignment, so non-favourite
            ' resources removed by LoadResourcesToMSP are never assigned. The count is passed
            ' through Project.NormalizeWork first.
            Dim assn As MSP.Assignment = project.AddAssignment(t, r, Project.NormalizeWork(kvp.Value.ResCntWMeasureCoeff))
            SaveAssignmentToMSP(kvp.Value, assn)
            ' For UASTS documents, an assignment that came from a linked task is tagged in Text19
            ' with the first linked position having the same code. The tag is written both on the
            ' returned assignment and on the one read back from the task by UniqueID.
            If arpsDocument.isUASTS = True AndAlso kvp.Value.FromTask = True Then
              Dim _pos = position.LinkedPositions.Where(Function(p) p.Code = kvp.Value.Code)
              If _pos.Count > 0 Then
                assn.Text19 = _pos.First().UASTS_ID
                Dim addTassn = assn.Task.Assignments(assn.UniqueID)
                If addTassn IsNot Nothing Then addTassn.Text19 = _pos.First().UASTS_ID
              End If
            End If
          End If
        Next

        ' Cost figures are read once here and passed to SaveCostAsAssignment below.
        Dim _OtherMaterialCost = position.OtherMaterialCost
        Dim _OtherMachineryCost = position.OtherMachineryCost
        Dim _OtherSalary = position.OtherSalary
        Dim _OtherCost = position.OtherCost
        Dim _OtherWork = position.OtherWork
        Dim _Profit = position.CorrectedProfit
        Dim _Overheads = position.CorrectedOverheads

        ' OPR and the KZ profit figure include the linked positions' share, not just this
        ' position's own UASTS values.
        Dim tSalaryOPR As Double = position.UASTS_OPR + position.LinkedPositionsOPR
        Dim tSalaryKZ_SP As Double = position.UASTS_KZ_SP + position.LinkedPositionsSPforKZ
        Dim tSalaryOPRandOTHR = position.UASTS_OPRandOTHR
        Dim tSalaryVAT = position.UASTS_VAT

        ' The other-work resource is requested on every call, even with no other work, because the
        ' cleanup loop below needs r2.Code to spare its assignment.
        Dim r2 = project.AddResource("ПРТРУД", "Прочие трудозатраты", MSP.PjResourceTypes.pjResourceTypeWork)
        r2.Group = TP_Smeta.ResGroup(0)
        Dim r2Fields As New DALREBEXResourceFields(r2)
        r2Fields.Measure = "ч"

        ' Amounts up to 0.01 hours count as zero, and any existing other-work assignment is
        ' removed instead.
        If _OtherWork > 0.01 Then
          Dim assn As MSP.Assignment = project.AddAssignment(t, r2, _OtherWork)
          If project.DALREBEX Then
            Dim tf As New DALREBEXAssnFields(assn, project)
            tf.SetTypeSMR()
            tf.Measure = "ч"
            tf.ResCnt = _OtherWork
            ' Example: 12 hours of other work on a volume of 4 gives "3 ч/" followed by the
            ' position's measure. A zero volume writes 0 instead of dividing.
            tf.Consumption = $"{If(position.Volume <> 0, Math.Round(_OtherWork / position.Volume, 4).ToString, 0.ToString)} {"ч"}/{position.NewMeasure}"
            tf.AutoProgress = True
          End If
        Else
          project.DeleteAssignment(t, r2.Code)
        End If

        ' Drops assignments whose resource is not among the position's resources. Flag20 marks the
        ' subcontractor's main assignment, which is kept, as is the other-work assignment. This runs
        ' before the cost assignments below are saved, so those are created after the cleanup.
        For Each ass As MSP.Assignment In t.Assignments
          If resAssignments.ContainsKey(ass.Resource.Code) = False AndAlso Not ass.Flag20 AndAlso ass.Resource.Code <> r2.Code Then
            project.DeleteAssignment(t, ass.Resource.Code)
          End If
        Next

        ' Each cost line becomes a material resource and an assignment keyed by code. The group
        ' index used is 0 for salary, 2 for materials and 1 for machinery, while other costs go to
        ' the literal group "Затраты".
        SaveCostAsAssignment(t, position, "ПРЗП", "Прочая зароботная плата", _OtherSalary, TP_Smeta.ResGroup(0))
        SaveCostAsAssignment(t, position, "ПРМАТ", "Прочие материалы", _OtherMaterialCost, TP_Smeta.ResGroup(2))
        SaveCostAsAssignment(t, position, "ПРМАШ", "Прочие машины и механизмы", _OtherMachineryCost, TP_Smeta.ResGroup(1))
        SaveCostAsAssignment(t, position, "ПРЗАТР", "Прочие затраты", _OtherCost, "Затраты")

        ' KZ documents take overheads and profit from the UASTS OPR and KZ figures. Other
        ' documents use the corrected profit and overheads plus a separate ОПР line, so the set of
        ' cost codes differs between the two.
        If arpsDocument.UASTS_DOCUMS_KZ = True Then
          SaveCostAsAssignment(t, position, "НР", "Накладные расходы", tSalaryOPR, "Затраты")
          SaveCostAsAssignment(t, position, "СП", "Сметная прибыль", tSalaryKZ_SP, "Затраты")
        Else
          SaveCostAsAssignment(t, position, "СП", "Сметная прибыль", _Profit, "Затраты")
          SaveCostAsAssignment(t, position, "НР", "Накладные расходы", _Overheads, "Затраты")
          SaveCostAsAssignment(t, position, "ОПР", "ОПР", tSalaryOPR, "Затраты")
        End If

        ' Restores the type saved at the start, after all assignment changes.
        t.Type = PrevTaskType

      Catch ex As Exception
        ' Errors are logged and not rethrown, so a failing position does not stop the caller's
        ' loop over positions.
        GlobalLogger.Log($"ERROR, SMETA, Failed to save position assignment to task , position Number '{position.Number}', --> '{ex.Message}'", $"{Reflection.MethodBase.GetCurrentMethod.DeclaringType.ToString()}.{Reflection.MethodBase.GetCurrentMethod.Name}", GlobalLogger.Messages.LogLevel.Err, Nothing)
      End Try
    End Sub

    ''' <summary>
    ''' Loads resources first so ResourcesByCode holds the favourites before any assignment is
    ''' built. It then rebuilds assignments per position, or per chapter, in the same shape
    ''' LoadToMSP used. It finishes with CopyAssnFields on the smeta key.
    ''' </summary>
    Public Sub SaveAssignmentsToMSP()
      Try
        Dim ast = AppState.Disable(True, True, True)
        LoadResourcesToMSP()

        For Each chapter In arpsDocument.Chapters
          ' With LoadByChapters, a non-empty chapter is folded into one position by ToPosition,
          ' matching the single task LoadToMSP created for it. An empty chapter falls to the
          ' per-position branch, which then has nothing to do.
          If arpsDocument.Settings.LoadByChapters AndAlso chapter.Positions.Count > 0 Then
            Dim taskPosition = chapter.ToPosition()
            If taskPosition IsNot Nothing Then
              SavePositionAssignmentsToTask(taskPosition)
            End If
          Else
            For Each position In chapter.Positions
              SavePositionAssignmentsToTask(position)
            Next
          End If
        Next

        ' The key chosen here must match the one SavePositionToMSP stored in the tasks.
        project.CopyAssnFields(IIf(arpsDocument.isUASTS, arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper(), arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName))

        AppState.Revert(ast)
      Catch ex As Exception
        AppState.EnableAll()
        ShowExtError(ex.Message, ex.ToString)
      End Try
    End Sub

    ''' <summary>
    ''' Stores one cost figure as a material-resource assignment whose amount is the cost. The
    ''' currency label follows the document kind: руб by default, ₸ for KZ UASTS documents and грн
    ''' for other UASTS documents. Costs above 60,000,000 in absolute value go to a separate
    ''' thousands resource, coded Code_ТЫС, holding cost/1000.
    ''' </summary>
    Private Sub SaveCostAsAssignment(t As MSP.Task, position As ARPSDoc.Position, Code As String, Name As String, Cost As Double, ResGroup As String)
      Dim isUASTS As Boolean = arpsDocument.isUASTS
      Dim isKZ As Boolean = arpsDocument.UASTS_DOCUMS_KZ
      Dim CodeTHS As String = Code + "_ТЫС"
      Dim measureName As String = "руб"
      If isUASTS Then
        If isKZ Then
          measureName = "₸"
        Else
          measureName = "грн"
        End If
      End If

      Dim rCode As String = Code
      Dim rName As String = Name
      Dim rCost As Double = Cost
      ' rmcoeff carries the sign and scale into Rascenka. Example: a Cost of -75,000,000 gives
      ' rCode Code_ТЫС, rCost -75,000, ResCnt 75,000 and Rascenka -1000, and ResCnt × Rascenka
      ' gives back -75,000,000.
      Dim rmcoeff As Double = IIf(Cost < 0, -1, 1)

      If Math.Abs(Cost) > 60000000 Then
        measureName = "тыс руб"
        If isUASTS Then
          If isKZ Then
            measureName = "тыс ₸"
          Else
            measureName = "тыс грн"
          End If
        End If
        rCode = CodeTHS
        ' The name first gets the rouble suffix, which is then replaced for UASTS documents.
        rName = $"{Name} ({"тыс руб"})"
        If isUASTS Then
          If isKZ Then
            rName = $"{Name} ({"тыс ₸"})"
          Else
            rName = $"{Name} ({"тыс грн"})"
          End If
        End If
        rCost = rCost / 1000
        rmcoeff = rmcoeff * 1000
      End If

      Dim r As MSP.Resource = project.AddResource(rCode, rName, MSP.PjResourceTypes.pjResourceTypeMaterial)
      r.Group = ResGroup
      Dim pf As New DALREBEXResourceFields(r)
      pf.Measure = measureName

      ' Costs within ±0.01 are treated as zero.
      If Math.Abs(rCost) > 0.01 Then
        Dim assn As MSP.Assignment = project.AddAssignment(t, r, rCost)
        If project.DALREBEX Then
          Dim taf As New DALREBEXAssnFields(assn, project) With {
            .Rascenka = rmcoeff
          }
          taf.SetTypeSMR()
          taf.Measure = measureName
          taf.ResCnt = Math.Abs(rCost)
          taf.Consumption = $"{If(position.Volume <> 0, Math.Round(Math.Abs(rCost) / position.Volume, 4).ToString, 0.ToString)} {measureName}/{position.NewMeasure}"
          taf.AutoProgress = True
        End If
        ' Only one of the two codes keeps an assignment. If a cost crosses the 60,000,000
        ' threshold between loads, the assignment under the other code is removed so the cost is
        ' not counted twice.
        Select Case rCode
          Case Code
            project.DeleteAssignment(t, CodeTHS)
          Case CodeTHS
            project.DeleteAssignment(t, Code)
        End Select
      Else
        ' A zero cost removes both the plain and the thousands assignment.
        project.DeleteAssignment(t, Code)
        project.DeleteAssignment(t, CodeTHS)
      End If
    End Sub

    ''' <summary>
    ''' Updates a UASTS estimate already in the project. It builds a dataset from the document,
    ''' overlays MeasureCoeff and NewMeasure from the stored copy read by the loader, and flags as
    ''' favourite every resource already in the project. Only after that does it call sv.Update and
    ''' recount favourites. Chapters and positions are then matched by their UASTS ids held in
    ''' Text19. Missing ones are inserted, unstarted ones are rewritten, and vanished ones are
    ''' deactivated.
    ''' </summary>
    Public Sub UpdateMSP_UASTS()
      Dim Subcontractor As MSP.Resource = Nothing
      Dim l As ARPSScheme.Loader = ARPSScheme.Loader.Create(arpsDocument, Nothing)

      Dim ds As New dsARPS
      Dim sv As New ARPStoDataSetSaver(arpsDocument, ds)
      sv.Save()

      Dim dsFromDB As New dsARPS()
      l.ReadDataSet(dsFromDB, arpsDocument.UASTS_DOCUMS_ID)
      For Each dr As dsARPS.ResourceRow In dsFromDB.Resource.Rows
        ' Only resources present in both datasets take the stored measure settings; the others
        ' keep the values computed from the document.
        Dim resourceRow As dsARPS.ResourceRow = ds.Resource.FindByCode(dr.Code)
        If resourceRow IsNot Nothing Then
          resourceRow.MeasureCoeff = dr.MeasureCoeff
          resourceRow.NewMeasure = dr.NewMeasure
        End If
      Next

      ' Resources already in the project are marked favourite so their assignments keep being
      ' written, even if the document no longer flags them.
      For Each r As MSP.Resource In project.ResourcesByCode.Values
        Dim rr As dsARPS.ResourceRow = ds.Resource.FindByCode(r.Code)
        If rr IsNot Nothing Then rr.isFavoriteResource = True
      Next

      ' Runs only after both overlays so it sees the stored measures and the favourite flags.
      sv.Update()

      arpsDocument.CalcFavoritesCounters()

      ' Loading projects created based on Smeta template
      ' Conditions : added chapters and positions, removed some chapters
      For Each chapter As ARPSDoc.Chapter In arpsDocument.Chapters
        Dim chTask As MSP.Task
        ' project.Chapters pairs each chapter task (Key) with its parent task (Value). A chapter
        ' matches by its UASTS_ID in the Key's Text19.
        Dim chapterTasks = project.Chapters.Where(Function(_chTask) _chTask.Key.Text19 = chapter.UASTS_ID)
        If chapterTasks.Count = 0 Then
          ' new chapter created manually
          chTask = InsertNewChapter(chapter)
        Else
          chTask = chapterTasks(0).Key
        End If

        ' A new chapter whose parent cannot be found is skipped, along with all its positions.
        If chTask Is Nothing Then
          Continue For
        End If
        If arpsDocument.Settings.LoadByChapters AndAlso chapter.Positions.Count > 0 Then
          Dim position = chapter.ToPosition()
          If position IsNot Nothing Then
            Dim t = project(arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper(), position.UASTS_ID)
            ' Only tasks with PercentComplete 0 are rewritten, so started work keeps its loaded
            ' values.
            If t IsNot Nothing AndAlso t.PercentComplete = 0 Then SavePositionToMSP(position, t)
          End If
        Else

          ' for existing chapters added new positions
          Dim chPositions = chapter.Positions.OrderBy(Function(p) p.Number)
          ' Positions are walked in Number order. A new one is inserted right after the nearest
          ' earlier position already in the project, at the same level. Without one, it goes right
          ' under the chapter task, one level deeper. Example: if position 1 exists and 2 is new,
          ' 2 goes at task(1).ID + 1.
          For i As Integer = 0 To chPositions.Count - 1
            Dim t As MSP.Task = project(arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper(), chPositions(i).UASTS_ID)
            If chPositions(i).Linked = False Then
              If t Is Nothing Then ' Add new position
                ' The subcontractor is asked for lazily on the first new position and reused while
                ' it is non-Nothing.
                If Subcontractor Is Nothing Then Subcontractor = SelectSubcontractor()
                If i = 0 Then
                  AddPosition(chPositions(i), chTask.ID + 1, chTask.OutlineLevel + 1, Subcontractor, Nothing)
                Else
                  Dim task As MSP.Task = Nothing
                  For j As Integer = i - 1 To 0 Step -1
                    task = project(arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper(), chPositions(j).UASTS_ID)
                    If task IsNot Nothing Then Exit For
                  Next
                  If task IsNot Nothing Then
                    AddPosition(chPositions(i), task.ID + 1, task.OutlineLevel, Subcontractor, Nothing)
                  Else
                    AddPosition(chPositions(i), chTask.ID + 1, chTask.OutlineLevel + 1, Subcontractor, Nothing)
                  End If
                End If
              ElseIf t.PercentComplete = 0 Then ' Update existing position
                SavePositionToMSP(chPositions(i), t)
              End If
            Else
              UpdateLinkedPosition(chPositions(i))
            End If
          Next

          ' Removed positions are marked only when exactly one chapter task matched, so an
          ' ambiguous match deactivates nothing.
          If chapterTasks.Count = 1 Then
            MarkDeletedPositions(chTask, chapter)
          End If
        End If
      Next

      If sumTask IsNot Nothing Then
        MarkDeletedChapters(sumTask)
      End If

      project.CopyAssnFields(IIf(arpsDocument.isUASTS, arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper(), arpsDocument.DocDescr.DocNo + arpsDocument.DocDescr.DocName))
    End Sub

    ''' <summary>
    ''' Recursive walk. Only active summary tasks marked RAZDEL whose Text19 parses as a GUID are
    ''' considered, and those with no matching chapter are deactivated. The walk still descends into
    ''' a task it has just deactivated, but never into tasks that fail the filter.
    ''' </summary>
    Private Sub MarkDeletedChapters(summryTask As MSP.Task)
      For Each st As MSP.Task In summryTask.OutlineChildren
        Dim uid As Guid
        If st IsNot Nothing AndAlso st.Summary AndAlso st.Active _
            AndAlso st.Text23 = "RAZDEL" AndAlso Guid.TryParse(st.Text19, uid) Then
          If arpsDocument.Chapters.Where(Function(ch) ch.UASTS_ID = st.Text19).Count = 0 Then
            ' mark task as deleted if chapter not found
            st.Active = False
          End If
          MarkDeletedChapters(st)
        End If
      Next
    End Sub

    ''' <summary>
    ''' Looks one level below the chapter task. A summary child is deactivated when none of its
    ''' children is active. A position child is deactivated when its Text19 is not among the
    ''' chapter's positions. A chapter with no positions deactivates no position tasks.
    ''' </summary>
    Private Sub MarkDeletedPositions(chTask As MSP.Task, chapter As ARPSDoc.Chapter)
      For Each posTask As MSP.Task In chTask.OutlineChildren
        If posTask Is Nothing OrElse posTask.Active = False Then Continue For
        If posTask.Summary Then ' this task is summary task
          If (From tsk As Object In posTask.OutlineChildren Where tsk IsNot Nothing AndAlso tsk.active).Count = 0 Then
            posTask.Active = False ' mark as inactive if all child tasks are inactive
          End If
        ElseIf chapter.Positions.Count > 0 Then ' this task is position task
          If chapter.Positions.Find(Function(p) p.UASTS_ID = posTask.Text19) Is Nothing Then
            posTask.Active = False ' mark task as inactive if chapter not contains this position
          End If
        End If
      Next
    End Sub

    Private Sub UpdateLinkedPosition(position As ARPSDoc.Position)
    End Sub

    ''' <summary>
    ''' Returns Nothing when no parent is found, and the caller then skips the chapter. The new task
    ''' goes after the last task inside the parent's summary, one level deeper. It is registered in
    ''' project.Chapters with its parent so later chapters can find it as theirs.
    ''' </summary>
    Private Function InsertNewChapter(chapter As ARPSDoc.Chapter) As MSP.Task
      Dim newTask As MSP.Task = Nothing

      Dim t = FindTaskForNewChapter(chapter)
      If t IsNot Nothing Then
        newTask = msProject.Tasks.Add(chapter.Name, PPInterop.GetLastTaskWithinSummary(t).ID + 1)
        newTask.OutlineLevel = t.OutlineLevel + 1
        DALREBEXTaskFields.SetTypeSMR(newTask)
        ContactField.SetTaskFields(newTask, chapter)
        project.Chapters.Add(newTask, t)
      End If

      Return newTask
    End Function

    ''' <summary>
    ''' Searches for the parent by UASTS_ParentID, first among registered chapter tasks (Key), then
    ''' among their recorded parents (Value). If no registered pair matches, it falls back to the
    ''' first active task tagged with the document id, then to sumTask. An exception ends the search
    ''' with whatever result held.
    ''' </summary>
    Private Function FindTaskForNewChapter(chapter As ARPSDoc.Chapter) As MSP.Task
      Dim result As MSP.Task = Nothing

      Dim _chtasks = project.Chapters.Where(Function(_chTask) _chTask.Key IsNot Nothing AndAlso _chTask.Key.Text19 = chapter.UASTS_ParentID _
                                                                OrElse _chTask.Value IsNot Nothing AndAlso _chTask.Value.Text19 = chapter.UASTS_ParentID)
      Try
        If _chtasks.Count > 0 Then
          ' Loading lost chapter task
          Dim ots = _chtasks.Where(Function(t) t.Key.Text19 = chapter.UASTS_ParentID)
          If ots.Count > 0 Then
            ' Loading chapter without correct link to task in project (smeta marks as unloaded)
            result = ots(0).Key
          Else
            Dim its = _chtasks.Where(Function(t) t.Value.Text19 = chapter.UASTS_ParentID)
            If its.Count > 0 Then
              result = its(0).Value
            Else
              ' Allow reload deleted chapters
              result = Nothing
            End If
          End If
        Else
          Dim smetaTasks = From t As MSP.Task In msProject.Tasks Where t IsNot Nothing AndAlso t.Active AndAlso t.Text19 = arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper()
          If smetaTasks.Count > 0 Then
            result = smetaTasks(0)
          Else
            ' Smeta task is not active but link to smeta stored in chapters
            result = sumTask
          End If
        End If
      Catch ex As Exception
      End Try

      Return result
    End Function

    ''' <summary>
    ''' Updates a non-UASTS estimate by SyncCode; a UASTS document is left untouched. With
    ''' LoadByChapters, only the existing chapter tasks are refreshed. Otherwise existing positions
    ''' are rewritten. For the DBARPS110Plus source only, deleted positions are deactivated and new
    ''' ones are inserted next to their neighbours.
    ''' </summary>
    Public Sub UpdateMSP()
      If arpsDocument.isUASTS = False Then

        Dim Subcontractor As MSP.Resource = Nothing
        Dim setDefaultSubcontractor As Boolean = False
        For Each chapter As ARPSDoc.Chapter In arpsDocument.Chapters
          If arpsDocument.Settings.LoadByChapters AndAlso chapter.Positions.Count > 0 Then
            Dim position = chapter.ToPosition()
            If position IsNot Nothing Then
              Dim t = project(arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName, position.SyncCode)
              If t IsNot Nothing Then SavePositionToMSP(position, t)
            End If
          Else
            For Each position In chapter.Positions
              Dim t As MSP.Task = project(arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName, position.SyncCode)
              If t IsNot Nothing Then ' Update existing position
                SavePositionToMSP(position, t)
                If SM.Smeta.LoadSource = SmetaSettings.LoadSources.DBARPS110Plus AndAlso position.Deleted = True Then
                  t.Active = False
                End If
              ElseIf SM.Smeta.LoadSource = SmetaSettings.LoadSources.DBARPS110Plus AndAlso position.Deleted = False Then ' Add new position
                Dim _Subcontractor As MSP.Resource = Nothing
                ' With no neighbour found, the task is added with position Nothing at outline
                ' level 1.
                Dim outlineLevel As Integer = 1
                Dim id As Object = Nothing
                Dim ptask As MSP.Task = Nothing

                If Not String.IsNullOrEmpty(position.NextScode) Then
                  ptask = project(arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName, position.NextScode)
                End If

                If ptask Is Nothing Then

                  Dim _PrevTask As MSP.Task = Nothing
                  If Not String.IsNullOrEmpty(position.PrevScode) Then
                    _PrevTask = project(arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName, position.PrevScode)
                  End If
                  If _PrevTask IsNot Nothing Then
                    id = _PrevTask.ID + 1
                    outlineLevel = _PrevTask.OutlineLevel
                    _Subcontractor = GetSubcontractor(_PrevTask)
                  End If
                Else
                  ' Inserting at the next neighbour's ID puts the new task just before it, with
                  ' the neighbour's level and subcontractor. Otherwise it goes just after the
                  ' previous neighbour.
                  id = ptask.ID
                  outlineLevel = ptask.OutlineLevel
                  _Subcontractor = GetSubcontractor(ptask)
                End If

                ' The shared subcontractor is reused only after the user agreed to apply it to all
                ' new tasks.
                If _Subcontractor Is Nothing And setDefaultSubcontractor Then _Subcontractor = Subcontractor

                If _Subcontractor Is Nothing Then
                  _Subcontractor = SelectSubcontractor()
                  If MsgBox("Назначить выбранного подрядчика на все новые задачи?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    setDefaultSubcontractor = True
                    ' set as main Subcontractor
                    Subcontractor = _Subcontractor
                  End If
                End If
                AddPosition(position, id, outlineLevel, _Subcontractor, Nothing)
                id += 1
              End If
            Next

            If SM.Smeta.LoadSource <> SmetaSettings.LoadSources.FileUA_STSxml Then
              For Each t As MSP.Task In project(arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName)
                Dim tf As New TaskFields(t)
                ' Any smeta task whose code is no longer a key in PositionsBySCode is deactivated,
                ' not deleted, so its history stays in the plan.
                If arpsDocument.PositionsBySCode.ContainsKey(tf.Code) = False Then
                  t.Active = False
                End If
              Next
            End If
          End If
        Next

        project.CopyAssnFields(arpsDocument.DocDescr.DocNo + arpsDocument.DocDescr.DocName)

      End If
    End Sub

    ''' <summary>
    ''' Leaves the project holding only the document's favourite resources. Favourites are added and
    ''' filled in, and every other document resource is deleted by code and name.
    ''' </summary>
    Public Sub LoadResourcesToMSP()
      For Each arpsRes In arpsDocument.Resources.Values
        If arpsRes.isFavoriteResource Then
          Dim msRes As MSP.Resource = project.AddResource(arpsRes.Code, arpsRes.Name, arpsRes.MSPResType)
          SaveResourceToMSP(arpsRes, msRes)
        Else
          project.DeleteResource(arpsRes.Code, arpsRes.Name)
        End If
      Next
    End Sub

    ''' <summary>
    ''' Returns Nothing when the wrapper cannot create the task. After creation it sets the outline
    ''' level, turns off effort driven and sets ASAP. It writes the position and attaches the
    ''' subcontractor. An exception after creation is swallowed and the task is still returned.
    ''' </summary>
    Public Function AddPosition(position As ARPSDoc.Position, pos As Integer, outlineLevel As Integer, Subcontractor As MSP.Resource, predecessor As MSP.Task) As MSP.Task
      Dim newT As MSP.Task = Nothing
      If position.Doc.isUASTS = True Then
        Try
          newT = project.Add(position.Doc.UASTS_DOCUMS_ID.ToString().ToUpper(), position.UASTS_ID, ReplaceForbiddenSymbolsForTaskname(position.Name, " "), pos, Nothing)
        Catch ex As Exception
        End Try

      Else
        Try
          newT = project.Add(position.Doc.DocDescr.DocNo & position.Doc.DocDescr.DocName, position.SyncCode, ReplaceForbiddenSymbolsForTaskname(position.Name, " "), pos, Nothing)
        Catch ex As Exception
        End Try
      End If

      If newT Is Nothing Then Return Nothing

      Try
        newT.OutlineLevel = outlineLevel
        If predecessor IsNot Nothing Then
          Try
            ' Linking position with commission
            If position.Code = "OPR5D" Then
              newT.LinkPredecessors(predecessor, MSP.PjTaskLinkType.pjFinishToFinish)
            End If
          Catch ex As Exception
          End Try
        End If
        newT.EffortDriven = False
        newT.ConstraintType = MSP.PjConstraint.pjASAP

        SavePositionToMSP(position, newT)
        If Subcontractor IsNot Nothing Then
          AssignSubcontractor(newT, Subcontractor)
          If position.Linked = False Then
            For Each a As MSP.Assignment In newT.Assignments
              If a.Flag20 Then
                ' The main assignment's Notes are rebuilt from scratch. Example: linked ids A and
                ' B give "A," and "B," on separate lines, and a repeated id is skipped by the
                ' Contains check.
                a.Notes = String.Empty
                For Each linkedPos In position.LinkedPositions
                  If a.Notes.Contains(linkedPos.UASTS_ID) = False Then
                    a.Notes = a.Notes & linkedPos.UASTS_ID & "," & vbNewLine
                  End If
                Next
              End If
            Next
          End If
        End If
      Catch ex As Exception
      End Try

      Return newT
    End Function

    ''' <summary>
    ''' Fresh load. Tasks are inserted from a running position counter starting after sumTask, or at
    ''' the end of the project. With LoadByChapters, each non-empty chapter becomes one task.
    ''' Otherwise each chapter gets a task, its unlinked positions follow, and linked positions are
    ''' grouped under a collapsed RESURS node. A leaf chapter that produced nothing gets a
    ''' placeholder position.
    ''' </summary>
    Public Sub LoadToMSP()

      TaskFields.ShowError = True
      Dim rootLevel = 0
      Dim pos As Integer = msProject.Tasks.Count + 1

      If sumTask IsNot Nothing Then
        ' The anchor must be a plain task; a summary task aborts the load before anything is
        ' written.
        If sumTask.Summary Then
          MsgBox("Вы выбрали суммарную задачу. Для загрузки сметы выберите не суммарную задачу либо пустую строку для добавления сметы в конец проекта")
          Exit Sub
        End If
        rootLevel = sumTask.OutlineLevel
        pos = sumTask.ID + 1
        ' The anchor's own cost is zeroed.
        sumTask.Cost = 0
        If project.DALREBEX Then DALREBEXTaskFields.SetTypeSMR(sumTask)
      End If

      Dim previousRootLevel = rootLevel
      Dim Subcontractor As MSP.Resource = SelectSubcontractor()

      ContactField.SetTaskFields(sumTask, arpsDocument.DocDescr)

      For Each chapter As ARPSDoc.Chapter In arpsDocument.Chapters
        If arpsDocument.Settings.LoadByChapters AndAlso chapter.Positions.Count > 0 Then
          Dim position = chapter.ToPosition()
          If position IsNot Nothing Then
            Dim newT As MSP.Task
            If arpsDocument.isUASTS Then
              newT = project.Add(position.Doc.UASTS_DOCUMS_ID.ToString().ToUpper(), position.UASTS_ID, ReplaceForbiddenSymbolsForTaskname(position.Name, " "), pos, Nothing)
            Else
              newT = project.Add(position.Doc.DocDescr.DocNo & position.Doc.DocDescr.DocName, position.SyncCode, ReplaceForbiddenSymbolsForTaskname(position.Name, " "), pos, Nothing)
            End If
            ' Example: an anchor at level 1 and a chapter at level 0 give a task at level 2.
            newT.OutlineLevel = rootLevel + chapter.Level + 1
            pos += 1
            newT.EffortDriven = False
            newT.ConstraintType = MSP.PjConstraint.pjASAP
            SavePositionToMSP(position, newT)
            If Subcontractor IsNot Nothing Then AssignSubcontractor(newT, Subcontractor)
          End If
        Else
          Dim msChapterTask As MSP.Task = msProject.Tasks.Add(chapter.Name, pos) : pos += 1
          msChapterTask.OutlineLevel = rootLevel + chapter.Level + 1
          ' Positions and the linked-group node sit one level below the chapter task.
          previousRootLevel = msChapterTask.OutlineLevel
          If project.DALREBEX Then DALREBEXTaskFields.SetTypeSMR(msChapterTask)
          ' Compared with pos after the loops to tell whether anything was inserted under this
          ' chapter.
          Dim chapterFirstPos = pos

          ContactField.SetTaskFields(msChapterTask, chapter)

          Dim chapterHasLinked As Boolean = False
          Dim predecessor As MSP.Task = Nothing
          For Each position In chapter.Tasks
            If position.Linked Then
              chapterHasLinked = True
            Else
              ' Each unlinked position becomes the predecessor of the next. AddPosition only makes
              ' the finish-to-finish link for OPR5D.
              Dim t As MSP.Task = AddPosition(position, pos, previousRootLevel + 1, Subcontractor, predecessor) : pos += 1
              predecessor = t
            End If
          Next

          If chapterHasLinked Then
            Dim msPositionTask As MSP.Task = msProject.Tasks.Add(ReplaceForbiddenSymbolsForTaskname(arpsDocument.Settings.GroupReversalPositionsOnTask, " "), pos)
            msPositionTask.OutlineLevel = previousRootLevel + 1
            msPositionTask.Text23 = "RESURS" ' Маркер для узла с Сторнированными - Г, М, Р, О, П, Т, От, Пр с привязкой
            pos += 1
            If project.DALREBEX Then DALREBEXTaskFields.SetTypeSMR(msPositionTask)

            For Each position In chapter.Tasks
              ' A linked position is added unless it is storno while StornBehavior is not LoadAbs.
              ' Example: a storno position loads only under LoadAbs.
              If Not (position.Storn And Not arpsDocument.Settings.StornBehavior = ARPSDoc.SmetaLoadSettings.eStornBehavior.LoadAbs) AndAlso position.Linked Then
                AddPosition(position, pos, previousRootLevel + 2, Subcontractor, Nothing) : pos += 1
              End If
            Next

            msPositionTask.OutlineHideSubTasks()
          End If

          ' Me(chapter) is the default ChapterHasChild property. A placeholder is added only when
          ' the chapter inserted nothing and has no child chapters. Its UASTS_ID includes pos, so
          ' each placeholder code is unique.
          If chapterFirstPos = pos AndAlso Me(chapter) = False Then
            Dim pp = chapter.ToPosition()
            If pp Is Nothing Then pp = New ARPSDoc.Position(Nothing, Nothing, chapter)
            pp.Name = $"- пустые позиции в этом разделе сметы -"
            pp.WorkVolume = 1
            pp.UASTS_ID = $"EMPTYPOS{pos}"
            Dim t As MSP.Task = AddPosition(pp, pos, previousRootLevel + 1, Subcontractor, predecessor) : pos += 1
            ' The placeholder becomes the chain's predecessor only for documents that are not top
            ' level.
            If arpsDocument.UASTS_DOCUMS_TopLevel = False Then
              predecessor = t
            End If
          End If

        End If
      Next
      project.CopyAssnFields(IIf(arpsDocument.isUASTS, arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper(), arpsDocument.DocDescr.DocNo + arpsDocument.DocDescr.DocName))
    End Sub

    ''' <summary>
    ''' True when some chapter names this one as its UASTS_ParentID; being the default property, it
    ''' is read as Me(chapter).
    ''' </summary>
    Default Friend ReadOnly Property ChapterHasChild(chapter As ARPSDoc.Chapter) As Boolean
      Get
        Return (From ch In arpsDocument.Chapters Where ch.UASTS_ParentID = chapter.UASTS_ID).Count > 0
      End Get
    End Property

    ''' <summary>
    ''' Stores the same smeta key and code that lookups use, plus NormCode and cost. A volume of
    ''' zero or less sets an error status but the write still goes ahead.
    ''' </summary>
    Private Sub SavePositionToMSP(position As ARPSDoc.Position, task As MSP.Task)
      Dim tf As New TaskFields(task)
      If position.Doc.isUASTS = True Then
        tf.Smeta = position.Doc.UASTS_DOCUMS_ID.ToString().ToUpper()
        tf.Code = position.UASTS_ID
      Else
        tf.Smeta = position.Doc.DocDescr.DocNo & position.Doc.DocDescr.DocName
        tf.Code = position.SyncCode
      End If

      tf.NormCode = position.Code
      If position.WorkVolume <= 0 Then tf.Status = "Некорректный физ. объем"
      task.Cost = position.Cost
      SavePositionToMSP_DALREBEX(position, task)
      ContactField.SetTaskFields(task, position)

      Dim assnCount = task.Assignments.Count
      ' And binds tighter than Or here, so this is (non-DALREBEX and more than one assignment) or (DALREBEX
      ' and more than two). Tasks below these counts keep their current assignments.
      If project.DALREBEX = False And assnCount > 1 Or project.DALREBEX = True And assnCount > 2 Then
        SavePositionAssignmentsToTask(position)
      End If
    End Sub

    ''' <summary>
    ''' The resource's TypeId indexes the ResGroup table directly, matching the group indexes used
    ''' for the cost lines.
    ''' </summary>
    Private Sub SaveResourceToMSP(resource As ARPSDoc.Resource, ByVal res As MSP.Resource)
      res.Group = TP_Smeta.ResGroup(CInt(resource.TypeId))

      SaveResourceToMSP_DALREBEX(resource, res)
    End Sub

    Private Sub SaveResourceToMSP_DALREBEX(resource As ARPSDoc.Resource, ByVal res As MSP.Resource)
      If project.DALREBEX = False Then Exit Sub

      Dim rf As New DALREBEXResourceFields(res)
      rf.Measure = resource.NewMeasure
    End Sub

    ''' <summary>
    ''' Only runs for DALREBEX projects. An incorrect volume is sent to OptimizeMeasure with the
    ''' position's measure and coefficients, and a scaling warning is added to the shared
    ''' STS_Warnings list, which is created on first use. Return positions get the task type
    ''' Возврат, added to the lookup list first; all others are marked SMR.
    ''' </summary>
    Private Sub SavePositionToMSP_DALREBEX(position As ARPSDoc.Position, task As MSP.Task)
      If project.DALREBEX = False Then Exit Sub
      If Not position.IsVolumeCorrect Then
        PPInterop.MeasureChecker.OptimizeMeasure(MSP.PjResourceTypes.pjResourceTypeMaterial, position.WorkVolume, position.WorkVolume, position.Measure, position.MeasureCoeff, position.NewMeasure)
        If UASTS.STS_Warnings Is Nothing Then
          UASTS.STS_Warnings = New List(Of KeyValuePair(Of String, String))
        End If
        UASTS.STS_Warnings.Add(New KeyValuePair(Of String, String)($"{position.Doc.DocDescr.DocName}, {position.Doc.DocDescr.DocNo}",
            String.Format(My.Resources.messages.SMETA_ML_Scaling, vbCrLf, position.Name, position.MeasureCoeff, position.NewMeasure, position.WorkVolume)))
      End If
      Dim tf = New DALREBEXTaskFields(task, project)

      If position.TypeId = ARPSScheme.Position.PositionType.RET Then
        project.LT.TaskType.Add("Возврат", "Возврат")
        tf.Type = "Возврат"
      Else
        tf.SetTypeSMR()
      End If

      Dim NeedUpdateAssignmentFields As Boolean

      If SM.Smeta.LoadSource = SmetaSettings.LoadSources.DBARPS110Plus Then
        ' Computed before the fields are overwritten, so the stored values are compared with the
        ' new ones. Example: a stored WorkVolum of 10 with a new Volume of 12 gives True. A stored
        ' 0, as on a new task, leaves only the price comparison.
        NeedUpdateAssignmentFields = (tf.WorkVolum <> 0 AndAlso tf.WorkVolum <> position.Volume) OrElse (tf.Rascenka_IN <> position.Rascenka OrElse tf.Rascenka_OUT <> position.RascenkaNow)
        tf.Rascenka_IN = position.Rascenka
        tf.Rascenka_OUT = position.RascenkaNow
      Else
        NeedUpdateAssignmentFields = (tf.WorkVolum <> 0 AndAlso tf.WorkVolum <> position.Volume) OrElse tf.Rascenka <> position.Rascenka
        tf.Rascenka = position.Rascenka
      End If

      tf.Measure = position.NewMeasure
      tf.WorkVolum = Project.NormalizeWork(position.Volume)
      tf.MeasureCoeff = position.MeasureCoeff
      ' Rascenka is written again here for both sources, after the source-specific block.
      tf.Rascenka = position.Rascenka

      ' Only the first main assignment found is refreshed with the new volume and measure.
      If NeedUpdateAssignmentFields Then
        For Each assn As MSP.Assignment In task.Assignments
          Dim af As New DALREBEXAssnFields(assn, project)
          If af.MainAssn Then
            UpdateSubcontractorFields(af, tf)
            Exit For
          End If
        Next assn
      End If
    End Sub

    Private Sub SaveAssignmentToMSP(ra As ARPSDoc.ResourceAssignment, assn As MSP.Assignment)
      If assn Is Nothing Then Exit Sub
      Dim tf As New AssnFields(assn, Nothing)
      tf.NormCode = ra.NormCode
      SaveAssignmentToMSP_DALREBEX(ra, assn)
    End Sub

    Private Sub SaveAssignmentToMSP_DALREBEX(ra As ARPSDoc.ResourceAssignment, assn As MSP.Assignment)
      If project.DALREBEX = False Then Exit Sub
      Dim af As New DALREBEXAssnFields(assn, project)
      Dim normPriceWcorr As Double = ra.NormPriceWCorr
      ' Prices are kept positive, so the sign comes from the position cost and is flipped again
      ' for storno resources. Example: a cost of -500 with price 20 gives -20, and a storno
      ' resource turns it back to 20.
      If ra.Position.Cost < 0 Then normPriceWcorr = -normPriceWcorr ' Normal price values always positive
      If ra.Resource.Storno Then
        af.SetFields(Project.NormalizeWork(ra.ResCntWMeasureCoeff), ra.Resource.NewMeasure, -normPriceWcorr, Project.NormalizeWork(ra.Position.Volume), ra.Position.NewMeasure)
      Else
        af.SetFields(Project.NormalizeWork(ra.ResCntWMeasureCoeff), ra.Resource.NewMeasure, normPriceWcorr, Project.NormalizeWork(ra.Position.Volume), ra.Position.NewMeasure)
      End If
    End Sub

    ''' <summary>
    ''' Returns the first assignment flagged as main, or Nothing on projects without DALREBEX.
    ''' </summary>
    Private Function GetSubcontractorAssignment(t As MSP.Task) As MSP.Assignment
      If project.DALREBEX Then
        For Each a As MSP.Assignment In t.Assignments
          If a IsNot Nothing Then
            Dim af As New DALREBEXAssnFields(a, Nothing)
            If af.MainAssn Then
              Return a
            End If
          End If
        Next
      End If
      Return Nothing
    End Function

    Private Function GetSubcontractor(t As MSP.Task) As MSP.Resource
      Dim a As MSP.Assignment = GetSubcontractorAssignment(t)
      If a Is Nothing Then Return Nothing Else Return a.Resource
    End Function

    ''' <summary>
    ''' Uses the default subcontractor when there is one; otherwise asks the user. For the UA_STS
    ''' xml source, a contract of type 2 first offers to create the subcontractor from the
    ''' estimate's own details. The dialog's use-again box sets or clears
    ''' UASTS.SubcontractorByDefault. Other sources show the dialog without storing a default.
    ''' </summary>
    Private Function SelectSubcontractor() As MSP.Resource
      Dim Subcontractor As MSP.Resource = Nothing
      ' Without DALREBEX no subcontractor is chosen, and no main assignment is created.
      If project.DALREBEX = True Then
        ' Разбираемся с подрядчиком
        ' Попробуем вычленить из своих пользовательских ресурсов подходящего подрядчика
        Subcontractor = GetDefaultSubcontractor()
        If Subcontractor Is Nothing Then

          Dim chooseSubconByUASTS As Boolean = (SM.Smeta.LoadSource = SmetaSettings.LoadSources.FileUA_STSxml)

          ' По умолчанию подрядчик не найден. Выбираем
          Dim f As New ChooseSubcontractor With {
            .StartPosition = FormStartPosition.CenterParent,
            .Text = arpsDocument.DocDescr.DocNo,
            .pj = msProject
          }
          If chooseSubconByUASTS Then
            ' For contract type 2 offer to create the subcontractor from the estimate data
            If arpsDocument.DocDescr.UASTS_TIPPJ = 2 AndAlso MsgBox(String.Format(My.Resources.messages.ChooseSubcon_ForType2_DogPrice,
                                                                                   arpsDocument.DocDescr.UASTS_NAMEI,
                                                                                   IIf(String.IsNullOrEmpty(arpsDocument.DocDescr.UASTS_OKPOI), "  ─  ", arpsDocument.DocDescr.UASTS_OKPOI)),
                                                                                   MsgBoxStyle.YesNo, My.Resources.messages.ChooseSubcon_ForType2_DogPrice_title) = MsgBoxResult.Yes Then

              Subcontractor = Me.CreateSubconfromSmeta(arpsDocument.DocDescr.UASTS_NAMEI, arpsDocument.DocDescr.UASTS_OKPOI, arpsDocument.DocDescr.UASTS_MAILI, arpsDocument.DocDescr.UASTS_IDDC)
              UASTS.SubcontractorByDefault = Subcontractor
            End If

            If Subcontractor Is Nothing Then
              MsgBox(String.Format(My.Resources.messages.ChooseSubcon_Intro, vbCrLf, arpsDocument.DocDescr.DocNo), vbOKOnly, arpsDocument.DocDescr.DocNo)

              f.CheckBox1_UseAgain.Visible = True
              f.ShowDialog()
              Subcontractor = f.ResSelected
              If f.CheckBox1_UseAgain.Checked Then
                UASTS.SubcontractorByDefault = Subcontractor
              Else
                UASTS.SubcontractorByDefault = Nothing
              End If
            End If
          Else
            f.ShowDialog()
            Subcontractor = f.ResSelected
          End If

        End If
      End If

      Return Subcontractor
    End Function

    ''' <summary>
    ''' Adds a material resource flagged with Flag17 and filled from the estimate. The
    ''' resource-change handler is switched off during the writes and back on whether they succeed
    ''' or fail. Returns Nothing if Add threw, or a partly filled resource if a later write threw.
    ''' </summary>
    Private Function CreateSubconfromSmeta(Name As String, OKPO As String, Mail As String, ID As String) As MSP.Resource
      Dim subCon As MSP.Resource = Nothing

      Try
        DALREBEX_Handlers.ResBeforeChangeEventAllow = False
        subCon = msProject.Resources.Add(Name)

        subCon.Type = MSP.PjResourceTypes.pjResourceTypeMaterial
        subCon.MaterialLabel = "" ' the material label is intentionally not assigned for the resource
        subCon.Flag17 = True
        subCon.Code = OKPO
        subCon.EMailAddress = Mail
        subCon.Text25 = ID
        subCon.Group = DALREBEX_Constants.DefaultSubconGroup
        DALREBEX_Handlers.ResBeforeChangeEventAllow = True
      Catch ex As Exception
        DALREBEX_Handlers.ResBeforeChangeEventAllow = True
      End Try

      Return subCon
    End Function

    ''' <summary>
    ''' Returns the cached default if set. Otherwise it looks for exactly one named, non-budget
    ''' material resource carrying the subcontractor flag; a second flagged resource makes the
    ''' result Nothing. Enterprise projects read the flag through the field constant looked up by
    ''' name and compare its text with the listed yes values. If that lookup yields 0, Flag17 is
    ''' used instead.
    ''' </summary>
    Private Function GetDefaultSubcontractor() As MSP.Resource

      If UASTS.SubcontractorByDefault IsNot Nothing Then
        Return UASTS.SubcontractorByDefault
      End If

      Dim res As MSP.Resource = Nothing

      If msProject IsNot Nothing Then

        ' Только среди ресурсов с флагом Material.
        ' Если в проекте ровно один такой ресурс с флагом подрядчика (Flag17) - он используется по умолчанию.

        Dim res20exist As Boolean = False
        Dim res20ID As Long = 0

        If msProject.Type = MSP.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse msProject.Type = MSP.PjProjectType.pjProjectTypeEnterpriseReadOnly Then
          res20exist = True
          Try
            res20ID = msProject.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, MSP.PjFieldType.pjResource)
          Catch ex As Exception
            res20ID = 0
          End Try
        End If

        Try

          For Each r As MSP.Resource In msProject.Resources
            If r IsNot Nothing AndAlso Not r.Budget AndAlso Not String.IsNullOrEmpty(r.Name) AndAlso r.Type = MSP.PjResourceTypes.pjResourceTypeMaterial Then

              If res20exist AndAlso res20ID <> 0 Then
                Try
                  Dim Flag20Yes As String = r.GetField(res20ID)
                  If Flag20Yes = "Да" OrElse Flag20Yes = "Yes" OrElse Flag20Yes = "Так" Then
                    If res Is Nothing Then
                      res = r
                    Else
                      res = Nothing
                      Exit For
                    End If
                  End If
                Catch ex As Exception
                End Try

              Else
                If r.Flag17 Then
                  If res Is Nothing Then
                    res = r
                  Else
                    res = Nothing
                    Exit For
                  End If
                End If
              End If
            End If
          Next

          Return res
        Catch ex As Exception
          Return Nothing
        End Try
      Else
        Return Nothing

      End If
    End Function

    ''' <summary>
    ''' The main assignment starts from the task's WorkVolum. Flag20 is set on the copy read back
    ''' from the task by UniqueID, and that flag is what the cleanup in
    ''' SavePositionAssignmentsToTask keeps.
    ''' </summary>
    Private Sub AssignSubcontractor(t As MSP.Task, Subcontractor As MSP.Resource)
      Dim tf = New DALREBEXTaskFields(t, project)
      Dim assignment As MSP.Assignment = project.AddAssignment(t, Subcontractor, tf.WorkVolum)
      If assignment IsNot Nothing Then
        Dim af As New DALREBEXAssnFields(assignment, project)
        af.MainAssn = True
        t.Assignments(assignment.UniqueID).Flag20 = True
        UpdateSubcontractorFields(af, tf)
      End If
    End Sub

    ''' <summary>
    ''' Copies both contractor prices from the task. If the task has a volume in Number20, it drives
    ''' Work through WorkScaler. Otherwise the volume is taken from Work and pushed to the task.
    ''' Costs are price × volume, mirrored onto the task. Example: Cost2 100 and volume 5 give Cost5
    ''' 500.
    ''' </summary>
    Private Sub DALREBEXUpdateSubcontractorFields(Assg_ As MSP.Assignment)                    'Behavior for DALREBEX
      Assg_.Cost2 = Assg_.Task.Cost2                              'Подрядчик $1 Расценка, $ 
      Assg_.Cost3 = Assg_.Task.Cost3                              'Подрядчик $2 Расценка, $
      If Assg_.Task.Number20 <> 0 Then
        Assg_.Number20 = Assg_.Task.Number20                      'Подрядчик Объем,       м3
        Assg_.Work = Math.Round(Assg_.Number20 * DALREBEX_Main.WorkScaler, 4)
      Else
        Assg_.Number20 = Assg_.Work
        Assg_.Task.Number20 = Assg_.Number20
      End If
      Assg_.Cost5 = Assg_.Cost2 * Assg_.Number20                  'Подрядчик $1 Стоимость, $
      Assg_.Cost8 = Assg_.Cost3 * Assg_.Number20                  'Подрядчик $2 Стоимость, $

      Assg_.Task.Cost5 = Assg_.Cost5
      Assg_.Task.Cost8 = Assg_.Cost8
    End Sub

    ''' <summary>
    ''' Work is first set to WorkVolum × 60 and may then be replaced from Number20. The consumption
    ''' text uses the resulting count. Example: ResCnt 20 on WorkVolum 4 writes "5" followed by the
    ''' two measures.
    ''' </summary>
    Private Sub UpdateSubcontractorFields(af As DALREBEXAssnFields, tf As DALREBEXTaskFields)
      af.assn.Work = tf.WorkVolum * 60
      DALREBEXUpdateSubcontractorFields(af.assn)
      DALREBEX_Handlers.SetOtherFieldsWhileAssigmnentChanged(True, af.assn)

      af.Measure = tf.Measure
      Dim sCons = 0.0
      If tf.WorkVolum <> 0 Then sCons = Math.Round(af.ResCnt / tf.WorkVolum, 4)
      af.Consumption = $"{sCons.ToString} {af.Measure}/{tf.Measure}"
    End Sub

    ''' <summary>
    ''' Overload without arguments: after one dialog choice, it adds a main assignment on every task
    ''' of the smeta. Unlike the per-task overload, it sets neither Flag20 nor the contractor cost
    ''' fields.
    ''' </summary>
    Private Sub AssignSubcontractor()
      If project.DALREBEX Then
        Dim f As New ChooseSubcontractor : f.pj = msProject
        f.ShowDialog()
        If f.ResSelected IsNot Nothing Then
          Dim Subcontractor As MSP.Resource = f.ResSelected
          For Each t In project(IIf(arpsDocument.isUASTS, arpsDocument.UASTS_DOCUMS_ID.ToString().ToUpper(), arpsDocument.DocDescr.DocNo & arpsDocument.DocDescr.DocName))
            Dim tf = New DALREBEXTaskFields(t, project)
            Dim assignment As MSP.Assignment = project.AddAssignment(t, Subcontractor, tf.WorkVolum)
            Dim af As New DALREBEXAssnFields(assignment, project)
            af.MainAssn = True
            DALREBEX_Handlers.SetOtherFieldsWhileAssigmnentChanged(True, assignment)
            af.Measure = tf.Measure
            Dim sCons = 0.0
            If tf.WorkVolum <> 0 Then sCons = Math.Round(af.ResCnt / tf.WorkVolum, 4)
            af.Consumption = $"{sCons.ToString} {af.Measure}/{tf.Measure}"
          Next
        End If
      End If
    End Sub

  End Class
End Namespace
