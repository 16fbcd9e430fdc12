' Builds the hierarchical estimate grid wgSmeta from document objects and chapters, and keeps the
' shared roll-up dataset RollUpTasksDS in step with the grid and the current project.
' AddDOCUMSObjects lays down the document tree, and AddChapterRow hangs chapter and task rows
' beneath it and passes their sums upward. GetParentRowByID finds where a row belongs.
' LoadRollUpDataset replaces RollUpTasksDS from an XML file, PjToRollUpDSsynch prunes entries
' whose project task or estimate position is gone, and SaveRollUpDataset writes the dataset to the
' same file when OK is pressed. PjToRollUpDSupdate reads costs and volumes back out of the grid's
' leaf rows, so the grid must be filled before it runs.
Imports WinFrame.WinGrid

Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one row for a chapter and attaches it under lsRow, or under the chapter's parent
    ''' found inside lsRow. It then hands the chapter's totals to AddCostsToParents together with
    ''' the row it attached to. With LoadByChapters and a non-empty Positions list, the chapter
    ''' collapses to the single position returned by ToPosition. Otherwise it gets one nested row
    ''' per task, with linked tasks grouped under a RESURS row. Example: unlinked tasks costing 100
    ''' and 50 plus linked tasks costing 30 give a RESURS row of 30 and a chapter cost of 180.
    ''' </summary>
    Private Sub AddChapterRow(ByVal lsRow As WinFrame.WinGrid.GridRow, ByVal arpsDocument As Smeta.ARPSDoc, ByVal chapter As Smeta.ARPSDoc.Chapter)
        Dim lcRow = wgSmeta.NewRow ''добавляем строку первого уровня
        ' Running totals for the chapter. They stay 0 when ToPosition returns Nothing, so an empty
        ' row is still attached and adds nothing to its parents.
        Dim chapterCost = 0.0
        Dim chapterEquipCost = 0.0
        Dim chapterOtherCosts = 0.0

        If arpsDocument.Settings.LoadByChapters AndAlso chapter.Positions.Count > 0 Then
            Dim pos = chapter.ToPosition
            If pos IsNot Nothing Then
                lcRow.SetCellValue(Me.gcCode, pos.Code)
                lcRow.SetCellValue(Me.gcSmTaskName, pos.Name)
                lcRow.SetCellValue(Me.gcItemCost, pos.Rascenka)
                lcRow.SetCellValue(Me.gcCost, pos.Cost)
                ' In this mode OPRandOTHR goes into the totals passed to the parents, but no
                ' other-costs cell is written on the row itself.
                lcRow.SetCellValue(Me.gcEquipCost, pos.UASTS_OBORUDOVANIE)

                chapterCost += pos.Cost
                chapterEquipCost += pos.UASTS_OBORUDOVANIE
                chapterOtherCosts += pos.UASTS_OPRandOTHR

                ' IDs are written upper-cased here and below, so later lookups by gcUASTS_ID see
                ' one form.
                lcRow.SetCellValue(Me.gcUASTS_ID, pos.UASTS_ID.ToString.ToUpper)
                lcRow.SetCellValue(Me.gcUASTS_ParentRazdelID, pos.UASTS_ParentRazdelID.ToString.ToUpper)
                lcRow.SetCellValue(Me.gcUASTS_TASK_ID, pos.UASTS_TASK_ID.ToString.ToUpper)
                lcRow.SetCellValue(Me.gcSmetaID, arpsDocument.UASTS_DOCUMS_ID.ToString.ToUpper)
            End If
        Else
            lcRow.SetCellValue(Me.gcCode, chapter.UASTS_Glava)
            lcRow.SetCellValue(Me.gcSmTaskName, chapter.Name)
            lcRow.SetCellValue(Me.gcUASTS_ID, chapter.UASTS_ID.ToString.ToUpper)
            lcRow.SetCellValue(Me.gcUASTS_ParentRazdelID, chapter.UASTS_ParentID.ToString.ToUpper)
            lcRow.SetCellValue(Me.gcSmetaID, arpsDocument.UASTS_DOCUMS_ID.ToString.ToUpper)

            ' Linked tasks are only flagged in this pass. They are added in a second pass under a
            ' RESURS row, so their cost shows as one subtotal.
            Dim linkedTasksFound = False
            For Each rpos In chapter.Tasks

                If rpos.Linked Then
                    linkedTasksFound = True
                    Continue For
                End If
                Dim newRow = wgSmeta.NewRow
                newRow.SetCellValue(Me.gcCode, rpos.Code)
                newRow.SetCellValue(Me.gcSmTaskName, rpos.Name)
                newRow.SetCellValue(Me.gcFV, rpos.Volume)
                newRow.SetCellValue(Me.gcML, rpos.NewMeasure)
                ' The unit price cell is text of the form price/measure, not a number like the
                ' cost columns.
                newRow.SetCellValue(Me.gcItemCost, String.Format("{0}/{1}", Format(rpos.Rascenka, PPInterop.FormatCurrency), rpos.NewMeasure))
                newRow.SetCellValue(Me.gcCost, rpos.Cost)
                newRow.SetCellValue(Me.gcEquipCost, rpos.UASTS_OBORUDOVANIE)
                newRow.SetCellValue(Me.gcOtherCosts, rpos.UASTS_OPRandOTHR)

                chapterCost += rpos.Cost
                chapterEquipCost += rpos.UASTS_OBORUDOVANIE
                chapterOtherCosts += rpos.UASTS_OPRandOTHR

                newRow.SetCellValue(Me.gcUASTS_ID, rpos.UASTS_ID.ToString.ToUpper)
                newRow.SetCellValue(Me.gcUASTS_ParentRazdelID, rpos.UASTS_ParentRazdelID.ToString.ToUpper)
                newRow.SetCellValue(Me.gcUASTS_TASK_ID, rpos.UASTS_TASK_ID.ToString.ToUpper)
                newRow.SetCellValue(Me.gcSmetaID, arpsDocument.UASTS_DOCUMS_ID.ToString.ToUpper)
                lcRow.NestedRows.Add(newRow)
            Next

            If linkedTasksFound Then
                Dim resursRow = wgSmeta.NewRow
                resursRow.SetCellValue(gcSmTaskName, arpsDocument.Settings.GroupReversalPositionsOnTask)
                resursRow.SetCellValue(gcCode, "RESURS")
                ' The group row's ID is "RS_" plus the chapter ID and its parent is the chapter
                ' ID, which keeps it distinct from the chapter row. Its name comes from the
                ' GroupReversalPositionsOnTask setting.
                resursRow.SetCellValue(gcUASTS_ID, String.Format("RS_{0}", chapter.UASTS_ID.ToString.ToUpper))
                resursRow.SetCellValue(gcUASTS_ParentRazdelID, chapter.UASTS_ID.ToString.ToUpper)
                resursRow.SetCellValue(gcSmetaID, arpsDocument.UASTS_DOCUMS_ID.ToString.ToUpper)

                lcRow.NestedRows.Add(resursRow)


                Dim chapterLinkedPositionsCost = 0.0
                Dim chapterLinkedPositionsEquipCost = 0.0
                Dim chapterLinkedPositionsOtherCosts = 0.0
                For Each rpos In chapter.Tasks
                    ' Storno tasks are left out of this group unless StornBehavior is LoadAbs. The
                    ' first pass applies no such filter to unlinked tasks.
                    If rpos.Storn And Not arpsDocument.Settings.StornBehavior = Smeta.ARPSDoc.SmetaLoadSettings.eStornBehavior.LoadAbs Then Continue For
                    If Not rpos.Linked Then Continue For
                    Dim newRow = wgSmeta.NewRow
                    newRow.SetCellValue(Me.gcCode, rpos.Code)
                    newRow.SetCellValue(Me.gcSmTaskName, rpos.Name)
                    newRow.SetCellValue(Me.gcFV, rpos.Volume)
                    newRow.SetCellValue(Me.gcML, rpos.NewMeasure)
                    newRow.SetCellValue(Me.gcItemCost, String.Format("{0}/{1}", Format(rpos.Rascenka, PPInterop.FormatCurrency), rpos.NewMeasure))
                    newRow.SetCellValue(Me.gcCost, rpos.Cost)
                    newRow.SetCellValue(Me.gcEquipCost, rpos.UASTS_OBORUDOVANIE)
                    newRow.SetCellValue(Me.gcOtherCosts, rpos.UASTS_OPRandOTHR)

                    chapterLinkedPositionsCost += rpos.Cost
                    chapterLinkedPositionsEquipCost += rpos.UASTS_OBORUDOVANIE
                    chapterLinkedPositionsOtherCosts += rpos.UASTS_OPRandOTHR

                    newRow.SetCellValue(Me.gcUASTS_ID, rpos.UASTS_ID.ToString.ToUpper)
                    newRow.SetCellValue(Me.gcUASTS_ParentRazdelID, rpos.UASTS_ParentRazdelID.ToString.ToUpper)
                    newRow.SetCellValue(Me.gcUASTS_TASK_ID, rpos.UASTS_TASK_ID.ToString.ToUpper)
                    newRow.SetCellValue(Me.gcSmetaID, arpsDocument.UASTS_DOCUMS_ID.ToString.ToUpper)
                    resursRow.NestedRows.Add(newRow)
                Next
                ' The group row carries only the sum of the linked tasks it holds. That sum is
                ' then folded into the chapter totals, so the chapter total equals unlinked plus
                ' linked.
                resursRow.SetCellValue(Me.gcCost, chapterLinkedPositionsCost)
                resursRow.SetCellValue(Me.gcEquipCost, chapterLinkedPositionsEquipCost)
                resursRow.SetCellValue(Me.gcOtherCosts, chapterLinkedPositionsOtherCosts)
                resursRow.Expanded = False

                chapterCost += chapterLinkedPositionsCost
                chapterEquipCost += chapterLinkedPositionsEquipCost
                chapterOtherCosts += chapterLinkedPositionsOtherCosts
            End If

            ' Chapter totals are set only after both passes, because they include the RESURS
            ' subtotal.
            lcRow.SetCellValue(Me.gcCost, chapterCost)
            lcRow.SetCellValue(Me.gcEquipCost, chapterEquipCost)
            lcRow.SetCellValue(Me.gcOtherCosts, chapterOtherCosts)
        End If

        ''добавляем уровень и суммируем расценку
        If chapter.Level > 0 Then ''если есть уровень > 1 ищем родителя по ID и добавляем строку
            ' GetParentRowByID returns Nothing when nothing in lsRow's subtree matches. A nested
            ' chapter's parent must therefore already be attached there, so chapters have to
            ' arrive parent-first.
            Dim parentRow = GetParentRowByID(chapter.UASTS_ParentID, lsRow.NestedRows)
            parentRow.NestedRows.Add(lcRow)
            AddCostsToParents(parentRow, chapterCost, chapterEquipCost, chapterOtherCosts)
        Else
            lsRow.NestedRows.Add(lcRow)
            AddCostsToParents(lsRow, chapterCost, chapterEquipCost, chapterOtherCosts)
        End If
        lcRow.Expanded = False
    End Sub
    ''' <summary>
    ''' Recursively builds rows for document objects. When allObjects is omitted, the given
    ''' collection becomes the pool searched for children at every depth. At top level, only objects
    ''' with TIP "8" go into wgSmeta.Rows. A row built for any other top-level object is left
    ''' unattached, even though its children were built beneath it.
    ''' </summary>
    Private Sub AddDOCUMSObjects(ByVal docID_DOCUMS_Objects As IEnumerable(Of UASTSds.DOCUMSRow), Optional parentRow As WinFrame.WinGrid.GridRow = Nothing, Optional allObjects As IEnumerable(Of UASTSds.DOCUMSRow) = Nothing)
        If allObjects Is Nothing Then allObjects = docID_DOCUMS_Objects
        For Each objDoc In docID_DOCUMS_Objects

            Dim lcRow = wgSmeta.NewRow ''добавляем строку второго уровня
            lcRow.SetCellValue(gcCode, objDoc.NUMD)
            lcRow.SetCellValue(gcSmTaskName, objDoc.NAMED)
            lcRow.SetCellValue(gcUASTS_ID, objDoc.ID.ToUpper)
            lcRow.SetCellValue(gcUASTS_ParentRazdelID, objDoc.IDPARENT.ToUpper)
            lcRow.SetCellValue(gcUASTS_TIP, objDoc.TIP)
            lcRow.SetCellValue(Me.gcUASTS_Type, "DOCUMS")
            lcRow.SetCellValue(gcSmetaID, objDoc.ID.ToUpper)

            ' Children are matched by upper-cased IDPARENT against the upper-cased ID, and only
            ' within the collection passed to the top-level call.
            Dim childrenChapters As IEnumerable(Of UASTSds.DOCUMSRow) = _
                From docTB As UASTSds.DOCUMSRow In allObjects _
                Where _
                    docTB.IDPARENT.ToUpper.Equals(objDoc.ID.ToUpper)

            ' Children are built before lcRow is attached, so its subtree is complete when it is
            ' added.
            If childrenChapters.Any Then
                AddDOCUMSObjects(childrenChapters, lcRow, allObjects)
            End If

            If parentRow Is Nothing Then
                If objDoc.TIP = "8" Then
                    wgSmeta.Rows.Add(lcRow)
                End If
            Else
                parentRow.NestedRows.Add(lcRow)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Finds the row whose gcUASTS_ID equals pID, ignoring case. It checks every row of this level
    ''' first, then searches depth-first through each row's NestedRows in order, returning the first
    ''' match or Nothing. Example: if pID sits under the second row, the first row's whole subtree
    ''' is searched before it.
    ''' </summary>
    Private Function GetParentRowByID(ByVal pID As String, ByVal gvSmetaROws As WinFrame.WinGrid.GridRowCollection) As WinFrame.WinGrid.GridRow

        ' Rows with no ID value are skipped, so Equals is never called on Nothing.
        Dim matchingRows = (From rw In gvSmetaROws Where rw.GetCellValue(gcUASTS_ID) IsNot Nothing AndAlso rw.GetCellValue(gcUASTS_ID).Equals(pID, StringComparison.CurrentCultureIgnoreCase) Select CType(rw, GridRow))

        If matchingRows IsNot Nothing AndAlso matchingRows.Any Then
            Return matchingRows(0)
        Else
            Dim ParentGridRow As GridRow = Nothing

            For Each gRow As GridRow In gvSmetaROws
                If gRow.NestedRows.Count > 0 Then

                    ParentGridRow = GetParentRowByID(pID, gRow.NestedRows)
                    If ParentGridRow IsNot Nothing Then Return ParentGridRow
                End If
            Next

            Return ParentGridRow
        End If
    End Function
    ''' <summary>
    ''' The dataset is saved before DialogResult is set, because setting it on a modal form closes
    ''' the dialog.
    ''' </summary>
    Private Sub tbOK_Click(sender As Object, e As EventArgs) Handles tbOK.Click
        SaveRollUpDataset()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Writes RollUpTasksDS into the directory of the estimate XML. Does nothing when the dataset
    ''' was never created.
    ''' </summary>
    Private Shared Sub SaveRollUpDataset()
        If RollUpTasksDS IsNot Nothing Then
            Dim fileNAme = IO.Path.GetDirectoryName(SM.SmetaXmlPath)
            Dim stsID = Smeta.UASTS.STS_ProjectID
            ' Index {1}, the upper-cased project summary task GUID, follows pID, and {0},
            ' STS_ProjectID, follows smID. The doubled braces produce literal braces.
            ' LoadRollUpDataset builds the same name, so the two must change together.
            fileNAme &= String.Format("\pID{{{1}}}_smID{{{0}}}.xml", stsID, CurPj.ProjectSummaryTask.Guid.ToUpper)
            DatasetSaver.SaveToXML(RollUpTasksDS, fileNAme, "")
        End If
    End Sub
    ''' <summary>
    ''' Always replaces RollUpTasksDS with a new empty dataset before reading into it, so unsaved
    ''' content is discarded.
    ''' </summary>
    Private Shared Sub LoadRollUpDataset()
        RollUpTasksDS = New UASTSdsRollUp
        Dim fileNAme = IO.Path.GetDirectoryName(SM.SmetaXmlPath)
        Dim stsID = Smeta.UASTS.STS_ProjectID
        fileNAme &= String.Format("\pID{{{1}}}_smID{{{0}}}.xml", stsID, CurPj.ProjectSummaryTask.Guid.ToUpper)
        DatasetSaver.ReadFromXML(RollUpTasksDS, fileNAme, "")
    End Sub
    ''' <summary>
    ''' Prunes RollUpTasksDS against the current project and the estimate documents. First, each
    ''' info row without a qualifying project task is removed along with its RollUpTasks rows. Next,
    ''' task rows whose document exists but no longer holds their position are collected. Last, a
    ''' rolled-up info row whose task rows are all in that set is removed, and its project task is
    ''' made inactive.
    ''' </summary>
    Private Shared Sub PjToRollUpDSsynch()
        If RollUpTasksDS Is Nothing OrElse CurPj Is Nothing Then Exit Sub
        ''Если в проекте не оказалось удаленных задач из проекта - удаляем из датасета
        Dim uastsTaskUIDinfoRowsToDelete As New List(Of UASTSdsRollUp.RollUpTaskInfoRow)
        Dim uastsTasksToAdd As New List(Of UASTSdsRollUp.RollUpTasksRow)
        For Each uastsTaskUIDinfoRow As UASTSdsRollUp.RollUpTaskInfoRow In RollUpTasksDS.RollUpTaskInfo.Rows
            Dim ProjectTaskFound As Boolean = False

            For Each pjTask As Microsoft.Office.Interop.MSProject.Task In CurPj.Tasks
                ' A task qualifies only if it is active and its Parent has CurPj's ID. It must
                ' also be neither external, summary nor manually scheduled, pass CheckInStr on
                ' Text29 against the listed codes, and have a UniqueID equal to the stored
                ' pjTaskUID.
                If pjTask IsNot Nothing AndAlso CBool(pjTask.Active) AndAlso
                                pjTask.Parent IsNot Nothing AndAlso pjTask.Parent.id = CurPj.ID AndAlso
                                Not pjTask.ExternalTask AndAlso Not pjTask.Summary AndAlso Not pjTask.Manual AndAlso
                                CheckInStr("CON,СМР,БМР", pjTask.Text29) AndAlso pjTask.UniqueID = uastsTaskUIDinfoRow.pjTaskUID Then

                    '' Task enabled
                    ProjectTaskFound = True
                    Exit For
                End If
            Next
            If Not ProjectTaskFound Then
                ' Task rows belong to an info row when their smTaskUID matches, ignoring case.
                uastsTasksToAdd.AddRange(RollUpTasksDS.RollUpTasks.Where(Function(uts) uts.smTaskUID.Equals(uastsTaskUIDinfoRow.smTaskUID, StringComparison.CurrentCultureIgnoreCase)).ToList)
                uastsTaskUIDinfoRowsToDelete.Add(uastsTaskUIDinfoRow)
            End If
        Next
        ' Deletion waits until the loops end, so the tables are not changed while being
        ' enumerated. AcceptChanges then removes the deleted rows, so the queries below never read
        ' them.
        If uastsTaskUIDinfoRowsToDelete.Any Then
            For Each uta As UASTSdsRollUp.RollUpTasksRow In uastsTasksToAdd
                uta.Delete()
            Next
            For Each uti As UASTSdsRollUp.RollUpTaskInfoRow In uastsTaskUIDinfoRowsToDelete
                uti.Delete()
            Next
            RollUpTasksDS.AcceptChanges()
        End If
        ' Both lists are reused: uastsTasksToAdd now gathers stale task rows, and the other list
        ' gathers rolled-up info rows to drop.
        uastsTaskUIDinfoRowsToDelete.Clear()
        uastsTasksToAdd.Clear()
        ' Only rows whose sdID matches a document in STS_doc are checked. A row whose document is
        ' absent is kept.
        For Each uastsRollUpTasksRow In RollUpTasksDS.RollUpTasks.Where(Function(utask) smeta.UASTS.STS_doc.Where(Function(sd) sd.UASTS_ID.Equals(utask.sdID, StringComparison.CurrentCultureIgnoreCase)).FirstOrDefault IsNot Nothing)
            If smeta.UASTS.STS_doc.Where(Function(sd) sd.UASTS_ID.Equals(uastsRollUpTasksRow.sdID, StringComparison.CurrentCultureIgnoreCase)).FirstOrDefault.Positions.ContainsKey(uastsRollUpTasksRow.smTaskUID) = False Then
                uastsTasksToAdd.Add(uastsRollUpTasksRow)
            End If
        Next

        ' Counting happens before any stale row is deleted, since a deleted row's fields can no
        ' longer be read. Example: an info row with 3 task rows, all stale, is dropped, but with 2
        ' of 3 stale it stays. A rolled-up info row with no task rows gives 0 = 0 and is also
        ' dropped. Info rows that are not RolledUP are never dropped here.
        For Each uastsTaskUIDinfoRow As UASTSdsRollUp.RollUpTaskInfoRow In RollUpTasksDS.RollUpTaskInfo.Where(Function(uti) uti.RolledUP)
            Dim linkedCount = uastsTasksToAdd.Where(Function(uta) uta.sdID.Equals(uastsTaskUIDinfoRow.sdID, StringComparison.CurrentCultureIgnoreCase) AndAlso uta.root_smTaskUID.Equals(uastsTaskUIDinfoRow.root_smTaskUID, StringComparison.CurrentCultureIgnoreCase)).Count
            If RollUpTasksDS.RollUpTasks.Where(Function(uta) uta.sdID.Equals(uastsTaskUIDinfoRow.sdID, StringComparison.CurrentCultureIgnoreCase) _
                                                                AndAlso uta.root_smTaskUID.Equals(uastsTaskUIDinfoRow.root_smTaskUID, StringComparison.CurrentCultureIgnoreCase)).Count = linkedCount Then
                uastsTaskUIDinfoRowsToDelete.Add(uastsTaskUIDinfoRow)
            End If
        Next

        If uastsTasksToAdd.Any Then
            For Each uastsRollUpTasksRow As UASTSdsRollUp.RollUpTasksRow In uastsTasksToAdd

                uastsRollUpTasksRow.Delete()
            Next
        End If
        If uastsTaskUIDinfoRowsToDelete.Any Then

            For Each uastsTaskUIDinfoRow As UASTSdsRollUp.RollUpTaskInfoRow In uastsTaskUIDinfoRowsToDelete
                ' The project task is found by the stored UniqueID and deactivated before the info
                ' row is deleted, while pjTaskUID can still be read.
                CurPj.Tasks.UniqueID(uastsTaskUIDinfoRow.pjTaskUID).Active = False

                uastsTaskUIDinfoRow.Delete()
            Next

        End If
        RollUpTasksDS.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Refreshes every info row from the grid: cost always, and FV, ML and Name only for rows that
    ''' are not RolledUP. Differences of 0.00001 or less are ignored. Larger ones are stored
    ''' rounded, cost to 3 places and FV to 5. Example: stored cost 120 and grid total 120.0004
    ''' differ by 0.0004, so the cost becomes 120.
    ''' </summary>
    Private Sub PjToRollUpDSupdate()
        'Обновляем стоимости и ФЯВ у задач
        If RollUpTasksDS Is Nothing Then Exit Sub
        For Each uInfoTask As UASTSdsRollUp.RollUpTaskInfoRow In RollUpTasksDS.RollUpTaskInfo.Rows
            Dim uFV_Cost = GetFvAndCostForNonRolledUPtask(uInfoTask)
            Dim tCost = uFV_Cost.Item2
            ' When no grid row matches, the tuple holds zeros and empty strings. Cost then becomes
            ' 0, and for non-rolled-up rows FV, ML and Name are cleared.
            If Math.Abs(uInfoTask.Cost - tCost) > 0.00001 Then uInfoTask.Cost = Math.Round(tCost, 3)
            If Not uInfoTask.RolledUP Then
                Dim tFvOut = uFV_Cost.Item1
                If Math.Abs(uInfoTask.FV - tFvOut) > 0.00001 Then
                    uInfoTask.FV = Math.Round(tFvOut, 5)
                End If
                If Not uInfoTask.ML.Equals(uFV_Cost.Item3, StringComparison.CurrentCultureIgnoreCase) Then uInfoTask.ML = uFV_Cost.Item3
                If Not uInfoTask.Name.Equals(uFV_Cost.Item4, StringComparison.CurrentCultureIgnoreCase) Then uInfoTask.Name = uFV_Cost.Item4
            End If
        Next
        ' Only the RollUpTaskInfo table's changes are accepted here.
        RollUpTasksDS.RollUpTaskInfo.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Sums FV and cost over every RollUpTasks row that shares this info row's sdID and
    ''' root_smTaskUID, looking each one up in the grid. ML and Name come from the last row found.
    ''' Example: matches with FV 2 and 3 and cost 10 and 15 give 5, 25 and the second row's measure
    ''' and name. Rows absent from the grid add nothing.
    ''' </summary>
    Private Function GetFvAndCostForNonRolledUPtask(trow As UASTSdsRollUp.RollUpTaskInfoRow) As Tuple(Of Double, Double, String, String)
        Dim ResTuple As New Tuple(Of Double, Double, String, String)(0, 0, String.Empty, String.Empty)
        Dim uastsRowsForRollUpTask = RollUpTasksDS.RollUpTasks.Where(Function(ur) ur.sdID.Equals(trow.sdID, StringComparison.CurrentCultureIgnoreCase) _
                                                                AndAlso ur.root_smTaskUID.Equals(trow.root_smTaskUID, StringComparison.CurrentCultureIgnoreCase))
        If uastsRowsForRollUpTask.Any Then
            For Each ut As UASTSdsRollUp.RollUpTasksRow In uastsRowsForRollUpTask
                Dim retTuple = GetViewRowFvAndCost(wgSmeta.Rows, ut)
                If retTuple IsNot Nothing Then ResTuple = (New Tuple(Of Double, Double, String, String)(ResTuple.Item1 + retTuple.Item1, ResTuple.Item2 + retTuple.Item2, retTuple.Item3, retTuple.Item4))
            Next
        End If
        Return ResTuple
    End Function
    ''' <summary>
    ''' Searches the grid depth-first for the leaf row whose gcUASTS_ID equals smTaskUID. Returns
    ''' its FV, cost, measure and name for the first hit, or Nothing. Rows with nested rows, such as
    ''' chapter and RESURS rows, are searched into but never matched themselves.
    ''' </summary>
    Private Function GetViewRowFvAndCost(wgSmetaRows As GridRowCollection, smrow As UASTSdsRollUp.RollUpTasksRow) As Tuple(Of Double, Double, String, String)
        Dim resTuple As Tuple(Of Double, Double, String, String) = Nothing
        For Each wgRow As GridRow In wgSmetaRows
            If wgRow.HasRows Then
                resTuple = GetViewRowFvAndCost(wgRow.NestedRows, smrow)
                If resTuple Is Nothing Then Continue For
                Exit For
            Else
                ' Compared with =, not with the ignore-case Equals used elsewhere in this file.
                ' AddChapterRow stores these IDs upper-cased.
                If wgRow.GetCellValue(gcUASTS_ID) = smrow.smTaskUID Then
                    Dim smFV As Double = CDbl(wgRow.GetCellValue(Me.gcFV))
                    Dim smCost As Double = CDbl(wgRow.GetCellValue(Me.gcCost))
                    Dim smML As String = CStr(wgRow.GetCellValue(Me.gcML))
                    Dim SMname = CStr(wgRow.GetCellValue(Me.gcSmTaskName))

                    resTuple = New Tuple(Of Double, Double, String, String)(smFV, smCost, smML, SMname)
                    Exit For
                End If
            End If
        Next
        Return resTuple
    End Function
End Class
