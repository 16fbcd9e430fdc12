' Builds and updates Microsoft Project content from the loaded estimate documents in
' Smeta.UASTS.STS_doc: whole task hierarchies, resources and rolled-up resource assignments.
' SaveRolledUpResAssignment finds or creates the assignment on a task and calls
' FindOrAddpjResource, which calls AddResource when no project resource has a matching code.
' GetSummaryResTable builds one dsARPS dataset per estimate and overlays each resource's saved
' measure and favourite settings from disk. It fills the ByRef dictionary with these datasets and
' returns a merged resource table. SynchResourcesWithXmlDS later takes that dictionary and writes
' changed measures and favourites back with SmetaLoader. tsbLoadAll_Click inserts the whole
' document tree below the selected grid task inside one undo transaction.
Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Merges all assignments of one estimate resource into a single assignment on a leaf, active
    ''' task. Quantities are summed into TotalResValue, and AvPrice is the weighted average price.
    ''' For example, quantities 2 and 3 at prices 10 and 20 give a total of 5, a sum of 80 and an
    ''' average price of 16.
    ''' </summary>
    Private Sub SaveRolledUpResAssignment(pjTask As Microsoft.Office.Interop.MSProject.Task, res As KeyValuePair(Of Smeta.ARPSDoc.Resource, List(Of Smeta.ARPSDoc.ResourceAssignment)))
        If pjTask Is Nothing OrElse pjTask.Summary OrElse Not pjTask.Active Then Return

        Dim AnaliticsSum As Double = 0
        Dim TotalResValue As Double = 0
        ' A row adds quantity times price only when both are positive. In every other case the
        ' product of the absolute quantity and the price is subtracted, so a row with quantity -2
        ' at price 10 lowers the sum by 20.
        For Each rasn In res.Value
            TotalResValue += rasn.ResCntWMeasureCoeff
            If rasn.ResCntWMeasureCoeff > 0 AndAlso rasn.NormPriceWCorr > 0 Then
                AnaliticsSum += Math.Abs(rasn.ResCntWMeasureCoeff) * rasn.NormPriceWCorr
            Else
                AnaliticsSum -= Math.Abs(rasn.ResCntWMeasureCoeff) * rasn.NormPriceWCorr
            End If
        Next

        ' A negative total is made positive and the sum is forced negative. For example, a total
        ' of -4 with a sum of 30 becomes 4 and -30, which gives an average price of -7.5.
        If TotalResValue < 0 Then
            TotalResValue = -TotalResValue
            AnaliticsSum = -Math.Abs(AnaliticsSum)
        End If

        Dim AvPrice As Double = 0
        ' A zero total leaves the average price at 0 and avoids a division by zero.
        If TotalResValue <> 0 Then
            AvPrice = AnaliticsSum / TotalResValue
        End If

        ' The task is switched to fixed duration so that writing Work or Units below does not
        ' change its duration. The original type is restored at the end of the method and on the
        ' early return in the Catch block.
        Dim prevTaskType As Integer = pjTask.Type
        pjTask.Type = Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedDuration
        Dim newAsn As Microsoft.Office.Interop.MSProject.Assignment = Nothing
        Dim dalrebexAsn As Smeta.DALREBEXAssnFields = Nothing
        ' An existing assignment is matched when its resource's Text20 equals the estimate
        ' resource code; if several match, the first is reused.
        Dim asns = From asn As Microsoft.Office.Interop.MSProject.Assignment In pjTask.Assignments Where (asn.Resource.Text20 = res.Key.Code)

        If asns.Any Then
            newAsn = asns.First
            dalrebexAsn = New Smeta.DALREBEXAssnFields(newAsn, Nothing)
        Else
            Dim pjres As Microsoft.Office.Interop.MSProject.Resource = FindOrAddpjResource(res.Key)
            Try
                Select Case pjres.Type
                    Case Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork
                        ' Effort-driven scheduling is switched off only while a work resource is
                        ' added, and the Finally block restores it even if Add throws.
                        Dim prevEffDrivSval = pjTask.EffortDriven
                        pjTask.EffortDriven = False
                        Try
                            newAsn = pjTask.Assignments.Add(pjTask.ID, pjres.ID)
                        Finally
                            pjTask.EffortDriven = prevEffDrivSval
                        End Try
                    Case Else
                        ' Non-work resources get their quantity as units when the assignment is
                        ' created; work resources get their amount later through Work.
                        newAsn = pjTask.Assignments.Add(pjTask.ID, pjres.ID, TotalResValue)
                End Select
                dalrebexAsn = New Smeta.DALREBEXAssnFields(newAsn, Nothing)
                dalrebexAsn.SetTypeSMR()
            Catch ex As Exception
                ' The failure is logged at Debug level only. If Add had already returned an
                ' assignment before a later step threw, execution goes on to write the values.
                GlobalLogger.Log(String.Format("ERROR create assignment for rolledUp task while loading resources in SmetaRollUpManager, task '{0}', resource {1} , --> '{2}'", pjTask.ID, pjres.ID, ex.Message), _
                                 String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString, System.Reflection.MethodBase.GetCurrentMethod().Name), _
                                 GlobalLogger.Messages.LogLevel.Debug, Nothing)

                If newAsn Is Nothing Then
                    pjTask.Type = prevTaskType
                    Return
                End If
            End Try
        End If

        ' Project stores Work in minutes, so the total is treated as hours: a total of 2.5 becomes
        ' 150 minutes.
        Select Case newAsn.ResourceType
            Case Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork
                newAsn.Work = TotalResValue * 60
            Case Else
                newAsn.Units = TotalResValue
        End Select

        ' The custom fields receive the total, the cleaned measure name, the average price and the
        ' task's Number20 and Text30 values.
        dalrebexAsn.SetFields(TotalResValue, LookupTable.ReplaceForbiddenSymbolsAndCorrectLTvalue(res.Key.NewMeasure), AvPrice, pjTask.Number20, pjTask.Text30)
        ' The assignment is fetched again from the task's collection by UniqueID, and the custom
        ' fields are copied onto that instance.
        Dim cpyAsn As Microsoft.Office.Interop.MSProject.Assignment = (pjTask.Assignments.Item(newAsn.UniqueID))
        Smeta.DALREBEXAssnFields.CopyFields(newAsn, cpyAsn)

        pjTask.Type = prevTaskType
    End Sub

    Private Function FindOrAddpjResource(docres As Smeta.ARPSDoc.Resource) As Microsoft.Office.Interop.MSProject.Resource
        Dim ExistPjRes As Microsoft.Office.Interop.MSProject.Resource = Nothing

        ' Project resources are matched on Text20 against the estimate code. If none matches, a
        ' new resource is created.
        Dim res = From r As Microsoft.Office.Interop.MSProject.Resource In CurPj.Resources Where (r.Text20 = docres.Code)
        If res.Any Then
            ExistPjRes = res.First
        Else
            ExistPjRes = AddResource(docres)
        End If

        Return ExistPjRes
    End Function

    Private Function AddResource(docres As Smeta.ARPSDoc.Resource) As Microsoft.Office.Interop.MSProject.Resource
        Dim newRes As Microsoft.Office.Interop.MSProject.Resource = Nothing
        ' Forbidden characters in the name are replaced with "_" before the resource is added.
        Dim NewResName As String = Misc.ReplaceResForbiddenSymbols(docres.Name, "_")
        newRes = CurPj.Resources.Add(NewResName)
        newRes.Code = docres.Code
        newRes.Type = docres.MSPResType
        newRes.Group = TP_Smeta.ResGroup(docres.TypeId)
        ' The cleaned measure is added to the project's Measure lookup table before it is assigned
        ' to the resource through the custom-field wrapper.
        Dim measureLT As String = LookupTable.ReplaceForbiddenSymbolsAndCorrectLTvalue(docres.NewMeasure)
        ProjectLT.Measure.Add(measureLT, "")
        Dim pmfres As New Smeta.DALREBEXResourceFields(newRes)
        pmfres.Measure = measureLT

        Return newRes
    End Function


    ''' <summary>
    ''' Returns the first loaded document whose Positions contains the given key, or Nothing when
    ''' none does.
    ''' </summary>
    Public Shared Function GetARPSdocForPosUID(smTaskUID As String) As Smeta.ARPSDoc
        For Each Arpsdoc In Smeta.UASTS.STS_doc
            If Arpsdoc.Positions.ContainsKey(smTaskUID) Then
                Return Arpsdoc
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' For each selected estimate, rows in the saved dataset are created or updated when a type-1
    ''' resource has a changed measure or is a favourite. When a favourite flag is removed, the
    ''' saved row is deleted if the measure is back to the original, otherwise only the flag is
    ''' cleared. An estimate with no loaded document is not saved.
    ''' </summary>
    Private Sub SynchResourcesWithXmlDS(selDsARPS As Dictionary(Of Guid, dsARPS))
        For Each selDs In selDsARPS
            Using dsSaved As New dsARPS
                SmetaLoader.ReadDataSet(dsSaved, selDs.Key)
                Dim docs = From doc In Smeta.UASTS.STS_doc Where (doc.UASTS_DOCUMS_ID = selDs.Key)
                Dim DocSaver As Smeta.ARPStoDataSetSaver = Nothing
                If docs.Any Then
                    DocSaver = New Smeta.ARPStoDataSetSaver(docs.First, selDs.Value)
                    For Each resRow As dsARPS.ResourceRow In selDs.Value.Resource
                        Dim savedRow As dsARPS.ResourceRow = dsSaved.Resource.FindByCode(resRow.Code)
                        If resRow.NewMeasure <> resRow.Measure AndAlso resRow.MSPResType = 1 Then
                            ' A missing saved row is created detached and attached to the table
                            ' only after its fields are filled.
                            If savedRow Is Nothing Then savedRow = dsSaved.Resource.NewResourceRow
                            savedRow.Code = resRow.Code
                            savedRow.MeasureCoeff = resRow.MeasureCoeff
                            savedRow.NewMeasure = resRow.NewMeasure
                            If savedRow.RowState = DataRowState.Detached Then dsSaved.Resource.AddResourceRow(savedRow)
                        End If
                        If resRow.isFavoriteResource Then
                            If savedRow Is Nothing Then savedRow = dsSaved.Resource.NewResourceRow
                            savedRow.Code = resRow.Code
                            savedRow.MeasureCoeff = resRow.MeasureCoeff
                            savedRow.NewMeasure = resRow.NewMeasure
                            savedRow.isFavoriteResource = True
                            If savedRow.RowState = DataRowState.Detached Then dsSaved.Resource.AddResourceRow(savedRow)
                        ElseIf savedRow IsNot Nothing AndAlso savedRow.isFavoriteResource Then
                            If resRow.NewMeasure = resRow.Measure Then
                                savedRow.Delete()
                            Else
                                savedRow.isFavoriteResource = False
                            End If
                        End If
                    Next
                    ' AcceptChanges removes rows marked deleted before the dataset is written.
                    dsSaved.AcceptChanges()
                    SmetaLoader.SaveDataSet(dsSaved, selDs.Key)
                    ' DocSaver.Update is then called with the selected dataset for this estimate.
                    If DocSaver IsNot Nothing Then DocSaver.Update()
                End If
            End Using
        Next
    End Sub

    Private Function GetSummaryResTable(selTasksUID As List(Of Integer), ByRef SelDsARPS As Dictionary(Of Guid, dsARPS)) As dsARPS.ResourceDataTable
        Dim SummaryResTable As New dsARPS.ResourceDataTable
        Dim SmetaIDs As New List(Of Guid)

        ' Estimate IDs come from RollUpTasksDS when it exists; otherwise they come from Text18 of
        ' the selected leaf tasks. Unparsable strings and, in the second case, empty Guids are
        ' skipped, and each ID is kept only once.
        If RollUpTasksDS IsNot Nothing Then
            For Each TaskUID In selTasksUID
                Dim SmetaIDsStr = (From smrw In RollUpTasksDS.RollUpTasks Where (smrw.TaskUID = TaskUID) Select smrw.SmetaID).Distinct.ToList
                For Each smID In SmetaIDsStr
                    Dim gSmID As Guid
                    If Guid.TryParse(smID, gSmID) AndAlso Not SmetaIDs.Contains(gSmID) Then
                        SmetaIDs.Add(gSmID)
                    End If
                Next
            Next
        Else
            For Each TaskUID In selTasksUID
                Dim pjTask As Microsoft.Office.Interop.MSProject.Task = CurPj.Tasks.UniqueID(TaskUID)
                Dim gSmID As Guid
                If pjTask IsNot Nothing AndAlso Not pjTask.Summary AndAlso Guid.TryParse(pjTask.Text18, gSmID) AndAlso gSmID <> Guid.Empty AndAlso Not SmetaIDs.Contains(gSmID) Then
                    SmetaIDs.Add(gSmID)
                End If
            Next
        End If

        For Each SmetaID In SmetaIDs
            Dim docs = From doc In Smeta.UASTS.STS_doc Where (doc.UASTS_DOCUMS_ID = SmetaID)
            If docs.Any Then
                Dim dsDoc As New dsARPS
                ' A fresh dataset is filled from the in-memory document and then overlaid with the
                ' settings read from disk.
                Dim DocSaver As New Smeta.ARPStoDataSetSaver(docs.First, dsDoc)
                DocSaver.Save()
                Using dsSaved As New dsARPS
                    SmetaLoader.ReadDataSet(dsSaved, docs.First.UASTS_DOCUMS_ID)
                    For Each resRow As dsARPS.ResourceRow In dsDoc.Resource
                        Dim savedRow As dsARPS.ResourceRow = dsSaved.Resource.FindByCode(resRow.Code)
                        ' Saved settings override the document values. A resource with no saved
                        ' row is never a favourite.
                        If savedRow IsNot Nothing Then
                            resRow.MeasureCoeff = savedRow.MeasureCoeff
                            resRow.NewMeasure = savedRow.NewMeasure
                            resRow.isFavoriteResource = savedRow.isFavoriteResource
                        Else
                            resRow.isFavoriteResource = False
                        End If
                    Next
                End Using
                DocSaver.Update()
                For Each resRow As dsARPS.ResourceRow In dsDoc.Resource
                    ' When several estimates contain the same code, the row from the first
                    ' estimate processed is kept in the summary.
                    If SummaryResTable.FindByCode(resRow.Code) Is Nothing Then
                        SummaryResTable.ImportRow(resRow)
                    End If
                Next
                ' Dictionary.Add throws if the ID is already a key in SelDsARPS.
                SelDsARPS.Add(SmetaID, dsDoc)
            End If
        Next

        Return SummaryResTable
    End Function

    ''' <summary>
    ''' Inserts the project, its documents and every local estimate below the task of the first
    ''' selected grid cell. Nothing is inserted when no cell is selected, but the project grid is
    ''' reloaded in every case.
    ''' </summary>
    Private Sub tsbLoadAll_Click(sender As Object, e As EventArgs) Handles tsbLoadAll.Click
        Dim CurRow As WinFrame.WinGrid.GridRow = Nothing
        If wgProject.SelectedElements.Count > 0 Then
            Dim gridcell As WinFrame.WinGrid.GridCell = TryCast(wgProject.SelectedElements(0), WinFrame.WinGrid.GridCell)
            If gridcell IsNot Nothing Then
                CurRow = gridcell.ParentRow
            End If
        End If

        If CurRow IsNot Nothing Then
            Dim pjTask As Microsoft.Office.Interop.MSProject.Task = CurPj.Tasks.UniqueID(CInt(CurRow.GetCellValue(TaskID)))

            If pjTask IsNot Nothing Then
                ' All insertions form one undo transaction, which the Finally block closes even on
                ' error.
                Dim undoRec = Guid.NewGuid
                CurPj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_strings.undo_SmetaAddedTasks, undoRec)
                Try

                Dim newtask As Microsoft.Office.Interop.MSProject.Task = CurPj.Tasks.Add(Smeta.UASTS.STS_ProjectName, pjTask.ID + 1)
                newtask.Text19 = Smeta.UASTS.STS_ProjectID.ToUpper
                newtask.Text18 = SM.SmetaFilePath
                ' The root task is kept as the fallback parent for estimates whose parent document
                ' is not found.
                Dim TaskForInsert = newtask
                Dim UASTSdocums = From doc As UASTSds.DOCUMSRow In Smeta.UASTS.STS_DataSet.DOCUMS Where (doc.TIP = "8")
                Dim docTasks As New List(Of Microsoft.Office.Interop.MSProject.Task)
                ' Documents of type "8" are inserted one after another after the root, and only
                ' the first one is indented.
                For i = 0 To UASTSdocums.Count - 1
                    newtask = CurPj.Tasks.Add(String.Format("{0}", Misc.ReplaceForbiddenSymbolsForTaskname(UASTSdocums(i).NAMED, " ")), newtask.ID + 1)
                    newtask.Text19 = UASTSdocums(i).ID.ToUpper
                    newtask.Text18 = UASTSdocums(i).TIP
                    newtask.Text23 = "DOCUMS"
                    If i = 0 Then newtask.OutlineIndent()
                    docTasks.Add(newtask)
                Next

                TP_Smeta.AddsubDocumsTasks((From x In Smeta.UASTS.STS_DataSet.DOCUMS Where x.TIP = "9" Order By x.NUMD Descending).ToList, docTasks, 1000)

                Smeta.UASTS.SubcontractorByDefault = Nothing

                ' Each estimate is inserted directly after its parent, so later insertions land
                ' above earlier ones. Going backwards, for example 2, 1, then 0, leaves them in
                ' order 0, 1, 2.
                For DocNo = Smeta.UASTS.STS_doc.Length - 1 To 0 Step -1
                    Dim pjRowTask As Microsoft.Office.Interop.MSProject.Task
                    ' DoEvents lets the form repaint and show progress during a long load.
                    System.Windows.Forms.Application.DoEvents()
                    DALREBEX_Main.ShowProgress(String.Format("Загрузка локальной сметы {0} из {1}", Smeta.UASTS.STS_doc.Length - DocNo, Smeta.UASTS.STS_doc.Length))
                    Dim AddAfterNewtask As Boolean = False
                    For Each t As Microsoft.Office.Interop.MSProject.Task In CurPj.Tasks
                        If t Is Nothing Then Continue For
                        ' The parent is the first task whose Text19 equals the estimate's parent
                        ' ID, compared case-insensitively.
                        If t.Text19.Equals(Smeta.UASTS.STS_doc(DocNo).UASTS_DOCUMS_ParetntID.ToString.ToUpper, StringComparison.CurrentCultureIgnoreCase) Then
                            newtask = t
                            AddAfterNewtask = True
                            Exit For
                        End If
                    Next
                    If Not AddAfterNewtask Then newtask = TaskForInsert

                    pjRowTask = CurPj.Tasks.Add(Smeta.UASTS.STS_doc(DocNo).DocNo, newtask.ID + 1)
                    pjRowTask.Text19 = Smeta.UASTS.STS_doc(DocNo).UASTS_DOCUMS_ID.ToString.ToUpper
                    ' The estimate task is indented only when it landed at its parent's level,
                    ' which makes it a child of that parent.
                    If pjRowTask.OutlineLevel = newtask.OutlineLevel Then pjRowTask.OutlineIndent()
                    Dim DocSaver As New Smeta.ARPStoMSPsaver(Smeta.UASTS.STS_doc(DocNo), CurPj, pjRowTask)
                    DocSaver.SaveToMSP()
                Next

                ' After loading, every estimate grid row is marked with the same colour through
                ' MarkPosAndChild.
                For Each row As WinFrame.WinGrid.GridRow In wgSmeta.Rows
                    MarkPosAndChild(row, Color.PaleGoldenrod)
                Next
                Finally
                    CurPj.Application.CloseUndoTransaction()
                End Try
            End If
        End If
        TaskGridReLoad(wgProject)
    End Sub

End Class
