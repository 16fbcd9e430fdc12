' Writes rolled-up estimate data back onto Microsoft Project tasks.
' SaveResourceAssignmentsRolledUp walks the selected task UIDs. For a task listed in
' RollUpTasksDS, it merges the favourite resources of all linked estimate positions into
' assignments, deletes stale assignments and then calls SaveRolledUpCostAssignments. For other
' active tasks, it reuses an ARPStoMSPsaver cached per document in Savers to write one position's
' assignments. SaveRolledUpCostAssignments sums the non-resource amounts of the positions and
' turns each sum into one assignment through SaveCostAsAssignment, which picks currency, scale and
' resource; screen, calculation and events are switched off around each task's changes.
Imports Microsoft.Office.Interop.MSProject
Imports WinFrame.WinGrid

Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With updateOnly, a rolled-up resource is written only where the task already has an
    ''' assignment with the same resource code, and cost assignments only while some assignment
    ''' without Flag20 remains; otherwise every favourite resource is written. The progress bar
    ''' advances once per UID, whichever branch runs or is skipped.
    ''' </summary>
    Private Sub SaveResourceAssignmentsRolledUp(ByVal selTasksUID As List(Of Integer), Optional updateOnly As Boolean = False)
        For Each pjTaskUID As Integer In selTasksUID
            Dim t = pjTaskUID
            Dim pjTask = CurPj.Tasks.UniqueID(pjTaskUID)
            'Выделенную строку СМЕТЫ во вкладке Загрузка(проекта) надо исключить из выборки, чтобы не вызывать перезапись ресурсов в этой строке
            If RollUpTasksDS IsNot Nothing AndAlso RollUpTasksDS.RollUpTaskInfo.Where(Function(tinfo) tinfo.DALREBEXTaskUID = t).Any Then
                ' Each row links this project task to one estimate position, found by document ID
                ' (UASTS_DOCUMS_ID) and position key (smTaskUID).
                Dim rowsPj = RollUpTasksDS.RollUpTasks.Where(Function(tsk) tsk.DALREBEXTaskUID = t)
                If rowsPj.Any Then
                    Dim relPositions As New List(Of Smeta.ARPSDoc.Position)
                    For Each rowPj In rowsPj
                        Dim r = rowPj
                        Dim sDocs = Smeta.UASTS.STS_doc.Where(Function(doc) doc.UASTS_DOCUMS_ID.Equals(r.UASTS_DOCUMS_ID))
                        If sDocs.Any Then
                            Dim sDoc = sDocs.First
                            ' Favourite counters are recalculated before the position is
                            ' collected, unless that same position object is already in
                            ' relPositions, so the isFavoriteResource checks below see fresh
                            ' values.
                            If Not sDoc.Positions.ContainsKey(r.smTaskUID) OrElse Not relPositions.Where(Function(pos) pos Is sDoc.Positions(r.smTaskUID)).Any Then
                                sDoc.CalcFavoritesCounters()
                            End If
                            If sDoc.Positions.ContainsKey(r.smTaskUID) Then
                                relPositions.Add(sDoc.Positions(r.smTaskUID))
                            End If

                        End If
                    Next

                    ' Keys are compared by reference (Is), so one Resource object used by several
                    ' positions gets a single entry, e.g. favourite R in two positions gives R →
                    ' [ra1, ra2].
                    Dim rollupResMap As New Dictionary(Of Smeta.ARPSDoc.Resource, List(Of Smeta.ARPSDoc.ResourceAssignment))
                    For Each smPos In relPositions
                        For Each ra In smPos.Resources
                            If ra.Resource.isFavoriteResource Then
                                Dim mainResources = rollupResMap.Keys.Where(Function(r) r Is ra.Resource)
                                If mainResources.Any Then
                                    rollupResMap.Item(mainResources.First).Add(ra)
                                Else
                                    rollupResMap.Add(ra.Resource, New List(Of Smeta.ARPSDoc.ResourceAssignment)({ra}))
                                End If
                            End If
                        Next
                    Next
                    ' cs keeps the previous application state; it is restored by AppState.Revert
                    ' after the cost assignments are saved.
                    Dim cs = AppState.Disable(disableScreen:=True, disableCalculation:=True, disableEvents:=True)

                    For Each rollupRes In rollupResMap
                        If updateOnly Then
                            For Each msAsn As Assignment In pjTask.Assignments
                                ' The code match here ignores case and culture, so "abc" matches
                                ' "ABC".
                                If rollupRes.Key.Code.Equals(msAsn.Resource.Code, StringComparison.InvariantCultureIgnoreCase) Then
                                    SaveRolledUpResAssignment(pjTask, rollupRes)
                                    Exit For
                                End If
                            Next
                        Else
                            SaveRolledUpResAssignment(pjTask, rollupRes)
                        End If
                        ' Keeps the form responsive while many resources are written.
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    ' Any assignment without Flag20 whose resource code (case-sensitive here,
                    ' unlike the match above) is not a map key is removed; assignments with Flag20
                    ' are kept whatever their resource.
                    Dim msAssnToDelete As New List(Of Assignment)
                    For Each ass As Assignment In pjTask.Assignments
                        If Not ass.Flag20 Then
                            If Not rollupResMap.Keys.Where(Function(rres) rres.Code = ass.Resource.Code).Any Then
                                msAssnToDelete.Add(ass)
                            End If
                        End If
                    Next
                    ' Deletion happens after the scan, so the Assignments collection is not
                    ' changed while it is being enumerated.
                    For i As Integer = msAssnToDelete.Count - 1 To 0 Step -1
                        msAssnToDelete(i).Delete()
                    Next
                    If updateOnly Then
                        If pjTask.Assignments.Cast(Of Assignment).Where(Function(a) Not a.Flag20).Any Then
                            SaveRolledUpCostAssignments(pjTask, relPositions)
                        End If
                    Else
                        SaveRolledUpCostAssignments(pjTask, relPositions)
                    End If

                    AppState.Revert(cs)
                End If
            Else
                ' Tasks outside RollUpTasksDS are written position by position; Text20 holds the
                ' document ID as text and Text19 the position key, and "EMPTYPOS" keys are
                ' skipped.
                If pjTask IsNot Nothing AndAlso pjTask.Active AndAlso Not pjTask.Text19.StartsWith("EMPTYPOS") Then
                    ' строки из грида смет  вызывают отдельный процесс "по месту" = DALREBEX_Grid_SMR_Recalculate.PositionRecalculate
                    'кроме той же задачи СМЕТЫ, указанной для обновления
                    'initialize dictionary of savers
                    If Savers Is Nothing Then Savers = New Dictionary(Of Guid, Smeta.ARPStoMSPsaver)
                    Dim rollupSTS = Smeta.UASTS.STS_doc.Where(Function(do1) do1.UASTS_DOCUMS_ID.ToString = pjTask.Text20)
                    If rollupSTS.Any Then
                        Dim rollupSDoc = rollupSTS.First
                        If rollupSDoc.Positions.ContainsKey(pjTask.Text19) Then
                            Dim rollupPosition = rollupSDoc.Positions(pjTask.Text19)
                            Dim rollupSaver As Smeta.ARPStoMSPsaver = Nothing
                            ' One saver per document ID is created and reused for later tasks of
                            ' the same document for as long as Savers lives.
                            If Not Savers.ContainsKey(rollupSDoc.UASTS_DOCUMS_ID) Then
                                rollupSaver = New Smeta.ARPStoMSPsaver(rollupSDoc, CurPj, CurPj.ProjectSummaryTask)
                                rollupSaver.project.DALREBEX = True
                                Savers.Add(rollupSDoc.UASTS_DOCUMS_ID, rollupSaver)
                            Else
                                rollupSaver = Savers(rollupSDoc.UASTS_DOCUMS_ID)
                            End If
                            Dim cs = AppState.Disable(disableScreen:=True, disableCalculation:=True, disableEvents:=True)
                            ' Resources are loaded into the project and counters recalculated
                            ' before the position's assignments are saved, since saving reads
                            ' both.
                            rollupSaver.LoadResourcesToMSP()
                            rollupSDoc.CalcFavoritesCounters()
                            rollupSaver.SavePositionAssignmentsToTask(rollupPosition)
                            For Each rollupAss As Assignment In pjTask.Assignments
                                ' Field values are taken from the saver's own map, keyed first by
                                ' task UID and then by resource code.
                                Smeta.DALREBEXAssnFields.CopyFields(rollupSaver.project.AssignmentsByTasks(pjTask.UniqueID).Item(rollupAss.Resource.Code), rollupAss)
                            Next
                            AppState.Revert(cs)
                        End If
                    End If
                End If
            End If
            ProgressBar1.Increment(1)
            System.Windows.Forms.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Sums the non-resource amounts of all given positions and writes each sum as one assignment
    ''' on pjTask, then runs the cost recalculations the task's flags ask for.
    ''' </summary>
    Private Sub SaveRolledUpCostAssignments(ByVal pjTask As Task, ByVal pjTaskPossitions As List(Of Smeta.ARPSDoc.Position))
        Dim vOtherMaterial As Double = 0
        Dim vOtherMachinery As Double = 0
        Dim vOtherSalary As Double = 0
        Dim vothercost As Double = 0
        Dim vOtherWork As Double = 0


        Dim newCorrectedProfit As Double = 0
        Dim newCorrectedOverheads As Double = 0
        Dim newOPR As Double = 0
        Dim newKZSP As Double = 0
        Dim put As Double = 0
        Dim NDS As Double = 0
        Dim d5 As Double = 0

        For Each pos In pjTaskPossitions
            vOtherMaterial += pos.OtherMaterialCost
            vOtherMachinery += pos.OtherMachineryCost
            vOtherSalary += pos.OtherSalary
            vothercost += pos.OtherCost
            vOtherWork += pos.OtherWork

            newCorrectedProfit += pos.CorrectedProfit
            newCorrectedOverheads += pos.CorrectedOverheads
            ' Overheads include those carried by linked positions, and estimated profit for KZ the
            ' linked positions' share.
            newOPR += pos.UASTS_OPR + pos.LinkedPositionsOPR
            newKZSP += pos.UASTS_KZ_SP + pos.LinkedPositionsSPforKZ
            put += pos.UASTS_OPRandOTHR
            NDS += pos.UASTS_VAT
            ' Only positions whose ID starts with "OPR5D_" (any case) add their full cost to d5.
            If pos.UASTS_ID.StartsWith("OPR5D_", StringComparison.InvariantCultureIgnoreCase) Then
                d5 += pos.Cost
            End If

        Next

        'прочие трудозатраты
        Dim PrResL As IEnumerable(Of Resource)
        Dim PrRes As Resource = Nothing
        ' The other-work resource is found by code ПРТРУД or created as a work resource; its group
        ' is reset on every call.
        PrResL = CurPj.Resources.Cast(Of Resource).Select(Function(r) r).Where(Function(r) r.Code = "ПРТРУД")
        If PrResL.Any Then
            PrRes = PrResL.First
        Else
            PrRes = CurPj.Resources.Add("Прочие трудозатраты")
            PrRes.Type = PjResourceTypes.pjResourceTypeWork
            PrRes.Code = "ПРТРУД"

        End If
        PrRes.Group = TP_Smeta.ResGroup(0)
        Dim pFields As New Smeta.DALREBEXResourceFields(PrRes)
        ' The hour measure is registered before it is assigned to the resource fields.
        ProjectLT.Measure.Add("ч", "")
        pFields.Measure = "ч"

        Dim a As Assignment = Nothing
        Dim asgnlst As IEnumerable(Of Assignment) = pjTask.Assignments.Cast(Of Assignment).Select(Function(asn) asn).Where(Function(asn) asn.Resource.Code = PrRes.Code)

        If asgnlst.Any Then
            a = asgnlst.First
        End If

        'прочие трудозартаты обозначаем как почасовые в объеме ОПравильный(ОПР+прочие)/стоимость(часа)
        If vOtherWork > 0.01 Then
            ' Work is set only when the assignment is created; an existing one keeps its Work and
            ' only its custom fields are refreshed.
            If a Is Nothing Then
                Dim pjMode = pjTask.Type
                ' Fixed duration with effort-driven off lets the assignment be added without the
                ' task's duration being recalculated; both settings are restored afterwards.
                pjTask.Type = PjTaskFixedType.pjFixedDuration
                'определяем исходный режим EffortDriven и выставляем False на время добавления назначения
                Dim cs = pjTask.EffortDriven
                pjTask.EffortDriven = False
                a = pjTask.Assignments.Add(pjTask.ID, PrRes.ID)
                'возвращаем исходный режим EffortDriven
                pjTask.EffortDriven = cs

                ' Project stores Work in minutes, so 2.5 hours become 150.
                a.Work = vOtherWork * 60
                pjTask.Type = pjMode
            End If

            Dim pfa As New Smeta.DALREBEXAssnFields(a, Nothing)
            pfa.SetTypeSMR()


            pfa.Measure = "ч"
            pfa.ResCnt = vOtherWork
            Dim prHour = 0.0
            ' A zero Number20 leaves the rate at 0; e.g. 12 hours over Number20 = 4 gives "3 ч/"
            ' plus Text30.
            If pjTask.Number20 Then prHour = Math.Round(vOtherWork / pjTask.Number20, 4)
            pfa.Consumption = $"{prHour.ToString} {"ч"}/{pjTask.Text30}"
            pfa.AutoProgress = True

            Dim lem = pjTask.Assignments.Item(a.UniqueID)
            Smeta.DALREBEXAssnFields.CopyFields(a, lem)
        Else
            ' At 0.01 hours or less, any existing other-work assignment is removed.
            If a IsNot Nothing Then
                a.Delete()
            End If
        End If

        SaveCostAsAssignment(pjTask, "ПРЗП", "Прочая зароботная плата", vOtherSalary, TP_Smeta.ResGroup(0))
        SaveCostAsAssignment(pjTask, "ПРМАТ", "Прочие материалы", vOtherMaterial, TP_Smeta.ResGroup(2))

        SaveCostAsAssignment(pjTask, "ПРМАШ", "Прочие машины и механизмы", vOtherMachinery, TP_Smeta.ResGroup(1))
        SaveCostAsAssignment(pjTask, "ПРЗАТР", "Прочие затраты", vothercost, "Затраты")

        ' When d5 is zero, SaveCostAsAssignment is not called, so an earlier ОПР5Д assignment
        ' stays as it is.
        If Not d5.Equals(0) Then
            SaveCostAsAssignment(pjTask, "ОПР5Д", "Кошти на оплату перших п`яти днів тимчасової непрацездатності", d5, "Затраты")
        End If

        ' The mode is read from the first document only; in KZ mode ОПР is not written, and
        ' estimated profit uses the KZ sum.
        If Smeta.UASTS.STS_doc(0).UASTS_DOCUMS_KZ Then
            SaveCostAsAssignment(pjTask, "НР", "Накладные расходы", newOPR, "Затраты")
            SaveCostAsAssignment(pjTask, "СП", "Сметная прибыль", newKZSP, "Затраты")
        Else
            SaveCostAsAssignment(pjTask, "СП", "Сметная прибыль", newCorrectedProfit, "Затраты")
            SaveCostAsAssignment(pjTask, "НР", "Накладные расходы", newCorrectedOverheads, "Затраты")
            SaveCostAsAssignment(pjTask, "ОПР", "ОПР", newOPR, "Затраты")
        End If

        ' Flag14 triggers the incoming cost recalculation and payment sync, Flag15 the outgoing
        ' one.
        If pjTask.Flag14 Then
            DALREBEX_Grid_SMR_LoadRefresh.ItemCostInRecalculate(pjTask)
            DALREBEX_Grid_Payments_LoadRefresh.CostIN_PaymentsOUT_Sync(CurPj)
        End If
        If pjTask.Flag15 Then
            DALREBEX_Grid_SMR_LoadRefresh.ItemCostOUTRecalculate(pjTask)
        End If

    End Sub

    ''' <summary>
    ''' Writes one amount as a material assignment, choosing currency and scale from the first
    ''' document, and removes the assignment when the amount is below 0.01 in size.
    ''' </summary>
    Private Sub SaveCostAsAssignment(ByVal t As Task, ByVal Code As String, ByVal Name As String, ByVal Cost As Double, ByVal ResGroup As String)
        ' показанная (пользователю) мера - может использоваться для автозаполнения потребности ед/ч потребление
        Dim rollupCode = Code

        Dim pjRes As Resource = Nothing
        Dim ukraineKZ As Boolean = Smeta.UASTS.STS_doc(0).isUASTS
        Dim KZ As Boolean = Smeta.UASTS.STS_doc(0).UASTS_DOCUMS_KZ
        Dim resPrefix As String = rollupCode & "_ТЫС"
        Dim showMeasure As String = "руб"
        ' Roubles by default; a UASTS document gives tenge in KZ mode and hryvnia otherwise.
        If ukraineKZ Then
            If KZ Then
                showMeasure = "₸"
            Else
                showMeasure = "грн"
            End If
        End If

        Dim internalMeasure As String = rollupCode
        Dim rollupCost As Double = Cost
        ' The sign is kept in the rate, not in the quantity.
        Dim rollupKoeff As Double = IIf(Cost < 0, -1, +1)
        ' Above 60,000,000 the amount is kept in thousands: e.g. -75,000,000 gives quantity 75,000
        ' and rate -1000, and 75,000 × -1000 restores the amount.
        If Math.Abs(Cost) > 60000000 Then
            showMeasure = "тыс руб"
            If ukraineKZ Then
                If KZ Then
                    showMeasure = "тыс ₸"
                Else
                    showMeasure = "тыс грн"
                End If
            End If
            internalMeasure = resPrefix
            Dim showName As String = $"{Name} ({"тыс руб"})"
            If ukraineKZ Then
                If KZ Then
                    showName = $"{Name} ({"тыс ₸"})"
                Else
                    showName = $"{Name} ({"тыс грн"})"
                End If
            End If
            rollupCost /= 1000
            rollupKoeff *= 1000
        End If

        ' A scaled amount uses a separate resource with code suffix _ТЫС, so small and large
        ' amounts of one kind do not share a resource.
        Dim pjResL = CurPj.Resources.Cast(Of Resource).Select(Function(r) r).Where(Function(r) r.Code = internalMeasure)
        If pjResL.Any Then
            pjRes = pjResL.First
        Else
            pjRes = CurPj.Resources.Add(Name)
            pjRes.Type = PjResourceTypes.pjResourceTypeMaterial
            pjRes.Code = internalMeasure
            Dim pField = New Smeta.DALREBEXResourceFields(pjRes)
            pField.Measure = showMeasure
        End If
        ' The group is reassigned on every call, even for an existing resource.
        pjRes.Group = ResGroup

        'Save Cost (otherMachinery, otherMaterials etc) to resource-assignment
        Dim ar As Assignment = Nothing
        ' An existing assignment is found through the resource's Text5 against the unsuffixed
        ' code, not through its Code.
        Dim arl = t.Assignments.Cast(Of Assignment).Select(Function(asn) asn).Where(Function(asn) asn.Resource.Text5 = Code)
        If arl.Any Then
            ar = arl.First
        End If
        If Math.Abs(Cost) >= 0.01 Then
            If ar Is Nothing Then
                ' Units are set only on creation; an existing assignment keeps its units while its
                ' fields are refreshed.
                ar = t.Assignments.Add(t.ID, pjRes.ID, rollupCost)
                ar.Units = rollupCost
            End If
            Dim fld As New Smeta.DALREBEXAssnFields(ar, Nothing)
            fld.SetTypeSMR()
            ' Rascenka carries sign and scale (±1 or ±1000), ResCnt the absolute quantity.
            fld.Rascenka = rollupKoeff
            ProjectLT.Measure.Add(showMeasure, "")
            fld.Measure = showMeasure
            fld.ResCnt = Math.Abs(rollupCost)
            Dim prHour = 0.0
            ' The rate per Number20 unit is left at 0 when Number20 is zero.
            If t.Number20 Then prHour = Math.Round(Math.Abs(rollupCost) / t.Number20, 4)
            fld.Consumption = $"{prHour.ToString} {showMeasure}/{t.Text30}"
            fld.AutoProgress = True
            Dim lem = t.Assignments.Item(ar.UniqueID)
            Smeta.DALREBEXAssnFields.CopyFields(ar, lem)
        Else
            If ar IsNot Nothing Then
                ar.Delete()
            End If
        End If
    End Sub

End Class
